' Gives hover feedback on a test-selection screen. When the pointer moves over a tile (a panel, a
' label, a text box or a button), the handler puts a title in Label38 and a description in
' RichTextBox1. If the stored skin settings still name the predefined classic skin, the same
' handler also recolours the tiles so that only the hovered one stands out: Bisque among the
' PeachPuff tiles, LightBlue among the SkyBlue tiles. The settings are read from the Visual Basic
' registry store on every move, keyed by the product name with Label1's current text as the
' section, so Label1 must hold the intended section before any hover. Nothing restores colours or
' text when the pointer leaves, so each hover result stays until another tile is hovered.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the Panel5 tile. Its title and description are written on every mouse move, whatever
    ''' the skin, so only the recolouring below depends on the settings.
    ''' </summary>
    Private Sub Panel5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel5.MouseMove
        Label38.Text = "Slova - těžká konfigurace"
        RichTextBox1.Text = "Databáze testu podporuje i dlouhá slova s vysokou mírou diakritiky. Vhodné jen pro pokročilé uživatele."

        ' Both settings must match before any colour is touched. A missing key returns the default
        ' given here, so a user who never saved a skin counts as using the classic one. For
        ' example, if skin_zpusob holds any other value, the block is skipped and the controls
        ' keep whatever colours they already have. VB's And does not short-circuit, so both
        ' registry reads run on each move even when the first one already fails.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Panel5, TextBox5 and TextBox6 are lit together, so the whole tile reads as one
            ' highlighted block.
            Panel5.BackColor = Color.Bisque
            TextBox5.BackColor = Color.Bisque
            TextBox6.BackColor = Color.Bisque
            ' All the other tiles are reset, not just the one lit before, because no handler
            ' records which tile was highlighted last. Resetting all of them keeps a single
            ' highlight. Both colour groups are covered, so moving here from a blue tile also
            ' clears the LightBlue.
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
        End If
    End Sub
    ''' <summary>
    ''' Does nothing. Panel5 paints in the default way, and its colour comes only from the MouseMove
    ''' handlers.
    ''' </summary>
    Private Sub Panel5_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel5.Paint

    End Sub

    ''' <summary>
    ''' Left empty, so moving off Panel6 keeps its Bisque highlight and its text in Label38 and
    ''' RichTextBox1 until another tile's handler replaces them.
    ''' </summary>
    Private Sub Panel6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel6.MouseLeave

    End Sub

    ''' <summary>
    ''' Handles the Panel6 tile. It follows the same pattern as Panel5 but has its own title and
    ''' description text.
    ''' </summary>
    Private Sub Panel6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel6.MouseMove
        Label38.Text = "Slova - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem slov v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje zejména jednodušší a kratší slova."

        ' This is the same classic-skin test as for Panel5. Under any other skin only the two
        ' texts above change.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Panel6 pairs with TextBox7 and TextBox8, and all three get the highlight.
            Panel6.BackColor = Color.Bisque
            TextBox7.BackColor = Color.Bisque
            TextBox8.BackColor = Color.Bisque
            ' Panel5 is now in the reset list, so sliding from the Panel5 tile to this one moves
            ' the Bisque highlight across in a single move event.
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

    ''' <summary>
    ''' Empty paint handler; Panel6 gets its colour only from the hover code.
    ''' </summary>
    Private Sub Panel6_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel6.Paint

    End Sub

    ''' <summary>
    ''' Handles the Panel7 tile. The description says this test's word database and time limit can
    ''' be changed.
    ''' </summary>
    Private Sub Panel7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel7.MouseMove
        Label38.Text = "Slova - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi slov, stejně tak jako časový limit."

        ' With any skin other than the predefined classic one, the colours stay as they are and
        ' only the texts change.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Panel7 pairs with TextBox9 and TextBox10.
            Panel7.BackColor = Color.Bisque
            TextBox9.BackColor = Color.Bisque
            TextBox10.BackColor = Color.Bisque
            ' Panel7 and its text boxes are left out of the resets below. Adding them after the
            ' highlight lines would paint the hovered tile back to PeachPuff.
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
        End If
    End Sub

    ''' <summary>
    ''' Empty; painting Panel7 adds nothing beyond the default.
    ''' </summary>
    Private Sub Panel7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel7.Paint

    End Sub

    ''' <summary>
    ''' Clicking Label33 does nothing. Only hovering over it has an effect.
    ''' </summary>
    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click

    End Sub

    ''' <summary>
    ''' Six handlers share this exact body: Label32, Label33, Label34, TextBox17, TextBox18 and
    ''' Button12. Hovering any control inside the Panel11 tile therefore gives the same title,
    ''' description and highlight. A change to this tile's text or colours has to be repeated in all
    ''' six.
    ''' </summary>
    Private Sub Label33_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label33.MouseMove
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."

        ' Under a non-classic skin this hover changes only Label38 and RichTextBox1.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' In the blue group the hovered tile uses LightBlue rather than Bisque. Here Panel11
            ' with TextBox17 and TextBox18 is lit.
            Panel11.BackColor = Color.LightBlue
            TextBox18.BackColor = Color.LightBlue
            TextBox17.BackColor = Color.LightBlue
            ' Every peach panel is reset here too, so crossing from a peach tile into the blue
            ' group clears the Bisque highlight left behind.
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff
            ' Panel11 is missing from this list of blue panels. Writing it after the LightBlue
            ' line would undo the highlight.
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
        End If
    End Sub

    ''' <summary>
    ''' Empty click handler; Label32 reacts only to hovering.
    ''' </summary>
    Private Sub Label32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label32.Click

    End Sub

    ''' <summary>
    ''' Copy of the Panel11-tile hover body, wired to Label32.
    ''' </summary>
    Private Sub Label32_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label32.MouseMove
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."

        ' Both GetSetting calls run on each move, and the recolouring happens only when both
        ' return the classic-skin values.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel11.BackColor = Color.LightBlue
            TextBox18.BackColor = Color.LightBlue
            TextBox17.BackColor = Color.LightBlue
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
        End If
    End Sub

    ''' <summary>
    ''' Copy of the Panel11-tile hover body, wired to TextBox18, so hovering the text box gives the
    ''' same result as hovering its panel.
    ''' </summary>
    Private Sub TextBox18_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox18.MouseMove
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."

        ' Same two-setting test as the other Panel11-tile handlers. If it fails, colours are left
        ' alone.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel11.BackColor = Color.LightBlue
            TextBox18.BackColor = Color.LightBlue
            TextBox17.BackColor = Color.LightBlue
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
        End If
    End Sub

    ''' <summary>
    ''' Empty; edits to TextBox18's text trigger nothing here.
    ''' </summary>
    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged

    End Sub

    ''' <summary>
    ''' Copy of the Panel11-tile hover body, wired to TextBox17.
    ''' </summary>
    Private Sub TextBox17_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox17.MouseMove
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."

        ' The registry section is Label1.Text at the moment of the move, so if Label1 changes,
        ' later hovers read a different section.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel11.BackColor = Color.LightBlue
            TextBox18.BackColor = Color.LightBlue
            TextBox17.BackColor = Color.LightBlue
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
        End If
    End Sub

    ''' <summary>
    ''' Empty; changing TextBox17's text has no effect here.
    ''' </summary>
    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged

    End Sub

    ''' <summary>
    ''' Empty click handler for Label34.
    ''' </summary>
    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click

    End Sub

    ''' <summary>
    ''' Copy of the Panel11-tile hover body, wired to Label34.
    ''' </summary>
    Private Sub Label34_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label34.MouseMove
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."

        ' Same classic-skin condition; when it fails, only the two texts above change.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel11.BackColor = Color.LightBlue
            TextBox18.BackColor = Color.LightBlue
            TextBox17.BackColor = Color.LightBlue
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
        End If
    End Sub

    ''' <summary>
    ''' Show opens Form33 non-modally and returns at once, so this form stays usable. Form33 is the
    ''' VB default instance, so clicking again while it is open reuses that same window.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Form33.Show()
    End Sub

    ''' <summary>
    ''' Empty, so leaving the button keeps the Panel11 tile highlighted.
    ''' </summary>
    Private Sub Button12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.MouseLeave

    End Sub

    ''' <summary>
    ''' Copy of the Panel11-tile hover body, wired to Button12. Hovering the button that opens
    ''' Form33 therefore also describes and highlights the tile.
    ''' </summary>
    Private Sub Button12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseMove
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."

        ' Same two-setting test; under another skin the button's hover changes only the texts.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel11.BackColor = Color.LightBlue
            TextBox18.BackColor = Color.LightBlue
            TextBox17.BackColor = Color.LightBlue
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
        End If
    End Sub

    ''' <summary>
    ''' Empty click handler for Label36.
    ''' </summary>
    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.Click

    End Sub

    ''' <summary>
    ''' Handles the Panel12 tile, which has its own title and description, distinct from the Panel11
    ''' tile.
    ''' </summary>
    Private Sub Label36_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label36.MouseMove
        Label38.Text = "Písmena - jednoduchá konfigurace"
        RichTextBox1.Text = "Databáze obsahuje pouze malá písmena bez háčků a čárek. Vhodné jen pro absolutní začátečníky."

        ' Recolours only under the predefined classic skin, as in every other handler.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Panel12 with TextBox19 and TextBox20 is lit LightBlue.
            Panel12.BackColor = Color.LightBlue
            TextBox20.BackColor = Color.LightBlue
            TextBox19.BackColor = Color.LightBlue
            ' Peach tiles are all reset to PeachPuff, so a Bisque highlight elsewhere is cleared.
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff
            ' Panel11 and its text boxes now sit in the SkyBlue reset, so moving from the Panel11
            ' tile to this one swaps the LightBlue highlight in one move event.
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
    ''' Empty; clicking Label35 does nothing.
    ''' </summary>
    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click

    End Sub
End Class
