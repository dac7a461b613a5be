''' <summary>
''' Runs a timed letter-typing test: one timer counts Label1 down while another keeps cycling a
''' number in Label3 through 1 to Pocet(), and a one-shot timer turns the number current at that
''' moment into the letter shown in Label5. A fourth timer polls TextBox1, and each exact match adds
''' one to the score in Label7, clears the box and re-arms the one-shot timer so a new letter
''' appears. The check box or Ctrl+P pauses by stopping every timer, and resumes by restarting only
''' the countdown and the input check. When the countdown reaches zero, or the form closes mid-test,
''' the user's saved settings decide whether the score goes into Form1's best and history boxes.
''' Button1.Enabled doubles as the "not started yet" flag that the stop button and the closing
''' handler read.
''' </summary>
Public Class Form39
    ' The other letter tests (Form30, Form33, Form36) inherit this one and override these parts and
    ' Timer2_Tick, their letter table: the table's size, Form1's best and history boxes of the
    ' test, and its result and stop dialogs. Label11 names the test in the summary.
    Protected Overridable Function Pocet() As Integer
        ' Table size: Timer3 and Timer5 wrap their counters after this value, so with 79 the drawn
        ' numbers run from 1 to 79, matching the 79 letters that Timer2 maps.
        Return 79
    End Function

    Protected Overridable Function Rekord() As TextBox
        ' Box holding the best score; the form shows it at load and raises it whenever a score is
        ' saved.
        Return Form1.TextBox14
    End Function

    Protected Overridable Function Historie() As TextBox
        ' Comma-separated score history, newest first, which gets the new score prepended whenever
        ' one is saved.
        Return Form1.TextBox13
    End Function

    Protected Overridable Function Vysledek() As Dialog2
        ' Dialog shown at time-out; its RichTextBox1 receives the result summary.
        Return Form40
    End Function

    Protected Overridable Function Zastaveni() As Form
        ' Window shown when the stop button is pressed during a test.
        Return Form41
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        ' Late-bound arithmetic turns the label text into a number and back, e.g. "60" - "1" gives
        ' 59, shown as "59", so the label must hold a number. Panel7 loses one pixel per tick,
        ' acting as a shrinking bar beside it.
        Label1.Text = Label1.Text - "1"
        Panel7.Height = Panel7.Height - 1
        If Label1.Text = "0" Then
            ' Marks the test as ended by time-out. The closing handler saves only while Label2
            ' reads "ano", so the Me.Close calls below do not save the score a second time.
            Label2.Text = "ne"


            ' Settings are read from the section named by Form1.Label1's text. With "konectestu"
            ' on (the default), the result dialog takes over and nothing is saved here; otherwise
            ' "vysledky" decides whether to save before closing.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "konectestu", "ano") = "ano" Then
                Vysledek().Show()

            ElseIf GetSetting(Application.ProductName, Form1.Label1.Text, "vysledky", "ano") = "ano" Then

                ' Val compares numerically: a score of "12" beats a record of "9", where a plain
                ' string comparison would rank "9" higher. An empty record box counts as 0.
                If Val(Label7.Text) > Val(Rekord().Text) Then Rekord().Text = Label7.Text
                ' The new score goes to the front: "7" onto "5, 3" gives "7, 5, 3". An empty
                ' history takes the score alone, so no leading comma appears.
                If Historie().Text <> "" Then Historie().Text = Label7.Text + ", " + Historie().Text Else Historie().Text = Label7.Text

                Me.Close()
            Else : Me.Close()

            End If

            ' Every timer stops, so no further letters, ticks or score changes happen once time is
            ' up, and the input controls are disabled.
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            Label1.Visible = False
            TextBox1.Enabled = False
            CheckBox1.Enabled = False
            PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P
            Button2.Enabled = False
            ' Summary for the result dialog, built from the test name in Label11 and the final
            ' score. It is filled after the dialog was shown in this same tick, and the 60-second
            ' figure is fixed text, not read from the countdown.
            Vysledek().RichTextBox1.Text = "Druh testu: Písmena " + Label11.Text + "; časový limit: 60 sekund; počet napsaných písmen: " + Label7.Text + " ; Tento soubor byl vytvořen aplikací Písmenka 2007 Pro."
            ' With no shortcut left on the menu item, Ctrl+P no longer toggles pause after the
            ' test ends.
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None

        End If

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' One-shot letter pick that reads whatever number Timer3 has left in Label3 at this moment, so
    ''' the letter drawn depends on timing. 1–26 map to a–z, 27–52 to A–Z, 53–66 and 79 to Czech
    ''' lowercase accented letters, and 67–78 to Czech capitals. Each matching branch disables
    ''' Timer2; if Label3 holds no listed value, the timer stays on and tries again next tick.
    ''' Timer4 re-enables it after each correct answer.
    ''' </summary>
    Protected Overridable Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Label3.Text = "1" Then
            Label5.Text = "a"
            Timer2.Enabled = False
        End If
        If Label3.Text = "2" Then
            Label5.Text = "b"
            Timer2.Enabled = False
        End If
        If Label3.Text = "3" Then
            Label5.Text = "c"
            Timer2.Enabled = False
        End If
        If Label3.Text = "4" Then
            Label5.Text = "d"
            Timer2.Enabled = False
        End If
        If Label3.Text = "5" Then
            Label5.Text = "e"
            Timer2.Enabled = False
        End If
        If Label3.Text = "6" Then
            Label5.Text = "f"
            Timer2.Enabled = False
        End If
        If Label3.Text = "7" Then
            Label5.Text = "g"
            Timer2.Enabled = False
        End If
        If Label3.Text = "8" Then
            Label5.Text = "h"
            Timer2.Enabled = False
        End If
        If Label3.Text = "9" Then
            Label5.Text = "i"
            Timer2.Enabled = False
        End If
        If Label3.Text = "10" Then
            Label5.Text = "j"
            Timer2.Enabled = False
        End If
        If Label3.Text = "11" Then
            Label5.Text = "k"
            Timer2.Enabled = False
        End If
        If Label3.Text = "12" Then
            Label5.Text = "l"
            Timer2.Enabled = False
        End If
        If Label3.Text = "13" Then
            Label5.Text = "m"
            Timer2.Enabled = False
        End If
        If Label3.Text = "14" Then
            Label5.Text = "n"
            Timer2.Enabled = False
        End If
        If Label3.Text = "15" Then
            Label5.Text = "o"
            Timer2.Enabled = False
        End If
        If Label3.Text = "16" Then
            Label5.Text = "p"
            Timer2.Enabled = False
        End If
        If Label3.Text = "17" Then
            Label5.Text = "q"
            Timer2.Enabled = False
        End If
        If Label3.Text = "18" Then
            Label5.Text = "r"
            Timer2.Enabled = False
        End If
        If Label3.Text = "19" Then
            Label5.Text = "s"
            Timer2.Enabled = False
        End If
        If Label3.Text = "20" Then
            Label5.Text = "t"
            Timer2.Enabled = False
        End If
        If Label3.Text = "21" Then
            Label5.Text = "u"
            Timer2.Enabled = False
        End If
        If Label3.Text = "22" Then
            Label5.Text = "v"
            Timer2.Enabled = False
        End If
        If Label3.Text = "23" Then
            Label5.Text = "w"
            Timer2.Enabled = False
        End If
        If Label3.Text = "24" Then
            Label5.Text = "x"
            Timer2.Enabled = False
        End If
        If Label3.Text = "25" Then
            Label5.Text = "y"
            Timer2.Enabled = False
        End If
        If Label3.Text = "26" Then
            Label5.Text = "z"
            Timer2.Enabled = False
        End If
        If Label3.Text = "27" Then
            Label5.Text = "A"
            Timer2.Enabled = False
        End If
        If Label3.Text = "28" Then
            Label5.Text = "B"
            Timer2.Enabled = False
        End If
        If Label3.Text = "29" Then
            Label5.Text = "C"
            Timer2.Enabled = False
        End If
        If Label3.Text = "30" Then
            Label5.Text = "D"
            Timer2.Enabled = False
        End If
        If Label3.Text = "31" Then
            Label5.Text = "E"
            Timer2.Enabled = False
        End If
        If Label3.Text = "32" Then
            Label5.Text = "F"
            Timer2.Enabled = False
        End If
        If Label3.Text = "33" Then
            Label5.Text = "G"
            Timer2.Enabled = False
        End If
        If Label3.Text = "34" Then
            Label5.Text = "H"
            Timer2.Enabled = False
        End If
        If Label3.Text = "35" Then
            Label5.Text = "I"
            Timer2.Enabled = False
        End If
        If Label3.Text = "36" Then
            Label5.Text = "J"
            Timer2.Enabled = False
        End If
        If Label3.Text = "37" Then
            Label5.Text = "K"
            Timer2.Enabled = False
        End If
        If Label3.Text = "38" Then
            Label5.Text = "L"
            Timer2.Enabled = False
        End If
        If Label3.Text = "39" Then
            Label5.Text = "M"
            Timer2.Enabled = False
        End If
        If Label3.Text = "40" Then
            Label5.Text = "N"
            Timer2.Enabled = False
        End If
        If Label3.Text = "41" Then
            Label5.Text = "O"
            Timer2.Enabled = False
        End If
        If Label3.Text = "42" Then
            Label5.Text = "P"
            Timer2.Enabled = False
        End If
        If Label3.Text = "43" Then
            Label5.Text = "Q"
            Timer2.Enabled = False
        End If
        If Label3.Text = "44" Then
            Label5.Text = "R"
            Timer2.Enabled = False
        End If
        If Label3.Text = "45" Then
            Label5.Text = "S"
            Timer2.Enabled = False
        End If
        If Label3.Text = "46" Then
            Label5.Text = "T"
            Timer2.Enabled = False
        End If
        If Label3.Text = "47" Then
            Label5.Text = "U"
            Timer2.Enabled = False
        End If
        If Label3.Text = "48" Then
            Label5.Text = "V"
            Timer2.Enabled = False
        End If
        If Label3.Text = "49" Then
            Label5.Text = "W"
            Timer2.Enabled = False
        End If
        If Label3.Text = "50" Then
            Label5.Text = "X"
            Timer2.Enabled = False
        End If
        If Label3.Text = "51" Then
            Label5.Text = "Y"
            Timer2.Enabled = False
        End If
        If Label3.Text = "52" Then
            Label5.Text = "Z"
            Timer2.Enabled = False
        End If
        If Label3.Text = "53" Then
            Label5.Text = "á"
            Timer2.Enabled = False
        End If
        If Label3.Text = "54" Then
            Label5.Text = "č"
            Timer2.Enabled = False
        End If
        If Label3.Text = "55" Then
            Label5.Text = "ď"
            Timer2.Enabled = False
        End If
        If Label3.Text = "56" Then
            Label5.Text = "é"
            Timer2.Enabled = False
        End If
        If Label3.Text = "57" Then
            Label5.Text = "í"
            Timer2.Enabled = False
        End If
        If Label3.Text = "58" Then
            Label5.Text = "ň"
            Timer2.Enabled = False
        End If
        If Label3.Text = "59" Then
            Label5.Text = "ó"
            Timer2.Enabled = False
        End If
        If Label3.Text = "60" Then
            Label5.Text = "ř"
            Timer2.Enabled = False
        End If
        If Label3.Text = "61" Then
            Label5.Text = "š"
            Timer2.Enabled = False
        End If
        If Label3.Text = "62" Then
            Label5.Text = "ť"
            Timer2.Enabled = False
        End If
        If Label3.Text = "63" Then
            Label5.Text = "ů"
            Timer2.Enabled = False
        End If
        If Label3.Text = "64" Then
            Label5.Text = "ú"
            Timer2.Enabled = False
        End If
        If Label3.Text = "65" Then
            Label5.Text = "ý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "66" Then
            Label5.Text = "ž"
            Timer2.Enabled = False
        End If
        If Label3.Text = "67" Then
            Label5.Text = "Á"
            Timer2.Enabled = False
        End If
        If Label3.Text = "68" Then
            Label5.Text = "Č"
            Timer2.Enabled = False
        End If
        If Label3.Text = "69" Then
            Label5.Text = "Ď"
            Timer2.Enabled = False
        End If
        If Label3.Text = "70" Then
            Label5.Text = "Í"
            Timer2.Enabled = False
        End If
        If Label3.Text = "71" Then
            Label5.Text = "Ň"
            Timer2.Enabled = False
        End If
        If Label3.Text = "72" Then
            Label5.Text = "Ó"
            Timer2.Enabled = False
        End If
        If Label3.Text = "73" Then
            Label5.Text = "Ř"
            Timer2.Enabled = False
        End If
        If Label3.Text = "74" Then
            Label5.Text = "Š"
            Timer2.Enabled = False
        End If
        If Label3.Text = "75" Then
            Label5.Text = "Ť"
            Timer2.Enabled = False
        End If
        If Label3.Text = "76" Then
            Label5.Text = "Ů"
            Timer2.Enabled = False
        End If
        If Label3.Text = "77" Then
            Label5.Text = "Ý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "78" Then
            Label5.Text = "Ž"
            Timer2.Enabled = False
        End If
        If Label3.Text = "79" Then
            Label5.Text = "ě"
            Timer2.Enabled = False
        End If
        If Label3.Text = "80" Then
            Label5.Text = "a"
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Starts a test: countdown, letter pick, number cycling and input polling all run, while
        ' Timer5 stays off. Disabling Button1 marks the test as started for Button2 and the
        ' closing handler.
        Timer1.Enabled = True
        Timer2.Enabled = True
        Timer3.Enabled = True
        Timer4.Enabled = True
        Timer5.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = True
        CheckBox1.Enabled = True
        TextBox1.Enabled = True
        TextBox1.Focus()
        ' Shows the countdown bar and its number only once the test runs.
        Panel7.Visible = True
        Label1.Visible = True
       

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' Polls instead of reacting to keystrokes: each tick compares the whole box with the shown
        ' letter, so the box must hold exactly that one character, e.g. "ab" never matches "a".
        If TextBox1.Text = Label5.Text Then
           ' Keeps an empty box from matching an empty Label5, e.g. before the first letter is
           ' drawn, which would add points with nothing typed.
           If TextBox1.Text <> "" Then

                ' Feedback sound plays only when "zvuk" is "ano"; the default is off.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "zvuk", "ne") = "ano" Then
                    Me.WMP1.Ctlcontrols.play()
                End If

                ' Label9 reads "0" until the first resume sets it to "1". Nothing shown resets it,
                ' so after a pause every match takes the second branch.
                If Label9.Text = "0" Then
                    ' String plus number adds numerically: "5" + 1 gives 6. Clearing the box stops
                    ' the same answer from scoring again on the next tick, and re-enabling Timer2
                    ' draws the next letter.
                    Label7.Text = Label7.Text + 1
                    TextBox1.Text = ""
                    Timer2.Enabled = True


                Else
                    ' Resuming restarts only Timer1 and Timer4, so the letter cycle is restarted
                    ' here on the first correct letter. Timer5 stays off, so Timer3 alone keeps
                    ' cycling Label3.
                    Label7.Text = Label7.Text + 1
                    TextBox1.Text = ""
                    Timer2.Enabled = True
                    ' Enabling timers that are already running leaves them running, so repeating
                    ' this on every later match changes nothing further.
                    Timer1.Enabled = True
                    Timer2.Enabled = True
                    Timer3.Enabled = True
                    Timer4.Enabled = True
                    Timer5.Enabled = False

                End If
            End If
        End If
     
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Before a test starts, Button2 just closes the form. During a test it opens the stop
        ' window instead and turns off pausing, both the check box and Ctrl+P; the timers are not
        ' stopped here.
        If Button1.Enabled = True Then
            Me.Close()

        Else : Zastaveni().Show()
            CheckBox1.Enabled = False
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None
        End If


    End Sub

    Private Sub Timer3_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Uses the same string-to-number step as the score. Label3 cycles from 1 to Pocet(), because
        ' the number after it is replaced by 1 at once: "79" → "80" → "1" here.
        Label3.Text = Label3.Text + 1
        If Label3.Text = CStr(Pocet() + 1) Then
            Label3.Text = "1"
        End If
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' Alternative cycling path: Label4 runs from 1 to Pocet() the same way and is copied into
        ' Label3, so Timer2 would read Label4's value. Every start and resume shown keeps Timer5
        ' off.
        Label4.Text = Label4.Text + 1
        If Label4.Text = CStr(Pocet() + 1) Then
            Label4.Text = "1"
        End If
        Label3.Text = Label4.Text

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Pausing stops all five timers, so the countdown freezes, no new letter is drawn and
        ' typing is blocked.
        If CheckBox1.Checked = True Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            TextBox1.Enabled = False
        End If

        If CheckBox1.Checked = False Then

            ' Only the countdown and the input check restart. Timer2 and Timer3 stay off until
            ' Timer4 sees the next correct letter.
            Timer4.Enabled = True
            Timer1.Enabled = True
            ' Label9 = "1" tells Timer4 to restart the cycling timers on the next match. Label8
            ' keeps the letter shown at resume for Timer6 to restore.
            Label9.Text = "1"
            Label8.Text = Label5.Text
            TextBox1.Enabled = True
            TextBox1.Focus()

        End If

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' Puts back the letter saved in Label8 at resume or at Ctrl+P, overwriting whatever Label5
        ' holds.
        Label5.Text = Label8.Text


    End Sub

    Private Sub Form2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saving on close applies only to a started test (Button1 disabled) that did not end by
        ' time-out (Label2 still "ano"), and only when the "preruseni" setting is "ano"; the
        ' default is off.
        If Button1.Enabled = False Then

            If Label2.Text = "ano" Then

                If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then

                    If Val(Label7.Text) > Val(Rekord().Text) Then Rekord().Text = Label7.Text
                    If Historie().Text <> "" Then Historie().Text = Label7.Text + ", " + Historie().Text Else Historie().Text = Label7.Text

                End If

            End If

        End If
        ' Restores Form1's player volume saved in Label16 at load, undoing any change made under
        ' "zmenahlasitosti". This runs even when no test was started.
        Form1.WMP1.settings.volume = Label16.Text

    End Sub

    Private Sub Form2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
     
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This form's own player loads Zvuk.mp3 from the program folder, and autoStart off holds
        ' it back until Timer4 plays it on a correct letter.
        WMP1.settings.autoStart = False
        WMP1.settings.volume = 100
        WMP1.URL = Application.StartupPath + "\Zvuk.mp3"

        ' Shows the current best score for comparison during the test.
        Label14.Text = Rekord().Text

        ' "hned" starts the test at once, with the same steps as Button1.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hned", "ne") = "ano" Then
            Timer1.Enabled = True
            Timer2.Enabled = True
            Timer3.Enabled = True
            Timer4.Enabled = True
            Timer5.Enabled = False
            Button1.Enabled = False
            Button2.Enabled = True
            CheckBox1.Enabled = True
            TextBox1.Enabled = True
            TextBox1.Focus()
            Panel7.Visible = True
            Label1.Visible = True

        End If

        ' Form1's volume is saved before it may be changed below, so the closing handler can
        ' restore it; reversing these steps would save the changed value instead.
        Label16.Text = Form1.WMP1.settings.volume

        If GetSetting(Application.ProductName, Form1.Label1.Text, "zmenahlasitosti", "ne") = "ano" Then

            ' "hlasitost2" defaults to 50, and the stored string is converted to the volume number
            ' on assignment.
            Form1.WMP1.settings.volume = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)
        End If
        ' From here on, any failing statement is skipped and the next one runs. For example, if
        ' RTF4 has too few lines, that control keeps its earlier color.
        On Error Resume Next
        ' The default preset under predefined mode keeps the designer colors. Any other choice
        ' reads color names from Form1.RTF4 by line index: 11 for the main background, 12 for
        ' panels and score labels, 13 for Panel2, 5 for label text and 6 for button text.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
        Else

            Me.BackColor = Color.FromName(Form1.RTF4.Lines(11))
            Label5.BackColor = Color.FromName(Form1.RTF4.Lines(11))
            TextBox1.BackColor = Color.FromName(Form1.RTF4.Lines(11))
            Panel1.BackColor = Color.FromName(Form1.RTF4.Lines(12))
            Panel5.BackColor = Color.FromName(Form1.RTF4.Lines(12))
            Panel7.BackColor = Color.FromName(Form1.RTF4.Lines(12))
            Label6.BackColor = Color.FromName(Form1.RTF4.Lines(12))
            Label7.BackColor = Color.FromName(Form1.RTF4.Lines(12))
            Label13.BackColor = Color.FromName(Form1.RTF4.Lines(12))
            Label14.BackColor = Color.FromName(Form1.RTF4.Lines(12))
            Panel2.BackColor = Color.FromName(Form1.RTF4.Lines(13))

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

        ' Runs after the skin, so "barvy" = "ne" overrides any skin colors with fixed greys and
        ' swaps PictureBox4 for PictureBox1.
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

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Ctrl+P toggles the check box. Changing Checked raises CheckedChanged, which runs its own
    ''' timer handling again after this block. Like the check box, it acts only during a test.
    ''' </summary>
    Private Sub PauzaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauzaToolStripMenuItem.Click

        ' The check box is enabled only between the start and the time-out or stop, so outside a
        ' test Ctrl+P does nothing.
        If CheckBox1.Enabled = False Then Exit Sub
        ' Net effect, traced: when paused, this block stops the timers, then setting Checked to
        ' False runs the handler's resume branch, so the test resumes. When running, it restarts
        ' timers, then Checked = True runs the pause branch, which stops them all. Either way the
        ' result matches clicking the box.
        If CheckBox1.Checked = True Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            TextBox1.Enabled = False
            CheckBox1.Checked = False
        ElseIf CheckBox1.Checked = False Then

            Timer4.Enabled = True
            Timer1.Enabled = True
            Label9.Text = "1"
            Label8.Text = Label5.Text
            TextBox1.Enabled = True
            TextBox1.Focus()
            CheckBox1.Checked = True
        Else
        End If

    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label1.Text = Label1.Text + " s"

    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub
End Class
