''' <summary>
''' "Přehled testu": shown by a word or letter test when its time is up. The test writes its summary
''' into RichTextBox1 after Show. Closing the dialog hands the score on to Form1 (when "vysledky"
''' is "ano") and closes the test. Form19, Form22, Form28 and the other result dialogs inherit it
''' and name their own test and Form1 boxes.
''' </summary>
Public Class Dialog2

    Protected Overridable Function Test() As Form
        Return Form2
    End Function

    ' The same best-score and history update as the "vysledky" branch of Form2.Timer1_Tick.
    Protected Overridable Sub Zapsat()
        If Val("" & Form2.Label7.Text & "") > Val("" & Form1.TextBox1.Text & "") Then
            Form1.TextBox1.Text = Form2.Label7.Text
        End If
        If Not Form1.TextBox2.Text = "" Then
            Form1.TextBox2.Text = Form2.Label7.Text & ", " & Form1.TextBox2.Text
        Else
            Form1.TextBox2.Text = Form2.Label7.Text
        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        Label1.Text = RichTextBox1.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ' A test window closed already (its default instance would be a new, hidden one) is left alone.
    Private Sub Dialog2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Test().Visible Then
            If GetSetting(Application.ProductName, Form1.Label1.Text, "vysledky", "ano") = "ano" Then Zapsat()
            Test().Close()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.ClientSize = New Size(Me.ClientSize.Width, Button5.Bottom + 11)
        Button2.Enabled = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FontDialog1.Font = RichTextBox1.Font
        If FontDialog1.ShowDialog() = DialogResult.OK Then RichTextBox1.Font = FontDialog1.Font
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then TextBox1.Text = SaveFileDialog1.FileName
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Button5.Enabled = TextBox1.Text <> ""
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        RichTextBox1.SaveFile(TextBox1.Text, RichTextBoxStreamType.RichText)
    End Sub

End Class
