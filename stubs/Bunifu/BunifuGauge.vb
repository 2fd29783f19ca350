' Stand-in for the Bunifu UI gauge, which no registry here serves: only the members Form1 uses.
Imports System.Drawing.Drawing2D

Namespace Bunifu.Framework.UI

    ''' <summary>
    ''' A half-circle gauge: an arc of Thickness pixels filled to Value out of 100, with the value
    ''' and its Suffix written under it.
    ''' </summary>
    Public Class BunifuGauge
        Inherits UserControl

        Private _value As Integer
        Private _thickness As Integer = 10
        Private _suffix As String = ""
        Private _bg As Color = Color.LightGray
        Private _color1 As Color = Color.Blue
        Private _color2 As Color = Color.Aqua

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

        Public Property Thickness As Integer
            Get
                Return _thickness
            End Get
            Set(v As Integer)
                _thickness = v
                Invalidate()
            End Set
        End Property

        Public Property Suffix As String
            Get
                Return _suffix
            End Get
            Set(v As String)
                _suffix = v
                Invalidate()
            End Set
        End Property

        Public Property ProgressBgColor As Color
            Get
                Return _bg
            End Get
            Set(v As Color)
                _bg = v
                Invalidate()
            End Set
        End Property

        Public Property ProgressColor1 As Color
            Get
                Return _color1
            End Get
            Set(v As Color)
                _color1 = v
                Invalidate()
            End Set
        End Property

        Public Property ProgressColor2 As Color
            Get
                Return _color2
            End Get
            Set(v As Color)
                _color2 = v
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim textHeight As Integer = Font.Height
            ' The arc is the top half of a circle that fits the width and the height above the text.
            Dim diameter As Integer = Math.Min(Width - _thickness, 2 * (Height - textHeight - _thickness))
            If diameter <= 0 Then Return
            Dim arc As New Rectangle((Width - diameter) \ 2, _thickness \ 2, diameter, diameter)
            Dim sweep As Single = 180.0F * Math.Max(0, Math.Min(100, _value)) / 100.0F
            Using bgPen As New Pen(_bg, _thickness)
                g.DrawArc(bgPen, arc, 180.0F, 180.0F)
            End Using
            If sweep > 0 Then
                Using brush As New LinearGradientBrush(arc, _color1, _color2, LinearGradientMode.Horizontal), pen As New Pen(brush, _thickness)
                    g.DrawArc(pen, arc, 180.0F, sweep)
                End Using
            End If
            Dim text As String = _value.ToString() & _suffix
            Dim size As SizeF = g.MeasureString(text, Font)
            Using textBrush As New SolidBrush(ForeColor)
                g.DrawString(text, Font, textBrush, (Width - size.Width) / 2, arc.Top + diameter \ 2 + _thickness \ 2)
            End Using
        End Sub
    End Class

End Namespace
