Imports Core

''' <summary>
''' Each test gets a fresh MoNi hosted on a shown 720×460 form, and the form is disposed afterwards.
''' </summary>
Public Class MoNiTests
    Implements IDisposable
    Private ReadOnly host As New Form With {.Size = New Size(720, 460)}
    Private ReadOnly moni As New MoNi

    Public Sub New()
        host.Controls.Add(moni)
        host.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Dispose()
    End Sub

    ''' <summary>
    ''' Clicks the play-type header at steps of 88 pixels and the content header at steps of 100,
    ''' each 10 pixels in from the header's left edge.
    ''' </summary>
    Private Sub Play(ByVal type As Integer, Optional ByVal content As Integer = 0)
        ClickAt(moni.tbType, 88 * type + 10, 10)
        ClickAt(moni.tbContent, 100 * content + 10, 10)
    End Sub

    Private Function Pickers() As List(Of SelectNumber)
        Return moni.flp.Controls.OfType(Of SelectNumber)().ToList()
    End Function

    ''' <summary>
    ''' Digit d is clicked at slot d + 1, using the same 33-pixel slot layout that
    ''' SelectNumberTests.Press uses.
    ''' </summary>
    Private Shared Sub Pick(ByVal sn As SelectNumber, ByVal ParamArray digits() As Integer)
        For Each d As Integer In digits
            ClickAt(sn, 2 + 33 * (d + 1) + 15, 16)
        Next
    End Sub

    Private Function Row(ByVal i As Integer) As String()
        Return moni.lv.Items(i).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray()
    End Function

    ''' <summary>
    ''' The play chooses the pickers: one for the last place, one for the first, three, or five. The
    ''' single-bet variant instead shows one control named txtnumber.
    ''' </summary>
    <Fact>
    Public Sub EachPlayBuildsItsPickers()
        Dim heads = Function() String.Join(" ", Pickers().Select(Function(p) p.HeadText))
        Play(0)
        Assert.Equal("个", heads())
        Play(0, 1)
        Assert.Equal("万", heads())
        Play(2)
        Assert.Equal("百 十 个", heads())
        Play(3)
        Assert.Equal("万 千 百 十 个", heads())
        Play(1, 1)
        Assert.Equal("txtnumber", moni.flp.Controls.Cast(Of Control)().Single().Name)
    End Sub

    <Fact>
    Public Sub PickedDigitsAreAddedAsOneRowWithTotals()
        ' Three pickers give 2 × 1 × 2 = 4 bets. The button stays disabled while any picker is
        ' empty, the row pads the two leading places with bars, it is priced at 4 × 1 × 2 = 8
        ' coins, and the pickers are emptied after adding.
        Play(2)
        Dim p = Pickers()
        Pick(p(0), 1, 2)
        Pick(p(1), 3)
        Assert.False(moni.btnAdd.Enabled)
        Pick(p(2), 4, 5)
        Assert.Equal("您选择了4注", moni.lbltip2.Text)
        moni.btnAdd.PerformClick()
        Assert.Equal(New String() {"后三复式", "||12|3|45", "4注", "1倍", "8金币"}, Row(0))
        Assert.Equal("投注数:4注", moni.lbltotalNum.Text)
        Assert.Equal("合计:8金币", moni.lbltotalPoints.Text)
        Assert.Equal("", p(0).GetCheckNumberStr())
    End Sub

    <Fact>
    Public Sub FiveStarCountsTheSenderAloneAndClearsTheOthers()
        ' Here only the picker just clicked is counted. Picking 7 in the fifth picker clears the
        ' three digits picked in the first, leaving one bet at 2 coins.
        Play(3)
        Dim p = Pickers()
        Pick(p(0), 1, 2, 3)
        Pick(p(4), 7)
        Assert.Equal("您选择了1注", moni.lbltip2.Text)
        Assert.Equal("", p(0).GetCheckNumberStr())
        moni.btnAdd.PerformClick()
        Assert.Equal(New String() {"五星定位", "||||7", "1注", "1倍", "2金币"}, Row(0))
    End Sub

    <Fact>
    Public Sub SingleBetsAreNormalisedCountedAndChecked()
        ' Commas and blank lines are turned into single spaces, giving three bets. A non-digit
        ' entry and a wrong-length entry are each refused with one message box, and neither adds a
        ' row.
        Play(2, 1)
        moni.AddDanshiText("123,456" & vbCrLf & vbCrLf & "789")
        Dim box As Control = moni.flp.Controls("txtnumber")
        Assert.Equal("123 456 789", box.Text)
        Assert.Equal("您选择了3注", moni.lbltip2.Text)
        moni.btnAdd.PerformClick()
        Assert.Equal(New String() {"后三单式", "123 456 789", "3注", "1倍", "6金币"}, Row(0))
        box.Text = "12a"
        Assert.Equal(New String() {"您的输入不是纯数字"}, AnswerModals(Sub() moni.btnAdd.PerformClick()))
        box.Text = "12 345"
        Assert.Equal(New String() {"投注号码长度不符"}, AnswerModals(Sub() moni.btnAdd.PerformClick()))
        Assert.Equal(1, moni.lv.Items.Count)
    End Sub

    <Fact>
    Public Sub TypedBetsKeepTheirSeparatorsAndANewPlayStartsUncounted()
        ' SelectedText inserts text the way typing does, and the typed separators stay as they
        ' were. Switching to another play clears the count and disables adding.
        Play(1, 1)
        Dim box As TextBox = moni.flp.Controls("txtnumber")
        For Each key As String In {"12", " ", "34", ",", "56"}
            box.SelectedText = key
        Next
        Assert.Equal("12 34 56", box.Text)
        Assert.Equal("您选择了3注", moni.lbltip2.Text)
        Play(1, 0)
        Assert.Equal("", moni.lbltip2.Text)
        Assert.False(moni.btnAdd.Enabled)
    End Sub

    <Fact>
    Public Sub AddContentWritesEachPlaysNumber()
        ' Worked counts: one place "12" gives 2 bets, "12" in each of two places gives 2 × 2 = 4,
        ' "123" in three places gives 3 × 3 × 3 = 27, and a single-bet entry counts one bet per
        ' number. Invalid input shows a message box and adds no row.
        moni.AddContent("后一", "12")
        moni.AddContent("前一", "3")
        moni.AddContent("后二复式", "12")
        moni.AddContent("前二复式", "12")
        moni.AddContent("后三复式", "123")
        moni.AddContent("前三复式", "12")
        moni.AddContent("后三单式", "123 456")
        Dim numbers = Enumerable.Range(0, moni.lv.Items.Count).Select(Function(i) Row(i)(1) & "=" & Row(i)(2))
        Assert.Equal(New String() {"||||12=2注", "3||||=1注", "|||12|12=4注", "12|12|||=4注", "||123|123|123=27注", "12|12|12||=8注", "123 456=2注"}, numbers.ToArray())
        Assert.Equal(New String() {"输入的内容有非数字,添加未成功"}, AnswerModals(Sub() moni.AddContent("后一", "1x")))
        Assert.Equal(New String() {"投注号码长度不符"}, AnswerModals(Sub() moni.AddContent("前三单式", "12")))
        Assert.Equal(7, moni.lv.Items.Count)
    End Sub

    <Fact>
    Public Sub MultiplierRepricesTheSelectedRowAndGetContentHandsItOut()
        ' Only the selected row is repriced: 4 bets × 3 × 2 = 24 coins, plus the other row's 2
        ' makes 26. GetContent joins each row's fields with #, and the first field is not derived
        ' here.
        moni.AddContent("后二复式", "12")
        moni.AddContent("后一", "5")
        moni.lv.Items(0).Selected = True
        moni.BEI = 3
        Assert.Equal(New String() {"后二复式", "|||12|12", "4注", "3倍", "24金币"}, Row(0))
        Assert.Equal("合计:26金币", moni.lbltotalPoints.Text)
        Dim rows = moni.GetContent()
        Assert.Equal(New String() {"5#|||12|12#4#3#24", "11#||||5#1#1#2"}, rows.Select(Function(r) r.ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub BettingButtonRaisesBettingClickWithTheRows()
        ' The BettingClick handler receives one entry per row with its type, content, bet count,
        ' points and multiplier.
        Dim sent As MoNi.CurrBettingInfo() = Nothing
        AddHandler moni.BettingClick, Sub(s, e) sent = e
        moni.AddContent("后三复式", "12")
        moni.BEI = 2
        moni.btnSelectNum.PerformClick()
        Assert.Equal(MoNi.BettingType.CQ后三复式, sent.Single().btp)
        Assert.Equal("||12|12|12", sent.Single().Content)
        Assert.Equal(8, sent.Single().num)
        Assert.Equal(16, sent.Single().points)
        Assert.Equal(2, sent.Single().bei)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedRowAndClearEmptiesTheList()
        ' Deleting row 1 keeps rows 0 and 2 and recounts the total. The clear button and
        ' ClearContent both empty the list, and the total drops to 0 coins.
        moni.AddContent("后一", "1")
        moni.AddContent("后一", "2")
        moni.AddContent("后一", "3")
        moni.lv.Items(1).Selected = True
        moni.btnDel.PerformClick()
        Assert.Equal(New String() {"||||1", "||||3"}, Enumerable.Range(0, 2).Select(Function(i) Row(i)(1)).ToArray())
        Assert.Equal("投注数:2注", moni.lbltotalNum.Text)
        moni.btnClear.PerformClick()
        Assert.Equal(0, moni.lv.Items.Count)
        moni.AddContent("后一", "1")
        moni.ClearContent()
        Assert.Equal(0, moni.lv.Items.Count)
        Assert.Equal("合计:0金币", moni.lbltotalPoints.Text)
    End Sub
End Class

Public Class SelectNumberTests
    ''' <summary>
    ''' Slots 0–11 sit 33 pixels apart from x 2; slots from 12 restart at x 378. Each click lands 15
    ''' pixels into its slot.
    ''' </summary>
    Private Shared Sub Press(ByVal sn As SelectNumber, ByVal slot As Integer)
        Dim x As Integer = If(slot < 12, 2 + 33 * slot, 378 + 33 * (slot - 12)) + 15
        ClickAt(sn, x, 16)
    End Sub

    <Fact>
    Public Sub ClicksAndShortcutsSetTheDigits()
        Dim sn As New SelectNumber With {.HeadText = "个"}
        Press(sn, 4)
        Press(sn, 8)
        Press(sn, 4)
        Assert.Equal("7", sn.GetCheckNumberStr())
        Dim expected As String() = {"0123456789", "56789", "01234", "13579", "02468", ""}
        For k As Integer = 0 To 5
            Press(sn, 12 + k)
            Assert.Equal(expected(k), sn.GetCheckNumberStr())
        Next
        Press(sn, 15)
        Assert.Equal(New Integer() {1, 3, 5, 7, 9}, sn.GetCheckNumber().ToArray())
    End Sub

    <Fact>
    Public Sub CheckedDigitsAreDrawnRed()
        ' Slot 1 is digit 0 and should be red; slot 2, digit 1, is unticked and yellow.
        Dim sn As New SelectNumber
        Press(sn, 1)
        Dim shot As Bitmap = Snapshot(sn)
        Assert.Equal(Color.Red.ToArgb(), shot.GetPixel(2 + 33 + 8, 8).ToArgb())
        Assert.Equal(Color.Yellow.ToArgb(), shot.GetPixel(2 + 66 + 8, 8).ToArgb())
    End Sub
End Class

Public Class JHgridTests
    <Fact>
    Public Sub ClickChecksOneTileAndWheelScrolls()
        ' With 200 width and 50-wide tiles there are four to a row, so (60, 30) is row 1, column
        ' 1, which is tile 5. Forty tiles make 10 rows of 25 pixels, and after scrolling down the
        ' last row, starting with tile 36, fills the bottom.
        Dim grid As New JHgrid With {.Size = New Size(200, 100)}
        grid.ButtonSize = New Size(50, 25)
        grid.ScrollWidth = 10
        For i As Integer = 0 To 39
            grid.AddButton("t" & i)
        Next
        Dim clicks As New List(Of Integer), checks As New List(Of Integer)
        AddHandler grid.Click, Sub(s, index, e) clicks.Add(index)
        AddHandler grid.CheckedChange, Sub(s, index) checks.Add(index)
        ClickAt(grid, 60, 30)
        Assert.Same(grid.Items(5), grid.CheckGrid)
        Assert.Equal(1, grid.Items.Where(Function(b) b.Checked).Count())
        Assert.Equal(New Integer() {5}, checks.ToArray())
        Assert.Equal(New Integer() {5}, clicks.ToArray())
        For i As Integer = 1 To 25
            Raise(grid, "OnMouseWheel", Mouse(5, 5, -120))
        Next
        Assert.Equal(36, grid.GetButtonFromPoint(New Point(5, 95)))
    End Sub

    <Fact>
    Public Sub TilesAddedWhileNarrowAreLaidOutAndDrawnOnceWider()
        ' The 40-wide grid is narrower than one tile. After widening to 200, tile 2 must sit in
        ' column 2 (x 100–149) of row 0 and be painted there.
        Dim grid As New JHgrid With {.Size = New Size(40, 100), .GridFirstColor = Color.Red, .GridEndColor = Color.Red}
        grid.ButtonSize = New Size(50, 25)
        For i As Integer = 0 To 2
            grid.AddButton("t" & i)
        Next
        Snapshot(grid)
        grid.Size = New Size(200, 100)
        Assert.Equal(2, grid.GetButtonFromPoint(New Point(110, 5)))
        Assert.Equal(Color.Red.ToArgb(), Snapshot(grid).GetPixel(105, 21).ToArgb())
    End Sub
End Class

Public Class KJnumberTests
    <Fact>
    Public Sub DrawsEachCharacterWithTheImageOfItsKeyElseOfItsIndex()
        ' Character i is drawn at x 10·i. 'k' matches a key and draws lime; '2' matches no key, so
        ' the image at index 2 (blue) is used.
        Dim kj As New KJnumber With {.Size = New Size(40, 10), .PicSize = New Size(10, 10)}
        kj.Images.Add(New ImageInfo With {.Key = "0", .Image = Solid(Color.Red)})
        kj.Images.Add(New ImageInfo With {.Key = "k", .Image = Solid(Color.Lime)})
        kj.Images.Add(New ImageInfo With {.Key = "z", .Image = Solid(Color.Blue)})
        kj.Value = "k2"
        Dim shot As Bitmap = Snapshot(kj)
        Assert.Equal(Color.Lime.ToArgb(), shot.GetPixel(5, 5).ToArgb())
        Assert.Equal(Color.Blue.ToArgb(), shot.GetPixel(15, 5).ToArgb())
    End Sub
End Class

Public Class LabelExTests
    <Fact>
    Public Sub PaintsTheGradientOrTheBackImage()
        ' The gradient runs top to bottom, red to blue, and a BackImg replaces it.
        Dim lbl As New LabelEx With {.AutoSize = False, .Size = New Size(20, 100), .Backcolor1 = Color.Red, .Backcolor2 = Color.Blue}
        Dim shot As Bitmap = Snapshot(lbl)
        Assert.True(shot.GetPixel(10, 1).R > 200 AndAlso shot.GetPixel(10, 98).B > 200)
        lbl.BackImg = Solid(Color.Lime)
        Assert.Equal(Color.Lime.ToArgb(), Snapshot(lbl).GetPixel(10, 50).ToArgb())
    End Sub

    <Fact>
    Public Sub APartialRepaintDrawsItsPartOfTheWholeBackground()
        Dim lbl As New LabelEx With {.AutoSize = False, .Size = New Size(100, 100), .Backcolor1 = Color.Red, .Backcolor2 = Color.Blue}
        Dim paintPart = Function(clip As Rectangle) As Color
                            Using b As New Bitmap(100, 100), g As Graphics = Graphics.FromImage(b)
                                Raise(lbl, "OnPaintBackground", New PaintEventArgs(g, clip))
                                Return b.GetPixel(clip.X + 10, clip.Y + 2)
                            End Using
                        End Function
        ' The lower half is repainted alone, yet the pixel at y 52 must be mid-gradient rather
        ' than the starting red. The gradient and the image are therefore laid over the whole
        ' control, not over the clip.
        Dim middle As Color = paintPart(New Rectangle(0, 50, 100, 50))
        Assert.True(middle.R < 160 AndAlso middle.B > 100)
        Dim halves As Bitmap = Solid(Color.Red, 100, 100)
        Using g As Graphics = Graphics.FromImage(halves)
            g.FillRectangle(Brushes.Lime, 50, 0, 50, 100)
        End Using
        lbl.BackImg = halves
        Assert.Equal(Color.Lime.ToArgb(), paintPart(New Rectangle(60, 0, 40, 100)).ToArgb())
    End Sub
End Class

Public Class ImgCollectionTests
    <Fact>
    Public Sub KeyFirstThenIndexAndRemoveDropsTheKey()
        ' A key is looked up first, then the text as an index, so "1" finds the second image.
        ' After removal, "b" no longer finds that image; the test expects the first image back for
        ' it.
        Dim images As New ImgCollection
        Dim first As New ImageInfo With {.Key = "a"}, second As New ImageInfo With {.Key = "b"}
        images.Add(first)
        images.Add(second)
        Assert.Same(second, images("b"))
        Assert.Same(second, images("1"))
        images.Remove(second)
        images.Add(New ImageInfo With {.Key = "c"})
        Assert.Same(first, images("b"))
    End Sub
End Class
