Public Class StartTests
    <Fact>
    Public Sub TheLoginWindowIsTheMainForm()
        Dim login As Form3 = Global.Pismenka2007.My.MyProject.Forms.Form3
        Assert.Equal("Přihlásit", login.Button1.Text)
    End Sub
End Class
