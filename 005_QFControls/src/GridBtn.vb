''' <summary>
''' One button of a ButtonGrid, and the grid's own scroll-bar parts. Rect is where a scroll-bar part
''' sits; grid buttons are laid out by their list position.
''' </summary>
Public Class GridBtn
    Public Property Text As String
    Public Property ForeColor As Color = Color.Black
    Public Property Checked As Boolean
    Public Property BtnState As ButtonState
    Public Property Rect As Rectangle
End Class
