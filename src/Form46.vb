''' <summary>
''' Pauses the test running in Form44 and asks whether to end it. Loading the dialog stops all five
''' of Form44's timers, disables its input box and copies Form44.Label7 into Label5. OK may record
''' Label5 in Form1 and the registry, then re-enables Form1's controls and closes Form44. Cancel
''' resumes the test.
''' </summary>
Public Class Form46
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        'Se nyni nastavi parametry tehdejsiho testu...
        If Label2.Text = "ano" Then
            ' Results are stored only when the "preruseni" setting under the Form1.Label1.Text
            ' section is "ano"; the default "ne" skips saving.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then

                ' Val returns 0 for empty or non-numeric text, so the first result always becomes
                ' the maximum, e.g. 7 against "" gives "7".
                If Label5.Value > Val(Form1.TextBox10.Text) Then
                    Form1.TextBox10.Text = Label5.Value.ToString
                End If
                ' The newest result is put first: history "5" plus result 7 becomes "7, 5".
                If Form1.TextBox9.Text <> "" Then
                    Form1.TextBox9.Text = Label5.Value.ToString & ", " & Form1.TextBox9.Text
                Else
                    Form1.TextBox9.Text = Label5.Value.ToString
                End If
                ' Each test name has its own key pair: "-a" holds the maximum and "-b" the
                ' history. Any other ComboBox2 text updates the text boxes but saves nothing.
                If Form1.ComboBox2.Text = "Test 1" Then
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-a", Form1.TextBox10.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-b", Form1.TextBox9.Text)
                End If
                If Form1.ComboBox2.Text = "Test 2" Then
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-a", Form1.TextBox10.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-b", Form1.TextBox9.Text)
                End If
                If Form1.ComboBox2.Text = "Test 3" Then
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-a", Form1.TextBox10.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-b", Form1.TextBox9.Text)
                End If
                If Form1.ComboBox2.Text = "Test 4" Then
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-a", Form1.TextBox10.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-b", Form1.TextBox9.Text)
                End If

            End If
        End If

        'enablovat ovladaci prvky
        Form1.Button7.Enabled = True
        Form1.Button6.Enabled = True
        Form1.ComboBox2.Enabled = True

        Me.Close()

        'Zavreni hlavniho okna testu.
        Form44.Close()

    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        'ok, nastavi se vse na povodne nastaveni
        Me.Close()

        ' When CheckBox1 is checked, only the checkbox and the Ctrl+P shortcut come back.
        ' Otherwise Timer1 and Timer4 restart, Label8 is reset from Label5 and typing resumes.
        ' Timers 2, 3 and 5 stay stopped.
        If Not (Form44.CheckBox1.Checked) Then
            Form44.Timer4.Enabled = True
            Form44.Timer1.Enabled = True
            Form44.Label9.Text = "1"
            Form44.Label8.Text = Form44.Label5.Text
            Form44.TextBox1.Enabled = True
            Form44.TextBox1.Focus()

            Form44.TextBox1.Enabled = True
            Form44.TextBox1.Focus()
            Form44.CheckBox1.Enabled = True

            Form44.PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P
        Else
            Form44.CheckBox1.Enabled = True
            Form44.PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P
        End If

    End Sub

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        WMP1.settings.volume = 100
        Label5.Value = Form44.Label7.Text

        Form44.Timer1.Enabled = False
        Form44.Timer2.Enabled = False
        Form44.Timer3.Enabled = False
        Form44.Timer4.Enabled = False
        Form44.Timer5.Enabled = False
        Form44.TextBox1.Enabled = False

        ' If the first path raises an error, control jumps to L1 to try the other folder. From L2
        ' on, errors are ignored for the rest of the method.
        On Error GoTo L1 'nekdy je dokument "Exclamation.wav" ulozen jinde - vetsinou v C:\WINT
        WMP1.URL = "C:\WINDOWS\Media\Windows XP Exclamation.wav"
        GoTo L2
        On Error Resume Next
L1:     WMP1.URL = "C:\WINT\Media\Windows XP Exclamation.wav"
L2:     On Error Resume Next

        'Skin:
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Exit Sub
        End If

        Me.BackColor = Color.FromName(Form1.RTF4.Lines(4))
        Label1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
        Label2.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
        OK_Button.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
        Cancel_Button.ForeColor = Color.FromName(Form1.RTF4.Lines(6))

    End Sub


End Class
