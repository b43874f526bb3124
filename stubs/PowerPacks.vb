' Stand-in for Microsoft.VisualBasic.PowerPacks (ShapeContainer, Shape, LineShape), an outside
' library that can't be had here. Only the members that EVNODOR calls: a container control that
' draws its line shapes.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer
        Public Property BorderColor As Color = SystemColors.WindowText

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using p As New Pen(BorderColor)
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Private ReadOnly _Shapes As New List(Of Shape)

        Public ReadOnly Property Shapes() As List(Of Shape)
            Get
                Return _Shapes
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In _Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
