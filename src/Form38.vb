''' <summary>
''' Stop dialog for the Form36 test, built like Dialog1. Loading copies Form36's score into Label5,
''' halts its five timers and its input box, plays an exclamation sound and applies the skin
''' colours. OK may add the score to Form1.TextBox16 (best) and TextBox15 (history) before closing
''' itself and Form36. Cancel resumes the test unless Form36.CheckBox1 is checked.
''' </summary>
Public Class Form38

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If Label2.Text = "ano" Then
            If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                ' The best score only rises: with TextBox16 at 30, a score of 25 leaves it
                ' unchanged.
                If Label5.Value > Val(Form1.TextBox16.Text) Then
                    Form1.TextBox16.Text = Label5.Value.ToString
                End If
                If Form1.TextBox15.Text <> "" Then
                    ' Both operands are strings, so + concatenates them here and puts the newest
                    ' score first.
                    Form1.TextBox15.Text = Label5.Value.ToString + ", " + Form1.TextBox15.Text
                Else
                    Form1.TextBox15.Text = Label5.Value.ToString
                End If
            End If
        End If
        Me.Close()
        Form36.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
        If Form36.CheckBox1.Checked = False Then
            Form36.Timer4.Enabled = True
            Form36.Timer1.Enabled = True
            Form36.Label9.Text = "1"
            Form36.Label8.Text = Form36.Label5.Text
            Form36.TextBox1.Enabled = True
            Form36.TextBox1.Focus()
            Form36.TextBox1.Enabled = True
            Form36.TextBox1.Focus()
            Form36.CheckBox1.Enabled = True
            Form36.PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P
        Else
            Form36.CheckBox1.Enabled = True
            Form36.PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P
        End If
    End Sub

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        WMP1.settings.volume = 100
        ' The label text is converted to the TrackBar's Integer implicitly. Text that is not a
        ' whole number within Label5's range throws, because no error handler is active yet.
        Label5.Value = Form36.Label7.Text
        Form36.Timer1.Enabled = False
        Form36.Timer2.Enabled = False
        Form36.Timer3.Enabled = False
        Form36.Timer4.Enabled = False
        Form36.Timer5.Enabled = False
        Form36.TextBox1.Enabled = False
        On Error GoTo 1
        WMP1.URL = "C:\WINDOWS\Media\Windows XP Exclamation.wav"
        GoTo 2
1:      On Error Resume Next
        WMP1.URL = "C:\WINT\Media\Windows XP Exclamation.wav"
2:      On Error Resume Next

        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Exit Sub
        Else
            Me.BackColor = Color.FromName(Form1.RTF4.Lines(4))
            Label1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))

            Label2.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            OK_Button.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
            Cancel_Button.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
        End If
    End Sub
End Class
