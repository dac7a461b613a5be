' The main window's menu, toolbar and hover-hint handlers, plus the commands that save per-section
' settings and control background music. Most handlers either open another form through its
' default instance or write a one-line hint into Popis when the pointer moves over an item. The
' view toggles for ToolStrip1, StatusStrip1 and GroupBox2 flip visibility and check mark together.
' They store "ano" or "ne" with SaveSetting under the section named by Label1.Text, and the save
' command writes those same keys again along with the test result boxes. The music commands record
' the playback choice and pick WMP1's source from stored settings. The two "without saving"
' commands put "ne" into Label41 before closing, so code that runs during closing can see it.
Option Explicit On
Option Strict On

Imports System.IO.File
Imports System.IO.Directory
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Media

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles MenuNastroj.Click, MenuStav.Click and matching MouseMove
    ''' clauses further down attach to these items; without it those Handles clauses would not
    ''' compile.
    ''' </summary>
    Friend WithEvents MenuNastroj As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStav As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

#Region "Zobrazení okna aktualizace"

    Private Sub VyhledatAktualizaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VyhledatAktualizaceToolStripMenuItem.Click
        ' Label2 is set before Show(), so Form10's Load already sees "ne".
        Form10.Label2.Text = "ne"
        ' Form10 is reached through its default instance, so later clicks reuse the same form
        ' while it is still open instead of creating a second window; once closed, the next access
        ' builds a fresh instance and Label2 is set again first.
        Form10.Show()
    End Sub

#End Region

#Region "Listview - není vybrán žádný test"
    ''' <summary>
    ''' Hovering over ListView3 puts the description area back to its "no test selected" placeholder
    ''' and, under the classic predefined skin only, repaints the result panels and boxes in their
    ''' default colours. It runs on every mouse move, so each small movement costs two GetSetting
    ''' reads.
    ''' </summary>
    Private Sub ListView3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView3.MouseMove
        RichTextBox1.Text = "Není vybrán žádný test."
        Label38.Text = "Popis zvoleného testu"
        ' Both reads fall back to exactly the values tested for, so a section with neither key
        ' stored counts as the classic predefined skin and gets the reset. Because the operator is
        ' And rather than AndAlso, both settings are read even when the first comparison is
        ' already false. Any other skin choice leaves whatever colours are currently applied.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            ' Peach group: Panel3–Panel7 and TextBox1–TextBox10; blue group: Panel8–Panel12 and
            ' TextBox11–TextBox20. The order of the assignments does not matter, only that each
            ' control lands in its group.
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
    ''' Changing the selection does not touch the description; only hovering resets it.
    ''' </summary>
    Private Sub ListView3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView3.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' A line-for-line copy of the ListView3 handler, so any change to the placeholder text, the
    ''' skin test or the reset colours must be made in both places to keep the two lists behaving
    ''' alike.
    ''' </summary>
    Private Sub ListView2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView2.MouseMove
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

    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.SelectedIndexChanged

    End Sub
#End Region

#Region "ToolStrip a nápověda"
    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub ToolStrip1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub MenuStrip1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuStrip1.MouseMove

    End Sub
    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    End Sub

    Private Sub SpustitPrůvodceProgramemPísmenkaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpustitPrůvodceProgramemPísmenkaToolStripMenuItem.Click
        ' ToolStripButton1 opens the same Form25 instance, so the menu item and the toolbar button
        ' lead to one shared window.
        Form25.Show()
    End Sub

    ''' <summary>
    ''' Hover hints work by each item's MouseMove writing its own line into Popis. The text stays
    ''' until another handler replaces it, which is why several group items below write an empty
    ''' string on hover.
    ''' </summary>
    Private Sub SpustitPrůvodceProgramemPísmenkaToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SpustitPrůvodceProgramemPísmenkaToolStripMenuItem.MouseMove
        Popis.Text = "Průvodce vás provede základními funkcemi programu Písmenka"
    End Sub

    Private Sub UpravitÚčetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpravitÚčetToolStripMenuItem.Click
        Form12.Show()
    End Sub

    Private Sub SmazatÚčetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmazatÚčetToolStripMenuItem.Click
        ' The "sekundar" marker goes into Form6.Label6 before Show, so it is already in place when
        ' Form6 loads and can be read there.
        Form6.Label6.Text = "sekundar"
        Form6.Show()
    End Sub

    Private Sub SmazatÚčetToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SmazatÚčetToolStripMenuItem.MouseMove
        Popis.Text = "Smazání vašeho účtu"
    End Sub

    ''' <summary>
    ''' Saves view state and test results under the Label1.Text section. The three view flags use
    ''' the same keys and "ano"/"ne" values that MenuNastroj, MenuStav and MenuPopis write when
    ''' toggled, so this part only confirms what the toggles have already stored. Each flag is
    ''' derived from the control's current Visible value rather than from the menu check mark.
    ''' </summary>
    Private Sub UložitUživatelskáNastaveníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UložitUživatelskáNastaveníToolStripMenuItem.Click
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

        ' The key pairs are crossed from test 2 on: "test2a" takes TextBox4 and "test2b" takes
        ' TextBox3, and so on, as in FormClosing. Test 1 follows box order. Code that reads these
        ' keys back has to use the same pairing.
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
        ' ComboBox2 feeds "test-s" and ComboBox1 feeds "test-p", so code that reads these keys
        ' back must assign them to the same boxes.
        SaveSetting(Application.ProductName, Label1.Text, "test-s", ComboBox2.Text)
        SaveSetting(Application.ProductName, Label1.Text, "test-p", ComboBox1.Text)
    End Sub

    Private Sub UložitUživatelskáNastaveníToolStripMenuItem_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UložitUživatelskáNastaveníToolStripMenuItem.MouseLeave
    End Sub

    Private Sub UložitUživatelskáNastaveníToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UložitUživatelskáNastaveníToolStripMenuItem.MouseMove
        Popis.Text = "Uloží dosud neuložené výsledky testů"
    End Sub

    Private Sub OdhlásitSeBezUloženíNastaveníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OdhlásitSeBezUloženíNastaveníToolStripMenuItem.Click
        ' Label41 is set before Me.Close, so anything that runs while this form closes reads "ne".
        ' Form3 is shown first, so it is already open when this window goes away.
        Label41.Text = "ne"
        Form3.Show()
        Me.Close()
    End Sub

    Private Sub OdhlásitSeBezUloženíNastaveníToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OdhlásitSeBezUloženíNastaveníToolStripMenuItem.MouseMove
        Popis.Text = "Odhlásí aktuálně přihlášeného uživatele bez uložení nastavení"
    End Sub

    Private Sub UkončitProgramBezUloženíNastaveníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UkončitProgramBezUloženíNastaveníToolStripMenuItem.Click
        ' Same marker as the log-out variant but no Form3, so closing this window is the whole
        ' action.
        Label41.Text = "ne"
        Me.Close()
    End Sub

    Private Sub UkončitProgramBezUloženíNastaveníToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UkončitProgramBezUloženíNastaveníToolStripMenuItem.MouseMove
        Popis.Text = "Ukončí Písmenka bez uložení nastavení"
    End Sub

    Private Sub NastaveníToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NastaveníToolStripMenuItem.MouseMove
        Popis.Text = "Otevře formulář s pokročilým nastavením programu"
    End Sub

    Private Sub OdhlásitSeToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OdhlásitSeToolStripMenuItem.MouseMove
        Popis.Text = "Odhlásí aktuálně přihlášeného uživatele"
    End Sub
    Private Sub UkončitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UkončitToolStripMenuItem.Click
        ' The plain exit leaves Label41 untouched, and that is the only difference from the
        ' "without saving" exit above.
        Me.Close()
    End Sub

    Private Sub UkončitToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UkončitToolStripMenuItem.MouseMove
        Popis.Text = "Ukončí Písmenka"
    End Sub


    Private Sub MenuNastroj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuNastroj.Click
        ' The check mark mirrors toolbar visibility. A click flips both and saves right away. For
        ' example, if the item is checked, the toolbar is hidden, the mark cleared and "nastroj"
        ' stored as "ne", so the choice persists even if the save command is never used.
        If MenuNastroj.Checked = True Then
            ToolStrip1.Visible = False
            MenuNastroj.Checked = False
            SaveSetting(Application.ProductName, Label1.Text, "nastroj", "ne")
        ElseIf MenuNastroj.Checked = False Then
            ToolStrip1.Visible = True
            MenuNastroj.Checked = True
            SaveSetting(Application.ProductName, Label1.Text, "nastroj", "ano")
        Else

        End If

    End Sub

    Private Sub MenuNastroj_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuNastroj.MouseMove
        ' The hint describes what a click would do: a checked item offers to hide the toolbar, an
        ' unchecked one to show it.
        If MenuNastroj.Checked = True Then
            Popis.Text = "Skryje panel nástrojů"
        End If
        If MenuNastroj.Checked = False Then
            Popis.Text = "Zobrazí panel nástrojů"
        End If
    End Sub

    Private Sub MenuStav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuStav.Click
        ' Same toggle pattern as MenuNastroj, applied to StatusStrip1 and stored under "stav".
        If MenuStav.Checked = True Then
            StatusStrip1.Visible = False
            MenuStav.Checked = False
            SaveSetting(Application.ProductName, Label1.Text, "stav", "ne")
        ElseIf MenuStav.Checked = False Then
            StatusStrip1.Visible = True
            MenuStav.Checked = True
            SaveSetting(Application.ProductName, Label1.Text, "stav", "ano")
        Else

        End If

    End Sub

    Private Sub MenuStav_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuStav.MouseMove
        ' Hint text follows the current check state, as in MenuNastroj_MouseMove.
        If MenuStav.Checked = True Then
            Popis.Text = "Skryje stavový řádek"
        End If
        If MenuStav.Checked = False Then
            Popis.Text = "Zobrazí stavový řádek"
        End If
    End Sub

    Private Sub MenuPopis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPopis.Click

        ' Toggles GroupBox2 under the "popis" key and also resizes the window to fixed heights:
        ' 646 when shown and 565 when hidden, a difference of 81 pixels. Any height the user set
        ' by dragging is overwritten on every toggle.
        If MenuPopis.Checked = True Then
            GroupBox2.Visible = False
            MenuPopis.Checked = False
            SaveSetting(Application.ProductName, Label1.Text, "popis", "ne")
            Me.Height = 565
        ElseIf MenuPopis.Checked = False Then
            GroupBox2.Visible = True
            MenuPopis.Checked = True
            SaveSetting(Application.ProductName, Label1.Text, "popis", "ano")
            Me.Height = 646
        Else

        End If
    End Sub

    Private Sub MenuPopis_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuPopis.MouseMove
        ' The check mark here reflects GroupBox2's visibility, so the hint offers the opposite
        ' action.
        If MenuPopis.Checked = True Then
            Popis.Text = "Skryje popis testu"
        End If
        If MenuPopis.Checked = False Then
            Popis.Text = "Zobrazí popis testu"
        End If
    End Sub

    Private Sub TémataNápovědyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TémataNápovědyToolStripMenuItem.Click
        ' ToolStripButton6 opens the same Form26 instance.
        Form26.Show()
    End Sub

    Private Sub LicenčníUjednáníToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LicenčníUjednáníToolStripMenuItem.MouseMove
        Popis.Text = "Zobrazí formulář s užitečnými tipy"
    End Sub

    Private Sub VyhledatAktualizaceToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VyhledatAktualizaceToolStripMenuItem.MouseMove
        Popis.Text = "Zobrazí internetovou stránku s novými verzemi Písmenek"
    End Sub

    Private Sub OProgramuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OProgramuToolStripMenuItem.Click
        Form15.Show()
    End Sub

    Private Sub OProgramuToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OProgramuToolStripMenuItem.MouseMove
        Popis.Text = "Zobrazí stručné informace o programu Písmenka"
    End Sub
    Private Sub TémataNápovědyToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TémataNápovědyToolStripMenuItem.MouseMove
        Popis.Text = "Zobrazí podrobnou nápovědu programu Písmenka"
    End Sub


    Private Sub TestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestToolStripMenuItem.Click

    End Sub

    Private Sub TestToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TestToolStripMenuItem.MouseMove
        ' Group items blank Popis on hover so the hint of the last item visited doesn't stay on
        ' screen while the pointer is over a heading.
        Popis.Text = ""
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

    End Sub

    Private Sub ToolStripMenuItem1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem1.MouseMove
        Popis.Text = ""
    End Sub

    Private Sub UloženíNastaveníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UloženíNastaveníToolStripMenuItem.Click

    End Sub

    Private Sub UloženíNastaveníToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UloženíNastaveníToolStripMenuItem.MouseMove
        Popis.Text = ""
    End Sub

    Private Sub SlovaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlovaToolStripMenuItem.Click

    End Sub

    Private Sub SlovaToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SlovaToolStripMenuItem.MouseMove
        Popis.Text = "Výběr testů písmen"
    End Sub

    Private Sub PísmenaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PísmenaToolStripMenuItem.Click

    End Sub

    Private Sub PísmenaToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PísmenaToolStripMenuItem.MouseMove
        Popis.Text = "Výběr testů slov"
    End Sub


    Private Sub UpravitÚčetToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UpravitÚčetToolStripMenuItem.MouseMove
        Popis.Text = "Úprava hesla a avatara vašeho účtu"
    End Sub

    Private Sub ProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramToolStripMenuItem.Click

    End Sub

    Private Sub ProgramToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgramToolStripMenuItem.MouseMove
        Popis.Text = ""
    End Sub

    Private Sub ZobrazitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZobrazitToolStripMenuItem.Click

    End Sub


    Private Sub ZobrazitToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ZobrazitToolStripMenuItem.MouseMove
        Popis.Text = ""
    End Sub

    Private Sub NápovědaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NápovědaToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NápovědaToolStripMenuItem.MouseMove
        Popis.Text = ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Button3 opens the same Form12 instance as UpravitÚčet in the menu.
        Form12.Show()
    End Sub

    Private Sub OdhlásitSeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OdhlásitSeToolStripMenuItem.Click
        ' Unlike the "without saving" log-out, this leaves Label41 holding whatever value it
        ' already had before Me.Close.
        Form3.Show()
        Me.Close()
    End Sub

    Private Sub JednoduchýTestToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JednoduchýTestToolStripMenuItem1.Click
        ' JednoduchýTestToolStripMenuItem1 opens Form2, while the similarly named
        ' JednoduchýTestToolStripMenuItem further down opens Form30; the trailing 1 is the only
        ' thing telling them apart.
        Form2.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Opens Form8 on whichever tab it last showed or starts on, unlike the music settings
        ' entry points, which switch to index 2.
        Form8.Show()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Toolbar equivalent of OdhlásitSe: Form3 is shown first, then this window closes, with
        ' Label41 left unchanged.
        Form3.Show()
        Me.Close()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Toolbar exit, identical to UkončitToolStripMenuItem.
        Me.Close()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Form9.Show()
    End Sub

#End Region

#Region "Hudba"

    ''' <summary>
    ''' Turning music off stores "prehravani" as "ne", makes the two menu marks exclusive and pauses
    ''' WMP1 rather than clearing its URL. It runs even when music is already off.
    ''' </summary>
    Private Sub MenuNeprehravat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuNeprehravat.Click
        SaveSetting(Application.ProductName, Label1.Text, "prehravani", "ne")
        MenuNeprehravat.Checked = True
        MenuNastav.Checked = False
        WMP1.Ctlcontrols.pause()

    End Sub

    Private Sub MenuSoubor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuNastav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuNastav.Click
        ' Acts only when the item is unchecked, so clicking it while music is already on neither
        ' reloads nor restarts the track.
        If MenuNastav.Checked = False Then
            MenuNeprehravat.Checked = False
            MenuNastav.Checked = True
            SaveSetting(Application.ProductName, Label1.Text, "prehravani", "ano")
            ' "zdroj" falls back to "soubor", so only an explicitly stored "preddef" selects a
            ' bundled track. Any other value, including a missing key, takes the path stored under
            ' "hudbasoubor".
            If GetSetting(Application.ProductName, Label1.Text, "zdroj", "soubor") = "preddef" Then
                ' "hudba" falls back to "hudba1". For example, a stored "hudba3" gives StartupPath
                ' + "\Hudba3.mp3". A value outside hudba1–hudba6 matches none of the six tests,
                ' and WMP1.URL keeps the value it had before. Each test reads the setting again.
                If GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") = "hudba1" Then
                    WMP1.URL = Application.StartupPath + "\Hudba1.mp3"
                End If
                If GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") = "hudba2" Then
                    WMP1.URL = Application.StartupPath + "\Hudba2.mp3"
                End If
                If GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") = "hudba3" Then
                    WMP1.URL = Application.StartupPath + "\Hudba3.mp3"
                End If
                If GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") = "hudba4" Then
                    WMP1.URL = Application.StartupPath + "\Hudba4.mp3"
                End If
                If GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") = "hudba5" Then
                    WMP1.URL = Application.StartupPath + "\Hudba5.mp3"
                End If
                If GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") = "hudba6" Then
                    WMP1.URL = Application.StartupPath + "\Hudba6.mp3"
                End If
            Else
                ' The stored path is used as it is, with no check that the file exists.
                WMP1.URL = GetSetting(Application.ProductName, Label1.Text, "hudbasoubor", "")
            End If
            ' The message sends the user to Podrobné nastavení, which opens Form8 on tab index 2.
            If WMP1.URL = "" Then MsgBox("Žádná hudba není zvolena." + vbCr + "Pokud ji chcete vybrat, zvolte položku Podrobné nastavení.", MsgBoxStyle.Exclamation)
            WMP1.Ctlcontrols.play()

        End If
    End Sub

    Private Sub PodrobnéNastaveníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PodrobnéNastaveníToolStripMenuItem.Click
        ' Index 2 is the third tab, because TabControl indices start at zero. Accessing Form8
        ' creates its default instance if needed, so the tab can be selected right after Show.
        ' ToolStripSplitButton1 repeats these two steps.
        Form8.Show()
        Form8.TabControl1.SelectedIndex = 2
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick
        Form8.Show()
        Form8.TabControl1.SelectedIndex = 2
    End Sub
#End Region

#Region "Odkazy"

    Private Sub NavštívitDomovskouStránkuProgramuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavštívitDomovskouStránkuProgramuToolStripMenuItem.Click
        Form16.Show()
        ' The address box gets the same string that is passed to Navigate, so Form16 shows the
        ' address of the page being loaded. The string appears twice here and in the forum
        ' handler, and both copies must change together.
        Form16.ToolStripTextBox1.Text = "http://homepage.example"
        Form16.Web1.Navigate("http://homepage.example")
    End Sub

    Private Sub NavštívitFórumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavštívitFórumToolStripMenuItem.Click
        Form16.Show()
        Form16.ToolStripTextBox1.Text = "http://forum-site.example/phpBB2/index.php"
        Form16.Web1.Navigate("http://forum-site.example/phpBB2/index.php")
    End Sub
#End Region

#Region "Zálohování"
    Private Sub ZazálohovatVýsledkyTestůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens Form17.
        Form17.Show()
    End Sub
#End Region

#Region "Upozornění"

    Private Sub PokročilýTetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PokročilýTetsToolStripMenuItem.Click
        ' These two items, with shortened names, open Form18 and Form21. The fully named
        ' PokročilýTest and TěžkýTest items below open Form33 and Form36 instead.
        Form18.Show()
    End Sub

    Private Sub TěžkýTeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TěžkýTeToolStripMenuItem.Click
        Form21.Show()
    End Sub


#End Region

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Form25.Show()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click

        Form26.Show()
    End Sub

    Private Sub TestOriginálníchPísmenekToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestOriginálníchPísmenekToolStripMenuItem1.Click
        ' TestOriginálníchPísmenekToolStripMenuItem1 opens Form27, while the item of the same name
        ' without the trailing 1 opens Form39.
        Form27.Show()
    End Sub

    Private Sub JednoduchýTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JednoduchýTestToolStripMenuItem.Click
        Form30.Show()
    End Sub


    Private Sub PokročilýTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PokročilýTestToolStripMenuItem.Click
        Form33.Show()
    End Sub

    Private Sub TěžkýTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TěžkýTestToolStripMenuItem.Click
        Form36.Show()
    End Sub

    Private Sub TestOriginálníchPísmenekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestOriginálníchPísmenekToolStripMenuItem.Click
        Form39.Show()
    End Sub

    Private Sub VymazatVýsledkyTestůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VymazatVýsledkyTestůToolStripMenuItem.Click
        ' Opens Form42 only; this handler itself clears no settings.
        Form42.Show()
    End Sub

    Private Sub RichTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
