''' <summary>
''' Deletes a user account after its password is checked. The combo box lists the non-empty "ucetN"
''' slots. A correct password removes the account's whole settings section, blanks its slot and
''' drops the name from Form3's list. In "sekundar" mode the combo box is locked to the logged-in
''' account, and a deletion also returns to the login window.
''' </summary>
Public Class Form6

    ' Form1 sets Label6 to "sekundar" before Show: then only its current account can be deleted.
    Private Sub Form6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 1 To 10
            If GetSetting(Application.ProductName, "ostatni", "ucet" & i, "") <> "" Then ComboBox1.Items.Add(GetSetting(Application.ProductName, "ostatni", "ucet" & i, ""))
        Next
        If Label6.Text = "sekundar" Then
            ComboBox1.SelectedItem = Form1.Label1.Text
            ComboBox1.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.Text = "" Then
            MsgBox("Nejdříve vyberte účet, který chcete smazat.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The password is read from the account's own section, the one Form4 writes it to.
        If TextBox1.Text <> GetSetting(Application.ProductName, ComboBox1.Text, "heslo", "") Then
            MsgBox("Zadané heslo není správné.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The section is named after the account, so this single call removes its password, avatar
        ' and test results together.
        DeleteSetting(Application.ProductName, ComboBox1.Text)
        For i As Integer = 1 To 10
            ' The name is compared exactly, without LCase; Form4 already refuses names that differ
            ' only in case.
            If GetSetting(Application.ProductName, "ostatni", "ucet" & i, "") = ComboBox1.Text Then SaveSetting(Application.ProductName, "ostatni", "ucet" & i, "")
        Next
        Form3.ListBox1.Items.Remove(ComboBox1.Text)
        Me.Close()
        If Label6.Text = "sekundar" Then
            Form1.Label41.Text = "ne"
            Form3.Show()
            Form1.Close()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
