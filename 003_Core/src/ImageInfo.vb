' Pairs a bitmap with the string key that ImgCollection looks it up by.
Imports System.Drawing
Public Class ImageInfo
    Public Property Image() As Bitmap
    Public Property Key As String
End Class
