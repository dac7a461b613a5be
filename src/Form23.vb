''' <summary>
''' Pauses Form21 while this dialog is open and offers two ways out. On load it disables all five of
''' Form21's timers and its TextBox1, copies Form21.Label7 into Label5, plays a warning sound and
''' applies skin colours taken from Form1.RTF4. OK closes both this dialog and Form21. Before that,
''' when Label2 reads "ano" and the "preruseni" setting is "ano", it saves Label5's value into
''' Form1. Cancel closes only this dialog and turns Form21 back on.
''' </summary>
Public Class Form23

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If Label2.Text = "ano" Then

            'ukladani v pripade preruseni


            If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                ' TextBox6 keeps the highest value seen. Val gives 0 for an empty or non-numeric
                ' box, so for example 42 against "37" writes "42".
                If Label5.Value > Val(Form1.TextBox6.Text) Then
                    Form1.TextBox6.Text = Label5.Value.ToString
                End If
                ' Puts the newest value first, so "37, 20" becomes "42, 37, 20".
                If Form1.TextBox5.Text <> "" Then
                    Form1.TextBox5.Text = Label5.Value.ToString & ", " & Form1.TextBox5.Text
                Else
                    Form1.TextBox5.Text = Label5.Value.ToString
                End If
            End If


            'konec ukladani v pripade preruseni
        End If
        Me.Close()
        Form21.Close()


    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click


        Me.Close()
        ' Timers 1 and 4 and the text box restart only when CheckBox1 is unchecked; otherwise only
        ' the checkbox and the Ctrl+P shortcut come back.
        If Form21.CheckBox1.Checked = False Then
            Form21.Timer4.Enabled = True
            Form21.Timer1.Enabled = True
            Form21.Label9.Text = "1"
            Form21.Label8.Text = Form21.Label5.Text
            Form21.TextBox1.Enabled = True
            Form21.TextBox1.Focus()
            Form21.TextBox1.Enabled = True
            Form21.TextBox1.Focus()
            Form21.CheckBox1.Enabled = True
            Form21.PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P

        Else
            Form21.CheckBox1.Enabled = True
            Form21.PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P

        End If

    End Sub

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WMP1.settings.volume = 100
        Label5.Value = Form21.Label7.Text

        Form21.Timer1.Enabled = False
        Form21.Timer2.Enabled = False
        Form21.Timer3.Enabled = False
        Form21.Timer4.Enabled = False
        Form21.Timer5.Enabled = False
        Form21.TextBox1.Enabled = False
        'zvuk varování

        On Error GoTo L1
        WMP1.URL = "C:\WINDOWS\Media\Windows XP Exclamation.wav"
        GoTo L2
        On Error Resume Next
L1:
        WMP1.URL = "C:\WINT\Media\Windows XP Exclamation.wav"
L2:
        On Error Resume Next

        'konec zvuku varování
        'nacitani nastaveni skinu
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
        Else
            Me.BackColor = Color.FromName(Form1.RTF4.Lines(4))
            Label1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Label2.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            OK_Button.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
            Cancel_Button.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
        End If
        'konec nacitani nastaveni skinu
    End Sub

End Class
