''' <summary>
''' Test form for the medium word list. The running state lives in controls rather than fields.
''' Label1 holds the seconds left. Label3 holds the index of the next word and Label4 the index
''' counted before the start. Label5 holds the word on screen and Label7 the number of correct
''' words. Label9 is "1" after a resume. Label2 is "ne" once time has run out. Label8 holds the word
''' saved at resume and Label16 the saved player volume. Any code that reads these must keep them as
''' plain integer text or "ano"/"ne".
''' </summary>
Public Class Form18
    ''' <summary>
    ''' Ticks once a second (Interval 1000) while the test runs. Pausing disables this timer, so the
    ''' countdown and the bar freeze with it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Both operands are strings, so VB subtracts them as numbers and writes the result back as
        ' text. For example, "60" - "1" gives 59, stored as "59".
        Label1.Text = Label1.Text - "1"
        ' Panel7 starts 60 pixels high and loses one pixel per tick, so its height tracks the
        ' seconds left. With 45 s left it is 45 pixels high.
        Panel7.Height = Panel7.Height - 1
        ' This is a string comparison. It fires only because Label1 starts at "60" and steps down
        ' by exactly 1. Any other start value or step must still land on "0".
        If Label1.Text = "0" Then
            ' This has to happen before either Me.Close below. FormClosing records an interrupted
            ' test only while Label2 is "ano". Setting "ne" first keeps a finished test from being
            ' counted a second time there.
            Label2.Text = "ne"
            ' "konectestu" defaults to "ano". This branch shows Form19 and leaves this form open.
            ' It writes neither the record nor the history here.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "konectestu", "ano") = "ano" Then
                ' Form19 is a default instance, so this opens the one shared window. Show does not
                ' wait for that window to close. The rest of this handler still runs within the
                ' same tick, including the timer shutdown and the summary text below. Each Windows
                ' Forms timer raises Tick on the UI thread, so no other tick handler runs until
                ' this one returns.
                Form19.Show()
            ElseIf GetSetting(Application.ProductName, Form1.Label1.Text, "vysledky", "ano") = "ano" Then
                ' Val compares the values as numbers. As strings, "9" would beat "12". An empty
                ' record gives Val = 0, so any result above 0 replaces it.
                If Val(Label7.Text) > Val(Form1.TextBox4.Text) Then
                    ' A tie does not count as a new record. With Label7 "12" and TextBox4 "12" the
                    ' test is 12 > 12, which is false, so the old record stays. The value stored
                    ' is the raw Label7 text, not the Val result.
                    Form1.TextBox4.Text = Label7.Text
                End If
                ' The history is newest first and comma-separated. Label7 "12" with history "9,
                ' 15" becomes "12, 9, 15". An empty history takes the bare count, with no leading
                ' comma.
                If Form1.TextBox3.Text <> "" Then
                    ' All three operands here are strings, so "+" joins them instead of adding.
                    ' The new count goes in front. FormClosing prepends in the same way, so both
                    ' writers keep the list newest first.
                    Form1.TextBox3.Text = Label7.Text + ", " + Form1.TextBox3.Text
                Else
                    ' With Label7 "5" and an empty history, the history becomes just "5". The next
                    ' finished test then takes the branch above and adds ", " before the older
                    ' entries.
                    Form1.TextBox3.Text = Label7.Text
                End If

                ' Close raises FormClosing before returning, and Label2 is already "ne" by then.
                ' The statements after this If still run afterwards.
                Me.Close()
            Else
                ' This is the branch where neither "konectestu" nor "vysledky" is "ano".
                ' FormClosing then finds Label2 already set to "ne" and skips its own recording
                ' too. So in this case the count from this test is written neither to TextBox4 nor
                ' to TextBox3 of Form1.
                Me.Close()
            End If
            ' All five timers must stop. In the Form19 branch the form stays open. Timer1 would
            ' then go on to "-1" and never match "0" again, and Timer4 would keep scoring input.
            Timer1.Enabled = False
            ' Timer2 may still be enabled if a correct word was entered just before the end.
            ' Stopping it keeps Label5 fixed at the last word in the window left open for Form19.
            Timer2.Enabled = False
            ' Timer3 would otherwise keep stepping Label3 every 100 ms behind the finished test.
            ' With Timer3 off, the index stays where it ended.
            Timer3.Enabled = False
            ' Timer4 would otherwise go on comparing TextBox1 with Label5 every 10 ms. It could
            ' then raise Label7 after the summary text below has already been built from it.
            Timer4.Enabled = False
            Timer5.Enabled = False
            ' Ctrl+P is removed so the Pauza menu handler cannot restart the timers after the end.
            Label1.Visible = False
            ' With TextBox1 disabled, nothing more can be typed in the window left open for
            ' Form19. The last text entered stays visible.
            TextBox1.Enabled = False
            ' A disabled CheckBox1 also makes PauzaToolStripMenuItem_Click leave at its first
            ' check. So neither the box nor the menu item can pause or resume a finished test.
            CheckBox1.Enabled = False
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None
            ' With Button2 disabled, Button2_Click cannot run after time is up. Form20 can then no
            ' longer be opened from this form.
            Button2.Enabled = False
            ' The summary for Form19 is built from Label7 as it stands when time runs out. It is
            ' written in every branch. Form19 is the same default instance shown above, so the
            ' text lands in that open window.
            Form19.RichTextBox1.Text = "Druh testu: Slova - středně těžká konfigurace; časový limit: 60 sekund; " & _
            "počet napsaných slov: " & Label7.Text & _
            " ; Tento soubor byl vytvořen aplikací Písmenka 2007 Pro."
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None

        End If


    End Sub

    ''' <summary>
    ''' Clicking Label3 does nothing here. The label's text serves as the word index that
    ''' Timer3_Tick_1 and Timer5_Tick write and Timer2_Tick reads.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Fixed word table keyed by the text in Label3. Each match sets Label5 and switches Timer2
    ''' off, so one enable of Timer2 yields exactly one word. Timer2 is enabled at the start and
    ''' after each correct word. Its Interval of 10 ms means the word follows almost immediately.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The branches are separate Ifs rather than ElseIf, so every comparison runs on each tick.
        ' At most one matches because the index strings are distinct. The match is on exact text,
        ' so "07" would not find the branch for "7".
        If Label3.Text = "1" Then
            ' Label5 becomes the target text. Timer4_Tick scores a point only when TextBox1 equals
            ' it character for character. So the spelling of each entry here, diacritics included,
            ' is exactly what the player must type.
            Label5.Text = "panelák"
            ' Disabling Timer2 inside its own Tick handler stops further ticks, but the rest of
            ' this handler still runs. The later comparisons simply find no match. Label3 cannot
            ' change before the handler returns, because Timer3 ticks on the same UI thread.
            Timer2.Enabled = False
        End If
        If Label3.Text = "2" Then
            Label5.Text = "čočka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "3" Then
            Label5.Text = "Jilemnice"
            Timer2.Enabled = False
        End If
        If Label3.Text = "4" Then
            Label5.Text = "Čečensko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "5" Then
            Label5.Text = "Ostrava"
            Timer2.Enabled = False
        End If
        If Label3.Text = "6" Then
            Label5.Text = "nepořádek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "7" Then
            Label5.Text = "jísti"
            Timer2.Enabled = False
        End If
        If Label3.Text = "8" Then
            Label5.Text = "vana"
            Timer2.Enabled = False
        End If
        If Label3.Text = "9" Then
            Label5.Text = "dynamit"
            Timer2.Enabled = False
        End If
        ' Equality is tested on whole strings, so "1" never matches "10" or "100". One-, two- and
        ' three-digit keys can sit side by side in any order.
        If Label3.Text = "10" Then
            Label5.Text = "reproduktory"
            Timer2.Enabled = False
        End If
        If Label3.Text = "11" Then
            Label5.Text = "počítač"
            Timer2.Enabled = False
        End If
        If Label3.Text = "12" Then
            Label5.Text = "suspenze"
            Timer2.Enabled = False
        End If
        If Label3.Text = "13" Then
            Label5.Text = "čmelák"
            Timer2.Enabled = False
        End If
        If Label3.Text = "14" Then
            Label5.Text = "šiška"
            Timer2.Enabled = False
        End If
        If Label3.Text = "15" Then
            Label5.Text = "sádra"
            Timer2.Enabled = False
        End If
        If Label3.Text = "16" Then
            Label5.Text = "zalátat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "17" Then
            Label5.Text = "usmažit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "18" Then
            Label5.Text = "rukavice"
            Timer2.Enabled = False
        End If
        If Label3.Text = "19" Then
            Label5.Text = "časopis"
            Timer2.Enabled = False
        End If
        If Label3.Text = "20" Then
            Label5.Text = "nejnovější"
            Timer2.Enabled = False
        End If
        If Label3.Text = "21" Then
            Label5.Text = "nejstarší"
            Timer2.Enabled = False
        End If
        If Label3.Text = "22" Then
            Label5.Text = "žebírka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "23" Then
            Label5.Text = "přísavka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "24" Then
            Label5.Text = "doprava"
            Timer2.Enabled = False
        End If
        If Label3.Text = "25" Then
            Label5.Text = "brečet"
            Timer2.Enabled = False
        End If
        If Label3.Text = "26" Then
            Label5.Text = "pláč"
            Timer2.Enabled = False
        End If
        ' Worked start: suppose Timer5 has left Label4 and Label3 at "27" when Button1 is clicked.
        ' Timer2's first tick after the click then lands in this branch, and the first word shown
        ' is the two-word entry below.
        If Label3.Text = "27" Then
            ' This entry has two words. The typed text must hold the same single space between
            ' them, because Timer4_Tick compares the whole string. A double space, a missing space
            ' or a trailing space never scores.
            Label5.Text = "Nové Hrady"
            Timer2.Enabled = False
        End If
        If Label3.Text = "28" Then
            Label5.Text = "plyšák"
            Timer2.Enabled = False
        End If
        If Label3.Text = "29" Then
            Label5.Text = "pošta"
            Timer2.Enabled = False
        End If
        If Label3.Text = "30" Then
            Label5.Text = "televizní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "31" Then
            Label5.Text = "nevěra"
            Timer2.Enabled = False
        End If
        If Label3.Text = "32" Then
            Label5.Text = "láska"
            Timer2.Enabled = False
        End If
        If Label3.Text = "33" Then
            Label5.Text = "tolerance"
            Timer2.Enabled = False
        End If
        If Label3.Text = "34" Then
            Label5.Text = "mentální"
            Timer2.Enabled = False
        End If
        If Label3.Text = "35" Then
            Label5.Text = "anorexie"
            Timer2.Enabled = False
        End If
        If Label3.Text = "36" Then
            Label5.Text = "čest"
            Timer2.Enabled = False
        End If
        If Label3.Text = "37" Then
            Label5.Text = "Písek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "38" Then
            Label5.Text = "Přerov"
            Timer2.Enabled = False
        End If
        If Label3.Text = "39" Then
            Label5.Text = "město"
            Timer2.Enabled = False
        End If
        If Label3.Text = "40" Then
            Label5.Text = "vesnice"
            Timer2.Enabled = False
        End If
        If Label3.Text = "41" Then
            Label5.Text = "dobrák"
            Timer2.Enabled = False
        End If
        If Label3.Text = "42" Then
            Label5.Text = "Gruzie"
            Timer2.Enabled = False
        End If
        If Label3.Text = "43" Then
            ' Index "43" gives the same word as index "5". So "Ostrava" is reached from two of the
            ' 499 indices, and it scores exactly like any other entry.
            Label5.Text = "Ostrava"
            Timer2.Enabled = False
        End If
        If Label3.Text = "44" Then
            Label5.Text = "Zuzana"
            Timer2.Enabled = False
        End If
        If Label3.Text = "45" Then
            Label5.Text = "Kateřina"
            Timer2.Enabled = False
        End If
        If Label3.Text = "46" Then
            Label5.Text = "Zábřeh"
            Timer2.Enabled = False
        End If
        If Label3.Text = "47" Then
            Label5.Text = "představa"
            Timer2.Enabled = False
        End If
        If Label3.Text = "48" Then
            Label5.Text = "představit si"
            Timer2.Enabled = False
        End If
        If Label3.Text = "49" Then
            Label5.Text = "Pentagon"
            Timer2.Enabled = False
        End If
        If Label3.Text = "50" Then
            Label5.Text = "americký"
            Timer2.Enabled = False
        End If
        If Label3.Text = "51" Then
            Label5.Text = "vrozený"
            Timer2.Enabled = False
        End If
        If Label3.Text = "52" Then
            Label5.Text = "přístavek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "53" Then
            Label5.Text = "přísudek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "54" Then
            Label5.Text = "doplněk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "55" Then
            Label5.Text = "mluvnice"
            Timer2.Enabled = False
        End If
        If Label3.Text = "56" Then
            Label5.Text = "přemluvit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "57" Then
            Label5.Text = "gramatika"
            Timer2.Enabled = False
        End If
        If Label3.Text = "58" Then
            Label5.Text = "převtělit se"
            Timer2.Enabled = False
        End If
        If Label3.Text = "59" Then
            Label5.Text = "Japonsko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "60" Then
            Label5.Text = "Čína"
            Timer2.Enabled = False
        End If
        If Label3.Text = "61" Then
            Label5.Text = "atomový"
            Timer2.Enabled = False
        End If
        If Label3.Text = "62" Then
            Label5.Text = "jaderný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "63" Then
            Label5.Text = "elektrárna"
            Timer2.Enabled = False
        End If
        If Label3.Text = "64" Then
            Label5.Text = "elektřina"
            Timer2.Enabled = False
        End If
        If Label3.Text = "65" Then
            Label5.Text = "Třinec"
            Timer2.Enabled = False
        End If
        If Label3.Text = "66" Then
            Label5.Text = "třecí"
            Timer2.Enabled = False
        End If
        If Label3.Text = "67" Then
            Label5.Text = "výbušný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "68" Then
            Label5.Text = "přepalovaný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "69" Then
            Label5.Text = "spalování"
            Timer2.Enabled = False
        End If
        If Label3.Text = "70" Then
            Label5.Text = "středověk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "71" Then
            Label5.Text = "novověk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "72" Then
            Label5.Text = "starověk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "73" Then
            Label5.Text = "budoucnost"
            Timer2.Enabled = False
        End If
        If Label3.Text = "74" Then
            Label5.Text = "přístavní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "75" Then
            Label5.Text = "vzdušný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "76" Then
            Label5.Text = "exteriér"
            Timer2.Enabled = False
        End If
        If Label3.Text = "77" Then
            Label5.Text = "interiér"
            Timer2.Enabled = False
        End If
        If Label3.Text = "78" Then
            Label5.Text = "vyloučit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "79" Then
            Label5.Text = "zdvořilý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "80" Then
            Label5.Text = "nezdvořilý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "81" Then
            Label5.Text = "Černá Hora"
            Timer2.Enabled = False
        End If
        If Label3.Text = "82" Then
            Label5.Text = "plakát"
            Timer2.Enabled = False
        End If
        If Label3.Text = "83" Then
            Label5.Text = "doping"
            Timer2.Enabled = False
        End If
        If Label3.Text = "84" Then
            Label5.Text = "angličtina"
            Timer2.Enabled = False
        End If
        If Label3.Text = "85" Then
            Label5.Text = "španělština"
            Timer2.Enabled = False
        End If
        If Label3.Text = "86" Then
            Label5.Text = "televize"
            Timer2.Enabled = False
        End If
        If Label3.Text = "87" Then
            Label5.Text = "seriálový"
            Timer2.Enabled = False
        End If
        If Label3.Text = "88" Then
            Label5.Text = "pokračování"
            Timer2.Enabled = False
        End If
        If Label3.Text = "89" Then
            Label5.Text = "knížečka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "90" Then
            Label5.Text = "sbírka básní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "91" Then
            Label5.Text = "projektil"
            Timer2.Enabled = False
        End If
        If Label3.Text = "92" Then
            Label5.Text = "tlukot srdce"
            Timer2.Enabled = False
        End If
        If Label3.Text = "93" Then
            ' The same text appears again at index "166". Label5 receives identical content from
            ' either index, and Timer4_Tick cannot tell which index chose it.
            Label5.Text = "Mladá Boleslav"
            Timer2.Enabled = False
        End If
        If Label3.Text = "94" Then
            Label5.Text = "pokropit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "95" Then
            Label5.Text = "úspěch"
            Timer2.Enabled = False
        End If
        If Label3.Text = "96" Then
            Label5.Text = "úspěšný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "97" Then
            Label5.Text = "promluva"
            Timer2.Enabled = False
        End If
        If Label3.Text = "98" Then
            Label5.Text = "zjevení"
            Timer2.Enabled = False
        End If
        If Label3.Text = "99" Then
            Label5.Text = "patrně"
            Timer2.Enabled = False
        End If
        If Label3.Text = "100" Then
            Label5.Text = "dobrosrdečný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "101" Then
            Label5.Text = "vyvstal"
            Timer2.Enabled = False
        End If
        If Label3.Text = "102" Then
            Label5.Text = "panovník"
            Timer2.Enabled = False
        End If
        If Label3.Text = "103" Then
            Label5.Text = "královna"
            Timer2.Enabled = False
        End If
        If Label3.Text = "104" Then
            Label5.Text = "princezna"
            Timer2.Enabled = False
        End If
        If Label3.Text = "105" Then
            Label5.Text = "konzervativní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "106" Then
            Label5.Text = "liberální"
            Timer2.Enabled = False
        End If
        If Label3.Text = "107" Then
            Label5.Text = "pravicový"
            Timer2.Enabled = False
        End If
        If Label3.Text = "108" Then
            Label5.Text = "levicový"
            Timer2.Enabled = False
        End If
        If Label3.Text = "109" Then
            Label5.Text = "sestavení"
            Timer2.Enabled = False
        End If
        If Label3.Text = "110" Then
            Label5.Text = "plášť"
            Timer2.Enabled = False
        End If
        If Label3.Text = "111" Then
            Label5.Text = "neobvyklý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "112" Then
            Label5.Text = "Přemysl"
            Timer2.Enabled = False
        End If
        If Label3.Text = "113" Then
            Label5.Text = "Otakar"
            Timer2.Enabled = False
        End If
        If Label3.Text = "114" Then
            Label5.Text = "pes Ben"
            Timer2.Enabled = False
        End If
        If Label3.Text = "115" Then
            Label5.Text = "Jaroslav"
            Timer2.Enabled = False
        End If
        If Label3.Text = "116" Then
            Label5.Text = "Zdenička"
            Timer2.Enabled = False
        End If
        If Label3.Text = "117" Then
            Label5.Text = "královský"
            Timer2.Enabled = False
        End If
        If Label3.Text = "118" Then
            Label5.Text = "hermelín"
            Timer2.Enabled = False
        End If
        If Label3.Text = "119" Then
            Label5.Text = "blogování"
            Timer2.Enabled = False
        End If
        If Label3.Text = "120" Then
            Label5.Text = "internet"
            Timer2.Enabled = False
        End If
        If Label3.Text = "121" Then
            ' The same text is set again at index "350". A player who meets it twice in one test
            ' types it twice, and each hit adds one to Label7.
            Label5.Text = "spojení"
            Timer2.Enabled = False
        End If
        If Label3.Text = "122" Then
            Label5.Text = "propojit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "123" Then
            Label5.Text = "indikátor"
            Timer2.Enabled = False
        End If
        If Label3.Text = "124" Then
            Label5.Text = "bezbarvý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "125" Then
            Label5.Text = "zasažený"
            Timer2.Enabled = False
        End If
        If Label3.Text = "126" Then
            Label5.Text = "přízvisko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "127" Then
            Label5.Text = "Šlapanov"
            Timer2.Enabled = False
        End If
        If Label3.Text = "128" Then
            Label5.Text = "soustruh"
            Timer2.Enabled = False
        End If
        ' Worked case: a correct answer re-enables Timer2 while Label3 reads "129". Timer2's next
        ' tick comes after about 10 ms. If that tick lands before Timer3's next 100 ms step, this
        ' branch picks the word. If Timer3 steps first, index "130" is read instead. So the chosen
        ' word depends on which tick comes first.
        If Label3.Text = "129" Then
            Label5.Text = "komunistický"
            Timer2.Enabled = False
        End If
        If Label3.Text = "130" Then
            ' Entries with a space, like this one, are one item of the list. A correct entry adds
            ' 1 to Label7, the same as a single word.
            Label5.Text = "jarní obloha"
            Timer2.Enabled = False
        End If
        If Label3.Text = "131" Then
            Label5.Text = "nová verze"
            Timer2.Enabled = False
        End If
        If Label3.Text = "132" Then
            Label5.Text = "představení"
            Timer2.Enabled = False
        End If
        If Label3.Text = "133" Then
            Label5.Text = "zástavba"
            Timer2.Enabled = False
        End If
        If Label3.Text = "134" Then
            Label5.Text = "městský"
            Timer2.Enabled = False
        End If
        If Label3.Text = "135" Then
            Label5.Text = "venkovský"
            Timer2.Enabled = False
        End If
        If Label3.Text = "136" Then
            Label5.Text = "správní členění"
            Timer2.Enabled = False
        End If
        If Label3.Text = "137" Then
            Label5.Text = "nesprávně"
            Timer2.Enabled = False
        End If
        If Label3.Text = "138" Then
            Label5.Text = "žehlička"
            Timer2.Enabled = False
        End If
        If Label3.Text = "139" Then
            Label5.Text = "přídomek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "140" Then
            Label5.Text = "suché dřevo"
            Timer2.Enabled = False
        End If
        If Label3.Text = "141" Then
            Label5.Text = "prastarý smrk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "142" Then
            Label5.Text = "potenciální"
            Timer2.Enabled = False
        End If
        If Label3.Text = "143" Then
            Label5.Text = "možná oběť"
            Timer2.Enabled = False
        End If
        If Label3.Text = "144" Then
            Label5.Text = "vodní tok"
            Timer2.Enabled = False
        End If
        If Label3.Text = "145" Then
            Label5.Text = "zvuky přírody"
            Timer2.Enabled = False
        End If
        If Label3.Text = "146" Then
            Label5.Text = "překrásně"
            Timer2.Enabled = False
        End If
        If Label3.Text = "147" Then
            Label5.Text = "jemně zpracovat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "148" Then
            Label5.Text = "podotýkám"
            Timer2.Enabled = False
        End If
        If Label3.Text = "149" Then
            Label5.Text = "přiblížit se"
            Timer2.Enabled = False
        End If
        If Label3.Text = "150" Then
            Label5.Text = "nenápadnost"
            Timer2.Enabled = False
        End If
        If Label3.Text = "151" Then
            Label5.Text = "nejdůležitější"
            Timer2.Enabled = False
        End If
        If Label3.Text = "152" Then
            Label5.Text = "jitro"
            Timer2.Enabled = False
        End If
        If Label3.Text = "153" Then
            Label5.Text = "spřádat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "154" Then
            Label5.Text = "odvážný plán"
            Timer2.Enabled = False
        End If
        If Label3.Text = "155" Then
            Label5.Text = "jelikož"
            Timer2.Enabled = False
        End If
        If Label3.Text = "156" Then
            Label5.Text = "jakožto"
            Timer2.Enabled = False
        End If
        If Label3.Text = "157" Then
            Label5.Text = "můj majetek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "158" Then
            Label5.Text = "dětské pohádky"
            Timer2.Enabled = False
        End If
        If Label3.Text = "159" Then
            Label5.Text = "panda"
            Timer2.Enabled = False
        End If
        If Label3.Text = "160" Then
            Label5.Text = "ministerstvo"
            Timer2.Enabled = False
        End If
        If Label3.Text = "161" Then
            Label5.Text = "zdravotnictví"
            Timer2.Enabled = False
        End If
        If Label3.Text = "162" Then
            Label5.Text = "Plzeň"
            Timer2.Enabled = False
        End If
        If Label3.Text = "163" Then
            Label5.Text = "český průmysl"
            Timer2.Enabled = False
        End If
        If Label3.Text = "164" Then
            Label5.Text = "zemědělství"
            Timer2.Enabled = False
        End If
        If Label3.Text = "165" Then
            Label5.Text = "vozy Škoda"
            Timer2.Enabled = False
        End If
        If Label3.Text = "166" Then
            ' Index "166" repeats the text of index "93". Two different indices lead to "Mladá
            ' Boleslav".
            Label5.Text = "Mladá Boleslav"
            Timer2.Enabled = False
        End If
        If Label3.Text = "167" Then
            Label5.Text = "Brno"
            Timer2.Enabled = False
        End If
        If Label3.Text = "168" Then
            Label5.Text = "moravskoslezský"
            Timer2.Enabled = False
        End If
        If Label3.Text = "169" Then
            Label5.Text = "Spojené státy"
            Timer2.Enabled = False
        End If
        If Label3.Text = "170" Then
            Label5.Text = "poloostrov"
            Timer2.Enabled = False
        End If
        If Label3.Text = "171" Then
            Label5.Text = "náhoda"
            Timer2.Enabled = False
        End If
        If Label3.Text = "172" Then
            Label5.Text = "nepříjemný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "173" Then
            Label5.Text = "obytná čtvrť"
            Timer2.Enabled = False
        End If
        If Label3.Text = "174" Then
            Label5.Text = "potrápit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "175" Then
            Label5.Text = "trošku víc"
            Timer2.Enabled = False
        End If
        If Label3.Text = "176" Then
            Label5.Text = "přátelství"
            Timer2.Enabled = False
        End If
        If Label3.Text = "177" Then
            Label5.Text = "horská bystřina"
            Timer2.Enabled = False
        End If
        If Label3.Text = "178" Then
            Label5.Text = "krásné kvítí"
            Timer2.Enabled = False
        End If
        If Label3.Text = "179" Then
            Label5.Text = "státní správa"
            Timer2.Enabled = False
        End If
        If Label3.Text = "180" Then
            Label5.Text = "zpravodajství"
            Timer2.Enabled = False
        End If
        If Label3.Text = "181" Then
            Label5.Text = "plenění"
            Timer2.Enabled = False
        End If
        If Label3.Text = "182" Then
            Label5.Text = "středověký"
            Timer2.Enabled = False
        End If
        If Label3.Text = "183" Then
            Label5.Text = "udatný typ"
            Timer2.Enabled = False
        End If
        If Label3.Text = "184" Then
            Label5.Text = "perfektní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "185" Then
            Label5.Text = "Benátky"
            Timer2.Enabled = False
        End If
        If Label3.Text = "186" Then
            Label5.Text = "Singapur"
            Timer2.Enabled = False
        End If
        If Label3.Text = "187" Then
            Label5.Text = "přestávat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "188" Then
            Label5.Text = "začínat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "189" Then
            Label5.Text = "ukončování"
            Timer2.Enabled = False
        End If
        If Label3.Text = "190" Then
            Label5.Text = "vystavovat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "191" Then
            Label5.Text = "představování"
            Timer2.Enabled = False
        End If
        If Label3.Text = "192" Then
            Label5.Text = "mořské vlny"
            Timer2.Enabled = False
        End If
        If Label3.Text = "193" Then
            Label5.Text = "Apneniny"
            Timer2.Enabled = False
        End If
        If Label3.Text = "194" Then
            Label5.Text = "borový les"
            Timer2.Enabled = False
        End If
        If Label3.Text = "195" Then
            Label5.Text = "reporáž"
            Timer2.Enabled = False
        End If
        If Label3.Text = "196" Then
            Label5.Text = "tělovýchova"
            Timer2.Enabled = False
        End If
        If Label3.Text = "197" Then
            Label5.Text = "sportovní aréna"
            Timer2.Enabled = False
        End If
        If Label3.Text = "198" Then
            Label5.Text = "zhodnocení"
            Timer2.Enabled = False
        End If
        If Label3.Text = "199" Then
            Label5.Text = "Československo"
            Timer2.Enabled = False
        End If
        If Label3.Text = "200" Then
            Label5.Text = "poprava"
            ' Only Timer2 stops here; Timer3 keeps moving Label3 while this word is on screen. The
            ' index used for the next word is whatever Label3 reads when the next correct answer
            ' re-enables Timer2. It is not the index that chose this word plus one.
            Timer2.Enabled = False
        End If
        If Label3.Text = "201" Then
            Label5.Text = "Čechy"
            Timer2.Enabled = False
        End If
        If Label3.Text = "202" Then
            Label5.Text = "jižní Morava"
            Timer2.Enabled = False
        End If
        If Label3.Text = "203" Then
            Label5.Text = "orientace"
            Timer2.Enabled = False
        End If
        If Label3.Text = "204" Then
            Label5.Text = "vysoké daně"
            Timer2.Enabled = False
        End If
        If Label3.Text = "205" Then
            Label5.Text = "nová výstavba"
            Timer2.Enabled = False
        End If
        If Label3.Text = "206" Then
            Label5.Text = "dluhy"
            Timer2.Enabled = False
        End If
        If Label3.Text = "207" Then
            Label5.Text = "návrh"
            Timer2.Enabled = False
        End If
        If Label3.Text = "208" Then
            Label5.Text = "rezignace"
            Timer2.Enabled = False
        End If
        If Label3.Text = "209" Then
            Label5.Text = "fungování"
            Timer2.Enabled = False
        End If
        If Label3.Text = "210" Then
            Label5.Text = "podepsat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "211" Then
            Label5.Text = "sdružení"
            Timer2.Enabled = False
        End If
        If Label3.Text = "212" Then
            Label5.Text = "vývojář"
            Timer2.Enabled = False
        End If
        If Label3.Text = "213" Then
            Label5.Text = "překladatel"
            Timer2.Enabled = False
        End If
        If Label3.Text = "214" Then
            Label5.Text = "žalovníček"
            Timer2.Enabled = False
        End If
        If Label3.Text = "215" Then
            Label5.Text = "miliony"
            Timer2.Enabled = False
        End If
        If Label3.Text = "216" Then
            Label5.Text = "písemný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "217" Then
            Label5.Text = "denní tisk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "218" Then
            Label5.Text = "valná hromada"
            Timer2.Enabled = False
        End If
        If Label3.Text = "219" Then
            Label5.Text = "socialismus"
            Timer2.Enabled = False
        End If
        If Label3.Text = "220" Then
            Label5.Text = "první republika"
            Timer2.Enabled = False
        End If
        If Label3.Text = "221" Then
            Label5.Text = "vzpomínky"
            Timer2.Enabled = False
        End If
        If Label3.Text = "222" Then
            Label5.Text = "bulvár"
            Timer2.Enabled = False
        End If
        If Label3.Text = "223" Then
            Label5.Text = "známá osobnost"
            Timer2.Enabled = False
        End If
        If Label3.Text = "224" Then
            Label5.Text = "víra v návrat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "225" Then
            Label5.Text = "ukázka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "226" Then
            Label5.Text = "nejsilnější"
            Timer2.Enabled = False
        End If
        If Label3.Text = "227" Then
            Label5.Text = "domácí odboj"
            Timer2.Enabled = False
        End If
        If Label3.Text = "228" Then
            Label5.Text = "velký převrat"
            ' Each branch switches Timer2 off itself; there is no single line after the table that
            ' does it. A new branch that left this line out would let Timer2 replace the word
            ' every 10 ms as Timer3 moves the index, and the player could never catch it.
            Timer2.Enabled = False
        End If
        If Label3.Text = "229" Then
            Label5.Text = "intervence"
            Timer2.Enabled = False
        End If
        If Label3.Text = "230" Then
            Label5.Text = "emigrant"
            Timer2.Enabled = False
        End If
        If Label3.Text = "231" Then
            Label5.Text = "Vladimír"
            Timer2.Enabled = False
        End If
        If Label3.Text = "232" Then
            Label5.Text = "poválečný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "233" Then
            Label5.Text = "nacionalismus"
            Timer2.Enabled = False
        End If
        If Label3.Text = "234" Then
            Label5.Text = "spektrum"
            Timer2.Enabled = False
        End If
        If Label3.Text = "235" Then
            Label5.Text = "zákonodárci"
            Timer2.Enabled = False
        End If
        If Label3.Text = "236" Then
            Label5.Text = "maršál"
            Timer2.Enabled = False
        End If
        If Label3.Text = "237" Then
            Label5.Text = "raketová základna"
            Timer2.Enabled = False
        End If
        If Label3.Text = "238" Then
            Label5.Text = "nerozhodnutý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "239" Then
            Label5.Text = "Brdy"
            Timer2.Enabled = False
        End If
        If Label3.Text = "240" Then
            Label5.Text = "Želátovice"
            Timer2.Enabled = False
        End If
        If Label3.Text = "241" Then
            Label5.Text = "Domažlice"
            Timer2.Enabled = False
        End If
        If Label3.Text = "242" Then
            Label5.Text = "Chodové"
            Timer2.Enabled = False
        End If
        If Label3.Text = "243" Then
            Label5.Text = "Psohlavci"
            Timer2.Enabled = False
        End If
        If Label3.Text = "244" Then
            Label5.Text = "poptávka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "245" Then
            Label5.Text = "nabídka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "246" Then
            Label5.Text = "polévka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "247" Then
            Label5.Text = "příloha"
            Timer2.Enabled = False
        End If
        If Label3.Text = "248" Then
            Label5.Text = "webová stránka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "249" Then
            Label5.Text = "starostové"
            Timer2.Enabled = False
        End If
        If Label3.Text = "250" Then
            Label5.Text = "představenstvo"
            Timer2.Enabled = False
        End If
        If Label3.Text = "251" Then
            Label5.Text = "informativní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "252" Then
            Label5.Text = "překážka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "253" Then
            Label5.Text = "události"
            Timer2.Enabled = False
        End If
        If Label3.Text = "254" Then
            Label5.Text = "slovenský"
            Timer2.Enabled = False
        End If
        If Label3.Text = "255" Then
            Label5.Text = "restituce"
            Timer2.Enabled = False
        End If
        If Label3.Text = "256" Then
            Label5.Text = "ražba"
            Timer2.Enabled = False
        End If
        If Label3.Text = "257" Then
            Label5.Text = "ke konci"
            Timer2.Enabled = False
        End If
        If Label3.Text = "258" Then
            Label5.Text = "sebevražda"
            Timer2.Enabled = False
        End If
        If Label3.Text = "259" Then
            Label5.Text = "nenaplněný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "260" Then
            Label5.Text = "poloprázdný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "261" Then
            Label5.Text = "přeplněný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "262" Then
            Label5.Text = "vyvraždit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "263" Then
            Label5.Text = "nevhodný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "264" Then
            Label5.Text = "Írán"
            Timer2.Enabled = False
        End If
        If Label3.Text = "265" Then
            Label5.Text = "Řecko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "266" Then
            Label5.Text = "Athény"
            Timer2.Enabled = False
        End If
        If Label3.Text = "267" Then
            Label5.Text = "letovisko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "268" Then
            Label5.Text = "odpálit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "269" Then
            Label5.Text = "severní část"
            Timer2.Enabled = False
        End If
        If Label3.Text = "270" Then
            Label5.Text = "zcela zničit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "271" Then
            Label5.Text = "tepny a žíly"
            Timer2.Enabled = False
        End If
        If Label3.Text = "272" Then
            Label5.Text = "přírodopis"
            Timer2.Enabled = False
        End If
        If Label3.Text = "273" Then
            Label5.Text = "zeměpis"
            Timer2.Enabled = False
        End If
        If Label3.Text = "274" Then
            Label5.Text = "mravy"
            Timer2.Enabled = False
        End If
        If Label3.Text = "275" Then
            Label5.Text = "Velká Británie"
            Timer2.Enabled = False
        End If
        If Label3.Text = "276" Then
            ' Index "276" repeats the text of index "133". Both indices set the same word, so it
            ' has two chances of being picked in each cycle of Label3.
            Label5.Text = "zástavba"
            Timer2.Enabled = False
        End If
        If Label3.Text = "277" Then
            Label5.Text = "panelový dům"
            Timer2.Enabled = False
        End If
        If Label3.Text = "278" Then
            Label5.Text = "odpálit se"
            Timer2.Enabled = False
        End If
        If Label3.Text = "279" Then
            Label5.Text = "Maroko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "280" Then
            Label5.Text = "Středozem"
            Timer2.Enabled = False
        End If
        If Label3.Text = "281" Then
            Label5.Text = "autorská práva"
            Timer2.Enabled = False
        End If
        If Label3.Text = "282" Then
            Label5.Text = "mnoho obětí"
            Timer2.Enabled = False
        End If
        If Label3.Text = "283" Then
            Label5.Text = "kandidatura"
            Timer2.Enabled = False
        End If
        If Label3.Text = "284" Then
            Label5.Text = "prezident"
            Timer2.Enabled = False
        End If
        If Label3.Text = "285" Then
            Label5.Text = "předseda"
            Timer2.Enabled = False
        End If
        If Label3.Text = "286" Then
            Label5.Text = "křesťanství"
            Timer2.Enabled = False
        End If
        If Label3.Text = "287" Then
            Label5.Text = "misionář"
            Timer2.Enabled = False
        End If
        If Label3.Text = "288" Then
            Label5.Text = "zavedení"
            Timer2.Enabled = False
        End If
        If Label3.Text = "289" Then
            Label5.Text = "dlouhé měsíce"
            Timer2.Enabled = False
        End If
        If Label3.Text = "290" Then
            Label5.Text = "složitý diktát"
            Timer2.Enabled = False
        End If
        If Label3.Text = "291" Then
            Label5.Text = "dukát"
            Timer2.Enabled = False
        End If
        If Label3.Text = "292" Then
            Label5.Text = "Slované"
            Timer2.Enabled = False
        End If
        If Label3.Text = "293" Then
            Label5.Text = "Germáni"
            Timer2.Enabled = False
        End If
        If Label3.Text = "294" Then
            Label5.Text = "architektura"
            Timer2.Enabled = False
        End If
        If Label3.Text = "295" Then
            Label5.Text = "románský sloh"
            Timer2.Enabled = False
        End If
        If Label3.Text = "296" Then
            Label5.Text = "Konstantinopol"
            Timer2.Enabled = False
        End If
        If Label3.Text = "297" Then
            Label5.Text = "ražení"
            Timer2.Enabled = False
        End If
        If Label3.Text = "298" Then
            Label5.Text = "německý trh"
            Timer2.Enabled = False
        End If
        If Label3.Text = "299" Then
            Label5.Text = "britské ostrovy"
            Timer2.Enabled = False
        End If
        If Label3.Text = "300" Then
            Label5.Text = "před lety"
            Timer2.Enabled = False
        End If
        If Label3.Text = "301" Then
            Label5.Text = "zanedlouho"
            Timer2.Enabled = False
        End If
        If Label3.Text = "302" Then
            Label5.Text = "první země"
            Timer2.Enabled = False
        End If
        If Label3.Text = "303" Then
            Label5.Text = "zahraniční"
            Timer2.Enabled = False
        End If
        If Label3.Text = "304" Then
            Label5.Text = "investor"
            Timer2.Enabled = False
        End If
        If Label3.Text = "305" Then
            Label5.Text = "konec roku"
            Timer2.Enabled = False
        End If
        If Label3.Text = "306" Then
            Label5.Text = "čtvrtý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "307" Then
            Label5.Text = "jaderný program"
            Timer2.Enabled = False
        End If
        If Label3.Text = "308" Then
            Label5.Text = "čtvrtletí"
            Timer2.Enabled = False
        End If
        If Label3.Text = "309" Then
            Label5.Text = "bankovní účet"
            Timer2.Enabled = False
        End If
        If Label3.Text = "310" Then
            Label5.Text = "vyjednavač"
            Timer2.Enabled = False
        End If
        If Label3.Text = "311" Then
            Label5.Text = "anonym"
            Timer2.Enabled = False
        End If
        If Label3.Text = "312" Then
            Label5.Text = "velvyslanec"
            Timer2.Enabled = False
        End If
        If Label3.Text = "313" Then
            Label5.Text = "nástroj"
            Timer2.Enabled = False
        End If
        If Label3.Text = "314" Then
            Label5.Text = "vokální"
            Timer2.Enabled = False
        End If
        If Label3.Text = "315" Then
            Label5.Text = "instrumentální"
            Timer2.Enabled = False
        End If
        If Label3.Text = "316" Then
            Label5.Text = "pozemek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "317" Then
            Label5.Text = "patnáct"
            Timer2.Enabled = False
        End If
        If Label3.Text = "318" Then
            Label5.Text = "chátrání"
            Timer2.Enabled = False
        End If
        If Label3.Text = "319" Then
            Label5.Text = "města a obce"
            Timer2.Enabled = False
        End If
        If Label3.Text = "320" Then
            Label5.Text = "českomoravský"
            Timer2.Enabled = False
        End If
        If Label3.Text = "321" Then
            Label5.Text = "náročný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "322" Then
            Label5.Text = "riskantní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "323" Then
            Label5.Text = "riskovat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "324" Then
            Label5.Text = "církev"
            Timer2.Enabled = False
        End If
        If Label3.Text = "325" Then
            Label5.Text = "naturální"
            Timer2.Enabled = False
        End If
        If Label3.Text = "326" Then
            Label5.Text = "přírodní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "327" Then
            Label5.Text = "umělý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "328" Then
            Label5.Text = "uvítání"
            Timer2.Enabled = False
        End If
        If Label3.Text = "329" Then
            Label5.Text = "mnoho kroužků"
            Timer2.Enabled = False
        End If
        If Label3.Text = "330" Then
            Label5.Text = "zajímavý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "331" Then
            Label5.Text = "činnost"
            Timer2.Enabled = False
        End If
        If Label3.Text = "332" Then
            Label5.Text = "vysoký počet"
            Timer2.Enabled = False
        End If
        If Label3.Text = "333" Then
            Label5.Text = "víkend"
            Timer2.Enabled = False
        End If
        If Label3.Text = "334" Then
            Label5.Text = "pozitivní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "335" Then
            Label5.Text = "negativní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "336" Then
            Label5.Text = "velikonoční"
            Timer2.Enabled = False
        End If
        If Label3.Text = "337" Then
            Label5.Text = "povánoční"
            Timer2.Enabled = False
        End If
        If Label3.Text = "338" Then
            Label5.Text = "svátky"
            Timer2.Enabled = False
        End If
        If Label3.Text = "339" Then
            Label5.Text = "globalizace"
            Timer2.Enabled = False
        End If
        If Label3.Text = "340" Then
            Label5.Text = "tisíce"
            Timer2.Enabled = False
        End If
        If Label3.Text = "341" Then
            Label5.Text = "Afrika"
            Timer2.Enabled = False
        End If
        If Label3.Text = "342" Then
            Label5.Text = "povodeň"
            Timer2.Enabled = False
        End If
        If Label3.Text = "343" Then
            Label5.Text = "konkrétní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "344" Then
            Label5.Text = "Austrálie"
            Timer2.Enabled = False
        End If
        If Label3.Text = "345" Then
            Label5.Text = "Amerika"
            Timer2.Enabled = False
        End If
        If Label3.Text = "346" Then
            Label5.Text = "Keňa"
            Timer2.Enabled = False
        End If
        If Label3.Text = "347" Then
            Label5.Text = "humanitární"
            Timer2.Enabled = False
        End If
        If Label3.Text = "348" Then
            Label5.Text = "zhoubná nemoc"
            Timer2.Enabled = False
        End If
        If Label3.Text = "349" Then
            Label5.Text = "komunita"
            Timer2.Enabled = False
        End If
        If Label3.Text = "350" Then
            ' Index "350" gives the same text as index "121". Two indices lead to "spojení".
            Label5.Text = "spojení"
            Timer2.Enabled = False
        End If
        If Label3.Text = "351" Then
            Label5.Text = "důležitost"
            Timer2.Enabled = False
        End If
        If Label3.Text = "352" Then
            Label5.Text = "sobecký"
            Timer2.Enabled = False
        End If
        If Label3.Text = "353" Then
            Label5.Text = "národní hrdost"
            Timer2.Enabled = False
        End If
        If Label3.Text = "354" Then
            Label5.Text = "neziskový"
            Timer2.Enabled = False
        End If
        If Label3.Text = "355" Then
            Label5.Text = "podnik"
            Timer2.Enabled = False
        End If
        If Label3.Text = "356" Then
            Label5.Text = "roztříštěnost"
            Timer2.Enabled = False
        End If
        If Label3.Text = "357" Then
            Label5.Text = "Marcela"
            Timer2.Enabled = False
        End If
        If Label3.Text = "358" Then
            Label5.Text = "nedělní oběd"
            Timer2.Enabled = False
        End If
        If Label3.Text = "359" Then
            Label5.Text = "programování"
            Timer2.Enabled = False
        End If
        If Label3.Text = "360" Then
            Label5.Text = "přistavět"
            Timer2.Enabled = False
        End If
        If Label3.Text = "361" Then
            Label5.Text = "Želivka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "362" Then
            Label5.Text = "soubojový"
            Timer2.Enabled = False
        End If
        If Label3.Text = "363" Then
            Label5.Text = "systémový"
            Timer2.Enabled = False
        End If
        If Label3.Text = "364" Then
            Label5.Text = "sportovní zážitky"
            Timer2.Enabled = False
        End If
        If Label3.Text = "365" Then
            Label5.Text = "výlet o víkendu"
            Timer2.Enabled = False
        End If
        If Label3.Text = "366" Then
            Label5.Text = "delší prázdniny"
            Timer2.Enabled = False
        End If
        If Label3.Text = "367" Then
            Label5.Text = "volby do sněmovny"
            Timer2.Enabled = False
        End If
        If Label3.Text = "368" Then
            ' Longer entries like this take more keystrokes but still add exactly 1 to Label7.
            ' Label7 counts entries typed, not characters, and the summary written for Form19
            ' reports that count.
            Label5.Text = "poslanecká sněmovna"
            Timer2.Enabled = False
        End If
        If Label3.Text = "369" Then
            Label5.Text = "český parlament"
            Timer2.Enabled = False
        End If
        If Label3.Text = "370" Then
            Label5.Text = "letní počasí"
            Timer2.Enabled = False
        End If
        If Label3.Text = "371" Then
            Label5.Text = "lesní požár"
            Timer2.Enabled = False
        End If
        If Label3.Text = "372" Then
            Label5.Text = "několik hektarů"
            Timer2.Enabled = False
        End If
        If Label3.Text = "373" Then
            Label5.Text = "stovky hasičů"
            Timer2.Enabled = False
        End If
        If Label3.Text = "374" Then
            Label5.Text = "hustý porost"
            Timer2.Enabled = False
        End If
        If Label3.Text = "375" Then
            Label5.Text = "kilometry hadic"
            Timer2.Enabled = False
        End If
        If Label3.Text = "376" Then
            ' This entry has three words with two single spaces. Nothing in Timer4_Tick trims or
            ' normalises the typed text, so every character, both spaces included, must be
            ' present.
            Label5.Text = "vodné a stočné"
            Timer2.Enabled = False
        End If
        If Label3.Text = "377" Then
            Label5.Text = "zhasnout"
            Timer2.Enabled = False
        End If
        If Label3.Text = "378" Then
            Label5.Text = "vzplanout"
            Timer2.Enabled = False
        End If
        If Label3.Text = "379" Then
            Label5.Text = "pravopisná chyba"
            Timer2.Enabled = False
        End If
        If Label3.Text = "380" Then
            Label5.Text = "poučka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "381" Then
            Label5.Text = "vyčíslená škoda"
            Timer2.Enabled = False
        End If
        If Label3.Text = "382" Then
            Label5.Text = "řád"
            Timer2.Enabled = False
        End If
        If Label3.Text = "383" Then
            Label5.Text = "zákony"
            Timer2.Enabled = False
        End If
        If Label3.Text = "384" Then
            Label5.Text = "uhasit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "385" Then
            Label5.Text = "upozornění"
            Timer2.Enabled = False
        End If
        If Label3.Text = "386" Then
            Label5.Text = "zákaz"
            Timer2.Enabled = False
        End If
        If Label3.Text = "387" Then
            Label5.Text = "sestřenice"
            Timer2.Enabled = False
        End If
        If Label3.Text = "388" Then
            Label5.Text = "turisté"
            Timer2.Enabled = False
        End If
        If Label3.Text = "389" Then
            Label5.Text = "likvidovat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "390" Then
            Label5.Text = "zlikvidovat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "391" Then
            Label5.Text = "nasázet"
            Timer2.Enabled = False
        End If
        If Label3.Text = "392" Then
            Label5.Text = "budete koukat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "393" Then
            Label5.Text = "voda z kohoutku"
            Timer2.Enabled = False
        End If
        If Label3.Text = "394" Then
            Label5.Text = "neděle"
            Timer2.Enabled = False
        End If
        If Label3.Text = "395" Then
            Label5.Text = "spousta zážitků"
            Timer2.Enabled = False
        End If
        If Label3.Text = "396" Then
            Label5.Text = "Uherské Hradiště"
            Timer2.Enabled = False
        End If
        If Label3.Text = "397" Then
            Label5.Text = "vlastní jméno"
            Timer2.Enabled = False
        End If
        If Label3.Text = "398" Then
            ' Index "398" repeats the text of index "343". Either index sets the same target.
            Label5.Text = "konkrétní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "399" Then
            Label5.Text = "abstraktní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "400" Then
            Label5.Text = "moderní umění"
            Timer2.Enabled = False
        End If
        If Label3.Text = "401" Then
            Label5.Text = "renesance"
            Timer2.Enabled = False
        End If
        If Label3.Text = "402" Then
            Label5.Text = "představit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "403" Then
            Label5.Text = "zásadní funkce"
            Timer2.Enabled = False
        End If
        If Label3.Text = "404" Then
            Label5.Text = "fatální chyba"
            Timer2.Enabled = False
        End If
        If Label3.Text = "405" Then
            Label5.Text = "pokrokový"
            Timer2.Enabled = False
        End If
        If Label3.Text = "406" Then
            Label5.Text = "zpátečnický"
            Timer2.Enabled = False
        End If
        If Label3.Text = "407" Then
            Label5.Text = "předseda vlády"
            Timer2.Enabled = False
        End If
        If Label3.Text = "408" Then
            Label5.Text = "Slovensko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "409" Then
            Label5.Text = "utrácení"
            Timer2.Enabled = False
        End If
        If Label3.Text = "410" Then
            Label5.Text = "trakční"
            Timer2.Enabled = False
        End If
        If Label3.Text = "411" Then
            ' Index "411" and index "489" both set "Šumperk", so the table has two routes to this
            ' text.
            Label5.Text = "Šumperk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "412" Then
            Label5.Text = "sousedé"
            Timer2.Enabled = False
        End If
        If Label3.Text = "413" Then
            Label5.Text = "týrání"
            Timer2.Enabled = False
        End If
        If Label3.Text = "414" Then
            Label5.Text = "veterinář"
            Timer2.Enabled = False
        End If
        If Label3.Text = "415" Then
            Label5.Text = "veterinářka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "416" Then
            Label5.Text = "uhynulý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "417" Then
            Label5.Text = "zbytky kostí"
            Timer2.Enabled = False
        End If
        If Label3.Text = "418" Then
            Label5.Text = "ekonomický"
            Timer2.Enabled = False
        End If
        If Label3.Text = "419" Then
            Label5.Text = "záležitosti"
            Timer2.Enabled = False
        End If
        If Label3.Text = "420" Then
            Label5.Text = "návštěva"
            Timer2.Enabled = False
        End If
        If Label3.Text = "421" Then
            Label5.Text = "nevídaná"
            Timer2.Enabled = False
        End If
        If Label3.Text = "422" Then
            Label5.Text = "uvítat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "423" Then
            Label5.Text = "jeden z mnoha"
            Timer2.Enabled = False
        End If
        If Label3.Text = "424" Then
            Label5.Text = "podestýlka"
            Timer2.Enabled = False
        End If
        If Label3.Text = "425" Then
            Label5.Text = "kosterní ostatky"
            Timer2.Enabled = False
        End If
        If Label3.Text = "426" Then
            Label5.Text = "podobný případ"
            Timer2.Enabled = False
        End If
        If Label3.Text = "427" Then
            Label5.Text = "dostatek peněz"
            Timer2.Enabled = False
        End If
        If Label3.Text = "428" Then
            Label5.Text = "nepřibývá"
            Timer2.Enabled = False
        End If
        If Label3.Text = "429" Then
            Label5.Text = "inspekce"
            Timer2.Enabled = False
        End If
        If Label3.Text = "430" Then
            Label5.Text = "Tichý oceán"
            Timer2.Enabled = False
        End If
        If Label3.Text = "431" Then
            Label5.Text = "zvracení"
            Timer2.Enabled = False
        End If
        If Label3.Text = "432" Then
            ' The capitals and the space in this entry must be typed as shown. Timer4_Tick uses
            ' plain string equality, with no trimming or reformatting of TextBox1.
            Label5.Text = "Policie ČR"
            Timer2.Enabled = False
        End If
        If Label3.Text = "433" Then
            Label5.Text = "prokázat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "434" Then
            Label5.Text = "neprokázaný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "435" Then
            Label5.Text = "trestný čin"
            Timer2.Enabled = False
        End If
        If Label3.Text = "436" Then
            Label5.Text = "přestupek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "437" Then
            Label5.Text = "strážník"
            Timer2.Enabled = False
        End If
        If Label3.Text = "438" Then
            Label5.Text = "černý trh"
            Timer2.Enabled = False
        End If
        If Label3.Text = "439" Then
            Label5.Text = "husitská církev"
            Timer2.Enabled = False
        End If
        If Label3.Text = "440" Then
            Label5.Text = "kárný senát"
            Timer2.Enabled = False
        End If
        If Label3.Text = "441" Then
            Label5.Text = "skandál"
            Timer2.Enabled = False
        End If
        If Label3.Text = "442" Then
            Label5.Text = "naše médium"
            Timer2.Enabled = False
        End If
        If Label3.Text = "443" Then
            Label5.Text = "cédéčko"
            Timer2.Enabled = False
        End If
        If Label3.Text = "444" Then
            Label5.Text = "uveřejněný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "445" Then
            Label5.Text = "diecéze"
            Timer2.Enabled = False
        End If
        If Label3.Text = "446" Then
            Label5.Text = "hloubka života"
            Timer2.Enabled = False
        End If
        If Label3.Text = "447" Then
            Label5.Text = "varhany"
            Timer2.Enabled = False
        End If
        If Label3.Text = "448" Then
            Label5.Text = "má obrana"
            Timer2.Enabled = False
        End If
        If Label3.Text = "449" Then
            Label5.Text = "symbol"
            Timer2.Enabled = False
        End If
        If Label3.Text = "450" Then
            Label5.Text = "pokorný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "451" Then
            Label5.Text = "aféra"
            Timer2.Enabled = False
        End If
        If Label3.Text = "452" Then
            Label5.Text = "krepový papír"
            Timer2.Enabled = False
        End If
        If Label3.Text = "453" Then
            Label5.Text = "ozdoby"
            Timer2.Enabled = False
        End If
        If Label3.Text = "454" Then
            Label5.Text = "centrum"
            Timer2.Enabled = False
        End If
        If Label3.Text = "455" Then
            Label5.Text = "krásná žena"
            Timer2.Enabled = False
        End If
        If Label3.Text = "456" Then
            Label5.Text = "ukrást"
            Timer2.Enabled = False
        End If
        If Label3.Text = "457" Then
            Label5.Text = "ukradnout"
            Timer2.Enabled = False
        End If
        If Label3.Text = "458" Then
            Label5.Text = "korunovace"
            Timer2.Enabled = False
        End If
        If Label3.Text = "459" Then
            Label5.Text = "opak"
            Timer2.Enabled = False
        End If
        If Label3.Text = "460" Then
            Label5.Text = "čepovat"
            Timer2.Enabled = False
        End If
        If Label3.Text = "461" Then
            Label5.Text = "knižní předloha"
            Timer2.Enabled = False
        End If
        If Label3.Text = "462" Then
            Label5.Text = "magnetofon"
            Timer2.Enabled = False
        End If
        If Label3.Text = "463" Then
            Label5.Text = "Zábřeh na Moravě"
            Timer2.Enabled = False
        End If
        If Label3.Text = "464" Then
            Label5.Text = "Moravský Písek"
            Timer2.Enabled = False
        End If
        If Label3.Text = "465" Then
            Label5.Text = "poloviční"
            Timer2.Enabled = False
        End If
        If Label3.Text = "466" Then
            Label5.Text = "tříprocentní"
            Timer2.Enabled = False
        End If
        If Label3.Text = "467" Then
            Label5.Text = "kýčovitý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "468" Then
            Label5.Text = "režisér"
            Timer2.Enabled = False
        End If
        If Label3.Text = "469" Then
            Label5.Text = "moderátor"
            Timer2.Enabled = False
        End If
        If Label3.Text = "470" Then
            Label5.Text = "rytmická hudba"
            Timer2.Enabled = False
        End If
        If Label3.Text = "471" Then
            Label5.Text = "dodělám to"
            Timer2.Enabled = False
        End If
        If Label3.Text = "472" Then
            Label5.Text = "přísná porota"
            Timer2.Enabled = False
        End If
        If Label3.Text = "473" Then
            Label5.Text = "větší nervy"
            Timer2.Enabled = False
        End If
        If Label3.Text = "474" Then
            Label5.Text = "hra na klavír"
            Timer2.Enabled = False
        End If
        If Label3.Text = "475" Then
            Label5.Text = "živý stup"
            Timer2.Enabled = False
        End If
        If Label3.Text = "476" Then
            Label5.Text = "třepotavý hlas"
            Timer2.Enabled = False
        End If
        If Label3.Text = "477" Then
            Label5.Text = "skřípavý hlas"
            Timer2.Enabled = False
        End If
        If Label3.Text = "478" Then
            Label5.Text = "koktání"
            Timer2.Enabled = False
        End If
        If Label3.Text = "479" Then
            Label5.Text = "roztrhaný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "480" Then
            Label5.Text = "pravdivý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "481" Then
            Label5.Text = "potřebný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "482" Then
            Label5.Text = "doporučit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "483" Then
            Label5.Text = "kladenský občan"
            Timer2.Enabled = False
        End If
        If Label3.Text = "484" Then
            Label5.Text = "Kladno"
            Timer2.Enabled = False
        End If
        If Label3.Text = "485" Then
            Label5.Text = "vykolejit"
            Timer2.Enabled = False
        End If
        If Label3.Text = "486" Then
            Label5.Text = "dvanáct"
            Timer2.Enabled = False
        End If
        If Label3.Text = "487" Then
            Label5.Text = "České Budějovice"
            Timer2.Enabled = False
        End If
        If Label3.Text = "488" Then
            Label5.Text = "Olomouc"
            Timer2.Enabled = False
        End If
        If Label3.Text = "489" Then
            ' This is the second index, after "411", that sets "Šumperk".
            Label5.Text = "Šumperk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "490" Then
            Label5.Text = "Šternberk"
            Timer2.Enabled = False
        End If
        If Label3.Text = "491" Then
            Label5.Text = "prase"
            Timer2.Enabled = False
        End If
        If Label3.Text = "492" Then
            Label5.Text = "sofistikovaný"
            Timer2.Enabled = False
        End If
        If Label3.Text = "493" Then
            Label5.Text = "vnoučata"
            Timer2.Enabled = False
        End If
        If Label3.Text = "494" Then
            Label5.Text = "emancipace"
            Timer2.Enabled = False
        End If
        If Label3.Text = "495" Then
            Label5.Text = "Olomoucký kraj"
            Timer2.Enabled = False
        End If
        If Label3.Text = "496" Then
            Label5.Text = "oficiální magazín"
            Timer2.Enabled = False
        End If
        If Label3.Text = "497" Then
            ' Index "497" repeats the text of index "86". The word "televize" is reachable from
            ' both.
            Label5.Text = "televize"
            Timer2.Enabled = False
        End If
        If Label3.Text = "498" Then
            Label5.Text = "rádio"
            Timer2.Enabled = False
        End If
        ' At the nominal 100 ms step, Timer3 needs 499 ticks, about 50 seconds, to run from "1" to
        ' "499". That is a little less than the 60-second limit, so within one test Label3 passes
        ' through the whole cycle about once and then partly again.
        If Label3.Text = "499" Then
            ' "499" is the last key. The next step of Timer3 or Timer5 gives 500, which both reset
            ' to "1" in the same handler before Timer2 can read it. So no branch for "500" is
            ' needed.
            Label5.Text = "přijímač"
            Timer2.Enabled = False
        End If



    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Starts the test. Form2_Load repeats the same steps when "hned" is "ano", so the two places
    ''' must change together.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Timer1 begins the countdown from the text already in Label1. Its first tick comes one
        ' interval, about a second, after the click.
        Timer1.Enabled = True
        ' On its first 10 ms tick, Timer2 shows the first word, taken from the index Timer5 left
        ' in Label3.
        Timer2.Enabled = True
        ' From here on, Timer3 moves Label3 every 100 ms, so the index keeps changing while the
        ' player types each word.
        Timer3.Enabled = True
        ' Timer4 starts polling TextBox1 against Label5. Until Timer2 has set the first word, the
        ' empty-text guard in Timer4_Tick keeps it from scoring.
        Timer4.Enabled = True
        ' Timer5 stops here. From now on only Timer3 advances Label3. The first word is therefore
        ' whatever index Timer5 reached while the form sat waiting, which is what varies the
        ' opening word.
        Timer5.Enabled = False
        ' A disabled Button1 marks the test as started. Button2_Click and Form2_FormClosing both
        ' read Button1.Enabled for that. A second click also cannot restart the timers.
        Button1.Enabled = False
        ' From now on, Button2_Click takes its Else branch and opens Form20, because Button1 is
        ' now disabled.
        Button2.Enabled = True
        ' An enabled CheckBox1 allows pausing. It also lets PauzaToolStripMenuItem_Click get past
        ' its first check.
        CheckBox1.Enabled = True
        TextBox1.Enabled = True
        ' Focus only succeeds on an enabled control, so this line must stay after TextBox1.Enabled
        ' = True.
        TextBox1.Focus()
        ' The "hned" path in Form2_Load shows the same two controls. Timer1_Tick hides Label1
        ' again when time runs out.
        Panel7.Visible = True
        Label1.Visible = True
    End Sub

    ''' <summary>
    ''' Clicking Label4 does nothing here. Label4 is the counter that Timer5_Tick advances before
    ''' the start.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' Clicking Label5 does nothing here. Label5's text is the target that Timer4_Tick compares
    ''' TextBox1 against.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' Polls the input every 10 ms (Interval 10) instead of waiting for a key. An answer counts the
    ''' moment the text equals Label5 exactly, spaces included. No Enter is needed.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        ' Both strings are compared whole on each 10 ms tick. A match is noticed within about one
        ' tick of the keystroke that completes it, and partial text never scores.
        If TextBox1.Text = Label5.Text Then
            ' Label5 is empty before the first word appears, and TextBox1 is cleared after every
            ' hit. Without this guard, an empty box matching an empty or stale state would add a
            ' point on every tick.
            If TextBox1.Text <> "" Then
                ' "zvuk" defaults to "ne". Form2_Load turns autoStart off, so this call is the
                ' only thing that plays the clip.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "zvuk", "ne") = "ano" Then
                    ' The clip plays on this form's own player, WMP1. Form2_Load set it to volume
                    ' 100 and loaded Zvuk.mp3 into it. Form1's player and its saved volume are
                    ' handled separately.
                    WMP1.Ctlcontrols.play()
                End If
                ' Label9 is "0" until the first resume from a pause. It then stays "1" for the
                ' rest of the test, so every later hit takes the Else branch.
                If Label9.Text = "0" Then
                    ' With a numeric operand, "+" adds rather than joins. For example, "7" + 1
                    ' gives 8, stored as "8". The history line in Timer1_Tick joins with "+" only
                    ' because all its parts are strings.
                    Label7.Text = Label7.Text + 1
                    ' The box is cleared before Timer2 is re-enabled, so it is empty when the next
                    ' word arrives. Until then the empty-text guard keeps the old word from
                    ' scoring twice.
                    TextBox1.Text = ""

                    ' Only Timer2 is re-enabled here; Timer3 has run since the start, so Label3
                    ' has kept moving. Timer2 takes whatever index it reads on its next tick.
                    Timer2.Enabled = True
                Else
                    ' A pause stops Timer2, Timer3 and Timer5. A resume restarts only Timer1 and
                    ' Timer4, so the word on screen stays put until the first correct entry. That
                    ' entry restarts the rest here but Timer5, so Label3 is still advanced by
                    ' Timer3 alone.
                    Label7.Text = Label7.Text + 1
                    ' Clearing comes first in this branch too. The emptied box cannot match the
                    ' word Timer2 is about to set, and the guard above stops it matching an empty
                    ' Label5.
                    TextBox1.Text = ""
                    Timer2.Enabled = True
                    Timer1.Enabled = True
                    Timer2.Enabled = True
                    ' Timer3 has been off since the pause, so Label3 still holds the index it had
                    ' then. Timer2, re-enabled above with a 10 ms interval, reads that frozen
                    ' index unless Timer3's first 100 ms step comes first.
                    Timer3.Enabled = True
                    Timer4.Enabled = True
                    ' Timer5 stays off so that Label4 no longer overwrites Label3 during the test.
                    Timer5.Enabled = False
                End If
            End If



        End If


    End Sub

    ''' <summary>
    ''' Clicking Label7 does nothing here. Label7's text is the running count of correct entries.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    ''' <summary>
    ''' Before the start (Button1 still enabled), this closes the form. FormClosing then skips all
    ''' result handling because Button1 is enabled. During a test it shows Form20 and leaves every
    ''' timer running. Only the pause checkbox and the Ctrl+P shortcut are locked.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' If Button1 is still enabled, the test has not started, since both start paths disable
        ' it.
        If Button1.Enabled = True Then
            ' Closing before the start still raises Form2_FormClosing. That handler records
            ' nothing, because Button1 is enabled, but it still restores Form1's player volume
            ' from Label16.
            Me.Close()
        Else
            ' Show does not block, so all timers keep running and the countdown continues while
            ' Form20 is on screen.
            Form20.Show()

            ' This stops pausing while Form20 is open. PauzaToolStripMenuItem_Click checks
            ' CheckBox1.Enabled first, so the menu item is blocked too.
            CheckBox1.Enabled = False
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None
        End If
    End Sub

    ''' <summary>
    ''' Timer3 sets no Interval, so it ticks at the Timer default of 100 ms. Label3 cycles through
    ''' "1" to "499": "499" + 1 gives 500, which is reset to "1" at once. The index Timer2 sees
    ''' depends on the moment a correct word lands, and that is the only source of variation in word
    ''' order.
    ''' </summary>
    Private Sub Timer3_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' The text is converted to a number, one is added, and the result is written back as text.
        ' For example, "41" becomes 42, stored as "42".
        Label3.Text = Label3.Text + 1
        ' The reset happens in the same handler as the increment. Handlers run one at a time on
        ' the UI thread, so Timer2 never reads "500".
        If Label3.Text = "500" Then Label3.Text = "1"
    End Sub

    ''' <summary>
    ''' Timer5 is enabled in the designer with Interval 1, so it counts from the moment the form
    ''' loads until the start. Its real rate is bounded by the system timer resolution. It wraps
    ''' exactly like Timer3_Tick_1 and copies Label4 into Label3, so the two indices are equal while
    ''' it runs.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' Label4 keeps its own count. Label3 is overwritten from it on every tick, so any other
        ' change to Label3 lasts only until Timer5's next tick.
        Label4.Text = Label4.Text + 1
        ' The wrap keeps Label4 between "1" and "499", the range the word table in Timer2_Tick
        ' covers.
        If Label4.Text = "500" Then Label4.Text = "1"
        ' Because of this copy, when Button1_Click disables Timer5, Label3 already holds the
        ' starting index that Timer2 reads first.
        Label3.Text = Label4.Text
    End Sub

    ''' <summary>
    ''' CheckBox1 is the pause switch, and checked means paused. All five timers stop, so the
    ''' countdown, the bar, the word choice and the scoring all freeze together.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Setting Checked in code, as PauzaToolStripMenuItem_Click does, also raises this handler.
        ' So the box and the Ctrl+P shortcut both end up here.
        If CheckBox1.Checked = True Then
            Timer1.Enabled = False
            ' With Timer2 off, Label5 cannot change during the pause. The word on screen is still
            ' the one to type after resuming.
            Timer2.Enabled = False
            ' With Timer3 off, Label3 stays frozen for the whole pause. After the resume it stays
            ' frozen until the next correct word restarts Timer3 in Timer4_Tick.
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            ' TextBox1 is disabled so that nothing can be typed while scoring is stopped. Its text
            ' is kept, and Timer4 checks it again once it resumes.
            TextBox1.Enabled = False
        End If

        ' Resume restarts only Timer4 and Timer1. Label9 = "1" tells Timer4 to restart the other
        ' timers on the next correct word. Label8 keeps a copy of the word on screen at the moment
        ' of resuming.
        If CheckBox1.Checked = False Then
            ' Timer4 restarts so the word left on screen can still be scored. Timer2 and Timer3
            ' stay off until that first hit.
            Timer4.Enabled = True
            ' Timer1 continues from the seconds left in Label1, and Panel7 from its current
            ' height. Neither is reset by a resume.
            Timer1.Enabled = True
            Label9.Text = "1"
            ' Timer6_Tick reads Label8 and copies it back into Label5.
            Label8.Text = Label5.Text
            TextBox1.Enabled = True
            ' As in Button1_Click, Focus comes after TextBox1 is enabled. A disabled control
            ' cannot take focus.
            TextBox1.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Clicking Label8 does nothing here. Label8 holds the word saved at resume, which Timer6_Tick
    ''' reads.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Copies the saved word from Label8 back into Label5 on every tick while Timer6 is running.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' While Timer6 runs, any word Timer2 puts into Label5 is replaced on Timer6's next tick.
        ' Timer4_Tick then compares TextBox1 against this copy.
        Label5.Text = Label8.Text
    End Sub

    ''' <summary>
    ''' A result is recorded here only when all three hold. The test was started (Button1 disabled).
    ''' Time did not run out (Label2 still "ano"). The "preruseni" setting, which defaults to "ne",
    ''' is "ano". The record and history rules are the same as in Timer1_Tick.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' If Button1 is still enabled, the test never started and nothing is recorded. This covers
        ' a close through Button2 before the start.
        If Button1.Enabled = False Then
            ' Label2 changes to "ne" only in Timer1_Tick's end branch. Reaching this point means
            ' the form is closing with time still left, whatever caused the close.
            If Label2.Text = "ano" Then
                ' With "preruseni" left at its default, an interrupted test leaves Form1's record
                ' and history unchanged.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                    ' Label7 "8" against a record of "10" gives 8 > 10, which is false, so the
                    ' record stays. The tie rule is the same as in Timer1_Tick.
                    If Val(Label7.Text) > Val(Form1.TextBox4.Text) Then
                        Form1.TextBox4.Text = Label7.Text
                    End If
                    If Form1.TextBox3.Text <> "" Then
                        ' An interrupted count goes into the history in the same format as a
                        ' finished one. The two kinds of result cannot be told apart in TextBox3.
                        Form1.TextBox3.Text = Label7.Text + ", " + Form1.TextBox3.Text
                    Else
                        Form1.TextBox3.Text = Label7.Text
                    End If
                End If
            End If
        End If
        ' This restores the volume of Form1's player that Form2_Load saved in Label16. It runs on
        ' every close, including a close before the start. The text in Label16 is converted to a
        ' number on assignment.
        Form1.WMP1.settings.volume = Label16.Text
    End Sub

    ''' <summary>
    ''' Scoring does not use key events. Timer4_Tick polls TextBox1 every 10 ms instead.
    ''' </summary>
    Private Sub Form2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

    ''' <summary>
    ''' Prepares the sound, the record display and the colour scheme. It may start the test at once.
    ''' It may also change Form1's player volume for the duration of this form.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' autoStart must be off before URL is set. Otherwise assigning the URL would start
        ' playback straight away instead of waiting for a correct word.
        WMP1.settings.autoStart = False
        ' This sets this form's own player, WMP1, to full volume. Form1.WMP1 is a separate player;
        ' its volume is saved further down and may be changed there.
        WMP1.settings.volume = 100
        ' The clip is looked up in the application's startup folder under the fixed name Zvuk.mp3.
        WMP1.URL = Application.StartupPath & "\Zvuk.mp3"
        ' The record is copied once at load. A new record set by this test shows up in
        ' Form1.TextBox4 but not in Label14.
        Label14.Text = Form1.TextBox4.Text
        ' "barvy" defaults to "ano", and only "ne" switches to the grey scheme. PictureBox1 and
        ' PictureBox4 share one position, so exactly one of them must be visible.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "barvy", "ano") = "ne" Then
            ' Only the grey scheme is set in code. With "barvy" at "ano", every colour keeps its
            ' designer value.
            Me.BackColor = System.Drawing.Color.WhiteSmoke
            TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
            Panel1.BackColor = System.Drawing.Color.Gainsboro
            Panel2.BackColor = System.Drawing.Color.Gainsboro
            Panel5.BackColor = System.Drawing.Color.Gainsboro
            Panel7.BackColor = System.Drawing.Color.Gainsboro
            Label6.BackColor = System.Drawing.Color.Gainsboro
            Label7.BackColor = System.Drawing.Color.Gainsboro
            Label13.BackColor = System.Drawing.Color.Gainsboro
            Label14.BackColor = System.Drawing.Color.Gainsboro
            PictureBox4.Visible = False
            PictureBox1.Visible = True
            Label10.ForeColor = System.Drawing.Color.Black
        End If
        ' "hned" defaults to "ne". These are the same steps as Button1_Click, run without waiting
        ' for the button.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hned", "ne") = "ano" Then
            ' Timer1 starts during Load, before the form is first shown. With "hned", the 60
            ' seconds run from the moment the form opens, not from a click.
            Timer1.Enabled = True
            Timer2.Enabled = True
            Timer3.Enabled = True
            Timer4.Enabled = True
            ' Timer5 stops at once. Label3 keeps whatever index it holds at this point and does
            ' not collect a count while the form waits for Button1.
            Timer5.Enabled = False
            ' Button1 is disabled here as well. Button2_Click and Form2_FormClosing read that as
            ' "started", just as after a click.
            Button1.Enabled = False
            Button2.Enabled = True
            CheckBox1.Enabled = True
            TextBox1.Enabled = True
            TextBox1.Focus()
            Panel7.Visible = True
            Label1.Visible = True
        End If
        ' The current volume must be saved before it is possibly overwritten below, so FormClosing
        ' can put it back. For example, with the player at 80 and "hlasitost2" at 50, the form
        ' plays at 50 and the volume returns to 80 on close.
        Label16.Text = Form1.WMP1.settings.volume
        ' With "zmenahlasitosti" at its default "ne", Form1's volume is not touched here.
        ' Form2_FormClosing then writes back the same value saved above.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zmenahlasitosti", "ne") = "ano" Then
            ' GetSetting returns text, and the default 50 comes back as "50". The value is
            ' converted when assigned to the player volume, which runs from 0 to 100.
            Form1.WMP1.settings.volume = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)
        End If

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Ctrl+P toggles the pause. Each branch ends by setting CheckBox1.Checked, which raises
    ''' CheckedChanged before this handler continues. That handler's branch therefore decides the
    ''' final timer state. When paused, the result is a resume. When running, the result is a pause,
    ''' whatever the timer lines above it did.
    ''' </summary>
    Private Sub PauzaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauzaToolStripMenuItem.Click
        ' CheckBox1 is disabled before the start, after the end and while the stop dialog is open.
        If CheckBox1.Enabled = False Then Exit Sub
        ' CheckBox1.Checked true means the test is paused, so this branch leads to a resume.
        If CheckBox1.Checked Then
            ' Traced net effect of this branch: Timer1 and Timer4 end up enabled, Timer2, Timer3
            ' and Timer5 stay off, and TextBox1 is enabled again with focus. Label9 becomes "1"
            ' and Label8 takes Label5, all through CheckBox1_CheckedChanged.
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            TextBox1.Enabled = False
            CheckBox1.Checked = False
        Else
            If Not CheckBox1.Checked Then
                ' Traced net effect of this branch: setting Checked below runs the pause branch of
                ' CheckBox1_CheckedChanged. That branch stops all five timers and disables
                ' TextBox1. Label9 and Label8 keep the values set here while the test stays
                ' paused.
                Timer4.Enabled = True
                Timer1.Enabled = True
                Label9.Text = "1"
                Label8.Text = Label5.Text
                TextBox1.Enabled = True
                TextBox1.Focus()
                ' Assigning Checked raises CheckBox1_CheckedChanged before the next statement
                ' runs. Its pause branch finishes before this handler returns.
                CheckBox1.Checked = True
            End If

        End If



    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label1.Text = Label1.Text + " s"
    End Sub

    ''' <summary>
    ''' Painting Panel2 adds nothing here. Its look comes from its BackColor, which Form2_Load sets
    ''' to Gainsboro when "barvy" is "ne".
    ''' </summary>
    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub
End Class
