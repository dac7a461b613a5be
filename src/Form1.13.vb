' Shows a hover preview for a menu of typing-test options. Each MouseMove handler highlights one
' option group, writes that option's title into Label38 and its description into RichTextBox1, and
' repaints every other group in its resting color. The controls fall into two color families.
' Panel3–Panel7 and TextBox1–TextBox10 rest in PeachPuff and highlight in Bisque. Panel8–Panel12
' and TextBox11–TextBox20 rest in SkyBlue and highlight in LightBlue. Several controls of one
' group share an identical handler body, so the group reacts the same wherever the pointer enters
' it, and the Button12 and Button13 clicks show Form33 and Form30 through their default instances.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Preview for the user-defined words test. Panel7, TextBox9 and TextBox10 turn Bisque, the
    ''' highlight shade of the PeachPuff family. The description says the test's word database and
    ''' time limit can both be changed. Every other panel and text box in both families is then put
    ''' back to its resting color.
    ''' </summary>
    Private Sub Panel7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The three group members are set first, and the reset block below leaves them out, so the
        ' highlight survives. If one of them were added to the reset lines, the later assignment
        ' would win and the highlight would vanish at once.
        Panel7.BackColor = Color.Bisque
        TextBox9.BackColor = Color.Bisque
        TextBox10.BackColor = Color.Bisque
        ' Label38 is the shared title line and RichTextBox1 the shared description. Every hover
        ' handler in this file overwrites both, so after any of them runs, the two texts describe
        ' that handler's group.
        Label38.Text = "Slova - uživatelsky definovaná konfigurace"
        ' The text is replaced rather than appended, so moving from group to group never piles up
        ' descriptions.
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi slov, stejně tak jako časový limit."
        ' Start of the reset block. Panel3–Panel6 go back to PeachPuff, which clears a Bisque
        ' highlight left on any of them.
        Panel6.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        ' Repainting all five SkyBlue-family panels clears whichever of Panel11 or Panel12 a
        ' letters handler turned LightBlue.
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue
        ' TextBox1–TextBox8 return to PeachPuff. TextBox9 and TextBox10 are skipped because they
        ' belong to the group just highlighted.
        TextBox8.BackColor = Color.PeachPuff
        TextBox7.BackColor = Color.PeachPuff
        TextBox6.BackColor = Color.PeachPuff
        TextBox5.BackColor = Color.PeachPuff
        TextBox4.BackColor = Color.PeachPuff
        TextBox3.BackColor = Color.PeachPuff
        TextBox2.BackColor = Color.PeachPuff
        TextBox1.BackColor = Color.PeachPuff
        ' All ten SkyBlue-family text boxes reset here, including TextBox17–TextBox20, which the
        ' two letters groups turn LightBlue.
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
    ''' Paint handler with an empty body; it draws nothing, so Panel7's appearance comes only from
    ''' its BackColor.
    ''' </summary>
    Private Sub Panel7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Empty Click handler. Label33 takes part in the menu only through its MouseMove preview
    ''' below.
    ''' </summary>
    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click

    End Sub

    ''' <summary>
    ''' Preview for the medium letters group, made up of Panel11, TextBox17 and TextBox18. The
    ''' Label32, Label34, TextBox17, TextBox18 and Button12 handlers repeat this body exactly. A
    ''' change to the group's look or text must be copied into all six handlers, or the preview will
    ''' differ depending on which control the pointer touches.
    ''' </summary>
    Private Sub Label33_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label33.MouseMove
        ' LightBlue marks the active member of the SkyBlue family. The reset lines below put the
        ' other SkyBlue controls back but skip these three.
        Panel11.BackColor = Color.LightBlue
        TextBox18.BackColor = Color.LightBlue
        TextBox17.BackColor = Color.LightBlue
        ' Title and description for the medium letters test: lowercase letters only, with acute
        ' accents and carons, described as everyday practice for an intermediate user.
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."
        ' Panel7 is reset here, and TextBox9 and TextBox10 further down. Moving straight from the
        ' user-defined words group onto this one therefore removes its Bisque highlight.
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        ' Panel11 is not listed, which keeps the highlight set above. Panel12 is listed, so the
        ' easy letters group loses any LightBlue it had.
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue
        ' TextBox10 and TextBox9 reset along with TextBox1–TextBox8, returning all ten
        ' PeachPuff-family boxes to rest.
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
        ' TextBox17 and TextBox18 are left out of this SkyBlue run, while TextBox19 and TextBox20
        ' are included. For example, hovering Label36 turns the easy group LightBlue. Moving on to
        ' Label33 then turns TextBox19 and TextBox20 back to SkyBlue here, while the lines above
        ' make TextBox17 and TextBox18 LightBlue.
        TextBox20.BackColor = Color.SkyBlue
        TextBox19.BackColor = Color.SkyBlue
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue
        TextBox12.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' Empty Click handler; Label32 acts only through its MouseMove preview.
    ''' </summary>
    Private Sub Label32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label32.Click

    End Sub

    ''' <summary>
    ''' Same body as the Label33 handler, so either label gives the same medium letters preview and
    ''' final color state.
    ''' </summary>
    Private Sub Label32_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label32.MouseMove
        Panel11.BackColor = Color.LightBlue
        TextBox18.BackColor = Color.LightBlue
        TextBox17.BackColor = Color.LightBlue
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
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
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue
        TextBox12.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' Gives the full group preview when the pointer lands directly on TextBox18 without crossing a
    ''' label first.
    ''' </summary>
    Private Sub TextBox18_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox18.MouseMove
        Panel11.BackColor = Color.LightBlue
        TextBox18.BackColor = Color.LightBlue
        TextBox17.BackColor = Color.LightBlue
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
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
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue
        TextBox12.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' Empty TextChanged handler. Editing TextBox18 runs no logic here and has no effect on the
    ''' preview.
    ''' </summary>
    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged

    End Sub

    ''' <summary>
    ''' Same body as TextBox18's handler. None of these handlers reads the sender or event
    ''' arguments, which is why one body can serve every control in the group.
    ''' </summary>
    Private Sub TextBox17_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox17.MouseMove
        Panel11.BackColor = Color.LightBlue
        TextBox18.BackColor = Color.LightBlue
        TextBox17.BackColor = Color.LightBlue
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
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
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue
        TextBox12.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' Empty TextChanged handler; text typed into TextBox17 changes nothing here.
    ''' </summary>
    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged

    End Sub

    ''' <summary>
    ''' Empty Click handler; Label34 contributes only its hover preview.
    ''' </summary>
    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click

    End Sub

    ''' <summary>
    ''' Third label of the medium letters group. Its repaint list matches the other five handlers of
    ''' the group, so the colors end up the same whichever of them fired last.
    ''' </summary>
    Private Sub Label34_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label34.MouseMove
        Panel11.BackColor = Color.LightBlue
        TextBox18.BackColor = Color.LightBlue
        TextBox17.BackColor = Color.LightBlue
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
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
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue
        TextBox12.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' Shows Form33 through the Visual Basic default form instance. Show is modeless, so Form1
    ''' stays usable and its hover previews keep working while Form33 is open.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Form33.Show()
    End Sub

    ''' <summary>
    ''' MouseLeave has an empty body. Leaving Button12 keeps the medium letters highlight and texts
    ''' until another hover handler in this file repaints.
    ''' </summary>
    Private Sub Button12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.MouseLeave

    End Sub

    ''' <summary>
    ''' Hovering the button shows the same preview as Label33, line for line.
    ''' </summary>
    Private Sub Button12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseMove
        Panel11.BackColor = Color.LightBlue
        TextBox18.BackColor = Color.LightBlue
        TextBox17.BackColor = Color.LightBlue
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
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
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue
        TextBox12.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' Empty Click handler; Label36 acts only through MouseMove.
    ''' </summary>
    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.Click

    End Sub

    ''' <summary>
    ''' Preview for the easy letters group, made up of Panel12, TextBox19 and TextBox20. The
    ''' Label35, TextBox20, TextBox19 and Button13 handlers repeat this exact body, so any change
    ''' belongs in all five.
    ''' </summary>
    Private Sub Label36_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label36.MouseMove
        ' The order of these three highlight lines does not matter. What matters is that the reset
        ' lines below skip Panel12, TextBox19 and TextBox20.
        Panel12.BackColor = Color.LightBlue
        TextBox20.BackColor = Color.LightBlue
        TextBox19.BackColor = Color.LightBlue
        ' Title and description for the easy letters test: lowercase letters only, without carons
        ' or acute accents, described as suitable only for absolute beginners.
        Label38.Text = "Písmena - jednoduchá konfigurace"
        RichTextBox1.Text = "Databáze obsahuje pouze malá písmena bez háčků a čárek. Vhodné jen pro absolutní začátečníky."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        ' Panel11 is in this reset list, so hovering this group clears the medium letters
        ' highlight. The two letter groups can never both show LightBlue after one of these
        ' handlers runs, because each resets the other.
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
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
        ' TextBox18 and TextBox17 go back to SkyBlue here, which finishes clearing the medium
        ' letters group.
        TextBox18.BackColor = Color.SkyBlue
        TextBox17.BackColor = Color.SkyBlue
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue
        TextBox12.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' Empty Click handler for Label35.
    ''' </summary>
    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click

    End Sub

    ''' <summary>
    ''' Same body as the Label36 handler, giving the identical easy letters preview.
    ''' </summary>
    Private Sub Label35_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label35.MouseMove
        Panel12.BackColor = Color.LightBlue
        TextBox20.BackColor = Color.LightBlue
        TextBox19.BackColor = Color.LightBlue
        Label38.Text = "Písmena - jednoduchá konfigurace"
        RichTextBox1.Text = "Databáze obsahuje pouze malá písmena bez háčků a čárek. Vhodné jen pro absolutní začátečníky."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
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
        TextBox18.BackColor = Color.SkyBlue
        TextBox17.BackColor = Color.SkyBlue
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue
        TextBox12.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' TextBox20 gives the easy letters preview directly, without needing a label to be hovered
    ''' first.
    ''' </summary>
    Private Sub TextBox20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox20.MouseMove
        Panel12.BackColor = Color.LightBlue
        TextBox20.BackColor = Color.LightBlue
        TextBox19.BackColor = Color.LightBlue
        Label38.Text = "Písmena - jednoduchá konfigurace"
        RichTextBox1.Text = "Databáze obsahuje pouze malá písmena bez háčků a čárek. Vhodné jen pro absolutní začátečníky."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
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
        TextBox18.BackColor = Color.SkyBlue
        TextBox17.BackColor = Color.SkyBlue
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue
        TextBox12.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' Empty TextChanged handler; edits to TextBox20 do not touch the preview.
    ''' </summary>
    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged

    End Sub

    ''' <summary>
    ''' TextBox19 repeats the group body, so the whole Panel12 group lights up from either of its
    ''' text boxes.
    ''' </summary>
    Private Sub TextBox19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox19.MouseMove
        Panel12.BackColor = Color.LightBlue
        TextBox20.BackColor = Color.LightBlue
        TextBox19.BackColor = Color.LightBlue
        Label38.Text = "Písmena - jednoduchá konfigurace"
        RichTextBox1.Text = "Databáze obsahuje pouze malá písmena bez háčků a čárek. Vhodné jen pro absolutní začátečníky."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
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
        TextBox18.BackColor = Color.SkyBlue
        TextBox17.BackColor = Color.SkyBlue
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue
        TextBox12.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' Empty TextChanged handler for TextBox19.
    ''' </summary>
    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged

    End Sub

    ''' <summary>
    ''' Button13 belongs to the easy letters group. Its click opens that test's form, while the
    ''' handler below gives the hover preview.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Shows Form30 through its default instance. The call is modeless, so control returns to
        ' Form1 at once.
        Form30.Show()
    End Sub

    ''' <summary>
    ''' Repeats the Label36 body, so pointing at the launch button still shows the easy letters
    ''' title and description.
    ''' </summary>
    Private Sub Button13_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button13.MouseMove
        Panel12.BackColor = Color.LightBlue
        TextBox20.BackColor = Color.LightBlue
        TextBox19.BackColor = Color.LightBlue
        Label38.Text = "Písmena - jednoduchá konfigurace"
        RichTextBox1.Text = "Databáze obsahuje pouze malá písmena bez háčků a čárek. Vhodné jen pro absolutní začátečníky."
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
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
        TextBox18.BackColor = Color.SkyBlue
        TextBox17.BackColor = Color.SkyBlue
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue
        TextBox12.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' Empty Click handler. This file has no MouseMove handler for Label31, so hovering it runs
    ''' none of the preview code here.
    ''' </summary>
    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.Click

    End Sub

End Class
