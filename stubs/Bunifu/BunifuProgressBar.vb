' Stand-in for the Bunifu UI progress bar, which no registry here serves: only the members Form1 uses.
Imports System.Drawing.Drawing2D

Namespace Bunifu.Framework.UI

    ''' <summary>
    ''' A bar with rounded corners of BorderRadius, drawn on BackColor and filled in ProgressColor
    ''' to Value out of MaximumValue.
    ''' </summary>
    Public Class BunifuProgressBar
        Inherits UserControl

        Private _value As Integer
        Private _maximum As Integer = 100
        Private _radius As Integer
        Private _color As Color = Color.SeaGreen

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(v As Integer)
                _value = v
                Invalidate()
            End Set
        End Property

        Public Property MaximumValue As Integer
            Get
                Return _maximum
            End Get
            Set(v As Integer)
                _maximum = v
                Invalidate()
            End Set
        End Property

        Public Property BorderRadius As Integer
            Get
                Return _radius
            End Get
            Set(v As Integer)
                _radius = v
                Invalidate()
            End Set
        End Property

        Public Property ProgressColor As Color
            Get
                Return _color
            End Get
            Set(v As Color)
                _color = v
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            If Parent IsNot Nothing Then e.Graphics.Clear(Parent.BackColor)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using back As GraphicsPath = BunifuElipse.RoundedRectangle(New Rectangle(0, 0, Width - 1, Height - 1), _radius), backBrush As New SolidBrush(BackColor)
                g.FillPath(backBrush, back)
            End Using
            If _maximum <= 0 Then Return
            Dim filled As Integer = CInt((Width - 1) * Math.Max(0, Math.Min(_value, _maximum)) / _maximum)
            If filled <= 0 Then Return
            Using bar As GraphicsPath = BunifuElipse.RoundedRectangle(New Rectangle(0, 0, filled, Height - 1), _radius), barBrush As New SolidBrush(_color)
                g.FillPath(barBrush, bar)
            End Using
        End Sub
    End Class

End Namespace
