''' <summary>
''' Drives controls as the window system would: raises their protected On... methods, and answers
''' the modal boxes that a step opens.
''' </summary>
Public Module UI
    Public Sub Raise(ByVal ctl As Control, ByVal method As String, ByVal args As EventArgs)
        Dim m As MethodInfo = ctl.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, New Type() {args.GetType()}, Nothing)
        m.Invoke(ctl, New Object() {args})
    End Sub

    Public Function Mouse(ByVal x As Integer, ByVal y As Integer, Optional ByVal delta As Integer = 0, Optional ByVal button As MouseButtons = MouseButtons.Left) As MouseEventArgs
        Return New MouseEventArgs(button, 1, x, y, delta)
    End Function

    ''' <summary>
    ''' A press and release at (x, y), then the click the system raises after them.
    ''' </summary>
    Public Sub ClickAt(ByVal ctl As Control, ByVal x As Integer, ByVal y As Integer)
        Raise(ctl, "OnMouseDown", Mouse(x, y))
        Raise(ctl, "OnMouseUp", Mouse(x, y))
        Raise(ctl, "OnMouseClick", Mouse(x, y))
    End Sub

    ''' <summary>
    ''' Runs act; each form it opens is handed to answer (or closed). Returns each message box's text,
    ''' or another form's caption.
    ''' </summary>
    Public Function AnswerModals(ByVal act As Action, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If Not before.Contains(f) AndAlso f.Visible Then
                                       before.Add(f)
                                       Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                       seen.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                                       If answer Is Nothing Then f.Close() Else answer(f)
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>
    ''' A bitmap of one colour, to tell which image a control drew.
    ''' </summary>
    Public Function Solid(ByVal c As Color, Optional ByVal w As Integer = 20, Optional ByVal h As Integer = 20) As Bitmap
        Dim b As New Bitmap(w, h)
        Using g As Graphics = Graphics.FromImage(b)
            g.Clear(c)
        End Using
        Return b
    End Function

    Public Function Snapshot(ByVal ctl As Control) As Bitmap
        Dim b As New Bitmap(ctl.Width, ctl.Height)
        ctl.DrawToBitmap(b, New Rectangle(0, 0, ctl.Width, ctl.Height))
        Return b
    End Function

    ''' <summary>
    ''' Starts a program as a person would and tells whether it is still up after some seconds.
    ''' </summary>
    Public Function StaysUp(ByVal program As Assembly) As Boolean
        ' CodeBase, not Location: the runner may have shadow-copied the program away from its libraries.
        Dim p As Process = Process.Start(New ProcessStartInfo("mono", """" & New Uri(program.CodeBase).LocalPath & """") With {.UseShellExecute = False})
        Dim exited As Boolean = p.WaitForExit(8000)
        If Not exited Then p.Kill()
        Return Not exited
    End Function

    ''' <summary>
    ''' A right-click: the window system sends the control WM_CONTEXTMENU with the screen point.
    ''' </summary>
    Public Sub RightClick(ByVal ctl As Control)
        Dim p As Point = ctl.PointToScreen(New Point(5, 5))
        Dim m As Message = Message.Create(ctl.Handle, &H7B, ctl.Handle, New IntPtr((p.Y << 16) Or p.X))
        Dim args As Object() = {m}
        GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, args)
    End Sub

    ''' <summary>
    ''' The window state the form last asked for. Under Xvfb no window manager carries out a
    ''' minimise, so WindowState reads back Normal; Mono keeps the request in window_state.
    ''' </summary>
    Public Function AskedWindowState(ByVal f As Form) As FormWindowState
        Return GetType(Form).GetField("window_state", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
    End Function

    ''' <summary>
    ''' A program window's minimise and close image buttons.
    ''' </summary>
    Public Sub MinimiseThenClose(ByVal f As Form, ByVal minimise As Button, ByVal close As Button)
        minimise.PerformClick()
        Assert.Equal(FormWindowState.Minimized, AskedWindowState(f))
        close.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Module
