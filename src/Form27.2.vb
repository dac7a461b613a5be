''' <summary>
''' Runs a timed typing drill. After the start, a countdown in Label1 ticks down and Panel7 shrinks
''' while the user types the word shown in Label5 into TextBox1, and each non-empty exact match adds
''' one to the count in Label7. Words come from a fixed numbered list: Timer3, and Timer5 once it is
''' enabled, keep cycling a number in Label3, and the one-shot Timer2 turns whatever number it finds
''' into the next word, so the choice depends on timing. Pausing stops all five timers, and resuming
''' restarts only Timer1 and Timer4 until the next match restarts the rest. Options are read with
''' GetSetting under the section named by Form1.Label1.Text, and results go back into Form1's text
''' boxes.
''' </summary>
Public Class Form27

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Both operands are strings, so the minus operator converts them to numbers and stores the
        ' result back as text; for example "60" becomes "59". The count drops by one per Timer1
        ' tick, so the tick interval and the label's starting text together set the test length.
        Label1.Text = Label1.Text - "1"
        ' Panel7 shrinks by one pixel per countdown tick, giving a bar that shortens as time runs
        ' out.
        Panel7.Height = Panel7.Height - 1
        ' This is a string comparison, so the end branch fires only when the subtraction yields
        ' exactly zero. It runs once, because Timer1 is disabled inside it.
        If Label1.Text = "0" Then
            ' Marks the run as finished. FormClosing records results only while Label2 holds
            ' "ano", so closing the form after this point does not record the same run a second
            ' time.
            Label2.Text = "ne"
            ' When the "konectestu" setting is "ano" (the default), Form28 is shown and this form
            ' stays open. Otherwise the results are recorded here, if that is enabled, and the
            ' form closes.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "konectestu", "ano") = "ano" Then
                Form28.Show()
            Else

                ' When the "vysledky" setting is "ano" (the default), the count is copied into
                ' Form1: TextBox8 keeps the best count and TextBox7 a comma-separated history.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "vysledky", "ano") = "ano" Then
                    ' Val turns an empty or non-numeric best into 0, so any positive count
                    ' replaces an empty TextBox8. For example, a count of 23 against a stored 19
                    ' makes the best 23, while 15 against 19 leaves it unchanged.
                    If Val(Label7.Text) > Val(Form1.TextBox8.Text) Then
                        Form1.TextBox8.Text = Label7.Text
                    End If
                    ' The newest result goes first. With TextBox7 holding "12, 9" and a count of
                    ' 15, it becomes "15, 12, 9". The empty case exists to avoid a leading comma.
                    If Form1.TextBox7.Text <> "" Then
                        Form1.TextBox7.Text = Label7.Text + ", " + Form1.TextBox7.Text
                    Else
                        Form1.TextBox7.Text = Label7.Text
                    End If
                End If
                ' Close does not leave the handler, so the disabling steps below still run in this
                ' branch as well.
                Close()
            End If
            ' Stops every timer and locks typing, the pause checkbox and the stop button, so
            ' nothing more is counted after time runs out. In the Form28 branch this form stays
            ' visible in this frozen state.
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            Label1.Visible = False
            TextBox1.Enabled = False
            CheckBox1.Enabled = False
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None
            Button2.Enabled = False
            ' Writes the summary into Form28's RichTextBox1 using the count from Label7. It is
            ' assigned in both branches, and in the first one Form28 has already been shown.
            Form28.RichTextBox1.Text = "Druh testu: Slova - uživatelsky definovaná konfigurace; časový limit: 60 sekund; počet napsaných slov: " + Label7.Text + " ; Tento soubor byl vytvořen aplikací Písmenka 2007 Pro."
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None
        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Turns the number in Label3 into the word to type and writes it to Label5, then disables
    ''' itself so the word stays put until Timer4 re-arms it after a correct answer. Only one branch
    ''' can match, because Label3 holds a single value. If Label3 matches no branch, Label5 is left
    ''' unchanged and Timer2 stays enabled, trying again on each tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        If Label3.Text = "1" Then
            Label5.Text = "milión"
            Timer2.Enabled = False
        End If
        If Label3.Text = "2" Then
            Label5.Text = "úkol"
            Timer2.Enabled = False
        End If
        If Label3.Text = "3" Then
            Label5.Text = "Čau"
            Timer2.Enabled = False
        End If
        If Label3.Text = "4" Then
            Label5.Text = "půlnoc"
            Timer2.Enabled = False
        End If
        If Label3.Text = "5" Then
            Label5.Text = "loďka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "6" Then
            Label5.Text = "vzducholoď"
            Timer2.Enabled = False
        End If
        If Label3.Text = "7" Then
            Label5.Text = "sáňky"
            Timer2.Enabled = False
        End If
        If Label3.Text = "8" Then
            Label5.Text = "Třeboň"
            Timer2.Enabled = False
        End If
        If Label3.Text = "9" Then
            Label5.Text = "pondělí"
            Timer2.Enabled = False
        End If
        If Label3.Text = "10" Then
            Label5.Text = "úterý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "11" Then
            Label5.Text = "středa"
            Timer2.Enabled = False
        End If
        If Label3.Text = "12" Then
            Label5.Text = "čtvrtek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "13" Then
            Label5.Text = "pátek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "14" Then
            Label5.Text = "sobota"
            Timer2.Enabled = False
        End If
        If Label3.Text = "15" Then
            Label5.Text = "neděle"
            Timer2.Enabled = False
        End If
        If Label3.Text = "16" Then
            Label5.Text = "leden"
            Timer2.Enabled = False
        End If
        If Label3.Text = "17" Then
            Label5.Text = "únor"
            Timer2.Enabled = False
        End If
        If Label3.Text = "18" Then
            Label5.Text = "březen"
            Timer2.Enabled = False
        End If
        If Label3.Text = "19" Then
            Label5.Text = "duben"
            Timer2.Enabled = False
        End If
        If Label3.Text = "20" Then
            Label5.Text = "květen"
            Timer2.Enabled = False
        End If
        If Label3.Text = "21" Then
            Label5.Text = "červen"
            Timer2.Enabled = False
        End If
        If Label3.Text = "22" Then
            Label5.Text = "červenec"
            Timer2.Enabled = False
        End If
        If Label3.Text = "23" Then
            Label5.Text = "srpen"
            Timer2.Enabled = False
        End If
        If Label3.Text = "24" Then
            Label5.Text = "září"
            Timer2.Enabled = False
        End If
        If Label3.Text = "25" Then
            Label5.Text = "říjen"
            Timer2.Enabled = False
        End If
        If Label3.Text = "26" Then
            Label5.Text = "listopad"
            Timer2.Enabled = False
        End If
        If Label3.Text = "27" Then
            Label5.Text = "prosinec"
            Timer2.Enabled = False
        End If
        If Label3.Text = "28" Then
            Label5.Text = "ústa"
            Timer2.Enabled = False
        End If
        If Label3.Text = "29" Then
            Label5.Text = "hruď"
            Timer2.Enabled = False
        End If
        If Label3.Text = "30" Then
            Label5.Text = "bydlet"
            Timer2.Enabled = False
        End If
        If Label3.Text = "31" Then
            Label5.Text = "obyvatel"
            Timer2.Enabled = False
        End If
        If Label3.Text = "32" Then
            Label5.Text = "byt"
            Timer2.Enabled = False
        End If
        If Label3.Text = "33" Then
            Label5.Text = "příbytek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "34" Then
            Label5.Text = "nábytek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "35" Then
            Label5.Text = "dobytek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "36" Then
            Label5.Text = "obyčej"
            Timer2.Enabled = False
        End If
        If Label3.Text = "37" Then
            Label5.Text = "bystrý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "38" Then
            Label5.Text = "bylina"
            Timer2.Enabled = False
        End If
        If Label3.Text = "39" Then
            Label5.Text = "kobyla"
            Timer2.Enabled = False
        End If
        If Label3.Text = "40" Then
            Label5.Text = "býk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "41" Then
            Label5.Text = "Přibyslav"
            Timer2.Enabled = False
        End If
        If Label3.Text = "42" Then
            Label5.Text = "slyšet"
            Timer2.Enabled = False
        End If
        If Label3.Text = "43" Then
            Label5.Text = "mlýn"
            Timer2.Enabled = False
        End If
        If Label3.Text = "44" Then
            Label5.Text = "blýskat se"
            Timer2.Enabled = False
        End If
        If Label3.Text = "45" Then
            Label5.Text = "polykat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "46" Then
            Label5.Text = "plynout"
            Timer2.Enabled = False
        End If
        If Label3.Text = "47" Then
            Label5.Text = "plýtvat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "48" Then
            Label5.Text = "lýtko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "49" Then
            Label5.Text = "lýko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "50" Then
            Label5.Text = "lyže"
            Timer2.Enabled = False
        End If
        If Label3.Text = "51" Then
            Label5.Text = "pelyněk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "52" Then
            Label5.Text = "slynout"
            Timer2.Enabled = False
        End If
        If Label3.Text = "53" Then
            Label5.Text = "plyš"
            Timer2.Enabled = False
        End If
        If Label3.Text = "54" Then
            Label5.Text = "plytký"
            Timer2.Enabled = False
        End If
        If Label3.Text = "55" Then
            Label5.Text = "mýval"
            Timer2.Enabled = False
        End If
        If Label3.Text = "56" Then
            Label5.Text = "mýlit se"
            Timer2.Enabled = False
        End If
        If Label3.Text = "57" Then
            Label5.Text = "zamykat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "58" Then
            Label5.Text = "smýčit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "59" Then
            Label5.Text = "pytel"
            Timer2.Enabled = False
        End If
        If Label3.Text = "60" Then
            Label5.Text = "pyšná"
            Timer2.Enabled = False
        End If
        If Label3.Text = "61" Then
            Label5.Text = "netopýr"
            Timer2.Enabled = False
        End If
        If Label3.Text = "62" Then
            Label5.Text = "slepýš"
            Timer2.Enabled = False
        End If
        If Label3.Text = "63" Then
            Label5.Text = "kopyto"
            Timer2.Enabled = False
        End If
        If Label3.Text = "64" Then
            Label5.Text = "klopýtat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "65" Then
            Label5.Text = "třpytit se"
            Timer2.Enabled = False
        End If
        If Label3.Text = "66" Then
            Label5.Text = "sýkora"
            Timer2.Enabled = False
        End If
        If Label3.Text = "67" Then
            Label5.Text = "sysel"
            Timer2.Enabled = False
        End If
        If Label3.Text = "68" Then
            Label5.Text = "sýček"
            Timer2.Enabled = False
        End If
        If Label3.Text = "69" Then
            Label5.Text = "syčet"
            Timer2.Enabled = False
        End If
        If Label3.Text = "70" Then
            Label5.Text = "sypat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "71" Then
            Label5.Text = "vysoký"
            Timer2.Enabled = False
        End If
        If Label3.Text = "72" Then
            Label5.Text = "vydra"
            Timer2.Enabled = False
        End If
        If Label3.Text = "73" Then
            Label5.Text = "zvykat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "74" Then
            Label5.Text = "žvýkat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "75" Then
            Label5.Text = "výskat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "76" Then
            Label5.Text = "brzy"
            Timer2.Enabled = False
        End If
        If Label3.Text = "77" Then
            Label5.Text = "jazyk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "78" Then
            Label5.Text = "nazývat se"
            Timer2.Enabled = False
        End If
        If Label3.Text = "79" Then
            Label5.Text = "glóbus"
            Timer2.Enabled = False
        End If
        If Label3.Text = "80" Then
            Label5.Text = "Merkur"
            Timer2.Enabled = False
        End If
        If Label3.Text = "81" Then
            Label5.Text = "Venuše"
            Timer2.Enabled = False
        End If
        If Label3.Text = "82" Then
            Label5.Text = "Země"
            Timer2.Enabled = False
        End If
        If Label3.Text = "83" Then
            Label5.Text = "Mars"
            Timer2.Enabled = False
        End If
        If Label3.Text = "84" Then
            Label5.Text = "Jupiter"
            Timer2.Enabled = False
        End If
        If Label3.Text = "85" Then
            Label5.Text = "Saturn"
            Timer2.Enabled = False
        End If
        If Label3.Text = "86" Then
            Label5.Text = "Uran"
            Timer2.Enabled = False
        End If
        If Label3.Text = "87" Then
            Label5.Text = "Neptun"
            Timer2.Enabled = False
        End If
        If Label3.Text = "88" Then
            Label5.Text = "Pluto"
            Timer2.Enabled = False
        End If
        If Label3.Text = "89" Then
            Label5.Text = "účet"
            Timer2.Enabled = False
        End If
        If Label3.Text = "90" Then
            Label5.Text = "Sněžka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "91" Then
            Label5.Text = "Kleť"
            Timer2.Enabled = False
        End If
        If Label3.Text = "92" Then
            Label5.Text = "Česká Lípa"
            Timer2.Enabled = False
        End If
        If Label3.Text = "93" Then
            Label5.Text = "hleď"
            Timer2.Enabled = False
        End If
        If Label3.Text = "94" Then
            Label5.Text = "poleť"
            Timer2.Enabled = False
        End If
        If Label3.Text = "95" Then
            Label5.Text = "New York"
            Timer2.Enabled = False
        End If
        If Label3.Text = "96" Then
            Label5.Text = "Čína"
            Timer2.Enabled = False
        End If
        If Label3.Text = "97" Then
            Label5.Text = "Maďarsko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "98" Then
            Label5.Text = "Švýcarsko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "99" Then
            Label5.Text = "Švédsko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "100" Then
            Label5.Text = "Španělsko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "101" Then
            Label5.Text = "Česko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "102" Then
            Label5.Text = "Žilina"
            Timer2.Enabled = False
        End If
        If Label3.Text = "103" Then
            Label5.Text = "Žleby"
            Timer2.Enabled = False
        End If
        If Label3.Text = "104" Then
            Label5.Text = "Ťapka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "105" Then
            Label5.Text = "U.S.A."
            Timer2.Enabled = False
        End If
        If Label3.Text = "106" Then
            Label5.Text = "Šternberk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "107" Then
            Label5.Text = "Český Těšín"
            Timer2.Enabled = False
        End If
        If Label3.Text = "108" Then
            Label5.Text = "Číměř"
            Timer2.Enabled = False
        End If
        If Label3.Text = "109" Then
            Label5.Text = "Čelákovice"
            Timer2.Enabled = False
        End If
        If Label3.Text = "110" Then
            Label5.Text = "Ámos"
            Timer2.Enabled = False
        End If
        If Label3.Text = "111" Then
            Label5.Text = "Nové Údolí"
            Timer2.Enabled = False
        End If
        If Label3.Text = "112" Then
            Label5.Text = "Šlapanov"
            Timer2.Enabled = False
        End If
        If Label3.Text = "113" Then
            Label5.Text = "Špičák"
            Timer2.Enabled = False
        End If
        If Label3.Text = "114" Then
            Label5.Text = "Štěpánov"
            Timer2.Enabled = False
        End If
        If Label3.Text = "115" Then
            Label5.Text = "Štiřín"
            Timer2.Enabled = False
        End If
        If Label3.Text = "116" Then
            Label5.Text = "Štramberk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "117" Then
            Label5.Text = "Šumperk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "118" Then
            Label5.Text = "Švihov"
            Timer2.Enabled = False
        End If
        If Label3.Text = "119" Then
            Label5.Text = "Třešť"
            Timer2.Enabled = False
        End If
        If Label3.Text = "120" Then
            Label5.Text = "Ústí nad Labem"
            Timer2.Enabled = False
        End If
        If Label3.Text = "121" Then
            Label5.Text = "Újezd"
            Timer2.Enabled = False
        End If
        If Label3.Text = "122" Then
            Label5.Text = "Úvaly"
            Timer2.Enabled = False
        End If
        If Label3.Text = "123" Then
            Label5.Text = "Žamberk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "124" Then
            Label5.Text = "Žacléř"
            Timer2.Enabled = False
        End If
        If Label3.Text = "125" Then
            Label5.Text = "Žabovřesky"
            Timer2.Enabled = False
        End If
        If Label3.Text = "126" Then
            Label5.Text = "Žďár"
            Timer2.Enabled = False
        End If
        If Label3.Text = "127" Then
            Label5.Text = "Žebrák"
            Timer2.Enabled = False
        End If
        If Label3.Text = "128" Then
            Label5.Text = "Želetava"
            Timer2.Enabled = False
        End If
        If Label3.Text = "129" Then
            Label5.Text = "Želivka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "130" Then
            Label5.Text = "Úhlava"
            Timer2.Enabled = False
        End If
        If Label3.Text = "131" Then
            Label5.Text = "Úslava"
            Timer2.Enabled = False
        End If
        If Label3.Text = "132" Then
            Label5.Text = "Plzeň"
            Timer2.Enabled = False
        End If
        If Label3.Text = "133" Then
            Label5.Text = "Žirovnice"
            Timer2.Enabled = False
        End If
        If Label3.Text = "134" Then
            Label5.Text = "Žleby"
            Timer2.Enabled = False
        End If
        If Label3.Text = "135" Then
            Label5.Text = "Žumberk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "136" Then
            Label5.Text = "Žlutice"
            Timer2.Enabled = False
        End If
        If Label3.Text = "137" Then
            Label5.Text = "můj kůň"
            Timer2.Enabled = False
        End If
        If Label3.Text = "138" Then
            Label5.Text = "ďábelský"
            Timer2.Enabled = False
        End If
        If Label3.Text = "139" Then
            Label5.Text = "kódovat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "140" Then
            Label5.Text = "můj úděl"
            Timer2.Enabled = False
        End If
        If Label3.Text = "141" Then
            Label5.Text = "chlór"
            Timer2.Enabled = False
        End If
        If Label3.Text = "142" Then
            Label5.Text = "Írán"
            Timer2.Enabled = False
        End If
        If Label3.Text = "143" Then
            Label5.Text = "milión"
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Starts the test: the countdown, word picking, number cycling and answer polling all begin
    ''' together. The start button is disabled, and FormClosing and Button2 later read that as "test
    ''' in progress".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Timer1.Enabled = True
        Timer2.Enabled = True
        Timer3.Enabled = True
        Timer4.Enabled = True
        ' Timer5 stays off at the start, so Timer3 alone drives Label3 until the resume path in
        ' Timer4_Tick turns Timer5 on.
        Timer5.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = True
        CheckBox1.Enabled = True
        TextBox1.Enabled = True
        TextBox1.Focus()
        Panel7.Visible = True
        Label1.Visible = True

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' Polls the text box on each tick rather than reacting to key presses, so a match counts as
    ''' soon as TextBox1 equals the shown word, with no Enter needed.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        If TextBox1.Text = Label5.Text Then
            ' If Label5 were empty, an empty box would equal it and would be counted again on
            ' every tick. This guard prevents that.
            If TextBox1.Text <> "" Then
                ' Sound is opt-in: the "zvuk" setting defaults to "ne", and the player was loaded
                ' with the sound file in Form2_Load.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "zvuk", "ne") = "ano" Then
                    WMP1.Ctlcontrols.play()
                End If
                ' Label9 is "0" in a run that has never been paused. Once a resume sets it to "1",
                ' every match takes the Else branch.
                If Label9.Text = "0" Then
                    ' A string plus a number adds numerically, so "4" becomes "5".
                    Label7.Text = Label7.Text + 1
                    TextBox1.Text = ""
                    ' Re-arming Timer2 makes it pick the next word on its next tick from whatever
                    ' number Label3 holds at that moment. Because Label3 keeps changing, the next
                    ' word depends on the timing of the answer.
                    Timer2.Enabled = True
                Else
                    ' After a resume only Timer1 and Timer4 were running, so this restarts all
                    ' five timers. That now includes Timer5, which from then on also writes
                    ' Label3.
                    Label7.Text = Label7.Text + 1
                    TextBox1.Text = ""
                    Timer2.Enabled = True
                    Timer1.Enabled = True
                    Timer2.Enabled = True
                    Timer3.Enabled = True
                    Timer4.Enabled = True
                    Timer5.Enabled = True
                End If

            End If
        End If
    End Sub


    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    ''' <summary>
    ''' Before the start, this simply closes the form. During a test it opens Form29 with Show,
    ''' which is modeless, so the timers keep running; it also locks the pause checkbox and its
    ''' shortcut while that form is open.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Button1.Enabled = True Then
            Me.Close()
        Else
            Form29.Show()
            CheckBox1.Enabled = False
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None
        End If
    End Sub

    ''' <summary>
    ''' This is the handler wired to Timer3.Tick. It advances Label3 by one per tick: "142" plus one
    ''' gives "143", which is reset to "1" in the same tick.
    ''' </summary>
    Private Sub Timer3_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        Label3.Text = Label3.Text + 1
        If Label3.Text = "143" Then
            Label3.Text = "1"
        End If

    End Sub

    ''' <summary>
    ''' Runs the same cycle on Label4 and copies the result into Label3. Once Timer5 is on, it and
    ''' Timer3 both advance Label3, and each Timer5 tick replaces Label3 with Label4's own count.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Label4.Text = Label4.Text + 1
        If Label4.Text = "143" Then
            Label4.Text = "1"
        End If
        Label3.Text = Label4.Text
    End Sub

    ''' <summary>
    ''' Checked means paused: every timer stops and typing is blocked, while the current word and
    ''' count stay as they are.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            TextBox1.Enabled = False
        End If

        If CheckBox1.Checked = False Then

            ' Resuming restarts only the countdown and answer polling. Timer2, Timer3 and Timer5
            ' stay off, so the current word remains until the next match re-arms them through the
            ' Else branch in Timer4_Tick.
            Timer4.Enabled = True
            Timer1.Enabled = True
            ' Marks that a resume has happened. No code in this form sets Label9 back to "0".
            Label9.Text = "1"
            ' Saves the current word in Label8; Timer6_Tick copies Label8 back into Label5
            ' whenever it ticks.
            Label8.Text = Label5.Text
            TextBox1.Enabled = True
            TextBox1.Focus()
        End If

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Timer6 is not enabled or disabled anywhere in this form's code, so its designer setting
    ''' alone decides whether this copy runs.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Label5.Text = Label8.Text
    End Sub

    ''' <summary>
    ''' Runs on every close, including the Close call in Timer1_Tick and Button2 before the start.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Results of an interrupted test are recorded only when the test was started (Button1
        ' disabled) and has not yet ended (Label2 still "ano").
        If Button1.Enabled = False Then
            If Label2.Text = "ano" Then
                ' The "preruseni" setting defaults to "ne", so an interrupted run is recorded only
                ' when the user opted in. The steps match the normal end in Timer1_Tick.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                    If Val(Label7.Text) > Val(Form1.TextBox8.Text) Then
                        Form1.TextBox8.Text = Label7.Text
                    End If
                    If Form1.TextBox7.Text <> "" Then
                        Form1.TextBox7.Text = Label7.Text + ", " + Form1.TextBox7.Text
                    Else
                        Form1.TextBox7.Text = Label7.Text
                    End If

                End If
            End If
        End If
        ' Restores the Form1 player volume saved in Form2_Load, converting Label16's text back to
        ' a number. This undoes the optional volume change on every close.
        Form1.WMP1.settings.volume = Label16.Text
    End Sub

    Private Sub Form2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress


    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Prepares this form's own player with the sound file from the application folder, without
        ' playing it; Timer4_Tick plays it on each correct word when sound is enabled.
        WMP1.settings.autoStart = False
        WMP1.settings.volume = 100
        WMP1.URL = Application.StartupPath & "\Zvuk.mp3"

        ' Shows the best count stored in Form1.TextBox8.
        Label14.Text = Form1.TextBox8.Text
        ' Setting "barvy" to "ne" replaces the colored look with gray tones and swaps PictureBox4
        ' for PictureBox1.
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
        ' With "hned" set to "ano" the test starts at load, using the same steps as Button1_Click.
        ' Both blocks need to change together to keep the two start paths alike.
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
        ' Keeps Form1's current volume so FormClosing can restore it. It has to be read before the
        ' optional change below.
        Label16.Text = Form1.WMP1.settings.volume
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zmenahlasitosti", "ne") = "ano" Then
            ' GetSetting returns the stored string or the default 50, and the assignment converts
            ' it to a number.
            Form1.WMP1.settings.volume = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)
        End If

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Toggles pause from the menu item or its shortcut. Setting CheckBox1.Checked at the end of
    ''' each branch raises CheckedChanged, which runs after the branch's own steps and decides the
    ''' outcome. From the paused, checked state the form ends up resumed, and from the running state
    ''' it ends up paused.
    ''' </summary>
    Private Sub PauzaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauzaToolStripMenuItem.Click
        ' CheckBox1 is disabled before the start, after the end and while the stop dialog is open.
        If CheckBox1.Enabled = False Then Exit Sub
        If CheckBox1.Checked = True Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            TextBox1.Enabled = False
            ' Unchecking raises CheckedChanged, which restarts Timer1 and Timer4 right after the
            ' steps above stopped them.
            CheckBox1.Checked = False
        Else
            If CheckBox1.Checked = False Then
                Timer4.Enabled = True
                Timer1.Enabled = True
                Label9.Text = "1"
                Label8.Text = Label5.Text
                TextBox1.Enabled = True
                TextBox1.Focus()
                ' Checking raises CheckedChanged, which stops all timers right after the steps
                ' above started two of them.
                CheckBox1.Checked = True
            Else

            End If
        End If
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label1.Text = Label1.Text + " s"
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub
End Class
