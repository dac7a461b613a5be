''' <summary>
''' Picks one of the built-in tracks Hudba1.mp3 to Hudba6.mp3 from the program folder (opened by
''' Form8's "Předdefinovaná hudba"). The choice is stored at once as "hudba" = "hudba1" to "hudba6",
''' which Form8's preview (Button5) and Form1's music read.
''' </summary>
Public Class Form11

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FindStringExact ignores case, so the stored "hudba3" selects the item "Hudba3".
        ListBox1.SelectedIndex = ListBox1.FindStringExact(GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1"))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SaveSetting(Application.ProductName, Form1.Label1.Text, "hudba", LCase(ListBox1.Text))
        Form8.Label17.Text = ListBox1.Text
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
