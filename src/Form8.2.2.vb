' Fills the settings form's controls from the Visual Basic registry settings store when the form
' loads. Nearly every value is read from a section named by the current text of Form1.Label1, so
' each distinct value there keeps its own options, while one key comes from the shared section
' "ostatni". Yes/no options are stored as the strings "ano" and "ne" and mapped onto check boxes
' or radio-button pairs. Numbers feed the track bars and this form's player volume. Shortcut texts
' fill sixteen labels, which then decide which CheckedListBox1 items are ticked, and loading also
' pauses Form1's player.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form


    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The comparison is exact, so only "ano" checks the box: "ne", an empty string or any
        ' other stored text leaves it unchecked.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "poporade", "ne") = "ano" Then
            CheckBox13.Checked = True
        Else
            CheckBox13.Checked = False
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zvuk", "ne") = "ano" Then
            CheckBox14.Checked = True
        Else
            CheckBox14.Checked = False
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "pozice", "ne") = "ano" Then
            CheckBox12.Checked = True
        Else
            CheckBox12.Checked = False
        End If
        ' The notice is shown only while Form1's player is actually playing, and only once per
        ' section, because "upozorneni" is saved as "ne" right after it appears.
        If Form1.WMP1.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            If GetSetting(Application.ProductName, Form1.Label1.Text, "upozorneni", "ano") = "ano" Then
                MsgBox("Přehrávání hudby bude po dobu práce s formulářem Nastavení pozastaveno.", MsgBoxStyle.Information)
                SaveSetting(Application.ProductName, Form1.Label1.Text, "upozorneni", "ne")
            End If
        End If
        ' GetSetting returns a string that is implicitly converted to an integer here, so a stored
        ' value that is not a number makes this assignment fail.
        TabControl1.SelectedIndex = GetSetting(Application.ProductName, Form1.Label1.Text, "zalozka", 0)
        ' This pause runs whether or not the player was playing, and it runs after the notice, so
        ' the music stops only once the message box is closed.
        Form1.WMP1.Ctlcontrols.pause()
        ' autoStart is turned off so this form's own player does not begin playing as soon as it
        ' is given something to play.
        WMP1.settings.autoStart = False
        ' The tab order puts CheckBox3 before CheckBox2 and CheckBox7 before CheckBox5, so the
        ' order is not the numeric order of the names.
        CheckBox1.TabIndex = 1
        CheckBox3.TabIndex = 2
        CheckBox2.TabIndex = 3
        CheckBox7.TabIndex = 4
        CheckBox5.TabIndex = 5
        CheckBox6.TabIndex = 6
        Button1.Select()
        If GetSetting(Application.ProductName, Form1.Label1.Text, "viteze", "ano") = "ano" Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "aktualizace", "ano") = "ano" Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        ' Unlike the other keys, this one lives in the shared section "ostatni" and defaults to an
        ' empty string, so with no stored value the box is unchecked.
        If GetSetting(Application.ProductName, "ostatni", "pamatovak", "") = "ano" Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "nastroj", "ano") = "ano" Then
            CheckBox7.Checked = True
        Else
            CheckBox7.Checked = False
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "stav", "ano") = "ano" Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "popis", "ano") = "ano" Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "konectestu", "ano") = "ano" Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "vysledky", "ano") = "ano" Then
            CheckBox8.Checked = True
        Else
            CheckBox8.Checked = False
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
            CheckBox9.Checked = True
        Else
            CheckBox9.Checked = False
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hned", "ne") = "ano" Then
            CheckBox10.Checked = True
        Else
            CheckBox10.Checked = False
        End If
        ' Each branch checks one button of the pair, so one of the two is always selected after
        ' load, even when the stored value is unexpected.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "styl", "ne") = "ano" Then
            RadioButton5.Checked = True
        Else
            RadioButton6.Checked = True
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "barvy", "ano") = "ano" Then
            RadioButton7.Checked = True
        Else
            RadioButton8.Checked = True
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "prehravani", "ne") = "ano" Then
            RadioButton2.Checked = True
        Else
            RadioButton1.Checked = True
        End If
        ' Only "preddef" selects RadioButton3; the default "soubor" and any other text select
        ' RadioButton4.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zdroj", "soubor") = "preddef" Then
            RadioButton3.Checked = True
        Else
            RadioButton4.Checked = True
        End If
        ' With no default given, a missing key yields an empty string, so the text box starts
        ' blank.
        TextBox1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "hudbasoubor")
        ' The string "50" or the stored text is converted to an integer, and TrackBar.Value throws
        ' if the result lies outside the bar's Minimum to Maximum range.
        TrackBar2.Value = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost", "50")
        WMP1.settings.volume = TrackBar2.Value
        ' The label shows the stored text itself, read a second time, rather than the track bar's
        ' value.
        Label40.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost", "50")
        ' Each check reads the key again, and at most one can match: a stored "hudba4" passes only
        ' the fourth test and sets "Hudba4". A value outside hudba1 to hudba6 leaves Label17 with
        ' its earlier text.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba1" Then
            Label17.Text = "Hudba1"
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba2" Then
            Label17.Text = "Hudba2"
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba3" Then
            Label17.Text = "Hudba3"
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba4" Then
            Label17.Text = "Hudba4"
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba5" Then
            Label17.Text = "Hudba5"
        End If
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba6" Then
            Label17.Text = "Hudba6"
        End If
        ' The saved state of CheckBox11 also decides whether TrackBar1 and its label are enabled,
        ' so the slider starts locked whenever the option is off.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zmenahlasitosti", "ne") = "ano" Then
            CheckBox11.Checked = True
            TrackBar1.Enabled = True
            Label9.Enabled = True
        Else
            CheckBox11.Checked = False
            TrackBar1.Enabled = False
            Label9.Enabled = False
        End If
        ' The integer default 50 is passed as GetSetting's string default and converted back, so
        ' TrackBar1 gets the same range check as TrackBar2.
        TrackBar1.Value = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)
        Label39.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)
        ' Only four keys have a real default: Ctrl+P, Ctrl+N, Alt+F4 and F1. The rest fall back to
        ' the placeholder "Žádná zkratka".
        Label23.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka1", "Ctrl+P")
        Label24.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka2", "Žádná zkratka")
        Label25.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka3", "Žádná zkratka")
        Label26.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka4", "Žádná zkratka")
        Label27.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka5", "Žádná zkratka")
        Label28.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka6", "Žádná zkratka")
        Label29.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka7", "Ctrl+N")
        Label30.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka8", "Žádná zkratka")
        Label31.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka9", "Alt+F4")
        Label32.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka10", "Žádná zkratka")
        Label33.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka11", "Žádná zkratka")
        Label34.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka12", "Žádná zkratka")
        Label35.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka13", "F1")
        Label36.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka14", "Žádná zkratka")
        Label37.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka15", "Žádná zkratka")
        Label38.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "zkratka16", "Žádná zkratka")
        ' Labels 23 to 38 map in order to items 0 to 15, so CheckedListBox1 needs at least 16
        ' items. On a fresh section with nothing stored, only items 0, 6, 8 and 12 are ticked.
        ' Items whose label holds the placeholder are never unchecked here, so they keep whatever
        ' state they already had.
        If Not Label23.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(0, True)
        End If
        If Not Label24.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(1, True)
        End If
        If Not Label25.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(2, True)
        End If
        If Not Label26.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(3, True)
        End If
        If Not Label27.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(4, True)
        End If
        If Not Label28.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(5, True)
        End If
        If Not Label29.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(6, True)
        End If
        If Not Label30.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(7, True)
        End If
        If Not Label31.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(8, True)
        End If
        If Not Label32.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(9, True)
        End If
        If Not Label33.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(10, True)
        End If
        If Not Label34.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(11, True)
        End If
        If Not Label35.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(12, True)
        End If
        If Not Label36.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(13, True)
        End If
        If Not Label37.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(14, True)
        End If
        If Not Label38.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(15, True)
        End If
    End Sub
End Class
