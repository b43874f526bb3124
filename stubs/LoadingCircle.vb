' Stand-in for UtilCSharp.LoadingCircle, an outside control that can't be had here: a circle of
' spokes whose bright spoke moves on at every tick of a timer while Active.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace UtilCSharp

    Public Class LoadingCircle
        Inherits Control

        Public Enum StylePresets
            MacOSX
        End Enum

        Private WithEvents _Timer As New Timer()
        Private _StylePreset As StylePresets
        Private _BrightSpoke As Integer

        Public Property Color As Color = Color.DarkGray
        Public Property InnerCircleRadius As Integer = 5
        Public Property OuterCircleRadius As Integer = 11
        Public Property NumberSpoke As Integer = 12
        Public Property SpokeThickness As Integer = 2

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            RotationSpeed = 80
        End Sub

        Public Property Active() As Boolean
            Get
                Return _Timer.Enabled
            End Get
            Set(ByVal value As Boolean)
                _Timer.Enabled = value
            End Set
        End Property

        ''' <summary>Milliseconds between two steps of the bright spoke.</summary>
        Public Property RotationSpeed() As Integer
            Get
                Return _Timer.Interval
            End Get
            Set(ByVal value As Integer)
                _Timer.Interval = value
            End Set
        End Property

        Public Property StylePreset() As StylePresets
            Get
                Return _StylePreset
            End Get
            Set(ByVal value As StylePresets)
                _StylePreset = value
                ' MacOSX: twelve thin spokes on a small circle.
                NumberSpoke = 12
                SpokeThickness = 2
                InnerCircleRadius = 5
                OuterCircleRadius = 11
                Invalidate()
            End Set
        End Property

        Private Sub _Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _Timer.Tick
            _BrightSpoke = (_BrightSpoke + 1) Mod Math.Max(NumberSpoke, 1)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Dim cx As Single = Width / 2.0F
            Dim cy As Single = Height / 2.0F
            For i As Integer = 0 To NumberSpoke - 1
                ' The bright spoke is drawn in full colour, those behind it fade out.
                Dim age As Integer = (_BrightSpoke - i + NumberSpoke) Mod NumberSpoke
                Dim alpha As Integer = 255 - age * 200 \ NumberSpoke
                Dim angle As Double = 2 * Math.PI * i / NumberSpoke
                Using p As New Pen(Color.FromArgb(alpha, Color), SpokeThickness)
                    p.StartCap = LineCap.Round
                    p.EndCap = LineCap.Round
                    e.Graphics.DrawLine(p, _
                        cx + CSng(InnerCircleRadius * Math.Cos(angle)), cy + CSng(InnerCircleRadius * Math.Sin(angle)), _
                        cx + CSng(OuterCircleRadius * Math.Cos(angle)), cy + CSng(OuterCircleRadius * Math.Sin(angle)))
                End Using
            Next
        End Sub

    End Class

End Namespace
