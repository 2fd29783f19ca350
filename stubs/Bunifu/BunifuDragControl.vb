' Stand-in for the Bunifu UI drag component, which no registry here serves: only the members Form1
' uses.

Namespace Bunifu.Framework.UI

    ''' <summary>
    ''' Dragging TargetControl with the left mouse button moves its form (Fixed) or the control
    ''' itself, along the axes that Horizontal and Vertical allow.
    ''' </summary>
    Public Class BunifuDragControl
        Inherits Component

        Public WithEvents TargetControl As Control
        Private _dragging As Boolean
        Private _startMouse As Point
        Private _startLocation As Point

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Horizontal As Boolean = True
        Public Property Vertical As Boolean = True
        Public Property Fixed As Boolean = True

        Private Function Moved() As Control
            Dim form As Form = TargetControl.FindForm()
            If Fixed AndAlso form IsNot Nothing Then Return form
            Return TargetControl
        End Function

        Private Sub Target_MouseDown(sender As Object, e As MouseEventArgs) Handles TargetControl.MouseDown
            If e.Button <> MouseButtons.Left Then Return
            _dragging = True
            _startMouse = Control.MousePosition
            _startLocation = Moved().Location
        End Sub

        Private Sub Target_MouseMove(sender As Object, e As MouseEventArgs) Handles TargetControl.MouseMove
            If Not _dragging Then Return
            Dim mouse As Point = Control.MousePosition
            Dim location As Point = _startLocation
            If Horizontal Then location.X += mouse.X - _startMouse.X
            If Vertical Then location.Y += mouse.Y - _startMouse.Y
            Moved().Location = location
        End Sub

        Private Sub Target_MouseUp(sender As Object, e As MouseEventArgs) Handles TargetControl.MouseUp
            _dragging = False
        End Sub
    End Class

End Namespace
