' Main window that keeps per-account state in Visual Basic registry settings, all under the
' section named by Label1.Text. Load restores the test boxes, the selected tests, music, startup
' windows and skin colour table, and Shown then applies the view, menu style and shortcuts through
' PouzitNastaveni. FormClosing closes the other windows and, only when Label41 reads "ano", writes
' the same keys back, so the key names used on both sides must stay in step. Moving the mouse over
' a test panel shows that test's title and description. Under the classic skin it also recolours
' the panels so that only the last panel hovered stands out.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its visibility is stored as "nastroj" on closing, and its render mode follows the "styl"
    ''' setting in PouzitNastaveni.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' Its visibility is stored as "stav"; the two labels below are rewritten on every Timer2 tick.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' Holds the current time and StatusLabel2 the long date, both formatted with the current
    ''' culture.
    ''' </summary>
    Friend WithEvents StatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Shows the account avatar, whose path is read from the "avatar" key on load and again on
    ''' every timer tick.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The description box; its visibility is stored as "popis" and switched by MenuPopis.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Closing runs in two phases: the other windows are closed first, and then the per-account
    ''' settings are written. When Label41 is anything other than "ano", nothing is saved, and the
    ''' next Load reads whatever an earlier session left.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Form10.Close()
        Form11.Close()
        Form12.Close()
        Form15.Close()
        Form16.Close()
        Form17.Close()
        Form20.Close()
        Form26.Close()
        Form25.Close()
        Form42.Close()
        Form43.Close()
        Form47.Close()
        Form51.Close()
        Form4.Close()
        Form6.Close()
        Form7.Close()
        Form8.Close()
        Form9.Close()
        ' Every key below goes to the same section, so a different Label1.Text at close time would
        ' store the values under another account.
        If Label41.Text = "ano" Then
            ' The position is written only when "pozice" is "ano", which is the same condition
            ' Load checks before it restores "cislopozice".
            If GetSetting(Application.ProductName, Label1.Text, "pozice", "ne") = "ano" Then
                ' The Double position is stored as text, and Load turns it back with CDbl. Both
                ' conversions use the current culture, so a value such as 83.5 seconds round-trips
                ' on the same machine.
                SaveSetting(Application.ProductName, Label1.Text, "cislopozice", WMP1.Ctlcontrols.currentPosition)
            End If
            ' Each visibility is saved as "ano" or "ne". PouzitNastaveni treats any value other
            ' than "ano" as hidden.
            If ToolStrip1.Visible = True Then
                SaveSetting(Application.ProductName, Label1.Text, "nastroj", "ano")
            Else
                SaveSetting(Application.ProductName, Label1.Text, "nastroj", "ne")
            End If
            If StatusStrip1.Visible = True Then
                SaveSetting(Application.ProductName, Label1.Text, "stav", "ano")
            Else
                SaveSetting(Application.ProductName, Label1.Text, "stav", "ne")
            End If
            If GroupBox2.Visible = True Then
                SaveSetting(Application.ProductName, Label1.Text, "popis", "ano")
            Else
                SaveSetting(Application.ProductName, Label1.Text, "popis", "ne")
            End If
            ' The combo texts are saved by display text, not by index, so renaming a list item
            ' orphans the saved choice.
            SaveSetting(Application.ProductName, Label1.Text, "test-s", ComboBox2.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test-p", ComboBox1.Text)
            ' The key-to-box pairing is not sequential: test1 is TextBox1/2, test2 is TextBox4/3,
            ' test5 is TextBox20/19 and test8 is TextBox14/13. Load must use exactly the same
            ' pairs, and TextBox9 to TextBox12 are not stored at all.
            SaveSetting(Application.ProductName, Label1.Text, "test1a", TextBox1.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test1b", TextBox2.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test2a", TextBox4.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test2b", TextBox3.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test3a", TextBox6.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test3b", TextBox5.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test4a", TextBox8.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test4b", TextBox7.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test5a", TextBox20.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test5b", TextBox19.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test6a", TextBox18.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test6b", TextBox17.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test7a", TextBox16.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test7b", TextBox15.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test8a", TextBox14.Text)
            SaveSetting(Application.ProductName, Label1.Text, "test8b", TextBox13.Text)
        End If
    End Sub
    Private Sub Form1_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs)
    End Sub
    ''' <summary>
    ''' Loads the avatar, sets the background media to repeat, and restores the account's view,
    ''' scores, music and skin.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.ImageLocation = GetSetting(Application.ProductName, Label1.Text, "avatar", "")
        WMP1.settings.playCount = 999999999
        ' The rest reads back what FormClosing saves; the view, style and shortcuts follow once the form
        ' is shown (Form1_Shown).
        TextBox1.Text = GetSetting(Application.ProductName, Label1.Text, "test1a", TextBox1.Text)
        TextBox2.Text = GetSetting(Application.ProductName, Label1.Text, "test1b", TextBox2.Text)
        TextBox4.Text = GetSetting(Application.ProductName, Label1.Text, "test2a", TextBox4.Text)
        TextBox3.Text = GetSetting(Application.ProductName, Label1.Text, "test2b", TextBox3.Text)
        TextBox6.Text = GetSetting(Application.ProductName, Label1.Text, "test3a", TextBox6.Text)
        TextBox5.Text = GetSetting(Application.ProductName, Label1.Text, "test3b", TextBox5.Text)
        TextBox8.Text = GetSetting(Application.ProductName, Label1.Text, "test4a", TextBox8.Text)
        TextBox7.Text = GetSetting(Application.ProductName, Label1.Text, "test4b", TextBox7.Text)
        TextBox20.Text = GetSetting(Application.ProductName, Label1.Text, "test5a", TextBox20.Text)
        TextBox19.Text = GetSetting(Application.ProductName, Label1.Text, "test5b", TextBox19.Text)
        TextBox18.Text = GetSetting(Application.ProductName, Label1.Text, "test6a", TextBox18.Text)
        TextBox17.Text = GetSetting(Application.ProductName, Label1.Text, "test6b", TextBox17.Text)
        TextBox16.Text = GetSetting(Application.ProductName, Label1.Text, "test7a", TextBox16.Text)
        TextBox15.Text = GetSetting(Application.ProductName, Label1.Text, "test7b", TextBox15.Text)
        TextBox14.Text = GetSetting(Application.ProductName, Label1.Text, "test8a", TextBox14.Text)
        TextBox13.Text = GetSetting(Application.ProductName, Label1.Text, "test8b", TextBox13.Text)
        ' Setting the text selects the matching item, whose handler shows that test's scores.
        ComboBox2.Text = GetSetting(Application.ProductName, Label1.Text, "test-s", ComboBox2.Text)
        ComboBox1.Text = GetSetting(Application.ProductName, Label1.Text, "test-p", ComboBox1.Text)
        ' Music starts as the Hudba menu starts it, at the volume and position the settings keep.
        WMP1.settings.volume = CInt(GetSetting(Application.ProductName, Label1.Text, "hlasitost", "50"))
        If GetSetting(Application.ProductName, Label1.Text, "prehravani", "ne") = "ano" Then
            ' The item is cleared before its handler runs, so the handler always starts from an
            ' unchecked item whatever the designer set. Passing Nothing for sender and e means
            ' these handlers must not rely on either argument.
            MenuNastav.Checked = False
            MenuNastav_Click(Nothing, Nothing)
            ' The position is restored only after playback has been started by the handler. A
            ' missing "cislopozice" gives 0, the start of the media.
            If GetSetting(Application.ProductName, Label1.Text, "pozice", "ne") = "ano" Then WMP1.Ctlcontrols.currentPosition = CDbl(GetSetting(Application.ProductName, Label1.Text, "cislopozice", "0"))
        Else
            ' With "prehravani" missing or set to anything other than "ano", the no-music handler
            ' runs instead.
            MenuNeprehravat_Click(Nothing, Nothing)
        End If
        ' Both windows open when their key is missing, because the default is "ano". Any other
        ' stored value keeps them closed. FormClosing closes both.
        If GetSetting(Application.ProductName, Label1.Text, "viteze", "ano") = "ano" Then Form9.Show()
        If GetSetting(Application.ProductName, Label1.Text, "aktualizace", "ano") = "ano" Then Form10.Show()
        ' The chosen skin's colour table goes into RTF4, where the other forms read it. The classic
        ' skin keeps the designer colours; a built-in one is StartupPath\skin_<colour>.psk (e.g.
        ' "Modrý" is skin_modry.psk). A missing or unreadable file leaves RTF4 empty.
        On Error Resume Next
        ' Any "skin_zpusob" other than "preddef" means a user file whose full path is taken from
        ' "skin_soubor".
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") <> "preddef" Then
            RTF4.LoadFile(GetSetting(Application.ProductName, Label1.Text, "skin_soubor", ""))
        ElseIf GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") <> "Klasický (výchozí)" Then
            ' Only ý, č and ž are folded to plain letters after lower-casing, so a name such as
            ' "Černý" becomes skin_cerny.psk. Any other accented letter stays in the file name.
            RTF4.LoadFile(Application.StartupPath & "\skin_" & LCase(GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "")).Replace("ý", "y").Replace("č", "c").Replace("ž", "z") & ".psk")
        End If
    End Sub
    ''' <summary>
    ''' Applies once the form is shown what Nastavení saves for this window: under Mono a description box
    ''' hidden before that lands off the window when it is shown again.
    ''' </summary>
    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        PouzitNastaveni()
    End Sub
    ''' <summary>
    ''' Applies the saved menu style (styl), view (nastroj, stav, popis) and menu shortcuts (zkratka1..16).
    ''' Form1_Shown, Nastavení's save and the guide's Dokončit call it. Each View item's handler flips the
    ''' state it finds, so the item is first set to the opposite of the saved value.
    ''' </summary>
    Friend Sub PouzitNastaveni()
        ' "ano" gives the plain system look to both strips. Anything else, or no key, uses
        ' ManagerRenderMode, which draws with the renderer that ToolStripManager holds.
        If GetSetting(Application.ProductName, Label1.Text, "styl", "ne") = "ano" Then
            MenuStrip1.RenderMode = ToolStripRenderMode.System
            ToolStrip1.RenderMode = ToolStripRenderMode.System
        Else
            MenuStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
            ToolStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
        End If
        ' If the saved "nastroj" is "ne", the item is set to checked, and the handler then flips
        ' it to the hidden state. A missing key gives "ano", so the item starts unchecked and the
        ' toolbar ends up shown.
        MenuNastroj.Checked = GetSetting(Application.ProductName, Label1.Text, "nastroj", "ano") <> "ano"
        MenuNastroj_Click(Nothing, Nothing)
        MenuStav.Checked = GetSetting(Application.ProductName, Label1.Text, "stav", "ano") <> "ano"
        MenuStav_Click(Nothing, Nothing)
        MenuPopis.Checked = GetSetting(Application.ProductName, Label1.Text, "popis", "ano") <> "ano"
        MenuPopis_Click(Nothing, Nothing)
        ' The items that Nastavení lists, in its order and with its defaults; "Žádná zkratka" is none.
        Dim polozky() As ToolStripMenuItem = {SpustitPrůvodceProgramemPísmenkaToolStripMenuItem, UpravitÚčetToolStripMenuItem, SmazatÚčetToolStripMenuItem, UložitUživatelskáNastaveníToolStripMenuItem, OdhlásitSeBezUloženíNastaveníToolStripMenuItem, UkončitProgramBezUloženíNastaveníToolStripMenuItem, NastaveníToolStripMenuItem, OdhlásitSeToolStripMenuItem, UkončitToolStripMenuItem, MenuNastroj, MenuStav, MenuPopis, TémataNápovědyToolStripMenuItem, LicenčníUjednáníToolStripMenuItem, VyhledatAktualizaceToolStripMenuItem, OProgramuToolStripMenuItem}
        ' The bound 15 must match both the 16 items above and the 16 defaults in Choose. A new
        ' item needs all three changed.
        For i As Integer = 0 To 15
            ' Choose is 1-based, hence i + 1. The defaults give Ctrl+P to the first item, Ctrl+N
            ' to the seventh, Alt+F4 to the ninth and F1 to the thirteenth; the others default to
            ' none.
            Dim zkratka As String = GetSetting(Application.ProductName, Label1.Text, "zkratka" & (i + 1), Choose(i + 1, "Ctrl+P", "", "", "", "", "", "Ctrl+N", "", "Alt+F4", "", "", "", "F1", "", "", ""))
            ' Both an empty value and the literal "Žádná zkratka" clear the shortcut.
            If zkratka = "" Or zkratka = "Žádná zkratka" Then
                polozky(i).ShortcutKeys = Keys.None
            Else
                ' KeysConverter turns text such as "Ctrl+N" into Keys.Control Or Keys.N. Text it
                ' cannot parse raises an exception, and no handler here catches it.
                polozky(i).ShortcutKeys = New KeysConverter().ConvertFromString(zkratka)
            End If
        Next
    End Sub
    ''' <summary>
    ''' This handles Timer2 despite its name. The tick rate comes from the timer's Interval, which
    ''' is set elsewhere.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        StatusLabel1.Text = Format(Now, "Short Time")
        StatusLabel2.Text = Format(Now, "Long Date")
        ' The avatar path is re-read on every tick, so a new avatar saved by another window
        ' appears without a restart.
        PictureBox1.ImageLocation = GetSetting(Application.ProductName, Label1.Text, "avatar", "")
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form2.Show()
    End Sub
    ''' <summary>
    ''' Every panel handler follows this shape: it sets the title and description, and then
    ''' recolours only under the classic skin. Under any other skin the colours the skin applied are
    ''' left alone.
    ''' </summary>
    Private Sub Panel12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel12.MouseMove
        Label38.Text = "Písmena - jednoduchá konfigurace"
        RichTextBox1.Text = "Databáze obsahuje pouze malá písmena bez háčků a čárek. Vhodné jen pro absolutní začátečníky."
        ' And evaluates both settings reads on every mouse move. Either a user skin file or a
        ' non-classic built-in skin skips the recolouring.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' The hovered panel and its two boxes get the highlight colour. LightBlue marks the
            ' letter tests (Panel8 to Panel12), and Bisque marks the word tests (Panel3 and
            ' Panel4).
            Panel12.BackColor = Color.LightBlue
            TextBox20.BackColor = Color.LightBlue
            TextBox19.BackColor = Color.LightBlue
            ' Every other panel is reset to its group colour: PeachPuff for Panel3 to Panel7 and
            ' SkyBlue for Panel8 to Panel12. This way only the last panel hovered stays
            ' highlighted. No MouseLeave handler is wired, so the highlight remains after the
            ' pointer leaves.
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
    Private Sub Panel12_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    ''' <summary>
    ''' This is the same pattern as Panel12, with Panel11 and TextBox17/18 highlighted. Each handler
    ''' lists every other panel and box by hand, so a new panel must be added to all of them.
    ''' </summary>
    Private Sub Panel11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel11.MouseMove
        Label38.Text = "Písmena - středně těžká konfigurace"
        RichTextBox1.Text = "Test obsahuje jen malá písmena, ale objevují se i čárky a háčky. Všední trénink středně pokročilého uživatele."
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
    Private Sub Panel11_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    Private Sub Panel10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' This highlights Panel10 with TextBox15/16 and resets the rest, including Panel11 and
    ''' Panel12.
    ''' </summary>
    Private Sub Panel10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel10.MouseMove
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
    Private Sub Panel10_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    ''' <summary>
    ''' This highlights Panel8 with TextBox11/12. These are the boxes of the test whose scores
    ''' FormClosing does not store.
    ''' </summary>
    Private Sub Panel8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel8.MouseMove
        Label38.Text = "Písmena - uživatelsky definovaná konfigurace"
        RichTextBox1.Text = "Plně konfigurovatelný test. Lze měnit jeho databázi písmen, stejně tak jako časový limit."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel8.BackColor = Color.LightBlue
            TextBox12.BackColor = Color.LightBlue
            TextBox11.BackColor = Color.LightBlue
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
        End If
    End Sub
    Private Sub Panel8_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    ''' <summary>
    ''' This highlights Panel9 with TextBox13/14 and resets Panel8 and Panel10 to Panel12 to
    ''' SkyBlue.
    ''' </summary>
    Private Sub Panel9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel9.MouseMove
        Label38.Text = "Písmena - konfigurace původních Písmenek"
        RichTextBox1.Text = "Test naprosto identický s testem písmen v původním programu Písmenka, ze kterého Písmenka Pro vycházejí. Jeho databáze obsahuje písmena ze všech konfigurací."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel9.BackColor = Color.LightBlue
            TextBox14.BackColor = Color.LightBlue
            TextBox13.BackColor = Color.LightBlue
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff
            Panel8.BackColor = Color.SkyBlue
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
            TextBox11.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
        End If
    End Sub
    Private Sub Panel9_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    ''' <summary>
    ''' This is a word test, so its highlight is Bisque rather than LightBlue. Its reset list names
    ''' Panel4 to Panel7 but not Panel3 itself.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Label38.Text = "Slova - jednoduchá konfigurace"
        RichTextBox1.Text = "Slova v databázi testu jsou kratší a neobsahují diakritiku. Nevhodné pro uživatele obeznámenější s psaním na klávesnici."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' TextBox1/2 are the test1a and test1b boxes that are saved on closing.
            Panel3.BackColor = Color.Bisque
            TextBox1.BackColor = Color.Bisque
            TextBox2.BackColor = Color.Bisque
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
        End If
    End Sub
    Private Sub Panel3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    ''' <summary>
    ''' This highlights Panel4 with TextBox3/4, the test2 pair, and resets Panel3 and Panel5 to
    ''' Panel7 to PeachPuff.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Label38.Text = "Slova - středně těžká konfigurace"
        RichTextBox1.Text = "Tento test pro středně pokročilé uživatele již obsahuje diakritiku, ale nikoliv ještě delší slova."
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel4.BackColor = Color.Bisque
            TextBox3.BackColor = Color.Bisque
            TextBox4.BackColor = Color.Bisque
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
        End If
    End Sub
    Private Sub Panel4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    Private Sub Panel5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

End Class
