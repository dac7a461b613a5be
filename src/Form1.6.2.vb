' Form1 is the main window's menu and toolbar layer. Most items open another form non-modally
' through its VB default instance, close this form, or write a hint into Popis while the pointer
' is over them. The View toggles and the save command write "ano"/"ne" flags and test texts
' through SaveSetting, always under the section named by Label1.Text, so the stored values belong
' to whatever text Label1 holds at the time of the call. The play/mute pair reads back the same
' section to pick a music source for WMP1. Label41 is set to "ne" on the exit and logout paths
' that skip saving settings.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The default instance is reused on each Show, so a second click brings up the same Form10
    ''' object rather than a new window.
    ''' </summary>
    Private Sub VyhledatAktualizaceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Form10.Show()
    End Sub
    ''' <summary>
    ''' Puts the test description area back to its placeholder text and repaints the colour-coded
    ''' controls whenever the pointer moves over ListView3. ListView2_MouseMove does exactly the
    ''' same work, so a change to the colour scheme or the placeholder text has to be made in both.
    ''' </summary>
    Private Sub ListView3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        RichTextBox1.Text = "Není vybrán žádný test."
        Label38.Text = "Popis zvoleného testu"

        ' Panels 3 to 7 and TextBoxes 1 to 10 take PeachPuff. Panels 8 to 12 and TextBoxes 11 to
        ' 20 take SkyBlue.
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
        ' The order of the assignments has no effect; only the final colour of each control
        ' matters.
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

        ' TextBox11 to TextBox20 make up the SkyBlue text box group, matching Panels 8 to 12.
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
    ''' No handler body; selecting an item in ListView3 changes nothing on this form.
    ''' </summary>
    Private Sub ListView3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same reset as ListView3_MouseMove: placeholder text in RichTextBox1 and Label38, and the
    ''' PeachPuff/SkyBlue split across the same panels and text boxes.
    ''' </summary>
    Private Sub ListView2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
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

    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub ToolStrip1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    ''' <summary>
    ''' Bound to MenuStrip1 through Handles but empty, so clicks on top-level menu items do nothing
    ''' here beyond what each item's own Click handler does.
    ''' </summary>
    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' Empty, so moving over bare menu strip space leaves Popis holding whatever hint was last
    ''' written.
    ''' </summary>
    Private Sub MenuStrip1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuStrip1.MouseMove

    End Sub

    Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub


    ''' <summary>
    ''' Opens the same Form25 instance as ToolStripButton1_Click.
    ''' </summary>
    Private Sub SpustitPrůvodceProgramemPísmenkaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Form25.Show()

    End Sub

    ''' <summary>
    ''' Every *_MouseMove hint handler writes into Popis and nothing ever resets it on leave. The
    ''' last hovered item's text therefore stays until another item overwrites it or one of the
    ''' handlers that assign an empty string clears it.
    ''' </summary>
    Private Sub SpustitPrůvodceProgramemPísmenkaToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Popis.Text = "Průvodce vás provede základními funkcemi programu Písmenka"

    End Sub

    Private Sub UpravitÚčetToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpravitÚčetToolStripMenuItem.Click
        Form12.Show()

    End Sub

    Private Sub SmazatÚčetToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SmazatÚčetToolStripMenuItem.Click
        ' Label6 on Form6 is filled before Show, so the value is already in place when Form6
        ' appears and can be read by its own code.
        Form6.Label6.Text = "sekundar"
        Form6.Show()

    End Sub

    Private Sub SmazatÚčetToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SmazatÚčetToolStripMenuItem.MouseMove
        Popis.Text = "Smazání vašeho účtu"

    End Sub

    ''' <summary>
    ''' Saves the visibility of the toolbar, status strip and description box as "ano" or "ne" under
    ''' the same keys that MenuNastroj_Click, MenuStav_Click and MenuPopis_Click write. Running it
    ''' after those toggles leaves the stored values unchanged. It then stores the contents of six
    ''' text boxes as three test pairs.
    ''' </summary>
    Private Sub UložitUživatelskáNastaveníToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UložitUživatelskáNastaveníToolStripMenuItem.Click
        If ToolStrip1.Visible = True Then
            SaveSetting(Application.ProductName, (Label1.Text), "nastroj", "ano")
        Else
            SaveSetting(Application.ProductName, (Label1.Text), "nastroj", "ne")
        End If
        If StatusStrip1.Visible = True Then
            SaveSetting(Application.ProductName, (Label1.Text), "stav", "ano")
        Else
            SaveSetting(Application.ProductName, (Label1.Text), "stav", "ne")
        End If
        If GroupBox2.Visible = True Then
            SaveSetting(Application.ProductName, (Label1.Text), "popis", "ano")
        Else
            SaveSetting(Application.ProductName, (Label1.Text), "popis", "ne")
        End If
        ' Test 1 maps in form order: test1a holds TextBox1 and test1b holds TextBox2.
        SaveSetting(Application.ProductName, (Label1.Text), "test1a", (TextBox1.Text))
        SaveSetting(Application.ProductName, (Label1.Text), "test1b", (TextBox2.Text))

        ' Tests 2 and 3 map in reverse: the "a" key takes the higher-numbered box (TextBox4,
        ' TextBox6) and the "b" key takes the lower one (TextBox3, TextBox5). Code that reads
        ' these keys back must use the same pairing.
        SaveSetting(Application.ProductName, (Label1.Text), "test2a", (TextBox4.Text))
        SaveSetting(Application.ProductName, (Label1.Text), "test2b", (TextBox3.Text))

        SaveSetting(Application.ProductName, (Label1.Text), "test3a", (TextBox6.Text))
        SaveSetting(Application.ProductName, (Label1.Text), "test3b", (TextBox5.Text))

    End Sub

    ''' <summary>
    ''' Empty, so leaving this item does not clear the hint in Popis.
    ''' </summary>
    Private Sub UložitUživatelskáNastaveníToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UložitUživatelskáNastaveníToolStripMenuItem.MouseLeave

    End Sub

    Private Sub UložitUživatelskáNastaveníToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UložitUživatelskáNastaveníToolStripMenuItem.MouseMove
        Popis.Text = "Uloží dosud neuložené výsledky testů"
    End Sub

    ''' <summary>
    ''' Does the same as OdhlásitSeToolStripMenuItem_Click, plus writing "ne" into Label41 first.
    ''' Because the label is set before Me.Close, anything that runs while the form is closing
    ''' already sees "ne".
    ''' </summary>
    Private Sub OdhlásitSeBezUloženíNastaveníToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OdhlásitSeBezUloženíNastaveníToolStripMenuItem.Click
        Label41.Text = "ne"
        Form3.Show()
        Me.Close()

    End Sub

    Private Sub OdhlásitSeBezUloženíNastaveníToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OdhlásitSeBezUloženíNastaveníToolStripMenuItem.MouseMove
        Popis.Text = "Odhlásí aktuálně přihlášeného uživatele bez uložení nastavení"

    End Sub

    ''' <summary>
    ''' Differs from UkončitToolStripMenuItem_Click only by setting Label41 to "ne" before closing.
    ''' </summary>
    Private Sub UkončitProgramBezUloženíNastaveníToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UkončitProgramBezUloženíNastaveníToolStripMenuItem.Click
        Label41.Text = "ne"
        Me.Close()

    End Sub

    Private Sub UkončitProgramBezUloženíNastaveníToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UkončitProgramBezUloženíNastaveníToolStripMenuItem.MouseMove
        Popis.Text = "Ukončí Písmenka bez uložení nastavení"

    End Sub

    Private Sub NastaveníToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NastaveníToolStripMenuItem.MouseMove
        Popis.Text = "Otevře formulář s pokročilým nastavením programu"

    End Sub

    Private Sub OdhlásitSeToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OdhlásitSeToolStripMenuItem.MouseMove
        Popis.Text = "Odhlásí aktuálně přihlášeného uživatele"

    End Sub

    Private Sub UkončitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UkončitToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub UkončitToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UkončitToolStripMenuItem.MouseMove
        Popis.Text = "Ukončí Písmenka"

    End Sub

    ''' <summary>
    ''' Toggles the toolbar and persists the new state at once. For example, with the item checked,
    ''' the click hides ToolStrip1, clears the check and stores "nastroj" = "ne". Checked is
    ''' Boolean, so one of the first two branches always runs and the final Else is never reached.
    ''' </summary>
    Private Sub MenuNastroj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuNastroj.Click
        If MenuNastroj.Checked = True Then
            ToolStrip1.Visible = False
            MenuNastroj.Checked = False
            SaveSetting(Application.ProductName, (Label1.Text), "nastroj", "ne")
        ElseIf MenuNastroj.Checked = False Then
            ToolStrip1.Visible = True
            MenuNastroj.Checked = True
            SaveSetting(Application.ProductName, (Label1.Text), "nastroj", "ano")
        Else
        End If
    End Sub

    ''' <summary>
    ''' The hint describes what the next click will do, so it follows the current check state:
    ''' "hide" while checked, "show" while unchecked.
    ''' </summary>
    Private Sub MenuNastroj_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuNastroj.MouseMove
        If MenuNastroj.Checked = True Then
            Popis.Text = "Skryje panel nástrojů"
        End If
        If MenuNastroj.Checked = False Then
            Popis.Text = "Zobrazí panel nástrojů"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle pattern as MenuNastroj_Click, applied to StatusStrip1 and stored under the
    ''' "stav" key.
    ''' </summary>
    Private Sub MenuStav_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuStav.Click
        If MenuStav.Checked = True Then
            StatusStrip1.Visible = False
            MenuStav.Checked = False
            SaveSetting(Application.ProductName, (Label1.Text), "stav", "ne")
        ElseIf MenuStav.Checked = False Then
            StatusStrip1.Visible = True
            MenuStav.Checked = True
            SaveSetting(Application.ProductName, (Label1.Text), "stav", "ano")
        Else
        End If
    End Sub

    ''' <summary>
    ''' The hint reflects the action the next click would take on the status strip.
    ''' </summary>
    Private Sub MenuStav_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuStav.MouseMove
        If MenuStav.Checked = True Then
            Popis.Text = "Skryje stavový řádek"
        End If
        If MenuStav.Checked = False Then
            Popis.Text = "Zobrazí stavový řádek"
        End If
    End Sub

    ''' <summary>
    ''' Besides toggling GroupBox2 and storing "popis", it resizes the window. The form is 565
    ''' pixels tall with the description hidden and 646 pixels tall with it shown, so the form grows
    ''' by 81 pixels to make room for the group box.
    ''' </summary>
    Private Sub MenuPopis_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If MenuPopis.Checked = True Then
            GroupBox2.Visible = False
            MenuPopis.Checked = False
            SaveSetting(Application.ProductName, (Label1.Text), "popis", "ne")
            Me.Height = 565
        ElseIf MenuPopis.Checked = False Then
            GroupBox2.Visible = True
            MenuPopis.Checked = True
            SaveSetting(Application.ProductName, (Label1.Text), "popis", "ano")
            Me.Height = 646

        Else
        End If
    End Sub

    ''' <summary>
    ''' Picks the hint from MenuPopis.Checked in the same way as the other two view toggles.
    ''' </summary>
    Private Sub MenuPopis_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If MenuPopis.Checked = True Then
            Popis.Text = "Skryje popis testu"
        End If
        If MenuPopis.Checked = False Then
            Popis.Text = "Zobrazí popis testu"
        End If
    End Sub


    ''' <summary>
    ''' Opens the same Form26 instance that ToolStripButton6_Click shows.
    ''' </summary>
    Private Sub TémataNápovědyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Form26.Show()
    End Sub

    Private Sub LicenčníUjednáníToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Popis.Text = "Zobrazí formulář s užitečnými tipy"
    End Sub

    Private Sub VyhledatAktualizaceToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Popis.Text = "Zobrazí internetovou stránku s novými verzemi Písmenek"
    End Sub

    Private Sub OProgramuToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Form15.Show()
    End Sub

    Private Sub OProgramuToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Popis.Text = "Zobrazí stručné informace o programu Písmenka"
    End Sub
    Private Sub TémataNápovědyToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Popis.Text = "Zobrazí podrobnou nápovědu programu Písmenka"
    End Sub

    Private Sub TestToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TestToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' An empty string clears any hint left in Popis by a previously hovered item; the other
    ''' handlers that assign "" have the same effect.
    ''' </summary>
    Private Sub TestToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TestToolStripMenuItem.MouseMove
        Popis.Text = ""

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

    End Sub

    Private Sub ToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem1.MouseMove
        Popis.Text = ""

    End Sub

    Private Sub UloženíNastaveníToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UloženíNastaveníToolStripMenuItem.Click

    End Sub

    Private Sub UloženíNastaveníToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UloženíNastaveníToolStripMenuItem.MouseMove
        Popis.Text = ""

    End Sub

    Private Sub SlovaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlovaToolStripMenuItem.Click

    End Sub

    Private Sub SlovaToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SlovaToolStripMenuItem.MouseMove
        Popis.Text = "Výběr testů písmen"

    End Sub

    Private Sub PísmenaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PísmenaToolStripMenuItem.Click

    End Sub

    Private Sub PísmenaToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PísmenaToolStripMenuItem.MouseMove
        Popis.Text = "Výběr testů slov"

    End Sub

    Private Sub UpravitÚčetToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UpravitÚčetToolStripMenuItem.MouseMove
        Popis.Text = "Úprava hesla a avatara vašeho účtu"
    End Sub

    Private Sub ProgramToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgramToolStripMenuItem.Click

    End Sub
    Private Sub ProgramToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgramToolStripMenuItem.MouseMove
        Popis.Text = ""

    End Sub

    Private Sub ZobrazitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZobrazitToolStripMenuItem.Click

    End Sub
    Private Sub ZobrazitToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ZobrazitToolStripMenuItem.MouseMove
        Popis.Text = ""

    End Sub

    Private Sub NápovědaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NápovědaToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Popis.Text = ""

    End Sub

    ''' <summary>
    ''' Opens Form12, the same form as the UpravitÚčet menu item.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form12.Show()
    End Sub


    ''' <summary>
    ''' Form3 is shown before this form closes, so its window is already up when Form1 goes away.
    ''' The variant without saving differs only in also setting Label41.
    ''' </summary>
    Private Sub OdhlásitSeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OdhlásitSeToolStripMenuItem.Click
        Form3.Show()
        Me.Close()
    End Sub


    Private Sub JednoduchýTestToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles JednoduchýTestToolStripMenuItem1.Click
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Opens Form8 with whatever tab it last had selected. The settings menu item and the split
    ''' button also open Form8 but choose a tab.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form8.Show()

    End Sub

    ''' <summary>
    ''' Same action as OdhlásitSeToolStripMenuItem_Click: show Form3, then close this form.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form3.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same action as UkončitToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form9.Show()
    End Sub

    ''' <summary>
    ''' Turns playback off. It stores "prehravani" = "ne", checks this item and unchecks MenuNastav
    ''' so that only one of the pair is checked, then pauses WMP1.
    ''' </summary>
    Private Sub MenuNeprehravat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveSetting(Application.ProductName, (Label1.Text), "prehravani", "ne")
        MenuNeprehravat.Checked = True
        MenuNastav.Checked = False
        WMP1.Ctlcontrols.pause()

    End Sub

    Private Sub MenuSoubor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Turns playback on, but only if MenuNastav is currently unchecked; clicking it while checked
    ''' does nothing at all. It stores "prehravani" = "ano", chooses a source for WMP1 from the
    ''' saved settings, and starts playback.
    ''' </summary>
    Private Sub MenuNastav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MenuNastav.Checked = False Then
            MenuNeprehravat.Checked = False
            MenuNastav.Checked = True
            SaveSetting(Application.ProductName, (Label1.Text), "prehravani", "ano")
            ' The "zdroj" key defaults to "soubor", so with nothing stored the custom-file branch
            ' below is taken.
            If (GetSetting(Application.ProductName, (Label1.Text), "zdroj", "soubor")) = "preddef" Then
                ' Each test reads "hudba" again, defaulting to "hudba1", and at most one test can
                ' match. For example, a stored "hudba3" sets the URL to Hudba3.mp3 inside
                ' Application.StartupPath. A stored value other than hudba1 through hudba6 matches
                ' none of the tests and leaves WMP1.URL as it was.
                If (GetSetting(Application.ProductName, (Label1.Text), "hudba", "hudba1")) = "hudba1" Then
                    WMP1.URL = Application.StartupPath + "\" + "Hudba1.mp3"
                End If
                If (GetSetting(Application.ProductName, (Label1.Text), "hudba", "hudba1")) = "hudba2" Then
                    WMP1.URL = Application.StartupPath + "\" + "Hudba2.mp3"
                End If
                If (GetSetting(Application.ProductName, (Label1.Text), "hudba", "hudba1")) = "hudba3" Then
                    WMP1.URL = Application.StartupPath + "\" + "Hudba3.mp3"
                End If
                If (GetSetting(Application.ProductName, (Label1.Text), "hudba", "hudba1")) = "hudba4" Then
                    WMP1.URL = Application.StartupPath + "\" + "Hudba4.mp3"
                End If
                If (GetSetting(Application.ProductName, (Label1.Text), "hudba", "hudba1")) = "hudba5" Then
                    WMP1.URL = Application.StartupPath + "\" + "Hudba5.mp3"
                End If
                If (GetSetting(Application.ProductName, (Label1.Text), "hudba", "hudba1")) = "hudba6" Then
                    WMP1.URL = Application.StartupPath + "\" + "Hudba6.mp3"
                End If
            Else
                ' With no "hudbasoubor" stored, the default empty string clears the URL, which the
                ' check below then reports.
                WMP1.URL = (GetSetting(Application.ProductName, (Label1.Text), "hudbasoubor", ""))
            End If
            ' The message only informs the user; play is still called afterwards whether or not a
            ' URL is set.
            If WMP1.URL = "" Then
                MsgBox("Žádná hudba není zvolena." + Chr(13) + "Pokud ji chcete vybrat, zvolte položku Podrobné nastavení.", MsgBoxStyle.Exclamation)
            End If
            WMP1.Ctlcontrols.play()
        End If
    End Sub

    ''' <summary>
    ''' Form8 is shown first and then switched to the tab at index 2, the third tab in its
    ''' TabControl.
    ''' </summary>
    Private Sub PodrobnéNastaveníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form8.Show()
        Form8.TabControl1.SelectedIndex = 2
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Form8.Show()
        ' The tab is chosen after Show, once Form8 is displayed.
        Form8.TabControl1.SelectedTab = Form8.TabPage3
    End Sub

    ''' <summary>
    ''' The same address goes into Form16's address box and into Web1.Navigate, so the box shows the
    ''' page being loaded.
    ''' </summary>
    Private Sub NavštívitDomovskouStránkuProgramuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form16.Show()
        Form16.ToolStripTextBox1.Text = "http://www.homepage.example"
        Form16.Web1.Navigate("http://www.homepage.example")
    End Sub

    ''' <summary>
    ''' Same pattern as the home page item: Form16's address box and browser are given one shared
    ''' address.
    ''' </summary>
    Private Sub NavštívitFórumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form16.Show()
        Form16.ToolStripTextBox1.Text = "http://forum.example/phpBB2/index.php"
        Form16.Web1.Navigate("http://forum.example/phpBB2/index.php")
    End Sub

    Private Sub ZazálohovatVýsledkyTestůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form17.Show()
    End Sub

    ''' <summary>
    ''' Each test menu item opens its own form through that form's default instance; the numbered
    ''' forms are not connected to one another here.
    ''' </summary>
    Private Sub PokročilýTetsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PokročilýTetsToolStripMenuItem.Click
        Form18.Show()

    End Sub

    Private Sub TěžkýTeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TěžkýTeToolStripMenuItem.Click
        Form21.Show()

    End Sub



    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form25.Show()

    End Sub



    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form26.Show()

    End Sub

    Private Sub TestOriginálníchPísmenekToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form27.Show()
    End Sub

    ''' <summary>
    ''' JednoduchýTestToolStripMenuItem opens Form30, whereas JednoduchýTestToolStripMenuItem1 opens
    ''' Form2.
    ''' </summary>
    Private Sub JednoduchýTestToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles JednoduchýTestToolStripMenuItem.Click
        Form30.Show()

    End Sub

    Private Sub PokročilýTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PokročilýTestToolStripMenuItem.Click
        Form33.Show()

    End Sub

    Private Sub TěžkýTestToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TěžkýTestToolStripMenuItem.Click
        Form36.Show()

    End Sub

    Private Sub TestOriginálníchPísmenekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestOriginálníchPísmenekToolStripMenuItem.Click
        Form39.Show()

    End Sub

    ''' <summary>
    ''' Opens Form42 without touching the stored test texts here; any erasing happens in that form.
    ''' </summary>
    Private Sub VymazatVýsledkyTestůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form42.Show()
    End Sub



    ''' <summary>
    ''' Empty, so edits in RichTextBox2 trigger nothing on this form.
    ''' </summary>
    Private Sub RichTextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
