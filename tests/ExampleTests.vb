Public Class ExampleTests
    <Fact>
    Public Sub ExampleStartsAndStaysUp()
        ' Checks that the Demo program's assembly starts and stays up.
        Assert.True(StaysUp(GetType(Demo.Form1).Assembly))
    End Sub
End Class
