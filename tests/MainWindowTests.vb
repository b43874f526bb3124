Imports System.Windows.Forms
Imports Xunit

Public Class MainWindowTests

    ''' <summary>
    ''' Clicks a menu item on the main window's thread, waits for a dialog of type T, checks it is
    ''' modal and that closing it disposes it, as frmMain's Using blocks make it.
    ''' </summary>
    Private Shared Sub OpensModally(Of T As Form)(ByVal main As frmMain, ByVal item As ToolStripMenuItem)
        Later(main, Sub() item.PerformClick())
        Dim dialog As T = WaitFor(Of T)()
        Assert.True(dialog.Modal)
        OnUi(dialog, Sub() dialog.Close())
        Assert.True(WaitUntil(Function() dialog.IsDisposed, 5000))
    End Sub

    <Fact>
    Public Sub TheMenuOpensEachDialog()
        Dim main As frmMain = ShowModal(Of frmMain)()
        ' The title is the resource that frmMain sets in Load.
        Assert.Equal(My.Resources.frmMain_MainTitel, main.Text)
        OpensModally(Of frmRegistration)(main, main.mnuRegistration)
        OpensModally(Of frmContact)(main, main.mnuContact)
        OpensModally(Of frmWarranty)(main, main.mnuWarranty)
        OpensModally(Of frmAbout)(main, main.mnuAbout)
        OnUi(main, Sub() main.Close())
    End Sub

End Class
