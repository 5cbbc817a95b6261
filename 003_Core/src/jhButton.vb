''' <summary>
''' Holds one grid tile's data: main and secondary text, a text color that defaults to red, the
''' checked and hover flags, and an optional Tag object.
''' </summary>
Public Class jhButton

    Public Property Text() As String
    Public Property Text2() As String
    Public Property ForeColor() As Color
    Public Property Checked() As Boolean
    Public Property Tag() As Object
    Sub New()
        ForeColor = Drawing.Color.Red
        Text = "Text"
    End Sub
    Sub New(ByVal str As String)
        Me.New()
        Text = str
    End Sub
    Sub New(ByVal str As String, ByVal obj As Object)
        Me.New(str)
        Tag = obj
    End Sub

    Public Property MouseEnter() As Boolean
End Class
