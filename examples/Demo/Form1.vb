''' <summary>
''' The example of the three control libraries: one window hosting each control, writing the
''' controls' events to the console.
''' </summary>
Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Builds a 16×16 bitmap filled with one colour; every state image of ButtonGrid and MyButton
    ''' below is one of these.
    ''' </summary>
    Private Shared Function Plain(ByVal c As Color) As Bitmap
        Dim b As New Bitmap(16, 16)
        Using g As Graphics = Graphics.FromImage(b)
            g.Clear(c)
        End Using
        Return b
    End Function

    ''' <summary>
    ''' Builds a 30×40 dark-red tile with the digit in white, sized to match the PicSize given to
    ''' KJnumber.
    ''' </summary>
    Private Shared Function Digit(ByVal d As Integer) As Bitmap
        Dim b As New Bitmap(30, 40)
        ' The font shares the Using block with the Graphics, so both are disposed once the digit
        ' is drawn.
        Using g As Graphics = Graphics.FromImage(b), f As New Font(FontFamily.GenericSansSerif, 20, FontStyle.Bold)
            g.Clear(Color.DarkRed)
            g.DrawString(d.ToString, f, Brushes.White, 4, 4)
        End Using
        Return b
    End Function

    Public Sub New()
        Text = "Controls example"
        Dim moni As New Core.MoNi
        ' x is the left edge of the right-hand column, which is MoNi's width plus a 6-pixel gap.
        ' For example, a 400-pixel MoNi gives x = 406 and a client width of 706.
        Dim x As Integer = moni.Width + 6
        ClientSize = New Size(x + 300, moni.Height + 175)
        ' Each row is converted with ToString, and the rows are joined with "; " into one console
        ' line.
        AddHandler moni.BettingClick, Sub(s, rows) Console.WriteLine("MoNi.BettingClick: " & String.Join("; ", rows.Select(Function(r) r.ToString())))

        ' The right-hand column is stacked from the top with 10-pixel gaps. JHgrid runs from 0 to
        ' 150, ButtonGrid from 160 to 310, KJnumber from 320 to 365, LabelEx from 375 and MyButton
        ' from 415.
        Dim jh As New Core.JHgrid With {.Location = New Point(x, 0), .Size = New Size(290, 150), .GridLineColor = Color.Gray,
            .GridFirstColor = Color.White, .GridEndColor = Color.Gainsboro, .CheckedColor1 = Color.Gold, .CheckedColor2 = Color.Orange,
            .MouseEnterColor1 = Color.LightYellow, .MouseEnterColor2 = Color.Khaki, .ScrollColor = Color.LightGray, .ScrollButtonColor = Color.DimGray}
        jh.ButtonSize = New Size(70, 40)
        jh.ScrollWidth = 8
        For i As Integer = 1 To 20
            jh.AddButton("期" & i)
        Next
        AddHandler jh.Click, Sub(s, index, e) Console.WriteLine("JHgrid.Click: " & index)
        AddHandler jh.CheckedChange, Sub(s, index) Console.WriteLine("JHgrid.CheckedChange: " & index)

        Dim grid As New QF_Controls.ButtonGrid With {.Location = New Point(x, 160), .Size = New Size(290, 150), .BorderStyle = True,
            .ButtonNormalImg = Plain(Color.LightSteelBlue), .ButtonMouseMoveImg = Plain(Color.SkyBlue), .ButtonMouseDownImg = Plain(Color.SteelBlue),
            .UpBtnNormalImg = Plain(Color.Gray), .UpBtnMouseMoveImg = Plain(Color.DimGray), .UpBtnMouseDownImg = Plain(Color.Black),
            .BottomBtnNormalImg = Plain(Color.Gray), .BottomBtnMouseMoveImg = Plain(Color.DimGray), .BottomBtnMouseDownImg = Plain(Color.Black),
            .SliderBtnNormalImg = Plain(Color.DarkGray), .SliderBtnMouseMoveImg = Plain(Color.DimGray), .SliderBtnMouseDownImg = Plain(Color.Black),
            .ScrollBack = Plain(Color.WhiteSmoke)}
        grid.ButtonSize = New Size(60, 30)
        grid.ScrollWidth = 12
        For i As Integer = 1 To 30
            grid.AddButton("按钮" & i)
        Next
        AddHandler grid.Click, Sub(s, index, e) Console.WriteLine("ButtonGrid.Click: " & index)
        AddHandler grid.CheckedChange, Sub(s, index) Console.WriteLine("ButtonGrid.CheckedChange: " & index)

        ' Value is "80516", and the loop below adds images keyed "0" to "9", so each character of
        ' Value has an image with a matching key.
        Dim kj As New Core.KJnumber With {.Location = New Point(x, 320), .Size = New Size(200, 45), .PicSize = New Size(30, 40), .StepLen = 5, .Value = "80516"}
        For d As Integer = 0 To 9
            kj.Images.Add(New Core.ImageInfo With {.Key = d.ToString, .Image = Digit(d)})
        Next

        Dim lbl As New Core.LabelEx With {.Location = New Point(x, 375), .Size = New Size(200, 30), .Text = "LabelEx", .ForeColor = Color.White}

        Dim btn As New QF_Controls.MyButton With {.Location = New Point(x, 415), .Size = New Size(80, 25), .Text = "MyButton",
            .img_Default = Plain(Color.Orange), .img_MouseMove = Plain(Color.Gold), .img_MouseDown = Plain(Color.OrangeRed), .img_NoEnable = Plain(Color.Gray)}
        AddHandler btn.Click, Sub() Console.WriteLine("MyButton.Click")

        ' The face control goes in the left column, 3 pixels below MoNi.
        Dim face As New myFace.MyQQface With {.Location = New Point(0, moni.Height + 3)}
        AddHandler face.MyClickFace, Sub(e) Console.WriteLine("MyQQface.MyClickFace: " & e.FaceStr)
        AddHandler face.MyHide, Sub() Console.WriteLine("MyQQface.MyHide")

        ' All seven controls join the form together, only after each one has been fully
        ' configured.
        Controls.AddRange(New Control() {moni, jh, grid, kj, lbl, btn, face})
    End Sub
End Class
