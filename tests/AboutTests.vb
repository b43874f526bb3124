Imports System.Linq
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test shows its own About dialog and drives it through its version label, its web and mail
''' links, the Info and Log buttons, and both ways of closing.
''' </summary>
Public Class AboutTests

    <Fact>
    Public Sub ShowsTheVersionOpensItsLinksAndCloses()
        Dim f As frmAbout = ShowModal(Of frmAbout)()
        ' The expected text is the product name, one space, then a three-part version with the
        ' last two parts padded to two digits.
        Assert.Equal("EVNODOR 1.30.00", f.lbl_Version.Text)
        Dim web As String = f.LinkLabel_Web.Text
        ' The web target is read from the label's own text, so this checks only that the link
        ' opens what the label shows, not which address that is.
        MakeOpenable(web)
        OnUi(f, Sub() ClickLink(f.LinkLabel_Web))
        Assert.True(WasOpened(web))
        ' The mail target is written out here rather than read from the label, so a new address in
        ' frmAbout must be changed here as well.
        MakeOpenable("mailto:info@example.com")
        OnUi(f, Sub() ClickLink(f.LinkLabel_Mail))
        Assert.True(WasOpened("mailto:info@example.com"))
        OnUi(f, Sub() f.Btn_Ok.PerformClick())
        Assert.True(WaitUntil(Function() f.IsDisposed, 5000))
    End Sub

    <Fact>
    Public Sub WithoutAMailHandlerTheMailLinkSaysSoAndEscapeCloses()
        Dim f As frmAbout = ShowModal(Of frmAbout)()
        ' No target is made openable first, so the mail link fails and a box appears; the click is
        ' queued with Later, as in every test here that opens a modal box, and CloseMessageBox
        ' finds the box by its caption.
        Later(f, Sub() ClickLink(f.LinkLabel_Mail))
        Dim text As String = CloseMessageBox(My.Resources.Msg_NoEmailClient_0)
        Dim NL As String = Environment.NewLine
        ' The body is the three further resource lines joined by Environment.NewLine, with no line
        ' break at the end.
        Assert.Equal(My.Resources.Msg_NoEmailClient_1 & NL & My.Resources.Msg_NoEmailClient_2 & NL & My.Resources.Msg_NoEmailClient_3, text)
        ' Escape reaches the form through the protected OnKeyDown, called by name, so the form
        ' must close from that override or from a KeyDown handler.
        OnUi(f, Sub() Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Escape)))
        Assert.True(WaitUntil(Function() f.IsDisposed, 5000))
    End Sub

    <Fact>
    Public Sub InfoListsTheLoadedAssemblies()
        Dim f As frmAbout = ShowModal(Of frmAbout)()
        Later(f, Sub() f.BtnInfo.PerformClick())
        ' The list is found as the only ListView among the dialog's controls, not through a field
        ' name.
        Dim info As HDFrame.frmLinkedAssemblies = WaitFor(Of HDFrame.frmLinkedAssemblies)()
        Dim names As New List(Of String)
        OnUi(info, Sub()
                       For Each item As ListViewItem In info.Controls.OfType(Of ListView)().Single().Items
                           names.Add(item.Text)
                       Next
                       info.Close()
                   End Sub)
        ' Both the program assembly and the stub assembly must be listed, each by its simple name.
        Assert.Contains("EVNODOR", names)
        Assert.Contains("Stubs", names)
        OnUi(f, Sub() f.Close())
    End Sub

    ''' <summary>
    ''' Clicks Log, returns the text of the log dialog's rich text box, and waits until that dialog
    ''' is disposed so the next call finds a new one.
    ''' </summary>
    Private Shared Function LogText(ByVal f As frmAbout) As String
        Later(f, Sub() f.BtnLog.PerformClick())
        Dim log As HDFrame.frmLog = WaitFor(Of HDFrame.frmLog)()
        Dim text As String = Nothing
        OnUi(log, Sub()
                      text = log.Controls.OfType(Of RichTextBox)().Single().Text
                      log.Close()
                  End Sub)
        Assert.True(WaitUntil(Function() log.IsDisposed, 5000))
        Return text
    End Function

    <Fact>
    Public Sub LogShowsTheLogFileAndNamesItWhenMissing()
        ' The log is looked for as Log-EVNODOR.rtf in Log under the startup folder; the folder is
        ' deleted afterwards only when this test made it.
        Dim folder As String = IO.Path.Combine(Application.StartupPath, "Log")
        Dim made As Boolean = Not IO.Directory.Exists(folder)
        IO.Directory.CreateDirectory(folder)
        Try
            IO.File.WriteAllText(IO.Path.Combine(folder, "Log-EVNODOR.rtf"), "{\rtf1 Started without errors.}")
            Dim f As frmAbout = ShowModal(Of frmAbout)()
            ' One About dialog serves both reads, so the log file must be read on each Log click,
            ' not once when the dialog loads.
            Assert.Contains("Started without errors.", LogText(f))
            IO.File.Delete(IO.Path.Combine(folder, "Log-EVNODOR.rtf"))
            Assert.Contains("Log-EVNODOR.rtf", LogText(f))
            OnUi(f, Sub() f.Close())
        Finally
            ' Removes the file if an assertion failed before the earlier delete; File.Delete
            ' raises no error for a missing file in an existing folder.
            IO.File.Delete(IO.Path.Combine(folder, "Log-EVNODOR.rtf"))
            If made Then IO.Directory.Delete(folder)
        End Try
    End Sub

End Class
