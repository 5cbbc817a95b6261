' A face picker control that draws up to 82 face bitmaps in a 12-column grid of 24-pixel cells,
' each paired with a string from resources. The constructor fills imglst and strlst in the same
' order, so one index selects both a face and its text. Draw renders the grid, highlight and
' preview into the off-screen bitmap img, which Paint copies to the screen. Hovering a cell shows
' its string as a tooltip; clicking raises MyClickFace with that string; losing focus raises
' MyHide.
Imports System.ComponentModel
<ToolboxBitmap(GetType(myFace.MyQQface), "myqqface.bmp")> _
Public Class MyQQface
    Inherits System.Windows.Forms.UserControl
    Private img As Bitmap
    Public imglst As New List(Of System.Drawing.Bitmap)
    Public strlst As New List(Of String)
    Public Delegate Sub CliceFace(ByVal face As FaceEventArgs)
    Public Delegate Sub HideMe()
    Public Event MyHide As HideMe
    Public Event MyClickFace As CliceFace
 Public Class FaceEventArgs
        Inherits EventArgs
        Public Sub New(ByVal str As String)
            faceValue = str
        End Sub
        Private faceValue As String = ""
        Public ReadOnly Property FaceStr() As String
            Get
                Return faceValue
            End Get
        End Property
    End Class
    Private Sub MyQQface_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        ToolTip1.Hide(Me)
        RaiseEvent MyHide()
    End Sub
    Private Sub MyQQface_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ' Integer division maps the pointer to a cell; point (50, 30) gives sx 2, sy 1, index 14,
        ' and the limit of 82 keeps the index inside both lists.
        Dim sy As Integer = e.Y \ 24
        Dim sx As Integer = e.X \ 24
        If sy * 12 + sx < 82 Then
            ToolTip1.Hide(Me)
            RaiseEvent MyClickFace(New FaceEventArgs(strlst(sx + sy * 12)))
        End If
    End Sub
    Private Sub QQface_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Dim sy As Integer = e.Y \ 24
        Dim sx As Integer = e.X \ 24
        ' Static values survive between calls, so the tooltip and redraw happen only when the
        ' pointer enters a new cell.
        Static cx, cy As Integer
        If sy * 12 + sx < 82 Then
            If (cx <> sx) Or (cy <> sy) Then
                cx = sx : cy = sy
                ' The tooltip appears at the lower-right corner of the hovered cell.
                Me.ToolTip1.Show(strlst(sx + sy * 12), Me, (sx + 1) * 24, (sy + 1) * 24)
                Draw(sx, sy)
            End If
        ElseIf cx > -1 Then
            ' Past the last face Draw hides the preview, the highlight and the tooltip once.
            cx = -1
            Draw(sx, sy)
        End If
    End Sub
    Private Sub QQface_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Only copies img, so Draw must have run first; the constructor ensures this.
        e.Graphics.DrawImage(img, Point.Empty)
    End Sub
 Private Sub QQface_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The size is fixed: 12 columns by 24 is 288, plus 1 for the last grid line, and 7 rows
        ' hold 82 faces, giving 169.
        Me.Width = 289 : Me.Height = 169
    End Sub
    Public Sub Draw(ByVal sx As Integer, ByVal sy As Integer)
        Dim g As Graphics = System.Drawing.Graphics.FromImage(img)
        g.Clear(Color.White)
        ' An index of 82 or more means no cell; the constructor's Draw(100, 100) uses this to
        ' start with nothing highlighted.
        If sy * 12 + sx >= 82 Then
            PictureBox1.Visible = False : ToolTip1.Hide(Me)
        End If
        Dim pos As Point
        For i As Short = 0 To imglst.Count - 1
            pos.Y = i \ 12
            pos.X = i Mod 12
            Dim pic As Bitmap = imglst(i)
            If Not (pic Is Nothing) Then
                g.DrawImage(pic, pos.X * 24, pos.Y * 24)
            End If
        Next
        For i As Short = 0 To 12
            g.DrawLine(Pens.CornflowerBlue, i * 24, 0, i * 24, Me.Height)
            g.DrawLine(Pens.CornflowerBlue, 0, i * 24, Me.Width, i * 24)
        Next
        If sy * 12 + sx < 82 Then
            g.DrawRectangle(Pens.Blue, New Rectangle(sx * 24, sy * 24, 24, 24))
            ' The preview moves away from the pointer: right side for the first three columns,
            ' left edge past column 6, otherwise unchanged.
            If sx < 3 Then PictureBox1.Left = 241
            If sx > 6 Then PictureBox1.Left = 0
            PictureBox1.Visible = True
            PictureBox1.Image = imglst(sy * 12 + sx)
        End If
        Me.Invalidate()
        g.Dispose()
    End Sub
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        PictureBox1.Top = 0
        PictureBox1.Left = 0
        PictureBox1.Visible = False
        img = New Bitmap(Me.Width, Me.Height)
        Dim b As String
        ' PadLeft yields "01" to "82", forming the resource names "_01" and "s01".
        For i As Integer = 1 To 82
            b = CStr(i).PadLeft(2, "0")
            imglst.Add(My.Resources.ResourceManager.GetObject("_" & b))
            strlst.Add(My.Resources.ResourceManager.GetString("s" & b))
        Next
        Draw(100, 100)
    End Sub
End Class
