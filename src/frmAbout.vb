''' <summary>
''' About dialog that shows the product name and version, and opens a browser, the mail client, a
''' linked-assemblies list or the log file on request. The OK button and the Escape key both close
''' it.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The label reads as product name, a space, then the version from the shared global class.
        lbl_Version.Text = String.Format("{0} {1}", _
                          Application.ProductName, _
                          EVNODOR.cEVNODOR_Global.Version)
    End Sub

    Private Sub Btn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Ok.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The label's own text is passed to the shell, so it must be a full web address; unlike the
    ''' mail link, no error is caught here.
    ''' </summary>
    Private Sub LinkLabel_Web_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Web.LinkClicked
        'Open Browser
        System.Diagnostics.Process.Start(CType(sender, System.Windows.Forms.LinkLabel).Text)
    End Sub

    Private Sub LinkLabel_Mail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Mail.LinkClicked
        'Open Standard Mail-Client
        Try
            ' The mailto: prefix makes the shell pass the label text to the default mail client. A
            ' Win32Exception means no client is registered; any other error shows its message.
            System.Diagnostics.Process.Start("mailto:" & CType(sender, System.Windows.Forms.LinkLabel).Text)
        Catch exWin32 As System.ComponentModel.Win32Exception
            'No Email Client configured
            cEVNODOR_Global.Msg_NoEmailClient()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Application.ProductName, _
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInfo.Click
        ' Using disposes the dialog once ShowDialog returns.
        Using FM As New HDFrame.frmLinkedAssemblies
            FM.ShowDialog()
        End Using
    End Sub

#Region "Keydown/Keyup-Handling"

    Dim Key_ShiftAlt_Press As Boolean = False

    Private Sub frmAbout_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Escape closes the form just as the OK button does.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub frmAbout_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Key_ShiftAlt_Press = False
    End Sub

#End Region 'Keydown/Keyup-Handling

    Private Sub BtnLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLog.Click
        ' Frm is disposed as soon as Display returns.
        Using Frm As New HDFrame.frmLog
            ' For example, StartupPath C:\App gives C:\App\Log\Log-EVNODOR.rtf.
            Frm.Display(String.Format("{0}\Log\Log-EVNODOR.rtf", Application.StartupPath))
        End Using
    End Sub

End Class
