''' <summary>
''' "Vymazat výsledky testů": clears the record and history of each checked test in Form1's tiles and
''' in their saved keys (the keys Form1 saves on close, and the four slots of each user-defined test).
''' </summary>
Public Class Form42

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim c As CheckBox
        For Each c In GroupBox1.Controls
            ' Both groups take the state the caption offers, then the caption flips, so a second
            ' click undoes the first.
            c.Checked = (Button1.Text = "Zaškrtnout vše")
        Next
        For Each c In GroupBox2.Controls
            c.Checked = (Button1.Text = "Zaškrtnout vše")
        Next
        If Button1.Text = "Zaškrtnout vše" Then Button1.Text = "Odškrtnout vše" Else Button1.Text = "Zaškrtnout vše"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        ' Each call passes the best-score box with its key, then the history box with its key,
        ' matching Vymazat's parameter order.
        If CheckBox1.Checked Then Vymazat(Form1.TextBox1, "test1a", Form1.TextBox2, "test1b")
        If CheckBox2.Checked Then Vymazat(Form1.TextBox4, "test2a", Form1.TextBox3, "test2b")
        If CheckBox3.Checked Then Vymazat(Form1.TextBox6, "test3a", Form1.TextBox5, "test3b")
        If CheckBox4.Checked Then Vymazat(Form1.TextBox8, "test4a", Form1.TextBox7, "test4b")
        If CheckBox6.Checked Then Vymazat(Form1.TextBox20, "test5a", Form1.TextBox19, "test5b")
        If CheckBox7.Checked Then Vymazat(Form1.TextBox18, "test6a", Form1.TextBox17, "test6b")
        If CheckBox8.Checked Then Vymazat(Form1.TextBox16, "test7a", Form1.TextBox15, "test7b")
        If CheckBox9.Checked Then Vymazat(Form1.TextBox14, "test8a", Form1.TextBox13, "test8b")
        ' Each of the four user-defined slots has its own keys but shares one pair of tiles. For
        ' example, CheckBox10 blanks test-p1-a through test-p4-b and empties TextBox12 and
        ' TextBox11 four times.
        For i = 1 To 4
            If CheckBox5.Checked Then Vymazat(Form1.TextBox10, "test-s" & i & "-a", Form1.TextBox9, "test-s" & i & "-b")
            If CheckBox10.Checked Then Vymazat(Form1.TextBox12, "test-p" & i & "-a", Form1.TextBox11, "test-p" & i & "-b")
        Next
    End Sub

    ''' <summary>
    ''' Empties both tiles and writes "" under the logged-in account's section, which is
    ''' Form1.Label1. The cleared keys then stay cleared after a new login.
    ''' </summary>
    Private Sub Vymazat(ByVal rekord As TextBox, ByVal a As String, ByVal historie As TextBox, ByVal b As String)
        rekord.Text = ""
        historie.Text = ""
        ' The keys are overwritten with an empty string, not removed, so the key names stay in the
        ' section.
        SaveSetting(Application.ProductName, Form1.Label1.Text, a, "")
        SaveSetting(Application.ProductName, Form1.Label1.Text, b, "")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form17.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

End Class
