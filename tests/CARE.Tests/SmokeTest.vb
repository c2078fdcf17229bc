Public Class SmokeTest
    <Fact>
    Public Sub Runs()
        Assert.Equal(2, 1 + 1)
    End Sub
End Class
