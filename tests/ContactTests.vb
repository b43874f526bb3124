Imports System.Windows.Forms
Imports Xunit

Public Class ContactTests

    <Fact>
    Public Sub MailLinksOpenAMailWithTheirSubjectsAndEscapeCloses()
        Dim f As frmContact = ShowModal(Of frmContact)()
        ' The expected mailto strings keep the space after subject= and after body= exactly as the
        ' links must build them.
        MakeOpenable("mailto:support@example.com?subject= EVNODOR-Error&body= ")
        OnUi(f, Sub() ClickLink(f.linkLabel_EMail_Technic))
        Assert.True(WasOpened("mailto:support@example.com?subject= EVNODOR-Error&body= "))
        MakeOpenable("mailto:sales@example.com?subject= EVNODOR Register&body= ")
        OnUi(f, Sub() ClickLink(f.LinkLabelEMailSales))
        Assert.True(WasOpened("mailto:sales@example.com?subject= EVNODOR Register&body= "))
        ' Escape goes through ProcessDialogKey here, not OnKeyDown as in the About test.
        OnUi(f, Sub() Raise(f, "ProcessDialogKey", Keys.Escape))
        Assert.True(WaitUntil(Function() f.IsDisposed, 5000))
    End Sub

    <Fact>
    Public Sub TheLogoOpensTheWebsiteOrSaysItCannot()
        Dim f As frmContact = ShowModal(Of frmContact)()
        MakeOpenable("http://" & My.Resources.frmContactWeblink)
        OnUi(f, Sub() Raise(f.PictureBox1, "OnClick", EventArgs.Empty))
        Assert.True(WasOpened("http://" & My.Resources.frmContactWeblink))
        ' The target is not made openable again before this click, so opening fails and the form
        ' must show UnableToOpenWeblink in a box with an empty caption.
        Later(f, Sub() Raise(f.PictureBox1, "OnClick", EventArgs.Empty))
        Assert.Equal(My.Resources.UnableToOpenWeblink, CloseMessageBox(""))
        OnUi(f, Sub() f.Close())
    End Sub

End Class
