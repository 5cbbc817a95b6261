Imports 神圣四星五星缩水工具

Public Class ShuiFormTests
    Implements IDisposable
    Private ReadOnly form As New Form1

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Only the panel's check boxes; its two radio buttons pick keep or delete.
    ''' </summary>
    Private Shared Function Boxes(ByVal panel As panelex) As IEnumerable(Of CheckBox)
        Return panel.Controls.OfType(Of CheckBox)()
    End Function

    ''' <summary>
    ''' Picks the panel's 留 or 删 radio and ticks the boxes captioned texts, the others unticked.
    ''' </summary>
    Private Shared Sub SetPanel(ByVal panel As panelex, ByVal keep As Boolean, ByVal ParamArray texts() As String)
        panel.Controls.OfType(Of RadioButton)().Single(Function(r) r.Text = If(keep, "留", "删")).Checked = True
        For Each c As CheckBox In Boxes(panel)
            c.Checked = texts.Contains(c.Text)
        Next
    End Sub

    ''' <summary>
    ''' Counts the space-separated numbers produced and checks that the label shows the same count.
    ''' </summary>
    Private Function Generate() As Integer
        form.Button1.PerformClick()
        Dim n As Integer = form.RichTextBox1.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length
        Assert.Equal("共 " & n & " 注", form.lblnum.Text)
        Return n
    End Function

    <Fact>
    Public Sub NoTicksGiveEveryNumberOfTheMode()
        Assert.Equal(100000, Generate())
        Assert.StartsWith("00000 00001 ", form.RichTextBox1.Text)
        form.cbxstar4.Checked = True
        Assert.Equal(10000, Generate())
        Assert.EndsWith(" 9999 ", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub EachFilterKeepsOrDeletesItsTicks()
        ' For each panel, kept plus deleted equals all 10000 four-digit numbers, e.g. 3439 = 10000
        ' − 9^4 and 625 = 5^4. Keep with no ticks must leave the panel without effect, or the
        ' later cases would start filtered.
        form.cbxstar4.Checked = True
        Dim cases = New(panel As panelex, tick As String, kept As Integer)() {
            (form.plDan, "7", 3439), (form.pl2, "3", 1000), (form.plkd, "0", 10), (form.plhe, "0", 1000),
            (form.plhezhi4, "36", 1), (form.pldx4, "大大大大", 625), (form.plds4, "单单单单", 625)}
        For Each c In cases
            SetPanel(c.panel, True, c.tick)
            Assert.Equal(c.kept, Generate())
            SetPanel(c.panel, False, c.tick)
            Assert.Equal(10000 - c.kept, Generate())
            SetPanel(c.panel, True)
        Next
    End Sub

    <Fact>
    Public Sub OtherModesPanelsAreIgnored()
        ' In five-star mode the four-star panel is ignored and plhezhi5 leaves only 99999. In
        ' four-star mode the still-ticked pldx4 gives its 625, while pl5 and plhezhi5 are ignored.
        SetPanel(form.pldx4, True, "大大大大")
        SetPanel(form.plhezhi5, True, "45")
        Generate()
        Assert.Equal("99999 ", form.RichTextBox1.Text)
        form.cbxstar4.Checked = True
        SetPanel(form.pl5, True, "1")
        Assert.Equal(625, Generate())
    End Sub

    <Fact>
    Public Sub DuplicateCaptionInAPanelIsReportedAndStopsTheRun()
        ' Giving two boxes in pl1 the same caption produces one message box naming the panel and
        ' box, and nothing is generated.
        Boxes(form.pl1).Single(Function(c) c.Text = "2").Text = "1"
        Assert.StartsWith("pl1   cbx", AnswerModals(Sub() form.Button1.PerformClick()).Single())
        Assert.Equal("", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub ModeSwitchShowsThatModesPanels()
        Dim shown = Function() New Boolean() {form.pl5.Visible, form.plhezhi5.Visible, form.pldx5.Visible, form.plds5.Visible, form.plhezhi4.Visible, form.pldx4.Visible, form.plds4.Visible}
        Assert.Equal(New Boolean() {True, True, True, True, False, False, False}, shown())
        form.cbxstar4.Checked = True
        Assert.Equal(New Boolean() {False, False, False, False, True, True, True}, shown())
        form.cbxstar5.Checked = True
        Assert.Equal(New Boolean() {True, True, True, True, False, False, False}, shown())
    End Sub

    <Fact>
    Public Sub AllAndClearButtonsTickAndUntickTheirOwnPanel()
        ' Each button acts only on its own panel; Button27 ticks all 46 boxes of plhezhi5.
        form.btn1all.PerformClick()
        Assert.True(Boxes(form.pl1).All(Function(c) c.Checked))
        Assert.False(Boxes(form.pl2).Any(Function(c) c.Checked))
        form.Button27.PerformClick()
        Assert.Equal(46, Boxes(form.plhezhi5).Where(Function(c) c.Checked).Count())
        form.Button28.PerformClick()
        form.btn1qing.PerformClick()
        Assert.False(Boxes(form.plhezhi5).Concat(Boxes(form.pl1)).Any(Function(c) c.Checked))
    End Sub

    <Fact>
    Public Sub CopyClearAndContextMenu()
        form.RichTextBox1.Text = "0123 4567 "
        form.btnCopy.PerformClick()
        Assert.Equal("0123 4567 ", Clipboard.GetText())
        ' In this form, btnSave leaves the result box empty.
        form.btnSave.PerformClick()
        Assert.Equal("", form.RichTextBox1.Text)
        form.RichTextBox1.Text = "8888"
        ' Each menu action follows a right-click on the result box; TrimEnd ignores a trailing
        ' newline from the paste.
        Dim menu = Sub(item As ToolStripMenuItem)
                       RightClick(form.RichTextBox1)
                       item.PerformClick()
                   End Sub
        menu(form.tsmIselectAll)
        Assert.Equal("8888", form.RichTextBox1.SelectedText)
        menu(form.tsmiCut)
        Assert.Equal("", form.RichTextBox1.Text)
        menu(form.tsmIpaste)
        Assert.Equal("8888", form.RichTextBox1.Text.TrimEnd())
        form.RichTextBox1.Text = "12"
        menu(form.tsmIselectAll)
        menu(form.tsmIcopy)
        Assert.Equal("12", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub MinimiseAndClose()
        MinimiseThenClose(form, form.ibgMin, form.ibtClose)
    End Sub

    <Fact>
    Public Sub ProgramStartsAndStaysUp()
        Assert.True(StaysUp(GetType(Form1).Assembly))
    End Sub
End Class
