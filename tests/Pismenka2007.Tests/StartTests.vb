Public Class StartTests
    <Fact>
    Public Sub LoggingInOpensTheMainWindowForTheAccount()
        Dim main = LogIn("start")
        Assert.True(main.Visible)
        Assert.False(Forms.Form3.Visible)
        Assert.Equal("start", main.Label1.Text)
        main.Close()
    End Sub
End Class
