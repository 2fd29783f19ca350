' Adds to Form1 a nested delegate type for subs taking one string.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Public Delegate Sub SetTextCallback(text As String)
End Class
