''' <summary>
''' Stop dialog for the Form2 test. Loading copies the test's score into Label5, turns off the
''' test's five timers and its input box, plays an exclamation sound and applies the skin colours.
''' OK may record that score in Form1's best and history boxes, then closes both this dialog and
''' Form2. Cancel resumes the test unless Form2.CheckBox1 is checked, and in both cases re-enables
''' that check box and restores Ctrl+P on the Pauza menu item.
''' </summary>
Public Class Dialog1

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If Label2.Text = "ano" Then
            ' The score is written only when Label2 reads "ano" and the account's "preruseni"
            ' setting is "ano"; with its default "ne" nothing is recorded.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                ' Keeps TextBox1 at the highest task number recorded so far.
                If Label5.Value > Val(Form1.TextBox1.Text) Then Form1.TextBox1.Text = Label5.Value.ToString
                'TOHLE JE NA ČÍSLO ÚLOHY POKUD TAM UŽ NĚJAKÉ NA ZAČÁTKU BYLO, PŘIDÁ KE NĚMU
                If Form1.TextBox2.Text <> "" Then
                    ' The newest score goes first: with TextBox2 at "12, 8" and a score of 15, the
                    ' history becomes "15, 12, 8".
                    Form1.TextBox2.Text = Label5.Value.ToString & ", " & Form1.TextBox2.Text
                Else
                    Form1.TextBox2.Text = Label5.Value.ToString
                End If
            End If
        End If
        Me.Close()
        Form2.Close()
    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
        ' Resuming turns only Timer4 and Timer1 back on and copies Label5 into Label8; when
        ' CheckBox1 is checked the test stays frozen.
        If Form2.CheckBox1.Checked = False Then
            Form2.Timer4.Enabled = True
            Form2.Timer1.Enabled = True
            Form2.Label9.Text = "1"
            Form2.Label8.Text = Form2.Label5.Text
            Form2.TextBox1.Enabled = True
            Form2.TextBox1.Focus()
            Form2.TextBox1.Enabled = True
            Form2.TextBox1.Focus()
            Form2.CheckBox1.Enabled = True
            Form2.PauzaToolStripMenuItem.ShortcutKeys = Keys.P Or Keys.Control
        Else
            Form2.CheckBox1.Enabled = True
            Form2.PauzaToolStripMenuItem.ShortcutKeys = Keys.P Or Keys.Control
        End If
    End Sub

    Private Sub Dialog1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        WMP1.settings.volume = 100
        ' Label5 is a hidden TrackBar used as a number store, limited to 0–9999. Form2.Label7
        ' must hold a whole number in that range, or this line throws before any error handler is
        ' active.
        Label5.Value = CInt(Form2.Label7.Text)
        Form2.Timer1.Enabled = False
        Form2.Timer2.Enabled = False
        Form2.Timer3.Enabled = False
        Form2.Timer4.Enabled = False
        Form2.Timer5.Enabled = False
        Form2.TextBox1.Enabled = False
        ' If the first sound path fails, the second is tried. From label 2 on, errors are skipped,
        ' so a skin text with fewer than seven lines leaves the remaining colours unset.
        On Error GoTo 1
        WMP1.URL = "C:\WINDOWS\Media\Windows XP Exclamation.wav"
        GoTo 2
1:
        On Error Resume Next
        WMP1.URL = "C:\WINT\Media\Windows XP Exclamation.wav"
2:
        On Error Resume Next
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then Exit Sub
        Me.BackColor = Color.FromName(Form1.RTF4.Lines(4))

        Label1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
        Label2.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
        OK_Button.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
        Cancel_Button.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
    End Sub

End Class
