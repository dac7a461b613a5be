' Hover handlers on a menu of word-test options recolor the form so that only the option under the
' mouse pointer stands out. They also show that option's title in Label38 and a Czech description
' in RichTextBox1. Each option is a panel with two text boxes: the hovered option turns Bisque,
' the other PeachPuff panels and boxes (Panel3 to Panel7, TextBox1 to TextBox10) are reset, and a
' second group (Panel8 to Panel12, TextBox11 to TextBox20) is forced to SkyBlue. Every hover
' handler writes the full color state rather than undoing a previous highlight, so the handlers
' share no variable and can fire in any order. Two buttons open further windows, and the Click and
' TextChanged handlers here have empty bodies.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Slova - těžká konfigurace---------------------------------------------------------------------------------------------"

    ''' <summary>
    ''' Hover handler for the hard-configuration option, described as supporting long words with
    ''' many diacritics and meant for advanced users. Button4_MouseMove has the same body, so
    ''' hovering either control leaves the form in the same state, and any change to colors or text
    ''' has to be made in both.
    ''' </summary>
    Private Sub TextBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox5.MouseMove

        ' Panel5 together with TextBox5 and TextBox6 makes up this option's highlight, and Bisque
        ' marks it as the current one.
        Panel5.BackColor = Color.Bisque
        TextBox5.BackColor = Color.Bisque
        TextBox6.BackColor = Color.Bisque
        ' Title and description are rewritten on every MouseMove event, which fires again and
        ' again while the pointer moves, so the text always matches the last option hovered.
        Label38.Text = "Slova - těžká konfigurace"
        RichTextBox1.Text = "Databáze testu podporuje i dlouhá slova s vysokou mírou diakritiky. Vhodné jen pro pokročilé uživatele."

        ' Panel5 is left out of this PeachPuff reset; adding it here would overwrite the Bisque
        ' set above, because these assignments run later.
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff

        ' The SkyBlue group is reset by every hover handler here even though none of them
        ' highlights it, so whatever colors Panel8 to Panel12 had before, they end up SkyBlue
        ' after this handler runs.
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue

        ' Only this option's two boxes, TextBox5 and TextBox6, are missing from the ten PeachPuff
        ' boxes. For example, after hovering TextBox5, TextBox7 and TextBox8 return to PeachPuff
        ' while TextBox5 stays Bisque.
        TextBox8.BackColor = Color.PeachPuff
        TextBox7.BackColor = Color.PeachPuff
        TextBox10.BackColor = Color.PeachPuff
        TextBox9.BackColor = Color.PeachPuff
        TextBox4.BackColor = Color.PeachPuff
        TextBox3.BackColor = Color.PeachPuff
        TextBox2.BackColor = Color.PeachPuff
        TextBox1.BackColor = Color.PeachPuff

        ' All ten boxes of the second group are set unconditionally, matching the panel reset
        ' above.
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
    ''' Empty body, so typing in TextBox5 does not affect the highlight or the description.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    ''' <summary>
    ''' Show opens the window modelessly and returns at once, so this form stays usable while that
    ''' window is open.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form21.Show()

    End Sub

    ''' <summary>
    ''' Same result as TextBox5_MouseMove, so pointing at the button highlights its option before it
    ''' is clicked.
    ''' </summary>
    Private Sub Button4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseMove

        Panel5.BackColor = Color.Bisque
        TextBox5.BackColor = Color.Bisque
        TextBox6.BackColor = Color.Bisque
        Label38.Text = "Slova - těžká konfigurace"
        RichTextBox1.Text = "Databáze testu podporuje i dlouhá slova s vysokou mírou diakritiky. Vhodné jen pro pokročilé uživatele."

        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff

        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue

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

    End Sub

#End Region

#Region "Slova - konfigurace původních Písmenek-----------------------------------------------------------------"

    ''' <summary>
    ''' Empty body, so clicking this label does nothing; only hovering over it has an effect.
    ''' </summary>
    Private Sub Label19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.Click

    End Sub

    ''' <summary>
    ''' Hover handler for the option described as identical to the word test of the original
    ''' program, with mostly shorter and simpler words. The Label18, Label17, TextBox8, TextBox7 and
    ''' Button5 hover handlers carry the same body, so all six controls highlight Panel6 in the same
    ''' way.
    ''' </summary>
    Private Sub Label19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label19.MouseMove
        ' Panel6 pairs with TextBox7 and TextBox8, in line with Panel5 pairing with
        ' TextBox5/TextBox6 and Panel7 with TextBox9/TextBox10.
        Panel6.BackColor = Color.Bisque
        TextBox7.BackColor = Color.Bisque
        TextBox8.BackColor = Color.Bisque
        ' Label38 holds the option title and RichTextBox1 the longer description; both are
        ' replaced as a whole rather than appended to.
        Label38.Text = "Slova - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."

        ' The order of color assignments does not matter here, because the reset lists leave out
        ' Panel6, TextBox7 and TextBox8. Only which controls are named decides the final look.
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff

        ' Forced to SkyBlue exactly as in the other hover handlers, so this option's highlight
        ' never touches the second group.
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue

        ' Example: if TextBox5 and TextBox6 were Bisque from the hard-configuration hover, these
        ' lines turn them back to PeachPuff. After this handler, the Panel6 option is the only
        ' Bisque one among Panel3 to Panel7 and TextBox1 to TextBox10.
        TextBox10.BackColor = Color.PeachPuff
        TextBox9.BackColor = Color.PeachPuff
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
        TextBox4.BackColor = Color.PeachPuff
        TextBox3.BackColor = Color.PeachPuff
        TextBox2.BackColor = Color.PeachPuff
        TextBox1.BackColor = Color.PeachPuff

        ' The ten SkyBlue assignments are the same in every hover handler, so editing this list in
        ' one handler alone would make the colors depend on which control was hovered last.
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
    ''' Empty body; this label reacts only to hover.
    ''' </summary>
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click

    End Sub

    ''' <summary>
    ''' Same body as Label19_MouseMove, so editing one without the other would make the same option
    ''' look different depending on which label is under the pointer.
    ''' </summary>
    Private Sub Label18_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label18.MouseMove

        Panel6.BackColor = Color.Bisque
        TextBox7.BackColor = Color.Bisque
        TextBox8.BackColor = Color.Bisque
        Label38.Text = "Slova - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."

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

    End Sub

    ''' <summary>
    ''' Empty body; clicking this label changes nothing.
    ''' </summary>
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click

    End Sub

    ''' <summary>
    ''' Same body as Label19_MouseMove and Label18_MouseMove, which keeps all the labels of this
    ''' option consistent.
    ''' </summary>
    Private Sub Label17_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label17.MouseMove

        Panel6.BackColor = Color.Bisque
        TextBox7.BackColor = Color.Bisque
        TextBox8.BackColor = Color.Bisque
        Label38.Text = "Slova - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."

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

    End Sub

    ''' <summary>
    ''' Hovering either text box of the option triggers the same repaint as its labels, so the
    ''' highlight does not depend on which part of the option is under the pointer.
    ''' </summary>
    Private Sub TextBox8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox8.MouseMove

        Panel6.BackColor = Color.Bisque
        TextBox7.BackColor = Color.Bisque
        TextBox8.BackColor = Color.Bisque
        Label38.Text = "Slova - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."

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

    End Sub

    ''' <summary>
    ''' Empty body, so editing TextBox8 has no other effect on the form.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub

    ''' <summary>
    ''' Same body as TextBox8_MouseMove; the two boxes of the option behave as one target.
    ''' </summary>
    Private Sub TextBox7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox7.MouseMove

        Panel6.BackColor = Color.Bisque
        TextBox7.BackColor = Color.Bisque
        TextBox8.BackColor = Color.Bisque
        Label38.Text = "Slova - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."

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

    End Sub

    ''' <summary>
    ''' Empty body, so editing TextBox7 has no other effect on the form.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    ''' <summary>
    ''' This button sits with the original-program configuration, and its hover handler below
    ''' highlights Panel6 before the click opens Form27.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Show is modeless, so control returns immediately and this form keeps handling hover
        ' events while the other window is open.
        Form27.Show()

    End Sub

    ''' <summary>
    ''' Same body as the other Panel6 hover handlers, so moving from the labels or text boxes onto
    ''' the button causes no visible change.
    ''' </summary>
    Private Sub Button5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseMove

        Panel6.BackColor = Color.Bisque
        TextBox7.BackColor = Color.Bisque
        TextBox8.BackColor = Color.Bisque
        Label38.Text = "Slova - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."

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

    End Sub

#End Region

#Region "Slova - uživatelsky definovaná konfigurace---------------------------------------------------------------------"

    ''' <summary>
    ''' Empty body; clicking this label does nothing.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click

    End Sub

    ''' <summary>
    ''' Hover handler for the user-defined option, described as a fully configurable test whose word
    ''' database and time limit can be changed. Label21_MouseMove has the same body.
    ''' </summary>
    Private Sub Label22_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label22.MouseMove

        ' Panel7 together with TextBox9 and TextBox10 is the highlight for this option.
        Panel7.BackColor = Color.Bisque
        TextBox9.BackColor = Color.Bisque
        TextBox10.BackColor = Color.Bisque
        ' Because Label38 is overwritten on every hover, it always shows the title of the option
        ' hovered last and is never cleared to an empty title.
        Label38.Text = "Slova - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi slov, stejně tak jako časový limit."

        ' Panel6 and Panel5 now join the reset, so moving from either of those options onto this
        ' one clears their Bisque.
        Panel6.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff

        ' Forced to SkyBlue as in every other hover handler, which keeps the second group's look
        ' independent of the hover order.
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue

        ' The eight PeachPuff boxes here are TextBox1 to TextBox8; TextBox9 and TextBox10 are left
        ' out so they keep their Bisque.
        TextBox8.BackColor = Color.PeachPuff
        TextBox7.BackColor = Color.PeachPuff
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
        TextBox4.BackColor = Color.PeachPuff
        TextBox3.BackColor = Color.PeachPuff
        TextBox2.BackColor = Color.PeachPuff
        TextBox1.BackColor = Color.PeachPuff

        ' Unconditional SkyBlue reset of the ten boxes in the second group, matching Panel8 to
        ' Panel12 above.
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
    ''' Empty body; clicking this label does nothing.
    ''' </summary>
    Private Sub Label21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.Click

    End Sub

    ''' <summary>
    ''' Same body as Label22_MouseMove, so both labels highlight Panel7 with the same title and
    ''' description.
    ''' </summary>
    Private Sub Label21_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label21.MouseMove

        Panel7.BackColor = Color.Bisque
        TextBox9.BackColor = Color.Bisque
        TextBox10.BackColor = Color.Bisque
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

    End Sub

    ''' <summary>
    ''' Empty body; clicking Label20 changes nothing on the form.
    ''' </summary>
    Private Sub Label20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.Click

    End Sub

#End Region

End Class
