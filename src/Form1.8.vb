' Gives Form1 a hover-driven description panel and a guarded start for four user-configured tests.
' Hovering over a test group's controls writes a title into Label38 and a description into
' RichTextBox1, then tints that group: Bisque for the Panel7/TextBox9/TextBox10 group and
' LightBlue for the Panel12/TextBox19/TextBox20 group. Hovering over the form background,
' GroupBox2, Label6, Label7 or the two picture boxes restores the placeholder text and repaints
' Panel3 to Panel12 and TextBox1 to TextBox20 in the PeachPuff/SkyBlue palette. Some of these
' resets repaint only while the per-user skin settings, read through GetSetting, still select the
' predefined classic skin. Button6 opens Form44 only after the stored flag for the chosen test
' shows that it has been configured.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the description area whenever the pointer moves over Label6. MouseMove fires
    ''' repeatedly while the pointer travels, so this runs many times per hover, and every run reads
    ''' two stored settings.
    ''' </summary>
    Private Sub Label6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label6.MouseMove

        ' The texts are reset whatever the skin, but the colors below change only when the skin
        ' check passes.
        RichTextBox1.Text = "Není vybrán žádný test."
        Label38.Text = "Popis zvoleného testu"

        ' Both settings are read from the section named by Label1.Text under this product's name.
        ' Missing keys fall back to "preddef" and "Klasický (výchozí)", so a user who never chose
        ' a skin passes this test. VB's And evaluates both GetSetting calls even when the first
        ' comparison is already False. If either stored value differs, for example another value
        ' under skin_zpusob, no color is touched and the controls keep whatever colors they
        ' currently have.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then

            ' Panel3 to Panel7 form the PeachPuff side. The order of these assignments does not
            ' matter, since each one sets a single independent property.
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff

            ' Panel8 to Panel12 form the SkyBlue side. Restoring Panel7 above and Panel12 here
            ' undoes the Bisque and LightBlue highlights set by the hover handlers further down.
            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue

            ' TextBox1 to TextBox10 go with the PeachPuff panels and TextBox11 to TextBox20 with
            ' the SkyBlue ones. All twenty are listed, so any highlighted pair, such as
            ' TextBox9/TextBox10 or TextBox19/TextBox20, ends up back in its base color.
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

        End If

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same reset as Label6_MouseMove, including the skin check, so hovering either label gives the
    ''' same result.
    ''' </summary>
    Private Sub Label7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label7.MouseMove

        RichTextBox1.Text = "Není vybrán žádný test."
        Label38.Text = "Popis zvoleného testu"

        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then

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

        End If

    End Sub

    ''' <summary>
    ''' Shows Form8 through its default instance without blocking, so the main form stays usable
    ''' while it is open.
    ''' </summary>
    Private Sub NastaveníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NastaveníToolStripMenuItem.Click
        Form8.Show()
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click

    End Sub

    ''' <summary>
    ''' Hovering anywhere on GroupBox2 outside its child controls clears the description. Moving
    ''' from a test group into its surrounding group box therefore removes the highlight.
    ''' </summary>
    Private Sub GroupBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox2.MouseMove

        RichTextBox1.Text = "Není vybrán žádný test."
        Label38.Text = "Popis zvoleného testu"

        ' Same skin condition as in Label6_MouseMove. Under any other skin the texts still reset,
        ' but the Bisque or LightBlue colors set by the hover handlers below are left as they are,
        ' because those handlers paint without checking the skin.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then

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

        End If


    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens Form9 the same non-blocking way the settings item opens Form8.
    ''' </summary>
    Private Sub LicenčníUjednáníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenčníUjednáníToolStripMenuItem.Click
        Form9.Show()
    End Sub

#Region "Push tlačítko slova"
    ''' <summary>
    ''' Hovering over TextBox9 highlights the whole Panel7 group. TextBox9, Button7 and Button6
    ''' carry the same body, so the three controls act as one hover target.
    ''' </summary>
    Private Sub TextBox9_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox9.MouseMove
        ' These three Bisque controls are the only ones left out of the repaint below, so they
        ' keep the highlight until a reset handler runs.
        Panel7.BackColor = Color.Bisque
        TextBox9.BackColor = Color.Bisque
        TextBox10.BackColor = Color.Bisque
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi slov, stejně tak jako časový limit."
        Label38.Text = "Slova - uživatelsky definovaná konfigurace"
        ' The remaining panels and text boxes get the base palette without any skin check. This
        ' clears a highlight left by the other group, for example Panel12 in LightBlue after
        ' Label37, when the pointer moves straight from one group to the other without crossing
        ' the background.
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

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged

    End Sub

    ''' <summary>
    ''' Opens Form43 from Button7. Unlike Button6, it disables nothing, so it can be clicked again
    ''' while Form43 is open.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Form43.Show()
    End Sub

    ''' <summary>
    ''' Identical to TextBox9_MouseMove except that the Label38 and RichTextBox1 assignments are
    ''' swapped, which makes no visible difference.
    ''' </summary>
    Private Sub Button7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button7.MouseMove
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
    ''' Each block compares the exact combo text, so only the four literal values "Test 1" to "Test
    ''' 4" do anything. Any other text, including an empty selection, makes the click do nothing and
    ''' show no message. The blocks are separate Ifs rather than ElseIf, so every comparison runs.
    ''' Disabling ComboBox2 does not change its Text, so at most one block matches.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If ComboBox2.Text = "Test 1" Then
            ' The flag key is built from the test number, test-s1-Q to test-s4-Q, and lives in the
            ' same Label1.Text section as the skin settings. A missing key reads as "ano", so a
            ' test that was never saved counts as not configured and is refused with the message
            ' below.
            If GetSetting(Application.ProductName, Label1.Text, "test-s1-Q", "ano") = "ano" Then
                ' Chr(13) splits the message into two lines, and the Critical style shows the
                ' error icon. Form44 is not opened on this path and no control is disabled.
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." + Chr(13) + "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                ' Form44 is shown without blocking, so execution continues at once. The start
                ' button, the configure button and the combo box are then disabled, which blocks a
                ' second start or a change of the chosen test while the test runs. Nothing in this
                ' handler enables them again.
                Form44.Show()
                Button6.Enabled = False
                Button7.Enabled = False
                ComboBox2.Enabled = False
            End If
        End If
        ' Same check as Test 1, using key test-s2-Q. All four blocks open the same Form44, and
        ' this handler passes it nothing about which test was chosen.
        If ComboBox2.Text = "Test 2" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-s2-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." + Chr(13) + "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else

                Form44.Show()
                Button6.Enabled = False
                Button7.Enabled = False
                ComboBox2.Enabled = False
            End If
        End If
        ' Test 3 follows the same pattern with key test-s3-Q.
        If ComboBox2.Text = "Test 3" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-s3-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." + Chr(13) + "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else

                Form44.Show()
                Button6.Enabled = False
                Button7.Enabled = False
                ComboBox2.Enabled = False
            End If
        End If
        ' Test 4 follows the same pattern with key test-s4-Q, completing the four tests offered
        ' through ComboBox2.
        If ComboBox2.Text = "Test 4" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-s4-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." + Chr(13) + "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else

                Form44.Show()
                Button6.Enabled = False
                Button7.Enabled = False
                ComboBox2.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Third copy of the Panel7 group hover, for Button6, so pointing at the start button also
    ''' shows the words-test description.
    ''' </summary>
    Private Sub Button6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button6.MouseMove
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
#End Region

#Region "Push tlačítko písmena"
    ''' <summary>
    ''' Hovering over Label37 highlights the Panel12 group in LightBlue and describes the letters
    ''' test. Panel12, TextBox19 and TextBox20 are left out of the reset list below, so the
    ''' highlight stays.
    ''' </summary>
    Private Sub Label37_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label37.MouseMove
        Panel12.BackColor = Color.LightBlue
        TextBox20.BackColor = Color.LightBlue
        TextBox19.BackColor = Color.LightBlue
        Label38.Text = "Písmena - jednoduchá konfigurace"
        RichTextBox1.Text = "Databáze obsahuje pouze malá písmena bez háčků a čárek. Vhodné jen pro absolutní začátečníky."
        ' Panel7, TextBox9 and TextBox10 are repainted here, so moving straight from the words
        ' group to Label37 clears the Bisque highlight. As with the words group, there is no skin
        ' check.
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

    Private Sub Form1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave

    End Sub

    ''' <summary>
    ''' Fires only while the pointer is over the form's own surface, not over a child control, so it
    ''' is the general reset when the pointer is over no test.
    ''' </summary>
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Popis is cleared only in this handler. The other reset handlers leave its text
        ' unchanged.
        Popis.Text = ""
        RichTextBox1.Text = "Není vybrán žádný test."
        Label38.Text = "Popis zvoleného testu"
        ' Unlike the Label6, Label7 and GroupBox2 resets, this one has no skin check and always
        ' applies the classic colors.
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

#End Region

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

    End Sub

    ''' <summary>
    ''' PictureBox3 uses the same unconditional reset as Form1_MouseMove, without clearing Popis.
    ''' </summary>
    Private Sub PictureBox3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove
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

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

    End Sub

    ''' <summary>
    ''' PictureBox4 repeats the PictureBox3 reset, so both pictures clear any highlight regardless
    ''' of the stored skin.
    ''' </summary>
    Private Sub PictureBox4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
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

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
