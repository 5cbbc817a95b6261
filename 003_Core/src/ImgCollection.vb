''' <summary>
''' Keeps ImageInfo items in an ordered list plus a hashtable from each item's Key to the item, so
''' entries can be fetched by position or by string. A string lookup tries the table first and
''' otherwise reads the string as a position. Keys enter the table only through Add. Remove,
''' RemoveAt and Clear take them out through the OnRemove and OnClear hooks. Insert and the setters
''' leave the table as it was.
''' </summary>
Public Class ImgCollection
    Inherits CollectionBase
    Private tb As New Hashtable
    Default Public Property Item(ByVal index As Integer) As ImageInfo
        Get
            Return CType(Me.List.Item(index), ImageInfo)
        End Get
        Set(ByVal value As ImageInfo)
            Me.List.Item(index) = value
        End Set
    End Property
    Default Public Property Item(ByVal key As String) As ImageInfo
        Get
            If tb.ContainsKey(key) Then
                Return tb.Item(key)
            Else
                ' Val reads leading digits, so "3" gives item 3, and a string with no leading
                ' digits gives 0, the first item; a position past the end throws.
                Return Me.List.Item(Val(key))
            End If
        End Get
        Set(ByVal value As ImageInfo)
            ' CInt throws on a non-numeric key, and the key table is not updated here.
            Me.List.Item(CInt(key)) = value
        End Set
    End Property
    Public Overloads Function Add(ByVal value As ImageInfo) As Integer
        ' A repeated key keeps mapping to the first item added with it.
        If Not tb.ContainsKey(value.Key) Then
            tb.Add(value.Key, value)
        End If
        Return Me.List.Add(value)
    End Function
    Public Function IndexOf(ByVal value As ImageInfo) As Integer
        Return Me.List.IndexOf(value)
    End Function
    Public Overloads Sub Insert(ByVal index As Integer, ByVal value As ImageInfo)
        Me.List.Insert(index, value)
    End Sub
    Public Overloads Sub Remove(ByVal value As ImageInfo)
        If tb.ContainsKey(value.Key) Then
            tb.Remove(value.Key)
        End If
        Me.List.Remove(value)
    End Sub
    Public Overloads Function Contains(ByVal value As ImageInfo) As Boolean
        Return Me.List.Contains(value)
    End Function
    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
    End Sub
    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        ' RemoveAt and Remove both come here, so the key goes with the image.
        Dim key As String = CType(value, ImageInfo).Key
        ' Hashtable.Remove throws on a Nothing key, hence the check.
        If key IsNot Nothing Then tb.Remove(key)
    End Sub
    Protected Overrides Sub OnClear()
        tb.Clear()
    End Sub
    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
    End Sub
    Protected Overrides Sub OnValidate(ByVal value As Object)
        ' Runs before each list insert, set and remove; a Nothing value fails at GetType before
        ' the type test.
        If Not (GetType(ImageInfo).IsAssignableFrom(value.GetType())) Then
            Throw New ArgumentException("value must be of type imageinfo.", "value")
        End If
    End Sub
End Class
