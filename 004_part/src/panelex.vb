''' <summary>
''' A filter panel: a Panel that draws a one-pixel border in BorderColor.
''' </summary>
Public Class panelex
    Inherits Panel

    Private _borderColor As Color = Color.Black

    Public Property BorderColor As Color
        Get
            Return _borderColor
        End Get
        Set(ByVal value As Color)
            _borderColor = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        Using p As New Pen(_borderColor)
            e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub
End Class
