''' <summary>
''' Dialog shown over Form48 that freezes its timers and text input while open, plays a notification
''' sound and can apply a colour skin. Confirming may merge Label5's value into Form1's best-value
''' and history boxes and store them in the registry before closing both dialogs. Cancelling closes
''' only this dialog and resumes Form48. Registry settings are read and written under the section
''' named by Form1.Label1.Text.
''' </summary>
Public Class Form50

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Form1 is updated only when Label2 reads "ano" and the "preruseni" setting is "ano".
        ' TextBox12 keeps the larger of its number and Label5's value, and TextBox11 gets the
        ' value added to the front of its comma list. For example, with TextBox12 at "40",
        ' TextBox11 at "30" and a value of 55, the boxes become "55" and "55, 30".
        If Label2.Text = "ano" Then
            If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                If Label5.Value > Val(Form1.TextBox12.Text) Then
                    Form1.TextBox12.Text = Label5.Value.ToString
                End If
                If Form1.TextBox11.Text <> "" Then
                    Form1.TextBox11.Text = Label5.Value.ToString & ", " & Form1.TextBox11.Text
                Else
                    Form1.TextBox11.Text = Label5.Value.ToString
                End If
                ' The ComboBox text picks which pair of registry keys is saved. Any other text
                ' still changes the boxes but saves nothing.
                If Form1.ComboBox1.Text = "Test 1" Then
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-a", Form1.TextBox12.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-b", Form1.TextBox11.Text)
                End If
                If Form1.ComboBox1.Text = "Test 2" Then
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-a", Form1.TextBox12.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-b", Form1.TextBox11.Text)
                End If
                If Form1.ComboBox1.Text = "Test 3" Then
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-a", Form1.TextBox12.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-b", Form1.TextBox11.Text)
                End If
                If Form1.ComboBox1.Text = "Test 4" Then
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-a", Form1.TextBox12.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-b", Form1.TextBox11.Text)
                End If

            End If
        End If
        ' These Form1 controls are re-enabled on every OK, whether or not anything was saved.
        Form1.Button8.Enabled = True
        Form1.Button9.Enabled = True
        Form1.ComboBox1.Enabled = True

        Me.Close()
        Form48.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
        ' Form48 is only resumed when CheckBox1 is unchecked: Timer4 and Timer1 restart, Label9
        ' resets to "1" and Label8 takes Label5's text. In both cases CheckBox1 and the Ctrl+P
        ' shortcut come back.
        If Form48.CheckBox1.Checked = False Then
            Form48.Timer4.Enabled = True
            Form48.Timer1.Enabled = True
            Form48.Label9.Text = "1"
            Form48.Label8.Text = Form48.Label5.Text
            Form48.TextBox1.Enabled = True
            Form48.TextBox1.Focus()
            Form48.TextBox1.Enabled = True
            Form48.TextBox1.Focus()
            Form48.CheckBox1.Enabled = True
            Form48.PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P
        Else
            Form48.CheckBox1.Enabled = True
            Form48.PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P
        End If

    End Sub

    Private Sub Dialog1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WMP1.settings.volume = 100
        ' Label7's value is taken before all five timers and TextBox1 are disabled, so Form48
        ' stays frozen while this dialog is open.
        Label5.Value = Form48.Label7.Text
        Form48.Timer1.Enabled = False
        Form48.Timer2.Enabled = False
        Form48.Timer3.Enabled = False
        Form48.Timer4.Enabled = False
        Form48.Timer5.Enabled = False
        Form48.TextBox1.Enabled = False
        ' If setting the first sound path raises an error, control jumps to L1 and the second path
        ' is tried.
        On Error GoTo L1
        WMP1.URL = "C:\WINDOWS\Media\Windows XP Exclamation.wav"
        GoTo L2
        On Error Resume Next
L1:
2:
        WMP1.URL = "C:\WINT\Media\Windows XP Exclamation.wav"
L2:
        ' Errors are ignored from here on, so a bad colour name or too few RTF4 lines cannot stop
        ' the dialog from loading.
        On Error Resume Next
        ' With both default skin settings, the designer colours are kept.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Exit Sub
        Else


            Me.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(4))
            Label1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label2.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            OK_Button.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
            Cancel_Button.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))

        End If


    End Sub

End Class
