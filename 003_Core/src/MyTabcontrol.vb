Imports System.ComponentModel

''' <summary>
''' A tab strip: Img_Backgound stretched behind, then each visible tab HeaderWidth wide from the
''' left, with the image for its state and its Text centred. A click on a tab selects it.
''' </summary>
Public Class MyTabcontrol
    Inherits UserControl

    ''' <summary>
    ''' A tab's caption and its visibility flag; a hidden tab takes no width, so later tabs shift
    ''' left, and it is skipped when drawing and when hit-testing.
    ''' </summary>
    Public Class TabHeader
        Public Property Text As String
        Public Property Visable As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub
    End Class

    ''' <summary>
    ''' Raised only from the SelectTabIndex setter, which a mouse release over a tab also goes
    ''' through, so clicks and code both notify handlers.
    ''' </summary>
    Public Event SelectedIndexChanged(ByVal index As Integer)
    Private _selectTabIndex As Integer
    ''' <summary>
    ''' -1 means no visible tab is under the pointer; OnMouseMove sets it from TabAt and
    ''' OnMouseLeave resets it.
    ''' </summary>
    Private _hoverIndex As Integer = -1
    ''' <summary>
    ''' Set on any press inside the control, but only the hovered tab shows the pressed image.
    ''' </summary>
    Private _isMouseDown As Boolean

    ''' <summary>
    ''' Content serialization lets the designer save the list's items even though the property
    ''' itself is read-only.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Tabs As New List(Of TabHeader)
    Public Property HeaderWidth As Integer = 100
    Public Property CheckedColor As Color
    Public Property Img_Backgound As Bitmap
    Public Property Img_Normal As Bitmap
    Public Property Img_MouseMove As Bitmap
    Public Property Img_MouseDown As Bitmap
    Public Property Img_Checked As Bitmap
    Public Property Img_Noable As Bitmap

    ''' <summary>
    ''' Setting it always raises SelectedIndexChanged, even with the same value: the handlers
    ''' rebuild what hangs on the selected tab.
    ''' </summary>
    Public Property SelectTabIndex As Integer
        Get
            Return _selectTabIndex
        End Get
        Set(ByVal value As Integer)
            _selectTabIndex = value
            Invalidate()
            RaiseEvent SelectedIndexChanged(value)
        End Set
    End Property

    ''' <summary>
    ''' x counts only the visible tabs before index. With HeaderWidth 100, tab 0 hidden and tabs 1
    ''' and 2 visible, tab 2 starts at x 100. The tab's own visibility is not checked, so callers
    ''' skip hidden tabs themselves.
    ''' </summary>
    Private Function HeaderRect(ByVal index As Integer) As Rectangle
        Dim x As Integer = 0
        For i As Integer = 0 To index - 1
            If Tabs(i).Visable Then x += HeaderWidth
        Next
        Return New Rectangle(x, 0, HeaderWidth, Height)
    End Function

    ''' <summary>
    ''' Returns the first visible tab whose header holds p, or -1 for a point past the last tab.
    ''' </summary>
    Private Function TabAt(ByVal p As Point) As Integer
        For i As Integer = 0 To Tabs.Count - 1
            If Tabs(i).Visable AndAlso HeaderRect(i).Contains(p) Then Return i
        Next
        Return -1
    End Function

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        If Img_Backgound IsNot Nothing Then e.Graphics.DrawImage(Img_Backgound, ClientRectangle)
        For i As Integer = 0 To Tabs.Count - 1
            If Not Tabs(i).Visable Then Continue For
            Dim r As Rectangle = HeaderRect(i)
            ' Image precedence is disabled, then selected, then pressed, then hover, then normal;
            ' a missing image is skipped, but the caption is still drawn.
            Dim img As Bitmap = Img_Normal
            If Not Enabled Then
                img = Img_Noable
            ElseIf i = _selectTabIndex Then
                img = Img_Checked
            ElseIf i = _hoverIndex AndAlso _isMouseDown Then
                img = Img_MouseDown
            ElseIf i = _hoverIndex Then
                img = Img_MouseMove
            End If
            If img IsNot Nothing Then e.Graphics.DrawImage(img, r)
            ' Only the selected tab's caption uses CheckedColor; all others use ForeColor.
            TextRenderer.DrawText(e.Graphics, Tabs(i).Text, Font, r, If(i = _selectTabIndex, CheckedColor, ForeColor), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        Next
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseMove(e)
        _hoverIndex = TabAt(e.Location)
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        MyBase.OnMouseLeave(e)
        _hoverIndex = -1
        _isMouseDown = False
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)
        _isMouseDown = True
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        _isMouseDown = False
        ' Selection follows the tab under the release point, not the press point. A release
        ' outside every tab keeps the selection and raises nothing; releasing on the current tab
        ' still raises SelectedIndexChanged.
        Dim index As Integer = TabAt(e.Location)
        If index > -1 Then SelectTabIndex = index
    End Sub
End Class
