' Draws the text in Value as a row of pictures: each character is looked up in Images by key and
' stretched into a PicSize cell, left to right from StartDrawPoint, with StepLen pixels between
' cells. An optional BackImage is drawn first at the origin and also sets the control's size, and
' an optional NumberBackImage is centred behind each cell. Every setter invalidates, so changes
' show on the next OnPaint, which calls Draw.
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.ComponentModel

Public Class KJnumber
    Private _value As String, _BackImage As Bitmap

    Public Property BackImage() As Bitmap
        Get
            Return Me._BackImage
        End Get
        Set(ByVal value As Bitmap)
            Me._BackImage = value
            If value IsNot Nothing Then
                ' A zero-sized bitmap leaves the control's size unchanged.
                If (value.Width > 0 AndAlso value.Height > 0) Then
                    Me.Size = value.Size
                End If
            End If
            Me.Invalidate()
        End Set
    End Property
    Dim _startDrawPoint As Point
    Public Property StartDrawPoint() As Point
        Get
            Return _startDrawPoint
        End Get
        Set(ByVal value As Point)
            _startDrawPoint = value
            Me.Invalidate()
        End Set
    End Property
    Dim _picSize As Size
    Public Property PicSize() As Size
        Get
            Return _picSize
        End Get
        Set(ByVal value As Size)
            _picSize = value
            Me.Invalidate()
        End Set
    End Property
    Private _stepLen As Integer
    Public Property StepLen() As Integer
        Get
            Return _stepLen
        End Get
        Set(ByVal value As Integer)
            _stepLen = value
            Me.Invalidate()
        End Set

    End Property
    Public Property Value() As String
        Get
            Return _value
        End Get
        Set(ByVal value As String)
            _value = value
            Me.Invalidate()
        End Set
    End Property

    Private _images As New ImgCollection
    ''' <summary>
    ''' Content visibility makes the designer save the images held in the collection; the property
    ''' is read-only, so those items are added to the existing collection.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), Browsable(True)> _
    Public ReadOnly Property Images() As ImgCollection
        Get
            Return Me._images
        End Get
    End Property
    Private _numback As Bitmap
    Public Property NumberBackImage() As Bitmap
        Get
            Return Me._numback
        End Get
        Set(ByVal value As Bitmap)
            Me._numback = value
            Me.Invalidate()
        End Set
    End Property
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        ' Draws after the base handler raises Paint, so these pictures land on top of anything
        ' Paint handlers drew.
        Draw(e.Graphics)
    End Sub

    Sub Draw(ByVal gr As Graphics)
        Dim drawx As Integer = StartDrawPoint.X
        If Not _BackImage Is Nothing Then
            ' Drawn at its own size from the top-left corner, not stretched to the control.
            gr.DrawImage(_BackImage, New Rectangle(Point.Empty, _BackImage.Size))
        End If
        ' In VB an empty string equals Nothing, so both cases skip the characters.
        If (Not _value = Nothing) Then
            Try
                ' An empty Images collection throws here and no digits are drawn.
                Dim firstImage As Bitmap = _images.Item(0).Image
                For i = 0 To _value.Length - 1
                    Dim chr As String = _value(i), Img As Bitmap
                    ' A character that is not a key falls back to position: "5" with no such key
                    ' gives item 5, and a letter gives item 0.
                    Img = _images.Item(chr).Image
                    If Not _numback Is Nothing Then
                        ' Centres the backdrop on the PicSize cell the digit is drawn in: a 60-pixel
                        ' backdrop over a 40-pixel cell starts 10 pixels left of drawx.
                        gr.DrawImage(_numback, New Rectangle(drawx - (_numback.Width - PicSize.Width) / 2, StartDrawPoint.Y - (_numback.Height - PicSize.Height) / 2, _numback.Width, _numback.Height), New Rectangle(Point.Empty, _numback.Size), GraphicsUnit.Pixel)
                    End If
                    ' A missing bitmap leaves an empty cell, but the next cell still moves along.
                    If Not Img Is Nothing Then
                        gr.DrawImage(Img, New Rectangle(drawx, StartDrawPoint.Y, PicSize.Width, PicSize.Height), New Rectangle(Point.Empty, Img.Size), GraphicsUnit.Pixel)
                    End If

                    ' With a 20-pixel PicSize width and StepLen 4, cells start at
                    ' StartDrawPoint.X, then 24 and 48 pixels further right.
                    drawx += PicSize.Width + StepLen
                Next
            Catch ex As Exception
                ' Cells drawn before the failure stay on screen; the rest of the text is skipped
                ' and only a debug trace is written.
                Debug.Print(ex.ToString)
            End Try
        End If
    End Sub

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
