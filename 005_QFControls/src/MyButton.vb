''' <summary>
''' A Button that paints the image set for its state, with its Text centred over it in ForeColor.
''' </summary>
Public Class MyButton
    Inherits Button
    ''' <summary>
    ''' Changes only through SetState, so every state change repaints.
    ''' </summary>
    Private _state As ButtonState
    Public Property img_Default As Bitmap
    Public Property img_MouseMove As Bitmap
    Public Property img_MouseDown As Bitmap
    Public Property img_NoEnable As Bitmap

    Private Sub SetState(ByVal state As ButtonState)
        _state = state
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)
        MyBase.OnMouseEnter(e)
        SetState(ButtonState.MouseMove)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        MyBase.OnMouseLeave(e)
        SetState(ButtonState.Normal)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' Only the left button shows the pressed image; other buttons leave the state as it was.
        If e.Button = Windows.Forms.MouseButtons.Left Then SetState(ButtonState.MouseDown)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' A release inside the button returns it to the hover image, and a release outside returns
        ' it to normal.
        SetState(If(ClientRectangle.Contains(e.Location), ButtonState.MouseMove, ButtonState.Normal))
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Disabled wins over every mouse state. MyBase.OnPaint is not called here, so only the
        ' chosen image and the centred text are drawn.
        Dim img As Bitmap = img_Default
        If Not Enabled Then
            img = img_NoEnable
        ElseIf _state = ButtonState.MouseDown Then
            img = img_MouseDown
        ElseIf _state = ButtonState.MouseMove Then
            img = img_MouseMove
        End If
        If img IsNot Nothing Then e.Graphics.DrawImage(img, ClientRectangle)
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub
End Class
