' A set calculator that pulls every run of consecutive digits out of two rich text boxes as a
' sorted set of strings. It combines the two sets by intersection, union, symmetric difference or
' either one-sided difference, and writes the result to a third box with a count. Each operation
' button calls Cale, which calls GetStrLst on both inputs and then UpdateRespone. The form also
' draws its own border and a banner in the non-client area, lets a top strip drag the window, and
' shows a web banner only when its page loads.
Imports System.Runtime.InteropServices
Imports System.Text

Public Class Form1

    Private head As Rectangle

    Public Sub New()
        InitializeComponent()
        ' Load is wired here rather than with Handles, so head and the banner navigation are set
        ' up once, when the form first loads.
        AddHandler Me.Load, AddressOf Form1_Load
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs)
        ' The title strip that drags the window: the form's width by the 28 pixels above WebBrowser1.
        head = New Rectangle(0, 0, Me.Width, 28)
        WebBrowser1.Navigate(System.Configuration.ConfigurationManager.AppSettings("BannerUrl"))
    End Sub

    ''' <summary>
    ''' A character that IsNumeric accepts extends the current run, and any other character ends it.
    ''' For "12 345,12" the keys are "12" and "345", with the second "12" dropped. Keys are compared
    ''' as strings, so "012" and "12" are different entries. The list is used as a set, with every
    ''' value left as Nothing.
    ''' </summary>
    Public Function GetStrLst(txt As RichTextBox) As SortedList(Of String, Object)
        Dim str As String = ""
        Dim lst As SortedList(Of String, Object) = New SortedList(Of String, Object)
        For Each strChar As String In txt.Text
            If IsNumeric(strChar) Then
                str += strChar
            Else
                If Not str = "" Then
                    If Not lst.ContainsKey(str) Then
                        lst.Add(str, Nothing)
                    End If
                    str = ""
                End If
            End If
        Next
        ' Flushes a run that reaches the end of the text, which has no following non-numeric
        ' character to close it.
        If Not str = "" Then
            If Not lst.ContainsKey(str) Then
                lst.Add(str, Nothing)
            End If
            str = ""
        End If
        Return lst
    End Function
    Private Sub tsmiCut_Click(sender As System.Object, e As System.EventArgs) Handles tsmiCut.Click
        ' SourceControl is the control the context menu was opened on, and it is cast to
        ' RichTextBox.
        Dim cmsCtr As RichTextBox = Me.cms2.SourceControl
        If Not cmsCtr.SelectedText = "" Then
            cmsCtr.Cut()
        End If
    End Sub
    Private Sub tsmIcopy_Click(sender As System.Object, e As System.EventArgs) Handles tsmIcopy.Click
        Dim cmsCtr As RichTextBox = Me.cms2.SourceControl
        If Not cmsCtr.SelectedText = "" Then
            cmsCtr.Copy()
        End If
    End Sub
    Private Sub tsmIpaste_Click(sender As System.Object, e As System.EventArgs) Handles tsmIpaste.Click
        Dim cmsCtr As RichTextBox = Me.cms2.SourceControl
        ' Paste is attempted only when the clipboard holds text.
        If My.Computer.Clipboard.ContainsText Then
            cmsCtr.Paste()
        End If
    End Sub
    Private Sub tsmIselectAll_Click(sender As System.Object, e As System.EventArgs) Handles tsmIselectAll.Click
        Dim cmsCtr As RichTextBox = Me.cms2.SourceControl
        cmsCtr.SelectAll()
    End Sub

    ''' <summary>
    ''' Given A "1 2 3" and B "2 3 4", type 0 gives "2 3", 1 gives "1 2 3 4", 2 gives "1 4", 3 gives
    ''' "1" and 4 gives "4". Any other type leaves lstC empty, and that empty result is still
    ''' displayed.
    ''' </summary>
    Public Sub Cale(type As Integer)
        Dim lstA As SortedList(Of String, Object) = Me.GetStrLst(Me.txtA)
        Dim lstB As SortedList(Of String, Object) = Me.GetStrLst(Me.txtB)
        Dim lstC As SortedList(Of String, Object) = New SortedList(Of String, Object)
        Select Case type
            Case 0
                ' Intersection: only keys present in both lists are kept, and the lstC check stops
                ' any duplicate Add.
                For Each key As String In lstA.Keys
                    If lstB.ContainsKey(key) Then
                        If Not lstC.ContainsKey(key) Then
                            lstC.Add(key, Nothing)
                        End If
                    End If
                Next
                For Each key As String In lstB.Keys
                    If lstA.ContainsKey(key) Then
                        If Not lstC.ContainsKey(key) Then
                            lstC.Add(key, Nothing)
                        End If
                    End If
                Next
            Case 1
                For Each key As String In lstA.Keys
                    If Not lstC.ContainsKey(key) Then
                        lstC.Add(key, Nothing)
                    End If
                Next
                For Each key As String In lstB.Keys
                    If Not lstC.ContainsKey(key) Then
                        lstC.Add(key, Nothing)
                    End If
                Next
            Case 2
                ' Symmetric difference: keys from A missing in B, then keys from B missing in A.
                For Each key As String In lstA.Keys
                    If Not lstB.ContainsKey(key) Then
                        If Not lstC.ContainsKey(key) Then
                            lstC.Add(key, Nothing)
                        End If
                    End If
                Next
                For Each key As String In lstB.Keys
                    If Not lstA.ContainsKey(key) Then
                        If Not lstC.ContainsKey(key) Then
                            lstC.Add(key, Nothing)
                        End If
                    End If
                Next
            Case 3
                For Each key As String In lstA.Keys
                    If Not lstB.ContainsKey(key) Then
                        If Not lstC.ContainsKey(key) Then
                            lstC.Add(key, Nothing)
                        End If
                    End If
                Next
            Case 4
                For Each key As String In lstB.Keys
                    If Not lstA.ContainsKey(key) Then
                        If Not lstC.ContainsKey(key) Then
                            lstC.Add(key, Nothing)
                        End If
                    End If
                Next
        End Select
        Me.UpdateRespone(lstC)
    End Sub

    Private Sub btnJiaoJi_Click(sender As System.Object, e As System.EventArgs) Handles btnJiaoJi.Click
        Me.Cale(0)
    End Sub
    Public Sub UpdateRespone(lst As SortedList(Of String, Object))
        Dim sb As StringBuilder = New StringBuilder
        ' Keys come out in the SortedList's string order, not in numeric order, so "100" is listed
        ' before "23". Every key, including the last, is followed by a space.
        For Each key As String In lst.Keys
            sb.Append(key + " ")
        Next
        txtC.Text = sb.ToString
        ' The status label reports lst.Count, the number of distinct entries in the result.
        Me.lblState.Text = String.Format("得到结果{0}注!!!", lst.Count)
    End Sub
    Private Sub btnHeBin_Click(sender As System.Object, e As System.EventArgs) Handles btnHeBin.Click
        Me.Cale(1)
    End Sub
    Private Sub btnHuChi_Click(sender As System.Object, e As System.EventArgs) Handles btnHuChi.Click
        Me.Cale(2)
    End Sub
    Private Sub btnAPaichuB_Click(sender As System.Object, e As System.EventArgs) Handles btnAPaichuB.Click
        Me.Cale(3)
    End Sub
    Private Sub btnBPaiChuA_Click(sender As System.Object, e As System.EventArgs) Handles btnBPaiChuA.Click
        Me.Cale(4)
    End Sub
    Private Sub btnCopy_Click(sender As System.Object, e As System.EventArgs) Handles btnCopy.Click
        Me.txtC.SelectAll()
        Me.txtC.Copy()
        ' Moves the selection start to the end of the text once the whole box has been copied.
        Me.txtC.SelectionStart = Me.txtC.TextLength
    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Dim sfd As SaveFileDialog = New SaveFileDialog
        sfd.Filter = "文本文件|*.txt"
        If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' Passing False overwrites any existing file. Encoding.Default writes the text in
                ' the system's default code page.
                My.Computer.FileSystem.WriteAllText(sfd.FileName, txtC.Text, False, System.Text.Encoding.Default)
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' The rectangle is one pixel smaller than the form because DrawRectangle's pen covers the
        ' right and bottom edges, which would otherwise fall outside the client area.
        e.Graphics.DrawRectangle(Pens.Black, New Rectangle(0, 0, Width - 1, Height - 1))
    End Sub
    ''' <summary>
    ''' The base handler runs first, so the banner is drawn over the system's own non-client
    ''' painting.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)
        Dim canDraw As Boolean = False
        Select Case m.Msg
            ' &H85 and &H86 are WM_NCPAINT and WM_NCACTIVATE, the messages after which the
            ' non-client area may have been repainted.
            Case &H85, &H86
                canDraw = True

        End Select
        If canDraw Then
            ' GetWindowDC covers the whole window, including the non-client area, and must be
            ' released with ReleaseDC once drawing is done.
            Dim dc As IntPtr = GetWindowDC(m.HWnd)
            Dim bmpIns As Image = My.Resources.时时彩横标
            Dim gIns As Graphics = Graphics.FromHdc(dc)

            gIns.DrawRectangle(Pens.Transparent, New Rectangle(0, 0, Width, 20))

            ' The banner image is drawn at its own pixel size, starting at the window's top-left
            ' corner.
            gIns.DrawImage(bmpIns, New Rectangle(Point.Empty, bmpIns.Size), _
                           New Rectangle(Point.Empty, bmpIns.Size), _
                           GraphicsUnit.Pixel)
            gIns.Dispose()
            bmpIns.Dispose()
            ReleaseDC(m.HWnd, dc)
            Return
        End If
        If m.Msg = &HA1 Then
            Return
        End If


    End Sub
    ''' <summary>
    ''' Each device context obtained with GetWindowDC is owned by the caller until it is passed back
    ''' here.
    ''' </summary>
    <DllImport("User32.dll", CharSet:=CharSet.Auto)> _
    Public Shared Function GetWindowDC(handle As IntPtr) As IntPtr
    End Function
    <DllImport("User32.dll", CharSet:=CharSet.Auto)> _
    Public Shared Function ReleaseDC(handle As IntPtr, hDC As IntPtr) As IntPtr
    End Function
    <DllImport("user32")> _
    Public Shared Function ReleaseCapture() As Integer
    End Function
    <DllImport("user32")> _
    Public Shared Function SendMessage(ByVal hwnd As IntPtr, ByVal msg As Integer, ByVal wp As Integer, ByVal lp As Integer) As Integer
    End Function
    Protected Overrides Sub OnMouseMove(e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseMove(e)
        If (e.Button = Windows.Forms.MouseButtons.Left AndAlso _
           head.Contains(e.Location)) Then
            ' Dragging is skipped while maximized, so a maximized window cannot be moved from the
            ' strip.
            If Me.WindowState <> FormWindowState.Maximized Then
                ' Mouse capture is released before the system command message is sent, so the
                ' mouse is no longer held by the form.
                ReleaseCapture()
                SendMessage(Me.Handle, &H112, &HF009, 0)
            End If
        End If
    End Sub
    Private Sub WebBrowser1_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' The page text is checked for the two browser error-page phrases. The browser is made
        ' visible only when neither phrase appears.
        If WebBrowser1.DocumentText.IndexOf("无法打开") > -1 Then
            Return
        End If
        If WebBrowser1.DocumentText.IndexOf("已取消到该网页的导航") > -1 Then
            Return
        End If
        WebBrowser1.Visible = True
    End Sub
    Private Sub ibtClose_Click(sender As System.Object, e As System.EventArgs) Handles ibtClose.Click
        Me.Close()
    End Sub

    Private Sub ibgMin_Click(sender As System.Object, e As System.EventArgs) Handles ibgMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub PictureBox1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If (e.Button = Windows.Forms.MouseButtons.Left AndAlso _
        head.Contains(e.Location)) Then
            If Me.WindowState <> FormWindowState.Maximized Then
                ReleaseCapture()
                SendMessage(Me.Handle, &H112, &HF009, 0)
            End If
        End If
    End Sub
End Class
