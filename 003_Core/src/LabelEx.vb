' Paints a label's background either with BackImg stretched over the client area or, when none is
' set, with a vertical gradient from Backcolor1 to Backcolor2.
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Public Class LabelEx
    Inherits Label
    Private _backcolor1 As Color = Color.FromArgb(96, 0, 87)
    Private _backcolor2 As Color = Color.FromArgb(30, 16, 0)
    ''' <summary>
    ''' Plain auto property: setting it does not invalidate, so a new picture appears on the next
    ''' repaint.
    ''' </summary>
    Public Property BackImg() As Image
    Public Property Backcolor1() As Color
        Get
            Return Me._backcolor1
        End Get
        Set(ByVal value As Color)
            Me._backcolor1 = value
            Me.Invalidate()
        End Set
    End Property

    Public Property Backcolor2() As Color
        Get
            Return Me._backcolor2
        End Get
        Set(ByVal value As Color)
            Me._backcolor2 = value
            Me.Invalidate()
        End Set
    End Property
    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        ' The base fill with BackColor comes first and is then covered.
        MyBase.OnPaintBackground(pevent)
        If Not BackImg Is Nothing Then
            Using imgab As New ImageAttributes
                imgab.SetWrapMode(WrapMode.TileFlipX)
                ' The whole picture is scaled over the control; the mirrored wrap mode governs
                ' sampling at its edges.
                pevent.Graphics.DrawImage(BackImg, Me.ClientRectangle, 0, 0, BackImg.Width, BackImg.Height, GraphicsUnit.Pixel, imgab)
            End Using
        Else
            ' Colour 1 at the control's top edge, colour 2 at its bottom edge.
            Using lg As New LinearGradientBrush(Point.Empty, New Point(0, Me.Height), _backcolor1, _backcolor2)
                ' Only the clip rectangle is filled, but the brush spans the full control height,
                ' so partial repaints match the rest of the gradient.
                pevent.Graphics.FillRectangle(lg, pevent.ClipRectangle)
            End Using
        End If
    End Sub

End Class
