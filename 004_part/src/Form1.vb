' Generates every 4- or 5-digit number and keeps those that pass the filters set on the form's
' panels, then shows the survivors in a text box with a count. Button1_Click first checks that no
' panel has two check boxes with the same text. It then reads each panel through GetPLstate into
' an SSinfo and runs every number through the filter chosen by that panel's lowercase name. Each
' panel works in keep or drop mode, set by its 留 radio button. The star radio buttons toggle which
' panels are visible, while Button1_Click separately decides which filters apply; the remaining
' handlers tick or clear panel boxes and handle clipboard, context-menu and window actions.
Option Explicit On
Imports System
Imports System.Windows.Forms
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button1_Click picks a filter by matching these panel names in lowercase, so renaming a panel
    ''' changes or removes the filter it drives.
    ''' </summary>
    Friend WithEvents pldx4 As 神圣四星五星缩水工具.panelex
    Friend WithEvents plds4 As 神圣四星五星缩水工具.panelex
    Friend WithEvents pldx5 As 神圣四星五星缩水工具.panelex
    Friend WithEvents plds5 As 神圣四星五星缩水工具.panelex
    Friend WithEvents plhezhi5 As 神圣四星五星缩水工具.panelex
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents lblnum As System.Windows.Forms.Label
    Friend WithEvents cbxstar4 As System.Windows.Forms.RadioButton
    Friend WithEvents cbxstar5 As System.Windows.Forms.RadioButton

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' One snapshot per panel. name selects the case in Button1_Click's Select Case, isliu switches
    ''' between keep and drop mode, and value holds the ticked check box texts separated by spaces.
    ''' </summary>
    Public Structure SSinfo
        Public name As String
        Public isliu As Boolean
        Public value As String
    End Structure


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Collects each panel's check box texts in a Hashtable keyed by text. The first repeated
        ' text shows the panel and check box names and ends the click before anything is
        ' generated.
        For Each ctl As Control In FlowLayoutPanel1.Controls
            If TypeOf ctl Is panelex Then
                Dim hs As Hashtable = New Hashtable
                For Each child As Control In ctl.Controls
                    If TypeOf child Is CheckBox Then
                        If hs.ContainsKey(child.Text) = False Then
                            hs.Add(child.Text, child.Name)
                        Else
                            MsgBox(ctl.Name & "   " & child.Name)
                            Exit Sub
                        End If
                    End If
                Next

            End If
        Next

        ' Runs the same uniqueness check over the panels of the second flow panel.
        For Each ctl As Control In FlowLayoutPanel2.Controls
            If TypeOf ctl Is panelex Then
                Dim hs As Hashtable = New Hashtable
                For Each child As Control In ctl.Controls
                    If TypeOf child Is CheckBox Then
                        If hs.ContainsKey(child.Text) = False Then
                            hs.Add(child.Text, child.Name)
                        Else
                            MsgBox(ctl.Name & "   " & child.Name)
                            Exit Sub
                        End If
                    End If
                Next

            End If
        Next
        '-------------------------------------------
        Dim ischecked5 As Boolean = cbxstar5.Checked
        Dim number As String = ""
        Dim i As Integer

        ' i is the inclusive upper bound: 9999 gives the 10000 candidates 0000 to 9999, and 99999
        ' gives 100000 candidates in five-digit mode.
        If ischecked5 = True Then
            i = 99999
        Else
            i = 9999
        End If
        '---------------------------------------------

        Dim infoList As List(Of SSinfo) = New List(Of SSinfo)()
        ' The For Each casts every child of both flow panels to panelex, so they must hold only
        ' panelex controls. Hidden panels are read too, which is why the 4- and 5-digit cases
        ' below test ischecked5 themselves.
        For Each f As panelex In FlowLayoutPanel1.Controls
            Dim info As SSinfo
            GetPLstate(f, info.isliu, info.value)
            info.name = f.Name
            infoList.Add(info)
        Next

        For Each f As panelex In FlowLayoutPanel2.Controls
            Dim info As SSinfo
            GetPLstate(f, info.isliu, info.value)
            info.name = f.Name
            infoList.Add(info)
        Next

        '---------------------------------------------------------------
        Dim sb As Text.StringBuilder = New System.Text.StringBuilder()
        Dim k, j As Integer
        Dim num As Integer = 0
        Dim span As String = ""
        Dim oddEven As String = ""
        Dim sum As String = ""
        Dim bigSmall As String = ""
        Dim sumTail As String = ""
        Dim k1 As Integer = 0
        For k1 = 0 To i
            If ischecked5 Then
                ' PadLeft keeps leading zeros, so 42 becomes "0042" or "00042" and each position
                ' filter can index a fixed digit.
                number = k1.ToString.PadLeft(5, "0")
            Else
                number = k1.ToString.PadLeft(4, "0")
            End If

            Try
                span = ""
                Dim max1 As Integer = 0
                ' Span is the largest absolute difference over all digit pairs, e.g. "0379" gives
                ' 9 - 0 = 9. With at least four digits there is always a pair, so span is
                ' always set.
                For j = 0 To number.Length - 2
                    For k = number.Length - 1 To j + 1 Step -1
                        Dim diff As Integer = Math.Abs(Val(number.Chars(j)) - Val(number.Chars(k)))
                        If diff > max1 Then
                            max1 = diff
                        End If
                        span = max1.ToString
                    Next
                Next

                oddEven = ""
                bigSmall = ""
                Dim digitSum As Integer = 0
                ' Builds the patterns digit by digit: 0 to 4 is 小 and 5 to 9 is 大; even is 双 and
                ' odd is 单. For example, "0379" gives 小小大大, 双单单单 and a sum of 19.
                For j = 0 To number.Length - 1
                    Dim digit As Integer = Val(number.Chars(j))
                    digitSum += digit
                    If digit < 5 Then
                        bigSmall += "小"
                    Else
                        bigSmall += "大"
                    End If
                    If digit Mod 2 = 0 Then
                        oddEven += "双"
                    Else
                        oddEven += "单"
                    End If
                Next
                sum = digitSum.ToString
                ' Sum tail is the last character of the sum, e.g. 19 gives "9"; sum keeps the
                ' full sum for the 和值 panels.
                sumTail = Microsoft.VisualBasic.Right(sum, 1)
            Catch ex As Exception

            End Try
            ' A number must pass the filter of every panel, and a failing filter jumps to
            ' NextNumber, which skips the append. In keep mode (isliu True) the number survives
            ' only if it matches at least one ticked value; otherwise it is dropped if it matches
            ' any ticked value.
            For Each ssin As SSinfo In infoList
                Dim isok As Boolean = True
                '球号态
                If ssin.value = Nothing Then
                Else
                    ' A panel with nothing ticked is skipped by the test above, because VB string
                    ' comparison treats Nothing and an empty string as equal. Otherwise the value
                    ' splits back into the individual ticked texts.
                    Dim strvalue() As String = Split(ssin.value, " ")
                    Select Case ssin.name.ToLower

                        ' pldan matches when a ticked text occurs anywhere in the number. For
                        ' example, ticking 3 in keep mode keeps 0379 but drops 0124.
                        Case "pldan"
                            If ssin.isliu = True Then
                                For Each onstr In strvalue
                                    If number.IndexOf(onstr) > -1 Then isok = False : Exit For
                                Next
                                If isok Then GoTo NextNumber
                            Else
                                For Each onstr In strvalue
                                    If number.IndexOf(onstr) > -1 Then GoTo NextNumber
                                Next
                            End If
                        ' pl1 to pl5 each compare one fixed position, the first digit through the
                        ' fifth. pl5 runs only in five-digit mode, because a four-digit number has
                        ' no index 4.
                        Case "pl1"
                            If ssin.isliu = True Then
                                For Each onstr In strvalue
                                    If number.Substring(0, 1) = onstr Then isok = False : Exit For
                                Next
                                If isok Then GoTo NextNumber
                            Else
                                For Each onstr In strvalue
                                    If number.Substring(0, 1) = onstr Then GoTo NextNumber
                                Next
                            End If
                        Case "pl2"
                            If ssin.isliu = True Then
                                For Each onstr In strvalue
                                    If number.Substring(1, 1) = onstr Then isok = False : Exit For
                                Next
                                If isok Then GoTo NextNumber
                            Else
                                For Each onstr In strvalue
                                    If number.Substring(1, 1) = onstr Then GoTo NextNumber
                                Next
                            End If
                        Case "pl3"
                            If ssin.isliu = True Then
                                For Each onstr In strvalue
                                    If number.Substring(2, 1) = onstr Then isok = False : Exit For
                                Next
                                If isok Then GoTo NextNumber
                            Else
                                For Each onstr In strvalue
                                    If number.Substring(2, 1) = onstr Then GoTo NextNumber
                                Next
                            End If
                        Case "pl4"
                            If ssin.isliu = True Then
                                For Each onstr In strvalue
                                    If number.Substring(3, 1) = onstr Then isok = False : Exit For
                                Next
                                If isok Then GoTo NextNumber
                            Else
                                For Each onstr In strvalue
                                    If number.Substring(3, 1) = onstr Then GoTo NextNumber
                                Next
                            End If
                        Case "pl5"
                            If ischecked5 Then
                                If ssin.isliu = True Then
                                    For Each onstr In strvalue
                                        If number.Substring(4, 1) = onstr Then isok = False : Exit For
                                    Next
                                    If isok Then GoTo NextNumber
                                Else
                                    For Each onstr In strvalue
                                        If number.Substring(4, 1) = onstr Then GoTo NextNumber
                                    Next
                                End If
                            End If
                        ' span is always a single digit from 0 to 9, so IndexOf against a
                        ' one-digit ticked text acts as equality.
                        Case "plkd"
                            If ssin.isliu = True Then
                                For Each onstr In strvalue
                                    If span.IndexOf(onstr) > -1 Then isok = False : Exit For
                                Next
                                If isok Then GoTo NextNumber
                            Else
                                For Each onstr In strvalue
                                    If span.IndexOf(onstr) > -1 Then GoTo NextNumber
                                Next
                            End If
                        ' plhe compares only the last digit of the sum, so ticking 9 matches sums
                        ' of 9, 19, 29 and so on.
                        Case "plhe"
                            If ssin.isliu = True Then
                                For Each onstr In strvalue
                                    If sumTail = onstr Then isok = False : Exit For
                                Next
                                If isok Then GoTo NextNumber
                            Else
                                For Each onstr In strvalue
                                    If sumTail = onstr Then GoTo NextNumber
                                Next
                            End If
                        ' The 和值 panels compare the full sum as text, such as "19", and each
                        ' applies only in its own digit mode.
                        Case "plhezhi4"
                            If ischecked5 = False Then
                                If ssin.isliu = True Then
                                    For Each onstr In strvalue
                                        If sum = onstr Then isok = False : Exit For
                                    Next
                                    If isok Then GoTo NextNumber
                                Else
                                    For Each onstr In strvalue
                                        If sum = onstr Then GoTo NextNumber
                                    Next
                                End If
                            End If
                        Case "plhezhi5"
                            If ischecked5 Then
                                If ssin.isliu = True Then
                                    For Each onstr In strvalue
                                        If sum = onstr Then isok = False : Exit For
                                    Next
                                    If isok Then GoTo NextNumber
                                Else
                                    For Each onstr In strvalue
                                        If sum = onstr Then GoTo NextNumber
                                    Next
                                End If
                            End If
                        ' Pattern panels need the whole pattern string to equal a check box text
                        ' such as 小小大大. Their texts therefore match only when they have as many
                        ' characters as the mode has digits.
                        Case "pldx4"
                            If ischecked5 = False Then
                                If ssin.isliu = True Then
                                    For Each onstr In strvalue
                                        If bigSmall = onstr Then isok = False : Exit For
                                    Next
                                    If isok Then GoTo NextNumber
                                Else
                                    For Each onstr In strvalue
                                        If bigSmall = onstr Then GoTo NextNumber
                                    Next
                                End If
                            End If
                        Case "pldx5"
                            If ischecked5 Then
                                If ssin.isliu = True Then
                                    For Each onstr In strvalue
                                        If bigSmall = onstr Then isok = False : Exit For
                                    Next
                                    If isok Then GoTo NextNumber
                                Else
                                    For Each onstr In strvalue
                                        If bigSmall = onstr Then GoTo NextNumber
                                    Next
                                End If
                            End If
                        Case "plds4"
                            If ischecked5 = False Then
                                If ssin.isliu = True Then
                                    For Each onstr In strvalue
                                        If oddEven = onstr Then isok = False : Exit For
                                    Next
                                    If isok Then GoTo NextNumber
                                Else
                                    For Each onstr In strvalue
                                        If oddEven = onstr Then GoTo NextNumber
                                    Next
                                End If
                            End If
                        Case "plds5"
                            If ischecked5 Then
                                If ssin.isliu = True Then
                                    For Each onstr In strvalue
                                        If oddEven = onstr Then isok = False : Exit For
                                    Next
                                    If isok Then GoTo NextNumber
                                Else
                                    For Each onstr In strvalue
                                        If oddEven = onstr Then GoTo NextNumber
                                    Next
                                End If

                            End If

                    End Select
                End If
            Next
            ' Reached only when every panel passed. Survivors are joined with spaces and counted
            ' in num.
            sb.Append(number)
            sb.Append(" ")
            num += 1
' The label sits just before Next, so each GoTo moves straight on to the next candidate.
NextNumber:
        Next
        ' Shows the kept count as 共 N 注 and replaces the whole text box contents with this run's
        ' results.
        lblnum.Text = "共 " & num & " 注"
        RichTextBox1.Text = sb.ToString()

        '---------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Reads one panel. IsLiu follows the radio button whose text is 留 and is left unchanged if the
    ''' panel has no such button. CheckedValue gets the ticked check box texts in control order,
    ''' joined by single spaces, for example "1 3 7". Button1_Click splits that on spaces, so a text
    ''' containing a space would turn into several values. The function always returns True.
    ''' </summary>
    Public Function GetPLstate(ByVal pl As panelex, ByRef IsLiu As Boolean, ByRef CheckedValue As String) As Boolean
        Dim str As String = ""
        For Each ctl As Control In pl.Controls
            If TypeOf ctl Is RadioButton Then
                If ctl.Text = "留" Then
                    If DirectCast(ctl, RadioButton).Checked = True Then
                        IsLiu = True
                    Else
                        IsLiu = False
                    End If

                End If
            ElseIf TypeOf ctl Is CheckBox Then
                If DirectCast(ctl, CheckBox).Checked = True Then
                    str += ctl.Text & " "
                End If
            End If
        Next
        CheckedValue = str.Trim
        Return True
    End Function

    ''' <summary>
    ''' Both star radios share this handler, and it only sets visibility. For example, choosing 5
    ''' shows pl5, plhezhi5, plds5 and pldx5 and hides the four-digit panels. Filtering reads
    ''' cbxstar5 on its own, so visibility does not decide which filters run.
    ''' </summary>
    Private Sub cbxstar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxstar4.CheckedChanged, cbxstar5.CheckedChanged
        pl5.Visible = cbxstar5.Checked

        plhezhi4.Visible = cbxstar4.Checked
        plhezhi5.Visible = cbxstar5.Checked
        plds4.Visible = cbxstar4.Checked
        pldx4.Visible = cbxstar4.Checked
        plds5.Visible = cbxstar5.Checked
        pldx5.Visible = cbxstar5.Checked

    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Try
            ' SetText throws on an empty string, which copies nothing, or on a busy clipboard,
            ' which is reported.
            My.Computer.Clipboard.SetText(RichTextBox1.Text)
        Catch ex As System.Runtime.InteropServices.ExternalException
            MsgBox(ex.Message)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only empties the result text box; the count label keeps its last value.
        Me.RichTextBox1.Clear()
    End Sub

    ''' <summary>
    ''' 全 ticks every check box of the button's own panel.
    ''' </summary>
    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDanAll.Click, btn1all.Click, btn2all.Click, Button7.Click, Button9.Click, Button11.Click, Button13.Click, Button15.Click, Button17.Click, Button19.Click, Button21.Click, Button23.Click, Button25.Click, Button27.Click
        SetPanelChecks(sender, True)
    End Sub

    ''' <summary>
    ''' 清 unticks every check box of the button's own panel.
    ''' </summary>
    Private Sub btnQing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDanQin.Click, btn1qing.Click, Button6.Click, Button8.Click, Button10.Click, Button12.Click, Button14.Click, Button16.Click, Button18.Click, Button20.Click, Button22.Click, Button24.Click, Button26.Click, Button28.Click
        SetPanelChecks(sender, False)
    End Sub

    Private Sub SetPanelChecks(ByVal sender As Object, ByVal value As Boolean)
        ' Uses the sender's Parent, so each 全 or 清 button must sit directly inside the panel it
        ' controls. Setting Checked raises each box's CheckedChanged event.
        For Each ctl As Control In DirectCast(sender, Control).Parent.Controls
            If TypeOf ctl Is CheckBox Then DirectCast(ctl, CheckBox).Checked = value
        Next
    End Sub

    Private Sub tsmiCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiCut.Click
        ' SourceControl is the control the menu was opened on. Assigning it to a RichTextBox
        ' requires cms2 to be attached only to rich text boxes.
        Dim cmsCtr As RichTextBox = Me.cms2.SourceControl
        ' Cut and copy act only when some text is selected, so an empty selection leaves the
        ' clipboard as it was.
        If Not cmsCtr.SelectedText = "" Then
            cmsCtr.Cut()
        End If
    End Sub
    Private Sub tsmIcopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmIcopy.Click
        Dim cmsCtr As RichTextBox = Me.cms2.SourceControl
        If Not cmsCtr.SelectedText = "" Then
            cmsCtr.Copy()
        End If
    End Sub
    Private Sub tsmIpaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmIpaste.Click
        Dim cmsCtr As RichTextBox = Me.cms2.SourceControl
        ' Pastes only when the clipboard holds text, so other clipboard formats are ignored.
        If My.Computer.Clipboard.ContainsText Then
            cmsCtr.Paste()
        End If
    End Sub
    Private Sub tsmIselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmIselectAll.Click
        Dim cmsCtr As RichTextBox = Me.cms2.SourceControl
        cmsCtr.SelectAll()
    End Sub

    ''' <summary>
    ''' The close and minimise buttons act directly on this form.
    ''' </summary>
    Private Sub ibtClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ibtClose.Click
        Me.Close()
    End Sub

    Private Sub ibgMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ibgMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

End Class
