Imports myFace

Public Class MyQQfaceTests
    Implements IDisposable
    Private ReadOnly host As New Form
    Private ReadOnly face As New MyQQface
    Private ReadOnly clicked As New List(Of String)

    Public Sub New()
        AddHandler face.MyClickFace, Sub(e) clicked.Add(e.FaceStr)
        host.Controls.Add(face)
        host.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Dispose()
    End Sub

    <Fact>
    Public Sub ClickRaisesTheCellsCaptionAndNothingPastTheLastFace()
        ' The first point is the face at index 25, captioned 表情26. The second lies past the last
        ' face and must raise nothing.
        ClickAt(face, 30, 50)
        ClickAt(face, 250, 150)
        Assert.Equal(New String() {"表情26"}, clicked.ToArray())
    End Sub

    <Fact>
    Public Sub HoverShowsCaptionAndPreviewAndLosingFocusRaisesMyHide()
        Dim hidden As Integer = 0
        AddHandler face.MyHide, Sub() hidden += 1
        ' Hovering over the same cell as the click shows its image in the preview box. The tooltip
        ' text is read from a private field through reflection.
        Raise(face, "OnMouseMove", Mouse(30, 50, 0, MouseButtons.None))
        Assert.True(face.PictureBox1.Visible)
        Assert.Same(face.imglst(25), face.PictureBox1.Image)
        Dim tip As Control = GetType(ToolTip).GetField("tooltip_window", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(face.ToolTip1)
        Assert.Equal("表情26", tip.Text)
        Raise(face, "OnLostFocus", EventArgs.Empty)
        Assert.Equal(1, hidden)
    End Sub

    <Fact>
    Public Sub AnySizeIsResetTo289By169()
        ' Any size set is put back to 289×169.
        face.Size = New Size(100, 300)
        Assert.Equal(New Size(289, 169), face.Size)
    End Sub
End Class
