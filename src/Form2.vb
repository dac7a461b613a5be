''' <summary>
''' Timed word-typing test. Settings are read with GetSetting from the section named by
''' Form1.Label1.Text, so that label must be set before this form loads. Results go back into
''' Form1.TextBox1 (best score) and Form1.TextBox2 (history). State lives in hidden labels: Label3
''' is the word index, Label4 the pre-start counter, Label5 the current word, Label7 the score,
''' Label1 the seconds left, Label2 whether the countdown is still running, Label9 the resume flag
''' and Label16 the saved volume.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Ticks once a second while the test runs. Label1 counts down from "60", and Panel7, 60 pixels
    ''' tall in the designer, loses one pixel per tick, so it empties together with the countdown.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Late-bound string arithmetic: "60" - "1" gives 59, stored back as "59".
        Label1.Text = Label1.Text - "1"

        ' Worked case: starting from "60" and a 60-pixel panel, after 25 ticks Label1 reads "35"
        ' and Panel7 is 35 pixels tall. Both reach 0 on the sixtieth tick, and that tick enters
        ' the end block below. Pausing stops Timer1, so the number and the bar freeze together and
        ' stay in step.
        Panel7.Height = Panel7.Height - 1


        ' This is a string comparison, so the end fires only on exactly "0". Label1 must start as
        ' a whole number for that value to be reached.
        If Label1.Text = "0" Then
            ' Label2 = "ne" tells Form2_FormClosing that the countdown finished, so closing the
            ' form later does not record the score through the interruption path.
            Label2.Text = "ne"

            ' With "konectestu" at its default "ano", Dialog2 is shown, nothing is written to
            ' Form1 here, and this form stays open. Otherwise the score is recorded if "vysledky"
            ' allows it, and the form closes.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "konectestu", "ano") = "ano" Then
                ' Show is modeless, so it returns at once. The timer stops and control changes
                ' further down still run in this same tick. In this branch the best score and the
                ' history on Form1 are left as they were.
                Dialog2.Show()
            Else
                ' This setting is read only in the branch where Dialog2 is not shown. Its default
                ' is "ano", so a missing value records the result. Any other stored text goes
                ' straight to Close without touching Form1.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "vysledky", "ano") = "ano" Then

                    ' Val returns 0 for an empty string, so an empty best score is beaten by any
                    ' score above 0. A score of 0 never replaces it.
                    If Val("" & Label7.Text & "") > Val("" & Form1.TextBox1.Text & "") Then
                        ' The score is copied as the label's text, so Form1.TextBox1 then shows
                        ' exactly what Label7 showed. Example: Label7 "23" against a best of "19"
                        ' compares 23 > 19 and writes "23". Against a best of "23" nothing
                        ' changes, because an equal score does not replace the best one.
                        Form1.TextBox1.Text = Label7.Text
                    End If


                    ' Form1.TextBox2 keeps a comma-separated history, newest first. For example, a
                    ' score of 15 added to "12, 9" gives "15, 12, 9".
                    If Not Form1.TextBox2.Text = "" Then
                        ' Every recorded test adds an entry, even one that scores 0. This step is
                        ' not guarded by the best-score comparison above.
                        Form1.TextBox2.Text = Label7.Text & ", " & Form1.TextBox2.Text
                    Else
                        ' The first entry goes in without a separator, so the history never starts
                        ' with a comma.
                        Form1.TextBox2.Text = Label7.Text
                    End If

                End If
                ' Close() does not leave this handler, so the shutdown steps below still run
                ' afterwards.
                Close()
            End If


            ' Every timer is stopped so that nothing picks words, scores or counts down once the
            ' time is up.
            Timer1.Enabled = False
            ' Timer2 is normally already off after it has chosen a word. Switching it off here
            ' also covers a tick where it was still waiting for a matching index.
            Timer2.Enabled = False
            ' Stopping Timer3 freezes Label3, so the index no longer moves once the time is up.
            Timer3.Enabled = False
            ' With Timer4 off, typing the current word can no longer raise Label7. The score
            ' placed in the result text below is therefore final.
            Timer4.Enabled = False
            ' Timer5 is already off once a test has started from Button1_Click or from the
            ' immediate start in Form2_Load. This assignment keeps it off.
            Timer5.Enabled = False

            ' Hides the countdown, which now reads "0".
            Label1.Visible = False
            ' The box is disabled as well as Timer4 being stopped, so nothing can be typed after
            ' the end.
            TextBox1.Enabled = False
            ' Disabling CheckBox1 also makes PauzaToolStripMenuItem_Click return at its first
            ' line. As a result neither the box nor the menu item can restart the timers.
            CheckBox1.Enabled = False
            ' Clearing the shortcut keeps Ctrl+P from toggling the pause, which would otherwise
            ' restart Timer1 and Timer4 after the end.
            PauzaToolStripMenuItem.ShortcutKeys = 0
            ' Button1 stays disabled after the end, so without this Button2_Click would still open
            ' Dialog1. The result text set next is written in both branches above, including the
            ' one where Dialog2 was not shown.
            Button2.Enabled = False
            ' Dialog2 was shown earlier in this tick, but the text is filled in before control
            ' returns to the message loop. It is therefore in place before the user can act on the
            ' dialog.
            Dialog2.RichTextBox1.Text = "Druh testu: Slova - jednoduchá konfigurace;" & " " & "časový limit: 60 sekund;" & " " & "počet napsaných slov:" & " " & Label7.Text & " " & ";" & " " & "Tento soubor byl vytvořen aplikací Písmenka 2007 Pro."

            PauzaToolStripMenuItem.ShortcutKeys = 0
        End If


    End Sub

    ''' <summary>
    ''' Empty handler. Among the shown code, only Timer3_Tick_1 and Timer5_Tick write Label3.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Maps the index in Label3 to the word shown in Label5. The comparisons are on text, so Label3
    ''' must hold a plain decimal number such as "42". Each matching branch disables Timer2, so one
    ''' word is chosen per enable. A value with no branch leaves Timer2 running, and it tries again
    ''' every 10 ms until Label3 changes. Some words appear under more than one index.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Timer3_Tick_1 and Timer5_Tick both turn 500 into 1, so 1 is the lowest index they hand
        ' over, and the list starts here. The Ifs are independent rather than ElseIf, so every one
        ' is tested on each tick. Windows Forms timers tick on the UI thread, so Label3 cannot
        ' change partway through, and at most one branch matches.
        If Label3.Text = "1" Then
            Label5.Text = "auto"
            Timer2.Enabled = False
        End If

        ' Each branch has the same three parts: an exact text match on Label3, one word written to
        ' Label5, and Timer2 switched off. Adding a word means adding a block. Going to 500 or
        ' beyond would also need the wrap value changed in Timer3_Tick_1 and Timer5_Tick.
        If Label3.Text = "2" Then
            Label5.Text = "slepice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "3" Then
            Label5.Text = "domov"
            Timer2.Enabled = False
        End If

        If Label3.Text = "4" Then
            Label5.Text = "jelito"
            Timer2.Enabled = False
        End If

        If Label3.Text = "5" Then
            Label5.Text = "software"
            Timer2.Enabled = False
        End If

        If Label3.Text = "6" Then
            Label5.Text = "okurka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "7" Then
            Label5.Text = "internet"
            Timer2.Enabled = False
        End If

        If Label3.Text = "8" Then
            Label5.Text = "sova"
            Timer2.Enabled = False
        End If

        If Label3.Text = "9" Then
            Label5.Text = "manifest"
            Timer2.Enabled = False
        End If

        ' The match is on text, so only "10" reaches this branch. A value such as "010" or "10.0"
        ' would match no branch, and Timer2 would keep ticking.
        If Label3.Text = "10" Then
            Label5.Text = "kopat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "11" Then
            Label5.Text = "sob"
            Timer2.Enabled = False
        End If

        If Label3.Text = "12" Then
            Label5.Text = "televize"
            Timer2.Enabled = False
        End If

        If Label3.Text = "13" Then
            Label5.Text = "lampa"
            Timer2.Enabled = False
        End If

        If Label3.Text = "14" Then
            Label5.Text = "pero"
            Timer2.Enabled = False
        End If

        If Label3.Text = "15" Then
            Label5.Text = "past"
            Timer2.Enabled = False
        End If

        If Label3.Text = "16" Then
            Label5.Text = "zlom"
            Timer2.Enabled = False
        End If

        If Label3.Text = "17" Then
            Label5.Text = "matematika"
            Timer2.Enabled = False
        End If

        If Label3.Text = "18" Then
            Label5.Text = "jelen"
            Timer2.Enabled = False
        End If

        If Label3.Text = "19" Then
            Label5.Text = "srna"
            Timer2.Enabled = False
        End If

        If Label3.Text = "20" Then
            Label5.Text = "dok"
            Timer2.Enabled = False
        End If

        If Label3.Text = "21" Then
            Label5.Text = "hrad"
            Timer2.Enabled = False
        End If

        If Label3.Text = "22" Then
            Label5.Text = "jezero"
            Timer2.Enabled = False
        End If

        If Label3.Text = "23" Then
            Label5.Text = "sasanka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "24" Then
            Label5.Text = "pistole"
            Timer2.Enabled = False
        End If

        If Label3.Text = "25" Then
            Label5.Text = "brokovnice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "26" Then
            Label5.Text = "lenochod"
            Timer2.Enabled = False
        End If

        If Label3.Text = "27" Then
            Label5.Text = "jeliman"
            Timer2.Enabled = False
        End If

        If Label3.Text = "28" Then
            Label5.Text = "zostudit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "29" Then
            Label5.Text = "kupovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "30" Then
            Label5.Text = "koupit"
            Timer2.Enabled = False
        End If

        ' Index 75 sets the same word, so landing on 31 or on 75 gives the user the same target.
        If Label3.Text = "31" Then
            Label5.Text = "zastavit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "32" Then
            Label5.Text = "torna"
            Timer2.Enabled = False
        End If

        If Label3.Text = "33" Then
            Label5.Text = "opice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "34" Then
            Label5.Text = "mravenec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "35" Then
            Label5.Text = "termit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "36" Then
            Label5.Text = "test"
            Timer2.Enabled = False
        End If

        If Label3.Text = "37" Then
            Label5.Text = "film"
            Timer2.Enabled = False
        End If

        If Label3.Text = "38" Then
            Label5.Text = "kino"
            Timer2.Enabled = False
        End If

        ' Index 484 sets the same word.
        If Label3.Text = "39" Then
            Label5.Text = "dopad"
            Timer2.Enabled = False
        End If

        If Label3.Text = "40" Then
            Label5.Text = "lepidlo"
            Timer2.Enabled = False
        End If

        ' Trace: this word was picked at index 41. Timer3 keeps stepping while the user types, so
        ' if typing takes 3 seconds, Label3 is about 30 steps of 100 ms further on, near 71. The
        ' next word then comes from that branch, not from 42.
        If Label3.Text = "41" Then
            Label5.Text = "vosa"
            Timer2.Enabled = False
        End If

        If Label3.Text = "42" Then
            Label5.Text = "trubec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "43" Then
            Label5.Text = "cena"
            Timer2.Enabled = False
        End If

        If Label3.Text = "44" Then
            Label5.Text = "paprika"
            Timer2.Enabled = False
        End If

        If Label3.Text = "45" Then
            Label5.Text = "jazyk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "46" Then
            Label5.Text = "postava"
            Timer2.Enabled = False
        End If

        If Label3.Text = "47" Then
            Label5.Text = "hlava"
            Timer2.Enabled = False
        End If

        If Label3.Text = "48" Then
            Label5.Text = "ucho"
            Timer2.Enabled = False
        End If

        If Label3.Text = "49" Then
            Label5.Text = "oko"
            Timer2.Enabled = False
        End If

        If Label3.Text = "50" Then
            Label5.Text = "pusa"
            Timer2.Enabled = False
        End If

        If Label3.Text = "51" Then
            Label5.Text = "jejda"
            Timer2.Enabled = False
        End If

        If Label3.Text = "52" Then
            Label5.Text = "kabanos"
            Timer2.Enabled = False
        End If

        If Label3.Text = "53" Then
            Label5.Text = "vlak"
            Timer2.Enabled = False
        End If

        If Label3.Text = "54" Then
            Label5.Text = "vlasy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "55" Then
            Label5.Text = "vousy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "56" Then
            Label5.Text = "hardware"
            Timer2.Enabled = False
        End If

        If Label3.Text = "57" Then
            Label5.Text = "sekera"
            Timer2.Enabled = False
        End If

        If Label3.Text = "58" Then
            Label5.Text = "stan"
            Timer2.Enabled = False
        End If

        If Label3.Text = "59" Then
            Label5.Text = "jeep"
            Timer2.Enabled = False
        End If

        If Label3.Text = "60" Then
            Label5.Text = "vozidlo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "61" Then
            Label5.Text = "sopka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "62" Then
            Label5.Text = "bomba"
            Timer2.Enabled = False
        End If

        ' Index 227 sets the same word.
        If Label3.Text = "63" Then
            Label5.Text = "cesta"
            Timer2.Enabled = False
        End If

        If Label3.Text = "64" Then
            Label5.Text = "hudba"
            Timer2.Enabled = False
        End If

        If Label3.Text = "65" Then
            Label5.Text = "housle"
            Timer2.Enabled = False
        End If

        If Label3.Text = "66" Then
            Label5.Text = "kontrabas"
            Timer2.Enabled = False
        End If

        If Label3.Text = "67" Then
            Label5.Text = "renesance"
            Timer2.Enabled = False
        End If

        If Label3.Text = "68" Then
            Label5.Text = "siesta"
            Timer2.Enabled = False
        End If

        If Label3.Text = "69" Then
            Label5.Text = "oplatek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "70" Then
            Label5.Text = "kopanec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "71" Then
            Label5.Text = "kudla"
            Timer2.Enabled = False
        End If

        If Label3.Text = "72" Then
            Label5.Text = "zeman"
            Timer2.Enabled = False
        End If

        If Label3.Text = "73" Then
            Label5.Text = "potrava"
            Timer2.Enabled = False
        End If

        If Label3.Text = "74" Then
            Label5.Text = "opakovat"
            Timer2.Enabled = False
        End If

        ' Repeats the word under index 31.
        If Label3.Text = "75" Then
            Label5.Text = "zastavit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "76" Then
            Label5.Text = "spustit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "77" Then
            Label5.Text = "pozastavit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "78" Then
            Label5.Text = "dopis"
            Timer2.Enabled = False
        End If

        If Label3.Text = "79" Then
            Label5.Text = "znak"
            Timer2.Enabled = False
        End If

        If Label3.Text = "80" Then
            Label5.Text = "spasit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "81" Then
            Label5.Text = "prosadit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "82" Then
            Label5.Text = "poradit"
            Timer2.Enabled = False
        End If

        ' Index 279 sets the same word.
        If Label3.Text = "83" Then
            Label5.Text = "dostavit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "84" Then
            Label5.Text = "budova"
            Timer2.Enabled = False
        End If

        If Label3.Text = "85" Then
            Label5.Text = "okno"
            Timer2.Enabled = False
        End If

        If Label3.Text = "86" Then
            Label5.Text = "nit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "87" Then
            Label5.Text = "plast"
            Timer2.Enabled = False
        End If

        If Label3.Text = "88" Then
            Label5.Text = "knihy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "89" Then
            Label5.Text = "ropa"
            Timer2.Enabled = False
        End If

        If Label3.Text = "90" Then
            Label5.Text = "plyn"
            Timer2.Enabled = False
        End If

        If Label3.Text = "91" Then
            Label5.Text = "bakelit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "92" Then
            Label5.Text = "revoluce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "93" Then
            Label5.Text = "sklep"
            Timer2.Enabled = False
        End If

        If Label3.Text = "94" Then
            Label5.Text = "kapalina"
            Timer2.Enabled = False
        End If

        If Label3.Text = "95" Then
            Label5.Text = "aerosol"
            Timer2.Enabled = False
        End If

        If Label3.Text = "96" Then
            Label5.Text = "prach"
            Timer2.Enabled = False
        End If

        If Label3.Text = "97" Then
            Label5.Text = "jeseter"
            Timer2.Enabled = False
        End If

        If Label3.Text = "98" Then
            Label5.Text = "kapr"
            Timer2.Enabled = False
        End If

        If Label3.Text = "99" Then
            Label5.Text = "voda"
            Timer2.Enabled = False
        End If

        ' This is the first three-digit index. The comparison is still exact text, so "100" is not
        ' matched by "10" or "1", and the reverse is also true.
        If Label3.Text = "100" Then
            Label5.Text = "ostrov"
            Timer2.Enabled = False
        End If

        ' This word is also set for indexes 194 and 269, so three of the 499 indexes lead to it.
        If Label3.Text = "101" Then
            Label5.Text = "platit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "102" Then
            Label5.Text = "neplatit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "103" Then
            Label5.Text = "sesadit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "104" Then
            Label5.Text = "sestavit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "105" Then
            Label5.Text = "vyrobit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "106" Then
            Label5.Text = "stanice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "107" Then
            Label5.Text = "bonbon"
            Timer2.Enabled = False
        End If

        If Label3.Text = "108" Then
            Label5.Text = "cukr"
            Timer2.Enabled = False
        End If

        If Label3.Text = "109" Then
            Label5.Text = "sestava"
            Timer2.Enabled = False
        End If

        If Label3.Text = "110" Then
            Label5.Text = "pysk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "111" Then
            Label5.Text = "video"
            Timer2.Enabled = False
        End If

        If Label3.Text = "112" Then
            Label5.Text = "audio"
            Timer2.Enabled = False
        End If

        If Label3.Text = "113" Then
            Label5.Text = "vizualizace"
            Timer2.Enabled = False
        End If

        If Label3.Text = "114" Then
            Label5.Text = "sadit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "115" Then
            Label5.Text = "semeno"
            Timer2.Enabled = False
        End If

        If Label3.Text = "116" Then
            Label5.Text = "lilek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "117" Then
            Label5.Text = "brambora"
            Timer2.Enabled = False
        End If

        If Label3.Text = "118" Then
            Label5.Text = "cibule"
            Timer2.Enabled = False
        End If

        If Label3.Text = "119" Then
            Label5.Text = "zahrada"
            Timer2.Enabled = False
        End If

        If Label3.Text = "120" Then
            Label5.Text = "zaplatit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "121" Then
            Label5.Text = "ukradnout"
            Timer2.Enabled = False
        End If

        ' Indexes 281 and 457 set the same word, so three indexes lead to it.
        If Label3.Text = "122" Then
            Label5.Text = "zlomit"
            Timer2.Enabled = False
        End If

        ' Index 371 sets the same word.
        If Label3.Text = "123" Then
            Label5.Text = "splatit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "124" Then
            Label5.Text = "posadit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "125" Then
            Label5.Text = "ruka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "126" Then
            Label5.Text = "noha"
            Timer2.Enabled = False
        End If

        If Label3.Text = "127" Then
            Label5.Text = "bota"
            Timer2.Enabled = False
        End If

        If Label3.Text = "128" Then
            Label5.Text = "nota"
            Timer2.Enabled = False
        End If

        If Label3.Text = "129" Then
            Label5.Text = "mezera"
            Timer2.Enabled = False
        End If

        If Label3.Text = "130" Then
            Label5.Text = "chodidlo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "131" Then
            Label5.Text = "abeceda"
            Timer2.Enabled = False
        End If

        If Label3.Text = "132" Then
            Label5.Text = "chemie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "133" Then
            Label5.Text = "alchymie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "134" Then
            Label5.Text = "vesnice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "135" Then
            Label5.Text = "kraj"
            Timer2.Enabled = False
        End If

        If Label3.Text = "136" Then
            Label5.Text = "okres"
            Timer2.Enabled = False
        End If

        If Label3.Text = "137" Then
            Label5.Text = "organizace"
            Timer2.Enabled = False
        End If

        If Label3.Text = "138" Then
            Label5.Text = "obloha"
            Timer2.Enabled = False
        End If

        If Label3.Text = "139" Then
            Label5.Text = "ordinace"
            Timer2.Enabled = False
        End If

        If Label3.Text = "140" Then
            Label5.Text = "brutalita"
            Timer2.Enabled = False
        End If

        If Label3.Text = "141" Then
            Label5.Text = "humor"
            Timer2.Enabled = False
        End If

        If Label3.Text = "142" Then
            Label5.Text = "hranice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "143" Then
            Label5.Text = "schopnost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "144" Then
            Label5.Text = "hodinky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "145" Then
            Label5.Text = "syn"
            Timer2.Enabled = False
        End If

        If Label3.Text = "146" Then
            Label5.Text = "muset"
            Timer2.Enabled = False
        End If

        If Label3.Text = "147" Then
            Label5.Text = "telefon"
            Timer2.Enabled = False
        End If

        If Label3.Text = "148" Then
            Label5.Text = "motorka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "149" Then
            Label5.Text = "blesk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "150" Then
            Label5.Text = "rychlost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "151" Then
            Label5.Text = "rychle"
            Timer2.Enabled = False
        End If

        If Label3.Text = "152" Then
            Label5.Text = "mozek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "153" Then
            Label5.Text = "jaro"
            Timer2.Enabled = False
        End If

        If Label3.Text = "154" Then
            Label5.Text = "zima"
            Timer2.Enabled = False
        End If

        If Label3.Text = "155" Then
            Label5.Text = "podzim"
            Timer2.Enabled = False
        End If

        If Label3.Text = "156" Then
            Label5.Text = "efekt"
            Timer2.Enabled = False
        End If

        If Label3.Text = "157" Then
            Label5.Text = "kruh"
            Timer2.Enabled = False
        End If

        If Label3.Text = "158" Then
            Label5.Text = "hrana"
            Timer2.Enabled = False
        End If

        If Label3.Text = "159" Then
            Label5.Text = "hranol"
            Timer2.Enabled = False
        End If

        If Label3.Text = "160" Then
            Label5.Text = "koule"
            Timer2.Enabled = False
        End If

        If Label3.Text = "161" Then
            Label5.Text = "geometrie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "162" Then
            Label5.Text = "secese"
            Timer2.Enabled = False
        End If

        If Label3.Text = "163" Then
            Label5.Text = "baroko"
            Timer2.Enabled = False
        End If

        If Label3.Text = "164" Then
            Label5.Text = "klasika"
            Timer2.Enabled = False
        End If

        If Label3.Text = "165" Then
            Label5.Text = "jazz"
            Timer2.Enabled = False
        End If

        If Label3.Text = "166" Then
            Label5.Text = "pop"
            Timer2.Enabled = False
        End If

        If Label3.Text = "167" Then
            Label5.Text = "mor"
            Timer2.Enabled = False
        End If

        If Label3.Text = "168" Then
            Label5.Text = "den"
            Timer2.Enabled = False
        End If

        ' This branch and the next one set the same word, so indexes 169 and 170 give the same
        ' target.
        If Label3.Text = "169" Then
            Label5.Text = "novinky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "170" Then
            Label5.Text = "novinky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "171" Then
            Label5.Text = "politik"
            Timer2.Enabled = False
        End If

        If Label3.Text = "172" Then
            Label5.Text = "trhlina"
            Timer2.Enabled = False
        End If

        If Label3.Text = "173" Then
            Label5.Text = "osoba"
            Timer2.Enabled = False
        End If

        If Label3.Text = "174" Then
            Label5.Text = "majetek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "175" Then
            Label5.Text = "instituce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "176" Then
            Label5.Text = "funkce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "177" Then
            Label5.Text = "ministr"
            Timer2.Enabled = False
        End If

        If Label3.Text = "178" Then
            Label5.Text = "soudce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "179" Then
            Label5.Text = "soud"
            Timer2.Enabled = False
        End If

        If Label3.Text = "180" Then
            Label5.Text = "cihla"
            Timer2.Enabled = False
        End If

        If Label3.Text = "181" Then
            Label5.Text = "nitro"
            Timer2.Enabled = False
        End If

        If Label3.Text = "182" Then
            Label5.Text = "registr"
            Timer2.Enabled = False
        End If

        If Label3.Text = "183" Then
            Label5.Text = "ladit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "184" Then
            Label5.Text = "sestoupit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "185" Then
            Label5.Text = "poslanec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "186" Then
            Label5.Text = "obec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "187" Then
            Label5.Text = "zasadit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "188" Then
            Label5.Text = "evidence"
            Timer2.Enabled = False
        End If

        If Label3.Text = "189" Then
            Label5.Text = "kompetence"
            Timer2.Enabled = False
        End If

        If Label3.Text = "190" Then
            Label5.Text = "kopa"
            Timer2.Enabled = False
        End If

        If Label3.Text = "191" Then
            Label5.Text = "tucet"
            Timer2.Enabled = False
        End If

        If Label3.Text = "192" Then
            Label5.Text = "vlny"
            Timer2.Enabled = False
        End If

        If Label3.Text = "193" Then
            Label5.Text = "rozkopat"
            Timer2.Enabled = False
        End If

        ' This is the second of the three indexes for this word, with 101 and 269.
        If Label3.Text = "194" Then
            Label5.Text = "platit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "195" Then
            Label5.Text = "zmizet"
            Timer2.Enabled = False
        End If

        If Label3.Text = "196" Then
            Label5.Text = "hlas"
            Timer2.Enabled = False
        End If

        If Label3.Text = "197" Then
            Label5.Text = "zjistit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "198" Then
            Label5.Text = "taverna"
            Timer2.Enabled = False
        End If

        If Label3.Text = "199" Then
            Label5.Text = "restaurace"
            Timer2.Enabled = False
        End If

        ' Timer3 steps once every 100 ms, so Label3 reaches this index about 19.9 seconds (199
        ' steps) after leaving 1, provided nothing pauses it.
        If Label3.Text = "200" Then
            Label5.Text = "pravda"
            Timer2.Enabled = False
        End If

        If Label3.Text = "201" Then
            Label5.Text = "kolega"
            Timer2.Enabled = False
        End If

        If Label3.Text = "202" Then
            Label5.Text = "potom"
            Timer2.Enabled = False
        End If

        If Label3.Text = "203" Then
            Label5.Text = "pak"
            Timer2.Enabled = False
        End If

        If Label3.Text = "204" Then
            Label5.Text = "napomenout"
            Timer2.Enabled = False
        End If

        If Label3.Text = "205" Then
            Label5.Text = "koalice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "206" Then
            Label5.Text = "lid"
            Timer2.Enabled = False
        End If

        If Label3.Text = "207" Then
            Label5.Text = "pochybovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "208" Then
            Label5.Text = "chlap"
            Timer2.Enabled = False
        End If

        If Label3.Text = "209" Then
            Label5.Text = "plnovous"
            Timer2.Enabled = False
        End If

        If Label3.Text = "210" Then
            Label5.Text = "sklo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "211" Then
            Label5.Text = "noc"
            Timer2.Enabled = False
        End If

        If Label3.Text = "212" Then
            Label5.Text = "konference"
            Timer2.Enabled = False
        End If

        If Label3.Text = "213" Then
            Label5.Text = "prase"
            Timer2.Enabled = False
        End If

        If Label3.Text = "214" Then
            Label5.Text = "ustoupit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "215" Then
            Label5.Text = "odchod"
            Timer2.Enabled = False
        End If

        If Label3.Text = "216" Then
            Label5.Text = "astra"
            Timer2.Enabled = False
        End If

        If Label3.Text = "217" Then
            Label5.Text = "neznalost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "218" Then
            Label5.Text = "postavit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "219" Then
            Label5.Text = "strana"
            Timer2.Enabled = False
        End If

        If Label3.Text = "220" Then
            Label5.Text = "kolem"
            Timer2.Enabled = False
        End If

        If Label3.Text = "221" Then
            Label5.Text = "okolo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "222" Then
            Label5.Text = "minule"
            Timer2.Enabled = False
        End If

        If Label3.Text = "223" Then
            Label5.Text = "naposledy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "224" Then
            Label5.Text = "houska"
            Timer2.Enabled = False
        End If

        If Label3.Text = "225" Then
            Label5.Text = "banka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "226" Then
            Label5.Text = "copy"
            Timer2.Enabled = False
        End If

        ' Repeats the word under index 63.
        If Label3.Text = "227" Then
            Label5.Text = "cesta"
            Timer2.Enabled = False
        End If

        If Label3.Text = "228" Then
            Label5.Text = "tlak"
            Timer2.Enabled = False
        End If

        If Label3.Text = "229" Then
            Label5.Text = "lahev"
            Timer2.Enabled = False
        End If

        If Label3.Text = "230" Then
            Label5.Text = "kultura"
            Timer2.Enabled = False
        End If

        If Label3.Text = "231" Then
            Label5.Text = "most"
            Timer2.Enabled = False
        End If

        If Label3.Text = "232" Then
            Label5.Text = "policie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "233" Then
            Label5.Text = "rostlina"
            Timer2.Enabled = False
        End If

        If Label3.Text = "234" Then
            Label5.Text = "stonek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "235" Then
            Label5.Text = "stvol"
            Timer2.Enabled = False
        End If

        If Label3.Text = "236" Then
            Label5.Text = "ret"
            Timer2.Enabled = False
        End If

        If Label3.Text = "237" Then
            Label5.Text = "zub"
            Timer2.Enabled = False
        End If

        If Label3.Text = "238" Then
            Label5.Text = "komora"
            Timer2.Enabled = False
        End If

        If Label3.Text = "239" Then
            Label5.Text = "vojsko"
            Timer2.Enabled = False
        End If

        If Label3.Text = "240" Then
            Label5.Text = "poledne"
            Timer2.Enabled = False
        End If

        If Label3.Text = "241" Then
            Label5.Text = "odpoledne"
            Timer2.Enabled = False
        End If

        If Label3.Text = "242" Then
            Label5.Text = "dopoledne"
            Timer2.Enabled = False
        End If

        If Label3.Text = "243" Then
            Label5.Text = "milost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "244" Then
            Label5.Text = "radost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "245" Then
            Label5.Text = "pevnost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "246" Then
            Label5.Text = "zeslabit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "247" Then
            Label5.Text = "dcera"
            Timer2.Enabled = False
        End If

        If Label3.Text = "248" Then
            Label5.Text = "slzy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "249" Then
            Label5.Text = "linka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "250" Then
            Label5.Text = "rodina"
            Timer2.Enabled = False
        End If

        If Label3.Text = "251" Then
            Label5.Text = "dialog"
            Timer2.Enabled = False
        End If

        If Label3.Text = "252" Then
            Label5.Text = "monolog"
            Timer2.Enabled = False
        End If

        If Label3.Text = "253" Then
            Label5.Text = "lakomec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "254" Then
            Label5.Text = "poezie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "255" Then
            Label5.Text = "respekt"
            Timer2.Enabled = False
        End If

        If Label3.Text = "256" Then
            Label5.Text = "kravata"
            Timer2.Enabled = False
        End If

        If Label3.Text = "257" Then
            Label5.Text = "sako"
            Timer2.Enabled = False
        End If

        If Label3.Text = "258" Then
            Label5.Text = "kalhoty"
            Timer2.Enabled = False
        End If

        If Label3.Text = "259" Then
            Label5.Text = "lopata"
            Timer2.Enabled = False
        End If

        ' Index 425 sets the same word.
        If Label3.Text = "260" Then
            Label5.Text = "firma"
            Timer2.Enabled = False
        End If

        If Label3.Text = "261" Then
            Label5.Text = "stravenka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "262" Then
            Label5.Text = "vyhodit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "263" Then
            Label5.Text = "trh"
            Timer2.Enabled = False
        End If

        ' Index 369 sets the same word.
        If Label3.Text = "264" Then
            Label5.Text = "pracovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "265" Then
            Label5.Text = "benefit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "266" Then
            Label5.Text = "forma"
            Timer2.Enabled = False
        End If

        If Label3.Text = "267" Then
            Label5.Text = "nastavit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "268" Then
            Label5.Text = "zvyk"
            Timer2.Enabled = False
        End If

        ' This is the third index for this word, after 101 and 194.
        If Label3.Text = "269" Then
            Label5.Text = "platit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "270" Then
            Label5.Text = "pojistit"
            Timer2.Enabled = False
        End If

        ' Index 415 sets the same word.
        If Label3.Text = "271" Then
            Label5.Text = "omezit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "272" Then
            Label5.Text = "stovka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "273" Then
            Label5.Text = "zasaralost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "274" Then
            Label5.Text = "centrum"
            Timer2.Enabled = False
        End If

        If Label3.Text = "275" Then
            Label5.Text = "nemocnice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "276" Then
            Label5.Text = "prostota"
            Timer2.Enabled = False
        End If

        If Label3.Text = "277" Then
            Label5.Text = "halekat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "278" Then
            Label5.Text = "skovat"
            Timer2.Enabled = False
        End If

        ' Repeats the word under index 83.
        If Label3.Text = "279" Then
            Label5.Text = "dostavit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "280" Then
            Label5.Text = "patro"
            Timer2.Enabled = False
        End If

        ' This is the second of three indexes for this word, with 122 and 457.
        If Label3.Text = "281" Then
            Label5.Text = "zlomit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "282" Then
            Label5.Text = "zmatek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "283" Then
            Label5.Text = "hasit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "284" Then
            Label5.Text = "bod"
            Timer2.Enabled = False
        End If

        If Label3.Text = "285" Then
            Label5.Text = "radnice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "286" Then
            Label5.Text = "ozdoba"
            Timer2.Enabled = False
        End If

        If Label3.Text = "287" Then
            Label5.Text = "pruh"
            Timer2.Enabled = False
        End If

        If Label3.Text = "288" Then
            Label5.Text = "ubytovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "289" Then
            Label5.Text = "sehnat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "290" Then
            Label5.Text = "bydlet"
            Timer2.Enabled = False
        End If

        If Label3.Text = "291" Then
            Label5.Text = "trapas"
            Timer2.Enabled = False
        End If

        If Label3.Text = "292" Then
            Label5.Text = "minuta"
            Timer2.Enabled = False
        End If

        If Label3.Text = "293" Then
            Label5.Text = "lavice"
            Timer2.Enabled = False
        End If

        ' Index 444 sets the same word.
        If Label3.Text = "294" Then
            Label5.Text = "obraz"
            Timer2.Enabled = False
        End If

        If Label3.Text = "295" Then
            Label5.Text = "prezident"
            Timer2.Enabled = False
        End If

        If Label3.Text = "296" Then
            Label5.Text = "horko"
            Timer2.Enabled = False
        End If

        If Label3.Text = "297" Then
            Label5.Text = "strom"
            Timer2.Enabled = False
        End If

        If Label3.Text = "298" Then
            Label5.Text = "list"
            Timer2.Enabled = False
        End If

        If Label3.Text = "299" Then
            Label5.Text = "kur"
            Timer2.Enabled = False
        End If

        If Label3.Text = "300" Then
            Label5.Text = "plot"
            Timer2.Enabled = False
        End If

        If Label3.Text = "301" Then
            Label5.Text = "vejce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "302" Then
            Label5.Text = "pletenec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "303" Then
            Label5.Text = "chleba"
            Timer2.Enabled = False
        End If

        If Label3.Text = "304" Then
            Label5.Text = "pravost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "305" Then
            Label5.Text = "kvalita"
            Timer2.Enabled = False
        End If

        If Label3.Text = "306" Then
            Label5.Text = "prst"
            Timer2.Enabled = False
        End If

        If Label3.Text = "307" Then
            Label5.Text = "hrob"
            Timer2.Enabled = False
        End If

        If Label3.Text = "308" Then
            Label5.Text = "seno"
            Timer2.Enabled = False
        End If

        If Label3.Text = "309" Then
            Label5.Text = "krev"
            Timer2.Enabled = False
        End If

        If Label3.Text = "310" Then
            Label5.Text = "enzym"
            Timer2.Enabled = False
        End If

        If Label3.Text = "311" Then
            Label5.Text = "slinivka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "312" Then
            Label5.Text = "basa"
            Timer2.Enabled = False
        End If

        If Label3.Text = "313" Then
            Label5.Text = "hrtan"
            Timer2.Enabled = False
        End If

        If Label3.Text = "314" Then
            Label5.Text = "hltan"
            Timer2.Enabled = False
        End If

        If Label3.Text = "315" Then
            Label5.Text = "srdce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "316" Then
            Label5.Text = "prima"
            Timer2.Enabled = False
        End If

        If Label3.Text = "317" Then
            Label5.Text = "sekunda"
            Timer2.Enabled = False
        End If

        If Label3.Text = "318" Then
            Label5.Text = "tercie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "319" Then
            Label5.Text = "kvarteto"
            Timer2.Enabled = False
        End If

        If Label3.Text = "320" Then
            Label5.Text = "duet"
            Timer2.Enabled = False
        End If

        If Label3.Text = "321" Then
            Label5.Text = "koncert"
            Timer2.Enabled = False
        End If

        If Label3.Text = "322" Then
            Label5.Text = "orchestr"
            Timer2.Enabled = False
        End If

        If Label3.Text = "323" Then
            Label5.Text = "zvuk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "324" Then
            Label5.Text = "logo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "325" Then
            Label5.Text = "reproduktor"
            Timer2.Enabled = False
        End If

        If Label3.Text = "326" Then
            Label5.Text = "screenshot"
            Timer2.Enabled = False
        End If

        If Label3.Text = "327" Then
            Label5.Text = "doleva"
            Timer2.Enabled = False
        End If

        If Label3.Text = "328" Then
            Label5.Text = "doprava"
            Timer2.Enabled = False
        End If

        If Label3.Text = "329" Then
            Label5.Text = "nahoru"
            Timer2.Enabled = False
        End If

        If Label3.Text = "330" Then
            Label5.Text = "chyba"
            Timer2.Enabled = False
        End If

        If Label3.Text = "331" Then
            Label5.Text = "seznam"
            Timer2.Enabled = False
        End If

        If Label3.Text = "332" Then
            Label5.Text = "ikona"
            Timer2.Enabled = False
        End If

        If Label3.Text = "333" Then
            Label5.Text = "obnovit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "334" Then
            Label5.Text = "zrestaurovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "335" Then
            Label5.Text = "aktualita"
            Timer2.Enabled = False
        End If

        If Label3.Text = "336" Then
            Label5.Text = "venku"
            Timer2.Enabled = False
        End If

        If Label3.Text = "337" Then
            Label5.Text = "postel"
            Timer2.Enabled = False
        End If

        If Label3.Text = "338" Then
            Label5.Text = "pes"
            Timer2.Enabled = False
        End If

        If Label3.Text = "339" Then
            Label5.Text = "svah"
            Timer2.Enabled = False
        End If

        If Label3.Text = "340" Then
            Label5.Text = "nakonec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "341" Then
            Label5.Text = "konec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "342" Then
            Label5.Text = "vyslat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "343" Then
            Label5.Text = "pachatel"
            Timer2.Enabled = False
        End If

        If Label3.Text = "344" Then
            Label5.Text = "utratit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "345" Then
            Label5.Text = "svit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "346" Then
            Label5.Text = "beranice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "347" Then
            Label5.Text = "koza"
            Timer2.Enabled = False
        End If

        If Label3.Text = "348" Then
            Label5.Text = "ovce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "349" Then
            Label5.Text = "depo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "350" Then
            Label5.Text = "koleje"
            Timer2.Enabled = False
        End If

        If Label3.Text = "351" Then
            Label5.Text = "lokomotiva"
            Timer2.Enabled = False
        End If

        If Label3.Text = "352" Then
            Label5.Text = "motor"
            Timer2.Enabled = False
        End If

        If Label3.Text = "353" Then
            Label5.Text = "okolnost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "354" Then
            Label5.Text = "holka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "355" Then
            Label5.Text = "autobus"
            Timer2.Enabled = False
        End If

        If Label3.Text = "356" Then
            Label5.Text = "brzy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "357" Then
            Label5.Text = "havarovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "358" Then
            Label5.Text = "grep"
            Timer2.Enabled = False
        End If

        ' Index 378 sets the same word.
        If Label3.Text = "359" Then
            Label5.Text = "domino"
            Timer2.Enabled = False
        End If

        If Label3.Text = "360" Then
            Label5.Text = "budoucnost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "361" Then
            Label5.Text = "duben"
            Timer2.Enabled = False
        End If

        If Label3.Text = "362" Then
            Label5.Text = "leden"
            Timer2.Enabled = False
        End If

        If Label3.Text = "363" Then
            Label5.Text = "prsten"
            Timer2.Enabled = False
        End If

        If Label3.Text = "364" Then
            Label5.Text = "zlato"
            Timer2.Enabled = False
        End If

        If Label3.Text = "365" Then
            Label5.Text = "mikrofon"
            Timer2.Enabled = False
        End If

        If Label3.Text = "366" Then
            Label5.Text = "konkurz"
            Timer2.Enabled = False
        End If

        If Label3.Text = "367" Then
            Label5.Text = "spravovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "368" Then
            Label5.Text = "maso"
            Timer2.Enabled = False
        End If

        ' Repeats the word under index 264.
        If Label3.Text = "369" Then
            Label5.Text = "pracovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "370" Then
            Label5.Text = "odvolat"
            Timer2.Enabled = False
        End If

        ' Repeats the word under index 123.
        If Label3.Text = "371" Then
            Label5.Text = "splatit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "372" Then
            Label5.Text = "doping"
            Timer2.Enabled = False
        End If

        If Label3.Text = "373" Then
            Label5.Text = "mlaskat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "374" Then
            Label5.Text = "sliny"
            Timer2.Enabled = False
        End If

        If Label3.Text = "375" Then
            Label5.Text = "soused"
            Timer2.Enabled = False
        End If

        If Label3.Text = "376" Then
            Label5.Text = "lachtan"
            Timer2.Enabled = False
        End If

        If Label3.Text = "377" Then
            Label5.Text = "menu"
            Timer2.Enabled = False
        End If

        ' Repeats the word under index 359.
        If Label3.Text = "378" Then
            Label5.Text = "domino"
            Timer2.Enabled = False
        End If

        If Label3.Text = "379" Then
            Label5.Text = "model"
            Timer2.Enabled = False
        End If

        If Label3.Text = "380" Then
            Label5.Text = "modeling"
            Timer2.Enabled = False
        End If

        ' Index 483 sets the same word.
        If Label3.Text = "381" Then
            Label5.Text = "stopa"
            Timer2.Enabled = False
        End If

        ' Label5 is only compared with TextBox1 in Timer4_Tick and copied into Label8. A word with
        ' the same text as a setting value, such as this one, therefore acts only as the typing
        ' target.
        If Label3.Text = "382" Then
            Label5.Text = "ano"
            Timer2.Enabled = False
        End If

        If Label3.Text = "383" Then
            Label5.Text = "ne"
            Timer2.Enabled = False
        End If

        If Label3.Text = "384" Then
            Label5.Text = "teta"
            Timer2.Enabled = False
        End If

        If Label3.Text = "385" Then
            Label5.Text = "bratr"
            Timer2.Enabled = False
        End If

        If Label3.Text = "386" Then
            Label5.Text = "sestra"
            Timer2.Enabled = False
        End If

        If Label3.Text = "387" Then
            Label5.Text = "bratranec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "388" Then
            Label5.Text = "stroj"
            Timer2.Enabled = False
        End If

        If Label3.Text = "389" Then
            Label5.Text = "tank"
            Timer2.Enabled = False
        End If

        If Label3.Text = "390" Then
            Label5.Text = "pole"
            Timer2.Enabled = False
        End If

        If Label3.Text = "391" Then
            Label5.Text = "ujet"
            Timer2.Enabled = False
        End If

        If Label3.Text = "392" Then
            Label5.Text = "zajet"
            Timer2.Enabled = False
        End If

        If Label3.Text = "393" Then
            Label5.Text = "panna"
            Timer2.Enabled = False
        End If

        If Label3.Text = "394" Then
            Label5.Text = "panenka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "395" Then
            Label5.Text = "moc"
            Timer2.Enabled = False
        End If

        If Label3.Text = "396" Then
            Label5.Text = "zoufat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "397" Then
            Label5.Text = "majitel"
            Timer2.Enabled = False
        End If

        If Label3.Text = "398" Then
            Label5.Text = "operace"
            Timer2.Enabled = False
        End If

        If Label3.Text = "399" Then
            Label5.Text = "vystavit"
            Timer2.Enabled = False
        End If

        ' A full pass from 1 to 499 and back to 1 takes 499 steps of 100 ms, about 50 seconds.
        ' Within one 60-second test the index can therefore wrap once.
        If Label3.Text = "400" Then
            Label5.Text = "spravit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "401" Then
            Label5.Text = "pan"
            Timer2.Enabled = False
        End If

        If Label3.Text = "402" Then
            Label5.Text = "mezek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "403" Then
            Label5.Text = "fandit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "404" Then
            Label5.Text = "tokat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "405" Then
            Label5.Text = "pastva"
            Timer2.Enabled = False
        End If

        If Label3.Text = "406" Then
            Label5.Text = "lesk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "407" Then
            Label5.Text = "odlesk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "408" Then
            Label5.Text = "vodivost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "409" Then
            Label5.Text = "kujnost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "410" Then
            Label5.Text = "hora"
            Timer2.Enabled = False
        End If

        If Label3.Text = "411" Then
            Label5.Text = "kopec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "412" Then
            Label5.Text = "demo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "413" Then
            Label5.Text = "trial"
            Timer2.Enabled = False
        End If

        If Label3.Text = "414" Then
            Label5.Text = "demoverze"
            Timer2.Enabled = False
        End If

        ' Repeats the word under index 271.
        If Label3.Text = "415" Then
            Label5.Text = "omezit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "416" Then
            Label5.Text = "omezovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "417" Then
            Label5.Text = "vzlet"
            Timer2.Enabled = False
        End If

        If Label3.Text = "418" Then
            Label5.Text = "slet"
            Timer2.Enabled = False
        End If

        If Label3.Text = "419" Then
            Label5.Text = "fronta"
            Timer2.Enabled = False
        End If

        If Label3.Text = "420" Then
            Label5.Text = "princ"
            Timer2.Enabled = False
        End If

        If Label3.Text = "421" Then
            Label5.Text = "princezna"
            Timer2.Enabled = False
        End If

        If Label3.Text = "422" Then
            Label5.Text = "herec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "423" Then
            Label5.Text = "strategie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "424" Then
            Label5.Text = "super"
            Timer2.Enabled = False
        End If

        ' Repeats the word under index 260.
        If Label3.Text = "425" Then
            Label5.Text = "firma"
            Timer2.Enabled = False
        End If

        If Label3.Text = "426" Then
            Label5.Text = "vzhled"
            Timer2.Enabled = False
        End If

        If Label3.Text = "427" Then
            Label5.Text = "styl"
            Timer2.Enabled = False
        End If

        If Label3.Text = "428" Then
            Label5.Text = "katalog"
            Timer2.Enabled = False
        End If

        If Label3.Text = "429" Then
            Label5.Text = "reklama"
            Timer2.Enabled = False
        End If

        If Label3.Text = "430" Then
            Label5.Text = "upoutat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "431" Then
            Label5.Text = "sport"
            Timer2.Enabled = False
        End If

        If Label3.Text = "432" Then
            Label5.Text = "mluvit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "433" Then
            Label5.Text = "stadion"
            Timer2.Enabled = False
        End If

        If Label3.Text = "434" Then
            Label5.Text = "hokej"
            Timer2.Enabled = False
        End If

        If Label3.Text = "435" Then
            Label5.Text = "golf"
            Timer2.Enabled = False
        End If

        If Label3.Text = "436" Then
            Label5.Text = "moderovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "437" Then
            Label5.Text = "mistr"
            Timer2.Enabled = False
        End If

        If Label3.Text = "438" Then
            Label5.Text = "kooperace"
            Timer2.Enabled = False
        End If

        If Label3.Text = "439" Then
            Label5.Text = "korporace"
            Timer2.Enabled = False
        End If

        If Label3.Text = "440" Then
            Label5.Text = "kartel"
            Timer2.Enabled = False
        End If

        If Label3.Text = "441" Then
            Label5.Text = "akcie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "442" Then
            Label5.Text = "monopol"
            Timer2.Enabled = False
        End If

        If Label3.Text = "443" Then
            Label5.Text = "fotka"
            Timer2.Enabled = False
        End If

        ' Repeats the word under index 294.
        If Label3.Text = "444" Then
            Label5.Text = "obraz"
            Timer2.Enabled = False
        End If

        If Label3.Text = "445" Then
            Label5.Text = "plat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "446" Then
            Label5.Text = "plena"
            Timer2.Enabled = False
        End If

        ' Index 476 sets the same word.
        If Label3.Text = "447" Then
            Label5.Text = "kapsa"
            Timer2.Enabled = False
        End If

        If Label3.Text = "448" Then
            Label5.Text = "potkan"
            Timer2.Enabled = False
        End If

        If Label3.Text = "449" Then
            Label5.Text = "krysa"
            Timer2.Enabled = False
        End If

        If Label3.Text = "450" Then
            Label5.Text = "poloostrov"
            Timer2.Enabled = False
        End If

        If Label3.Text = "451" Then
            Label5.Text = "datum"
            Timer2.Enabled = False
        End If

        If Label3.Text = "452" Then
            Label5.Text = "data"
            Timer2.Enabled = False
        End If

        If Label3.Text = "453" Then
            Label5.Text = "doprovodit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "454" Then
            Label5.Text = "post"
            Timer2.Enabled = False
        End If

        If Label3.Text = "455" Then
            Label5.Text = "pravit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "456" Then
            Label5.Text = "bolest"
            Timer2.Enabled = False
        End If

        ' This is the third index for this word, after 122 and 281.
        If Label3.Text = "457" Then
            Label5.Text = "zlomit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "458" Then
            Label5.Text = "kontrola"
            Timer2.Enabled = False
        End If

        If Label3.Text = "459" Then
            Label5.Text = "dres"
            Timer2.Enabled = False
        End If

        If Label3.Text = "460" Then
            Label5.Text = "rukavice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "461" Then
            Label5.Text = "ochrana"
            Timer2.Enabled = False
        End If

        If Label3.Text = "462" Then
            Label5.Text = "obrana"
            Timer2.Enabled = False
        End If

        If Label3.Text = "463" Then
            Label5.Text = "proti"
            Timer2.Enabled = False
        End If

        If Label3.Text = "464" Then
            Label5.Text = "start"
            Timer2.Enabled = False
        End If

        If Label3.Text = "465" Then
            Label5.Text = "rum"
            Timer2.Enabled = False
        End If

        If Label3.Text = "466" Then
            Label5.Text = "slivovice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "467" Then
            Label5.Text = "dialekt"
            Timer2.Enabled = False
        End If

        If Label3.Text = "468" Then
            Label5.Text = "rameno"
            Timer2.Enabled = False
        End If

        If Label3.Text = "469" Then
            Label5.Text = "mnoho"
            Timer2.Enabled = False
        End If

        If Label3.Text = "470" Then
            Label5.Text = "reprezentovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "471" Then
            Label5.Text = "plavat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "472" Then
            Label5.Text = "topit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "473" Then
            Label5.Text = "zatopit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "474" Then
            Label5.Text = "branka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "475" Then
            Label5.Text = "klokan"
            Timer2.Enabled = False
        End If

        ' Repeats the word under index 447.
        If Label3.Text = "476" Then
            Label5.Text = "kapsa"
            Timer2.Enabled = False
        End If

        If Label3.Text = "477" Then
            Label5.Text = "fotbal"
            Timer2.Enabled = False
        End If

        If Label3.Text = "478" Then
            Label5.Text = "basketball"
            Timer2.Enabled = False
        End If

        If Label3.Text = "479" Then
            Label5.Text = "technika"
            Timer2.Enabled = False
        End If

        If Label3.Text = "480" Then
            Label5.Text = "univerzita"
            Timer2.Enabled = False
        End If

        If Label3.Text = "481" Then
            Label5.Text = "vysoce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "482" Then
            Label5.Text = "protest"
            Timer2.Enabled = False
        End If

        ' Repeats the word under index 381.
        If Label3.Text = "483" Then
            Label5.Text = "stopa"
            Timer2.Enabled = False
        End If

        ' Repeats the word under index 39.
        If Label3.Text = "484" Then
            Label5.Text = "dopad"
            Timer2.Enabled = False
        End If

        If Label3.Text = "485" Then
            Label5.Text = "drtit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "486" Then
            Label5.Text = "mosaz"
            Timer2.Enabled = False
        End If

        If Label3.Text = "487" Then
            Label5.Text = "halogenid"
            Timer2.Enabled = False
        End If

        If Label3.Text = "488" Then
            Label5.Text = "kov"
            Timer2.Enabled = False
        End If

        If Label3.Text = "489" Then
            Label5.Text = "polokov"
            Timer2.Enabled = False
        End If

        If Label3.Text = "490" Then
            Label5.Text = "nekov"
            Timer2.Enabled = False
        End If

        If Label3.Text = "491" Then
            Label5.Text = "tabulka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "492" Then
            Label5.Text = "prvek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "493" Then
            Label5.Text = "gramatika"
            Timer2.Enabled = False
        End If

        If Label3.Text = "494" Then
            Label5.Text = "klesat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "495" Then
            Label5.Text = "stoupat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "496" Then
            Label5.Text = "teplota"
            Timer2.Enabled = False
        End If

        If Label3.Text = "497" Then
            Label5.Text = "slunce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "498" Then
            Label5.Text = "oblaka"
            Timer2.Enabled = False
        End If

        ' This is the highest index. Both wrap handlers replace "500" with "1" before their tick
        ' ends, so Timer2 never sees 500 and needs no branch for it.
        If Label3.Text = "499" Then
            Label5.Text = "koktejl"
            Timer2.Enabled = False
        End If

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Starts the test. Form2_Load repeats these steps when "hned" is "ano", so any change here
    ''' belongs there too.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The countdown starts here. Label1 and Panel7 are made visible at the end of this
        ' handler.
        Timer1.Enabled = True
        ' Timer2's first tick picks the word from Label3 as Timer5 last left it.
        Timer2.Enabled = True
        ' From now on Label3 moves on by one every 100 ms and wraps at 500. This is what makes
        ' each following word depend on how long the user takes.
        Timer3.Enabled = True
        ' Timer4 starts polling the box every 10 ms for a match with Label5.
        Timer4.Enabled = True
        ' Stopping Timer5 means Label3 is no longer overwritten from Label4; from now on only
        ' Timer3 advances it.
        Timer5.Enabled = False

        ' Button1 being disabled is the started flag that Button2_Click and Form2_FormClosing
        ' test. Enabling it again during a test would make both of them treat the test as not
        ' started.
        Button1.Enabled = False
        ' From now on Button2 opens Dialog1 instead of closing the form, because Button1 is
        ' disabled.
        Button2.Enabled = True


        ' Enabling the box also lets Ctrl+P work, because PauzaToolStripMenuItem_Click returns at
        ' once while CheckBox1 is disabled.
        CheckBox1.Enabled = True
        TextBox1.Enabled = True
        ' Focus succeeds only because TextBox1 was enabled on the line before.
        TextBox1.Focus()

        ' This is the bar that loses one pixel per Timer1 tick.
        Panel7.Visible = True
        ' Label1 shows the remaining seconds from now on. Timer1_Tick hides it again when it
        ' reaches "0".
        Label1.Visible = True


    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' Empty handler. Label5 holds the current target word, written by Timer2_Tick and Timer6_Tick.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' Polled every 10 ms. A word counts as soon as the text box equals the shown word exactly;
    ''' Enter is not needed.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        ' This is plain string equality. Under VB's default binary comparison a different case,
        ' such as a capital first letter, is not a match, and extra spaces are not trimmed.
        If TextBox1.Text = Label5.Text Then

            ' Label5 starts empty and TextBox1 is cleared after each hit. Without this guard, an
            ' empty box would match an empty word and score.
            If Not TextBox1.Text = "" Then


                ' The sound plays only when the "zvuk" setting is "ano"; the default is "ne".
                If GetSetting(Application.ProductName, Form1.Label1.Text, "zvuk", "ne") = "ano" Then

                    ' Form2_Load loaded Zvuk.mp3 into WMP1 with autoStart off, so this call is
                    ' what starts playback.
                    WMP1.Ctlcontrols.play()

                End If


                ' Label9 stays "0" until the first resume from a pause. Resuming restarts only
                ' Timer1 and Timer4, so Timer2 and Timer3 are still off and the held word stays on
                ' screen. The else branch switches every timer but Timer5 back on once that word is
                ' typed, so Label3 keeps following Timer3.
                If Label9.Text = "0" Then

                    ' Label7 holds the score as text. "+ 1" is late-bound numeric addition: "7" +
                    ' 1 gives 8, stored back as "8".
                    Label7.Text = Label7.Text + 1

                    ' Clearing the box first stops the old text from matching again while Label5
                    ' still shows the same word.
                    TextBox1.Text = ""

                    ' Timer2 picks the next word from whatever Label3 holds at its next tick, then
                    ' turns itself off.
                    Timer2.Enabled = True

                Else

                    ' Same score step as in the first branch, here for hits made after a resume.
                    Label7.Text = Label7.Text + 1


                    ' The box is cleared before the timers restart, so the old text cannot match
                    ' the same word again.
                    TextBox1.Text = ""
                    Timer2.Enabled = True

                    ' A resume has already switched Timer1 and Timer4 on, so these two assignments
                    ' leave them as they are.
                    Timer1.Enabled = True
                    Timer2.Enabled = True
                    ' Timer3 restarts here, so the index carries on from the value it had when the
                    ' pause began. Timer2, enabled just above, picks the next word from that value
                    ' at its next tick.
                    Timer3.Enabled = True
                    Timer4.Enabled = True
                    ' No shown code sets Label9 back to "0". After the first resume, every later
                    ' hit therefore comes through this branch and repeats these assignments.
                    ' Timer5 stays off so that Label4 cannot overwrite Label3.
                    Timer5.Enabled = False


                End If


            End If

        End If


    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    ''' <summary>
    ''' Button1 is still enabled only before a test starts, and then this closes at once. Once a
    ''' test has started, Dialog1 is shown and the pause is locked, but the timers keep running.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        ' Button1 stays enabled until a test starts, either through Button1_Click or through the
        ' immediate start in Form2_Load.
        If Button1.Enabled = True Then
            ' Closing before the start makes Form2_FormClosing record nothing, because Button1 is
            ' still enabled. The volume restore at the end of that handler still runs.
            Close()
        Else
            ' Show is modeless, so this handler finishes at once and the test timers are left as
            ' they were.
            Dialog1.Show()
            ' Disabling the box also makes PauzaToolStripMenuItem_Click return at its first line.
            CheckBox1.Enabled = False
            ' Clearing the shortcut blocks Ctrl+P as well as the check box.
            PauzaToolStripMenuItem.ShortcutKeys = 0

        End If


    End Sub

    ''' <summary>
    ''' Timer3 runs only while a test is going, at the default 100 ms interval because the designer
    ''' sets none. It keeps stepping the word index, so the next word depends on how long the user
    ''' took over the last one.
    ''' </summary>
    Private Sub Timer3_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        ' Late-bound addition: "41" + 1 gives 42, stored back as "42". Label3 must stay a plain
        ' whole number for the word lookup to match.
        Label3.Text = Label3.Text + 1

        ' The index wraps from "500" back to "1", so this handler keeps Label3 between 1 and 499.
        If Label3.Text = "500" Then
            ' Example: "499" + 1 gives "500", which is replaced here by "1" in the same tick, so
            ' no other handler ever reads 500.
            Label3.Text = "1"
        End If


    End Sub

    ''' <summary>
    ''' Timer5 is enabled at design time with a 1 ms interval, which is coarser in practice. It
    ''' cycles Label4 through 1 to 499 while the form waits for the start and copies the value into
    ''' Label3, so the first word depends on when the test is started. Button1_Click and the "hned"
    ''' start in Form2_Load turn it off.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

        ' Label4 must hold whole-number text for this to work. For example, "12" + 1 gives "13".
        Label4.Text = Label4.Text + 1


        If Label4.Text = "500" Then
            ' Same wrap as in Timer3_Tick_1, so Label3 receives only values from 1 to 499 from
            ' here.
            Label4.Text = "1"
        End If

        ' Label3 is overwritten on every tick, so while Timer5 runs together with Timer3 the last
        ' one to write wins.
        Label3.Text = Label4.Text


    End Sub

    ''' <summary>
    ''' Checking the box stops all five timers and the text box. Unchecking restarts only Timer4 and
    ''' Timer1, so the same word stays on screen. Label9 = "1" then makes Timer4_Tick restart the
    ''' rest once that word is typed.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' Checked means paused. The shown code enables CheckBox1 only when a test starts, and
        ' disables it at the end and when Button2 asks to stop.
        If CheckBox1.Checked = True Then

            ' Stopping Timer1 freezes both the seconds in Label1 and the height of Panel7.
            Timer1.Enabled = False
            Timer2.Enabled = False
            ' Timer3 stops too, so Label3 keeps its value through the pause. After the resume the
            ' next word follows on from that value.
            Timer3.Enabled = False
            Timer4.Enabled = False
            ' Timer5 is already off during a test. Switching it off again keeps Label4 from
            ' overwriting Label3.
            Timer5.Enabled = False
            ' The box is disabled so that nothing can be typed into it while Timer4 is stopped.
            TextBox1.Enabled = False

        End If


        ' This is a separate If rather than an Else. Only one of the two conditions can hold on a
        ' given call, so exactly one branch runs.
        If CheckBox1.Checked = False Then

            ' None of these timers can tick before this handler returns, so the order of the
            ' assignments here does not matter. Typing is scored again as soon as the box is
            ' enabled below.
            Timer4.Enabled = True

            Timer1.Enabled = True

            ' Label9 is set to "1" on every resume and is read only in Timer4_Tick, which picks
            ' the branch that restarts Timer2 and Timer3.
            Label9.Text = "1"
            ' Label8 keeps a copy of the word shown at resume. Timer6_Tick copies it back into
            ' Label5 whenever that timer runs.
            Label8.Text = Label5.Text


            ' The box is re-enabled before Focus, which needs an enabled control.
            TextBox1.Enabled = True
            TextBox1.Focus()
        End If

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick

        ' Each tick writes the copy in Label8 over the target word. While this timer runs, a word
        ' chosen by Timer2 is replaced within one tick.
        Label5.Text = Label8.Text

    End Sub

    ''' <summary>
    ''' Runs on every close: the Close in Timer1_Tick, the Close in Button2_Click before the start,
    ''' and any other way the form is closed. Only the score recording is conditional; the volume
    ''' restore at the end runs each time.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Button1 is disabled once a test has started, so a form closed before starting writes
        ' nothing back.
        If Button1.Enabled = False Then ' pokud není zastavený test .... (abych to nepřerušoval víckrát za sebou)


            ' Label2 is still "ano" only if the countdown has not reached zero, so this path
            ' records an interrupted test. It does so only when the "preruseni" setting is "ano";
            ' the default is "ne".
            If Label2.Text = "ano" Then


                If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then


                    ' This is the same best-score and history update as at the end of the
                    ' countdown in Timer1_Tick; the two must be kept in step.
                    If Val("" & Label7.Text & "") > Val("" & Form1.TextBox1.Text & "") Then
                        ' Example: an interrupted run with Label7 at "8" against a best of "12"
                        ' compares 8 > 12, finds it false, and leaves the best score unchanged.
                        Form1.TextBox1.Text = Label7.Text
                    End If


                    If Not Form1.TextBox2.Text = "" Then
                        ' The interrupted score goes into the history newest-first in the same
                        ' way. For example, "8" added to "15, 12" gives "8, 15, 12".
                        Form1.TextBox2.Text = Label7.Text & ", " & Form1.TextBox2.Text
                    Else
                        ' First entry when the history is empty, with no separator, as in
                        ' Timer1_Tick.
                        Form1.TextBox2.Text = Label7.Text
                    End If


                End If


            End If

        End If


        ' Puts back Form1's player volume from the copy Form2_Load saved, whether or not a test
        ' ran.
        Form1.WMP1.settings.volume = Label16.Text


    End Sub

    Private Sub Form2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

    ''' <summary>
    ''' Sets up, in this order, the sound, the best-score display, the start mode, Form1's volume
    ''' and the colours. Each part reads its setting from the section named by Form1.Label1.Text.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' autoStart is turned off before URL is set, so assigning the file loads it without
        ' playing it.
        WMP1.settings.autoStart = False
        ' Form2's own player plays the hit sound at full volume. Form1.WMP1's volume is handled
        ' separately further down.
        WMP1.settings.volume = 100
        ' The sound file is looked up next to the executable.
        WMP1.URL = Application.StartupPath & "\Zvuk.mp3"


        ' Shows the best score passed in through Form1.TextBox1.
        Label14.Text = Form1.TextBox1.Text

        ' With "hned" = "ano", the test starts as soon as the form loads, using the same steps as
        ' Button1_Click.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hned", "ne") = "ano" Then

            ' Same steps, in the same order, as Button1_Click.
            Timer1.Enabled = True
            Timer2.Enabled = True
            Timer3.Enabled = True
            Timer4.Enabled = True
            ' Timer5 is switched off during Load, so the first word comes from Label3 as it stood
            ' at load time rather than after a wait for Button1.
            Timer5.Enabled = False

            ' Disabled here as in Button1_Click, so Button2_Click and Form2_FormClosing treat the
            ' test as started.
            Button1.Enabled = False
            Button2.Enabled = True


            CheckBox1.Enabled = True
            TextBox1.Enabled = True
            TextBox1.Focus()

            Panel7.Visible = True
            Label1.Visible = True

        End If


        ' The current volume is saved before the "zmenahlasitosti" override below, so that
        ' Form2_FormClosing can put the original back.
        Label16.Text = Form1.WMP1.settings.volume


        ' Form1's player gets a different volume while Form2 is open only when this setting is
        ' "ano". Otherwise it keeps its current level, and the restore on closing writes back the
        ' same value.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zmenahlasitosti", "ne") = "ano" Then
            ' GetSetting returns the stored text or the default 50, which is converted when
            ' assigned to the volume.
            Form1.WMP1.settings.volume = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)

        End If


        ' From here on, any failing statement is skipped and the next one runs. An index past the
        ' end of Form1.RTF4.Lines is one example. A partial colour set therefore leaves the
        ' remaining controls at their design colours.
        On Error Resume Next


        ' Custom colours apply unless both skin settings are still at their defaults, "preddef"
        ' and "Klasický (výchozí)".
        If Not GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" Or Not GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then

            ' Lines(14) is the fifteenth line of Form1.RTF4, counting from zero, and is read as a
            ' colour name. The one name paints the form, Label5 and the typing box, so the word
            ' and the box share the background colour.
            Me.BackColor = Drawing.Color.FromName(Form1.RTF4.Lines(14))
            Label5.BackColor = Drawing.Color.FromName(Form1.RTF4.Lines(14))
            Me.TextBox1.BackColor = Drawing.Color.FromName(Form1.RTF4.Lines(14))

            ' Lines(15) colours the panels and the score labels. Panel7 is the countdown bar.
            Panel1.BackColor = Drawing.Color.FromName(Form1.RTF4.Lines(15))
            Panel5.BackColor = Drawing.Color.FromName(Form1.RTF4.Lines(15))
            Panel7.BackColor = Drawing.Color.FromName(Form1.RTF4.Lines(15))
            Label6.BackColor = Drawing.Color.FromName(Form1.RTF4.Lines(15))
            Label7.BackColor = Drawing.Color.FromName(Form1.RTF4.Lines(15))
            Label13.BackColor = Drawing.Color.FromName(Form1.RTF4.Lines(15))
            Label14.BackColor = Drawing.Color.FromName(Form1.RTF4.Lines(15))

            ' Lines(16) is used for Panel2 only.
            Panel2.BackColor = Drawing.Color.FromName(Form1.RTF4.Lines(16))

            ' Lines(5) gives the text colour for these labels, Label1 and CheckBox1.
            Label11.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label12.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label15.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(5))

            Label6.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label7.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label13.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label14.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label1.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Me.CheckBox1.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(5))

            ' Lines(6) is used only for the text of the two buttons.
            Me.Button1.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(6))
            Me.Button2.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(6))

        End If


        ' This block runs after the skin block, so "barvy" = "ne" overrides any skin and forces
        ' the grey scheme.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "barvy", "ano") = "ne" Then
            ' Label5 is not in this list, so after the skin block it keeps the skin background
            ' while the form and the box turn WhiteSmoke.
            Me.BackColor = Drawing.Color.WhiteSmoke

            Me.TextBox1.BackColor = Drawing.Color.WhiteSmoke

            ' Gainsboro for all four panels, including Panel7 as the countdown bar.
            Panel1.BackColor = Drawing.Color.Gainsboro
            Panel2.BackColor = Drawing.Color.Gainsboro
            Panel5.BackColor = Drawing.Color.Gainsboro
            Panel7.BackColor = Drawing.Color.Gainsboro
            Label6.BackColor = Drawing.Color.Gainsboro
            Label7.BackColor = Drawing.Color.Gainsboro

            Label13.BackColor = Drawing.Color.Gainsboro
            Label14.BackColor = Drawing.Color.Gainsboro

            ' PictureBox1 sits at the same position and size as PictureBox4, so it replaces that
            ' image in the grey scheme.
            PictureBox4.Visible = False

            ' The two picture boxes change visibility only here in this form.
            PictureBox1.Visible = True


            ' Only Label10's text colour is set. Labels whose text colour the skin block changed
            ' keep their skin text colours.
            Label10.ForeColor = Drawing.Color.Black

        End If


    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' MenuStrip1 is hidden, so this item is reached through its Ctrl+P shortcut. The shortcut is
    ''' cleared to 0 when the countdown ends or an early stop is requested.
    ''' </summary>
    Private Sub PauzaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauzaToolStripMenuItem.Click
        ' CheckBox1 is disabled before the start, after the end and while the stop dialog is open.
        If CheckBox1.Enabled = False Then Exit Sub

        ' The item works as a toggle that mirrors CheckBox1. The state it leaves is decided by
        ' CheckBox1_CheckedChanged, which the Checked assignments below trigger.
        If CheckBox1.Checked = True Then

            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            TextBox1.Enabled = False
            ' Setting Checked raises CheckedChanged before this line returns. Its unchecked branch
            ' re-enables Timer1, Timer4 and the text box, so this branch ends with the test
            ' resumed. The disabling above is undone.
            CheckBox1.Checked = False

        ElseIf CheckBox1.Checked = False Then

            Timer4.Enabled = True

            Timer1.Enabled = True

            ' Label9 and Label8 are set as on a resume. The checked branch triggered below does
            ' not reset them, so after this path Label9 is "1" even though the test ends up
            ' paused.
            Label9.Text = "1"
            Label8.Text = Label5.Text


            TextBox1.Enabled = True
            TextBox1.Focus()
            ' This assignment runs the checked branch of CheckBox1_CheckedChanged, which disables
            ' all five timers and the text box. So this branch ends paused, and the enabling above
            ' is undone.
            CheckBox1.Checked = True

        End If


    End Sub


    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Label1.Text = Label1.Text & " s"

    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub Label9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub
End Class
