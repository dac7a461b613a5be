' Drives a hover preview for three word-test difficulty settings. Moving the pointer over a
' control tied to a setting paints that setting's panel and two text boxes Bisque, and writes its
' Czech title into Label38 and its description into RichTextBox1. Each MouseMove handler rebuilds
' the whole color scheme instead of undoing the previous highlight, so it also repaints the other
' groups PeachPuff and a fixed second block (Panel8–Panel12, TextBox11–TextBox20) SkyBlue. The
' groups are Panel3 with TextBox1–TextBox2 (simple), Panel4 with TextBox3–TextBox4 (medium) and
' Panel5 with TextBox5–TextBox6 (hard). No state is kept between events, so the last handler to
' run decides what is shown, and Button1 and Button2 open Form2 and Form18.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the simple-group preview while the pointer moves over TextBox2. MouseMove fires again
    ''' for every small pointer movement, so this full repaint runs many times during one hover;
    ''' each line assigns a fixed value, so repeating it changes nothing. The body matches
    ''' Button1_MouseMove line for line, so a change to the scheme must be made in both, and in the
    ''' matching handlers of the other two groups.
    ''' </summary>
    Private Sub TextBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseMove
        ' The three Bisque lines mark the hovered group. They can come first because no later line
        ' in this handler touches Panel3, TextBox1 or TextBox2, so nothing overwrites the
        ' highlight.
        Panel3.BackColor = Color.Bisque
        TextBox1.BackColor = Color.Bisque
        TextBox2.BackColor = Color.Bisque
        ' The Czech title means "Words – simple configuration". Label38 and RichTextBox1 form one
        ' shared info area that every hover handler overwrites, so only the last hovered group's
        ' text remains.
        Label38.Text = "Slova - jednoduchá konfigurace"
        ' Describes the simple test: shorter words with no diacritics, not suited to users who are
        ' more practised at typing.
        RichTextBox1.Text = "Slova v databázi testu jsou kratší a neobsahují diakritiku. Nevhodné pro uživatele obeznámenější s psaním na klávesnici."
        ' Resets the two groups that are not hovered (Panel4, Panel5), plus Panel6 and Panel7, to
        ' PeachPuff. No handler here ever highlights Panel6 or Panel7; they are set anyway so the
        ' whole first block returns to one color.
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        ' Panel8 to Panel12 form a separate block that every handler here paints SkyBlue,
        ' whichever group is hovered.
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue
        ' TextBox7 to TextBox10 belong to the PeachPuff block in every handler. TextBox3 to
        ' TextBox6 follow them because they sit in the medium and hard groups, which are not
        ' hovered here.
        TextBox8.BackColor = Color.PeachPuff
        TextBox7.BackColor = Color.PeachPuff
        TextBox10.BackColor = Color.PeachPuff
        TextBox9.BackColor = Color.PeachPuff
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
        TextBox4.BackColor = Color.PeachPuff
        TextBox3.BackColor = Color.PeachPuff
        ' Ten text boxes, TextBox11 to TextBox20, get the same SkyBlue as Panel8–Panel12 above.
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

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Uses the Visual Basic default instance of Form2. Repeated clicks show that same instance
        ' while it is open. Show is modeless, so Form1 stays usable. After the instance is closed
        ' and disposed, the next access creates a fresh one.
        Form2.Show()

    End Sub

    ''' <summary>
    ''' Hovering Button1 gives exactly the simple-group preview, so the button shows that setting's
    ''' description before the user clicks it.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Panel3.BackColor = Color.Bisque
        TextBox1.BackColor = Color.Bisque
        TextBox2.BackColor = Color.Bisque
        Label38.Text = "Slova - jednoduchá konfigurace"
        RichTextBox1.Text = "Slova v databázi testu jsou kratší a neobsahují diakritiku. Nevhodné pro uživatele obeznámenější s psaním na klávesnici."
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
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click

    End Sub

    ''' <summary>
    ''' Shows the medium preview for Label13. Label11, Label12, TextBox3, TextBox4 and Button2 run
    ''' the same body. Here Panel4, TextBox3 and TextBox4 turn Bisque, while Panel3, TextBox1 and
    ''' TextBox2, which the simple handlers highlight, go back to PeachPuff.
    ''' </summary>
    Private Sub Label13_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label13.MouseMove
        Panel4.BackColor = Color.Bisque
        TextBox3.BackColor = Color.Bisque
        TextBox4.BackColor = Color.Bisque
        ' The Czech title means "Words – moderately hard configuration". The description says this
        ' test for intermediate users has diacritics but not yet longer words.
        Label38.Text = "Slova - středně těžká konfigurace"
        RichTextBox1.Text = "Tento test pro středně pokročilé uživatele již obsahuje diakritiku, ale nikoliv ještě delší slova."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        ' Panel3 must be reset here. Example: hover TextBox2 (Panel3 turns Bisque), then Label13.
        ' Without this line, Panel3 and Panel4 would both stay highlighted.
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
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
        ' TextBox1 and TextBox2 take the place that TextBox3 and TextBox4 hold in the simple
        ' handlers' reset list. Each handler resets every first-block control except the hovered
        ' group.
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

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub

    ''' <summary>
    ''' Gives the same medium preview as Label13, triggered from Label12.
    ''' </summary>
    Private Sub Label12_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label12.MouseMove
        Panel4.BackColor = Color.Bisque
        TextBox3.BackColor = Color.Bisque
        TextBox4.BackColor = Color.Bisque
        Label38.Text = "Slova - středně těžká konfigurace"
        RichTextBox1.Text = "Tento test pro středně pokročilé uživatele již obsahuje diakritiku, ale nikoliv ještě delší slova."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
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
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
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

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    ''' <summary>
    ''' Gives the same medium preview from Label11. Three labels, two text boxes and Button2 all
    ''' lead to this one setting's description.
    ''' </summary>
    Private Sub Label11_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label11.MouseMove
        Panel4.BackColor = Color.Bisque
        TextBox3.BackColor = Color.Bisque
        TextBox4.BackColor = Color.Bisque
        Label38.Text = "Slova - středně těžká konfigurace"
        RichTextBox1.Text = "Tento test pro středně pokročilé uživatele již obsahuje diakritiku, ale nikoliv ještě delší slova."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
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
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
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
    ''' Gives the same medium preview from TextBox4. Because TextBox4 recolors itself, it keeps its
    ''' Bisque highlight on every move inside it.
    ''' </summary>
    Private Sub TextBox4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseMove
        Panel4.BackColor = Color.Bisque
        TextBox3.BackColor = Color.Bisque
        TextBox4.BackColor = Color.Bisque
        Label38.Text = "Slova - středně těžká konfigurace"
        RichTextBox1.Text = "Tento test pro středně pokročilé uživatele již obsahuje diakritiku, ale nikoliv ještě delší slova."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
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
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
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

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    ''' <summary>
    ''' Gives the same medium preview from TextBox3, the other text box of the medium group.
    ''' </summary>
    Private Sub TextBox3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseMove
        Panel4.BackColor = Color.Bisque
        TextBox3.BackColor = Color.Bisque
        TextBox4.BackColor = Color.Bisque
        Label38.Text = "Slova - středně těžká konfigurace"
        RichTextBox1.Text = "Tento test pro středně pokročilé uživatele již obsahuje diakritiku, ale nikoliv ještě delší slova."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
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
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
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

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Opens Form18 through its default instance, as Button1 does with Form2. It is also
        ' modeless, so both forms can be open at once.
        Form18.Show()

    End Sub

    ''' <summary>
    ''' Hovering Button2 gives the medium preview, linking this button to the medium setting in the
    ''' same way Button1 is linked to the simple one.
    ''' </summary>
    Private Sub Button2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseMove
        Panel4.BackColor = Color.Bisque
        TextBox3.BackColor = Color.Bisque
        TextBox4.BackColor = Color.Bisque
        Label38.Text = "Slova - středně těžká konfigurace"
        RichTextBox1.Text = "Tento test pro středně pokročilé uživatele již obsahuje diakritiku, ale nikoliv ještě delší slova."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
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
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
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

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    ''' <summary>
    ''' Shows the hard-group preview for Label16. Label15, Label14 and TextBox6 run the same body.
    ''' Panel5, TextBox5 and TextBox6 turn Bisque, and both easier groups are reset.
    ''' </summary>
    Private Sub Label16_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label16.MouseMove
        Panel5.BackColor = Color.Bisque
        TextBox5.BackColor = Color.Bisque
        TextBox6.BackColor = Color.Bisque
        ' The Czech title means "Words – hard configuration". The description says the test
        ' includes long words with heavy diacritics and suits only advanced users.
        Label38.Text = "Slova - těžká konfigurace"
        RichTextBox1.Text = "Databáze testu podporuje i dlouhá slova s vysokou mírou diakritiky. Vhodné jen pro pokročilé uživatele."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        ' Panel4 and Panel3 are both reset, so moving here from either the simple or the medium
        ' preview leaves only Panel5 highlighted.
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
        ' Resets TextBox4 down to TextBox1, the text boxes of both easier groups. The hovered
        ' pair, TextBox5 and TextBox6, is left out so its Bisque survives.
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

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click

    End Sub

    ''' <summary>
    ''' Gives the same hard preview from Label15.
    ''' </summary>
    Private Sub Label15_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label15.MouseMove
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

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

    End Sub

    ''' <summary>
    ''' Gives the same hard preview from Label14.
    ''' </summary>
    Private Sub Label14_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label14.MouseMove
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

    ''' <summary>
    ''' Gives the same hard preview from TextBox6. It is the last copy of the hard-group body, and
    ''' any change to that scheme must be repeated in the three label handlers above.
    ''' </summary>
    Private Sub TextBox6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox6.MouseMove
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

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged

    End Sub
End Class
