''' <summary>
''' Timed phrase test. State lives in control texts. Label1 is the seconds left and Label3 the
''' phrase number. Label4 is the pre-start counter, Label5 the phrase, and Label7 the score. Label2
''' is "ano" while time remains and "ne" once it has run out. Label9 is "1" after a resume, and
''' Label8 is the phrase saved at resume. Label16 is the volume of Form1's player at load. Numbers
''' are kept as text and converted on each use, so the handlers compare strings such as "0" or
''' "500".
''' </summary>
Public Class Form21

    ''' <summary>
    ''' Runs once a second while the test is live (Interval 1000). Pausing disables it, so the
    ''' countdown and the bar stop together.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        'Test slov: 60 sekund

        Label1.Text = CDbl(Label1.Text) - CDbl("1")

        ' Panel7 starts 60 pixels high, one pixel per second of the limit, so it shrinks in step
        ' with Label1. After 45 ticks Label1 reads "15" and the bar is 15 pixels tall. Changing
        ' the limit in Label1's designer text without changing this height puts the two out of
        ' step.
        Panel7.Height = Panel7.Height - 1

        ' Label1 is rewritten from a Double each tick, so the text becomes exactly "0" on the 60th
        ' tick. This string test is the only end-of-time check.
        If Label1.Text = "0" Then
            ' Set before the Close call below, so that Form2_FormClosing sees "ne" and does not
            ' store the same score a second time through the "preruseni" path.
            Label2.Text = "ne"

            ' Default "ano". With no stored choice, the result goes to Form22 and this window
            ' stays open. On this branch nothing in this handler writes Form1's record or history.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "konectestu", "ano") = "ano" Then
                ' Show returns at once. The lines after the If run while Form22 is open, including
                ' the report text set a few lines down.
                Form22.Show()
            Else
                ' Default "ano". Only on this branch does the timed-out score reach Form1's record
                ' and history.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "vysledky", "ano") = "ano" Then
                    ' Val reads leading digits and gives 0 for empty text, so an empty record
                    ' counts as 0. The record changes only on a strictly higher score: 12 over 9
                    ' replaces it, while 9 against 9 does not.
                    If Val(Label7.Text) > Val(Form1.TextBox6.Text) Then
                        ' The score label's text is copied as it stands. Label7 is only ever
                        ' written by the numeric addition in Timer4_Tick, so it holds plain digits
                        ' such as "12", and the record box ends up in the same form.
                        Form1.TextBox6.Text = Label7.Text
                    End If
                    ' History is newest first and comma separated. Score 12 added to "9, 15" gives
                    ' "12, 9, 15"; added to empty text it gives "12". A score of 0 is added as
                    ' well.
                    If Form1.TextBox5.Text <> "" Then
                        ' Every operand here is a String, so + joins text instead of adding
                        ' numbers. In Timer4_Tick, Label7.Text + 1 has an Integer operand, so it
                        ' adds. A score of 7 in front of history "3" therefore gives "7, 3", not
                        ' 10.
                        Form1.TextBox5.Text = Label7.Text + ", " + Form1.TextBox5.Text
                    Else
                        ' With no earlier entries the score is stored on its own, so the history
                        ' never starts with the ", " separator.
                        Form1.TextBox5.Text = Label7.Text
                    End If
                End If
                ' Close does not end this handler, so the statements after the If still run.
                Close()
            End If

            ' Stops all five timers so that no later tick can change the phrase, the counter or
            ' the score once time is up.
            Timer1.Enabled = False
            ' Cancels any phrase pick still pending. Label5 keeps the last phrase the user saw,
            ' and the report is not affected by it.
            Timer2.Enabled = False
            ' Label3 stops advancing. Its last value has no further use once the phrase timer is
            ' off as well.
            Timer3.Enabled = False
            ' No later tick can match the box and add to Label7. The score written into the report
            ' below is therefore the final one, and so is the score stored on the branch above.
            Timer4.Enabled = False
            ' Timer5 has been off since the start, whether the test began from Button1_Click or
            ' from the "hned" setting in Form2_Load. This keeps it off.
            Timer5.Enabled = False
            ' Hides the countdown, which now reads "0". Panel7 is not hidden. Having started at 60
            ' pixels and lost one per tick, it is now 0 pixels tall.
            Label1.Visible = False
            ' The box no longer takes typing, and it keeps whatever text it had when time ran out.
            TextBox1.Enabled = False
            ' With the box disabled, it cannot be toggled by mouse. PauzaToolStripMenuItem_Click
            ' also returns at its first line, so the menu item cannot pause or resume either.
            CheckBox1.Enabled = False
            ' Without this, a later Ctrl+P would reach CheckBox1_CheckedChanged, whose resume
            ' branch turns Timer1 and Timer4 back on after the end.
            PauzaToolStripMenuItem.ShortcutKeys = Windows.Forms.Keys.None
            ' Button1 stays disabled, so both buttons are now off and the window can only be
            ' closed. Form2_FormClosing still sees a started test, but Label2 is "ne".
            Button2.Enabled = False

            ' Report for Form22, built from the final score in Label7.
            Form22.RichTextBox1.Text = "Druh testu: Slova - těžká konfigurace; časový limit: 60 sekund; počet napsaných slov: " + Label7.Text + " ; Tento soubor byl vytvořen aplikací Písmenka 2007 Pro."

            ' The shortcut was already set to Keys.None above, so this assignment leaves it
            ' unchanged.
            PauzaToolStripMenuItem.ShortcutKeys = Windows.Forms.Keys.None
        End If

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Picks the phrase for the number in Label3, then switches itself off. A phrase is thus chosen
    ''' once per start or per scored answer, not every 10 ms. Timer3 (or Timer5 before the start)
    ''' keeps moving Label3, so which phrase comes next depends on when this timer runs. If Label3
    ''' holds a number no branch matches, the timer stays on and tries again on its next tick. Some
    ''' phrases sit under more than one number, so they come up more often.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Keys are compared as text, so each must match the way the Double-to-String conversion in
        ' Timer3_Tick_1 and Timer5_Tick writes the number: "7", not "07". The typed text must
        ' equal the phrase exactly, so the spelling, capitals, commas and diacritics of each entry
        ' are what the user has to type.
        If Label3.Text = "1" Then
            ' Label5 is both the phrase shown to the user and the text Timer4_Tick compares the
            ' box with. The new phrase is checked from Timer4's next tick on.
            Label5.Text = "žebřiňák"
            ' Switching the timer off does not leave the handler. The remaining If tests still run
            ' in this tick, but nothing here changes Label3, so none of them matches and Label5
            ' keeps this phrase. The timer stays off until Timer4_Tick scores a point,
            ' Button1_Click starts the test, or Form2_Load starts it through "hno".
            Timer2.Enabled = False
        End If

        ' Each key has its own If rather than an ElseIf chain. Every tick therefore tests all keys
        ' from "1" to "499" in turn, even after one has matched.
        If Label3.Text = "2" Then
            Label5.Text = "Škvorecký"
            Timer2.Enabled = False
        End If

        If Label3.Text = "3" Then
            Label5.Text = "příslib"
            Timer2.Enabled = False
        End If

        If Label3.Text = "4" Then
            ' Two words with a single space between them. A double space, or a space typed after
            ' the last letter, keeps the texts unequal, and no point is scored until it is
            ' deleted.
            Label5.Text = "přistižený popleta"
            Timer2.Enabled = False
        End If

        If Label3.Text = "5" Then
            Label5.Text = "prostříhal ho"
            Timer2.Enabled = False
        End If

        If Label3.Text = "6" Then
            Label5.Text = "přístřešek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "7" Then
            Label5.Text = "čerešničky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "8" Then
            Label5.Text = "přátelský kumpán"
            Timer2.Enabled = False
        End If

        If Label3.Text = "9" Then
            Label5.Text = "zodpovědný mladík"
            Timer2.Enabled = False
        End If

        If Label3.Text = "10" Then
            Label5.Text = "přílivová vlna"
            Timer2.Enabled = False
        End If

        If Label3.Text = "11" Then
            Label5.Text = "šroubovák"
            Timer2.Enabled = False
        End If

        If Label3.Text = "12" Then
            Label5.Text = "Ústí nad Labem"
            Timer2.Enabled = False
        End If

        If Label3.Text = "13" Then
            Label5.Text = "planetárium"
            Timer2.Enabled = False
        End If

        If Label3.Text = "14" Then
            Label5.Text = "Želátovice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "15" Then
            Label5.Text = "spřádat plány"
            Timer2.Enabled = False
        End If

        If Label3.Text = "16" Then
            Label5.Text = "příslovečná spřežka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "17" Then
            Label5.Text = "Jablonec nad Nisou"
            Timer2.Enabled = False
        End If

        If Label3.Text = "18" Then
            Label5.Text = "přípustková věta"
            Timer2.Enabled = False
        End If

        If Label3.Text = "19" Then
            Label5.Text = "praštěný"
            Timer2.Enabled = False
        End If

        If Label3.Text = "20" Then
            Label5.Text = "spát pod širákem"
            Timer2.Enabled = False
        End If

        If Label3.Text = "21" Then
            ' Same text as the phrase under "6". This phrase is reached from two of the 499
            ' numbers, so it comes up about twice as often as a phrase with one key.
            Label5.Text = "přístřešek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "22" Then
            Label5.Text = "přepisovat úkol"
            Timer2.Enabled = False
        End If

        If Label3.Text = "23" Then
            Label5.Text = "šroubovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "24" Then
            Label5.Text = "Afghánistán"
            Timer2.Enabled = False
        End If

        If Label3.Text = "25" Then
            Label5.Text = "Spojené státy Americké"
            Timer2.Enabled = False
        End If

        If Label3.Text = "26" Then
            Label5.Text = "Československo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "27" Then
            Label5.Text = "nedokázal překvapit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "28" Then
            Label5.Text = "Uzbekistán"
            Timer2.Enabled = False
        End If

        If Label3.Text = "29" Then
            Label5.Text = "síranový kation"
            Timer2.Enabled = False
        End If

        If Label3.Text = "30" Then
            Label5.Text = "dihydrogensíranový"
            Timer2.Enabled = False
        End If

        If Label3.Text = "31" Then
            Label5.Text = "chemická reakce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "32" Then
            Label5.Text = "Horní Mísečky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "33" Then
            Label5.Text = "Věstonice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "34" Then
            Label5.Text = "přestoupil do Náchoda"
            Timer2.Enabled = False
        End If

        If Label3.Text = "35" Then
            Label5.Text = "vlaková přeprava"
            Timer2.Enabled = False
        End If

        If Label3.Text = "36" Then
            Label5.Text = "Sušice nad Černými lesy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "37" Then
            Label5.Text = "Bořivoj Lánský"
            Timer2.Enabled = False
        End If

        If Label3.Text = "38" Then
            Label5.Text = "počítačová hra"
            Timer2.Enabled = False
        End If

        If Label3.Text = "39" Then
            Label5.Text = "předpřipravený"
            Timer2.Enabled = False
        End If

        If Label3.Text = "40" Then
            Label5.Text = "prostřelit loket"
            Timer2.Enabled = False
        End If

        If Label3.Text = "41" Then
            Label5.Text = "udatný válečník"
            Timer2.Enabled = False
        End If

        If Label3.Text = "42" Then
            Label5.Text = "nizozemské kanály"
            Timer2.Enabled = False
        End If

        If Label3.Text = "43" Then
            Label5.Text = "větrný mlýn"
            Timer2.Enabled = False
        End If

        If Label3.Text = "44" Then
            Label5.Text = "Sovětský svaz"
            Timer2.Enabled = False
        End If

        If Label3.Text = "45" Then
            Label5.Text = "nejstudenější"
            Timer2.Enabled = False
        End If

        If Label3.Text = "46" Then
            Label5.Text = "Bosna a Hercegovina"
            Timer2.Enabled = False
        End If

        If Label3.Text = "47" Then
            Label5.Text = "Bukurešť"
            Timer2.Enabled = False
        End If

        If Label3.Text = "48" Then
            Label5.Text = "bukuřešťský dům"
            Timer2.Enabled = False
        End If

        If Label3.Text = "49" Then
            Label5.Text = "Karlův most v Praze"
            Timer2.Enabled = False
        End If

        If Label3.Text = "50" Then
            Label5.Text = "Amsterdam"
            Timer2.Enabled = False
        End If

        If Label3.Text = "51" Then
            Label5.Text = "Apeninský poloostrov"
            Timer2.Enabled = False
        End If

        If Label3.Text = "52" Then
            Label5.Text = "Pyrenejský poloostrov"
            Timer2.Enabled = False
        End If

        If Label3.Text = "53" Then
            Label5.Text = "státní zřízení"
            Timer2.Enabled = False
        End If

        If Label3.Text = "54" Then
            Label5.Text = "Balkánský poloostrov"
            Timer2.Enabled = False
        End If

        If Label3.Text = "55" Then
            Label5.Text = "etnický konflikt"
            Timer2.Enabled = False
        End If

        If Label3.Text = "56" Then
            Label5.Text = "rasová nesnášenlivost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "57" Then
            Label5.Text = "počítačový znalec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "58" Then
            Label5.Text = "šprtat se přírodopis"
            Timer2.Enabled = False
        End If

        If Label3.Text = "59" Then
            Label5.Text = "Bělorusko"
            Timer2.Enabled = False
        End If

        If Label3.Text = "60" Then
            Label5.Text = "prezidentský palác"
            Timer2.Enabled = False
        End If

        If Label3.Text = "61" Then
            Label5.Text = "vývojářské nástroje"
            Timer2.Enabled = False
        End If

        If Label3.Text = "62" Then
            Label5.Text = "objektově orientovaný"
            Timer2.Enabled = False
        End If

        If Label3.Text = "63" Then
            Label5.Text = "programovací jazyky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "64" Then
            Label5.Text = "nejjednodušší jazyk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "65" Then
            Label5.Text = "úvaha o národním obrození"
            Timer2.Enabled = False
        End If

        If Label3.Text = "66" Then
            Label5.Text = "neklidný kantor"
            Timer2.Enabled = False
        End If

        If Label3.Text = "67" Then
            Label5.Text = "německý Hannover"
            Timer2.Enabled = False
        End If

        If Label3.Text = "68" Then
            Label5.Text = "přístav Hamburg"
            Timer2.Enabled = False
        End If

        If Label3.Text = "69" Then
            Label5.Text = "druhá světová válka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "70" Then
            Label5.Text = "první světová válka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "71" Then
            Label5.Text = "atomová bomba"
            Timer2.Enabled = False
        End If

        If Label3.Text = "72" Then
            Label5.Text = "exploze v Černobylu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "73" Then
            Label5.Text = "vánoční klišé"
            Timer2.Enabled = False
        End If

        If Label3.Text = "74" Then
            Label5.Text = "Frankfurt nad Mohanem"
            Timer2.Enabled = False
        End If

        If Label3.Text = "75" Then
            Label5.Text = "Uherské Hradiště"
            Timer2.Enabled = False
        End If

        If Label3.Text = "76" Then
            Label5.Text = "Kostelec na Hané"
            Timer2.Enabled = False
        End If

        If Label3.Text = "77" Then
            Label5.Text = "Zábřeh na Moravě"
            Timer2.Enabled = False
        End If

        If Label3.Text = "78" Then
            Label5.Text = "vlakové nádraží"
            Timer2.Enabled = False
        End If

        If Label3.Text = "79" Then
            Label5.Text = "souprava Pendolino"
            Timer2.Enabled = False
        End If

        If Label3.Text = "80" Then
            Label5.Text = "bezchybné příslušenství"
            Timer2.Enabled = False
        End If

        If Label3.Text = "81" Then
            Label5.Text = "hora Matterhorn"
            Timer2.Enabled = False
        End If

        If Label3.Text = "82" Then
            ' The commas are each followed by one space, and both must be typed.
            ' "Sicílie,Sardínie,Korsika" without spaces does not equal this text.
            Label5.Text = "Sicílie, Sardínie, Korsika"
            Timer2.Enabled = False
        End If

        If Label3.Text = "83" Then
            Label5.Text = "písemná práce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "84" Then
            Label5.Text = "skvělý a bezvadný"
            Timer2.Enabled = False
        End If

        If Label3.Text = "85" Then
            Label5.Text = "přijímací pohovor"
            Timer2.Enabled = False
        End If

        If Label3.Text = "86" Then
            Label5.Text = "přijímací zkoušky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "87" Then
            Label5.Text = "protestovat proti daním"
            Timer2.Enabled = False
        End If

        If Label3.Text = "88" Then
            Label5.Text = "despotický vládce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "89" Then
            Label5.Text = "rozmáhá se anarchie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "90" Then
            Label5.Text = "na plný plyn"
            Timer2.Enabled = False
        End If

        If Label3.Text = "91" Then
            Label5.Text = "bývalá Jugoslávie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "92" Then
            Label5.Text = "Srbsko a Černá Hora"
            Timer2.Enabled = False
        End If

        If Label3.Text = "93" Then
            ' The hyphen joining the first two words is part of the text. Typing a space in its
            ' place gives no match.
            Label5.Text = "bosensko-srbský konflikt"
            Timer2.Enabled = False
        End If

        If Label3.Text = "94" Then
            Label5.Text = "Horní a Dolní Lužice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "95" Then
            Label5.Text = "polabští Slované"
            Timer2.Enabled = False
        End If

        If Label3.Text = "96" Then
            Label5.Text = "seldžučtí Turci"
            Timer2.Enabled = False
        End If

        If Label3.Text = "97" Then
            Label5.Text = "Osmanská říše"
            Timer2.Enabled = False
        End If

        If Label3.Text = "98" Then
            Label5.Text = "titěrné"
            Timer2.Enabled = False
        End If

        If Label3.Text = "99" Then
            Label5.Text = "dotěrné nářečí"
            Timer2.Enabled = False
        End If

        ' First three-digit key. Timer3_Tick_1 turns 99 + 1 into "100" with no padding, so the key
        ' is written the same way.
        If Label3.Text = "100" Then
            Label5.Text = "jihomoravský dialekt"
            Timer2.Enabled = False
        End If

        If Label3.Text = "101" Then
            Label5.Text = "televizní pořady"
            Timer2.Enabled = False
        End If

        If Label3.Text = "102" Then
            Label5.Text = "Slovenské rudohoří"
            Timer2.Enabled = False
        End If

        If Label3.Text = "103" Then
            Label5.Text = "jména vlastní a nevlastí"
            Timer2.Enabled = False
        End If

        If Label3.Text = "104" Then
            Label5.Text = "konkrétní či abstraktní"
            Timer2.Enabled = False
        End If

        If Label3.Text = "105" Then
            Label5.Text = "Lublaň"
            Timer2.Enabled = False
        End If

        If Label3.Text = "106" Then
            Label5.Text = "Labutí jezero"
            Timer2.Enabled = False
        End If

        If Label3.Text = "107" Then
            Label5.Text = "Státní opera Praha"
            Timer2.Enabled = False
        End If

        If Label3.Text = "108" Then
            Label5.Text = "symfonický orchestr"
            Timer2.Enabled = False
        End If

        If Label3.Text = "109" Then
            Label5.Text = "Johann Sebastian Bach"
            Timer2.Enabled = False
        End If

        If Label3.Text = "110" Then
            Label5.Text = "Wolfgang Amadeus"
            Timer2.Enabled = False
        End If

        If Label3.Text = "111" Then
            Label5.Text = "Mozartovy skladby"
            Timer2.Enabled = False
        End If

        If Label3.Text = "112" Then
            Label5.Text = "vrcholné umění"
            Timer2.Enabled = False
        End If

        If Label3.Text = "113" Then
            Label5.Text = "v testu neuspěl"
            Timer2.Enabled = False
        End If

        If Label3.Text = "114" Then
            Label5.Text = "sesadit diktátora"
            Timer2.Enabled = False
        End If

        If Label3.Text = "115" Then
            ' Initials with no space after the first full stop. The phrase under "339" has a space
            ' after each one, so the two entries need different typing.
            Label5.Text = "W.A. Mozart"
            Timer2.Enabled = False
        End If

        If Label3.Text = "116" Then
            Label5.Text = "populární i vážná hudba"
            Timer2.Enabled = False
        End If

        If Label3.Text = "117" Then
            Label5.Text = "neodbytní nepřátelé"
            Timer2.Enabled = False
        End If

        If Label3.Text = "118" Then
            Label5.Text = "okázalá hostina"
            Timer2.Enabled = False
        End If

        If Label3.Text = "119" Then
            Label5.Text = "starý český film"
            Timer2.Enabled = False
        End If

        If Label3.Text = "120" Then
            Label5.Text = "fantastická literatura"
            Timer2.Enabled = False
        End If

        If Label3.Text = "121" Then
            Label5.Text = "svoboda internetu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "122" Then
            ' The hyphen joins the two names with no spaces around it. It must be typed exactly
            ' so, or the box never equals the phrase.
            Label5.Text = "Frýdek-Místek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "123" Then
            Label5.Text = "nejstarší kroniky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "124" Then
            Label5.Text = "důležité archeologické nálezy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "125" Then
            Label5.Text = "federativní republika"
            Timer2.Enabled = False
        End If

        If Label3.Text = "126" Then
            Label5.Text = "Češi a Slováci"
            Timer2.Enabled = False
        End If

        If Label3.Text = "127" Then
            Label5.Text = "různé evropské národy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "128" Then
            Label5.Text = "Evropské společenství"
            Timer2.Enabled = False
        End If

        If Label3.Text = "129" Then
            Label5.Text = "Evropská unie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "130" Then
            Label5.Text = "Organizace spojených národů"
            Timer2.Enabled = False
        End If

        If Label3.Text = "131" Then
            Label5.Text = "zkratka v angličtině"
            Timer2.Enabled = False
        End If

        If Label3.Text = "132" Then
            Label5.Text = "složitý jazyk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "133" Then
            Label5.Text = "pravopis a skladba"
            Timer2.Enabled = False
        End If

        If Label3.Text = "134" Then
            ' Same text as the phrase under "86", so it is reached from two numbers and shown
            ' twice as often as a single-key phrase.
            Label5.Text = "přijímací zkoušky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "135" Then
            Label5.Text = "propadnout ze zeměpisu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "136" Then
            Label5.Text = "příslovečné určení"
            Timer2.Enabled = False
        End If

        If Label3.Text = "137" Then
            Label5.Text = "rovnice a nerovnice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "138" Then
            Label5.Text = "Budapešť"
            Timer2.Enabled = False
        End If

        If Label3.Text = "139" Then
            Label5.Text = "cenné historické poznatky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "140" Then
            Label5.Text = "světová náboženství"
            Timer2.Enabled = False
        End If

        If Label3.Text = "141" Then
            Label5.Text = "vyhnanství na Sibiři"
            Timer2.Enabled = False
        End If

        If Label3.Text = "142" Then
            Label5.Text = "zajatecký tábor"
            Timer2.Enabled = False
        End If

        If Label3.Text = "143" Then
            Label5.Text = "bratislavská opera"
            Timer2.Enabled = False
        End If

        If Label3.Text = "144" Then
            Label5.Text = "Nízké a Vysoké Tatry"
            Timer2.Enabled = False
        End If

        If Label3.Text = "145" Then
            Label5.Text = "pohoří Karpaty"
            Timer2.Enabled = False
        End If

        If Label3.Text = "146" Then
            Label5.Text = "rumunské Sedmihradsko"
            Timer2.Enabled = False
        End If

        If Label3.Text = "147" Then
            Label5.Text = "fauna a flóra"
            Timer2.Enabled = False
        End If

        If Label3.Text = "148" Then
            Label5.Text = "postavit si přístřešek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "149" Then
            Label5.Text = "České Budějovice"
            Timer2.Enabled = False
        End If

        ' How a key is reached is set by timing, not by order. Suppose a point is scored while
        ' Label3 shows "120" and the next answer takes about three seconds. Timer3 adds roughly 30
        ' in that time, so the pick after it lands near here.
        If Label3.Text = "150" Then
            Label5.Text = "američtí osvoboditelé"
            Timer2.Enabled = False
        End If

        If Label3.Text = "151" Then
            Label5.Text = "ruští okupanti"
            Timer2.Enabled = False
        End If

        If Label3.Text = "152" Then
            Label5.Text = "národní hrdost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "153" Then
            Label5.Text = "pevnosti u Verdunu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "154" Then
            Label5.Text = "zajímavý obsah"
            Timer2.Enabled = False
        End If

        If Label3.Text = "155" Then
            Label5.Text = "kvalitní doplňující materiál"
            Timer2.Enabled = False
        End If

        If Label3.Text = "156" Then
            Label5.Text = "jedu do Vratislavi"
            Timer2.Enabled = False
        End If

        If Label3.Text = "157" Then
            Label5.Text = "Stalingrad a Leningrad"
            Timer2.Enabled = False
        End If

        If Label3.Text = "158" Then
            Label5.Text = "Volgograd a Petrohrad"
            Timer2.Enabled = False
        End If

        If Label3.Text = "159" Then
            Label5.Text = "transsibiřská magistrála"
            Timer2.Enabled = False
        End If

        If Label3.Text = "160" Then
            Label5.Text = "statutární město Šumperk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "161" Then
            Label5.Text = "rýsování v geometrii"
            Timer2.Enabled = False
        End If

        If Label3.Text = "162" Then
            Label5.Text = "Petr Iljič Čajkovskij"
            Timer2.Enabled = False
        End If

        If Label3.Text = "163" Then
            Label5.Text = "velká a malá písmena"
            Timer2.Enabled = False
        End If

        If Label3.Text = "164" Then
            Label5.Text = "předražené zboží"
            Timer2.Enabled = False
        End If

        If Label3.Text = "165" Then
            Label5.Text = "testovací rozhraní"
            Timer2.Enabled = False
        End If

        If Label3.Text = "166" Then
            Label5.Text = "Ural a Kavzkaz"
            Timer2.Enabled = False
        End If

        If Label3.Text = "167" Then
            Label5.Text = "Bospor a Dardanely"
            Timer2.Enabled = False
        End If

        If Label3.Text = "168" Then
            Label5.Text = "země Blízkého východu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "169" Then
            Label5.Text = "jedu na Dálný východ"
            Timer2.Enabled = False
        End If

        If Label3.Text = "170" Then
            Label5.Text = "Malá Asie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "171" Then
            Label5.Text = "učení Jana Husa"
            Timer2.Enabled = False
        End If

        If Label3.Text = "172" Then
            Label5.Text = "krásy Jordánska"
            Timer2.Enabled = False
        End If

        If Label3.Text = "173" Then
            Label5.Text = "Jeruzalém"
            Timer2.Enabled = False
        End If

        If Label3.Text = "174" Then
            Label5.Text = "monitorovací středisko"
            Timer2.Enabled = False
        End If

        If Label3.Text = "175" Then
            Label5.Text = "útěk z místa činu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "176" Then
            Label5.Text = "emigroval do Velké Británie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "177" Then
            Label5.Text = "Spojené království"
            Timer2.Enabled = False
        End If

        If Label3.Text = "178" Then
            Label5.Text = "Velká Británie a Severní Irsko"
            Timer2.Enabled = False
        End If

        If Label3.Text = "179" Then
            Label5.Text = "náboženské války"
            Timer2.Enabled = False
        End If

        If Label3.Text = "180" Then
            Label5.Text = "teroristické akce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "181" Then
            Label5.Text = "spousta výbuchů"
            Timer2.Enabled = False
        End If

        If Label3.Text = "182" Then
            Label5.Text = "lidově demokratický"
            Timer2.Enabled = False
        End If

        If Label3.Text = "183" Then
            Label5.Text = "propagovat za peníze"
            Timer2.Enabled = False
        End If

        If Label3.Text = "184" Then
            Label5.Text = "naši mediální sponzoři"
            Timer2.Enabled = False
        End If

        If Label3.Text = "185" Then
            Label5.Text = "efektivita a ergonomie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "186" Then
            Label5.Text = "důležité pomůcky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "187" Then
            Label5.Text = "komunikační program"
            Timer2.Enabled = False
        End If

        If Label3.Text = "188" Then
            Label5.Text = "instant messenger"
            Timer2.Enabled = False
        End If

        If Label3.Text = "189" Then
            Label5.Text = "oficiální ICQ klient"
            Timer2.Enabled = False
        End If

        If Label3.Text = "190" Then
            Label5.Text = "zákaz využívání klávesy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "191" Then
            Label5.Text = "soustava rovnic"
            Timer2.Enabled = False
        End If

        If Label3.Text = "192" Then
            Label5.Text = "nové učivo je složité"
            Timer2.Enabled = False
        End If

        If Label3.Text = "193" Then
            Label5.Text = "pracovní plocha"
            Timer2.Enabled = False
        End If

        If Label3.Text = "194" Then
            Label5.Text = "mnoho operačních systémů"
            Timer2.Enabled = False
        End If

        If Label3.Text = "195" Then
            Label5.Text = "emancipovaný svět"
            Timer2.Enabled = False
        End If

        If Label3.Text = "196" Then
            Label5.Text = "nekonečná Čína"
            Timer2.Enabled = False
        End If

        If Label3.Text = "197" Then
            Label5.Text = "nekonečná poušť"
            Timer2.Enabled = False
        End If

        If Label3.Text = "198" Then
            Label5.Text = "hrozná spoušť"
            Timer2.Enabled = False
        End If

        If Label3.Text = "199" Then
            Label5.Text = "tornádo a orkán"
            Timer2.Enabled = False
        End If

        If Label3.Text = "200" Then
            Label5.Text = "způsobené škody"
            Timer2.Enabled = False
        End If

        If Label3.Text = "201" Then
            Label5.Text = "ztráty na životech"
            Timer2.Enabled = False
        End If

        If Label3.Text = "202" Then
            Label5.Text = "Louis Armstrong"
            Timer2.Enabled = False
        End If

        If Label3.Text = "203" Then
            Label5.Text = "Roman Šebrle"
            Timer2.Enabled = False
        End If

        If Label3.Text = "204" Then
            Label5.Text = "nezvedený chlapec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "205" Then
            Label5.Text = "mluvící papoušek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "206" Then
            Label5.Text = "zoologická zahrada"
            Timer2.Enabled = False
        End If

        If Label3.Text = "207" Then
            Label5.Text = "oblíbená zvířátka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "208" Then
            Label5.Text = "Vánoce a Velikonoce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "209" Then
            Label5.Text = "vánoční pohlednice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "210" Then
            Label5.Text = "velikonoční pohlednice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "211" Then
            Label5.Text = "chemické značky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "212" Then
            Label5.Text = "chemické rovnice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "213" Then
            Label5.Text = "zkracování a vytýkání"
            Timer2.Enabled = False
        End If

        If Label3.Text = "214" Then
            Label5.Text = "matematické názvosloví"
            Timer2.Enabled = False
        End If

        If Label3.Text = "215" Then
            Label5.Text = "počítačové příslušenství"
            Timer2.Enabled = False
        End If

        If Label3.Text = "216" Then
            Label5.Text = "reproduktory se sluchátky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "217" Then
            Label5.Text = "psát na klávesnici"
            Timer2.Enabled = False
        End If

        If Label3.Text = "218" Then
            ' Capitals and two hyphens must all match. A lowercase letter anywhere, or a space
            ' instead of either hyphen, leaves the box unequal to the phrase.
            Label5.Text = "HD-DVD a Blu-ray"
            Timer2.Enabled = False
        End If

        If Label3.Text = "219" Then
            Label5.Text = "Sony PlayStation 3"
            Timer2.Enabled = False
        End If

        If Label3.Text = "220" Then
            Label5.Text = "Microsoft Xbox 360"
            Timer2.Enabled = False
        End If

        If Label3.Text = "221" Then
            Label5.Text = "Nintendo Wii"
            Timer2.Enabled = False
        End If

        If Label3.Text = "222" Then
            Label5.Text = "Sony PSP"
            Timer2.Enabled = False
        End If

        If Label3.Text = "223" Then
            Label5.Text = "uživatelská konfigurace"
            Timer2.Enabled = False
        End If

        If Label3.Text = "224" Then
            Label5.Text = "alergie na pyl"
            Timer2.Enabled = False
        End If

        If Label3.Text = "225" Then
            Label5.Text = "osmák degu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "226" Then
            Label5.Text = "kočičí fousky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "227" Then
            Label5.Text = "psí přátelství"
            Timer2.Enabled = False
        End If

        If Label3.Text = "228" Then
            Label5.Text = "žene se bouřka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "229" Then
            Label5.Text = "blesk a hrom"
            Timer2.Enabled = False
        End If

        If Label3.Text = "230" Then
            ' The comma after the first word belongs to the phrase and is followed by one space.
            ' Without it the answer never matches.
            Label5.Text = "neví, co má dělat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "231" Then
            Label5.Text = "uklízení před odjezdem"
            Timer2.Enabled = False
        End If

        If Label3.Text = "232" Then
            Label5.Text = "na oběd je filé"
            Timer2.Enabled = False
        End If

        If Label3.Text = "233" Then
            Label5.Text = "řízky v jogurtu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "234" Then
            Label5.Text = "velká dóza"
            Timer2.Enabled = False
        End If

        If Label3.Text = "235" Then
            Label5.Text = "je to příliš malé"
            Timer2.Enabled = False
        End If

        If Label3.Text = "236" Then
            Label5.Text = "domluvíme se potom"
            Timer2.Enabled = False
        End If

        If Label3.Text = "237" Then
            Label5.Text = "přišel až posléze"
            Timer2.Enabled = False
        End If

        If Label3.Text = "238" Then
            Label5.Text = "udělat to jenom tak"
            Timer2.Enabled = False
        End If

        If Label3.Text = "239" Then
            Label5.Text = "seriál Simpsonovi"
            Timer2.Enabled = False
        End If

        If Label3.Text = "240" Then
            Label5.Text = "české televiní kanály"
            Timer2.Enabled = False
        End If

        If Label3.Text = "241" Then
            Label5.Text = "velmi dlouhé slovo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "242" Then
            Label5.Text = "docházejí mi nápady"
            Timer2.Enabled = False
        End If

        If Label3.Text = "243" Then
            ' As with the other comma phrases, the comma and the single space after it must be
            ' typed for the point to count.
            Label5.Text = "nevím, co psát"
            Timer2.Enabled = False
        End If

        If Label3.Text = "244" Then
            Label5.Text = "Niagarské vodopády"
            Timer2.Enabled = False
        End If

        If Label3.Text = "245" Then
            Label5.Text = "přístavek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "246" Then
            Label5.Text = "chybová konzole"
            Timer2.Enabled = False
        End If

        If Label3.Text = "247" Then
            Label5.Text = "změnilo se všechno"
            Timer2.Enabled = False
        End If

        If Label3.Text = "248" Then
            Label5.Text = "můj příjezd"
            Timer2.Enabled = False
        End If

        If Label3.Text = "249" Then
            ' Starts with ť. Typing a plain t makes a different string, so the box would not equal
            ' the phrase.
            Label5.Text = "ťukat do klávesnice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "250" Then
            Label5.Text = "šílený vědátor"
            Timer2.Enabled = False
        End If

        If Label3.Text = "251" Then
            Label5.Text = "Albert Einstein"
            Timer2.Enabled = False
        End If

        If Label3.Text = "252" Then
            Label5.Text = "monolog a dialog"
            Timer2.Enabled = False
        End If

        If Label3.Text = "253" Then
            Label5.Text = "Bethesda Softworks"
            Timer2.Enabled = False
        End If

        If Label3.Text = "254" Then
            Label5.Text = "Illusion Softworks"
            Timer2.Enabled = False
        End If

        If Label3.Text = "255" Then
            Label5.Text = "vydavatelské společnosti"
            Timer2.Enabled = False
        End If

        If Label3.Text = "256" Then
            Label5.Text = "úspěšné české videohry"
            Timer2.Enabled = False
        End If

        If Label3.Text = "257" Then
            Label5.Text = "testovací období"
            Timer2.Enabled = False
        End If

        If Label3.Text = "258" Then
            Label5.Text = "zkušební provoz"
            Timer2.Enabled = False
        End If

        If Label3.Text = "259" Then
            Label5.Text = "přehoupnout se přes půlku"
            Timer2.Enabled = False
        End If

        If Label3.Text = "260" Then
            Label5.Text = "žádný problém"
            Timer2.Enabled = False
        End If

        If Label3.Text = "261" Then
            Label5.Text = "neumět pořádně česky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "262" Then
            Label5.Text = "solidní přistěhovalec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "263" Then
            Label5.Text = "muž z Ukrajiny"
            Timer2.Enabled = False
        End If

        If Label3.Text = "264" Then
            ' Starts with a capital M, while the phrase under "263" starts with a lowercase m. The
            ' two are typed differently even though their wording is alike.
            Label5.Text = "Muž z Acapulca"
            Timer2.Enabled = False
        End If

        If Label3.Text = "265" Then
            Label5.Text = "Jean-Paul Belmondo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "266" Then
            Label5.Text = "představitelé jazzu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "267" Then
            Label5.Text = "Elvis Presley"
            Timer2.Enabled = False
        End If

        If Label3.Text = "268" Then
            Label5.Text = "teleshopping"
            Timer2.Enabled = False
        End If

        If Label3.Text = "269" Then
            Label5.Text = "internetové aukce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "270" Then
            Label5.Text = "český a světový internet"
            Timer2.Enabled = False
        End If

        If Label3.Text = "271" Then
            Label5.Text = "hardwarová scéna"
            Timer2.Enabled = False
        End If

        If Label3.Text = "272" Then
            Label5.Text = "výkonné grafické karty"
            Timer2.Enabled = False
        End If

        If Label3.Text = "273" Then
            Label5.Text = "nový typ pamětí"
            Timer2.Enabled = False
        End If

        If Label3.Text = "274" Then
            Label5.Text = "hardwarová náročnost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "275" Then
            Label5.Text = "špatné zaměření"
            Timer2.Enabled = False
        End If

        If Label3.Text = "276" Then
            Label5.Text = "bezdrátový set"
            Timer2.Enabled = False
        End If

        If Label3.Text = "277" Then
            ' Three parts joined by two hyphens with no spaces. Any space typed in their place
            ' blocks the match.
            Label5.Text = "set-top-box"
            Timer2.Enabled = False
        End If

        If Label3.Text = "278" Then
            Label5.Text = "příšerná reklama"
            Timer2.Enabled = False
        End If

        If Label3.Text = "279" Then
            Label5.Text = "reklamní spot"
            Timer2.Enabled = False
        End If

        If Label3.Text = "280" Then
            Label5.Text = "Vladimír Železný"
            Timer2.Enabled = False
        End If

        If Label3.Text = "281" Then
            Label5.Text = "Jan Ámos Komenský"
            Timer2.Enabled = False
        End If

        If Label3.Text = "282" Then
            Label5.Text = "televize Nova"
            Timer2.Enabled = False
        End If

        If Label3.Text = "283" Then
            Label5.Text = "Visual Studio"
            Timer2.Enabled = False
        End If

        If Label3.Text = "284" Then
            Label5.Text = "Volejte Novu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "285" Then
            Label5.Text = "odpolední pohoda"
            Timer2.Enabled = False
        End If

        If Label3.Text = "286" Then
            Label5.Text = "nedělní oběd"
            Timer2.Enabled = False
        End If

        If Label3.Text = "287" Then
            Label5.Text = "povedená teplá večeře"
            Timer2.Enabled = False
        End If

        If Label3.Text = "288" Then
            Label5.Text = "Adéla ještě nevečeřela"
            Timer2.Enabled = False
        End If

        If Label3.Text = "289" Then
            Label5.Text = "slovní spojení"
            Timer2.Enabled = False
        End If

        If Label3.Text = "290" Then
            Label5.Text = "dvouslovný název"
            Timer2.Enabled = False
        End If

        If Label3.Text = "291" Then
            Label5.Text = "jde to pomalu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "292" Then
            Label5.Text = "bolí mě prsty"
            Timer2.Enabled = False
        End If

        If Label3.Text = "293" Then
            Label5.Text = "ráno přijď ke mně"
            Timer2.Enabled = False
        End If

        If Label3.Text = "294" Then
            Label5.Text = "krásná žena"
            Timer2.Enabled = False
        End If

        If Label3.Text = "295" Then
            Label5.Text = "záliba v plavání"
            Timer2.Enabled = False
        End If

        If Label3.Text = "296" Then
            Label5.Text = "moje koníčky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "297" Then
            Label5.Text = "nic se nestalo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "298" Then
            Label5.Text = "Šumná města"
            Timer2.Enabled = False
        End If

        If Label3.Text = "299" Then
            Label5.Text = "staré hudební hity"
            Timer2.Enabled = False
        End If

        If Label3.Text = "300" Then
            Label5.Text = "klavír nebo cemballo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "301" Then
            Label5.Text = "varhany a virginál"
            Timer2.Enabled = False
        End If

        If Label3.Text = "302" Then
            Label5.Text = "umělěcké slohy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "303" Then
            Label5.Text = "renesance a baroko"
            Timer2.Enabled = False
        End If

        If Label3.Text = "304" Then
            Label5.Text = "gotická katedrála"
            Timer2.Enabled = False
        End If

        If Label3.Text = "305" Then
            Label5.Text = "edice Express Edition"
            Timer2.Enabled = False
        End If

        If Label3.Text = "306" Then
            Label5.Text = "český jazyk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "307" Then
            ' Two commas, each followed by one space. All of them are part of what has to be
            ' typed.
            Label5.Text = "formuláře, dialogy, okna"
            Timer2.Enabled = False
        End If

        If Label3.Text = "308" Then
            Label5.Text = "interpunkce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "309" Then
            Label5.Text = "anglický jazyk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "310" Then
            Label5.Text = "nejpoužívanější jazyky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "311" Then
            Label5.Text = "námaha a stres"
            Timer2.Enabled = False
        End If

        If Label3.Text = "312" Then
            Label5.Text = "příliš mnoho stresorů"
            Timer2.Enabled = False
        End If

        If Label3.Text = "313" Then
            Label5.Text = "byl v afektu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "314" Then
            ' Two commas, each followed by one space. Leaving out either comma, or adding an extra
            ' space, blocks the match.
            Label5.Text = "agresivní, asertivní, pasivní"
            Timer2.Enabled = False
        End If

        If Label3.Text = "315" Then
            Label5.Text = "dlouhá věta"
            Timer2.Enabled = False
        End If

        If Label3.Text = "316" Then
            Label5.Text = "věta a souvětí"
            Timer2.Enabled = False
        End If

        If Label3.Text = "317" Then
            Label5.Text = "divadelní představení"
            Timer2.Enabled = False
        End If

        If Label3.Text = "318" Then
            Label5.Text = "jít do kina"
            Timer2.Enabled = False
        End If

        If Label3.Text = "319" Then
            Label5.Text = "webový prohlížeč"
            Timer2.Enabled = False
        End If

        If Label3.Text = "320" Then
            Label5.Text = "alternativní způsoby"
            Timer2.Enabled = False
        End If

        If Label3.Text = "321" Then
            Label5.Text = "způsob komunikace"
            Timer2.Enabled = False
        End If

        If Label3.Text = "322" Then
            Label5.Text = "nejrozšířenější možnost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "323" Then
            Label5.Text = "vyplivnout žvýkačku"
            Timer2.Enabled = False
        End If

        If Label3.Text = "324" Then
            Label5.Text = "mluvit spisovně"
            Timer2.Enabled = False
        End If

        If Label3.Text = "325" Then
            Label5.Text = "čím dál rychleji"
            Timer2.Enabled = False
        End If

        If Label3.Text = "326" Then
            Label5.Text = "nejdelší slovo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "327" Then
            Label5.Text = "ulevilo se mu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "328" Then
            Label5.Text = "jdu na záchod"
            Timer2.Enabled = False
        End If

        If Label3.Text = "329" Then
            ' The second word is all capitals. It must be typed as shown.
            Label5.Text = "veřejné WC"
            Timer2.Enabled = False
        End If

        If Label3.Text = "330" Then
            Label5.Text = "psí salón"
            Timer2.Enabled = False
        End If

        If Label3.Text = "331" Then
            Label5.Text = "slohová práce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "332" Then
            Label5.Text = "spousta práce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "333" Then
            Label5.Text = "Vladimír Hron"
            Timer2.Enabled = False
        End If

        If Label3.Text = "334" Then
            Label5.Text = "Uherský Brod"
            Timer2.Enabled = False
        End If

        If Label3.Text = "335" Then
            Label5.Text = "město nad Sázavou"
            Timer2.Enabled = False
        End If

        If Label3.Text = "336" Then
            Label5.Text = "malebné městečko"
            Timer2.Enabled = False
        End If

        If Label3.Text = "337" Then
            Label5.Text = "malebná vesnice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "338" Then
            Label5.Text = "chytrý generátor slov"
            Timer2.Enabled = False
        End If

        If Label3.Text = "339" Then
            ' Each initial is followed by a full stop and a space, unlike the phrase under "115",
            ' which has no space between its initials.
            Label5.Text = "T. A. Edison"
            Timer2.Enabled = False
        End If

        If Label3.Text = "340" Then
            Label5.Text = "hudební skladatelé"
            Timer2.Enabled = False
        End If

        If Label3.Text = "341" Then
            Label5.Text = "hudební nástroje"
            Timer2.Enabled = False
        End If

        If Label3.Text = "342" Then
            Label5.Text = "oblíbená dechová kapela"
            Timer2.Enabled = False
        End If

        If Label3.Text = "343" Then
            Label5.Text = "dechové nástroje"
            Timer2.Enabled = False
        End If

        If Label3.Text = "344" Then
            Label5.Text = "smyčcové nástroje"
            Timer2.Enabled = False
        End If

        If Label3.Text = "345" Then
            Label5.Text = "chemický pokus"
            Timer2.Enabled = False
        End If

        If Label3.Text = "346" Then
            Label5.Text = "fyzikální pokus"
            Timer2.Enabled = False
        End If

        If Label3.Text = "347" Then
            Label5.Text = "fyzika a psychika"
            Timer2.Enabled = False
        End If

        If Label3.Text = "348" Then
            Label5.Text = "nekonečný vesmír"
            Timer2.Enabled = False
        End If

        If Label3.Text = "349" Then
            Label5.Text = "pojď se podívat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "350" Then
            Label5.Text = "zrychlit tempo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "351" Then
            ' Same text as the phrase under "79", so this phrase can come up from two numbers in
            ' every pass of Label3.
            Label5.Text = "souprava Pendolino"
            Timer2.Enabled = False
        End If

        If Label3.Text = "352" Then
            Label5.Text = "kdesi v Ostravě"
            Timer2.Enabled = False
        End If

        If Label3.Text = "353" Then
            Label5.Text = "Jarek Nohavica"
            Timer2.Enabled = False
        End If

        If Label3.Text = "354" Then
            Label5.Text = "známý písničkář"
            Timer2.Enabled = False
        End If

        If Label3.Text = "355" Then
            Label5.Text = "psát všemi deseti"
            Timer2.Enabled = False
        End If

        If Label3.Text = "356" Then
            Label5.Text = "složité počty"
            Timer2.Enabled = False
        End If

        If Label3.Text = "357" Then
            Label5.Text = "zkus to zaokrouhlit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "358" Then
            Label5.Text = "špatný výsledek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "359" Then
            Label5.Text = "základní škola"
            Timer2.Enabled = False
        End If

        If Label3.Text = "360" Then
            Label5.Text = "střední škola"
            Timer2.Enabled = False
        End If

        If Label3.Text = "361" Then
            Label5.Text = "vysoká škola"
            Timer2.Enabled = False
        End If

        If Label3.Text = "362" Then
            ' Two all-capital abbreviations, one ending in Š. Both the capitals and the caron must
            ' be typed.
            Label5.Text = "SOU a SOŠ"
            Timer2.Enabled = False
        End If

        If Label3.Text = "363" Then
            Label5.Text = "vyšší odborné školy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "364" Then
            Label5.Text = "dostatečné vzdělání"
            Timer2.Enabled = False
        End If

        If Label3.Text = "365" Then
            Label5.Text = "nedostatečné vzdělání"
            Timer2.Enabled = False
        End If

        If Label3.Text = "366" Then
            Label5.Text = "pracuje v pivovaru"
            Timer2.Enabled = False
        End If

        If Label3.Text = "367" Then
            Label5.Text = "pracuje jako podnikatel"
            Timer2.Enabled = False
        End If

        If Label3.Text = "368" Then
            Label5.Text = "můj otec"
            Timer2.Enabled = False
        End If

        If Label3.Text = "369" Then
            Label5.Text = "moje matka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "370" Then
            Label5.Text = "mobilní telefon"
            Timer2.Enabled = False
        End If

        If Label3.Text = "371" Then
            Label5.Text = "zrušit pevnou linku"
            Timer2.Enabled = False
        End If

        If Label3.Text = "372" Then
            Label5.Text = "sklenice s pitím"
            Timer2.Enabled = False
        End If

        If Label3.Text = "373" Then
            Label5.Text = "generál McArthur"
            Timer2.Enabled = False
        End If

        If Label3.Text = "374" Then
            Label5.Text = "anglické jméno"
            Timer2.Enabled = False
        End If

        If Label3.Text = "375" Then
            Label5.Text = "svobodná země"
            Timer2.Enabled = False
        End If

        If Label3.Text = "376" Then
            Label5.Text = "otrokářská velmoc"
            Timer2.Enabled = False
        End If

        If Label3.Text = "377" Then
            Label5.Text = "centralizované státy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "378" Then
            Label5.Text = "orientální kultura"
            Timer2.Enabled = False
        End If

        If Label3.Text = "379" Then
            Label5.Text = "rozsah antického umění"
            Timer2.Enabled = False
        End If

        If Label3.Text = "380" Then
            Label5.Text = "Alexandr Makedonský"
            Timer2.Enabled = False
        End If

        If Label3.Text = "381" Then
            Label5.Text = "nesmíš se omezovat"
            Timer2.Enabled = False
        End If

        If Label3.Text = "382" Then
            Label5.Text = "pocta mému kamarádovi"
            Timer2.Enabled = False
        End If

        If Label3.Text = "383" Then
            Label5.Text = "zhnusený člověk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "384" Then
            Label5.Text = "škaredné počasí"
            Timer2.Enabled = False
        End If

        If Label3.Text = "385" Then
            Label5.Text = "bolí mě ruka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "386" Then
            Label5.Text = "nepohodlná postel"
            Timer2.Enabled = False
        End If

        If Label3.Text = "387" Then
            Label5.Text = "alergie na roztoče"
            Timer2.Enabled = False
        End If

        If Label3.Text = "388" Then
            Label5.Text = "našel jsem červotoče"
            Timer2.Enabled = False
        End If

        If Label3.Text = "389" Then
            Label5.Text = "indonéské pralesy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "390" Then
            Label5.Text = "Indonésie a Malajsie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "391" Then
            Label5.Text = "starostliví rodiče"
            Timer2.Enabled = False
        End If

        If Label3.Text = "392" Then
            Label5.Text = "příčestí minulé"
            Timer2.Enabled = False
        End If

        If Label3.Text = "393" Then
            Label5.Text = "archaické výrazy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "394" Then
            Label5.Text = "mluvit staročeštinou"
            Timer2.Enabled = False
        End If

        If Label3.Text = "395" Then
            Label5.Text = "zašlá sláva"
            Timer2.Enabled = False
        End If

        If Label3.Text = "396" Then
            Label5.Text = "přeptej se na to"
            Timer2.Enabled = False
        End If

        If Label3.Text = "397" Then
            Label5.Text = "čirou náhodou"
            Timer2.Enabled = False
        End If

        If Label3.Text = "398" Then
            Label5.Text = "dobré úmysly"
            Timer2.Enabled = False
        End If

        If Label3.Text = "399" Then
            Label5.Text = "šel na hrozný film"
            Timer2.Enabled = False
        End If

        If Label3.Text = "400" Then
            Label5.Text = "to není pro tebe"
            Timer2.Enabled = False
        End If

        If Label3.Text = "401" Then
            Label5.Text = "už to bude hotovo"
            Timer2.Enabled = False
        End If

        If Label3.Text = "402" Then
            Label5.Text = "nudím se tady"
            Timer2.Enabled = False
        End If

        If Label3.Text = "403" Then
            Label5.Text = "je to moc dlouhé"
            Timer2.Enabled = False
        End If

        If Label3.Text = "404" Then
            Label5.Text = "Vyškov u Brna"
            Timer2.Enabled = False
        End If

        If Label3.Text = "405" Then
            Label5.Text = "Kralupy nad Vltavou"
            Timer2.Enabled = False
        End If

        If Label3.Text = "406" Then
            Label5.Text = "počítačový program"
            Timer2.Enabled = False
        End If

        If Label3.Text = "407" Then
            Label5.Text = "třídní nástěnka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "408" Then
            Label5.Text = "pesimismus nebo optimismus"
            Timer2.Enabled = False
        End If

        If Label3.Text = "409" Then
            Label5.Text = "test v autoškole"
            Timer2.Enabled = False
        End If

        If Label3.Text = "410" Then
            Label5.Text = "teorie a praxe"
            Timer2.Enabled = False
        End If

        If Label3.Text = "411" Then
            Label5.Text = "známá celebrita"
            Timer2.Enabled = False
        End If

        If Label3.Text = "412" Then
            Label5.Text = "bulvární časopis"
            Timer2.Enabled = False
        End If

        If Label3.Text = "413" Then
            Label5.Text = "bulvární plátek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "414" Then
            Label5.Text = "informační technologie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "415" Then
            Label5.Text = "každý o tom mluví"
            Timer2.Enabled = False
        End If

        If Label3.Text = "416" Then
            ' Same text as the phrase under "53", so it is chosen from two numbers and shown more
            ' often than a single-key phrase.
            Label5.Text = "státní zřízení"
            Timer2.Enabled = False
        End If

        If Label3.Text = "417" Then
            Label5.Text = "imperialistické zájmy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "418" Then
            Label5.Text = "uspořádání společnosti"
            Timer2.Enabled = False
        End If

        If Label3.Text = "419" Then
            Label5.Text = "občanská společnost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "420" Then
            Label5.Text = "otrokářská společnost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "421" Then
            Label5.Text = "absolutistický vládce"
            Timer2.Enabled = False
        End If

        If Label3.Text = "422" Then
            Label5.Text = "konstituční monarchie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "423" Then
            Label5.Text = "ústavní monarchie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "424" Then
            Label5.Text = "stavovský odpor"
            Timer2.Enabled = False
        End If

        If Label3.Text = "425" Then
            Label5.Text = "poddanství a nevolnictví"
            Timer2.Enabled = False
        End If

        If Label3.Text = "426" Then
            Label5.Text = "temný středověk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "427" Then
            Label5.Text = "přichází renesance"
            Timer2.Enabled = False
        End If

        If Label3.Text = "428" Then
            Label5.Text = "kmenový svaz"
            Timer2.Enabled = False
        End If

        If Label3.Text = "429" Then
            Label5.Text = "pravěk a starověk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "430" Then
            Label5.Text = "středověk a novověk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "431" Then
            Label5.Text = "efektivní učebnice"
            Timer2.Enabled = False
        End If

        If Label3.Text = "432" Then
            ' The phrase begins with digits followed by a full stop and a space. All three must be
            ' typed before the word.
            Label5.Text = "20. století"
            Timer2.Enabled = False
        End If

        If Label3.Text = "433" Then
            Label5.Text = "Adolf Hitler"
            Timer2.Enabled = False
        End If

        If Label3.Text = "434" Then
            Label5.Text = "Josif Stalin"
            Timer2.Enabled = False
        End If

        If Label3.Text = "435" Then
            Label5.Text = "nejznámější diktátoři"
            Timer2.Enabled = False
        End If

        If Label3.Text = "436" Then
            Label5.Text = "zajímavý dokument"
            Timer2.Enabled = False
        End If

        If Label3.Text = "437" Then
            Label5.Text = "opakující se slova"
            Timer2.Enabled = False
        End If

        If Label3.Text = "438" Then
            Label5.Text = "zemědělská zvířata"
            Timer2.Enabled = False
        End If

        If Label3.Text = "439" Then
            Label5.Text = "jednotná zemědělská družstva"
            Timer2.Enabled = False
        End If

        If Label3.Text = "440" Then
            Label5.Text = "námořní přístav"
            Timer2.Enabled = False
        End If

        If Label3.Text = "441" Then
            Label5.Text = "průměrný věk"
            Timer2.Enabled = False
        End If

        If Label3.Text = "442" Then
            Label5.Text = "taky budeš starý"
            Timer2.Enabled = False
        End If

        If Label3.Text = "443" Then
            Label5.Text = "zbytečná zátěž"
            Timer2.Enabled = False
        End If

        If Label3.Text = "444" Then
            Label5.Text = "terminál na letišti"
            Timer2.Enabled = False
        End If

        If Label3.Text = "445" Then
            ' Two words joined by a hyphen with no spaces around it.
            Label5.Text = "Praha-Ruzyně"
            Timer2.Enabled = False
        End If

        If Label3.Text = "446" Then
            Label5.Text = "letecké spojení"
            Timer2.Enabled = False
        End If

        If Label3.Text = "447" Then
            Label5.Text = "jendoduché i složité"
            Timer2.Enabled = False
        End If

        If Label3.Text = "448" Then
            Label5.Text = "nepovedená hra"
            Timer2.Enabled = False
        End If

        If Label3.Text = "449" Then
            Label5.Text = "chce se mi na záchod"
            Timer2.Enabled = False
        End If

        If Label3.Text = "450" Then
            Label5.Text = "těžba ropy a plynu"
            Timer2.Enabled = False
        End If

        If Label3.Text = "451" Then
            ' Two commas, each followed by a space, in a three-part list that must be typed
            ' exactly.
            Label5.Text = "průmysl, zemědělství, služby"
            Timer2.Enabled = False
        End If

        If Label3.Text = "452" Then
            Label5.Text = "Autoatlas Evropy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "453" Then
            Label5.Text = "dej mi něco na čtení"
            Timer2.Enabled = False
        End If

        If Label3.Text = "454" Then
            Label5.Text = "sedím tady"
            Timer2.Enabled = False
        End If

        If Label3.Text = "455" Then
            Label5.Text = "pastva pro oči"
            Timer2.Enabled = False
        End If

        If Label3.Text = "456" Then
            Label5.Text = "sedí tam žebrák"
            Timer2.Enabled = False
        End If

        If Label3.Text = "457" Then
            Label5.Text = "vlak se rozjíždí"
            Timer2.Enabled = False
        End If

        If Label3.Text = "458" Then
            Label5.Text = "dopravní prostředek"
            Timer2.Enabled = False
        End If

        If Label3.Text = "459" Then
            Label5.Text = "domovní prohlídka"
            Timer2.Enabled = False
        End If

        If Label3.Text = "460" Then
            Label5.Text = "nerealizovatelný nápad"
            Timer2.Enabled = False
        End If

        If Label3.Text = "461" Then
            Label5.Text = "utopický socialismus"
            Timer2.Enabled = False
        End If

        If Label3.Text = "462" Then
            Label5.Text = "národní socialismus"
            Timer2.Enabled = False
        End If

        If Label3.Text = "463" Then
            Label5.Text = "sociální demokracie"
            Timer2.Enabled = False
        End If

        If Label3.Text = "464" Then
            Label5.Text = "marxismus a leninismus"
            Timer2.Enabled = False
        End If

        If Label3.Text = "465" Then
            Label5.Text = "Karel Marx"
            Timer2.Enabled = False
        End If

        If Label3.Text = "466" Then
            Label5.Text = "Bedřich Engels"
            Timer2.Enabled = False
        End If

        If Label3.Text = "467" Then
            Label5.Text = "kapitalistické choutky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "468" Then
            Label5.Text = "konzumní společnost"
            Timer2.Enabled = False
        End If

        If Label3.Text = "469" Then
            Label5.Text = "nekvalitní výrobky"
            Timer2.Enabled = False
        End If

        If Label3.Text = "470" Then
            Label5.Text = "nelegálně přepálit"
            Timer2.Enabled = False
        End If

        If Label3.Text = "471" Then
            Label5.Text = "výměnné sítě"
            Timer2.Enabled = False
        End If

        If Label3.Text = "472" Then
            Label5.Text = "jména významných vědců"
            Timer2.Enabled = False
        End If

        If Label3.Text = "473" Then
            Label5.Text = "opsat text"
            Timer2.Enabled = False
        End If

        If Label3.Text = "474" Then
            Label5.Text = "saxofon"
            Timer2.Enabled = False
        End If

        If Label3.Text = "475" Then
            Label5.Text = "nový hudební styl"
            Timer2.Enabled = False
        End If

        If Label3.Text = "476" Then
            Label5.Text = "mladá generace"
            Timer2.Enabled = False
        End If

        If Label3.Text = "477" Then
            Label5.Text = "neodbytní teenageři"
            Timer2.Enabled = False
        End If

        If Label3.Text = "478" Then
            Label5.Text = "puberta a adolescence"
            Timer2.Enabled = False
        End If

        If Label3.Text = "479" Then
            Label5.Text = "velká námaha"
            Timer2.Enabled = False
        End If

        If Label3.Text = "480" Then
            Label5.Text = "už jich je jen dvacet"
            Timer2.Enabled = False
        End If

        If Label3.Text = "481" Then
            Label5.Text = "psát čísla slovy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "482" Then
            Label5.Text = "nepřehledný zdrojový kód"
            Timer2.Enabled = False
        End If

        If Label3.Text = "483" Then
            Label5.Text = "návody a tutoriály"
            Timer2.Enabled = False
        End If

        If Label3.Text = "484" Then
            ' The abbreviation is in capitals and must be typed so.
            Label5.Text = "DNS adresa"
            Timer2.Enabled = False
        End If

        If Label3.Text = "485" Then
            Label5.Text = "IP adresa"
            Timer2.Enabled = False
        End If

        If Label3.Text = "486" Then
            Label5.Text = "fašismus a nacismus"
            Timer2.Enabled = False
        End If

        If Label3.Text = "487" Then
            Label5.Text = "tvrdá diktatura"
            Timer2.Enabled = False
        End If

        If Label3.Text = "488" Then
            Label5.Text = "film oceněný Oscarem"
            Timer2.Enabled = False
        End If

        If Label3.Text = "489" Then
            Label5.Text = "udílení Českých lvů"
            Timer2.Enabled = False
        End If

        If Label3.Text = "490" Then
            Label5.Text = "Česká televize"
            Timer2.Enabled = False
        End If

        If Label3.Text = "491" Then
            Label5.Text = "ztráta sledovanosti"
            Timer2.Enabled = False
        End If

        If Label3.Text = "492" Then
            Label5.Text = "Český rozhlas"
            Timer2.Enabled = False
        End If

        If Label3.Text = "493" Then
            Label5.Text = "komentovaný weblog"
            Timer2.Enabled = False
        End If

        If Label3.Text = "494" Then
            Label5.Text = "čtenářské weblogy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "495" Then
            Label5.Text = "redakční weblogy"
            Timer2.Enabled = False
        End If

        If Label3.Text = "496" Then
            Label5.Text = "vzrůstající zájem"
            Timer2.Enabled = False
        End If

        If Label3.Text = "497" Then
            Label5.Text = "Čechy, Morava a Slezsko"
            Timer2.Enabled = False
        End If

        If Label3.Text = "498" Then
            Label5.Text = "ztratit území"
            Timer2.Enabled = False
        End If

        ' Highest key. Timer3_Tick_1 and Timer5_Tick both turn 500 into "1" before their handler
        ' ends, so every value they leave in Label3, from "1" to "499", has a branch here.
        If Label3.Text = "499" Then
            Label5.Text = "vyčerpávající válka"
            Timer2.Enabled = False
        End If

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    ''' <summary>
    ''' Starts the test. Timer5 is stopped so that Label3 keeps the value it last copied from
    ''' Label4. Timer2 turns that value into the first phrase, and Timer3 advances it from there.
    ''' Label9 keeps its designer value "0".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Starts the countdown. The first second is taken off Label1 one full interval after this
        ' click.
        Timer1.Enabled = True
        ' The first phrase is picked from the number Label3 holds right now, which Timer5_Tick
        ' left there as a copy of Label4.
        Timer2.Enabled = True
        ' Label3 moves on from the pre-start number at about ten steps a second. The phrase after
        ' the first therefore depends on how long the first answer takes.
        Timer3.Enabled = True
        ' Answer checking starts at once. Until Timer2 fills Label5, the empty-text guard in
        ' Timer4_Tick keeps an empty box from scoring.
        Timer4.Enabled = True
        ' Freezes Label4 and ends its copying into Label3. From here Timer3 is the only timer
        ' writing Label3.
        Timer5.Enabled = False
        ' A disabled Button1 is the "test started" flag read by Button2_Click and
        ' Form2_FormClosing. Nothing in this form enables it again, so one window runs at most one
        ' test.
        Button1.Enabled = False
        ' Button2 already works before the start, as a close button. Because Button2_Click tests
        ' Button1, from here on it opens Form23 instead.
        Button2.Enabled = True
        ' CheckBox1 is disabled in the designer, and enabling it here is what allows pausing from
        ' the box and through the Ctrl+P item.
        CheckBox1.Enabled = True
        ' The answer box accepts typing only from this point, and stays enabled until a pause or
        ' the end.
        TextBox1.Enabled = True
        ' Focus only takes effect on an enabled control, so TextBox1 is enabled first.
        TextBox1.Focus()
        ' The time bar is shown only once a test runs. Before that it stays hidden at its full
        ' height.
        Panel7.Visible = True
        ' The countdown appears with its full designer value, and Timer1 begins reducing it one
        ' second later.
        Label1.Visible = True

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' Checks the answer every 10 ms. There is no Enter key: a point is scored the moment the text
    ''' equals the phrase, and extra characters block the match until removed.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        ' The whole texts are compared on every tick. For the phrase "větrný mlýn", the box text
        ' "větrný mlý" does not match, and the point comes the moment the last letter is typed. In
        ' this form Label5 is written only by Timer2_Tick and Timer6_Tick.
        If TextBox1.Text = Label5.Text Then
            ' Label5 starts with no text and stays empty until Timer2 first assigns a phrase.
            ' Without this test an empty box would equal it and score.
            If TextBox1.Text = "" Then
            Else
                ' Default "ne", so the sound stays silent unless "ano" is stored. Form2_Load turns
                ' autoStart off, so the file plays only here.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "zvuk", "ne") = "ano" Then
                    ' Plays the file that Form2_Load loaded into this form's own player at volume
                    ' 100. Form1's player, whose volume this form may change, is not the one
                    ' played here.
                    WMP1.Ctlcontrols.play()
                End If

                ' Label9 is "0" until the first resume, and this form never sets it back. After
                ' any pause, every later point therefore goes through the Else branch.
                If Label9.Text = "0" Then
                    ' Label7.Text + 1 converts the text to a number and adds, so "4" becomes "5".
                    ' The result is stored back as text.
                    Label7.Text = Label7.Text + 1
                    ' The box is cleared before the new phrase arrives. While Label5 still holds
                    ' the old phrase, an empty box cannot match it, so one answer scores only
                    ' once.
                    TextBox1.Text = ""
                    ' Timer2's next tick picks the phrase for whatever number Label3 holds by
                    ' then. Timer3 kept running while the user typed, so the new phrase is not the
                    ' next key in order.
                    Timer2.Enabled = True
                Else
                    ' After a resume, Timer2, Timer3 and Timer5 are still off from the pause, so
                    ' Label3 is frozen and no new phrase would be picked. This branch turns Timer2
                    ' and Timer3 on again; Timer5 stays off, so Label3 keeps Timer3's increments.
                    Label7.Text = Label7.Text + 1
                    ' Cleared before Timer2 is switched on, for the same reason as in the branch
                    ' above: the old phrase cannot be matched by an empty box.
                    TextBox1.Text = ""
                    ' Timer2 was off since the pause. Its next tick picks a new phrase from the
                    ' current Label3, replacing the one kept through the resume.
                    Timer2.Enabled = True
                    ' Timer1 was already turned back on by the resume. This keeps the countdown
                    ' running.
                    Timer1.Enabled = True
                    ' Timer2 was already switched on just above, so this assignment makes no
                    ' further change.
                    Timer2.Enabled = True
                    ' Timer3 has been off since the pause. Turning it on here is what lets Label3
                    ' move again, so later phrases no longer all come from the number frozen at
                    ' the pause.
                    Timer3.Enabled = True
                    ' Timer4 is the timer running this handler, so it is already on.
                    Timer4.Enabled = True
                    ' Keeps the pre-start counter stopped, so Timer3 alone drives Label3 for the
                    ' rest of the test.
                    Timer5.Enabled = False
                End If
            End If
        End If

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    ''' <summary>
    ''' Before the start this just closes the window. During a test it opens Form23 and leaves every
    ''' timer running, so the countdown and answer checking continue while Form23 is open. Pausing
    ''' is switched off, for both the box and Ctrl+P, but not undone: a test already paused stays
    ''' paused.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' An enabled Button1 means no test has started: neither Button1_Click nor the "hned" start
        ' in Form2_Load has run. After the end, Button2 is disabled, so this handler only runs
        ' before or during a test.
        If Button1.Enabled = True Then
            ' Closing before the start runs Form2_FormClosing with Button1 enabled. No score is
            ' stored there, and only Form1's player volume is put back.
            Close()
        Else
            ' Show returns at once, so the two lines below run while Form23 is open, and the
            ' countdown and answer checking go on behind it.
            Form23.Show()
            ' With the box disabled, PauzaToolStripMenuItem_Click also returns at its first line,
            ' so neither the box nor the menu item can pause or resume from now on.
            CheckBox1.Enabled = False
            ' Clears Ctrl+P as well. The key then no longer reaches the menu item, which would
            ' have returned early anyway with the box disabled.
            PauzaToolStripMenuItem.ShortcutKeys = Windows.Forms.Keys.None
        End If
    End Sub

    ''' <summary>
    ''' Advances the phrase number while a test runs, at the default Timer interval of 100 ms since
    ''' the designer sets none. On reaching 500 it restarts at 1 within the same tick, so outside
    ''' this handler Label3 runs from "1" to "499". Example: "499" becomes 500, then "1".
    ''' </summary>
    Private Sub Timer3_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        ' CDbl turns the text into a number, and the Double sum is written back as text with no
        ' decimals, so "37" becomes "38". At 100 ms a pass over the 499 numbers takes about 50
        ' seconds, so roughly one full pass fits into the 60-second limit.
        Label3.Text = CDbl(Label3.Text) + 1
        ' Tested as text right after the write. Only the step from "499" gives "500", so that is
        ' the only value that triggers the wrap.
        If Label3.Text = "500" Then
            ' Restarts at "1". Timer2_Tick has no "0" key and no "500" key, so both are kept out
            ' of Label3.
            Label3.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Runs from form creation until the start. The designer enables it with a 1 ms interval,
    ''' though a Windows Forms timer fires far less often. Label4 cycles from 1 to 499 the same way,
    ''' and each tick copies it into Label3. The first phrase therefore depends on how long the user
    ''' waits before starting.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

        ' Same counting as Timer3_Tick_1: the text is read as a number and the sum is written back
        ' as text, so "41" becomes "42".
        Label4.Text = CDbl(Label4.Text) + 1
        ' Compared as text right after the write, so only the step from "499" reaches "500" and
        ' wraps.
        If Label4.Text = "500" Then
            ' Restarts at "1", the lowest key in Timer2_Tick.
            Label4.Text = "1"
        End If
        ' Label3 mirrors Label4 on every tick. When Button1_Click stops this timer, Label3 already
        ' holds the counter's last value, and Timer2 picks the first phrase from it.
        Label3.Text = Label4.Text


    End Sub

    ''' <summary>
    ''' Pause and resume. Pausing stops all five timers, so the remaining time, the bar and the
    ''' phrase all freeze. Resuming restarts only Timer1 and Timer4, and the phrase shown stays the
    ''' same. Timer2 and Timer3 stay off until Timer4_Tick's Else branch scores the next answer;
    ''' Timer5 stays off.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged


        ' Pause branch. The handler reads the box's new value, so it behaves the same whether the
        ' user clicked the box or PauzaToolStripMenuItem_Click set Checked.
        If CheckBox1.Checked = True Then
            ' Stops the countdown and the bar together. Label1 and Panel7 keep their values until
            ' the resume.
            Timer1.Enabled = False
            ' Cancels any phrase pick still pending, so the phrase on screen stays put through the
            ' pause.
            Timer2.Enabled = False
            ' Label3 stops here and, after the resume, stays stopped until Timer4_Tick scores the
            ' next point.
            Timer3.Enabled = False
            ' No answer can score while paused, even if the box already held the phrase.
            Timer4.Enabled = False
            ' Timer5 is already off once a test has started. This keeps it off.
            Timer5.Enabled = False
            ' Disabling the box does not clear it. A partly typed answer is still there after the
            ' resume and can be finished.
            TextBox1.Enabled = False
        End If

        ' A separate If rather than Else. Checked does not change between the two tests, so
        ' exactly one branch runs per event.
        If CheckBox1.Checked = False Then
            ' Answer checking restarts. Timer2 and Timer3 are not touched here, so the phrase
            ' stays the one shown at the pause.
            Timer4.Enabled = True
            ' The countdown resumes from the value Label1 showed at the pause, and the bar shrinks
            ' with it again.
            Timer1.Enabled = True
            ' Marks that a resume has happened, which routes every later point in Timer4_Tick
            ' through the branch that restarts the phrase timers.
            Label9.Text = "1"
            ' Keeps a copy of the current phrase. In this form only Timer6_Tick reads it.
            Label8.Text = Label5.Text
            ' Enabled before Focus, because a disabled box cannot take focus.
            TextBox1.Enabled = True
            ' Puts the cursor back in the box, so typing continues without a click.
            TextBox1.Focus()
        End If

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Copies Label8, the phrase saved at the last resume, into Label5.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick

        ' Whenever this timer ticks, a phrase that Timer2 picked since the last resume is replaced
        ' by the saved one. Timer4 then compares the box with that saved phrase.
        Label5.Text = Label8.Text

    End Sub

    ''' <summary>
    ''' Runs on every close, including the Close in Timer1_Tick. A score is stored here only for a
    ''' started test that was cut short. Button1 disabled means the test was started, Label2 "ano"
    ''' means time had not run out, and the "preruseni" setting (default "ne") must be "ano".
    ''' Time-outs are stored by Timer1_Tick instead, so one test is never written twice.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Button1 is disabled by Button1_Click and by the "hned" start in Form2_Load. Before
        ' either runs, closing stores no score.
        If Button1.Enabled = False Then
            ' Timer1_Tick sets "ne" before its Close, so a timed-out test fails this test and is
            ' not written a second time here.
            If Label2.Text = "ano" Then
                ' Default "ne". An interrupted test is recorded only when "ano" is stored under
                ' the section named by Form1.Label1's text.
                If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                    ' Same rule as in Timer1_Tick: only a strictly higher score replaces the
                    ' record, and the history is newest first.
                    If Val(Label7.Text) > Val(Form1.TextBox6.Text) Then
                        ' The score text is copied as it stands, just as on the time-out path.
                        Form1.TextBox6.Text = Label7.Text
                    End If
                    If Form1.TextBox5.Text <> "" Then
                        ' All operands are String, so + joins text: the interrupted score goes in
                        ' front of the earlier entries.
                        Form1.TextBox5.Text = Label7.Text + ", " + Form1.TextBox5.Text
                    Else
                        ' With an empty history the score is stored alone, with no separator
                        ' before it.
                        Form1.TextBox5.Text = Label7.Text
                    End If
                End If
            End If
        End If

        ' Puts back the volume of Form1's player saved in Form2_Load. This runs whether or not a
        ' test was started.
        Form1.WMP1.settings.volume = Label16.Text

    End Sub

    Private Sub Form2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
    End Sub

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Off so that assigning URL below loads the sound without playing it. Timer4_Tick plays it
        ' on each point.
        WMP1.settings.autoStart = False
        ' This is the volume of this form's own player, which plays the point sound. Form1's
        ' player is handled separately below.
        WMP1.settings.volume = 100
        ' Application.StartupPath has no trailing separator, so the backslash is added here. The
        ' sound file is looked for in the folder holding the executable.
        WMP1.URL = Application.StartupPath + "\Zvuk.mp3"

        ' Shows the record as it stood when the window opened. It is not updated when a new record
        ' is set during this test.
        Label14.Text = Form1.TextBox6.Text

        ' Default "ne". With "ano" the test starts as soon as the window loads, using the same
        ' steps as Button1_Click.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hned", "ne") = "ano" Then
            ' Same steps as Button1_Click, in the same order. A change to one of the two start
            ' paths belongs in the other as well.
            Timer1.Enabled = True
            Timer2.Enabled = True
            Timer3.Enabled = True
            Timer4.Enabled = True
            ' Stops the pre-start counter at once. Label3 then keeps whatever value it had at
            ' creation, since Timer5 has had little or no time to change it before Load.
            Timer5.Enabled = False
            ' Disabling Button1 here marks the test as started for Button2_Click and
            ' Form2_FormClosing, just as a click on it would.
            Button1.Enabled = False
            Button2.Enabled = True
            ' Pausing becomes possible from the first moment, exactly as after a click on Button1.
            CheckBox1.Enabled = True
            TextBox1.Enabled = True
            TextBox1.Focus()
            Panel7.Visible = True
            Label1.Visible = True
        End If

        ' Saved before the optional change below so that Form2_FormClosing can put Form1's volume
        ' back. Moving this after the change would restore the changed value instead.
        Label16.Text = Form1.WMP1.settings.volume

        ' Default "ne". Only with "ano" stored does this window change the volume of Form1's
        ' player. The value saved just above is put back on close.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zmenahlasitosti", "ne") = "ano" Then
            ' "hlasitost2" defaults to 50 when absent. The stored text is converted to the
            ' volume's number on assignment.
            Form1.WMP1.settings.volume = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)
        End If

        ' From here to the end of Load, any failing statement is skipped and the next one runs. A
        ' missing theme line, or a colour a control rejects, leaves that control with its designer
        ' colour while the rest are still applied.
        On Error Resume Next

        ' When both settings hold their defaults, the designer colours stay. Any other mode, or
        ' any other predefined theme name, applies the colour names held in Form1.RTF4's lines.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
        Else
            ' Lines is zero-based, so Lines(14) is the fifteenth line. The form, the phrase label
            ' and the answer box share that colour. Color.FromName expects a colour name such as
            ' "WhiteSmoke" on the line, not a number.
            Me.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(14))
            Label5.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(14))
            TextBox1.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(14))
            ' Lines(15) colours the panels behind the time bar and the score and record labels, so
            ' they form one band.
            Panel1.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(15))
            Panel5.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(15))
            Panel7.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(15))
            Label6.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(15))
            Label7.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(15))
            Label13.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(15))
            Label14.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(15))
            ' Panel2 alone takes Lines(16).
            Panel2.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(16))
            ' Lines(5) is the text colour shared by the captions, the score, the record, the
            ' countdown and the check box.
            Label11.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label12.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label15.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label6.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label7.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label13.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label14.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            CheckBox1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
            ' Lines(6) is used only for the text of the two buttons.
            Button1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
            Button2.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
        End If

        'Paint with white or gray
        If GetSetting(Application.ProductName, Form1.Label1.Text, "barvy", "ano") = "ne" Then
            ' Runs after the theme block, so "barvy" = "ne" overrides any theme with grey shades.
            ' Label5 keeps whatever background the theme gave it.
            Me.BackColor = System.Drawing.Color.WhiteSmoke
            ' The answer box gets the same shade as the form background, so it blends in as it
            ' does in the classic look.
            TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
            ' The panels and score labels all get Gainsboro, one step darker than the WhiteSmoke
            ' background.
            Panel1.BackColor = System.Drawing.Color.Gainsboro
            Panel2.BackColor = System.Drawing.Color.Gainsboro
            Panel5.BackColor = System.Drawing.Color.Gainsboro
            Panel7.BackColor = System.Drawing.Color.Gainsboro
            Label6.BackColor = System.Drawing.Color.Gainsboro
            Label7.BackColor = System.Drawing.Color.Gainsboro
            Label13.BackColor = System.Drawing.Color.Gainsboro
            Label14.BackColor = System.Drawing.Color.Gainsboro
            ' PictureBox1 and PictureBox4 share the same position and size, so hiding one and
            ' showing the other swaps the header picture.
            PictureBox4.Visible = False
            ' Shown in place of PictureBox4, which is hidden just above.
            PictureBox1.Visible = True
            ' Black text for Label10 on the light background. Other labels keep their designer
            ' colour or a theme colour set above.
            Label10.ForeColor = System.Drawing.Color.Black
        End If




    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The menu item carries the Ctrl+P shortcut. Setting CheckBox1.Checked at the end raises
    ''' CheckBox1_CheckedChanged at once. That handler's branch then decides the final state, not
    ''' the lines above it. When the test is paused, this ends as a resume, with Timer1, Timer4 and
    ''' the text box back on. When the test is running, it ends as a pause. While CheckBox1 is
    ''' disabled it does nothing.
    ''' </summary>
    Private Sub PauzaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauzaToolStripMenuItem.Click
        ' CheckBox1 is disabled before the start, after the end and while the stop dialog is open.
        If CheckBox1.Enabled = False Then Exit Sub

        ' Checked here means the test is currently paused, so the steps below end as a resume.
        If CheckBox1.Checked = True Then
            ' The timers are already off from the pause, so these assignments change nothing
            ' before the uncheck below takes effect.
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            TextBox1.Enabled = False
            ' Raises CheckedChanged, whose unchecked branch turns Timer1 and Timer4 back on and
            ' re-enables the box, undoing the lines above.
            CheckBox1.Checked = False

        Else
            ' Inside this Else, Checked is already False, so this test always passes and the empty
            ' Else below never runs.
            If CheckBox1.Checked = False Then
                ' Turned on here, then off again by the CheckedChanged handler raised below, so
                ' the net effect is a pause.
                Timer4.Enabled = True
                Timer1.Enabled = True
                ' Unlike the timer settings, this value survives the pause that follows. After one
                ' Ctrl+P from a running test, Label9 is "1", and every later point goes through
                ' Timer4_Tick's Else branch.
                Label9.Text = "1"
                ' Also survives the pause, so Label8 holds the phrase that was on screen when
                ' Ctrl+P was pressed.
                Label8.Text = Label5.Text
                TextBox1.Enabled = True
                ' Focus is set only for a moment: the CheckedChanged handler raised next disables
                ' the box again.
                TextBox1.Focus()
                ' Raises CheckedChanged, whose checked branch turns every timer and the box off
                ' again.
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

    Private Sub Panel7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel7.SelectedIndexChanged

    End Sub

    Private Sub Label1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
