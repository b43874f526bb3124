Public Class frmContact

    ' ----------------------------------------------------------------------
    ' Form events
    ' ======================================================================


#Region "Form Events"

    ' constructor
    ' ----------------------------------------------------------------------
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

#End Region

    ' ----------------------------------------------------------------------
    ' Class level fields
    ' ======================================================================

#Region "Class level fields"

    ' web adress for company website
    Private WebAdress As String = My.Resources.frmContactWeblink

#End Region

    ' ----------------------------------------------------------------------
    ' Interface Events
    ' ======================================================================

#Region "User interface events"

    ' close frmContact dialog
    ' ----------------------------------------------------------------------
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Escape also lands here, because btnClose is the form's CancelButton.
        Me.Close()
    End Sub

    ' start send e-mail to technic department with hard coded subject line
    ' ----------------------------------------------------------------------
    Private Sub linkLabel_EMail_Technic_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkLabel_EMail_Technic.LinkClicked
        ' do this to open default e-mail-program
        Dim p As Process
        Dim subject As String
        Dim body As String

        ' The subject carries the "?" that opens the query, so it must come before the body part,
        ' which starts with "&".
        subject = "?subject= " + My.Resources.frmContactEmailSubjectTechnic
        ' do not use new line > use "&"!!
        body = "&body= "
        p = New Process()
        ' With address a@b and subject X this gives "mailto:a@b?subject= X&body= ".
        p.StartInfo.FileName = "mailto:" + linkLabel_EMail_Technic.Text + subject + body
        ' The address is a mailto URI, not a program file, so it must go through the shell, which
        ' passes it to the default mail client.
        p.StartInfo.UseShellExecute = True
        p.StartInfo.RedirectStandardOutput = False
        p.Start()
    End Sub

    ' start send e-mail to sales department with hard coded subject line
    ' ----------------------------------------------------------------------
    Private Sub LinkLabelEMailSales_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelEMailSales.LinkClicked
        ' do this to open default e-mail-program
        Dim p As Process
        Dim subject As String
        Dim body As String

        subject = "?subject= " + My.Resources.frmContactEmailSubjectSales
        ' do not use new line > use "&"!!
        body = "&body= "
        p = New Process()
        ' Built the same way as the technic link: address, then subject, then body.
        p.StartInfo.FileName = "mailto:" + LinkLabelEMailSales.Text + subject + body
        p.StartInfo.UseShellExecute = True
        p.StartInfo.RedirectStandardOutput = False
        p.Start()
    End Sub

    ' add click option on picturebox logo to open with the default webbrowser the company website
    ' ----------------------------------------------------------------------
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' visit link to company website
        Try
            VisitLink_Dalnono_website()
        Catch ex As Exception
            MessageBox.Show(My.Resources.UnableToOpenWeblink)
        End Try

    End Sub

#End Region

#Region "Functions"

    ' visit link to company website
    ' ----------------------------------------------------------------------
    Private Sub VisitLink_Dalnono_website()
        Try
            Process.Start("http://" & WebAdress)
        Catch
            MessageBox.Show(My.Resources.UnableToOpenWeblink)
        End Try
    End Sub

#End Region

End Class
