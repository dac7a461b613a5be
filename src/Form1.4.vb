' Shows hover help and highlighting for two choices of letter test, a simple one and a hard one,
' and opens another form from each choice's button. Every MouseMove handler for a control in a
' choice's group writes a title into Label38 and a description into RichTextBox1. It then checks
' two stored skin settings with GetSetting, read from the section named by Label1.Text. Only when
' both hold their default values does it repaint Panel3–Panel12 and TextBox1–TextBox20: the
' hovered group turns LightBlue and every other control gets its resting PeachPuff or SkyBlue. No
' leave handler restores colours, so a highlight is cleared only when the pointer moves over a
' control whose handler repaints the whole set.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    

    ''' <summary>
    ''' Hover handler for the simple choice. Label35, TextBox20, TextBox19 and Button13 all run
    ''' identical bodies, so the hint text and colours must be changed in all four together or the
    ''' group will act differently depending on which control is under the pointer.
    ''' </summary>
    Private Sub Label35_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label35.MouseMove
        ' The title reads "Letters - simple configuration". The description says the test database
        ' holds only lowercase letters without diacritics and suits only absolute beginners.
        Label38.Text = "Písmena - jednoduchá konfigurace"
        RichTextBox1.Text = "Databáze obsahuje pouze malá písmena bez háčků a čárek. Vhodné jen pro absolutní začátečníky."
        ' GetSetting reads the per-user Visual Basic settings store under Application.ProductName,
        ' using Label1.Text as the section. When a key has never been saved, the given default
        ' comes back, so a fresh install passes: "preddef" = "preddef" and "Klasický (výchozí)" =
        ' "Klasický (výchozí)". If either key holds any other value, the colours are left alone so
        ' that another skin's colours survive. The hint text above updates either way. The
        ' non-short-circuiting And means both keys are read on every mouse move.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Panel12, TextBox20 and TextBox19 make up the simple group. Painting them LightBlue
            ' marks the choice under the pointer.
            Panel12.BackColor = Color.LightBlue
            TextBox20.BackColor = Color.LightBlue
            TextBox19.BackColor = Color.LightBlue
            ' Every other panel and text box is reset to its resting colour because nothing else
            ' clears the earlier highlight. The assignments cover each of Panel3–Panel12 and
            ' TextBox1–TextBox20 exactly once. For example, moving from the hard group to this one
            ' turns Panel10, TextBox16 and TextBox15 back to SkyBlue and lights Panel12, TextBox20
            ' and TextBox19. The highlighted and reset sets do not overlap, so the order of these
            ' lines does not change the result.
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff
            ' Panel8–Panel11 and TextBox11–TextBox18 rest at SkyBlue. Panel3–Panel7 and
            ' TextBox1–TextBox10 rest at PeachPuff. A new control added to either band has to be
            ' reset here and in every other hover handler.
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
        End If
    End Sub

    ''' <summary>
    ''' Hovering the simple group's text box gives the same result as hovering Label35. Because
    ''' TextBox20 is also repainted by its own handler, the colour stays LightBlue while the pointer
    ''' moves over it.
    ''' </summary>
    Private Sub TextBox20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox20.MouseMove
        Label38.Text = "Písmena - jednoduchá konfigurace"
        RichTextBox1.Text = "Databáze obsahuje pouze malá písmena bez háčků a čárek. Vhodné jen pro absolutní začátečníky."
        ' The same default-skin test as above. The colour block runs only when both stored values
        ' match their defaults.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel12.BackColor = Color.LightBlue
            TextBox20.BackColor = Color.LightBlue
            TextBox19.BackColor = Color.LightBlue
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
        End If
    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged

    End Sub

    ''' <summary>
    ''' Same body as the other simple-group handlers, attached to TextBox19. The pointer can enter
    ''' the group through either text box and get the same highlight.
    ''' </summary>
    Private Sub TextBox19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox19.MouseMove
        Label38.Text = "Písmena - jednoduchá konfigurace"
        RichTextBox1.Text = "Databáze obsahuje pouze malá písmena bez háčků a čárek. Vhodné jen pro absolutní začátečníky."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel12.BackColor = Color.LightBlue
            TextBox20.BackColor = Color.LightBlue
            TextBox19.BackColor = Color.LightBlue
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
        End If
    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged

    End Sub

    ''' <summary>
    ''' Shows the Form30 default instance, the form for the simple configuration. Its hover help
    ''' comes from Button13_MouseMove.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Form30.Show()

    End Sub

    ''' <summary>
    ''' Hovering the button repeats the simple group's help and highlight, so the description is
    ''' already visible before the click opens Form30.
    ''' </summary>
    Private Sub Button13_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button13.MouseMove
        Label38.Text = "Písmena - jednoduchá konfigurace"
        RichTextBox1.Text = "Databáze obsahuje pouze malá písmena bez háčků a čárek. Vhodné jen pro absolutní začátečníky."
        ' Even when the skin test fails here, Label38 and RichTextBox1 have already been updated,
        ' because the text lines come before the If.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel12.BackColor = Color.LightBlue
            TextBox20.BackColor = Color.LightBlue
            TextBox19.BackColor = Color.LightBlue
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
        End If
    End Sub

    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.Click

    End Sub

    ''' <summary>
    ''' Hover handler for the hard choice. Label31, Label30, Label29, TextBox16, TextBox15 and
    ''' Button11 all run this same body, so any edit has to be repeated in each of the six.
    ''' </summary>
    Private Sub Label31_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label31.MouseMove
        ' The title reads "Letters - hard configuration". The description says a large part of the
        ' test database is uppercase and accented letters and suits only advanced users.
        Label38.Text = "Písmena - těžká konfigurace"
        RichTextBox1.Text = "Velkou část databáze testu tvoří velká písmena a písmena s diakritikou. Vhodné jen pro pokročilé uživatele."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Panel10, TextBox16 and TextBox15 make up the hard group and turn LightBlue. Compared
            ' with the simple handlers, Panel12, TextBox20 and TextBox19 move to the SkyBlue list
            ' and these three leave it.
            Panel10.BackColor = Color.LightBlue
            TextBox16.BackColor = Color.LightBlue
            TextBox15.BackColor = Color.LightBlue
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff
            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            ' Panel12 goes back to SkyBlue here, which undoes the simple group's highlight when
            ' the pointer arrives from Label35 or its text boxes.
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
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label30_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Attached to Label30 through Handles. It repeats the hard group's help text and colours, so
    ''' each label in the group gives the same hover result.
    ''' </summary>
    Private Sub Label30_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label30.MouseMove
        Label38.Text = "Písmena - těžká konfigurace"
        RichTextBox1.Text = "Velkou část databáze testu tvoří velká písmena a písmena s diakritikou. Vhodné jen pro pokročilé uživatele."
        ' Passes only while both skin keys in the Label1.Text section hold their defaults or have
        ' never been saved.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel10.BackColor = Color.LightBlue
            TextBox16.BackColor = Color.LightBlue
            TextBox15.BackColor = Color.LightBlue
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff
            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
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
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label29_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Label29 is also part of the hard group and gets the same help and highlight as Label31 and
    ''' Label30.
    ''' </summary>
    Private Sub Label29_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label29.MouseMove
        Label38.Text = "Písmena - těžká konfigurace"
        RichTextBox1.Text = "Velkou část databáze testu tvoří velká písmena a písmena s diakritikou. Vhodné jen pro pokročilé uživatele."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel10.BackColor = Color.LightBlue
            TextBox16.BackColor = Color.LightBlue
            TextBox15.BackColor = Color.LightBlue
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff
            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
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
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
        End If
    End Sub

    ''' <summary>
    ''' The pointer over TextBox16 keeps the hard group lit. Each MouseMove event repaints all
    ''' thirty controls, even when nothing has changed since the last event.
    ''' </summary>
    Private Sub TextBox16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox16.MouseMove
        Label38.Text = "Písmena - těžká konfigurace"
        RichTextBox1.Text = "Velkou část databáze testu tvoří velká písmena a písmena s diakritikou. Vhodné jen pro pokročilé uživatele."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel10.BackColor = Color.LightBlue
            TextBox16.BackColor = Color.LightBlue
            TextBox15.BackColor = Color.LightBlue
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff
            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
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
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The same hard-group body, attached to TextBox15.
    ''' </summary>
    Private Sub TextBox15_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox15.MouseMove
        Label38.Text = "Písmena - těžká konfigurace"
        RichTextBox1.Text = "Velkou část databáze testu tvoří velká písmena a písmena s diakritikou. Vhodné jen pro pokročilé uživatele."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel10.BackColor = Color.LightBlue
            TextBox16.BackColor = Color.LightBlue
            TextBox15.BackColor = Color.LightBlue
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff
            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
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
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows the Form36 default instance, the form for the hard configuration. Its hover help comes
    ''' from Button11_MouseMove.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Form36.Show()

    End Sub

    ''' <summary>
    ''' Hovering the button highlights the hard group and shows its description before the click
    ''' opens Form36.
    ''' </summary>
    Private Sub Button11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button11.MouseMove
        Label38.Text = "Písmena - těžká konfigurace"
        RichTextBox1.Text = "Velkou část databáze testu tvoří velká písmena a písmena s diakritikou. Vhodné jen pro pokročilé uživatele."
        ' The skin test is repeated here like in every hover handler. A non-default skin leaves
        ' the button's group unhighlighted but still shows the text.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Same hard-group highlight. The LightBlue set and the two resting colour bands must
            ' stay in step with the other five hard-group handlers.
            Panel10.BackColor = Color.LightBlue
            TextBox16.BackColor = Color.LightBlue
            TextBox15.BackColor = Color.LightBlue
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff
            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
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
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
        End If
    End Sub

    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
