' Drives hover highlighting and test launching on a test-selection screen. Each mouse-move handler
' highlights one option group, writes that option's title into Label38 and its description into
' RichTextBox1, and resets every other panel and text box to its base colour, so only the last
' hovered group stays highlighted. The controls form two colour families: Panel3–Panel7 with
' TextBox1–TextBox10 rest at PeachPuff and take Bisque when hovered, while Panel8–Panel12 with
' TextBox11–TextBox20 rest at SkyBlue and take LightBlue. Button9 starts the user-configured test
' chosen in ComboBox1 only when its stored setting allows it, then locks Button9, Button8 and
' ComboBox1; Button8 opens Form47.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Highlights the group of Panel8, TextBox11 and TextBox12 in LightBlue and shows the
    ''' user-defined letters test's title and description. Every other control goes back to its base
    ''' colour, which clears a highlight left by an earlier hover: coming from the Panel3 group, for
    ''' example, Panel3, TextBox1 and TextBox2 turn from Bisque back to PeachPuff.
    ''' </summary>
    Private Sub TextBox11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox11.MouseMove
        Panel8.BackColor = Color.LightBlue
        TextBox12.BackColor = Color.LightBlue
        TextBox11.BackColor = Color.LightBlue
        Label38.Text = "Písmena - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi písmen, stejně tak jako časový limit."
        ' Panel3 is reset along with Panel4–Panel7 because the word-test hover handlers below turn
        ' it Bisque.
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff

        Panel3.BackColor = Color.PeachPuff
        ' Panel8 is left out of this SkyBlue reset since it holds this hover's LightBlue
        ' highlight.
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue

        ' TextBox1 and TextBox2 are included so the Bisque highlight from a word-test hover is
        ' cleared.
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

        ' TextBox11 and TextBox12 are not reset here, so they keep their LightBlue highlight.
        TextBox20.BackColor = Color.SkyBlue
        TextBox19.BackColor = Color.SkyBlue
        TextBox18.BackColor = Color.SkyBlue
        TextBox17.BackColor = Color.SkyBlue
        TextBox16.BackColor = Color.SkyBlue
        TextBox15.BackColor = Color.SkyBlue
        TextBox14.BackColor = Color.SkyBlue
        TextBox13.BackColor = Color.SkyBlue

    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged

    End Sub

    ''' <summary>
    ''' Show opens Form47 modelessly, so this form stays usable and nothing here is disabled, unlike
    ''' the Button9 launch path.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Form47.Show()
    End Sub

    ''' <summary>
    ''' Repeats TextBox11_MouseMove step for step, so hovering Button8 gives the same highlight and
    ''' text; Button9_MouseMove is a third copy, and a colour or text change must be made in all
    ''' three to stay consistent.
    ''' </summary>
    Private Sub Button8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseMove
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

    ''' <summary>
    ''' Starts one of four user-configured tests after checking that the chosen test has been
    ''' configured; the blocks differ only in the ComboBox1 text they match and the settings key
    ''' they read.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' The match is on the exact ComboBox1 text, so any other text, including an empty
        ' selection, matches no block and the click does nothing; nothing inside a block changes
        ' the text, so at most one block runs.
        If ComboBox1.Text = "Test 1" Then
            ' GetSetting reads key test-p1-Q from the section named by Label1.Text under
            ' Application.ProductName; a missing key returns the default "ano", so a test whose
            ' settings were never saved counts as not configured, and any stored value other than
            ' exactly "ano" lets it start.
            If GetSetting(Application.ProductName, Label1.Text, "test-p1-Q", "ano") = "ano" Then
                ' Chr(13) splits the message onto two lines, and MsgBoxStyle.Critical shows the
                ' error icon; no controls are disabled on this path, so the user can pick another
                ' test or try again.
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." + Chr(13) + "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                ' Form48 is shown modelessly, and then Button9, Button8 and ComboBox1 are disabled
                ' so a second launch or a change of selection is blocked from this form.
                Form48.Show()
                Button9.Enabled = False
                Button8.Enabled = False
                ComboBox1.Enabled = False
            End If
        End If


        ' Same check for the second test; the key differs only by its digit, so "Test 2" reads
        ' test-p2-Q and "Test 3" reads test-p3-Q.
        If ComboBox1.Text = "Test 2" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-p2-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." + Chr(13) + "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                Form48.Show()
                Button9.Enabled = False
                Button8.Enabled = False
                ComboBox1.Enabled = False
            End If
        End If


        ' Third test, keyed test-p3-Q, with the same message and the same launch steps.
        If ComboBox1.Text = "Test 3" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-p3-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." + Chr(13) + "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                Form48.Show()
                Button9.Enabled = False
                Button8.Enabled = False
                ComboBox1.Enabled = False
            End If
        End If


        ' Fourth test, keyed test-p4-Q; these are the only four ComboBox1 texts this handler acts
        ' on.
        If ComboBox1.Text = "Test 4" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-p4-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." + Chr(13) + "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                Form48.Show()
                Button9.Enabled = False
                Button8.Enabled = False
                ComboBox1.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Third copy of the letters-test hover highlight, so moving over Button9 looks the same as
    ''' moving over TextBox11 or Button8.
    ''' </summary>
    Private Sub Button9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button9.MouseMove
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

    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Highlights the Panel3 group (Panel3, TextBox1, TextBox2) in Bisque and shows the simple word
    ''' test's title and description; Label9_MouseMove, Label10_MouseMove and TextBox1_MouseMove
    ''' repeat these steps exactly, so any change here must be copied to them.
    ''' </summary>
    Private Sub Label8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Panel3.BackColor = Color.Bisque
        TextBox1.BackColor = Color.Bisque
        TextBox2.BackColor = Color.Bisque
        Label38.Text = "Slova - jednoduchá konfigurace"
        RichTextBox1.Text = "Slova v databázi testu jsou kratší a neobsahují diakritiku. Nevhodné pro uživatele obeznámenější s psaním na klávesnici."
        ' Panel3 is not in this PeachPuff reset because it carries this hover's Bisque highlight.
        Panel6.BackColor = Color.PeachPuff
        Panel7.BackColor = Color.PeachPuff
        Panel5.BackColor = Color.PeachPuff
        Panel4.BackColor = Color.PeachPuff

        ' Panel8 is reset to SkyBlue here together with the other blue panels, which clears the
        ' LightBlue highlight left by a letters-test hover.
        Panel8.BackColor = Color.SkyBlue
        Panel9.BackColor = Color.SkyBlue
        Panel10.BackColor = Color.SkyBlue
        Panel11.BackColor = Color.SkyBlue
        Panel12.BackColor = Color.SkyBlue

        ' TextBox1 and TextBox2 are skipped because they carry this hover's highlight; only
        ' TextBox3–TextBox10 return to PeachPuff.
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
        ' TextBox12 and TextBox11 are added to the SkyBlue reset because the letters-test hover
        ' handlers turn them LightBlue.
        TextBox12.BackColor = Color.SkyBlue
        TextBox11.BackColor = Color.SkyBlue

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same steps as Label8_MouseMove, giving the word-test highlight and text for Label9.
    ''' </summary>
    Private Sub Label9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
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

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    ''' <summary>
    ''' Same steps as Label8_MouseMove; this copy is attached to Label10.MouseMove through its
    ''' Handles clause.
    ''' </summary>
    Private Sub Label10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label10.MouseMove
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

    ''' <summary>
    ''' Same steps as Label8_MouseMove, giving the word-test highlight and text for TextBox1 itself.
    ''' </summary>
    Private Sub TextBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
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

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
