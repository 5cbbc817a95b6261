Imports QF_Controls

Public Class ButtonGridTests
    ''' <summary>
    ''' Filled by the handlers MakeGrid attaches; xUnit builds a new instance for each test, so
    ''' these lists start empty every time.
    ''' </summary>
    Private clicks As New List(Of Integer)
    Private checks As New List(Of Integer)

    ''' <summary>
    ''' 200×100 with 50×25 buttons: four to a row, four rows fit.
    ''' </summary>
    Private Function MakeGrid(ByVal count As Integer) As ButtonGrid
        Dim grid As New ButtonGrid With {.Size = New Size(200, 100)}
        grid.ButtonSize = New Size(50, 25)
        grid.ScrollWidth = 10
        For i As Integer = 0 To count - 1
            grid.AddButton("b" & i)
        Next
        AddHandler grid.Click, Sub(s, index, e) clicks.Add(index)
        AddHandler grid.CheckedChange, Sub(s, index) checks.Add(index)
        Return grid
    End Function

    <Fact>
    Public Sub ClickChecksThatButtonAloneAndRaisesItsIndex()
        Dim grid As ButtonGrid = MakeGrid(2)
        grid.AddButton(New GridBtn With {.Text = "g"})
        Assert.Equal(New String() {"b0", "b1", "g"}, grid.Items.Select(Function(b) b.Text).ToArray())
        ' Clicking one button unchecks the others. A click on the empty fourth slot raises Click
        ' with -1 and no CheckedChange.
        ClickAt(grid, 5, 5)
        ClickAt(grid, 110, 5)
        Assert.Equal(New Boolean() {False, False, True}, grid.Items.Select(Function(b) b.Checked).ToArray())
        Assert.Equal(New Integer() {0, 2}, checks.ToArray())
        ClickAt(grid, 160, 5)
        Assert.Equal(New Integer() {0, 2, -1}, clicks.ToArray())
        Assert.Equal(2, checks.Count)
    End Sub

    <Fact>
    Public Sub WheelScrollsClampedAtBothEnds()
        Dim grid As ButtonGrid = MakeGrid(40)
        ' Scrolling up at the top is clamped at 0. Ten rows of 25 pixels in a 100-pixel view leave
        ' 150 pixels of overflow, so at the bottom the top row shown is row 6, which holds tile
        ' 24.
        Raise(grid, "OnMouseWheel", Mouse(5, 5, 120))
        Assert.Equal(0, grid.GetButtonFromPoint(New Point(5, 5)))
        For i As Integer = 1 To 25
            Raise(grid, "OnMouseWheel", Mouse(5, 5, -120))
        Next
        ' Ten rows of 25 in a 100-high view: the last row fills the bottom.
        Assert.Equal(36, grid.GetButtonFromPoint(New Point(5, 95)))
        Assert.Equal(24, grid.GetButtonFromPoint(New Point(5, 5)))
    End Sub

    <Fact>
    Public Sub ScrollButtonsStepTwoPercentAndStopAtTheTop()
        Dim grid As ButtonGrid = MakeGrid(40)
        ' Pressing the up arrow at the top changes nothing. Four up presses (12 pixels) more than
        ' undo the 9 pixels scrolled, and the result is still clamped at 0. Scroll-bar clicks
        ' raise no Click.
        ClickAt(grid, 195, 5)
        Assert.Equal(0, grid.GetButtonFromPoint(New Point(5, 20)))
        For i As Integer = 1 To 3
            ClickAt(grid, 195, 95)
        Next
        ' 6 percent of the 150-pixel overflow is 9 pixels, so y 20 now lies in the second row.
        Assert.Equal(4, grid.GetButtonFromPoint(New Point(5, 20)))
        For i As Integer = 1 To 4
            ClickAt(grid, 195, 5)
        Next
        Assert.Equal(0, grid.GetButtonFromPoint(New Point(5, 20)))
        Assert.Empty(clicks)
    End Sub

    <Fact>
    Public Sub SliderDragScrollsToEitherEndAndNoFurther()
        Dim grid As ButtonGrid = MakeGrid(40)
        ' Dragging the slider far past either end stops at the last or first row.
        Raise(grid, "OnMouseDown", Mouse(195, 20))
        Raise(grid, "OnMouseMove", Mouse(195, 500))
        Raise(grid, "OnMouseUp", Mouse(195, 500))
        Assert.Equal(36, grid.GetButtonFromPoint(New Point(5, 95)))
        Raise(grid, "OnMouseDown", Mouse(195, 80))
        Raise(grid, "OnMouseMove", Mouse(195, -400))
        Raise(grid, "OnMouseUp", Mouse(195, -400))
        Assert.Equal(0, grid.GetButtonFromPoint(New Point(5, 5)))
        Assert.Empty(clicks)
    End Sub

    <Fact>
    Public Sub LayoutFollowsANarrowStartAWiderSizeAndRemoval()
        ' A button added while the grid is narrower than one button is still placed once the grid
        ' is wider.
        Dim narrow As New ButtonGrid With {.Size = New Size(40, 100)}
        narrow.ButtonSize = New Size(50, 25)
        narrow.AddButton("n")
        narrow.Size = New Size(100, 100)
        Assert.Equal(0, narrow.GetButtonFromPoint(New Point(5, 5)))

        Dim grid As ButtonGrid = MakeGrid(40)
        grid.ButtonNormalImg = Solid(Color.Red)
        Snapshot(grid)
        ' At 300 wide, x 210 must be drawn with a button image. After removing all but four
        ' buttons while scrolled to the bottom, one row remains and the view returns to it.
        grid.Size = New Size(300, 100)
        Assert.Equal(Color.Red.ToArgb(), Snapshot(grid).GetPixel(210, 2).ToArgb())
        For i As Integer = 1 To 25
            Raise(grid, "OnMouseWheel", Mouse(5, 5, -120))
        Next
        For Each b As GridBtn In grid.Items.Skip(4).ToList()
            grid.RemoveButton(b)
        Next
        Assert.Equal(0, grid.GetButtonFromPoint(New Point(5, 5)))
    End Sub
End Class

Public Class MyButtonTests
    <Fact>
    Public Sub ClickRaisesClick()
        Using f As New Form
            Dim btn As New MyButton With {.Text = "投注"}
            Dim clicked As Integer = 0
            AddHandler btn.Click, Sub() clicked += 1
            f.Controls.Add(btn)
            f.Show()
            btn.PerformClick()
            Assert.Equal(1, clicked)
        End Using
    End Sub

    <Fact>
    Public Sub DrawsTheImageOfItsState()
        ' Expected sequence: normal, hover, pressed, hover after release inside, normal after
        ' leave, and the disabled image overriding all of them.
        Dim btn As New MyButton With {.Size = New Size(40, 20), .img_Default = Solid(Color.Red), .img_MouseMove = Solid(Color.Lime),
                                      .img_MouseDown = Solid(Color.Blue), .img_NoEnable = Solid(Color.Gray)}
        Dim shown = Function() Snapshot(btn).GetPixel(3, 3).ToArgb()
        Assert.Equal(Color.Red.ToArgb(), shown())
        Raise(btn, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal(Color.Lime.ToArgb(), shown())
        Raise(btn, "OnMouseDown", Mouse(5, 5))
        Assert.Equal(Color.Blue.ToArgb(), shown())
        Raise(btn, "OnMouseUp", Mouse(5, 5))
        Assert.Equal(Color.Lime.ToArgb(), shown())
        Raise(btn, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(Color.Red.ToArgb(), shown())
        btn.Enabled = False
        Assert.Equal(Color.Gray.ToArgb(), shown())
    End Sub
End Class
