' Form8 is a settings window that writes its controls' values with SaveSetting under
' Application.ProductName and applies them to the main window, Form1. Every key except "pamatovak"
' goes in the section named by Form1.Label1.Text, so that label's text decides which set of
' settings is read and written. Apply (Button3) writes all the keys, calls Form1.PouzitNastaveni
' and then switches Form1's music on or off through its menu items. OK (Button2) runs Apply and
' then Button1's handler. FormClosing stores the selected tab and resumes Form1's player unless
' MenuNeprehravat is checked.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged


    End Sub


    ''' <summary>
    ''' Runs on every close, including through OK, so the last open tab is saved under "zalozka"
    ''' even when Apply was never pressed.
    ''' </summary>
    Private Sub Form8_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SaveSetting(Application.ProductName, Form1.Label1.Text, _
          "zalozka", TabControl1.SelectedIndex)
        ' Play is called whenever MenuNeprehravat is unchecked, so a track that Apply paused
        ' starts again when this window goes away.
        If Form1.MenuNeprehravat.Checked = False Then Form1.WMP1.Ctlcontrols.play()
    End Sub

    ''' <summary>
    ''' Saves every setting Form8_Load reads, in the same section and with the same values, and
    ''' applies it to the main window: Form1 applies the saved style, view and shortcuts itself, and
    ''' the music is switched by clicking Form1's own menu items. The music stays paused until this
    ''' window closes.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Check boxes are stored as the strings "ano" or "ne", so anything reading these keys must
        ' compare against exactly those words; for example, a checked CheckBox1 gives viteze =
        ' "ano".
        SaveSetting(Application.ProductName, Form1.Label1.Text, "viteze", IIf(CheckBox1.Checked, "ano", "ne"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "aktualizace", IIf(CheckBox3.Checked, "ano", "ne"))
        ' Only this key goes in the fixed section "ostatni", so its value is shared by every
        ' section that Form1.Label1.Text can name.
        SaveSetting(Application.ProductName, "ostatni", "pamatovak", IIf(CheckBox2.Checked, "ano", "ne"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "nastroj", IIf(CheckBox7.Checked, "ano", "ne"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "stav", IIf(CheckBox5.Checked, "ano", "ne"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "popis", IIf(CheckBox6.Checked, "ano", "ne"))
        ' Only RadioButton5 is recorded, so any other choice in its group is saved as "ne";
        ' "barvy" works the same way with RadioButton7.
        SaveSetting(Application.ProductName, Form1.Label1.Text, "styl", IIf(RadioButton5.Checked, "ano", "ne"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "konectestu", IIf(CheckBox4.Checked, "ano", "ne"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "vysledky", IIf(CheckBox8.Checked, "ano", "ne"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "preruseni", IIf(CheckBox9.Checked, "ano", "ne"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "hned", IIf(CheckBox10.Checked, "ano", "ne"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zvuk", IIf(CheckBox14.Checked, "ano", "ne"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "poporade", IIf(CheckBox13.Checked, "ano", "ne"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "barvy", IIf(RadioButton7.Checked, "ano", "ne"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zmenahlasitosti", IIf(CheckBox11.Checked, "ano", "ne"))
        ' The TrackBar's Integer value is passed where SaveSetting takes a String and is stored as
        ' its text. Of the two volumes, only TrackBar2's ("hlasitost") is also applied to the
        ' player directly below.
        SaveSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", TrackBar1.Value)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "prehravani", IIf(RadioButton2.Checked, "ano", "ne"))
        ' The file path in TextBox1 is saved whichever source is chosen, so it is kept when the
        ' user switches to "preddef".
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zdroj", IIf(RadioButton3.Checked, "preddef", "soubor"))
        SaveSetting(Application.ProductName, Form1.Label1.Text, "hudbasoubor", TextBox1.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "hlasitost", TrackBar2.Value)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "pozice", IIf(CheckBox12.Checked, "ano", "ne"))
        ' The shortcut keys map in order: zkratkaN takes LabelN+22, so zkratka1 is Label23 and
        ' zkratka10 is Label32, up to zkratka16 as Label38.
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka1", Label23.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka2", Label24.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka3", Label25.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka4", Label26.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka5", Label27.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka6", Label28.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka7", Label29.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka8", Label30.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka9", Label31.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka10", Label32.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka11", Label33.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka12", Label34.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka13", Label35.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka14", Label36.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka15", Label37.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "zkratka16", Label38.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", IIf(RadioButton9.Checked, "preddef", "soubor"))
        ' ListBox1.Text is the text of the selected skin, so whatever is selected at the moment of
        ' Apply is what gets stored.
        SaveSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", ListBox1.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "skin_soubor", TextBox2.Text)

        ' This call comes after all the SaveSetting calls, so any of these keys it reads already
        ' hold the values from this click.
        Form1.PouzitNastaveni()
        ' RadioButton2 is the same choice saved as "prehravani". When music is off,
        ' MenuNeprehravat is clicked only if it is not already checked.
        If RadioButton2.Checked = True Then
            ' MenuNastav loads the chosen track only when it switches on, so it is switched off first.
            Form1.MenuNastav.Checked = False
            Form1.MenuNastav.PerformClick()
            ' The volume is set after PerformClick, so TrackBar2's value is the one in force
            ' whatever the menu handler set; the trackbar's value is passed to the player
            ' unchanged.
            Form1.WMP1.settings.volume = TrackBar2.Value
            Form1.WMP1.Ctlcontrols.pause()
        ElseIf Form1.MenuNeprehravat.Checked = False Then
            Form1.MenuNeprehravat.PerformClick()
        End If
        ' Disabling Apply shows that the values on screen have just been saved.
        Button3.Enabled = False
    End Sub

    ''' <summary>
    ''' OK: saves, then closes as Button1 does (closing resumes the main window's music).
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Apply runs before the close, so the settings are written and Form1 is updated before
        ' FormClosing saves the tab and resumes playback.
        Button3_Click(sender, e)
        Button1_Click(sender, e)
    End Sub


End Class
