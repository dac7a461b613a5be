''' <summary>
''' "Zazálohovat výsledky testů": an editable preview of the results in Form1's tiles, saved as RTF.
''' The user-defined tiles show one slot at a time, so all four slots are read from their saved keys.
''' </summary>
Public Class Form17

    ''' <summary>
    ''' Each configuration line pairs a best-score box with its history box; for example, TextBox20
    ''' is the best and TextBox19 the history for the easy letters. The date uses the current
    ''' culture's short format.
    ''' </summary>
    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Text = "Výsledky testů profilu " & Form1.Label1.Text & " k datu " & Format(Now, "Short Date") & vbLf & vbLf & _
            "Slova" & vbLf & _
            Radek("Jednoduchá konfigurace", Form1.TextBox1.Text, Form1.TextBox2.Text) & _
            Radek("Středně těžká konfigurace", Form1.TextBox4.Text, Form1.TextBox3.Text) & _
            Radek("Těžká konfigurace", Form1.TextBox6.Text, Form1.TextBox5.Text) & _
            Radek("Konfigurace původních Písmenek", Form1.TextBox8.Text, Form1.TextBox7.Text) & _
            Sloty("s") & vbLf & _
            "Písmena" & vbLf & _
            Radek("Jednoduchá konfigurace", Form1.TextBox20.Text, Form1.TextBox19.Text) & _
            Radek("Středně těžká konfigurace", Form1.TextBox18.Text, Form1.TextBox17.Text) & _
            Radek("Těžká konfigurace", Form1.TextBox16.Text, Form1.TextBox15.Text) & _
            Radek("Konfigurace původních Písmenek", Form1.TextBox14.Text, Form1.TextBox13.Text) & _
            Sloty("p")
    End Sub

    ''' <summary>
    ''' Builds one line. For example, ("Těžká konfigurace", "120", "120, 95") gives "Těžká
    ''' konfigurace - Rekord: 120, Historie: 120, 95" followed by a line feed.
    ''' </summary>
    Private Function Radek(ByVal nazev As String, ByVal rekord As String, ByVal historie As String) As String
        Return nazev & " - Rekord: " & rekord & ", Historie: " & historie & vbLf
    End Function

    ' druh "s" = slova (keys test-s1-a …), "p" = písmena (test-p1-a …)
    Private Function Sloty(ByVal druh As String) As String
        Dim i As Integer
        Sloty = ""
        For i = 1 To 4
            ' For druh "p" and i = 3 the keys are "test-p3-a" (best, "0" if never saved) and
            ' "test-p3-b" (history, empty if never saved).
            Sloty = Sloty & Radek("Uživatelsky definovaná konfigurace, Test " & i, GetSetting(Application.ProductName, Form1.Label1.Text, "test-" & druh & i & "-a", "0"), GetSetting(Application.ProductName, Form1.Label1.Text, "test-" & druh & i & "-b", ""))
        Next
    End Function

    ''' <summary>
    ''' The saved RTF keeps whatever font is chosen here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FontDialog1.Font = RichTextBox1.Font
        If FontDialog1.ShowDialog() = DialogResult.OK Then RichTextBox1.Font = FontDialog1.Font
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only fills in the path; nothing is written until Button3.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then TextBox1.Text = SaveFileDialog1.FileName
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Save stays disabled until a path is picked or typed.
        Button3.Enabled = TextBox1.Text <> ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Writes the box as it stands, including edits made after loading, and overwrites any file
        ' at that path.
        RichTextBox1.SaveFile(TextBox1.Text, RichTextBoxStreamType.RichText)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

End Class
