''' <summary>
''' "Vyhledání aktualizací". There is no update server to ask: the check opens the program's home page
''' in the browser (Form16). Form1's menu sets Label2 to "ne" before Show; opened at start, Label2 keeps
''' "ano" and the check runs by itself. CheckBox1 is the "aktualizace" setting (open at start).
''' </summary>
Public Class Form10

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox1.Checked = (GetSetting(Application.ProductName, Form1.Label1.Text, "aktualizace", "ano") = "ano")
        If Label2.Text <> "ne" Then Button1_Click(Nothing, Nothing)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form16.Show()
        Form16.ToolStripButton4.PerformClick()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            SaveSetting(Application.ProductName, Form1.Label1.Text, "aktualizace", "ano")
        Else
            SaveSetting(Application.ProductName, Form1.Label1.Text, "aktualizace", "ne")
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
