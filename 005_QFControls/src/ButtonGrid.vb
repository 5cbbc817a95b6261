' A scrolling grid of image-drawn buttons that wraps them left to right into rows as wide as the
' control allows, with a custom vertical scroll bar on the right edge. Scroll position is kept
' twice: as a 0–100 percentage in scrollValue and as the content offset StartP. Each scrolling
' path (arrow buttons, slider drag, content drag, wheel, fling timer) sets one of them and derives
' the other, plus the slider position, through CaleFromScrollValue or CaleFromStartPoint. Init
' reruns after changes to size, button size, scroll width or the button list, since rows, Length
' and the scroll bar geometry depend on all of them. Each paint rebuilds an off-screen bitmap and
' copies it to the screen. A press and release with little movement checks a button and raises
' events, while a fast drag starts an inertial scroll.
Imports System.ComponentModel
<DefaultProperty("Items")> _
  <DefaultEvent("Click")> _
Partial Public Class ButtonGrid
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Size of each grid cell; while its width is zero, cols and rows keep their previous values
    ''' wherever they are computed.
    ''' </summary>
    Dim TSize As Size
    Dim Length As Integer ''画布高度
    ''' <summary>
    ''' While scrolled, Y runs from 0 down to Height - Length; X is never assigned here, so every
    ''' row starts at the left edge.
    ''' </summary>
    Dim StartP As Point  '起始位置
    ''' <summary>
    ''' Snapshots taken at mouse down, so drags are measured from the press rather than accumulated
    ''' per move.
    ''' </summary>
    Dim tmpStartP As Point
    Dim clicktime As Integer
    ''' <summary>
    ''' Scroll position as a percentage, 0 at the top and 100 at the bottom.
    ''' </summary>
    Dim scrollValue As Single
    Dim tmpScrollValue As Single
    Dim Timg As Bitmap   '静态

    ''' <summary>
    ''' Location of the last press; the click hit test on release uses this point, not the release
    ''' point.
    ''' </summary>
    Dim ClickP As Point
    ''' <summary>
    ''' Set when a press starts on the slider; MouseMove then drags the slider instead of the
    ''' content, and release clears it.
    ''' </summary>
    Dim ClickScrollBotton As Boolean
    ''' <summary>
    ''' Gates drawing of the scroll bar; any mouse move sets it.
    ''' </summary>
    Dim DisplayScroll As Boolean
    Dim ScrollRectAll As Rectangle
    Dim ScrollRectBotton As RectangleF
    Dim scrollLenght As Single
    Dim waittime As Integer
    Dim _BorderStyle As Boolean
    Dim _ScorllWidth As Integer
    Dim _checkedcolor As Color
    Dim _ScrollColor As Color
    Dim _ScrollButtonColor As Color
    Dim _MouseEntercolor As Color
    ''' <summary>
    ''' Fling value: first the drag speed tested on release, then the per-tick step that Timer2
    ''' decays.
    ''' </summary>
    Dim xl As Single
    Dim UpBtn As GridBtn
    Dim sliderBtn As GridBtn
    Dim downBtn As GridBtn
    Dim tmpSliderLocate As Point

    ''' <summary>
    ''' Index is -1 when no button lies under the press point.
    ''' </summary>
    Public Event Click(ByVal Sender As Object, ByVal Index As Integer, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event CheckedChange(ByVal sender As Object, ByVal e As Integer)
    Dim cols As Integer
    Dim rows As Integer
    Dim btnList As List(Of GridBtn)

    Public Sub New()
        ' InitializeComponent sets Size, and SizeChanged runs Init, so the lists come first.
        btnList = New List(Of GridBtn)
        UpBtn = New GridBtn
        sliderBtn = New GridBtn
        downBtn = New GridBtn
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Lays out rows, content height and the scroll bar: the up and down buttons ScrollWidth square at
    ''' the top and bottom of the right edge, the slider between them in proportion Height/Length.
    ''' </summary>
    Sub Init()
        ' Example: Width 250 and a 60-pixel button give 4 columns, so 10 buttons need
        ' Ceiling(10/4) = 3 rows.
        If TSize.Width > 0 AndAlso Me.Width >= TSize.Width Then
            cols = Me.Width \ TSize.Width
            rows = Math.Ceiling(btnList.Count / cols)
        End If
        Length = rows * TSize.Height
        ' Content that fits needs no scrolling, so the position resets to the top.
        If Length <= Me.Height Then scrollValue = 0
        ScrollRectAll = New Rectangle(Me.Width - _ScorllWidth, 0, _ScorllWidth, Me.Height)
        UpBtn.Rect = New Rectangle(ScrollRectAll.X, 0, _ScorllWidth, _ScorllWidth)
        downBtn.Rect = New Rectangle(ScrollRectAll.X, Me.Height - _ScorllWidth, _ScorllWidth, _ScorllWidth)
        Dim track As Integer = Me.Height - 2 * _ScorllWidth
        ' Example: Height 200, ScrollWidth 20 and Length 800 give a 160-pixel track and a slider
        ' of 160*200/800 = 40. The slider is never shorter than ScrollWidth.
        scrollLenght = If(Length > Me.Height, Math.Max(_ScorllWidth, track * Me.Height / Length), track)
        ' The top set here is replaced by CaleFromScrollValue, which moves the slider to match
        ' scrollValue.
        sliderBtn.Rect = New Rectangle(ScrollRectAll.X, 0, _ScorllWidth, scrollLenght)
        CaleFromScrollValue()
        Invalidate()
    End Sub
    ''' <summary>
    ''' Get returns the first checked button, or Nothing. Set makes the given button the only
    ''' checked one and clears its pressed look; setting Nothing leaves every check as it was.
    ''' </summary>
    Property CheckGrid() As GridBtn
        Get
            For Each p As GridBtn In btnList
                If p.Checked Then Return p
            Next
            Return Nothing
        End Get
        Set(ByVal value As GridBtn)
            If value IsNot Nothing Then
                For Each p As GridBtn In btnList
                    p.Checked = False
                Next
                value.Checked = True
                value.BtnState = ButtonState.Normal
            End If
        End Set
    End Property

    Sub AddButton(ByVal btn As GridBtn)
        btnList.Add(btn)
        ' Rows are computable once ButtonSize.Width is nonzero and the control is at least one
        ' button wide; until then the layout stays as it was.
        If TSize.Width > 0 AndAlso Me.Width >= TSize.Width Then
            cols = Me.Width \ TSize.Width
            rows = Math.Ceiling(btnList.Count / cols)
        End If
        ' Init recomputes the same layout and repaints, so the new button shows at once.
        Init()
    End Sub
    Sub AddButton(ByVal str As String)
        Dim btn = New GridBtn With {.Text = str}
        AddButton(btn)
    End Sub
    Public Sub RemoveButton(ByVal btn As GridBtn)
        ' Removing a button that is not in the list leaves the list unchanged, but Init still
        ' reruns.
        btnList.Remove(btn)
        Init()
    End Sub

    ''' <summary>
    ''' Maps a point in control coordinates to a button index by undoing the scroll offset. It uses
    ''' the same Width \ ButtonSize.Width column count at which DrawImg wraps, and returns -1 right
    ''' of the last column or past the last button.
    ''' </summary>
    Function GetButtonFromPoint(ByVal pt As Point) As Integer
        Dim line As Integer = (pt.Y - StartP.Y) \ TSize.Height
        Dim colCount As Integer = Me.Width \ TSize.Width
        If pt.X < colCount * TSize.Width And pt.Y + StartP.Y <= (line + 1) * TSize.Height Then
            ' Example: with 4 columns, 60×50 cells and StartP.Y = -300, the point (130, 20) falls
            ' in row (20+300)\50 = 6 and column 130\60 = 2, giving index 26.
            Dim index As Integer = line * colCount + pt.X \ TSize.Width
            If index < btnList.Count And index > -1 Then Return index
        End If
        Return -1
    End Function

    Property BorderStyle() As Boolean
        Get
            Return _BorderStyle
        End Get
        Set(ByVal value As Boolean)
            _BorderStyle = value
            Invalidate()
        End Set
    End Property


    Property ButtonSize() As Size
        Get
            Return TSize
        End Get
        Set(ByVal value As Size)
            TSize = value
            If TSize.Width > 0 AndAlso Me.Width >= TSize.Width Then
                cols = Me.Width \ TSize.Width
                rows = Math.Ceiling(btnList.Count / cols)
            End If
            Init()
        End Set
    End Property

    Property ScrollWidth() As Integer
        Get
            Return _ScorllWidth
        End Get
        Set(ByVal value As Integer)
            ' Clamped to the range 0 through half the control's width; for example, 100 on a
            ' 150-wide control becomes 75.
            _ScorllWidth = Math.Min(Me.Width \ 2, Math.Max(0, value))
            Init()
        End Set
    End Property
    ''' <summary>
    ''' Content serialization makes the designer write out the buttons held in the list, which has
    ''' no setter.
    ''' </summary>
    <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    ReadOnly Property Items() As List(Of GridBtn)
        Get
            Return btnList
        End Get
    End Property
    ''' <summary>
    ''' DrawImg chooses among these by each button's state. A state image left as Nothing makes its
    ''' DrawImage call throw, and DrawImg then drops the rest of that pass.
    ''' </summary>
    Property ButtonMouseMoveImg As Bitmap
    Property ButtonMouseDownImg As Bitmap
    Property ButtonNormalImg As Bitmap
    Property ButtonNoableImg As Bitmap
    Property UpBtnMouseMoveImg As Bitmap
    Property UpBtnMouseDownImg As Bitmap
    Property UpBtnNormalImg As Bitmap
    Property BottomBtnMouseMoveImg As Bitmap
    Property BottomBtnMouseDownImg As Bitmap
    Property BottomBtnNormalImg As Bitmap
    Property SliderBtnMouseMoveImg As Bitmap
    Property SliderBtnMouseDownImg As Bitmap
    Property SliderBtnNormalImg As Bitmap
    Property ScrollBack As Bitmap

    ''' <summary>
    ''' Snapshots the press for MouseMove and MouseUp, gives the pressed cell its pressed look, and
    ''' steps the scroll when an arrow button is hit.
    ''' </summary>
    Private Sub me_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ClickP = e.Location
        tmpSliderLocate = sliderBtn.Rect.Location
        tmpStartP = StartP
        tmpScrollValue = scrollValue
        If sliderBtn.Rect.Contains(e.Location) Then ClickScrollBotton = True
        waittime = 0
        clicktime = My.Computer.Clock.TickCount
        Dim index As Integer = GetButtonFromPoint(ClickP)
        If index < btnList.Count And index > -1 Then
            For Each p As GridBtn In btnList
                p.BtnState = ButtonState.Normal
            Next
            btnList(index).BtnState = ButtonState.MouseDown
        End If

        If UpBtn.Rect.Contains(e.Location) Then
            UpBtn.BtnState = ButtonState.MouseDown
            ' Each arrow press moves 2 percent; the slider top and StartP are then derived as in
            ' CaleFromScrollValue.
            scrollValue = Math.Min(Math.Max(scrollValue - 2, 0), 100)
            Dim sliderTop As Integer = scrollValue * (Me.Height - UpBtn.Rect.Height - downBtn.Rect.Height - sliderBtn.Rect.Height) / 100 + UpBtn.Rect.Height
            sliderBtn.Rect = New Rectangle(sliderBtn.Rect.X, sliderTop, sliderBtn.Rect.Width, sliderBtn.Rect.Height)
            StartP.Y = -((Length - Me.Height) * scrollValue) / 100
        Else
            UpBtn.BtnState = ButtonState.Normal
        End If
        If downBtn.Rect.Contains(e.Location) Then
            downBtn.BtnState = ButtonState.MouseDown
            scrollValue = Math.Min(Math.Max(scrollValue + 2, 0), 100)
            Dim sliderTop As Integer = scrollValue * (Me.Height - UpBtn.Rect.Height - downBtn.Rect.Height - sliderBtn.Rect.Height) / 100 + UpBtn.Rect.Height
            sliderBtn.Rect = New Rectangle(sliderBtn.Rect.X, sliderTop, sliderBtn.Rect.Width, sliderBtn.Rect.Height)
            StartP.Y = -((Length - Me.Height) * scrollValue) / 100
        Else
            downBtn.BtnState = ButtonState.Normal
        End If

        ' Tested after the arrows, so it sees the slider where an arrow press has just moved it.
        If sliderBtn.Rect.Contains(e.Location) Then

            sliderBtn.BtnState = ButtonState.MouseDown
        Else
            sliderBtn.BtnState = ButtonState.Normal
        End If

        Invalidate()
    End Sub

    ''' <summary>
    ''' With no button held, only hover looks change. With the left button held over overflowing
    ''' content, it drags either the slider or the content itself.
    ''' </summary>
    Private Sub me_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            Dim index As Integer = GetButtonFromPoint(e.Location)
            For Each p As GridBtn In btnList
                p.BtnState = ButtonState.Normal
            Next
            If index < btnList.Count And index > -1 Then
                btnList(index).BtnState = ButtonState.MouseMove
            End If
            If UpBtn.Rect.Contains(e.Location) Then
                UpBtn.BtnState = ButtonState.MouseMove
            Else
                UpBtn.BtnState = ButtonState.Normal
            End If
            If downBtn.Rect.Contains(e.Location) Then
                downBtn.BtnState = ButtonState.MouseMove
            Else
                downBtn.BtnState = ButtonState.Normal
            End If
            If sliderBtn.Rect.Contains(e.Location) Then
                sliderBtn.BtnState = ButtonState.MouseMove
            Else
                sliderBtn.BtnState = ButtonState.Normal
            End If

            Invalidate()

            DisplayScroll = True
            waittime = 0
            Return
        End If
        If e.Button = Windows.Forms.MouseButtons.Left Then

            If Length > Me.Height Then
                Dim sliderTop As Integer

                waittime = 0
                DisplayScroll = True
                ' Movement under 2 pixels from the press point is ignored, so a click does not
                ' nudge the view. The distance is measured from the press, not from the last move.
                If Math.Abs(e.Y - ClickP.Y) < 2 Then Return
                If ClickScrollBotton Then
                    ' The slider follows the pointer from its position at the press, clamped
                    ' between the two arrow buttons.
                    sliderTop = e.Location.Y - ClickP.Y + tmpSliderLocate.Y
                    sliderTop = Math.Max(UpBtn.Rect.Bottom, Math.Min(downBtn.Rect.Top - sliderBtn.Rect.Height, sliderTop))
                    sliderBtn.Rect = New Rectangle(sliderBtn.Rect.X, sliderTop, sliderBtn.Rect.Width, sliderBtn.Rect.Height)
                    ' Example: with 120 pixels of free slider travel below a 20-pixel up button, a
                    ' slider top of 80 maps to (80-20)*100/120 = 50 percent.
                    scrollValue = Math.Min(Math.Max((sliderTop - UpBtn.Rect.Height) * 100 / (Me.Height - UpBtn.Rect.Height - downBtn.Rect.Height - sliderBtn.Rect.Height), 0), 100)
                    StartP.Y = -((Length - Me.Height) * scrollValue) / 100
                Else
                    ' Content drag, clamped to Height - Length through 0. For example, -300
                    ' dragged down 40 becomes -260, which CaleFromStartPoint turns into
                    ' 260*100/600 ≈ 43 percent for an 800-high grid in a 200-high control.
                    StartP.Y = Math.Min(Math.Max(tmpStartP.Y + (e.Y - ClickP.Y), Me.Height - Length), 0)
                    CaleFromStartPoint()
                End If

            End If
            Invalidate()
        End If
    End Sub


    ''' <summary>
    ''' Timg is rebuilt on every paint, then copied to the screen in one call.
    ''' </summary>
    Private Sub me_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        DrawImg()
        e.Graphics.DrawImage(Timg, Point.Empty)
    End Sub

    Private Sub ButtonGrid_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Init()

    End Sub
    ''' <summary>
    ''' Draws every button at its wrapped grid position into Timg, then the scroll bar and the
    ''' border. Any exception is caught and dropped, leaving Timg as far as it was drawn.
    ''' </summary>
    Private Sub DrawImg()
        Try
            Dim tmpStart As Point = StartP
            ' Timg is allocated at the control's size, again whenever that size changes, and every
            ' paint redraws it whole.
            If Timg IsNot Nothing AndAlso Timg.Size <> Me.Size Then Timg.Dispose() : Timg = Nothing
            If Timg Is Nothing Then Timg = New Bitmap(Me.Width, Me.Height)
            Using g As Graphics = Graphics.FromImage(Timg)
                g.Clear(Me.BackColor)
                g.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
                g.PixelOffsetMode = Drawing2D.PixelOffsetMode.Half
                Dim textSize As SizeF
                Dim r As Rectangle
                For index As Integer = 0 To btnList.Count - 1
                    Dim btn As GridBtn
                    btn = btnList(index)
                    ' Every cell is drawn, including those scrolled outside the bitmap; the
                    ' Graphics clips them.
                    r = New Rectangle(tmpStart, TSize)
                    ' A checked button keeps the pressed image whatever its hover state.
                    If btn.Checked OrElse btn.BtnState = ButtonState.MouseDown Then
                        g.DrawImage(ButtonMouseDownImg, r)
                    ElseIf btn.BtnState = ButtonState.MouseMove Then
                        g.DrawImage(ButtonMouseMoveImg, r)
                    Else
                        g.DrawImage(ButtonNormalImg, r)
                    End If
                    textSize = g.MeasureString(btn.Text, Me.Font)
                    Dim textBrush As New SolidBrush(btn.ForeColor)
                    ' Text is centred in the cell and shifted down one pixel.
                    g.DrawString(btn.Text, Me.Font, textBrush, tmpStart.X + (r.Width - textSize.Width) \ 2, tmpStart.Y + (r.Height - textSize.Height) \ 2 + 1)
                    textBrush.Dispose()
                    tmpStart.Offset(TSize.Width, 0)
                    ' Wraps when the remaining width cannot fit a whole cell, matching the column
                    ' count in GetButtonFromPoint.
                    If Me.Width - tmpStart.X < TSize.Width Then tmpStart.Offset(-tmpStart.X, TSize.Height)
                Next
                ' The scroll bar appears only when the content overflows and a mouse move has set
                ' DisplayScroll.
                If Length > Me.Height And DisplayScroll Then
                    g.DrawImage(ScrollBack, New Rectangle(Me.Width - _ScorllWidth, 0, _ScorllWidth, Me.Height))
                    Select Case UpBtn.BtnState
                        Case ButtonState.Normal
                            g.DrawImage(UpBtnNormalImg, UpBtn.Rect)
                        Case ButtonState.MouseDown
                            g.DrawImage(UpBtnMouseDownImg, UpBtn.Rect)
                        Case ButtonState.MouseMove
                            g.DrawImage(UpBtnMouseMoveImg, UpBtn.Rect)
                    End Select
                    Select Case downBtn.BtnState
                        Case ButtonState.Normal
                            g.DrawImage(BottomBtnNormalImg, downBtn.Rect)
                        Case ButtonState.MouseDown
                            g.DrawImage(BottomBtnMouseDownImg, downBtn.Rect)
                        Case ButtonState.MouseMove
                            g.DrawImage(BottomBtnMouseMoveImg, downBtn.Rect)
                    End Select
                    Select Case sliderBtn.BtnState
                        Case ButtonState.Normal
                            g.DrawImage(SliderBtnNormalImg, sliderBtn.Rect)
                        Case ButtonState.MouseDown
                            g.DrawImage(SliderBtnMouseDownImg, sliderBtn.Rect)
                        Case ButtonState.MouseMove
                            g.DrawImage(SliderBtnMouseMoveImg, sliderBtn.Rect)
                    End Select

                End If
                If _BorderStyle Then
                    Using borderPen As New Pen(Me.ForeColor)
                        ' Width - 1 and Height - 1 keep the right and bottom edges inside the
                        ' bitmap.
                        g.DrawRectangle(borderPen, New Rectangle(0, 0, Me.Width - 1, Me.Height - 1))
                    End Using
                End If
            End Using
        Catch ex As Exception

        End Try
    End Sub

    Private Sub me_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        Init()
    End Sub


    Private Sub me_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        If Length > Me.Height Then
            ' Wheel down (negative Delta) scrolls 5 percent toward the bottom, wheel up 5 percent
            ' toward the top.
            scrollValue = Math.Min(Math.Max(scrollValue + IIf(e.Delta < 0, 5, -5), 0), 100)
            CaleFromScrollValue()
            ' The content moved under a still pointer, so the hover highlight is moved to the cell
            ' now beneath it.
            Dim index As Integer = GetButtonFromPoint(e.Location)
            If index < btnList.Count And index > -1 Then
                For Each p As GridBtn In btnList
                    p.BtnState = ButtonState.Normal
                Next
                btnList(index).BtnState = ButtonState.MouseMove
            End If
            Invalidate()

        End If
    End Sub
    ''' <summary>
    ''' Inverse of CaleFromScrollValue: derives the percentage from StartP, then places the slider.
    ''' The division gives a usable result only when Length exceeds Height.
    ''' </summary>
    Private Sub CaleFromStartPoint()
        scrollValue = (-StartP.Y) * 100 / (Length - Me.Height)
        Dim sliderTop As Integer = scrollValue * (Me.Height - UpBtn.Rect.Height - downBtn.Rect.Height - sliderBtn.Rect.Height) / 100 + UpBtn.Rect.Height
        sliderBtn.Rect = New Rectangle(sliderBtn.Rect.X, sliderTop, sliderBtn.Rect.Width, sliderBtn.Rect.Height)


    End Sub
    Private Sub CaleFromScrollValue()
        ' Example: 50 percent with Height 200, 20-pixel arrows and a 40-pixel slider puts the
        ' slider top at 50*120/100 + 20 = 80. For Length 800 it puts StartP.Y at -(600*50)/100 =
        ' -300.
        Dim sliderTop As Integer = scrollValue * (Me.Height - UpBtn.Rect.Height - downBtn.Rect.Height - sliderBtn.Rect.Height) / 100 + UpBtn.Rect.Height
        sliderBtn.Rect = New Rectangle(sliderBtn.Rect.X, sliderTop, sliderBtn.Rect.Width, sliderBtn.Rect.Height)
        StartP.Y = -((Length - Me.Height) * scrollValue) / 100

    End Sub

    ''' <summary>
    ''' On release, exactly one of these runs: ending a slider drag, handling a press in the scroll
    ''' column, a click, or a fling test.
    ''' </summary>
    Private Sub ButtonGrid_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If DisplayScroll AndAlso ClickScrollBotton Then
            ClickScrollBotton = False
        ElseIf Length > Me.Height AndAlso ScrollRectAll.Contains(ClickP) Then
            If ClickP.Y < ScrollRectBotton.Y Then

            ElseIf ClickP.Y > ScrollRectBotton.Bottom Then
            End If
            Me.Invalidate()
        Else
            ' A release within 3 pixels of the press on both axes counts as a click, hit-tested at
            ' the press point.
            If Math.Abs(e.X - ClickP.X) < 3 And Math.Abs(e.Y - ClickP.Y) < 3 Then
                Dim index As Integer = GetButtonFromPoint(ClickP)
                If index < btnList.Count And index >= 0 Then
                    CheckGrid = btnList(index)
                    Me.Invalidate()
                    RaiseEvent CheckedChange(Me, index)
                End If
                ' Raised even when index is -1, so handlers must check it.
                RaiseEvent Click(Me, index, e)
            Else
                ' TickCount counts milliseconds, so range*10/elapsed is pixels per 10 ms. For
                ' example, 140 pixels in 100 ms gives 14, above 7, so the fling starts with xl =
                ' 140; slower drags stop where they were released.
                Dim range As Integer = e.Y - ClickP.Y
                Dim elapsed As Integer = My.Computer.Clock.TickCount - clicktime
                xl = range * 10 / elapsed
                If Math.Abs(xl) > 7 Then

                    xl = range
                    Timer2.Enabled = True
                    Exit Sub
                End If
            End If

        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If DisplayScroll Then
        End If
    End Sub

    ''' <summary>
    ''' Each tick divides the step by 1.3 and moves the content by it, clamped to the scroll range,
    ''' until the step is at most 1. A step of 140 takes about nineteen moves and carries the
    ''' content roughly 460 pixels, less if a clamp stops it.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If xl <> 0 And Math.Abs(xl) > 1 Then
            xl = xl / 1.3
            StartP.Y += xl
            StartP.Y = Math.Min(0, Math.Max(StartP.Y, -(rows * TSize.Height - Me.Height)))
            CaleFromStartPoint()
            Invalidate()
        Else
            Timer2.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Only the grid buttons lose their hover look; the arrow and slider states stay until the next
    ''' mouse event.
    ''' </summary>
    Private Sub ButtonGrid_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        For Each p As GridBtn In btnList
            p.BtnState = ButtonState.Normal
        Next
        Invalidate()
    End Sub
End Class
