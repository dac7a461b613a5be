''' <summary>
''' A dialog that pauses Form30 while it is shown. On load it stops Form30's five timers, disables
''' its text box, plays a warning sound and may recolour itself. OK records Label5's value into
''' Form1 when both Label2 and the "preruseni" setting are "ano", then closes both forms. Cancel
''' closes only this dialog and gives control back to Form30.
''' </summary>
Public Class Form32

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        '******************************************************************************************
        If Label2.Text = "ano" Then
            If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                ' TextBox20 keeps the highest value recorded; Val gives 0 for empty or non-numeric
                ' text, so an empty box with Label5 at 3 becomes "3".
                If Label5.Value > Val(Form1.TextBox20.Text) Then
                    Form1.TextBox20.Text = Label5.Value.ToString
                End If

                ' The newest value is put first: "5" followed by a later 3 gives "3, 5".
                If Form1.TextBox19.Text <> "" Then
                    Form1.TextBox19.Text = Label5.Value.ToString & ", " & Form1.TextBox19.Text
                Else
                    Form1.TextBox19.Text = Label5.Value.ToString
                End If

            End If
        End If
        Me.Close()
        Form30.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()

        ' If CheckBox1 is checked, the timers stay stopped and only the checkbox and the Ctrl+P
        ' shortcut are restored.
        If Form30.CheckBox1.Checked = False Then
            Form30.Timer4.Enabled = True
            Form30.Timer1.Enabled = True
            Form30.Label9.Text = "1"
            Form30.Label8.Text = Form30.Label5.Text
            Form30.TextBox1.Enabled = True
            Form30.TextBox1.Focus()
            Form30.TextBox1.Enabled = True
            Form30.TextBox1.Focus()
            Form30.CheckBox1.Enabled = True
            Form30.PauzaToolStripMenuItem.ShortcutKeys = Keys.P + Keys.Control
            '*****************************************************************************************
        Else
            Form30.CheckBox1.Enabled = True
            Form30.PauzaToolStripMenuItem.ShortcutKeys = Keys.P + Keys.Control
            'pokud bude zatrzena pauza, tak formular "Form30" není aktivní, protože je před ním formulář 32 a proto vylezlo v tlačítečku pauzy chybové hlášení
        End If
    End Sub

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WMP1.settings.volume = 100
        ' The text of Form30.Label7 is converted implicitly to Label5's value.
        Label5.Value = Form30.Label7.Text

        ' Of these timers, Cancel restarts only Timer1 and Timer4.
        Form30.Timer1.Enabled = False
        Form30.Timer2.Enabled = False
        Form30.Timer3.Enabled = False
        Form30.Timer4.Enabled = False
        Form30.Timer5.Enabled = False

        Form30.TextBox1.Enabled = False

        ' If setting the first path raises an error, control jumps to label 1 to try the second
        ' path. From label 2 onward, errors are ignored.
        On Error GoTo 1
        WMP1.URL = "C:\WINDOWS\Media\Windows XP Exclamation.wav"
        GoTo 2
        On Error Resume Next
1:      WMP1.URL = "C:\WINT\Media\Windows XP Exclamation.wav"
2:      On Error Resume Next


        'ZMĚNA BAREV VZHLEDU, VZHLED Z MOŽNOSTÍ
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
        Else
            Me.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(4))
            Label1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label2.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            OK_Button.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
            Cancel_Button.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))

        End If
    End Sub
End Class
