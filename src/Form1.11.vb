Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The settings import sets this menu's RenderMode together with ToolStrip1's, from the styl
    ''' entry: System when it is "ano" and ManagerRenderMode when it is "ne".
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip

#Region "Menu strip (panel s nabídkami)"

    'Import nastavení
    Private Sub ImportovatNastaveníToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ImportovatNastaveníToolStripMenuItem.Click
        ' A cancelled dialog runs nothing at all. That includes the clearing at No, so RTF3 keeps
        ' whatever text it held before.
        If Open1.ShowDialog() <> DialogResult.OK Then
        Else
            ' From here on, any runtime error jumps to yy: a load failure, a file with fewer than
            ' 25 lines (Lines index out of range) or a non-numeric volume in CInt below. Each
            ' shows the rejection message and ends at No.
            On Error GoTo yy
            ' LoadFile with only a path reads the file as RTF, so a plain-text file raises an
            ' error and goes to yy; a settings file must be saved as RTF.
            RTF3.LoadFile(Open1.FileName)
            ' The header lines Lines(0) to Lines(2) are never read, so anything may stand there.
            ' Lines(19), Lines(20), Lines(22) and Lines(23) are not checked below; they are copied
            ' into settings as they are.
            If RTF3.Text <> "" Then
                'Ověření řádků a kontrola, zda je soubor konfigurační
                If RTF3.Lines(3) <> "zvuk: ano" And RTF3.Lines(3) <> "zvuk: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(4) <> "pozice: ano" And RTF3.Lines(4) <> "pozice: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(5) <> "viteze: ano" And RTF3.Lines(5) <> "viteze: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(6) <> "aktualizace: ano" And RTF3.Lines(6) <> "aktualizace: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(7) <> "pamatovak: ano" And RTF3.Lines(7) <> "pamatovak: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(8) <> "nastroj: ano" And RTF3.Lines(8) <> "nastroj: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(9) <> "stav: ano" And RTF3.Lines(9) <> "stav: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(10) <> "popis: ano" And RTF3.Lines(10) <> "popis: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(11) <> "konectestu: ano" And RTF3.Lines(11) <> "konectestu: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(12) <> "vysledky: ano" And RTF3.Lines(12) <> "vysledky: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(13) <> "preruseni: ano" And RTF3.Lines(13) <> "preruseni: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(14) <> "hned: ano" And RTF3.Lines(14) <> "hned: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(15) <> "styl: ano" And RTF3.Lines(15) <> "styl: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(16) <> "barvy: ano" And RTF3.Lines(16) <> "barvy: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(17) <> "prehravani: ano" And RTF3.Lines(17) <> "prehravani: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                ' Unlike the ano/ne lines, the source line must name one of two modes. The Else
                ' branch further down relies on this: when the line is not "zdroj: preddef", it
                ' can only be "zdroj: soubor".
                If RTF3.Lines(18) <> "zdroj: preddef" And RTF3.Lines(18) <> "zdroj: soubor" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                ' This check skips from index 18 to 21 because Lines(19) and Lines(20) are free
                ' values, a file path and a volume. The next check likewise skips Lines(22) and
                ' Lines(23).
                If RTF3.Lines(21) <> "zmenahlasitosti: ano" And RTF3.Lines(21) <> "zmenahlasitosti: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                If RTF3.Lines(24) <> "poporade: ano" And RTF3.Lines(24) <> "poporade: ne" Then MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical) : GoTo No
                'Vlastní import (uložení, využití dat) - (musí být v pořadí)
                If RTF3.Lines(3) = "zvuk: ano" Then
                    ' All keys go into the section named by Label1.Text, so they apply only to the
                    ' current user; pamatovak below is the one key kept in the shared "ostatni"
                    ' section. Because of the checks above, each Else branch means the line was
                    ' the "ne" form.
                    SaveSetting(Application.ProductName, Label1.Text, "zvuk", "ano")
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "zvuk", "ne")
                End If
                If RTF3.Lines(4) = "pozice: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "pozice", "ano")
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "pozice", "ne")
                End If
                If RTF3.Lines(5) = "viteze: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "viteze", "ano")
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "viteze", "ne")
                End If
                If RTF3.Lines(6) = "aktualizace: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "aktualizace", "ano")
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "aktualizace", "ne")
                End If
                If RTF3.Lines(7) = "pamatovak: ano" Then
                    SaveSetting(Application.ProductName, "ostatni", "pamatovak", "ano")
                Else
                    SaveSetting(Application.ProductName, "ostatni", "pamatovak", "ne")
                End If
                ' Only nastroj, stav, popis, styl and prehravani also change the live form here,
                ' so their effect shows at once. The other keys are only stored, and nothing in
                ' this method applies them.
                If RTF3.Lines(8) = "nastroj: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "nastroj", "ano")
                    MenuNastroj.Checked = True
                    ToolStrip1.Visible = True
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "nastroj", "ne")
                    MenuNastroj.Checked = False
                    ToolStrip1.Visible = False
                End If
                If RTF3.Lines(9) = "stav: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "stav", "ano")
                    MenuStav.Checked = True
                    StatusStrip1.Visible = True
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "stav", "ne")
                    MenuStav.Checked = False
                    StatusStrip1.Visible = False
                End If
                If RTF3.Lines(10) = "popis: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "popis", "ano")
                    MenuPopis.Checked = True
                    GroupBox2.Visible = True
                    ' With the description group shown, the form is 81 pixels taller (646 vs 565).
                    Me.Height = 646
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "popis", "ne")
                    MenuPopis.Checked = False
                    GroupBox2.Visible = False
                    Me.Height = 565
                End If
                If RTF3.Lines(11) = "konectestu: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "konectestu", "ano")
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "konectestu", "ne")
                End If
                If RTF3.Lines(12) = "vysledky: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "vysledky", "ano")
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "vysledky", "ne")
                End If
                If RTF3.Lines(13) = "preruseni: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "preruseni", "ano")
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "preruseni", "ne")
                End If
                If RTF3.Lines(14) = "hned: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "hned", "ano")
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "hned", "ne")
                End If
                If RTF3.Lines(15) = "styl: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "styl", "ano")
                    ' These settings change only the menu and tool strip. Another import of "styl:
                    ' ne" switches both back to ManagerRenderMode.
                    MenuStrip1.RenderMode = ToolStripRenderMode.System
                    ToolStrip1.RenderMode = ToolStripRenderMode.System
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "styl", "ne")
                    MenuStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
                    ToolStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
                End If
                ' barvy is stored only. Unlike styl or popis, no colour is changed on the form at
                ' this point.
                If RTF3.Lines(16) = "barvy: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "barvy", "ano")
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "barvy", "ne")
                End If
                If RTF3.Lines(17) = "prehravani: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "prehravani", "ano")
                    ' The two menu items are always set opposite to each other.
                    ' MenuNastav.Checked, set here from Lines(17), is what later decides whether
                    ' music starts at the end of the import.
                    MenuNastav.Checked = True
                    MenuNeprehravat.Checked = False
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "prehravani", "ne")
                    MenuNastav.Checked = False
                    MenuNeprehravat.Checked = True
                End If
                If RTF3.Lines(18) = "zdroj: preddef" Then
                    SaveSetting(Application.ProductName, Label1.Text, "zdroj", "preddef")
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "zdroj", "soubor")
                End If
                ' Lines(19) and Lines(20) are saved without any check. hudbasoubor can be any text
                ' and later becomes WMP1.URL in file mode. hlasitost is later passed to CInt. By
                ' the time CInt runs, every key, including these two, has already been written.
                SaveSetting(Application.ProductName, Label1.Text, "hudbasoubor", RTF3.Lines(19))
                SaveSetting(Application.ProductName, Label1.Text, "hlasitost", RTF3.Lines(20))
                If RTF3.Lines(21) = "zmenahlasitosti: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "zmenahlasitosti", "ano")
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "zmenahlasitosti", "ne")
                End If
                ' hlasitost2 and hudba are also copied verbatim. hudba picks one of the six
                ' bundled tracks below only when it is exactly "hudba1" to "hudba6". hlasitost2 is
                ' stored but not read by this method.
                SaveSetting(Application.ProductName, Label1.Text, "hlasitost2", RTF3.Lines(22))
                SaveSetting(Application.ProductName, Label1.Text, "hudba", RTF3.Lines(23))
                If RTF3.Lines(24) = "poporade: ano" Then
                    SaveSetting(Application.ProductName, Label1.Text, "poporade", "ano")
                Else
                    SaveSetting(Application.ProductName, Label1.Text, "poporade", "ne")
                End If
                'Přehrávání hudby
                If MenuNastav.Checked = True Then
                    ' MenuNastav.Checked is True only when Lines(17) was "prehravani: ano", and
                    ' that value was saved just above. This write therefore stores the same "ano"
                    ' again.
                    SaveSetting(Application.ProductName, Label1.Text, "prehravani", "ano")
                    ' The defaults passed to GetSetting are never used here, because zdroj, hudba
                    ' and hudbasoubor were all saved a few lines above.
                    If GetSetting(Application.ProductName, Label1.Text, "zdroj", "soubor") = "preddef" Then
                        ' At most one of these six comparisons can match. For example, hudba =
                        ' "hudba3" sets the URL to StartupPath & "\Hudba3.mp3". Any other value
                        ' leaves WMP1.URL as it was before the import, so an earlier track or an
                        ' empty URL stays in place.
                        If GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") = "hudba1" Then WMP1.URL = Application.StartupPath & "\Hudba1.mp3"
                        If GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") = "hudba2" Then WMP1.URL = Application.StartupPath & "\Hudba2.mp3"
                        If GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") = "hudba3" Then WMP1.URL = Application.StartupPath & "\Hudba3.mp3"
                        If GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") = "hudba4" Then WMP1.URL = Application.StartupPath & "\Hudba4.mp3"
                        If GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") = "hudba5" Then WMP1.URL = Application.StartupPath & "\Hudba5.mp3"
                        If GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") = "hudba6" Then WMP1.URL = Application.StartupPath & "\Hudba6.mp3"
                    Else
                        ' In file mode the path from Lines(19) is used as it stands. An empty
                        ' Lines(19) gives an empty URL, which triggers the warning just below.
                        WMP1.URL = GetSetting(Application.ProductName, Label1.Text, "hudbasoubor", "")
                    End If
                    ' This only warns; play is still called below whether or not a URL is set.
                    If WMP1.URL = "" Then MsgBox("Žádná hudba není zvolena." & Chr(13) & "Pokud ji chcete vybrat, zvolte položku Podrobné nastavení.", MsgBoxStyle.Exclamation)
                    ' The volume comes from hlasitost (Lines(20)), not from hlasitost2. "75"
                    ' becomes 75. Text such as "abc" makes CInt raise an error, which jumps to yy,
                    ' but the keys saved above stay saved.
                    WMP1.settings.volume = CInt(GetSetting(Application.ProductName, Label1.Text, "hlasitost", "50"))
                    ' Playback starts only on the path where MenuNastav is checked. When
                    ' prehravani is "ne", this method neither stops nor changes any playing music.
                    WMP1.Ctlcontrols.play()
                End If
            Else
' Reached when the loaded file has no text and as the On Error target; it then falls through to
' No.
yy:             RTF3.Text = ""
                ' The message is the same for an empty file and for any runtime error after the
                ' validation. A user who sees it cannot tell whether the settings were written.
                ' Execution then continues to No, which clears RTF3 a second time.
                MsgBox("Soubor, který jste zvolili, není konfiguračním souborem Písmenek nebo byl vytvořen starší verzí této aplikace." & Chr(13) & "Pro správnou funkčnost importu nastavení musí konfigurační všechny tyto podmínky.", MsgBoxStyle.Critical)
            End If
' Every path that got past the dialog check ends here, so RTF3 never keeps the imported file's
' content after the import.
No:         RTF3.Text = ""
        End If
    End Sub

#End Region

#Region "Nastavení výkonu"

    'Získávání skóre z testu
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Each test has two stored values for the current user: "-a", shown as "0" when missing,
        ' and "-b", shown empty when missing. Any other combo text leaves both boxes unchanged.
        If ComboBox2.Text = "Test 1" Then
            ' The combo is compared by its visible text, so renaming an item such as "Test 1"
            ' stops its scores from loading. For example, choosing "Test 3" reads test-s3-a into
            ' TextBox10 and test-s3-b into TextBox9, from the section named by Label1.Text.
            TextBox10.Text = GetSetting(Application.ProductName, Label1.Text, "test-s1-a", "0")
            TextBox9.Text = GetSetting(Application.ProductName, Label1.Text, "test-s1-b", "")
        End If
        ' Each If is independent, and at most one matches because the texts differ. If Label1.Text
        ' changes, the boxes keep the old user's scores until the selection changes again.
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

#End Region

End Class
