' Stand-in for HDFrame.Windows.VisualStatus, part of an outside library that can't be had here: a
' mark that draws a green tick for valid and a red cross for invalid.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace HDFrame.Windows

    Public Class VisualStatus
        Inherits Control

        Public Enum eVisualStatus
            valid
            invalid
        End Enum

        Private _Status As eVisualStatus

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or _
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Status() As eVisualStatus
            Get
                Return _Status
            End Get
            Set(ByVal value As eVisualStatus)
                _Status = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Dim w As Single = Width - 1, h As Single = Height - 1
            If _Status = eVisualStatus.valid Then
                Using p As New Pen(Color.Green, 3)
                    e.Graphics.DrawLines(p, New PointF() {New PointF(w * 0.15F, h * 0.55F), New PointF(w * 0.4F, h * 0.8F), New PointF(w * 0.85F, h * 0.2F)})
                End Using
            Else
                Using p As New Pen(Color.Red, 3)
                    e.Graphics.DrawLine(p, w * 0.2F, h * 0.2F, w * 0.8F, h * 0.8F)
                    e.Graphics.DrawLine(p, w * 0.8F, h * 0.2F, w * 0.2F, h * 0.8F)
                End Using
            End If
        End Sub

    End Class

End Namespace
