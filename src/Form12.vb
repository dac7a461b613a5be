''' <summary>
''' Lets the signed-in account change its password and avatar. Button3 compares the typed password
''' with the stored "heslo" and only on a match unlocks GroupBox1 and Button1. Button1 then saves
''' both values under the account and shows the avatar on Form1.
''' </summary>
Public Class Form12

    ' The account (Form1.Label1.Text) can be edited only after its password is given.
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' If no password was ever saved, the default is "", so an empty TextBox1 passes.
        If TextBox1.Text <> GetSetting(Application.ProductName, Form1.Label1.Text, "heslo", "") Then
            MsgBox("Zadané heslo není správné.", MsgBoxStyle.Critical)
        Else
            ' Both new-password boxes start with the current password, so saving without edits
            ' keeps it.
            TextBox2.Text = TextBox1.Text
            TextBox3.Text = TextBox1.Text
            TextBox4.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "avatar", "")
            GroupBox1.Enabled = True
            Button1.Enabled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' On a mismatch the dialog stays open and nothing is saved.
        If TextBox2.Text <> TextBox3.Text Then
            MsgBox("Zadaná hesla se neshodují.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        SaveSetting(Application.ProductName, Form1.Label1.Text, "heslo", TextBox2.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "avatar", TextBox4.Text)
        Form1.PictureBox1.ImageLocation = TextBox4.Text
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then TextBox4.Text = OpenFileDialog1.FileName
    End Sub
End Class
