Imports 大底交集工具

Public Class DaDiFormTests
    Implements IDisposable
    Private ReadOnly form As New Form1

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Clicks the button and returns the result text and the state label joined by "|".
    ''' </summary>
    Private Function Run(ByVal btn As Button) As String
        btn.PerformClick()
        Return form.txtC.Text & "|" & form.lblState.Text
    End Function

    <Fact>
    Public Sub FiveOperationsCompareNumbersAsText()
        ' Spaces, commas and newlines all separate numbers, and they are compared as text, so "01"
        ' and "1" differ. A duplicate appears once. The five results are intersection, union,
        ' symmetric difference, A without B and B without A, sorted as text with "10" before "2".
        form.txtA.Text = "01 2,10" & vbLf & "2 5"
        form.txtB.Text = "1,2  5 7"
        Assert.Equal("2 5 |得到结果2注!!!", Run(form.btnJiaoJi))
        Assert.Equal("01 1 10 2 5 7 |得到结果6注!!!", Run(form.btnHeBin))
        Assert.Equal("01 1 10 7 |得到结果4注!!!", Run(form.btnHuChi))
        Assert.Equal("01 10 |得到结果2注!!!", Run(form.btnAPaichuB))
        Assert.Equal("1 7 |得到结果2注!!!", Run(form.btnBPaiChuA))
        form.txtA.Text = ""
        form.txtB.Text = ""
        Assert.Equal("|得到结果0注!!!", Run(form.btnHeBin))
    End Sub

    <Fact>
    Public Sub CopyAndSaveHandOutTheResult()
        form.txtA.Text = "3 4"
        form.txtB.Text = "4 5"
        form.btnHeBin.PerformClick()
        form.btnCopy.PerformClick()
        Assert.Equal("3 4 5 ", Clipboard.GetText())
        ' A fresh GUID keeps the temporary file name unique; the file is read back with the system
        ' default encoding and then deleted.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "dadi-" & Guid.NewGuid().ToString("N") & ".txt")
        AnswerModals(Sub() form.btnSave.PerformClick(),
                     Sub(dialog)
                         ' The save dialog is driven through reflection on private fields by name:
                         ' the path is typed into the file-name box and the save button is
                         ' pressed.
                         Dim fd As Object = dialog.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog)
                         Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(fd)
                         DirectCast(field("fileNameComboBox"), ComboBox).Text = path
                         DirectCast(field("openSaveButton"), Button).PerformClick()
                     End Sub)
        Assert.Equal("3 4 5 ", IO.File.ReadAllText(path, System.Text.Encoding.Default))
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub ContextMenuActsOnTheBoxThatOpenedIt()
        ' Each action first right-clicks a box, and the chosen menu item must act on that box
        ' only.
        Dim menu = Sub(box As RichTextBox, item As ToolStripMenuItem)
                       RightClick(box)
                       item.PerformClick()
                   End Sub
        form.txtA.Text = "11 22"
        form.txtB.Text = "33 44"
        form.txtB.Select(0, 2)
        menu(form.txtB, form.tsmIcopy)
        Assert.Equal("33", Clipboard.GetText())
        form.txtA.Select(0, 2)
        menu(form.txtA, form.tsmiCut)
        Assert.Equal(" 22", form.txtA.Text)
        Assert.Equal("11", Clipboard.GetText())
        form.txtB.Select(form.txtB.TextLength, 0)
        menu(form.txtB, form.tsmIpaste)
        ' Paste goes to the caret at the end of txtB; TrimEnd ignores any trailing newline the
        ' paste may bring.
        Assert.Equal("33 4411", form.txtB.Text.TrimEnd())
        menu(form.txtA, form.tsmIselectAll)
        Assert.Equal(" 22", form.txtA.SelectedText)
        Assert.Equal("", form.txtB.SelectedText)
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
