' A user control that lays out a list of jhButton tiles in a grid of fixed-size cells, paints them
' into an off-screen bitmap, and scrolls vertically when the user drags the content, drags or
' pages on a thin scroll bar, turns the wheel, or flicks. Init recomputes columns, rows, content
' Length and thumb length whenever items, size, tile size or scroll width change. The scroll
' position is held both as StartP.Y, a pixel offset of zero or less, and as scrollValue, a percent
' from 0 to 100; CaleFromScroll and CaleFromStartPoint each derive one from the other and rebuild
' the thumb rectangle. Mouse down records the press point and the starting values, and mouse up
' chooses between thumb release, paging, a click that checks one tile, or a flick run by Timer2.
Imports System.ComponentModel

<DefaultEvent("Click"), DefaultProperty("Items"), ToolboxBitmapAttribute(GetType(JHgrid))> _
Public Class JHgrid

    ''' <summary>
    ''' Index is the tile under the press point, or -1 when the click hit no tile.
    ''' </summary>
    Delegate Sub ClickEventHandler(ByVal Sender As Object, ByVal Index As Integer, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event Click As ClickEventHandler

    ''' <summary>
    ''' The Integer is the list index of the tile that was just checked.
    ''' </summary>
    Delegate Sub CheckedChangeEventHandler(ByVal sender As Object, ByVal e As Integer)
    Public Event CheckedChange As CheckedChangeEventHandler


    ''' <summary>
    ''' Set by Init and AddButton only when at least one tile fits across the control; otherwise the
    ''' previous values stay.
    ''' </summary>
    Dim cols As Integer
    Dim rows As Integer
    Dim btnList As List(Of jhButton)
    Dim TSize As Size
    ''' <summary>
    ''' Total content height, rows times tile height.
    ''' </summary>
    Dim Length As Integer
    ''' <summary>
    ''' Top-left of the first tile; Y runs from Height - Length at the bottom to 0 at the top.
    ''' </summary>
    Dim StartP As Point
    ''' <summary>
    ''' Snapshot of StartP taken at mouse down, so a drag is measured from the press.
    ''' </summary>
    Dim tmpStartP As Point
    ''' <summary>
    ''' Tick count at mouse down, used to turn a release into a flick speed.
    ''' </summary>
    Dim clicktime As Integer
    ''' <summary>
    ''' Scroll position as a percent, clamped to 0 through 100 by every writer except
    ''' CaleFromStartPoint.
    ''' </summary>
    Dim scrollValue As Single
    Dim tmpScrollValue As Single
    Dim Timg As Bitmap
    Dim ClickP As Point
    ''' <summary>
    ''' True while a press that began on the thumb is held; cleared on mouse up.
    ''' </summary>
    Dim ClickScrollBotton As Boolean
    Dim DisplayScroll As Boolean
    Dim ScrollRectAll As Rectangle
    Dim ScrollRectBotton As RectangleF
    ''' <summary>
    ''' Thumb length in pixels, e.g. Height 200 and Length 1000 give 200 * 200 / 1000 = 40.
    ''' </summary>
    Dim scrollLenght As Single
    ''' <summary>
    ''' Timer1 ticks since the last mouse activity; the scroll bar hides at 3.
    ''' </summary>
    Dim waittime As Integer

    Public Sub New()
        btnList = New List(Of jhButton)
        InitializeComponent()
        AddHandler Me.MouseDown, AddressOf me_MouseDown
        AddHandler Me.MouseMove, AddressOf me_MouseMove
        AddHandler Me.Paint, AddressOf me_Paint
        AddHandler Me.SizeChanged, AddressOf me_SizeChanged
        AddHandler Me.MouseWheel, AddressOf me_MouseWheel
        AddHandler Me.MouseUp, AddressOf JhGrid_MouseUp
        AddHandler Me.MouseLeave, AddressOf JHgrid_MouseLeave
        AddHandler Me.Load, AddressOf JHgrid_Load
    End Sub

    ''' <summary>
    ''' Lays out rows, content height, the thumb height in proportion Height/Length and the scroll
    ''' bar on the right edge, ScrollWidth wide.
    ''' </summary>
    Private Sub Init()
        If TSize.Width > 0 AndAlso Me.Width >= TSize.Width Then
            cols = Me.Width \ TSize.Width
            rows = Math.Ceiling(btnList.Count / cols)
        End If
        Length = rows * TSize.Height
        ' When everything fits, the view snaps back to the top.
        If Length <= Me.Height Then scrollValue = 0
        scrollLenght = If(Length > Me.Height, Me.Height * Me.Height / Length, Me.Height)
        ScrollRectAll = New Rectangle(Me.Width - _ScorllWidth, 0, _ScorllWidth, Me.Height)
        ' Must run after Length and scrollLenght are set, since it reads both to place the content
        ' and the thumb.
        CaleFromScroll()
        Invalidate()
    End Sub

    '----Proerty-------------------------
    Public Property CheckGrid() As jhButton
        Get
            ' Returns the first checked tile, or Nothing when none is checked.
            For Each b As jhButton In btnList
                If b.Checked Then Return b
            Next
            Return Nothing
        End Get
        Set(ByVal value As jhButton)
            Dim oldBtn As jhButton
            ' Assigning Nothing does nothing, so this setter cannot clear the selection.
            If value Is Nothing = False Then
                ' Keeps a single selection: only the given tile ends up checked. If it is not in
                ' the list, every tile is unchecked and no event is raised.
                For i = 0 To btnList.Count - 1
                    oldBtn = btnList(i)
                    If oldBtn Is value Then
                        oldBtn.Checked = True
                        RaiseEvent CheckedChange(Me, i)
                    Else
                        oldBtn.Checked = False
                    End If
                Next
                Invalidate()
            End If
        End Set
    End Property
    Sub AddButton(ByVal btn As jhButton)
        btnList.Add(btn)
        ' With Width 425 and tile width 100 there are 4 columns. 9 tiles then need Ceiling(2.25) =
        ' 3 rows. A control narrower than one tile has no column yet and keeps its layout.
        If Me.Width >= TSize.Width And TSize.Width > 0 Then
            Me.cols = Me.Width \ TSize.Width
            Me.rows = Math.Ceiling(btnList.Count / Me.cols)
            Init()
        End If
    End Sub

    ''' <summary>
    ''' Wraps the string in a new jhButton, which gets a red fore color by default.
    ''' </summary>
    Sub AddButton(ByVal str As String)

        Dim btn As New jhButton(str)
        AddButton(btn)
    End Sub

    ''' <summary>
    ''' Init recalculates rows from the shorter list and clamps the scroll back to the top if the
    ''' content now fits.
    ''' </summary>
    Sub RemoveButton(ByVal btn As jhButton)
        Me.btnList.Remove(btn)
        Init()
    End Sub

    ''' <summary>
    ''' Maps a control point to a tile index by undoing the scroll offset. With tiles 100x50, Width
    ''' 425, StartP.Y -30 and point (250, 40): row (30 + 40) \ 50 = 1, columns 4, index 1 * 4 + 250
    ''' \ 100 = 6. A zero tile size, the strip right of the last full column, or an index past the
    ''' list gives -1.
    ''' </summary>
    Function GetButtonFromPoint(ByVal pt As Point) As Integer
        If TSize.Width > 0 And TSize.Height > 0 Then
            Dim rowIndex As Integer = (-StartP.Y + pt.Y) \ TSize.Height
            Dim cols As Integer = Me.Width \ TSize.Width
            If pt.X < (cols) * TSize.Width And (pt.Y + StartP.Y) <= ((rowIndex + 1) * TSize.Height) Then
                Dim index As Integer = rowIndex * cols + pt.X \ TSize.Width

                If index < btnList.Count And index > -1 Then
                    Return index
                Else : Return -1
                End If
            Else : Return -1
            End If
        Else : Return -1
        End If
    End Function
    Dim _BorderStyle As Boolean


    ''' <summary>
    ''' When True, DrawImg outlines the control with a one-pixel border in ForeColor.
    ''' </summary>
    Public Property BorderStyle() As Boolean
        Get
            Return _BorderStyle
        End Get
        Set(ByVal value As Boolean)
            _BorderStyle = value
            Invalidate()
        End Set
    End Property
    Dim _GridlineColor As Color
    ''' <summary>
    ''' The setter does not repaint; the new color shows on the next paint.
    ''' </summary>
    Public Property GridLineColor() As Color
        Get
            Return _GridlineColor
        End Get
        Set(ByVal value As Color)
            _GridlineColor = value
        End Set
    End Property

    Dim _gridendC As Color

    ''' <summary>
    ''' Bottom color of the vertical gradient on tiles that are neither checked nor hovered;
    ''' GridFirstColor is the top color.
    ''' </summary>
    Public Property GridEndColor() As Color
        Get
            Return _gridendC
        End Get
        Set(ByVal value As Color)
            _gridendC = value
            Invalidate()
        End Set
    End Property
    Dim _gridfirstC As Color


    Public Property GridFirstColor() As Color
        Get
            Return _gridfirstC
        End Get
        Set(ByVal value As Color)
            _gridfirstC = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Init runs only when both the tile and the control have a positive size, and any exception it
    ''' throws is swallowed.
    ''' </summary>
    <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> Public Property ButtonSize() As Size
        Get
            Return TSize
        End Get
        Set(ByVal value As Size)
            TSize = value
            If TSize.Width > 0 And TSize.Height > 0 And Me.Height > 0 And Me.Width > 0 Then
                Try
                    Init()
                Catch ex As Exception
                End Try
            End If
        End Set
    End Property
    Dim _ScorllWidth As Integer

    Public Property ScrollWidth() As Integer
        Get
            Return _ScorllWidth
        End Get
        Set(ByVal value As Integer)
            ' Clamped to between 0 and half the control width, e.g. Width 300 with value 500 gives
            ' 150.
            _ScorllWidth = Math.Min(Me.Width \ 2, Math.Max(0, value))
            Init()
        End Set
    End Property

    Public Property MA() As System.Resources.ResourceManager


    ''' <summary>
    ''' Returns the live list itself, so items added through it are not laid out until the next
    ''' Init, such as a resize.
    ''' </summary>
    <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public ReadOnly Property Items() As List(Of jhButton)
        Get
            Return btnList
        End Get
    End Property



    '----Property(checked)---------------------------
    Dim _checkedcolor1 As Color

    ''' <summary>
    ''' Top and bottom gradient colors for the checked tile, which takes priority over hover;
    ''' neither setter repaints.
    ''' </summary>
    Public Property CheckedColor1() As Color
        Get
            Return _checkedcolor1
        End Get
        Set(ByVal value As Color)
            _checkedcolor1 = value
        End Set
    End Property
    Dim _checkedcolor2 As Color

    Public Property CheckedColor2() As Color
        Get
            Return _checkedcolor2
        End Get
        Set(ByVal value As Color)
            _checkedcolor2 = value
        End Set
    End Property
    Dim _MouseEntercolor1 As Color

    ''' <summary>
    ''' Gradient colors for the hovered tile; the setters do not repaint.
    ''' </summary>
    Public Property MouseEnterColor1() As Color
        Get
            Return _MouseEntercolor1
        End Get
        Set(ByVal value As Color)
            _MouseEntercolor1 = value
        End Set
    End Property
    Dim _MouseEntercolor2 As Color

    Public Property MouseEnterColor2() As Color
        Get
            Return _MouseEntercolor2
        End Get
        Set(ByVal value As Color)
            _MouseEntercolor2 = value
        End Set
    End Property
    ''' <summary>
    ''' Fill colors of the scroll track and of the thumb.
    ''' </summary>
    Public Property ScrollColor() As Color
    Public Property ScrollButtonColor() As Color

    '----Sample-----------------------------
    Dim xl As Single

    ''' <summary>
    ''' Snapshots position, scroll percent and time so that later moves and the release are measured
    ''' against the press.
    ''' </summary>
    Private Sub me_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ClickP = e.Location
        tmpStartP = StartP
        tmpScrollValue = scrollValue

        ' Decides whether the coming drag moves the thumb or the content.
        If Me.ScrollRectBotton.Contains(e.Location) Then ClickScrollBotton = True
        Me.waittime = 0
        clicktime = My.Computer.Clock.TickCount
    End Sub

    Private Sub me_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        ' With no button held, hover moves to the one tile under the pointer and the scroll bar is
        ' shown again.
        If e.Button = Windows.Forms.MouseButtons.None Then
            Dim index As Integer = Me.GetButtonFromPoint(e.Location)
            For Each jb As jhButton In btnList
                jb.MouseEnter = False
            Next
            If index < btnList.Count And index > -1 Then btnList(index).MouseEnter = True
            Me.Invalidate()
            Me.DisplayScroll = True
            Me.waittime = 0
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            If Length > Me.Height Then
                Me.waittime = 0
                Me.DisplayScroll = True
                ' Moves under 2 pixels are ignored so a click does not jitter the view.
                If Math.Abs(e.Y - Me.ClickP.Y) < 2 Then
                    Exit Sub
                ElseIf ClickScrollBotton Then
                    ' Turns thumb travel into percent of the track's free length; Height 200 and
                    ' thumb 40 leave 160 pixels, so a 32 pixel drag adds 20.
                    scrollValue = Math.Min(Math.Max(Me.tmpScrollValue + ((e.Y - Me.ClickP.Y) * 100) / (Me.Height - Me.scrollLenght), 0), 100)
                    Me.CaleFromScroll()
                Else
                    ' Drags the content directly, clamped so that with Length 1000 and Height 200
                    ' StartP.Y stays between -800 and 0.
                    StartP.Y = Math.Min(Math.Max((tmpStartP.Y + (e.Y - Me.ClickP.Y)), Me.Height - Length), 0)
                    CaleFromStartPoint()
                    Me.DisplayScroll = True
                End If

            End If

            Me.Invalidate()

        End If

    End Sub


    ''' <summary>
    ''' Redraws the whole back buffer on every paint, then copies it to the screen.
    ''' </summary>
    Private Sub me_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        DrawImg()
        e.Graphics.DrawImage(Timg, Point.Empty)
    End Sub

    Private Sub JHgrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Init()
    End Sub


    Private Sub DrawImg()
        Dim g As Graphics

        Dim p As Point = StartP
        Try
            ' The back buffer is made at the control's size and made again when the size changes.
            ' Each paint clears it and blits it whole.
            If Timg IsNot Nothing AndAlso Timg.Size <> Me.Size Then Timg.Dispose() : Timg = Nothing
            If Timg Is Nothing Then Timg = New Bitmap(Me.Width, Me.Height)
            g = Graphics.FromImage(Timg)
            g.Clear(Me.BackColor)

            ' Tiles are placed left to right from StartP and wrap when less than a tile width
            ' remains; the fill is the checked gradient first, then hover, then the normal one.
            Using pen As New Pen(Me._GridlineColor)
                Dim Send As Point
                Dim btn As jhButton
                Dim r As Rectangle
                For i = 0 To btnList.Count - 1
                    btn = btnList(i)
                    r = New Rectangle(p, TSize)
                    If btn.Checked Then
                        Using lg As New Drawing2D.LinearGradientBrush(r.Location, New Point(r.X, r.Bottom), Me._checkedcolor1, Me._checkedcolor2)
                            g.FillRectangle(lg, r)
                        End Using
                    ElseIf btn.MouseEnter Then
                        Using lg As New Drawing2D.LinearGradientBrush(r.Location, New Point(r.X, r.Bottom), Me._MouseEntercolor1, Me._MouseEntercolor2)
                            g.FillRectangle(lg, r)
                        End Using
                    Else
                        Using lg As New Drawing2D.LinearGradientBrush(r.Location, New Point(r.X, r.Bottom), Me.GridFirstColor, Me.GridEndColor)
                            g.FillRectangle(lg, r)
                        End Using
                    End If
                    g.DrawRectangle(pen, r)

                    ' Main text is one point larger than the control font; a new font is made per
                    ' tile and disposed after drawing.
                    Dim rTextFont As New Font(Me.Font.Name, Me.Font.Size + 1)
                    Dim tSsize As SizeF = g.MeasureString(btn.Text, rTextFont)

                    ' Centers the main text horizontally and within the top two-thirds of the
                    ' tile.
                    Send = New Point(p.X + (r.Width - tSsize.Width) \ 2, p.Y + (r.Height * 0.67 - tSsize.Height) \ 2 + 1)

                    ' Draws the text four times in translucent white, one pixel left, right, up
                    ' and down, then once in ForeColor in the middle, giving a light halo.
                    Using sfsb As New SolidBrush(Color.FromArgb(100, 255, 255, 255)), foreSb As New SolidBrush(btn.ForeColor)
                        Send.Offset(-1, 0)
                        g.DrawString(btn.Text, rTextFont, sfsb, Send)
                        Send.Offset(2, 0)
                        g.DrawString(btn.Text, rTextFont, sfsb, Send)
                        Send.Offset(-1, -1)
                        g.DrawString(btn.Text, rTextFont, sfsb, Send)
                        Send.Offset(0, 2)
                        g.DrawString(btn.Text, rTextFont, sfsb, Send)
                        Send.Offset(0, -1)
                        g.DrawString(btn.Text, rTextFont, foreSb, Send)

                        tSsize = g.MeasureString(btn.Text2, Me.Font)
                        ' Text2 uses the control font, centered in the band that starts at 60% of
                        ' the tile height.
                        Send = New Point(p.X + (r.Width - tSsize.Width) \ 2, p.Y + (r.Height * 0.6 + (r.Height * 0.33 - tSsize.Height) \ 2 + 1))
                        g.DrawString(btn.Text2, Me.Font, foreSb, Send)

                    End Using
                    rTextFont.Dispose()

                    p.Offset(TSize.Width, 0)
                    If Me.Width - p.X < TSize.Width Then p.Offset(-p.X, TSize.Height)

                Next


            End Using

            ' The bar is drawn only while content overflows and Timer1 has not yet hidden it.
            If Length > Me.Height And DisplayScroll Then
                Using sb As New SolidBrush(ScrollColor), bb As New SolidBrush(ScrollButtonColor)
                    g.FillRectangle(sb, ScrollRectAll)
                    g.FillRectangle(bb, ScrollRectBotton)
                End Using
            End If


            If _BorderStyle Then
                Using borderPen As New Pen(Me.ForeColor)
                    g.DrawRectangle(borderPen, New Rectangle(0, 0, Me.Width - 1, Me.Height - 1))
                End Using
            End If

        Catch ex As Exception
        Finally
            If g IsNot Nothing Then g.Dispose()
        End Try
    End Sub

    Private Sub me_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Init()
    End Sub

    Private Sub me_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' No wheel scrolling when the content fits.
        If Length <= Me.Height Then Return
        ' Each wheel step moves 5 percent; turning toward the user (negative Delta) scrolls down.
        scrollValue = Math.Min(Math.Max(scrollValue + IIf(e.Delta < 0, 5, -5), 0), 100)
        Me.CaleFromScroll()
        ' The tile under the pointer changes as content moves, so hover is updated here.
        Dim index As Integer = Me.GetButtonFromPoint(e.Location)
        If index < btnList.Count And index > -1 Then
            For Each jb As jhButton In btnList
                jb.MouseEnter = False
            Next
            btnList(index).MouseEnter = True
        End If
        Invalidate()

    End Sub

    Private Sub CaleFromStartPoint()
        ' Pixel offset to percent: StartP.Y -400 with Length 1000 and Height 200 gives 50, and the
        ' thumb top becomes (200 - 40) * 50 / 100 = 80.
        Me.scrollValue = (-StartP.Y * 100) / (Length - Me.Height)

        Dim top As Integer = CInt((Me.Height - Me.scrollLenght) * Me.scrollValue / 100)
        ScrollRectBotton = New Rectangle(Me.Width - _ScorllWidth, top, _ScorllWidth, Me.scrollLenght)
    End Sub
    Private Sub CaleFromScroll()
        ' Percent to pixel offset, with the travel one pixel shorter than Length - Height, and the
        ' result rounded into the Integer Y.
        StartP.Y = ((-(Length - Me.Height - 1)) * Me.scrollValue / 100)

        Dim top As Integer = CInt((Me.Height - Me.scrollLenght) * Me.scrollValue / 100)
        ScrollRectBotton = New Rectangle(Me.Width - _ScorllWidth, top, _ScorllWidth, Me.scrollLenght)
    End Sub
    Private Sub JhGrid_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' A release ends exactly one of these: a thumb drag, a track page, a click, or a drag that
        ' may become a flick.
        If ClickScrollBotton Then
            ClickScrollBotton = False
        ElseIf Length > Me.Height AndAlso Me.ScrollRectAll.Contains(Me.ClickP) Then
            If ClickP.Y < Me.ScrollRectBotton.Y Then
                ' Pages by one control height converted to percent of the scrollable distance.
                ' With Height 200 and Length 1000, that is 25.
                scrollValue = Math.Min(Math.Max(Me.tmpScrollValue - ((Me.Height * 100) / (Length - Me.Height)), 0), 100)
            ElseIf ClickP.Y > Me.ScrollRectBotton.Bottom Then
                scrollValue = Math.Min(Math.Max(Me.tmpScrollValue + ((Me.Height * 100) / (Length - Me.Height)), 0), 100)
            End If
            Me.CaleFromScroll()
            Me.Invalidate()
        ElseIf Math.Abs(e.X - Me.ClickP.X) < 3 And Math.Abs(e.Y - Me.ClickP.Y) < 3 Then
            Dim index As Integer = Me.GetButtonFromPoint(Me.ClickP)
            If index < btnList.Count And index > -1 Then
                ' The CheckGrid setter raises CheckedChange.
                Me.CheckGrid = btnList(index)
                Me.Invalidate()
            End If
            ' Click is raised even when no tile was hit, with index -1.
            RaiseEvent Click(Me, index, e)
        Else
            Dim range As Integer = e.Y - Me.ClickP.Y
            Dim stime As Integer = My.Computer.Clock.TickCount - Me.clicktime

            ' Speed is pixels times 10 per elapsed millisecond; 60 pixels in 50 ms give 12, above
            ' 7, so Timer2 starts with xl = 60.
            xl = (range * 10) / stime
            If Math.Abs(xl) > 7 Then
                xl = range
                Timer2.Enabled = True
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Counts ticks only while the bar is visible; mouse moves and presses reset the count to
        ' zero.
        If Me.DisplayScroll Then
            waittime += 1
            If waittime >= 3 Then
                waittime = 0
                Me.DisplayScroll = False
                Me.Invalidate()
            End If
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Each tick divides the velocity by 1.3 and moves the content, so 60 becomes about 46.2
        ' first; the timer stops once the magnitude is 1 or less.
        If xl <> 0 And Math.Abs(xl) > 1 Then
            xl = xl / 1.3

            StartP.Y += xl
            ' Clamps exactly like a drag, with content height taken from rows times tile height.
            StartP.Y = Math.Min(0, Math.Max(StartP.Y, -(rows * TSize.Height - Me.Height)))
            CaleFromStartPoint()
            Invalidate()
        Else
            Timer2.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Clears hover on every tile when the pointer leaves the control.
    ''' </summary>
    Private Sub JHgrid_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        For Each jb As jhButton In btnList
            jb.MouseEnter = False
        Next
        Me.Invalidate()
    End Sub
End Class
