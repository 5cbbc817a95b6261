''' <summary>
''' Declares QList with an empty nested ListItem class, nothing else.
''' </summary>
Public Class QList
    Public Class ListItem
    End Class
End Class
