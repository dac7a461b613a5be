' Form8 is a settings dialog whose load handler fills its controls from values that GetSetting
' stores under the product name, mostly in a section named by Form1.Label1.Text. It shares state
' with Form1: it pauses Form1's WMP1 player, shows a one-time notice about the pause, and reads
' Form1.RTF4 for skin colours. Checkboxes and radio buttons follow "ano"/"ne" flags, the shortcut
' labels drive CheckedListBox1, and the music labels and trackbars follow their stored keys. When
' a skin other than the built-in classic one is active, the handler ends by recolouring controls,
' using each line of RTF4 as a colour name for one group of controls.
Partial Class Form8
    Inherits System.Windows.Forms.Form

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Open1.InitialDirectory = Application.StartupPath 'Inicializace vychoziho adresare pouzivaneho v dialogu Open
        ' Either the predefined list or the custom skin file is shown as active. The two radio
        ' buttons are set together explicitly so that their state does not depend on the order of
        ' events.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" Then 'Testovani aktualniho stylu aplikace
            RadioButton9.Checked = True
            RadioButton11.Checked = False
            ListBox1.SelectedItem = GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)")
        Else
            RadioButton11.Checked = True
            RadioButton9.Checked = False
            TextBox2.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "skin_soubor", "")
            ' Once this statement runs, the handler stays active for the rest of the procedure. A
            ' missing or unreadable skin file therefore does not stop the load, and failed line
            ' lookups below it are skipped as well.
            On Error Resume Next 'Pokud se vyskytne chyba pri nacitani, pokracuj
            RTF1.LoadFile(TextBox2.Text) 'Nacti ulozeny vlastni skin
            ' The custom skin file is read line by line. Its third line (index 2) is shown as text
            ' and its fourth line (index 3) is used as the preview image path or URL.
            Label48.Text = RTF1.Lines(2)
            PictureBox8.ImageLocation = RTF1.Lines(3)
        End If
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
        ' The notice appears only if Form1's player is playing at the moment the dialog opens.
        ' Saving "upozorneni" as "ne" straight afterwards means it is shown once and never again
        ' on later loads.
        If Form1.WMP1.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            If GetSetting(Application.ProductName, Form1.Label1.Text, "upozorneni", "ano") = "ano" Then
                MsgBox("Přehrávání hudby bude po dobu práce s formulářem Nastavení pozastaveno.", MsgBoxStyle.Information)
                SaveSetting(Application.ProductName, Form1.Label1.Text, "upozorneni", "ne")
            End If
        End If
        ' The stored tab index is converted implicitly from the saved string, and it defaults to
        ' the first tab.
        TabControl1.SelectedIndex = GetSetting(Application.ProductName, Form1.Label1.Text, "zalozka", 0)
        ' Form1's playback is paused on every load, whether or not the notice above was shown.
        Form1.WMP1.Ctlcontrols.pause()
        ' With autoStart off, setting a URL on this form's own player later does not begin
        ' playback by itself.
        WMP1.settings.autoStart = False

        ' The tab order among the general checkboxes is set explicitly here: CheckBox1, then 3, 2,
        ' 7, 5 and 6.
        CheckBox1.TabIndex = 1
        CheckBox3.TabIndex = 2
        CheckBox2.TabIndex = 3
        CheckBox7.TabIndex = 4
        CheckBox5.TabIndex = 5
        CheckBox6.TabIndex = 6

        ' Focus starts on Button1, so the dialog does not open with a checkbox already focused.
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

        ' Unlike the other flags, this one is read from the fixed "ostatni" section rather than
        ' the per-user section, and no default is passed. A missing key therefore leaves CheckBox2
        ' unchecked.
        If GetSetting(Application.ProductName, "ostatni", "pamatovak") = "ano" Then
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

        ' Checking one button of a pair automatically unchecks its partner within the same
        ' container. For that reason only one branch needs an assignment.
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

        ' The comparison value "preddef" differs from the default "soubor". A missing key
        ' therefore selects RadioButton4.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zdroj", "soubor") = "preddef" Then
            RadioButton3.Checked = True
        Else
            RadioButton4.Checked = True
        End If

        TextBox1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "hudbasoubor", "")

        ' The stored volume must convert to a number inside TrackBar2's range. The form's own
        ' player then gets the same level, and Label40 re-reads the same key to show it as text.
        TrackBar2.Value = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost", "50")
        WMP1.settings.volume = TrackBar2.Value
        Label40.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost", "50")

        ' Each check re-reads "hudba", and at most one of the six can match. For example, a stored
        ' "hudba3" sets Label17 to "Hudba3". Any value outside hudba1 to hudba6 leaves Label17
        ' unchanged.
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

        ' TrackBar1 and its label are enabled only together with CheckBox11, so at load the volume
        ' slider is usable only when volume change is switched on.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zmenahlasitosti", "ne") = "ano" Then
            CheckBox11.Checked = True
            TrackBar1.Enabled = True
            Label9.Enabled = True
        Else
            CheckBox11.Checked = False
            TrackBar1.Enabled = False
            Label9.Enabled = False
        End If

        ' This reads the second volume key with a numeric default. As with TrackBar2, the stored
        ' value has to fit TrackBar1's range.
        TrackBar1.Value = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)
        Label39.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)

        ' "Žádná zkratka" marks a slot with no shortcut. Slots 1, 7, 9 and 13 have real default
        ' shortcuts instead.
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

        ' Label23 through Label38 map in order to items 0 through 15. An item is checked only when
        ' its label holds a real shortcut. These lines only ever check items and never clear them.
        If Label23.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(0, True)
        If Label24.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(1, True)
        If Label25.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(2, True)
        If Label26.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(3, True)
        If Label27.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(4, True)
        If Label28.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(5, True)
        If Label29.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(6, True)
        If Label30.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(7, True)
        If Label31.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(8, True)
        If Label32.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(9, True)
        If Label33.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(10, True)
        If Label34.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(11, True)
        If Label35.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(12, True)
        If Label36.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(13, True)
        If Label37.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(14, True)
        If Label38.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(15, True)

        ' Failures are skipped from here on, for example when RTF4 has fewer lines than an index
        ' used below or when a line is not a colour name.
        On Error Resume Next
        ' Recolouring happens only for a custom skin file or a predefined skin other than the
        ' classic default. Both GetSetting calls are evaluated, because And does not
        ' short-circuit.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then Exit Sub

        Me.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(4))

        Button6.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
        Button2.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
        Button1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
        Button3.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
        Button5.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
        Button4.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
        Button8.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
        Button7.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
        Button9.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(6))
        ListBox1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(7))
        ComboBox1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(7))
        CheckedListBox1.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(7))

        GroupBox1.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(8))
        GroupBox2.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(8))
        GroupBox3.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(8))
        GroupBox4.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(8))
        GroupBox5.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(8))
        GroupBox6.BackColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(8))

        Label1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        Label2.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        Label3.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        Label14.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        Label4.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        CheckBox7.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        CheckBox5.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        CheckBox6.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        RadioButton5.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        RadioButton6.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        Label8.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        Label9.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        Label39.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        RadioButton8.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        RadioButton7.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        CheckBox11.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        Label10.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        Label15.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        Label40.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        RadioButton3.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        RadioButton4.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        CheckBox1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        CheckBox3.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        CheckBox2.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label7.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label6.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label5.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        CheckBox4.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        CheckBox8.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        CheckBox9.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        CheckBox10.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        CheckBox14.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        CheckBox13.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label13.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label12.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label11.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        RadioButton1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        RadioButton2.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label20.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label19.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label18.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label22.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label21.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        CheckedListBox1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        ComboBox1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        ListBox1.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label43.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label42.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label41.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label46.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        Label45.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(5))
        RadioButton9.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))
        RadioButton11.ForeColor = System.Drawing.Color.FromName(Form1.RTF4.Lines(9))

    End Sub

End Class
