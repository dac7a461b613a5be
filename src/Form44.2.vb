' Runs one timed test for the test chosen in Form1.ComboBox2, reading its duration, colours and
' options from settings stored under the product name and the user in Form1.Label1. Button1 starts
' the run, or Load starts it when "hned" is "ano". The timers it enables depend on the "poporade"
' setting. CheckBox1 and the pause menu item stop the timers and then resume Timer1, Timer4 and
' the input box. Labels carry the shared state between handlers: Label8 and Label5 are copied into
' each other, and Label3 and Label4 are wrapping counters. On closing, Label7's result can be
' merged into Form1's text boxes and saved per test, and Form1's controls and player volume are
' always restored.
Partial Public Class Form44
    Inherits System.Windows.Forms.Form

    Private Sub Label7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.Click
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Button1 is disabled once the run starts, so an enabled Button1 means nothing has started
        ' and the form simply closes. During a run Form46 is shown instead, and disabling
        ' CheckBox1 makes the pause menu handler exit early while the pause shortcut is removed.
        If Button1.Enabled = True Then
            Close()
        Else
            Form46.Show()
            CheckBox1.Enabled = False
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None
        End If
    End Sub

    Private Sub Timer3_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' The text is converted to a number for the addition. It counts 1 to 64, then wraps: "64"
        ' + 1 gives 65, which is reset to "1".
        Label3.Text = Label3.Text + 1
        If Label3.Text = "65" Then Label3.Text = "1"
    End Sub
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

        ' Label4 is the real counter here, and Label3 only mirrors it. While Timer5 runs, both
        ' show the same value in the range 1 to 64.
        Label4.Text = Label4.Text + 1
        If Label4.Text = "65" Then Label4.Text = "1"
        Label3.Text = Label4.Text
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checking CheckBox1 pauses by disabling every timer from Timer1 to Timer5 and the input
        ' box. This handler also runs when the pause menu item sets Checked in code, so it decides
        ' the final state after that handler.
        Select Case CheckBox1.Checked
            Case True
                Timer1.Enabled = False
                Timer2.Enabled = False
                Timer3.Enabled = False
                Timer4.Enabled = False
                Timer5.Enabled = False
                TextBox1.Enabled = False
        End Select
        Select Case CheckBox1.Checked
            Case False
                ' When "poporade" is "ne", resuming also resets Label9 to "1" and reloads Label8
                ' from Label5; otherwise only Timer1, Timer4 and the input box come back. This
                ' handler never re-enables Timer2, Timer3 or Timer5.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "poporade", "ne") = "ne" Then  'tato podminka aby pri odkliceni nezacla znova 60 od zacatku ale od toho co zbylo! 
                    Timer4.Enabled = True
                    Timer1.Enabled = True
                    Label9.Text = "1"
                    Label8.Text = Label5.Text
                    TextBox1.Enabled = True
                    TextBox1.Focus()
                    Timer4.Enabled = True
                    Timer1.Enabled = True
                    Label9.Text = "1"
                    Label8.Text = Label5.Text
                    TextBox1.Enabled = True
                    TextBox1.Focus()
                Else
                    Timer4.Enabled = True
                    Timer1.Enabled = True
                    TextBox1.Enabled = True
                    TextBox1.Focus()
                End If
        End Select
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
    End Sub
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' Keeps Label5 following Label8 on every tick. On resume Label8 is first set from Label5,
        ' so the value carried across a pause is the one Label5 held.
        Label5.Text = Label8.Text

    End Sub

    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'uklada se po user-u ! 
        If Button1.Enabled = False Then
            If Label2.Text = "ano" Then
                If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                    ' aby se ukladal prumerny cas a vice chybu pro ten SPRAVNY NADPIS!
                    If Val(Label7.Text) > Val(Form1.TextBox10.Text) Then Form1.TextBox10.Text = Label7.Text
                    ' The newest result goes first in the comma list: Label7 "15" with TextBox9
                    ' "12, 9" gives "15, 12, 9", and an empty list just becomes "15".
                    If Form1.TextBox9.Text <> "" Then
                        Form1.TextBox9.Text = Label7.Text + ", " + Form1.TextBox9.Text
                    Else
                        Form1.TextBox9.Text = Label7.Text
                    End If
                    ' Saves both values under the -a and -b keys of the chosen test. Any ComboBox2
                    ' text other than the four test names saves nothing.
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
        End If
        Form1.Button7.Enabled = True
        Form1.Button6.Enabled = True
        Form1.ComboBox2.Enabled = True
        ' Label16 holds the Form1 player volume captured in Load before any override, so closing
        ' puts that volume back.
        Form1.WMP1.settings.volume = Label16.Text
    End Sub

    Private Sub Form2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Test duration in seconds, defaulting to "60". If ComboBox2 matches none of the four
        ' names, Label1 keeps its current text.
        If Form1.ComboBox2.Text = "Test 1" Then Label1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-C", "60")
        If Form1.ComboBox2.Text = "Test 2" Then Label1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-C", "60")
        If Form1.ComboBox2.Text = "Test 3" Then Label1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-C", "60")
        If Form1.ComboBox2.Text = "Test 4" Then Label1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-C", "60")
        ' The text is converted implicitly, so "60" gives a height of 60. Non-numeric text would
        ' throw here, because On Error Resume Next only takes effect further down.
        Panel7.Height = Label1.Text 'nastavuje se vyska progress baru podle toho kolik sekund test trva

        ' With autostart off, setting the URL only loads Zvuk.mp3 from the program folder and does
        ' not play it.
        WMP1.settings.autoStart = False
        WMP1.settings.volume = 100
        WMP1.URL = Application.StartupPath + "\Zvuk.mp3"
        Label14.Text = Form1.TextBox10.Text ' prenese se cislo ktere bylo vybrano po zmene testu!!! je to prumerny cas nebo nejvice chyb
        ' With "hned" set to "ano", the run starts as soon as the form loads, without the user
        ' pressing Button1.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hned", "ne") = "ano" Then
            Button1_Click(Button1, EventArgs.Empty)
        End If

        ' Read before the optional override below so FormClosing can restore it. "hlasitost2"
        ' falls back to 50.
        Label16.Text = Form1.WMP1.settings.volume
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zmenahlasitosti", "ne") = "ano" Then
            Form1.WMP1.settings.volume = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)
        End If
        ' From here to the end of Load, a failing statement, such as a missing line in Form1.RTF4,
        ' is skipped and the next one runs.
        On Error Resume Next 'kdyz se ti neco zobrazi spatne tak nic takovehoneni

        ' The default skin leaves the designer colours untouched. Any other skin reads colour
        ' names from fixed lines of Form1.RTF4: index 14 for the form and input background, 15 for
        ' panels and result labels, 16 for Panel2, 5 for label text and 6 for button text.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
        Else
            Me.BackColor = Color.FromName(Form1.RTF4.Lines(14))
            Label5.BackColor = Color.FromName(Form1.RTF4.Lines(14))
            TextBox1.BackColor = Color.FromName(Form1.RTF4.Lines(14))

            Panel1.BackColor = Color.FromName(Form1.RTF4.Lines(15))
            Panel5.BackColor = Color.FromName(Form1.RTF4.Lines(15))
            Panel7.BackColor = Color.FromName(Form1.RTF4.Lines(15))
            Label6.BackColor = Color.FromName(Form1.RTF4.Lines(15))
            Label7.BackColor = Color.FromName(Form1.RTF4.Lines(15))
            Label13.BackColor = Color.FromName(Form1.RTF4.Lines(15))
            Label14.BackColor = Color.FromName(Form1.RTF4.Lines(15))

            Panel2.BackColor = Color.FromName(Form1.RTF4.Lines(16))

            Label11.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Label12.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Label15.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Label6.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Label7.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Label13.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Label14.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Label1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            CheckBox1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Button1.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
            Button2.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
        End If
        ' Runs after the skin block, so "barvy" set to "ne" overrides any skin colours with fixed
        ' greys and swaps PictureBox4 for PictureBox1.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "barvy", "ano") = "ne" Then
            Me.BackColor = Color.WhiteSmoke
            TextBox1.BackColor = Color.WhiteSmoke
            Panel1.BackColor = Color.Gainsboro
            Panel2.BackColor = Color.Gainsboro
            Panel5.BackColor = Color.Gainsboro
            Panel7.BackColor = Color.Gainsboro
            Label6.BackColor = Color.Gainsboro
            Label7.BackColor = Color.Gainsboro
            Label13.BackColor = Color.Gainsboro
            Label14.BackColor = Color.Gainsboro
            PictureBox4.Visible = False
            PictureBox1.Visible = True
            Label10.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With "poporade" "ne", Timer1 to Timer4 all start and Timer3 counts Label3 on its own.
        ' Otherwise only Timer1 and Timer4 start, and Label5 is loaded from the last time stored
        ' for the test, or left empty if none is stored.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "poporade", "ne") = "ne" Then
            Timer1.Enabled = True
            Timer2.Enabled = True
            Timer3.Enabled = True
            Timer4.Enabled = True
            Timer5.Enabled = False
        Else
            ' nacteni posledniho casu
            If Form1.ComboBox2.Text = "Test 1" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-1", "")
                Label17.Text = "1"
            End If
            If Form1.ComboBox2.Text = "Test 2" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-1", "")
                Label17.Text = "1"
            End If
            If Form1.ComboBox2.Text = "Test 3" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-1", "")
                Label17.Text = "1"
            End If
            If Form1.ComboBox2.Text = "Test 4" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-1", "")
                Label17.Text = "1"
            End If
            Timer1.Enabled = True
            Timer4.Enabled = True
            Timer5.Enabled = False
        End If
        ' Disabling Button1 marks the run as started, and both Button2 and FormClosing test for
        ' it.
        Button1.Enabled = False 'nemusi klikat na start ale tlacitko je take deaktivovano
        Button2.Enabled = True
        CheckBox1.Enabled = True
        TextBox1.Enabled = True
        TextBox1.Focus()
        Panel7.Visible = True ' progress bar
        Label1.Visible = True
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PauzaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PauzaToolStripMenuItem.Click
        ' CheckBox1 is disabled before the start, after the end and while the stop dialog is open.
        If CheckBox1.Enabled = False Then Exit Sub
        ' Toggles the pause through CheckBox1. Setting Checked in either branch raises
        ' CheckBox1_CheckedChanged, so the timers end as that handler leaves them: paused after
        ' checking, resumed after unchecking.
        Select Case CheckBox1.Checked
            Case True
                Timer1.Enabled = False
                Timer2.Enabled = False
                Timer3.Enabled = False
                Timer4.Enabled = False
                Timer5.Enabled = False
                TextBox1.Enabled = False
                CheckBox1.Checked = False 'pozor zmena si CheckBox1 sama zmeni---> v nasledujici podmince se to vyuziva!! (jde o to aby se to udelalo jen jednou)

            Case False
                If CheckBox1.Checked = False Then
                    Timer4.Enabled = True
                    Timer1.Enabled = True
                    Label9.Text = "1"
                    Label8.Text = Label5.Text
                    TextBox1.Enabled = True
                    TextBox1.Focus()
                    ' Checking here makes CheckBox1_CheckedChanged disable the timers and input
                    ' box just enabled above, so Label9 and Label8 keep the values set here.
                    CheckBox1.Checked = True 'stejy pocet podminek aby samo odkliceno v case zustalo odklicovano! viz nici pod tou (opet jde o to aby se to udelalo jen jednou) inak by to znova spoustelo timer4 a dávalo label8.text =Label5.text
                Else

                End If
        End Select
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each call adds another " s" to Label1, so the suffix repeats on every call.
        Label1.Text = Label1.Text + " s"
    End Sub
    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub Panel7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel7.SelectedIndexChanged

    End Sub

    Private Sub Label1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Timer7_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
