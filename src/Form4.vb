''' <summary>
''' Creates a user account. It rejects an empty name or mismatched passwords, then scans the ten
''' "ucetN" slots under "ostatni" for a free slot and for a name clash that ignores case. It stores
''' the name in the lowest free slot, and the password and avatar path in a section named after the
''' account. It then adds the name to Form3's list; Button3 only fills the avatar path.
''' </summary>
Public Class Form4

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim volny As Integer = 0
        ' An empty name must stop here, because LCase("") would match every empty slot in the loop
        ' below and be reported as an existing account.
        If TextBox1.Text = "" Then
            MsgBox("Zadejte jméno účtu.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If TextBox2.Text <> TextBox3.Text Then
            MsgBox("Zadaná hesla se neshodují.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Counting down leaves volny at the lowest empty slot: with slots 3 and 7 empty it becomes
        ' 7, then 3. Every slot is checked for a clash before anything is saved.
        For i As Integer = 10 To 1 Step -1
            If GetSetting(Application.ProductName, "ostatni", "ucet" & i, "") = "" Then volny = i
            If LCase(GetSetting(Application.ProductName, "ostatni", "ucet" & i, "")) = LCase(TextBox1.Text) Then
                MsgBox("Účet s tímto jménem již existuje.", MsgBoxStyle.Critical)
                Exit Sub
            End If
        Next
        If volny = 0 Then
            MsgBox("V aplikaci Písmenka je možné vytvořit až deset uživatelských účtů.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        SaveSetting(Application.ProductName, "ostatni", "ucet" & volny, TextBox1.Text)
        SaveSetting(Application.ProductName, TextBox1.Text, "heslo", TextBox2.Text)
        SaveSetting(Application.ProductName, TextBox1.Text, "avatar", TextBox4.Text)
        Form3.ListBox1.Items.Add(TextBox1.Text)
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then TextBox4.Text = OpenFileDialog1.FileName
    End Sub
End Class
