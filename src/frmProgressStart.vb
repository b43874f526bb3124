''' <summary>
''' Activates LoadingCircle1 in the Load event, before the form is first shown.
''' </summary>
Public Class frmProgressStart

    Private Sub frmProgressStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LoadingCircle1.Active = True
    End Sub

End Class
