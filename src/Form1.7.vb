Imports Microsoft.Win32
Imports WMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the hard-words test. MouseMove fires again for each small pointer movement over the
    ''' control, so this whole body, both setting reads included, runs many times per hover.
    ''' </summary>
    Private Sub TextBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox5.MouseMove
        ' Label38 and RichTextBox1 make up the description area that every hover handler here
        ' writes to. Each handler overwrites both, so they show whichever option the pointer last
        ' moved over. Nothing in these handlers puts them back when the pointer leaves.
        Label38.Text = "Slova - těžká konfigurace"
        ' Assigning Text replaces the whole content of RichTextBox1, so any formatting it held is
        ' lost.
        RichTextBox1.Text = "Databáze testu podporuje i dlouhá slova s vysokou mírou diakritiky. Vhodné jen pro pokročilé uživatele."
        ' Both reads fall back to the built-in scheme when nothing is stored, so a profile that
        ' never chose a skin still gets these colours. The section is Label1.Text, so which stored
        ' choice applies follows whatever that label shows. And does not short-circuit, so both
        ' registry values are read on every call.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Bisque marks the hovered option (Panel5 with TextBox5 and TextBox6). Every other
            ' option control below is set back to its base colour, so only one option looks chosen
            ' at a time. A control added to the option list must be reset here and in every
            ' sibling handler, or its highlight stays after the pointer moves to another option.
            Panel5.BackColor = Color.Bisque
            ' Each textbox is recoloured on its own because a control whose BackColor has been set
            ' keeps that colour instead of following its parent panel. Painting Panel5 alone would
            ' leave TextBox5 and TextBox6 in their earlier colour.
            TextBox5.BackColor = Color.Bisque
            TextBox6.BackColor = Color.Bisque

            ' Panel5 is absent from this reset group. The highlight list and the reset lists never
            ' name the same control, so the order of the groups does not matter. If a control were
            ' placed in both, the later assignment would win and its highlight would be lost.
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            ' Panels 8 to 12 and TextBoxes 11 to 20 get SkyBlue, not PeachPuff. No handler here
            ' highlights them, but each one still recolours them under the default scheme.
            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            ' TextBox5 and TextBox6 are the only ones of TextBox1 to TextBox10 missing here. After
            ' this handler runs, TextBox1 to 4 and 7 to 10 are PeachPuff, 5 and 6 are Bisque, and
            ' 11 to 20 are SkyBlue.
            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
            TextBox10.BackColor = Color.PeachPuff
            TextBox9.BackColor = Color.PeachPuff
            TextBox4.BackColor = Color.PeachPuff
            TextBox3.BackColor = Color.PeachPuff
            TextBox2.BackColor = Color.PeachPuff
            TextBox1.BackColor = Color.PeachPuff

            ' The SkyBlue group is written in full on every call, although no handler here gives
            ' these controls any other colour. So under the default scheme their colours are put
            ' back on each pointer movement over any option.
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

    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    ''' <summary>
    ''' Opening the window does not depend on the hover state. Label38 and the highlight are set
    ''' only by the MouseMove handlers, so this click neither reads nor changes them.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Show is modeless, so the main window stays usable while Form21 is open.
        Form21.Show()
    End Sub

    ''' <summary>
    ''' Same title, description and colours as TextBox5_MouseMove. The two describe one test and
    ''' must change together.
    ''' </summary>
    Private Sub Button4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseMove
        ' The title and description literals are repeated rather than shared. A wording change
        ' must be made in every handler of this option, character for character, diacritics
        ' included.
        Label38.Text = "Slova - těžká konfigurace"
        RichTextBox1.Text = "Databáze testu podporuje i dlouhá slova s vysokou mírou diakritiky. Vhodné jen pro pokročilé uživatele."
        ' Worked case: if skin_zpusob is stored as anything other than preddef, the first
        ' comparison is False and nothing is recoloured, even when skin_preddef still holds the
        ' default name. Both values must equal their defaults for the colours to be applied.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Bisque is the highlight colour and PeachPuff the idle colour for this row of
            ' options. Changing either means editing every hover handler here, since each one
            ' writes the colours as literals.
            Panel5.BackColor = Color.Bisque
            TextBox5.BackColor = Color.Bisque
            TextBox6.BackColor = Color.Bisque

            ' Panel6 and Panel7 are reset because the original-set and user-defined handlers
            ' highlight them. Panel3 and Panel4 are reset too, although no handler here highlights
            ' them.
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            ' TextBox7 to TextBox10 are the textboxes the other two options highlight. Resetting
            ' them here clears a highlight those handlers left when the pointer comes back to
            ' Button4.
            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
            TextBox10.BackColor = Color.PeachPuff
            TextBox9.BackColor = Color.PeachPuff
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
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub Label19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.Click

    End Sub

    ''' <summary>
    ''' Shows the original simple-set test. Label17, Label18, TextBox7, TextBox8 and Button5 run
    ''' this same body, so keep their texts and colour lists in step with this one.
    ''' </summary>
    Private Sub Label19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label19.MouseMove
        ' This exact title is used by six handlers: Label17, Label18, Label19, TextBox7, TextBox8
        ' and Button5. Searching for the literal finds every place to edit.
        Label38.Text = "Slova - konfigurace původních Písmenek"
        ' The text is written on each movement event without checking whether RichTextBox1 already
        ' holds it, so it is replaced again and again while the pointer moves over this label.
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."
        ' Under any other scheme the title and description above still change, but no colour is
        ' touched.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Highlights Panel6 with TextBox7 and TextBox8. Panel5 and TextBoxes 5 and 6, which
            ' the hard-words handlers highlight, go back to PeachPuff below.
            Panel6.BackColor = Color.Bisque
            ' TextBox7 and TextBox8 take Bisque together with Panel6, so the three are coloured as
            ' one option.
            TextBox7.BackColor = Color.Bisque
            TextBox8.BackColor = Color.Bisque

            Panel7.BackColor = Color.PeachPuff
            ' Resetting Panel5 here is how moving from the hard-words option onto this one clears
            ' its highlight.
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            ' Worked case: the pointer moves from TextBox5 onto Label19. TextBox5_MouseMove had
            ' left Panel5, TextBox5 and TextBox6 in Bisque. This handler turns those three
            ' PeachPuff and turns Panel6, TextBox7 and TextBox8 Bisque, so exactly one option
            ' stays highlighted.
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
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub Label18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.Click

    End Sub

    ''' <summary>
    ''' Same as Label19_MouseMove. Any change there must be repeated here.
    ''' </summary>
    Private Sub Label18_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label18.MouseMove
        ' The labels need their own handlers because MouseMove is raised only for the control
        ' under the pointer, not for its parent panel or the textboxes beside it.
        Label38.Text = "Slova - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."
        ' The two settings are read on every movement event, so a skin saved with SaveSetting
        ' takes effect on the next pointer move without reopening the form.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel6.BackColor = Color.Bisque
            TextBox7.BackColor = Color.Bisque
            TextBox8.BackColor = Color.Bisque

            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            ' This reset list differs from the hard-words one only in swapping TextBox5 and 6 for
            ' TextBox7 and 8. Comparing lists side by side is the quickest way to check that a
            ' handler is in step.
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
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub Label17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.Click

    End Sub

    ''' <summary>
    ''' Same as Label19_MouseMove. Any change there must be repeated here.
    ''' </summary>
    Private Sub Label17_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label17.MouseMove
        ' Label17 carries the same text and body as Label18 and Label19, so the option responds
        ' the same over any of its labels.
        Label38.Text = "Slova - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."
        ' If Label1.Text names a section that was never written, both reads return their defaults,
        ' and the default-scheme colours below are applied.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel6.BackColor = Color.Bisque
            TextBox7.BackColor = Color.Bisque
            TextBox8.BackColor = Color.Bisque

            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            ' Resetting TextBox9 and TextBox10 here clears the user-defined option's highlight
            ' when the pointer returns to this option.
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
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    ''' <summary>
    ''' Same as Label19_MouseMove. Any change there must be repeated here.
    ''' </summary>
    Private Sub TextBox8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox8.MouseMove
        ' Pointing at the textbox gives the same result as pointing at the labels. Because
        ' TextBox8 is itself part of the highlight, it turns Bisque while under the pointer.
        Label38.Text = "Slova - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."
        ' GetSetting looks up values under Application.ProductName and the Label1.Text section. A
        ' profile that stored a different skin leaves the colours below untouched while the texts
        ' above still change.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel6.BackColor = Color.Bisque
            TextBox7.BackColor = Color.Bisque
            TextBox8.BackColor = Color.Bisque

            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            ' TextBox9 and TextBox10 go back to PeachPuff here, undoing the highlight from
            ' Label20, Label21, Label22 or TextBox10.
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
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub

    ''' <summary>
    ''' Same as Label19_MouseMove. Any change there must be repeated here.
    ''' </summary>
    Private Sub TextBox7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox7.MouseMove
        ' TextBox7 is the second textbox of this option, so hovering it repeats TextBox8's handler
        ' exactly.
        Label38.Text = "Slova - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."
        ' Under a non-default scheme this handler only rewrites the description area, so a skin's
        ' own colours are never overwritten by hovering here.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel6.BackColor = Color.Bisque
            TextBox7.BackColor = Color.Bisque
            TextBox8.BackColor = Color.Bisque

            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            ' The reset order inside a group has no effect, because every control in it gets the
            ' same colour.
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
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    ''' <summary>
    ''' The click only opens Form27. It reads no setting and changes no colour, so the highlight
    ''' from the last hover stays as it was.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Show is modeless, so the main window stays usable while Form27 is open.
        Form27.Show()
    End Sub

    ''' <summary>
    ''' Same as Label19_MouseMove, for the button that opens this test's window.
    ''' </summary>
    Private Sub Button5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseMove
        ' Hovering the button that opens the test gives the same title as hovering its labels, so
        ' the description matches the window about to open.
        Label38.Text = "Slova - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Button5's own colour is not in any list here, so hovering it highlights Panel6 and
            ' its textboxes while the button keeps its colour.
            Panel6.BackColor = Color.Bisque
            TextBox7.BackColor = Color.Bisque
            TextBox8.BackColor = Color.Bisque

            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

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
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub Label22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.Click

    End Sub

    ''' <summary>
    ''' Shows the user-defined test. Label21_MouseMove runs the same body and must stay identical to
    ''' it.
    ''' </summary>
    Private Sub Label22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label22.MouseMove
        ' This title is used by four handlers: Label20, Label21, Label22 and TextBox10. A wording
        ' change must reach each of them.
        Label38.Text = "Slova - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi slov, stejně tak jako časový limit."
        ' Under the default scheme the colour blocks below run. Under any other scheme only
        ' Label38 and RichTextBox1 change.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Highlights Panel7 with TextBox9 and TextBox10. The option pairs 5/6 and 7/8 and
            ' their panels go back to PeachPuff below.
            Panel7.BackColor = Color.Bisque
            ' TextBox9 and TextBox10 take Bisque with Panel7, so the user-defined option is
            ' highlighted as one block.
            TextBox9.BackColor = Color.Bisque
            TextBox10.BackColor = Color.Bisque

            Panel6.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            ' Worked case: the pointer moves from TextBox7 onto Label22. The original-set
            ' highlight on Panel6, TextBox7 and TextBox8 is replaced by PeachPuff, and Panel7,
            ' TextBox9 and TextBox10 become Bisque.
            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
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
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub Label21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.Click

    End Sub

    ''' <summary>
    ''' Same as Label22_MouseMove. Any change there must be repeated here.
    ''' </summary>
    Private Sub Label21_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label21.MouseMove
        ' Label21 shares Label22's literals. Keeping them identical makes the description the same
        ' over either label.
        Label38.Text = "Slova - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi slov, stejně tak jako časový limit."
        ' With both defaults matching, the block recolours the same controls as Label22_MouseMove,
        ' in the same colours.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel7.BackColor = Color.Bisque
            TextBox9.BackColor = Color.Bisque
            TextBox10.BackColor = Color.Bisque

            Panel6.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            ' TextBox7 and TextBox8 are reset here, clearing the original-set highlight when the
            ' pointer comes from that option.
            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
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
            TextBox12.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub Label20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.Click

    End Sub

    ''' <summary>
    ''' Duplicate of Label22_MouseMove. Keep the colour lists and strings in step with it.
    ''' </summary>
    Private Sub Label20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label20.MouseMove

        ' Unlike Label22_MouseMove, this body has no scheme check. Bisque, PeachPuff and SkyBlue
        ' are written under every skin, replacing whatever colours another scheme gave these
        ' controls whenever the pointer moves over Label20.
        Panel7.BackColor = Color.Bisque
        TextBox9.BackColor = Color.Bisque
        TextBox10.BackColor = Color.Bisque
        ' Here the highlight is set before the title and description. The order has no visible
        ' effect, because all of it runs in one event before the form repaints.
        Label38.Text = "Slova - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi slov, stejně tak jako časový limit."

        Panel6.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff

        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue

        ' The PeachPuff list matches Label22's list, so the same controls end up idle after either
        ' handler.
        TextBox8.BackColor = Color.PeachPuff
        TextBox7.BackColor = Color.PeachPuff
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
        TextBox4.BackColor = Color.PeachPuff
        TextBox3.BackColor = Color.PeachPuff
        TextBox2.BackColor = Color.PeachPuff
        TextBox1.BackColor = Color.PeachPuff

        ' The SkyBlue group is rewritten here on every skin, not only the default one, because
        ' this body has no condition around it.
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

    End Sub

    ''' <summary>
    ''' Pointing at TextBox10 gives the same highlight and description as pointing at the option's
    ''' labels.
    ''' </summary>
    Private Sub TextBox10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox10.MouseMove

        ' Like Label20_MouseMove, this body has no scheme check. Pointing at TextBox10 applies the
        ' default colours under any skin.
        Panel7.BackColor = Color.Bisque
        TextBox9.BackColor = Color.Bisque
        TextBox10.BackColor = Color.Bisque
        ' The title and description match the user-defined option's labels, so hovering TextBox10
        ' describes the same test.
        Label38.Text = "Slova - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi slov, stejně tak jako časový limit."

        Panel6.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff

        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue

        ' Resetting TextBox5 to TextBox8 here clears whichever of the other two options was
        ' highlighted before the pointer reached TextBox10.
        TextBox8.BackColor = Color.PeachPuff
        TextBox7.BackColor = Color.PeachPuff
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
        TextBox4.BackColor = Color.PeachPuff
        TextBox3.BackColor = Color.PeachPuff
        TextBox2.BackColor = Color.PeachPuff
        TextBox1.BackColor = Color.PeachPuff

        ' After this runs, TextBox11 to TextBox20 are SkyBlue regardless of the stored skin, the
        ' same as after Label20_MouseMove.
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

    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged

    End Sub

    Private Sub TextBox9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.MouseLeave

    End Sub
End Class
