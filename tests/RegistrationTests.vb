Imports Xunit

Public Class RegistrationTests

    ''' <summary>
    ''' xUnit makes a new instance for each test, and Setting is shared, so this also replaces
    ''' whatever settings an earlier test loaded.
    ''' </summary>
    Public Sub New()
        ' Each test starts from its own empty settings, with an earlier answer key kept.
        HDFrame.Setting.Load(IO.Path.Combine(IO.Path.GetTempPath(), "evnodor-settings-" & Guid.NewGuid().ToString("N")), "Default")
        ' The licence check reads this stored key as its answer key when it is made, and Cancel
        ' must put it back.
        HDFrame.Setting.SetValue("ProductKey", "AnswerKey", "EARLIER-KEY")
    End Sub

    Private Shared ReadOnly Property RequestKey() As String
        Get
            ' The request key depends only on the machine name and RegCode, so a check built here
            ' gives the same key that the form shows.
            Return HDFrame.SoftReg.SRFactory.SoftReg(cEVNODOR_Global.RegCode, cEVNODOR_Global.RegGeneralKey).Requestkey
        End Get
    End Property

    <Fact>
    Public Sub ShowsTheRequestKeyAndTheTermOfTheLicenceCheck()
        Dim f As frmRegistration = ShowModal(Of frmRegistration)()
        Assert.Equal(RequestKey, f.RequestKeyTextBox.Text)
        ' The licence check's expiration date is today, so the remaining term is 0 days.
        Assert.Equal(Date.Today.ToShortDateString(), f.ExpirationDateLabel.Text)
        Assert.Equal("0", f.RemainingTermLabel.Text)
        OnUi(f, Sub() f.Close())
    End Sub

    <Fact>
    Public Sub AKeyIsRefusedAndCancelPutsTheEarlierKeyBack()
        Dim f As frmRegistration = ShowModal(Of frmRegistration)()
        ' The private _SoftReg field is read by reflection so the answer key can still be checked
        ' after the form is disposed.
        Dim softReg As HDFrame.SoftReg.IHDSoftReg = CType(GetType(frmRegistration).GetField("_SoftReg", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), HDFrame.SoftReg.IHDSoftReg)
        ' An empty answer key does nothing.
        OnUi(f, Sub() f.UnLockButton.PerformClick())
        Assert.Null(TryFind(Of Windows.Forms.Form)(My.Resources.msgCaptionSoftwareRegistration, 1000))
        Assert.False(f.VisualStatus_RegKey.Visible)
        OnUi(f, Sub() f.AnswerKeyTextBox.Text = "WRONG-KEY")
        Later(f, Sub() f.UnLockButton.PerformClick())
        ' A refused key shows msgSplashRegKeyNotValid, sets the mark to invalid, and leaves the
        ' typed key on the check until Cancel.
        Assert.Equal(My.Resources.msgSplashRegKeyNotValid, CloseMessageBox(My.Resources.msgCaptionSoftwareRegistration))
        Assert.Equal(HDFrame.Windows.VisualStatus.eVisualStatus.invalid, f.VisualStatus_RegKey.Status)
        Assert.Equal("WRONG-KEY", softReg.Answerkey)
        OnUi(f, Sub() f.btnAbbrechen.PerformClick())
        Assert.True(WaitUntil(Function() f.IsDisposed, 5000))
        Assert.Equal("EARLIER-KEY", softReg.Answerkey)
    End Sub

    <Fact>
    Public Sub LinksOpenTheRegistrationPageAndARequestMail()
        Dim f As frmRegistration = ShowModal(Of frmRegistration)()
        ' The request key is appended to the page address and, after the request-code label, to
        ' the mail body.
        Dim page As String = "http://registration.example/?id_lc=49&reqcode=" & RequestKey
        MakeOpenable(page)
        OnUi(f, Sub() ClickLink(f.lblWeb_Link))
        Assert.True(WasOpened(page))
        Dim mail As String = "mailto:registration@example.com?subject=" & My.Resources.Email_RequestAuthorisationCodeFor & " 1.30.00&body=" & My.Resources.Email_RequestCode & ": " & RequestKey
        MakeOpenable(mail)
        OnUi(f, Sub() ClickLink(f.EMailLabel))
        Assert.True(WasOpened(mail))
        ' Nothing is made openable for this second click, so the no-mail-client box appears; it is
        ' closed without its text being checked.
        Later(f, Sub() ClickLink(f.EMailLabel))
        CloseMessageBox(My.Resources.Msg_NoEmailClient_0)
        OnUi(f, Sub() f.Close())
    End Sub

End Class
