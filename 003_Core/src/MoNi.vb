' Builds a betting slip control. A two-level tab strip picks a play, and the picker area flp is
' rebuilt for that play with either one SelectNumber per digit position or a single free-text box.
' The pick count appears in lbltip2, with the number kept in its Tag, and that count enables or
' disables btnAdd. Adding, whether from the pickers or from a caller's AddContent text, stores a
' NumberInfo in the Tag of a new row in lv; the pickers are then reset and CaleTotal re-sums every
' row. Adding, submitting through BettingClick and GetContent all find the play by parsing "CQ"
' plus the caption or row name into BettingType, so captions, row names and enum names must match
' exactly.
Imports System.Text

Public Class MoNi
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Clears the WS_CLIPCHILDREN bit from the style the base class supplies, so this control's
    ''' painting is not clipped around the areas of its child controls.
    ''' </summary>
    Protected Overloads Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.Style = cp.Style And Not &H2000000
            'WS_CLIPCHILDREN
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes the multiplier held in nudBei. Convert.ToInt32 rounds the Decimal value,
    ''' and setting a value outside the NumericUpDown's Minimum and Maximum throws.
    ''' </summary>
    Public Property BEI() As Integer
        Get
            Return Convert.ToInt32(Me.nudBei.Value)
        End Get
        Set(ByVal value As Integer)
            Me.nudBei.Value = value
        End Set
    End Property
#Region "内容事件更新"
    ''' <summary>
    ''' 大的Tab 用于更新小Tab
    ''' </summary>
    ''' <param name="index"></param>
    ''' <remarks></remarks>
    Private Sub tbType_SelectedIndexChanged(ByVal index As Integer) Handles tbType.SelectedIndexChanged
        ' Each group switch rebuilds the second-level captions from scratch. These captions are
        ' later parsed as "CQ" plus caption into BettingType, so each must match an enum name.
        Me.tbContent.Tabs.Clear()
        Select Case Me.tbType.SelectTabIndex
            Case 0 '一星
                Me.tbContent.Tabs.Add(New MyTabcontrol.TabHeader("后一"))
                Me.tbContent.Tabs.Add(New MyTabcontrol.TabHeader("前一"))
            Case 1 '二星
                Me.tbContent.Tabs.Add(New MyTabcontrol.TabHeader("后二复式"))
                Me.tbContent.Tabs.Add(New MyTabcontrol.TabHeader("后二单式"))
                Me.tbContent.Tabs.Add(New MyTabcontrol.TabHeader("前二复式"))
                Me.tbContent.Tabs.Add(New MyTabcontrol.TabHeader("前二单式"))
            Case 2 '三星
                Me.tbContent.Tabs.Add(New MyTabcontrol.TabHeader("后三复式"))
                Me.tbContent.Tabs.Add(New MyTabcontrol.TabHeader("后三单式"))
                Me.tbContent.Tabs.Add(New MyTabcontrol.TabHeader("前三复式"))
                Me.tbContent.Tabs.Add(New MyTabcontrol.TabHeader("前三单式"))
            Case 3 '五星
                Me.tbContent.Tabs.Add(New MyTabcontrol.TabHeader("五星定位"))


        End Select
        ' Resets to the first play of the new group; the picker area itself is rebuilt in
        ' tbContent_SelectedIndexChanged from whichever caption is selected.
        Me.tbContent.SelectTabIndex = 0
    End Sub
    ''' <summary>
    ''' 小炸的Tab 用于生成需要投注的选号
    ''' </summary>
    ''' <param name="index"></param>
    ''' <remarks></remarks>
    Private Sub tbContent_SelectedIndexChanged(ByVal index As Integer) Handles tbContent.SelectedIndexChanged
        ' Guards against having no selected play or an empty tab list, so the caption lookup below
        ' never indexes out of range.
        If Me.tbContent.SelectTabIndex > -1 And Me.tbContent.Tabs.Count > 0 Then
            ' The old play's pickers and box are disposed, then the new play starts with no count.
            For Each old As Control In Me.flp.Controls.Cast(Of Control)().ToArray()
                old.Dispose()
            Next
            Me.flp.Controls.Clear()
            Me.lbltip2.Tag = 0
            Me.lbltip2.Text = ""
            Me.btnAdd.Enabled = False


            ' The caption alone chooses the layout. Compound plays get one SelectNumber per digit
            ' position, headed by its place character and ordered from the highest kept position.
            ' The four single-entry plays get one multiline box named "txtnumber", the key by
            ' which AddDanshiText and btnAdd_Click look it up.
            Dim title As String = Me.tbContent.Tabs(Me.tbContent.SelectTabIndex).Text
            If (title = "后三复式") Then
                Dim sn1 As SelectNumber = New SelectNumber
                sn1.HeadText = "百"
                Me.flp.Controls.Add(sn1)
                Dim sn2 As SelectNumber = New SelectNumber
                sn2.HeadText = "十"
                Me.flp.Controls.Add(sn2)
                Dim sn3 As SelectNumber = New SelectNumber
                sn3.HeadText = "个"
                Me.flp.Controls.Add(sn3)

            ElseIf (title = "后二复式") Then
                Dim sn1 As SelectNumber = New SelectNumber
                sn1.HeadText = "十"
                Me.flp.Controls.Add(sn1)
                Dim sn2 As SelectNumber = New SelectNumber
                sn2.HeadText = "个"
                Me.flp.Controls.Add(sn2)

            ElseIf (title = "五星定位") Then
                Dim sn1 As SelectNumber = New SelectNumber
                sn1.HeadText = "万"
                Me.flp.Controls.Add(sn1)
                Dim sn2 As SelectNumber = New SelectNumber
                sn2.HeadText = "千"
                Me.flp.Controls.Add(sn2)
                Dim sn3 As SelectNumber = New SelectNumber
                sn3.HeadText = "百"
                Me.flp.Controls.Add(sn3)
                Dim sn4 As SelectNumber = New SelectNumber
                sn4.HeadText = "十"
                Me.flp.Controls.Add(sn4)
                Dim sn5 As SelectNumber = New SelectNumber
                sn5.HeadText = "个"
                Me.flp.Controls.Add(sn5)

            ElseIf (title = "前三复式") Then
                Dim sn1 As SelectNumber = New SelectNumber
                sn1.HeadText = "万"
                Me.flp.Controls.Add(sn1)
                Dim sn2 As SelectNumber = New SelectNumber
                sn2.HeadText = "千"
                Me.flp.Controls.Add(sn2)
                Dim sn3 As SelectNumber = New SelectNumber
                sn3.HeadText = "百"
                Me.flp.Controls.Add(sn3)

            ElseIf (title = "前二复式") Then
                Dim sn1 As SelectNumber = New SelectNumber
                sn1.HeadText = "万"
                Me.flp.Controls.Add(sn1)
                Dim sn2 As SelectNumber = New SelectNumber
                sn2.HeadText = "千"
                Me.flp.Controls.Add(sn2)

            ElseIf (title = "后一") Then
                Dim sn1 As SelectNumber = New SelectNumber
                sn1.HeadText = "个"
                Me.flp.Controls.Add(sn1)

            ElseIf (title = "前一") Then
                Dim sn1 As SelectNumber = New SelectNumber
                sn1.HeadText = "万"
                Me.flp.Controls.Add(sn1)

            ElseIf (title = "后三单式" OrElse title = "前三单式" OrElse title = "后二单式" OrElse title = "前二单式") Then
                Dim tb1 As New TextBox
                tb1.Name = "txtnumber"
                tb1.Multiline = True
                tb1.BorderStyle = BorderStyle.FixedSingle
                tb1.BackColor = Color.White
                tb1.ForeColor = Color.Red
                AddHandler tb1.TextChanged, AddressOf TextChange
                tb1.Size = New Size(670, 100)
                Me.flp.Controls.Add(tb1)
            End If


            ' Handlers are attached only after the layout is complete, so every SelectNumber in
            ' flp reports to NumberCheckedChange; the text box was already wired to TextChange
            ' when it was created.
            For Each cc As Object In Me.flp.Controls


                If TypeOf cc Is SelectNumber Then
                    AddHandler DirectCast(cc, SelectNumber).CheckedChange, AddressOf NumberCheckedChange
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' 添加单试内容.
    ''' </summary>
    ''' <param name="str"></param>
    ''' <remarks></remarks>
    Public Sub AddDanshiText(ByVal str As String)
        Try
            ' Controls.Item by key yields Nothing when the current play has no "txtnumber" box, as
            ' on compound plays, so the call then does nothing; any other failure is swallowed.
            Dim txtnumber As TextBox = DirectCast(Me.flp.Controls.Item("txtnumber"), TextBox)
            If txtnumber IsNot Nothing Then
                txtnumber.Text = str
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' 更新数字发生改变后,标题下面的统计值
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="v"></param>
    ''' <remarks></remarks>
    Public Sub NumberCheckedChange(ByVal sender As Object, ByVal v As Boolean())
        ' Compound plays count bets as the product of the digits picked in each position: 后三复式
        ' with 3, 2 and 1 digits picked gives 3 × 2 × 1 = 6. Any empty position makes the product
        ' 0 and disables btnAdd.
        Dim title As String = Me.tbContent.Tabs(Me.tbContent.SelectTabIndex).Text
        If (title = "后三复式" OrElse title = "后二复式" OrElse title = "前三复式" OrElse title = "前二复式" OrElse title = "前一" OrElse title = "后一") Then
            Dim sn As SelectNumber
            Dim cnt As Int32 = 1
            For Each cc As Object In Me.flp.Controls
                If TypeOf cc Is SelectNumber Then
                    sn = cc
                    ' The length of GetCheckNumberStr is taken as that position's digit count.
                    cnt = cnt * sn.GetCheckNumberStr.Length
                End If


            Next


            Me.lbltip2.Text = "您选择了" & cnt & "注"
            ' Tag keeps the numeric count that btnAdd_Click copies into NumberInfo.Total; Text is
            ' only the display.
            Me.lbltip2.Tag = cnt

            If cnt > 0 Then
                Me.btnAdd.Enabled = True
            Else : Me.btnAdd.Enabled = False
            End If

        ElseIf (title = "五星定位") Then

            ' 五星定位 allows picks in one position at a time. The picker that raised the event keeps
            ' its digits and all others are cleared, so the count is just the sender's length; 4
            ' digits under "千" gives 4 bets.
            Dim total As Int32 = 0
            For Each cc As Object In Me.flp.Controls
                If TypeOf cc Is SelectNumber Then


                    If (cc Is sender) Then
                        Dim sn As SelectNumber = cc
                        total = total + sn.GetCheckNumberStr.Length
                    Else
                        Dim s As SelectNumber = cc
                        s.clear()
                    End If



                End If

            Next

            Me.lbltip2.Text = "您选择了" & total & "注"
            Me.lbltip2.Tag = total

            If total > 0 Then
                Me.btnAdd.Enabled = True
            Else : Me.btnAdd.Enabled = False
            End If
        End If


    End Sub
    ''' <summary>
    ''' 单式号码输入事件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub TextChange(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tb As TextBox = DirectCast(sender, TextBox)
        Dim s As String = tb.Text

        ' An all-blank box leaves lbltip2, its Tag and btnAdd as they were.
        If s.Trim = "" Then


        Else

            ' Commas, line breaks of any kind and tabs all become spaces, so "12,34" followed by
            ' two line breaks and "56" ends up as "12 34 56" and counts 3 bets.
            s = s.Replace(",", " ")
            s = s.Replace(ChrW(13) & ChrW(10), " ")
            s = s.Replace(ChrW(13), " ")
            s = s.Replace(vbLf, " ")
            s = s.Replace(vbTab, " ")
            ' Each pass halves runs of spaces; the loop ends on the first pass that changes
            ' nothing.
            While True
                Dim s1 As String = s.Replace("  ", " ")
                If s1 <> s Then
                    s = s1
                Else

                    Exit While
                End If

            End While
            ' A trailing separator stays in the box, so the next bet can be typed after it, and the
            ' caret goes back to the end.
            Dim s2() As String = Split(s.Trim, " ")
            ' Writing the text back raises TextChanged again, but that second pass normalizes to
            ' the same string and skips this block, so it goes no deeper. Moving SelectionStart
            ' keeps the caret at the end.
            If tb.Text <> s Then
                tb.Text = s
                tb.SelectionStart = s.Length
            End If

            ' Split returns at least one element for non-blank input, so the count is the number
            ' of tokens. btnAdd is enabled here without checking digits or lengths; CheckYanzheng
            ' does that when a row is added.
            If s2 IsNot Nothing AndAlso s2.Length > 0 Then
                Me.lbltip2.Text = "您选择了" & s2.Length & "注"
                Me.lbltip2.Tag = s2.Length

                Me.btnAdd.Enabled = True
            End If

        End If


    End Sub
#End Region

#Region "添加删除"
    ''' <summary>
    ''' Splits on single spaces. The result is returned as Object, which is why callers compare it
    ''' with False.
    ''' </summary>
    Public Function CheckYanzheng(ByVal s As String)

        Return CheckYanzheng(Split(s, " "))

    End Function
    ''' <summary>
    ''' The required token length is 3 when the selected caption contains "三", 2 when it contains
    ''' "二", and 3 otherwise. Each token must be numeric and exactly that long; the first failure
    ''' shows a message and returns False, so "123 45" on a 三 play fails at "45". An empty token
    ''' left by a double space fails IsNumeric.
    ''' </summary>
    Public Function CheckYanzheng(ByVal ss() As String)
        Dim zhushu As Int32 = 3
        If Me.tbContent.Tabs(Me.tbContent.SelectTabIndex).Text.IndexOf("三") > -1 Then
            zhushu = 3
        ElseIf Me.tbContent.Tabs(Me.tbContent.SelectTabIndex).Text.IndexOf("二") > -1 Then
            zhushu = 2
        End If
        For Each s As String In ss
            If Not IsNumeric(s) Then
                MessageBox.Show("您的输入不是纯数字", "提示", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Return False
            End If

            If Not s.Length = zhushu Then
                MessageBox.Show("投注号码长度不符", "提示", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Return False
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' 公共方式下的加号
    ''' </summary>
    ''' <param name="nm"></param>
    ''' <param name="content"></param>
    ''' <remarks></remarks>
    Public Sub AddContent(ByVal nm As String, ByVal content As String)

        ' Lets callers add a row from a name and a digit string without using the pickers. nm must
        ' be a caption such that "CQ" & nm is a BettingType name, or Enum.Parse throws.
        Dim info As New NumberInfo

        info.Name = nm
        Select Case CType([Enum].Parse(GetType(BettingType), "CQ" & info.Name), BettingType)

            Case BettingType.CQ前一 '前一
                If Not IsNumeric(content) Then
                    MessageBox.Show("输入的内容有非数字,添加未成功", "提示", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                ' Rows store five "|"-separated positions, highest first, and the content fills
                ' the positions the play covers. 后二复式 with "135" becomes "|||135|135" with 3 × 3 =
                ' 9 bets; 前三复式 with "12" becomes "12|12|12||" with 8.
                info.Number = content & "||||"
                info.Total = content.Length
                info.Bei = Convert.ToInt32(Me.nudBei.Value)
            Case BettingType.CQ后一 '后一
                If Not IsNumeric(content) Then
                    MessageBox.Show("输入的内容有非数字,添加未成功", "提示", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                info.Number = "||||" & content
                info.Total = content.Length
                info.Bei = Convert.ToInt32(Me.nudBei.Value)

            Case (BettingType.CQ后二复式) '后二复式
                If Not IsNumeric(content) Then
                    MessageBox.Show("输入的内容有非数字,添加未成功", "提示", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                info.Number = "|||" & content & "|" & content
                info.Total = content.Length * content.Length
                info.Bei = Convert.ToInt32(Me.nudBei.Value)

            Case (BettingType.CQ前二复式) '前二复式
                If Not IsNumeric(content) Then
                    MessageBox.Show("输入的内容有非数字,添加未成功", "提示", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                info.Number = content & "|" & content & "|||"
                info.Total = content.Length * content.Length
                info.Bei = Convert.ToInt32(Me.nudBei.Value)
            Case (BettingType.CQ后三复式) '后三复式
                If Not IsNumeric(content) Then
                    MessageBox.Show("输入的内容有非数字,添加未成功", "提示", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                info.Number = "||" & content & "|" & content & "|" & content
                info.Total = content.Length * content.Length * content.Length
                info.Bei = Convert.ToInt32(Me.nudBei.Value)
            Case (BettingType.CQ前三复式) '前三复式
                If Not IsNumeric(content) Then
                    MessageBox.Show("输入的内容有非数字,添加未成功", "提示", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                info.Number = content & "|" & content & "|" & content & "||"
                info.Total = content.Length * content.Length * content.Length
                info.Bei = Convert.ToInt32(Me.nudBei.Value)

            ' Single-entry content is validated token by token, then stored as given; its bet
            ' count is the number of space-separated tokens.
            Case BettingType.CQ后三单式, BettingType.CQ前三单式, BettingType.CQ后二单式, BettingType.CQ前二单式 '单式
                If (CheckYanzheng(content) = False) Then '由你自定
                    Exit Sub
                End If
                info.Number = content
                info.Total = Split(content, " ").Length
                info.Bei = Convert.ToInt32(Me.nudBei.Value)

        End Select

        ' Columns are name, number string, count with "注", multiplier with "倍" and price with
        ' "金币". nudBei_ValueChanged rewrites columns 3 and 4 by index and btnSelectNum_Click reads
        ' 1, 2 and 4, so this order must stay. The NumberInfo in Tag is what CaleTotal, GetContent
        ' and lv_SelectedIndexChanged read back.
        Dim lvitem As New ListViewItem
        lvitem.Text = info.Name
        lvitem.SubItems.Add(info.Number)
        lvitem.SubItems.Add(info.Total & "注")
        lvitem.SubItems.Add(info.Bei & "倍")
        lvitem.SubItems.Add(info.Price & "金币")
        Me.lv.Items.Add(lvitem)
        lvitem.Tag = info




        ' After a successful add the pickers and box are reset and the count cleared, so the next
        ' add needs fresh picks; CaleTotal then refreshes the slip totals.
        For Each cc As Object In Me.flp.Controls
            If TypeOf cc Is SelectNumber Then
                Dim sn As SelectNumber = cc
                sn.ResetValue()

            ElseIf TypeOf cc Is TextBox Then
                DirectCast(cc, TextBox).Text = ""
            End If
        Next
        Me.lbltip2.Tag = 0
        Me.lbltip2.Text = ""
        Me.btnAdd.Enabled = False


        CaleTotal()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim info As New NumberInfo
        ' Five slots, one per digit position; each picker writes into the slot given by its Index.
        ' Slots with no picker stay Nothing, and MakeFormatNumber leaves them empty between
        ' separators, which keeps positions fixed.
        Dim ss(4) As String
        info.Name = Me.tbContent.Tabs(Me.tbContent.SelectTabIndex).Text

        ' The selected tab's text, prefixed with "CQ", must parse as a BettingType name, so the
        ' tab captions added in tbType_SelectedIndexChanged and the enum names have to stay
        ' in step.
        Select Case CType([Enum].Parse(GetType(BettingType), "CQ" & info.Name), BettingType)
            Case BettingType.CQ后三复式, BettingType.CQ后二复式, BettingType.CQ前三复式,
                  BettingType.CQ前二复式, BettingType.CQ五星定位, BettingType.CQ前一, BettingType.CQ后一 '复式
                Dim cnt As Int32 = 1
                For Each cc As Object In Me.flp.Controls
                    If TypeOf cc Is SelectNumber Then
                        Dim sn As SelectNumber = cc
                        ss(sn.Index) = sn.GetCheckNumberStr
                        cnt = cnt * ss(sn.Index).Length
                    End If

                Next


                info.Number = MakeFormatNumber(ss)
                ' Total comes from the count that NumberCheckedChange left in lbltip2.Tag, not
                ' from the local product.
                info.Total = Me.lbltip2.Tag
                info.Bei = Convert.ToInt32(Me.nudBei.Value)

            Case BettingType.CQ前二单式, BettingType.CQ后二单式,
                 BettingType.CQ前三单式, BettingType.CQ后三单式 '单式

                ' The box is validated and stored trimmed, dropping any trailing separator
                ' TextChange left; if the box is missing, the add is abandoned.
                Dim tb As TextBox = DirectCast(Me.flp.Controls.Item("txtnumber"), TextBox)
                If tb IsNot Nothing Then


                    If (CheckYanzheng(tb.Text.Trim) = False) Then '由你自定
                        Exit Sub
                    End If


                    info.Number = tb.Text.Trim
                    info.Total = Me.lbltip2.Tag
                    info.Bei = Convert.ToInt32(Me.nudBei.Value)
                Else : Exit Sub
                End If

        End Select


        Dim lvitem As New ListViewItem
        lvitem.Text = info.Name
        lvitem.SubItems.Add(info.Number)
        lvitem.SubItems.Add(info.Total & "注")
        lvitem.SubItems.Add(info.Bei & "倍")
        lvitem.SubItems.Add(info.Price & "金币")
        Me.lv.Items.Add(lvitem)
        lvitem.Tag = info

        For Each cc As Object In Me.flp.Controls
            If TypeOf cc Is SelectNumber Then
                Dim sn As SelectNumber = cc
                sn.ResetValue()

            ElseIf TypeOf cc Is TextBox Then
                DirectCast(cc, TextBox).Text = ""
            End If
        Next
        Me.lbltip2.Tag = 0
        Me.lbltip2.Text = ""
        Me.btnAdd.Enabled = False
        CaleTotal()
    End Sub
    ''' <summary>
    ''' 把每行的数字拼成一行注数用于大数据库存储
    ''' </summary>
    ''' <param name="v"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MakeFormatNumber(ByVal v() As String) As String
        ' Places "|" only between elements, so {"1", Nothing, "23", "4", "5"} gives "1||23|4|5"
        ' and an empty array gives "".
        Dim contd As New StringBuilder
        For i As Int32 = 0 To v.Length - 1
            contd.Append(v(i))

            If i < v.Length - 1 Then
                contd.Append("|")
            End If

        Next

        Return contd.ToString

    End Function

    ''' <summary>
    ''' 累加当前的投注总数与投注金额
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CaleTotal()
        ' Re-sums Price and Total over every row's NumberInfo rather than tracking changes, so it
        ' can be called after any add, removal or multiplier change. Any failure while reading a
        ' row leaves both labels as they were.
        Dim totalPoints As Int32 = 0
        Dim totalNum As Int32 = 0
        Try
            For Each lvitem As ListViewItem In Me.lv.Items
                Dim info As NumberInfo = DirectCast(lvitem.Tag, NumberInfo)
                totalPoints = totalPoints + info.Price
                totalNum = totalNum + info.Total
            Next

            Me.lbltotalNum.Text = "投注数:" & totalNum & "注"
            Me.lbltotalPoints.Text = "合计:" & totalPoints & "金币"


        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' 倍数改变,积累总数发生相应的改变.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub nudBei_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudBei.ValueChanged

        ' Only the first selected row is updated, and its multiplier and price columns are
        ' rewritten. With no selection, the new value affects only rows added later; totals are
        ' recomputed either way.
        If Me.lv.SelectedItems.Count > 0 Then
            Dim SelectItem As ListViewItem = Me.lv.SelectedItems(0)
            Dim info As NumberInfo = DirectCast(SelectItem.Tag, NumberInfo)
            info.Bei = Convert.ToInt32(Me.nudBei.Value)
            SelectItem.SubItems(3).Text = info.Bei & "倍"
            SelectItem.SubItems(4).Text = info.Price & "金币"


        End If
        CaleTotal()
    End Sub
    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If Me.lv.SelectedItems.Count > 0 Then
            ' Removes only the first selected row, even when several are selected.
            Me.lv.Items.RemoveAt(Me.lv.SelectedIndices(0))

        End If
        CaleTotal()
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Me.lv.Items.Clear()

        CaleTotal()
    End Sub
    Public Sub ClearContent()
        Me.lv.Items.Clear()

        CaleTotal()
    End Sub
    ''' <summary>
    ''' ToString joins the numeric play, content, count, multiplier and points with "#". CQ后二复式 with
    ''' "|||1|2", 1 bet, multiplier 2 and 4 points gives "5#|||1|2#1#2#4".
    ''' </summary>
    Public Structure CurrBettingInfo
        Public btp As BettingType
        Public Content As String
        Public bei As Int32
        Public num As Int32
        Public points As Int32
        Public Overrides Function ToString() As String
            Return CInt(btp).ToString & "#" & Me.Content & "#" & Me.num & "#" & Me.bei & "#" & Me.points
        End Function
    End Structure
    ''' <summary>
    ''' Raised by btnSelectNum_Click with one record per row whose points are above zero, and only
    ''' when at least one such row exists.
    ''' </summary>
    Public Event BettingClick(ByVal sender As Object, ByVal e() As CurrBettingInfo)
    ''' <summary>
    ''' 将数据提交给BLL层,点击投注按钮时.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnSelectNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectNum.Click
        Dim ls As New List(Of CurrBettingInfo)
        For Each lvitem As ListViewItem In Me.lv.Items
            Dim cbi As CurrBettingInfo = Nothing
            ' Values are read back from the displayed columns, not from Tag: Val takes the leading
            ' number of "3注" or "6金币". bei comes from the current nudBei for every row, not from
            ' each row's own multiplier.
            cbi.btp = CType([Enum].Parse(GetType(BettingType), "CQ" & lvitem.Text), BettingType)
            cbi.Content = lvitem.SubItems(1).Text
            cbi.num = Val(lvitem.SubItems(2).Text)
            cbi.points = Val(lvitem.SubItems(4).Text)
            cbi.bei = Convert.ToInt32(Me.nudBei.Value)
            If cbi.points > 0 Then
                ls.Add(cbi)
            End If
        Next
        If ls.Count > 0 Then
            RaiseEvent BettingClick(Me, ls.ToArray)
        End If
    End Sub

    Public Function GetContent() As CurrBettingInfo()
        ' Runs the multiplier handler first so the selected row picks up nudBei's current value
        ' and the totals refresh. Each record is then built from the row's NumberInfo, skipping
        ' rows priced at zero; an exception stops the loop and returns the records gathered so
        ' far.
        Me.nudBei_ValueChanged(Nothing, Nothing)
        Dim ls As New List(Of CurrBettingInfo)
        Try
            For Each lvitem As ListViewItem In Me.lv.Items
                Dim cbi As CurrBettingInfo = Nothing
                Dim info As NumberInfo = lvitem.Tag
                cbi.btp = CType([Enum].Parse(GetType(BettingType), "CQ" & info.Name), BettingType)
                cbi.Content = info.Number
                cbi.num = info.Total
                cbi.points = info.Price
                cbi.bei = info.Bei
                If cbi.points > 0 Then
                    ls.Add(cbi)
                End If
            Next

        Catch ex As Exception

        End Try

        Return ls.ToArray
    End Function

#End Region
#Region "工具函数"

    ''' <summary>
    ''' Selecting a row loads its multiplier into nudBei, which is what makes a later nudBei change
    ''' apply to that row. If the value differs, nudBei_ValueChanged writes it back and re-totals; a
    ''' value outside the control's range is swallowed.
    ''' </summary>
    Private Sub lv_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv.SelectedIndexChanged
        Try
            If Me.lv.SelectedItems.Count > 0 Then
                Dim SelectItem As ListViewItem = Me.lv.SelectedItems(0)
                Dim info As NumberInfo = DirectCast(SelectItem.Tag, NumberInfo)
                Me.nudBei.Value = info.Bei
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Names are "CQ" plus a tab caption and must match them exactly for Enum.Parse. The numeric
    ''' values are what CurrBettingInfo.ToString emits, so renumbering changes that output.
    ''' </summary>
    Enum BettingType
        CQ后三复式 = 1
        CQ后三单式 = 2
        CQ前三复式 = 3
        CQ前三单式 = 4
        CQ后二复式 = 5
        CQ后二单式 = 6
        CQ前二复式 = 7
        CQ前二单式 = 8
        CQ五星定位 = 9
        CQ前一 = 10
        CQ后一 = 11
    End Enum

End Class
