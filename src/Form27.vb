''' <summary>
''' Runs a timed typing test: a countdown ends the round, a stepping counter picks words from a
''' fixed table, and each word typed exactly adds one to the score. Button1_Click, or Load when
''' "hned" is on, starts the timers. Timer3 steps Label3, Timer2 turns Label3 into the target in
''' Label5 and switches itself off, and Timer4 counts matches in Label7 and re-enables Timer2. At
''' zero Timer1 shows Form28 or records the score in Form1 and closes. Label2, Label9 and Button1's
''' Enabled state act as flags shared across handlers, and GetSetting values control sound, volume,
''' colours and recording.
''' </summary>
Public Class Form27
    ''' <summary>
    ''' Each Timer1 tick takes one from the countdown in Label1 and one pixel off Panel7's height,
    ''' so the bar shrinks in step with the count; when the count reaches "0" the test ends.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Late binding turns both strings into numbers, so "60" minus "1" gives 59, stored back as
        ' "59"; a non-numeric label text would raise an InvalidCastException here.
        Label1.Text = Label1.Text - "1"
        Panel7.Height = Panel7.Height - 1
        ' This is a plain string compare, so the end is reached only when the count lands exactly
        ' on 0; Timer1 is disabled below, so this block runs once.
        If Label1.Text = "0" Then
            ' Label2 records whether the countdown ended the test. Setting it to "ne" before
            ' Close() makes FormClosing's Label2 = "ano" check fail, so a finished test's score is
            ' not recorded a second time there.
            Label2.Text = "ne"
            ' Settings are read from the per-user store under the application name, in a section
            ' named by Form1.Label1's text. With "konectestu" at its default "ano", Form28 is
            ' shown and this form stays open; only otherwise is the score recorded here and the
            ' form closed.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "konectestu", "ano") = "ano" Then
                Form28.Show()
            Else
                ' "vysledky" defaults to "ano", so scores are recorded unless that setting has
                ' been turned off.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "vysledky", "ano") = "ano" Then
                    ' Form1.TextBox8 holds the best score and is replaced only by a strictly
                    ' higher count; Val reads an empty or non-numeric box as 0, so a count of 0
                    ' never replaces an empty best.
                    If Val(Label7.Text) > Val(Form1.TextBox8.Text) Then
                        Form1.TextBox8.Text = Label7.Text
                    End If

                    ' Form1.TextBox7 keeps a comma-separated history with the newest first, e.g.
                    ' "12, 9" plus a new count of 15 becomes "15, 12, 9"; the empty check keeps a
                    ' leading ", " off the first entry.
                    If Form1.TextBox7.Text <> "" Then
                        Form1.TextBox7.Text = Label7.Text & ", " & Form1.TextBox7.Text
                    Else
                        Form1.TextBox7.Text = Label7.Text
                    End If
                End If
                ' Close() raises FormClosing, which also puts Form1's player volume back to the
                ' value saved in Load.
                Close()
            End If
            ' All five timers stop together, so after time is up no new word is picked, no counter
            ' advances and no typing is counted.
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            Label1.Visible = False
            ' With CheckBox1 disabled, the pause menu handler returns at once. Clearing the
            ' shortcut also keeps the key from reaching the menu item. Disabling Button2 removes
            ' the stop path once the test is over.
            TextBox1.Enabled = False
            CheckBox1.Enabled = False
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None
            Button2.Enabled = False
            ' The summary embeds the word count from Label7; it is written after Form28.Show(),
            ' and both refer to the same default Form28 instance, so the shown form receives the
            ' text.
            Form28.RichTextBox1.Text = "Druh testu: Slova - konfigurace původních Písmenek; časový limit: 60 sekund; počet napsaných slov: " & Label7.Text & " ; Tento soubor byl vytvořen aplikací Písmenka 2007 Pro."
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None
        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Timer2 picks the next target: it reads the number in Label3 and puts the matching word into
    ''' Label5. Each matching branch disables Timer2, so one word is chosen per enable. Timer3 keeps
    ''' stepping Label3 in between, so the next word depends on where that counter stands when
    ''' Timer2 fires. If Label3 holds anything outside "1" to "143", no branch matches, Label5 keeps
    ''' its word and Timer2 stays on to try again next tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The table has 143 entries compared as exact strings, so "01" would match nothing; some
        ' words repeat, e.g. "Žleby" appears for both "103" and "134".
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
        ' Timer3 and Timer5 both turn "143" into "1" inside the same handler, so this branch is
        ' reached only if Label3 already holds "143" when Timer2 fires; it yields the same word as
        ' "1" anyway.
        If Label3.Text = "143" Then
            Label5.Text = "milión"
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Starting the test enables the countdown, the word picker, the counter and the match checker,
    ''' and leaves Timer5 off. From here on, Button1 being disabled is how Button2_Click and
    ''' FormClosing tell that a test has begun. Load repeats these same steps for the "hned"
    ''' setting, so the two blocks have to be changed together.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Enabled = True
        Timer2.Enabled = True
        Timer3.Enabled = True
        Timer4.Enabled = True
        Timer5.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = True
        CheckBox1.Enabled = True
        TextBox1.Enabled = True
        ' Focus goes to the input box so typing can begin at once; the shrinking bar and the
        ' countdown label become visible only when the test starts.
        TextBox1.Focus()
        Panel7.Visible = True
        Label1.Visible = True
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
    End Sub

    ''' <summary>
    ''' Timer4 polls rather than reacting to keys: each tick compares the whole of TextBox1 with
    ''' Label5, so a word counts only when the box holds exactly that text with nothing before or
    ''' after it.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' testovat textové pole oproti vzoru

        If TextBox1.Text = Label5.Text Then
            ' Without this check, an empty box would match an empty Label5 before the first word
            ' is chosen and would be counted.
            If TextBox1.Text <> "" Then

                ' "zvuk" defaults to "ne", so the sound plays only when it is turned on; Load set
                ' autoStart off, so the file plays on a match and not when it is loaded.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "zvuk", "ne") = "ano" Then
                    WMP1.Ctlcontrols.play()
                End If

                ' Label9 stays "0" until the first resume. A resume restarts only Timer1 and
                ' Timer4, so the current word stays on screen. The first match after a resume then
                ' restarts every timer except Timer5, so Label3 keeps following Timer3's stepping.
                If Label9.Text = "0" Then
                    ' Late-bound addition turns "4" into 5. Clearing the box stops the same text
                    ' from counting again on the next Timer4 tick while Label5 still shows the old
                    ' word. Re-enabling Timer2 then fetches a new one.
                    Label7.Text = Label7.Text + 1
                    TextBox1.Text = ""
                    Timer2.Enabled = True
                Else
                    ' Counts and clears as in the branch above, then switches on the same set of
                    ' timers that Button1_Click enables, with Timer5 left off.
                    Label7.Text = Label7.Text + 1
                    TextBox1.Text = ""
                    Timer2.Enabled = True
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

    ''' <summary>
    ''' Before the start, with Button1 still enabled, this just closes the form, and FormClosing
    ''' records nothing because its Button1 check fails. During a test it opens Form29 and disables
    ''' CheckBox1 and the pause shortcut, so pausing is blocked while Form29 is open; this handler
    ''' itself stops no timers.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Button1.Enabled = True Then
            Close()
        Else
            Form29.Show()
            CheckBox1.Enabled = False
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None
        End If
    End Sub

    ''' <summary>
    ''' Timer3 advances Label3 by one per tick through late-bound addition, so "7" becomes 8. A
    ''' value of "143" is turned into "1" in the same handler, so Label3 cycles from 1 to 142.
    ''' </summary>
    Private Sub Timer3_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Label3.Text = Label3.Text + 1
        If Label3.Text = "143" Then
            Label3.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Timer5 runs a second counter in Label4 with the same 1-to-142 wrap and copies it into
    ''' Label3, so while it runs it also drives the word choice. Every start path, and the
    ''' post-resume restart in Timer4_Tick, sets it off.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Label4.Text = Label4.Text + 1
        If Label4.Text = "143" Then
            Label4.Text = "1"
        End If
        Label3.Text = Label4.Text
    End Sub

    ''' <summary>
    ''' Checking the box pauses the test: all five timers stop and the input box is locked, so
    ''' neither the time nor the words move. Unchecking resumes only Timer1 and Timer4 and saves the
    ''' current word in Label8.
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
            Timer4.Enabled = True
            Timer1.Enabled = True
            ' Nothing in this form sets Label9 back to "0", so after the first resume every match
            ' takes the fuller restart branch in Timer4_Tick.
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

    ''' <summary>
    ''' Each tick copies Label8 into Label5. Label8 is set only on resume, so while Timer6 runs, any
    ''' word Timer2 picks is replaced by the saved word on Timer6's next tick.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Label5.Text = Label8.Text
    End Sub

    ''' <summary>
    ''' If a test was running and was not ended by the countdown (Label2 still "ano"), the count is
    ''' recorded only when "preruseni" is "ano". Its default is "ne", so stopped tests are left out
    ''' unless that setting is on. The recording steps are the same as in Timer1_Tick's end branch.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Button1.Enabled = False Then
            If Label2.Text = "ano" Then
                If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                    If Val(Label7.Text) > Val(Form1.TextBox8.Text) Then
                        Form1.TextBox8.Text = Label7.Text
                    End If

                    If Form1.TextBox7.Text <> "" Then
                        Form1.TextBox7.Text = Label7.Text & ", " & Form1.TextBox7.Text
                    Else
                        Form1.TextBox7.Text = Label7.Text
                    End If
                End If
            End If
        End If
        ' Puts back the Form1 player volume that Load saved in Label16; this runs on every close,
        ' started or not, and undoes the "zmenahlasitosti" change. Label16's text is converted
        ' back to a number implicitly.
        Form1.WMP1.settings.volume = Label16.Text
    End Sub

    Private Sub Form2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

    End Sub

    ''' <summary>
    ''' Load sets up the sound, shows the best score, optionally starts the test at once, adjusts
    ''' Form1's volume and applies the colour scheme, in that order.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WMP1.settings.autoStart = False
        WMP1.settings.volume = 100
        ' The sound file is expected in the executable's folder; with autoStart off, setting the
        ' URL does not start playback.
        WMP1.URL = Application.StartupPath & "\Zvuk.mp3"
        ' Label14 shows the best score as it stood when the form opened; a new best in this run
        ' does not update it.
        Label14.Text = Form1.TextBox8.Text
        ' "hned" defaults to "ne"; when it is "ano", the test starts without a click, using the
        ' same steps as Button1_Click.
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
        ' Form1's volume is saved before any change so FormClosing can restore it; this read has
        ' to stay ahead of the change below.
        Label16.Text = Form1.WMP1.settings.volume
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zmenahlasitosti", "ne") = "ano" Then
            ' "hlasitost2" falls back to 50 when missing; GetSetting returns a string, which is
            ' converted implicitly to the volume.
            Form1.WMP1.settings.volume = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)
        End If
        ' From here to the end of Load, any runtime error moves on to the next statement, so a
        ' missing line in Form1.RTF4 leaves that control's colour unchanged instead of stopping
        ' the form from loading.
        On Error Resume Next
        ' Colours come from Form1.RTF4 unless the skin mode is "preddef" and the predefined skin
        ' is the default one; with no saved settings, both defaults hold and the designer colours
        ' stay.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then

        Else

            ' RTF4 line indexes are zero-based. Index 14 gives the background of the form, the
            ' target label and the input box; 15 the panels and score labels; 16 Panel2; 5 the
            ' label and checkbox text; 6 the button text. Each line is read as a colour name by
            ' Color.FromName.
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
        ' "barvy" set to "ne" replaces the backgrounds with a fixed grey scheme; it runs after the
        ' skin block, so it wins, but it leaves the text colours the skin set on the other labels,
        ' CheckBox1 and the buttons.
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
            ' The grey scheme also swaps PictureBox4 for PictureBox1 and makes Label10's text
            ' black.
            PictureBox4.Visible = False
            PictureBox1.Visible = True
            Label10.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PauzaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauzaToolStripMenuItem.Click
        ' CheckBox1 is disabled before the start, after the end and while the stop dialog is open.
        If CheckBox1.Enabled = False Then Exit Sub
        ' Changing CheckBox1.Checked raises CheckedChanged, which runs its own pause or resume
        ' steps after the lines here. So this branch ends with the test resumed (the handler sees
        ' False), and the branch below ends with it paused.
        If CheckBox1.Checked = True Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            TextBox1.Enabled = False
            CheckBox1.Checked = False
        Else
            If CheckBox1.Checked = False Then
                Timer4.Enabled = True
                Timer1.Enabled = True
                Label9.Text = "1"
                Label8.Text = Label5.Text
                TextBox1.Enabled = True
                TextBox1.Focus()
                CheckBox1.Checked = True
            Else

            End If
        End If
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label1.Text = Label1.Text & " s"
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub
End Class
