Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the description area back to its idle state: RichTextBox1 gets the "no test selected"
    ''' message and Label38 the generic "description of the selected test" caption. Every tile is
    ''' then recoloured to its base colour, so any tile that had been given another colour is reset.
    ''' </summary>
    Private Sub Label6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        RichTextBox1.Text = "Není vybrán žádný test."
        Label38.Text = "Popis zvoleného testu"
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff
        Panel3.BackColor = Color.PeachPuff
        ' The colours split the tiles into two fixed sets. Panel3 to Panel7 and TextBox1 to
        ' TextBox10 are PeachPuff, while Panel8 to Panel12 and TextBox11 to TextBox20 are SkyBlue.
        ' A control that is added or moved between sets must get the same colour in every copy of
        ' this reset.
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
        TextBox2.BackColor = Color.PeachPuff
        TextBox1.BackColor = Color.PeachPuff
        ' The SkyBlue text boxes are not listed in numeric order (TextBox11 comes after TextBox13,
        ' and TextBox19 is last). Each line is an independent property assignment, so the order
        ' has no effect on the result.
        TextBox18.BackColor = Color.SkyBlue
        TextBox17.BackColor = Color.SkyBlue
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue
        TextBox12.BackColor = Color.SkyBlue
        TextBox20.BackColor = Color.SkyBlue
        TextBox19.BackColor = Color.SkyBlue
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The body is identical to Label6_MouseMove and GroupBox2_MouseMove. Edit the three copies
    ''' together, or moving the pointer over different controls would leave the form in different
    ''' idle states.
    ''' </summary>
    Private Sub Label7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        RichTextBox1.Text = "Není vybrán žádný test."
        Label38.Text = "Popis zvoleného testu"
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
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
        TextBox20.BackColor = Color.SkyBlue
        TextBox19.BackColor = Color.SkyBlue
    End Sub

    ''' <summary>
    ''' Show on the default Form8 instance reuses one settings window instead of opening a new one
    ''' on each click.
    ''' </summary>
    Private Sub NastaveníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NastaveníToolStripMenuItem.Click
        Form8.Show()
    End Sub

    ''' <summary>
    ''' This handler is wired to GroupBox2.Enter but is empty, so focus moving into the group box
    ''' changes neither the description nor the colours. Only pointer movement triggers the reset.
    ''' </summary>
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Child controls inside GroupBox2 do not raise its MouseMove. This reset covers only the group
    ''' box's own uncovered area and border, and each child tile needs its own handler.
    ''' </summary>
    Private Sub GroupBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox2.MouseMove
        ' This fires on every mouse move over the group box, not once on entry. The same values
        ' are therefore assigned again and again while the pointer stays on the group box's
        ' uncovered area.
        RichTextBox1.Text = "Není vybrán žádný test."
        Label38.Text = "Popis zvoleného testu"
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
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
        TextBox20.BackColor = Color.SkyBlue
        TextBox19.BackColor = Color.SkyBlue
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LicenčníUjednáníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This follows the same pattern as the settings item: the default Form9 instance is shown,
        ' so repeated calls show one window rather than stacking new ones.
        Form9.Show()
    End Sub

End Class
