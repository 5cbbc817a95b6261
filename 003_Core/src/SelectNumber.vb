' A WinForms user control that draws one row of 18 slots: a caption slot, ten toggleable digit
' balls for 0 to 9, a spacer, and six buttons that change the digits in bulk. InitRect computes
' the slot rectangles whenever the control is resized. The mouse handlers track pointer position
' and button state and request repaints, and OnPaint passes the work to draw, which reads rect,
' CheckValue, MouseP and isMouseDown. A click edits CheckValue and then raises CheckedChange, and
' GetCheckNumber and GetCheckNumberStr read the same ten flags back.
Imports System.Drawing.Drawing2D

Public Class SelectNumber
    Inherits UserControl

    ''' <summary>
    ''' True between a press and a release or leave; draw uses it with MouseP to show the pressed
    ''' image on a button slot.
    ''' </summary>
    Dim isMouseDown As Boolean
    Public Event CheckedChange(ByVal sender As Object, ByVal value() As Boolean)
    Private _uncheckbackcolor() As Color, _checkbackColor() As Color
    ''' <summary>
    ''' Ten flags, one per digit: flag k belongs to digit k, which is drawn in slot k + 1.
    ''' </summary>
    Public CheckValue() As Boolean
    Private _uncheckforecolor As Color, _checkforecolor As Color
    Private _headtext As String, _btnSize As Size, _Radius As Integer
    ''' <summary>
    ''' MouseP is the last pointer position over the control, used for hover and press tests; rect
    ''' holds the 18 slot bounds built by InitRect.
    ''' </summary>
    Private MouseP As Point, rect() As Rectangle
    Private _index As Integer

    Public Sub New()
        ' OnSizeChanged runs InitRect inside InitializeComponent, so the sizes are set first.
        CheckValue = New Boolean(9) {}
        _uncheckbackcolor = New Color() {Color.White, Color.WhiteSmoke, Color.Gainsboro, Color.WhiteSmoke, Color.White}
        _checkbackColor = New Color() {Color.Gold, Color.Orange, Color.DarkOrange, Color.Orange, Color.Gold}
        _uncheckforecolor = Color.Black
        _checkforecolor = Color.White
        _btnSize = New Size(30, 30)
        _Radius = 5
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Lays the 18 slots in one row, ButtonSize each and 3 pixels apart; slot 11 is a 10-pixel gap.
    ''' </summary>
    Private Sub InitRect()
        ReDim rect(17)
        Dim x As Integer = 2
        ' The row is centred vertically: a height of 40 with 30-pixel buttons gives y = 5, and a
        ' control shorter than a button clamps to 0.
        Dim y As Integer = Math.Max(0, (Height - _btnSize.Height) \ 2)
        For i As Integer = 0 To 17
            ' With the default 30-pixel width the slots step 33 pixels: slot 10 starts at x = 332,
            ' the gap at 365, slot 12 at 378, and slot 17 at 543, ending at 573.
            Dim w As Integer = If(i = 11, 10, _btnSize.Width)
            rect(i) = New Rectangle(x, y, w, _btnSize.Height)
            x += w + 3
        Next
    End Sub

    Public Property HeadText() As String
        Get
            Return _headtext
        End Get
        Set(ByVal value As String)
            _headtext = value
            ' The checks run in order and the first character found wins. A text with none of them
            ' leaves _index unchanged, and value must not be Nothing because IndexOf is called on
            ' it.
            If value.IndexOf("万") > -1 Then
                _index = 0
            ElseIf value.IndexOf("千") > -1 Then
                _index = 1
            ElseIf value.IndexOf("百") > -1 Then
                _index = 2
            ElseIf value.IndexOf("十") > -1 Then
                _index = 3
            ElseIf value.IndexOf("个") > -1 Then
                _index = 4
            End If
            Invalidate()
        End Set
    End Property

    Public Property Index() As Integer
        Get
            Return _index
        End Get
        Set(ByVal value As Integer)
            ' Stores the value without repainting.
            _index = value
        End Set
    End Property

    Protected Overrides Sub OnSizeChanged(ByVal e As System.EventArgs)
        MyBase.OnSizeChanged(e)
        InitRect()
    End Sub
    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseMove(e)
        Dim oldP As Point = MouseP
        MouseP = e.Location
        For i As Integer = 1 To 17
            ' Slot 11 is skipped because nothing is drawn there to highlight. Leaving a slot
            ' repaints too, so its highlight goes.
            If i <> 11 Then
                ' A single Invalidate repaints the whole control, so the loop stops at the first
                ' slot that is hit.
                If rect(i).Contains(MouseP) OrElse rect(i).Contains(oldP) Then
                    Invalidate()
                    Exit For
                End If
            End If
        Next
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        MyBase.OnMouseLeave(e)
        ' Point.Empty is (0, 0), and every slot starts at x = 2, so no slot contains it and all
        ' hover overlays disappear on the next paint.
        MouseP = Point.Empty
        isMouseDown = False
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        isMouseDown = False
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)
        isMouseDown = True
        Invalidate()
    End Sub
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim par As CreateParams = MyBase.CreateParams
            ' Clears the Win32 WS_CLIPCHILDREN style bit, so the control's own painting is not
            ' clipped out of the areas covered by child windows.
            par.Style = par.Style And Not &H2000000
            Return par
        End Get
    End Property

    Protected Overrides Sub OnMouseClick(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseClick(e)
        For i As Integer = 0 To 17
            ' Slots do not overlap, so at most one slot matches. A click on slot 0 or on the gap
            ' changes nothing but still raises CheckedChange.
            If rect(i).Contains(e.Location) Then
                Select Case i
                    Case 1 To 10 '单个
                        CheckValue(i - 1) = Not CheckValue(i - 1)
                        Invalidate()
                    Case 12 '全
                        For k As Integer = 0 To 9
                            CheckValue(k) = True
                        Next
                        Invalidate()
                    Case 13 '大
                        ' Slot 13 checks digits 5 to 9 and clears 0 to 4; slot 14 does the
                        ' reverse.
                        For k As Integer = 5 To 9
                            CheckValue(k) = True
                        Next
                        For k As Integer = 0 To 4
                            CheckValue(k) = False
                        Next
                        Invalidate()
                    Case 14 '小
                        For k As Integer = 5 To 9
                            CheckValue(k) = False
                        Next
                        For k As Integer = 0 To 4
                            CheckValue(k) = True
                        Next
                        Invalidate()
                    Case 15 '单
                        For k As Integer = 0 To 9
                            ' Checks the odd digits 1, 3, 5, 7 and 9 and clears the even ones;
                            ' slot 16 does the reverse.
                            If k Mod 2 = 0 Then
                                CheckValue(k) = False
                            Else
                                CheckValue(k) = True
                            End If
                        Next
                        Invalidate()
                    Case 16 '双
                        For k As Integer = 0 To 9
                            If k Mod 2 <> 0 Then
                                CheckValue(k) = False
                            Else
                                CheckValue(k) = True
                            End If
                        Next
                        Invalidate()
                    Case 17 '清
                        For k As Integer = 0 To 9
                            CheckValue(k) = False
                        Next
                        Invalidate()
                End Select
                ' Handlers receive the control's own array reference, so any change a handler
                ' makes to it changes the control's state.
                RaiseEvent CheckedChange(Me, CheckValue)
            End If
        Next
    End Sub

    '获取选中的个数
    Public Function GetCheckNumber() As List(Of Integer)
        ' Digits come out in ascending order: with 3 and 7 checked the list is {3, 7}, and with
        ' none checked it is empty.
        Dim values As New List(Of Integer)
        For k As Integer = 0 To 9
            If CheckValue(k) Then
                values.Add(k)
            End If
        Next
        Return values
    End Function

    ''' <summary>
    ''' Like clear, this method does not raise CheckedChange.
    ''' </summary>
    Public Sub ResetValue()
        For k As Integer = 0 To 9
            CheckValue(k) = False
        Next
        Invalidate()
    End Sub

    Public Function GetCheckNumberStr() As String
        Dim strValue As String = ""
        For k As Integer = 0 To 9
            If CheckValue(k) Then
                ' Produces concatenated digits, for example "37" for 3 and 7, or "" when nothing
                ' is checked.
                strValue += k.ToString
            End If
        Next
        Return strValue
    End Function

    Public Property Radius() As Integer
        Get
            Return _Radius
        End Get
        Set(ByVal value As Integer)
            _Radius = value
            Invalidate()
        End Set
    End Property
    Public Property ButtonSize() As Size
        Get
            Return _btnSize
        End Get
        Set(ByVal value As Size)
            ' Only repaints. rect is rebuilt by InitRect on the next size change, so the new size
            ' reaches the layout only from then.
            _btnSize = value
            Invalidate()
        End Set
    End Property
    Public Property UnCheckBackColor() As Color()
        Get
            Return _uncheckbackcolor
        End Get
        Set(ByVal value As Color())
            ' The array must hold five colours, because draw pairs it with five blend positions in
            ' InterpolationColors.
            _uncheckbackcolor = value
            Invalidate()
        End Set
    End Property
    Public Property CheckBackColor() As Color()
        Get
            Return _checkbackColor
        End Get
        Set(ByVal value As Color())
            _checkbackColor = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        draw(e.Graphics)
    End Sub

    Public Sub draw(ByVal g As Graphics)
        Dim caption As String = ""
        ' Covers a draw call made before any size change has built the layout.
        If rect Is Nothing Then
            InitRect()
        End If
        For i As Integer = 0 To 17
            Dim r As Rectangle = rect(i)
            Dim cb As New Drawing2D.ColorBlend
            cb.Colors = _uncheckbackcolor
            If i > 0 And i < 11 Then
                If CheckValue(i - 1) Then
                    cb.Colors = _checkbackColor
                End If
            End If
            cb.Positions = New Single() {0.0F, 0.2F, 0.5F, 0.8F, 1.0F}
            Using blend As New Drawing2D.LinearGradientBrush(r, Color.Transparent, Color.Transparent, Drawing2D.LinearGradientMode.Vertical) : blend.InterpolationColors = cb
                Using borderPen As New Pen(Color.FromArgb(226, 162, 54), 1.5F)
                    ' Slot 0 and slots 12 to 17 are drawn as buttons; slots 1 to 10 are drawn as
                    ' balls, and the gap gets no image.
                    If i < 1 Or i > 11 Then
                        Dim mImg As Bitmap
                        ' The pressed image is shown only while the button is held and the pointer
                        ' is inside this slot.
                        If isMouseDown AndAlso r.Contains(MouseP) Then
                            mImg = My.Resources.btnsmall_D
                        Else
                            mImg = My.Resources.btnsmall_n
                        End If
                        g.DrawImage(mImg, r, New Rectangle(0, 0, mImg.Width, mImg.Height), GraphicsUnit.Pixel)
                        mImg.Dispose()
                        If r.Contains(MouseP) Then
                            ' A white fill at alpha 50 over a rounded rectangle lightens the
                            ' hovered slot.
                            Using hoverBrush As New SolidBrush(Color.FromArgb(50, 255, 255, 255))
                                FillRoundRectangle(g, hoverBrush, r, _Radius)
                            End Using
                        End If
                    Else
                        If i > 0 And i < 11 Then
                            If CheckValue(i - 1) Then
                                Using ball As Bitmap = My.Resources.qiu_red
                                    g.DrawImage(ball, r, New Rectangle(0, 0, ball.Width, ball.Height), GraphicsUnit.Pixel)
                                End Using
                            Else
                                Using ball As Bitmap = My.Resources.qiu_yellow
                                    g.DrawImage(ball, r, New Rectangle(0, 0, ball.Width, ball.Height), GraphicsUnit.Pixel)
                                End Using
                            End If
                            If r.Contains(MouseP) Then
                                Using hoverBrush As New SolidBrush(Color.FromArgb(50, 255, 255, 255))
                                    FillRoundRectangle(g, hoverBrush, r, _Radius)
                                End Using
                            End If

                            ' The ring is drawn last so it stays on top of the ball and any hover
                            ' overlay.
                            g.DrawEllipse(borderPen, r)
                        End If
                    End If
                End Using
            End Using
            Select Case i
                Case 0
                    caption = _headtext
                Case 1 To 10
                    Dim x As Integer = i - 1
                    caption = x.ToString
                Case 11
                    caption = ""
                Case 12
                    caption = "全"
                Case 13
                    caption = "大"
                Case 14
                    caption = "小"
                Case 15
                    caption = "奇"
                Case 16
                    caption = "偶"
                Case 17
                    caption = "清"
            End Select
            ' Slot 11 has an empty caption and is skipped. Because VB string comparison treats
            ' Nothing as "", an unset HeadText also draws no text.
            If caption <> "" Then
                Dim f As New Font(Font.Name, 12, FontStyle.Bold)
                Dim textColor As Color = _uncheckforecolor
                ' Digit captions switch between the checked and unchecked fore colours; every
                ' other caption is black.
                If i > 0 And i < 11 Then
                    If CheckValue(i - 1) Then
                        textColor = _checkforecolor
                    End If
                Else
                    textColor = Color.Black
                End If
                Using textBrush As New SolidBrush(textColor)
                    Dim textSize As SizeF = g.MeasureString(caption, f)
                    ' The text is centred in its slot: for slot 1 at x = 35, 30 pixels wide, with
                    ' text 12 pixels wide, x = 35 + 9 = 44. The extra 1 pixel nudges it down.
                    Dim x As Single = r.X + (r.Width - textSize.Width) / 2
                    Dim y As Single = r.Y + (r.Height - textSize.Height) / 2 + 1
                    g.DrawString(caption, f, textBrush, x, y)
                End Using
                f.Dispose()
            End If
        Next
    End Sub


    Public Sub DrawRoundRectangle(ByVal g As Graphics, ByVal Pen As Pen, ByVal rect As Rectangle, ByVal cornerRadius As Integer)
        ' Uses the same outline as FillRoundRectangle but strokes it instead of filling it.
        Using path As GraphicsPath = CreateRoundedRectanglePath(rect, cornerRadius)
            g.DrawPath(Pen, path)
        End Using
    End Sub

    Public Sub FillRoundRectangle(ByVal g As Graphics, ByVal Brush As Brush, ByVal rect As Rectangle, ByVal cornerRadius As Integer)
        Using path As GraphicsPath = CreateRoundedRectanglePath(rect, cornerRadius)
            g.FillPath(Brush, path)
        End Using
    End Sub

    Public Function CreateRoundedRectanglePath(ByVal rect As Rectangle, ByVal cornerRadius As Integer) As GraphicsPath
        Dim path As New GraphicsPath()
        ' Each corner is an arc in a square twice the radius wide, and the corners are added
        ' clockwise from the top-left, starting at 180 degrees. GraphicsPath joins each new
        ' segment to the end of the previous one, so the arcs and lines form one connected
        ' outline.
        path.AddArc(rect.X, rect.Y, cornerRadius * 2, cornerRadius * 2, 180, 90)
        path.AddLine(rect.X + cornerRadius, rect.Y, rect.Right - cornerRadius * 2, rect.Y)
        path.AddArc(rect.X + rect.Width - cornerRadius * 2, rect.Y, cornerRadius * 2, cornerRadius * 2, 270, 90)
        path.AddLine(rect.Right, rect.Y + cornerRadius * 2, rect.Right, rect.Y + rect.Height - cornerRadius * 2)
        path.AddArc(rect.X + rect.Width - cornerRadius * 2, rect.Y + rect.Height - cornerRadius * 2, cornerRadius * 2, cornerRadius * 2, 0, 90)
        path.AddLine(rect.Right - cornerRadius * 2, rect.Bottom, rect.X + cornerRadius * 2, rect.Bottom)
        path.AddArc(rect.X, rect.Bottom - cornerRadius * 2, cornerRadius * 2, cornerRadius * 2, 90, 90)
        path.AddLine(rect.X, rect.Bottom - cornerRadius * 2, rect.X, rect.Y + cornerRadius * 2)
        ' Joins the last point back to the first so that FillPath fills a closed shape.
        path.CloseFigure()
        Return path
    End Function


    Public Sub clear()
        ' Unlike ResetValue, this method covers every entry by using the array's length and does
        ' nothing if the array is missing or empty.
        If CheckValue IsNot Nothing AndAlso CheckValue.Length > 0 Then
            For i As Integer = 0 To CheckValue.Length - 1
                CheckValue(i) = False
            Next
            Invalidate()
        End If
    End Sub

End Class
