Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the letter-test information while the pointer moves over TextBox11; MouseMove fires
    ''' repeatedly during movement, so the texts and colours are rewritten and both skin settings
    ''' are re-read on every move. The body is identical to the Button8 and Button9 hover handlers,
    ''' and the same colours are set without a skin check by the Label23 to Label25 and TextBox12
    ''' handlers, so a change to this highlight scheme has to be repeated in all of them to keep the
    ''' group consistent.
    ''' </summary>
    Private Sub TextBox11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox11.MouseMove
        ' The title and description are set before and outside the skin check, so they change
        ' under every skin, even when a custom skin leaves the colours untouched; the title reads
        ' roughly "Letters - user-defined configuration".
        Label38.Text = "Písmena - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi písmen, stejně tak jako časový limit."
        ' GetSetting reads from the current user's Visual Basic program settings in the registry,
        ' section Label1.Text. Both calls fall back to exactly the values they are compared with,
        ' so a profile with no stored skin values counts as the classic skin and gets the
        ' highlight. VB's And evaluates both operands, so both values are read on each move even
        ' when the first comparison already fails.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Highlight for the letter-test group: Panel8, TextBox12 and TextBox11 take LightBlue
            ' in place of their resting SkyBlue.
            Panel8.BackColor = Color.LightBlue
            TextBox12.BackColor = Color.LightBlue 'košíček
            TextBox11.BackColor = Color.LightBlue 'rozcestník
            ' Panel3 to Panel7 are written with their resting PeachPuff; Panel3 matters most,
            ' because the word-test handlers turn it Bisque, and without this reset both groups
            ' would remain highlighted after the pointer moves from a word control to a letter
            ' control.
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            ' Panel9 to Panel12 and TextBox13 to TextBox20 below are never highlighted by any
            ' handler here; they are rewritten on every hover only to hold their resting SkyBlue.
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
            TextBox10.BackColor = Color.PeachPuff
            TextBox9.BackColor = Color.PeachPuff
            TextBox6.BackColor = Color.PeachPuff
            TextBox5.BackColor = Color.PeachPuff
            TextBox4.BackColor = Color.PeachPuff
            TextBox3.BackColor = Color.PeachPuff
            ' TextBox2 and TextBox1 belong to the word group, so putting them back to PeachPuff
            ' clears the Bisque they receive from the word-test handlers.
            TextBox2.BackColor = Color.PeachPuff 'slova
            TextBox1.BackColor = Color.PeachPuff 'písmena

            TextBox20.BackColor = Color.SkyBlue
            TextBox19.BackColor = Color.SkyBlue
            TextBox18.BackColor = Color.SkyBlue
            TextBox17.BackColor = Color.SkyBlue
            TextBox16.BackColor = Color.SkyBlue
            TextBox15.BackColor = Color.SkyBlue
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue

        End If
    End Sub

    ''' <summary>
    ''' The handler has no body, so typing in TextBox11 changes nothing on this form; its only
    ''' behaviour here is the hover highlight.
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged

    End Sub


    ''' <summary>
    ''' Opens Form47 through the VB default instance with Show, which returns at once and leaves
    ''' this form usable; repeated clicks while it is open reuse that one window rather than
    ''' creating another.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Form47.Show()
    End Sub

    ''' <summary>
    ''' Hovering over Button8 gives the same letter-test texts and LightBlue highlight as TextBox11,
    ''' so the button reads as part of that group.
    ''' </summary>
    Private Sub Button8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseMove
        Label38.Text = "Písmena - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi písmen, stejně tak jako časový limit."
        ' Same classic-skin gate as in the TextBox11 handler, with the same defaults, so a profile
        ' without stored skin values is highlighted here too.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel8.BackColor = Color.LightBlue
            TextBox12.BackColor = Color.LightBlue 'košíček
            TextBox11.BackColor = Color.LightBlue 'rozcestník
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
            TextBox10.BackColor = Color.PeachPuff
            TextBox9.BackColor = Color.PeachPuff
            TextBox6.BackColor = Color.PeachPuff
            TextBox5.BackColor = Color.PeachPuff
            TextBox4.BackColor = Color.PeachPuff
            TextBox3.BackColor = Color.PeachPuff
            TextBox2.BackColor = Color.PeachPuff 'slova
            TextBox1.BackColor = Color.PeachPuff 'písmena

            TextBox20.BackColor = Color.SkyBlue
            TextBox19.BackColor = Color.SkyBlue
            TextBox18.BackColor = Color.SkyBlue
            TextBox17.BackColor = Color.SkyBlue
            TextBox16.BackColor = Color.SkyBlue
            TextBox15.BackColor = Color.SkyBlue
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue

        End If
    End Sub

    ''' <summary>
    ''' Starts the user-configured letter test chosen in ComboBox1. The four If blocks are
    ''' independent rather than ElseIf, but ComboBox1.Text can equal only one of the four strings,
    ''' so at most one branch runs; any other text, including an empty selection, makes the click do
    ''' nothing at all. Each branch reads its own flag, test-p1-Q to test-p4-Q, from the Label1.Text
    ''' section.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If ComboBox1.Text = "Test 1" Then 'test 1
            ' The flag defaults to ano when no value is stored, so a test that was never saved
            ' counts as unconfigured; only a stored value different from ano lets the test start.
            If GetSetting(Application.ProductName, Label1.Text, "test-p1-Q", "ano") = "ano" Then
                ' vbCr breaks the message into two lines; the box is modal and nothing is disabled
                ' in this branch, so the user can afterwards pick another test or configure this
                ' one with Button8.
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." + vbCr + "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical) 'test 1 neexistuje
            Else
                ' Form48 is shown with the same argument-free call for all four tests, so this
                ' call passes no test number; Show does not wait for the form to close, and the
                ' disabling lines below run immediately.
                Form48.Show() 'test 1 existuje
                ' Disabling Button9, Button8 and ComboBox1 keeps the selection fixed and prevents
                ' another start or configuration from this form; this handler never re-enables
                ' them, so they stay disabled after it returns.
                Button9.Enabled = False 'po spuštění zablokuj tlačítka, která nemají před sebou poraný dialog!!!
                Button8.Enabled = False 'po spuštění zablokuj ...........................................................
                ComboBox1.Enabled = False 'po spuštění zablokuj ...........................................................
            End If
        End If
        ' Same check and start sequence for the second test, keyed on test-p2-Q.
        If ComboBox1.Text = "Test 2" Then 'test 2
            If GetSetting(Application.ProductName, Label1.Text, "test-p2-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." + vbCr + "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical) 'test 2 neexistuje
            Else
                Form48.Show() 'test 2 existuje
                Button9.Enabled = False 'po spuštění zablokuj tlačítka, která nemají před sebou poraný dialog!!!
                Button8.Enabled = False 'po spuštění zablokuj ...........................................................
                ComboBox1.Enabled = False 'po spuštění zablokuj ...........................................................
            End If
        End If
        ' Worked case: with ComboBox1 at Test 3 and no stored test-p3-Q, GetSetting returns ano,
        ' the critical message appears and Form48 is not shown; once a value other than ano is
        ' stored, the same click opens Form48 and locks the three controls.
        If ComboBox1.Text = "Test 3" Then 'test 3
            If GetSetting(Application.ProductName, Label1.Text, "test-p3-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." + vbCr + "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical) 'test 3 neexistuje
            Else
                Form48.Show() 'test 3 existuje
                Button9.Enabled = False 'po spuštění zablokuj tlačítka, která nemají před sebou poraný dialog!!!
                Button8.Enabled = False 'po spuštění zablokuj ...........................................................
                ComboBox1.Enabled = False 'po spuštění zablokuj ...........................................................
            End If
        End If
        ' Same check and start sequence for the fourth test, keyed on test-p4-Q.
        If ComboBox1.Text = "Test 4" Then 'test 4
            If GetSetting(Application.ProductName, Label1.Text, "test-p4-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." + vbCr + "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical) 'test 4 neexistuje
            Else
                Form48.Show() 'test 4 existuje
                Button9.Enabled = False 'po spuštění zablokuj tlačítka, která nemají před sebou poraný dialog!!!
                Button8.Enabled = False 'po spuštění zablokuj ...........................................................
                ComboBox1.Enabled = False 'po spuštění zablokuj ...........................................................
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hovering over Button9 gives the letter-test texts and highlight, identical to the TextBox11
    ''' and Button8 handlers.
    ''' </summary>
    Private Sub Button9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button9.MouseMove
        Label38.Text = "Písmena - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi písmen, stejně tak jako časový limit."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel8.BackColor = Color.LightBlue
            TextBox12.BackColor = Color.LightBlue 'košíček
            TextBox11.BackColor = Color.LightBlue 'rozcestník
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
            TextBox10.BackColor = Color.PeachPuff
            TextBox9.BackColor = Color.PeachPuff
            TextBox6.BackColor = Color.PeachPuff
            TextBox5.BackColor = Color.PeachPuff
            TextBox4.BackColor = Color.PeachPuff
            TextBox3.BackColor = Color.PeachPuff
            TextBox2.BackColor = Color.PeachPuff 'slova
            TextBox1.BackColor = Color.PeachPuff 'písmena

            TextBox20.BackColor = Color.SkyBlue
            TextBox19.BackColor = Color.SkyBlue
            TextBox18.BackColor = Color.SkyBlue
            TextBox17.BackColor = Color.SkyBlue
            TextBox16.BackColor = Color.SkyBlue
            TextBox15.BackColor = Color.SkyBlue
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue

        End If
    End Sub


    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    ''' <summary>
    ''' Shows the word-test information while the pointer moves over Label8. The body matches the
    ''' Label9, Label10, TextBox1, TextBox2 and Button1 hover handlers, all of which recolour only
    ''' under the classic skin.
    ''' </summary>
    Private Sub Label8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label8.MouseMove
        ' The title reads roughly "Words - simple configuration", and the description says the
        ' database words are shorter and carry no diacritics; like the letter texts, they are set
        ' for every skin.
        Label38.Text = "Slova - jednoduchá konfigurace"
        RichTextBox1.Text = "Slova v databázi testu jsou kratší a neobsahují diakritiku. Nevhodné pro uživatele obeznámenější s psaním na klávesnici."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Highlight for the word-test group: Panel3, TextBox1 and TextBox2 take Bisque in
            ' place of their resting PeachPuff.
            Panel3.BackColor = Color.Bisque
            TextBox1.BackColor = Color.Bisque 'písmena
            TextBox2.BackColor = Color.Bisque 'slova

            ' Panel4 to Panel7 receive no other colour from any handler here; they are rewritten
            ' so each hover sets the full resting scheme regardless of which control was hovered
            ' before.
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff

            ' Panel8 drops back from the LightBlue letter highlight to SkyBlue. Worked trace under
            ' the classic skin: moving the pointer from Button8 to Button1 turns Panel8 from
            ' LightBlue to SkyBlue and Panel3 from PeachPuff to Bisque, leaving only the word
            ' group highlighted.
            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
            TextBox10.BackColor = Color.PeachPuff
            TextBox9.BackColor = Color.PeachPuff
            TextBox6.BackColor = Color.PeachPuff
            TextBox5.BackColor = Color.PeachPuff
            TextBox4.BackColor = Color.PeachPuff
            TextBox3.BackColor = Color.PeachPuff

            TextBox20.BackColor = Color.SkyBlue
            TextBox19.BackColor = Color.SkyBlue
            TextBox18.BackColor = Color.SkyBlue
            TextBox17.BackColor = Color.SkyBlue
            TextBox16.BackColor = Color.SkyBlue
            TextBox15.BackColor = Color.SkyBlue
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            ' TextBox12 and TextBox11 leave the LightBlue letter highlight and return to SkyBlue,
            ' completing the switch between the two groups.
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    ''' <summary>
    ''' Label9 hover: same word-test texts and Bisque highlight as Label8.
    ''' </summary>
    Private Sub Label9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label9.MouseMove
        Label38.Text = "Slova - jednoduchá konfigurace"
        RichTextBox1.Text = "Slova v databázi testu jsou kratší a neobsahují diakritiku. Nevhodné pro uživatele obeznámenější s psaním na klávesnici."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel3.BackColor = Color.Bisque
            TextBox1.BackColor = Color.Bisque 'písmena
            TextBox2.BackColor = Color.Bisque 'slova

            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
            TextBox10.BackColor = Color.PeachPuff
            TextBox9.BackColor = Color.PeachPuff
            TextBox6.BackColor = Color.PeachPuff
            TextBox5.BackColor = Color.PeachPuff
            TextBox4.BackColor = Color.PeachPuff
            TextBox3.BackColor = Color.PeachPuff

            TextBox20.BackColor = Color.SkyBlue
            TextBox19.BackColor = Color.SkyBlue
            TextBox18.BackColor = Color.SkyBlue
            TextBox17.BackColor = Color.SkyBlue
            TextBox16.BackColor = Color.SkyBlue
            TextBox15.BackColor = Color.SkyBlue
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub


    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    ''' <summary>
    ''' Label10 hover: same word-test texts and Bisque highlight as Label8 and Label9.
    ''' </summary>
    Private Sub Label10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label10.MouseMove
        Label38.Text = "Slova - jednoduchá konfigurace"
        RichTextBox1.Text = "Slova v databázi testu jsou kratší a neobsahují diakritiku. Nevhodné pro uživatele obeznámenější s psaním na klávesnici."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel3.BackColor = Color.Bisque
            TextBox1.BackColor = Color.Bisque 'písmena
            TextBox2.BackColor = Color.Bisque 'slova

            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
            TextBox10.BackColor = Color.PeachPuff
            TextBox9.BackColor = Color.PeachPuff
            TextBox6.BackColor = Color.PeachPuff
            TextBox5.BackColor = Color.PeachPuff
            TextBox4.BackColor = Color.PeachPuff
            TextBox3.BackColor = Color.PeachPuff

            TextBox20.BackColor = Color.SkyBlue
            TextBox19.BackColor = Color.SkyBlue
            TextBox18.BackColor = Color.SkyBlue
            TextBox17.BackColor = Color.SkyBlue
            TextBox16.BackColor = Color.SkyBlue
            TextBox15.BackColor = Color.SkyBlue
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    ''' <summary>
    ''' Hovering over TextBox1 applies its own group's highlight, so the box turns Bisque while
    ''' under the pointer, as long as the classic skin is active.
    ''' </summary>
    Private Sub TextBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseMove
        Label38.Text = "Slova - jednoduchá konfigurace"
        RichTextBox1.Text = "Slova v databázi testu jsou kratší a neobsahují diakritiku. Nevhodné pro uživatele obeznámenější s psaním na klávesnici."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel3.BackColor = Color.Bisque
            TextBox1.BackColor = Color.Bisque 'písmena
            TextBox2.BackColor = Color.Bisque 'slova

            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
            TextBox10.BackColor = Color.PeachPuff
            TextBox9.BackColor = Color.PeachPuff
            TextBox6.BackColor = Color.PeachPuff
            TextBox5.BackColor = Color.PeachPuff
            TextBox4.BackColor = Color.PeachPuff
            TextBox3.BackColor = Color.PeachPuff

            TextBox20.BackColor = Color.SkyBlue
            TextBox19.BackColor = Color.SkyBlue
            TextBox18.BackColor = Color.SkyBlue
            TextBox17.BackColor = Color.SkyBlue
            TextBox16.BackColor = Color.SkyBlue
            TextBox15.BackColor = Color.SkyBlue
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' TextBox2 belongs to the same word group and produces the same texts and colours as TextBox1.
    ''' </summary>
    Private Sub TextBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseMove
        Label38.Text = "Slova - jednoduchá konfigurace"
        RichTextBox1.Text = "Slova v databázi testu jsou kratší a neobsahují diakritiku. Nevhodné pro uživatele obeznámenější s psaním na klávesnici."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel3.BackColor = Color.Bisque
            TextBox1.BackColor = Color.Bisque 'písmena
            TextBox2.BackColor = Color.Bisque 'slova

            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
            TextBox10.BackColor = Color.PeachPuff
            TextBox9.BackColor = Color.PeachPuff
            TextBox6.BackColor = Color.PeachPuff
            TextBox5.BackColor = Color.PeachPuff
            TextBox4.BackColor = Color.PeachPuff
            TextBox3.BackColor = Color.PeachPuff

            TextBox20.BackColor = Color.SkyBlue
            TextBox19.BackColor = Color.SkyBlue
            TextBox18.BackColor = Color.SkyBlue
            TextBox17.BackColor = Color.SkyBlue
            TextBox16.BackColor = Color.SkyBlue
            TextBox15.BackColor = Color.SkyBlue
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Opens Form2 through its default instance without waiting; unlike Button9, nothing is
    ''' disabled here, so the button stays clickable while Form2 is open.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'nastaveni alpha konfigurace testu
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Button1's hover places it in the word group, with the same texts and classic-skin Bisque
    ''' highlight as Label8.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Label38.Text = "Slova - jednoduchá konfigurace"
        RichTextBox1.Text = "Slova v databázi testu jsou kratší a neobsahují diakritiku. Nevhodné pro uživatele obeznámenější s psaním na klávesnici."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel3.BackColor = Color.Bisque
            TextBox1.BackColor = Color.Bisque 'písmena
            TextBox2.BackColor = Color.Bisque 'slova

            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
            TextBox10.BackColor = Color.PeachPuff
            TextBox9.BackColor = Color.PeachPuff
            TextBox6.BackColor = Color.PeachPuff
            TextBox5.BackColor = Color.PeachPuff
            TextBox4.BackColor = Color.PeachPuff
            TextBox3.BackColor = Color.PeachPuff

            TextBox20.BackColor = Color.SkyBlue
            TextBox19.BackColor = Color.SkyBlue
            TextBox18.BackColor = Color.SkyBlue
            TextBox17.BackColor = Color.SkyBlue
            TextBox16.BackColor = Color.SkyBlue
            TextBox15.BackColor = Color.SkyBlue
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    ''' <summary>
    ''' Applies the letter-test highlight for Label25 without reading the skin settings, so the
    ''' colours change under every skin, including a custom one. The texts are set after the first
    ''' three colour lines rather than before them; since all assignments finish before the handler
    ''' returns, the final state matches the checked handlers under the classic skin.
    ''' </summary>
    Private Sub Label25_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label25.MouseMove
        Panel8.BackColor = Color.LightBlue
        TextBox12.BackColor = Color.LightBlue
        TextBox11.BackColor = Color.LightBlue
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi písmen, stejně tak jako časový limit."
        Label38.Text = "Písmena - uživatelsky definovaná konfigurace"

        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff

        ' Panel3 is set to PeachPuff so a Bisque word highlight left by an earlier hover
        ' disappears.
        Panel3.BackColor = Color.PeachPuff
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue

        TextBox8.BackColor = Color.PeachPuff
        TextBox7.BackColor = Color.PeachPuff
        TextBox10.BackColor = Color.PeachPuff
        TextBox9.BackColor = Color.PeachPuff
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
        TextBox4.BackColor = Color.PeachPuff
        TextBox3.BackColor = Color.PeachPuff
        TextBox2.BackColor = Color.PeachPuff
        TextBox1.BackColor = Color.PeachPuff

        TextBox20.BackColor = Color.SkyBlue
        TextBox19.BackColor = Color.SkyBlue
        TextBox18.BackColor = Color.SkyBlue
        TextBox17.BackColor = Color.SkyBlue
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue


    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click

    End Sub

    ''' <summary>
    ''' Label24 hover: same unconditional letter-test highlight and texts as Label25.
    ''' </summary>
    Private Sub Label24_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label24.MouseMove
        Panel8.BackColor = Color.LightBlue
        TextBox12.BackColor = Color.LightBlue
        TextBox11.BackColor = Color.LightBlue
        Label38.Text = "Písmena - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi písmen, stejně tak jako časový limit."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff

        Panel3.BackColor = Color.PeachPuff
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue

        TextBox8.BackColor = Color.PeachPuff
        TextBox7.BackColor = Color.PeachPuff
        TextBox10.BackColor = Color.PeachPuff
        TextBox9.BackColor = Color.PeachPuff
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
        TextBox4.BackColor = Color.PeachPuff
        TextBox3.BackColor = Color.PeachPuff
        TextBox2.BackColor = Color.PeachPuff
        TextBox1.BackColor = Color.PeachPuff

        TextBox20.BackColor = Color.SkyBlue
        TextBox19.BackColor = Color.SkyBlue
        TextBox18.BackColor = Color.SkyBlue
        TextBox17.BackColor = Color.SkyBlue
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue

    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click

    End Sub

    ''' <summary>
    ''' Label23 hover: same unconditional letter-test highlight and texts as Label25 and Label24.
    ''' </summary>
    Private Sub Label23_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label23.MouseMove
        Panel8.BackColor = Color.LightBlue
        TextBox12.BackColor = Color.LightBlue
        TextBox11.BackColor = Color.LightBlue
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi písmen, stejně tak jako časový limit."
        Label38.Text = "Písmena - uživatelsky definovaná konfigurace"

        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff

        Panel3.BackColor = Color.PeachPuff
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue

        TextBox8.BackColor = Color.PeachPuff
        TextBox7.BackColor = Color.PeachPuff
        TextBox10.BackColor = Color.PeachPuff
        TextBox9.BackColor = Color.PeachPuff
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
        TextBox4.BackColor = Color.PeachPuff
        TextBox3.BackColor = Color.PeachPuff
        TextBox2.BackColor = Color.PeachPuff
        TextBox1.BackColor = Color.PeachPuff

        TextBox20.BackColor = Color.SkyBlue
        TextBox19.BackColor = Color.SkyBlue
        TextBox18.BackColor = Color.SkyBlue
        TextBox17.BackColor = Color.SkyBlue
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue

    End Sub

    ''' <summary>
    ''' Hovering over TextBox12 applies the letter-test highlight without consulting the skin
    ''' settings, while hovering over TextBox11 in the same group does consult them; under any skin
    ''' other than the classic one, only TextBox12 and Label23 to Label25 change colours on hover.
    ''' </summary>
    Private Sub TextBox12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox12.MouseMove
        Panel8.BackColor = Color.LightBlue
        TextBox12.BackColor = Color.LightBlue
        TextBox11.BackColor = Color.LightBlue
        Label38.Text = "Písmena - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi písmen, stejně tak jako časový limit."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff

        ' Panel3 is reset to PeachPuff here as well, so leaving the word controls for TextBox12
        ' clears their Bisque.
        Panel3.BackColor = Color.PeachPuff
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue

        TextBox8.BackColor = Color.PeachPuff
        TextBox7.BackColor = Color.PeachPuff
        TextBox10.BackColor = Color.PeachPuff
        TextBox9.BackColor = Color.PeachPuff
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
        TextBox4.BackColor = Color.PeachPuff
        TextBox3.BackColor = Color.PeachPuff
        TextBox2.BackColor = Color.PeachPuff
        TextBox1.BackColor = Color.PeachPuff

        TextBox20.BackColor = Color.SkyBlue
        TextBox19.BackColor = Color.SkyBlue
        TextBox18.BackColor = Color.SkyBlue
        TextBox17.BackColor = Color.SkyBlue
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue

    End Sub

    ''' <summary>
    ''' The handler has no body, so text edits in TextBox12 have no effect on this form.
    ''' </summary>
    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged

    End Sub
End Class
