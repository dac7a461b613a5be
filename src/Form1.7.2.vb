' Handlers on Form1 for the per-user settings and the user-configured tests, all reading values
' with GetSetting under Application.ProductName, with Label1.Text as the section (the current
' profile). The export handler builds a plain-text report in RTF2 from those values and saves it
' through the File1 dialog. Two combo boxes pick one of four test slots in two series ("s" and
' "p"); picking a slot loads its stored values into text boxes. Starting a slot first checks its
' "-Q" flag, and only then opens the test form and locks the slot controls. The MouseMove handlers
' set hint text in Popis.
Imports System.io
Imports WMPLib
Imports System.runtime.interopservices.marshal
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes every line of the report into RTF2, replacing what was there, and only afterwards
    ''' asks for a file name, so RTF2 is filled even if the user cancels.
    ''' </summary>
    Private Sub ExportovatNastaveníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Jakmile budete chtít nastavení importovat zpět, využijte funkci Importovat nastavení." & Chr(13) & "Jako zdrojový soubor zvolte ten, který nyní uložíte.", MsgBoxStyle.Information)
        ' The header ends with two Chr(13), so the first setting starts on the third line;
        ' Label1.Text is both the profile shown here and the settings section read below.
        RTF2.Text = "PÍSMENKA 2007 Pro 1.0.799 Beta 1 - soubor konfigurace nastavení" & Chr(13) & "Konfigurace profilu " & Label1.Text & " k datu " & Format(Now, "Short Date") & Chr(13) & Chr(13)
        'Zjištění obsahu nastavení
        If GetSetting(Application.ProductName, Label1.Text, "zvuk", "ne") = "ano" Then
            ' Each yes/no setting is written as "name: ano" only when the stored string is exactly
            ' "ano"; any other value, including one with different case, is written as "ne". When
            ' the key is missing, the GetSetting default decides: for zvuk, "ne" gives "zvuk: ne".
            RTF2.Text = RTF2.Text & "zvuk: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "zvuk: ne" & Chr(13)

        End If
        If GetSetting(Application.ProductName, Label1.Text, "pozice", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "pozice: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "pozice: ne" & Chr(13)

        End If
        ' The default here is "ano", so a profile that never stored viteze exports "viteze: ano".
        If GetSetting(Application.ProductName, Label1.Text, "viteze", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "viteze: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "viteze: ne" & Chr(13)

        End If
        If GetSetting(Application.ProductName, Label1.Text, "aktualizace", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "aktualizace: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "aktualizace: ne" & Chr(13)

        End If
        ' Read from the fixed section "ostatni", not the profile section, so this line is the same
        ' whichever profile is exported.
        If GetSetting(Application.ProductName, "ostatni", "pamatovak", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "pamatovak: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "pamatovak: ne" & Chr(13)

        End If
        If GetSetting(Application.ProductName, Label1.Text, "nastroj", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "nastroj: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "nastroj: ne" & Chr(13)

        End If
        If GetSetting(Application.ProductName, Label1.Text, "stav", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "stav: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "stav: ne" & Chr(13)

        End If
        If GetSetting(Application.ProductName, Label1.Text, "popis", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "popis: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "popis: ne" & Chr(13)

        End If
        If GetSetting(Application.ProductName, Label1.Text, "konectestu", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "konectestu: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "konectestu: ne" & Chr(13)

        End If
        If GetSetting(Application.ProductName, Label1.Text, "vysledky", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "vysledky: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "vysledky: ne" & Chr(13)

        End If
        If GetSetting(Application.ProductName, Label1.Text, "preruseni", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "preruseni: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "preruseni: ne" & Chr(13)

        End If
        If GetSetting(Application.ProductName, Label1.Text, "hned", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "hned: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "hned: ne" & Chr(13)

        End If
        If GetSetting(Application.ProductName, Label1.Text, "styl", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "styl: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "styl: ne" & Chr(13)

        End If
        If GetSetting(Application.ProductName, Label1.Text, "barvy", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "barvy: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "barvy: ne" & Chr(13)

        End If
        If GetSetting(Application.ProductName, Label1.Text, "prehravani", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "prehravani: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "prehravani: ne" & Chr(13)

        End If

        ' Only an exact "preddef" is written as such; a missing key (default "soubor") or any
        ' other stored text is written as "zdroj: soubor".
        If GetSetting(Application.ProductName, Label1.Text, "zdroj", "soubor") = "preddef" Then
            RTF2.Text = RTF2.Text & "zdroj: preddef" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "zdroj: soubor" & Chr(13)

        End If
        ' Written as a raw value without a "name:" prefix, so this line is known only by its place
        ' in the file; an unset hudbasoubor gives an empty line.
        RTF2.Text = RTF2.Text & GetSetting(Application.ProductName, Label1.Text, "hudbasoubor", "") & Chr(13)
        ' Also unlabelled; an unset volume exports "50".
        RTF2.Text = RTF2.Text & GetSetting(Application.ProductName, Label1.Text, "hlasitost", "50") & Chr(13)
        If GetSetting(Application.ProductName, Label1.Text, "zmenahlasitosti", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "zmenahlasitosti: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "zmenahlasitosti: ne" & Chr(13)

        End If
        ' The second volume, unlabelled, with default "50"; it sits between the zmenahlasitosti
        ' and hudba lines.
        RTF2.Text = RTF2.Text & GetSetting(Application.ProductName, Label1.Text, "hlasitost2", "50") & Chr(13)
        ' Unlabelled; an unset value exports "hudba1".
        RTF2.Text = RTF2.Text & GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") & Chr(13)
        If GetSetting(Application.ProductName, Label1.Text, "poporade", "ne") = "ano" Then
            ' The last setting has no Chr(13) of its own; the two Chr(13) give one blank line
            ' before the closing warning, which ends the text.
            RTF2.Text = RTF2.Text & "poporade: ano" & Chr(13) & Chr(13) & "UPOZORNĚNÍ: Editace tohoto souboru může zapříčinit špatný chod nebo pád programu Písmenka."
        Else
            RTF2.Text = RTF2.Text & "poporade: ne" & Chr(13) & Chr(13) & "UPOZORNĚNÍ: Editace tohoto souboru může zapříčinit špatný chod nebo pád programu Písmenka."

        End If

        ' The suggested name has the profile appended, e.g. profile "Jana" gives
        ' "pismenkaconfig_Jana"; no extension is added here.
        File1.FileName = "pismenkaconfig_" & Label1.Text
        ' Saves only on OK. RichTextBox.SaveFile with just a path writes rich text format, not the
        ' plain text held in RTF2.Text.
        If File1.ShowDialog() = DialogResult.OK Then
            RTF2.SaveFile(File1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Loads the chosen "s" slot: TextBox10 gets the "-a" key (default "0") and TextBox9 the "-b"
    ''' key (default empty). Combo text other than "Test 1" to "Test 4" leaves both boxes as they
    ''' were.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ComboBox2.Text = "Test 1" Then
            TextBox10.Text = GetSetting(Application.ProductName, Label1.Text, "test-s1-a", "0")
            TextBox9.Text = GetSetting(Application.ProductName, Label1.Text, "test-s1-b", "")
        End If
        If ComboBox2.Text = "Test 2" Then
            TextBox10.Text = GetSetting(Application.ProductName, Label1.Text, "test-s2-a", "0")
            TextBox9.Text = GetSetting(Application.ProductName, Label1.Text, "test-s2-b", "")
        End If
        If ComboBox2.Text = "Test 3" Then
            TextBox10.Text = GetSetting(Application.ProductName, Label1.Text, "test-s3-a", "0")
            TextBox9.Text = GetSetting(Application.ProductName, Label1.Text, "test-s3-b", "")
        End If
        If ComboBox2.Text = "Test 4" Then
            TextBox10.Text = GetSetting(Application.ProductName, Label1.Text, "test-s4-a", "0")
            TextBox9.Text = GetSetting(Application.ProductName, Label1.Text, "test-s4-b", "")
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the "p" series: ComboBox1 picks the slot, and the "test-pN-a" and
    ''' "test-pN-b" keys fill TextBox12 and TextBox11.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ComboBox1.Text = "Test 1" Then
            TextBox12.Text = GetSetting(Application.ProductName, Label1.Text, "test-p1-a", "0")
            TextBox11.Text = GetSetting(Application.ProductName, Label1.Text, "test-p1-b", "")
        End If
        If ComboBox1.Text = "Test 2" Then
            TextBox12.Text = GetSetting(Application.ProductName, Label1.Text, "test-p2-a", "0")
            TextBox11.Text = GetSetting(Application.ProductName, Label1.Text, "test-p2-b", "")
        End If
        If ComboBox1.Text = "Test 3" Then
            TextBox12.Text = GetSetting(Application.ProductName, Label1.Text, "test-p3-a", "0")
            TextBox11.Text = GetSetting(Application.ProductName, Label1.Text, "test-p3-b", "")
        End If
        If ComboBox1.Text = "Test 4" Then
            TextBox12.Text = GetSetting(Application.ProductName, Label1.Text, "test-p4-a", "0")
            TextBox11.Text = GetSetting(Application.ProductName, Label1.Text, "test-p4-b", "")
        End If
    End Sub

    ''' <summary>
    ''' Starts the chosen "s" slot. The "-Q" key has default "ano", and "ano" blocks the start, so a
    ''' slot that was never stored counts as unconfigured. Any other stored value lets it run.
    ''' </summary>
    Private Sub SpustitTestToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ComboBox2.Text = "Test 1" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-s1-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                ' Show is non-modal, so the handler goes on at once to disable Button6, Button7
                ' and ComboBox2, and the selected slot cannot be changed from Form1 after the test
                ' form opens.
                Form44.Show()
                Button6.Enabled = False
                Button7.Enabled = False
                ComboBox2.Enabled = False
            End If
        End If
        ' Same check and actions as Test 1, using test-s2-Q.
        If ComboBox2.Text = "Test 2" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-s2-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                Form44.Show()
                Button6.Enabled = False
                Button7.Enabled = False
                ComboBox2.Enabled = False
            End If

        End If
        ' Same check and actions, using test-s3-Q.
        If ComboBox2.Text = "Test 3" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-s3-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                Form44.Show()
                Button6.Enabled = False
                Button7.Enabled = False
                ComboBox2.Enabled = False
            End If

        End If
        ' Same check and actions, using test-s4-Q. If ComboBox2 shows none of the four names, the
        ' handler does nothing.
        If ComboBox2.Text = "Test 4" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-s4-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                Form44.Show()
                Button6.Enabled = False
                Button7.Enabled = False
                ComboBox2.Enabled = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens Form43 non-modally and passes no slot; the handler returns at once.
    ''' </summary>
    Private Sub KonfigurovatTestToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form43.Show()
    End Sub

    ''' <summary>
    ''' Opens Form17 non-modally; nothing from this form is passed.
    ''' </summary>
    Private Sub ZazálohovatVýsledkyTestůToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form17.Show()
    End Sub

    ''' <summary>
    ''' Starts the chosen "p" slot with the same rule as the "s" series: a test-pN-Q value of "ano",
    ''' or a missing key, shows the error; otherwise Form48 opens and Button9, Button8 and ComboBox1
    ''' are disabled.
    ''' </summary>
    Private Sub SpustitTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpustitTestToolStripMenuItem.Click
        If ComboBox1.Text = "Test 1" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-p1-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                Form48.Show()
                Button9.Enabled = False
                Button8.Enabled = False
                ComboBox1.Enabled = False
            End If

        End If
        ' Same as Test 1, using test-p2-Q.
        If ComboBox1.Text = "Test 2" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-p2-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                Form48.Show()
                Button9.Enabled = False
                Button8.Enabled = False
                ComboBox1.Enabled = False
            End If

        End If
        ' Same as Test 1, using test-p3-Q.
        If ComboBox1.Text = "Test 3" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-p3-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                Form48.Show()
                Button9.Enabled = False
                Button8.Enabled = False
                ComboBox1.Enabled = False
            End If

        End If
        ' Same as Test 1, using test-p4-Q. Text other than the four slot names does nothing.
        If ComboBox1.Text = "Test 4" Then
            If GetSetting(Application.ProductName, Label1.Text, "test-p4-Q", "ano") = "ano" Then
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                Form48.Show()
                Button9.Enabled = False
                Button8.Enabled = False
                ComboBox1.Enabled = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens Form47 non-modally for the "p" series.
    ''' </summary>
    Private Sub KonfigurovatTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KonfigurovatTestToolStripMenuItem.Click
        Form47.Show()
    End Sub

    ''' <summary>
    ''' Each MouseMove handler overwrites Popis.Text. Nothing here clears it, so a hint stays until
    ''' another handler replaces it.
    ''' </summary>
    Private Sub ExportovatNastaveníToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Popis.Text = "Umožní přenést uživatelská nastavení do souboru"
    End Sub

    Private Sub ImportovatNastaveníToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Popis.Text = "Umožní importovat uživatelská nastavení ze souboru"
    End Sub

    Private Sub NavštívitDomovskouStránkuProgramuToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Only sets the hint text; this handler opens no browser.
        Popis.Text = "Otevře prohlížeč s homepage Písmenek"
    End Sub

    Private Sub NavštívitFórumToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Popis.Text = "Otevře prohlížeč s fórem Písmenek"
    End Sub

    Private Sub PodrobnéNastaveníToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Sets the hint shown while the pointer is over the detailed music settings item.
        Popis.Text = "Umožní podrobně nastavit přehrávání hudby"
    End Sub

    Private Sub MenuNastav_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Hint for the item that starts music playback.
        Popis.Text = "Začne přehrávat hudbu"
    End Sub

    Private Sub MenuNeprehravat_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Hint for the item that stops playback.
        Popis.Text = "Zastaví přehrávání hudby"
    End Sub

    Private Sub ZazálohovatVýsledkyTestůToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Hint for the backup-results item that opens Form17 above.
        Popis.Text = "Umožní uložit výsledky do souboru"
    End Sub

    Private Sub VymazatVýsledkyTestůToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Hint only; no results are deleted by this handler.
        Popis.Text = "Umožní vymazat výsledky testů"
    End Sub
End Class
