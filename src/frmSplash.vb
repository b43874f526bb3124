Public Class frmSplash

    Private _Aborted As Boolean = True

    ''' <summary>
    ''' False only once Start was clicked; closing the splash any other way leaves it True.
    ''' </summary>
    Public ReadOnly Property Aborted() As Boolean
        Get
            Return _Aborted
        End Get
    End Property

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblHeader.Text = My.Resources.SplashHeaderText
        lblStatus.Text = My.Resources.StatusMsg_PleaseClickTheStartButton
        btnStart.Text = My.Resources.SplashStartButtonText
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        _Aborted = False
        Me.Close()
    End Sub

End Class
