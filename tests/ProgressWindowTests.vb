Imports System.Drawing
Imports Xunit

Public Class ProgressWindowTests

    ''' <summary>
    ''' Draws the circle on its UI thread into a new bitmap the size of the control.
    ''' </summary>
    Private Shared Function Snapshot(ByVal f As frmProgressStart) As Bitmap
        Dim b As Bitmap = Nothing
        OnUi(f, Sub()
                    b = New Bitmap(f.LoadingCircle1.Width, f.LoadingCircle1.Height)
                    f.LoadingCircle1.DrawToBitmap(b, New Rectangle(Point.Empty, b.Size))
                End Sub)
        Return b
    End Function

    <Fact>
    Public Sub TheCircleTurnsOnceTheWindowHasLoaded()
        Dim f As frmProgressStart = ShowModal(Of frmProgressStart)()
        ' The circle must already be turning once ShowModal returns.
        Assert.True(f.LoadingCircle1.Active)
        Dim before As Bitmap = Snapshot(f)
        ' Three rotation intervals leave the timer time to move the bright spoke at least once; a
        ' single differing pixel counts as a turn.
        Threading.Thread.Sleep(3 * f.LoadingCircle1.RotationSpeed)
        Dim after As Bitmap = Snapshot(f)
        OnUi(f, Sub() f.Close())
        Dim changed As Boolean = False
        For x As Integer = 0 To before.Width - 1
            For y As Integer = 0 To before.Height - 1
                changed = changed OrElse before.GetPixel(x, y) <> after.GetPixel(x, y)
            Next
        Next
        Assert.True(changed, "the bright spoke stays where it was")
    End Sub

End Class
