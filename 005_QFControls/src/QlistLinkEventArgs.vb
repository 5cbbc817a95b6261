''' <summary>
''' Event data that hands a QList.ListItem, a sub-index and a Point to handlers, all filled by the
''' constructor.
''' </summary>
Public Class QlistLinkEventArgs
    Inherits EventArgs
    Public Item As QList.ListItem
    Public Location As Point
    Public SubIndex As Integer
    Public Sub New(ByVal i As QList.ListItem, ByVal subi As Integer, ByVal p As Point)
        Me.Item = i
        Me.SubIndex = subi
        Me.Location = p
    End Sub
End Class
