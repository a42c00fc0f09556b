' Stand-in for MRG.Controls.UI.LoadingCircle: a spinner of spokes that fade behind the leading one.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace MRG.Controls.UI

    Public Class LoadingCircle
        Inherits Control

        ''' <summary>
        ''' Only one preset is defined here, while the public control's enumeration offers further
        ''' presets, including a Custom one.
        ''' </summary>
        Public Enum StylePresets
            MacOSX
        End Enum

        Private ReadOnly timer As New Timer()
        Private lead As Integer
        Private spokes As Integer = 12
        Private preset As StylePresets

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            timer.Interval = 80
            AddHandler timer.Tick, Sub(s, e)
                                       lead = (lead + 1) Mod spokes
                                       Invalidate()
                                   End Sub
        End Sub

        Public Property Color As Color = Color.DarkGray
        Public Property InnerCircleRadius As Integer = 6
        Public Property OuterCircleRadius As Integer = 12
        Public Property SpokeThickness As Integer = 2

        Public Property NumberSpoke As Integer
            Get
                Return spokes
            End Get
            Set(value As Integer)
                spokes = Math.Max(1, value)
                lead = lead Mod spokes
                Invalidate()
            End Set
        End Property

        ''' <summary>Milliseconds between steps.</summary>
        Public Property RotationSpeed As Integer
            Get
                Return timer.Interval
            End Get
            Set(value As Integer)
                timer.Interval = Math.Max(1, value)
            End Set
        End Property

        Public Property Active As Boolean
            Get
                Return timer.Enabled
            End Get
            Set(value As Boolean)
                timer.Enabled = value
                Invalidate()
            End Set
        End Property

        Public Property StylePreset As StylePresets
            Get
                Return preset
            End Get
            Set(value As StylePresets)
                preset = value
                If value = StylePresets.MacOSX Then
                    NumberSpoke = 12
                    SpokeThickness = 2
                    InnerCircleRadius = 6
                    OuterCircleRadius = 12
                End If
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Dim cx = Width / 2.0F, cy = Height / 2.0F
            For i = 0 To spokes - 1
                Dim age = (lead - i + spokes) Mod spokes
                Dim alpha = If(Active, 255 - age * 200 \ spokes, 80)
                Dim a = 2 * Math.PI * i / spokes
                Dim c = Math.Cos(a), s = Math.Sin(a)
                Using pen As New Pen(Color.FromArgb(alpha, Color), SpokeThickness)
                    pen.StartCap = LineCap.Round
                    pen.EndCap = LineCap.Round
                    e.Graphics.DrawLine(pen, CSng(cx + InnerCircleRadius * c), CSng(cy + InnerCircleRadius * s), CSng(cx + OuterCircleRadius * c), CSng(cy + OuterCircleRadius * s))
                End Using
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
