Public Class frmMain

    ''' <summary>
    ''' Raised once the window has been shown, so the start can close the progress window.
    ''' </summary>
    Public Event InitializationFinalised(ByVal sender As Object, ByVal e As System.EventArgs)

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Resources.frmMain_MainTitel
    End Sub

    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        RaiseEvent InitializationFinalised(Me, System.EventArgs.Empty)
    End Sub

    ' Each dialog is modal; a modal dialog is not disposed when it closes, so Using releases it.
    Private Sub mnuRegistration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRegistration.Click
        Using FM As New frmRegistration
            FM.ShowDialog()
        End Using
    End Sub

    Private Sub mnuContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContact.Click
        Using FM As New frmContact
            FM.ShowDialog()
        End Using
    End Sub

    Private Sub mnuWarranty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWarranty.Click
        Using FM As New frmWarranty
            FM.ShowDialog()
        End Using
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Using FM As New frmAbout
            FM.ShowDialog()
        End Using
    End Sub

End Class
