' Partial part of Form1 that drives two parallel sets of four user-configured tests, each chosen
' by name in a combo box. Every test's data lives in the VB settings store under
' Application.ProductName, with Label1.Text as the section, so the same test number can hold
' different values per section. ComboBox1 works with keys named test-pN-… together with Form48 and
' Form47. ComboBox2 works with keys named test-sN-… together with Form44 and Form43. Before a test
' window opens, a "-Q" key must hold something other than "ano", and starting a test locks that
' set's combo box and two buttons. The rest of the part opens other forms and fills the Popis
' status text while the mouse moves over menu items.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These four buttons are only disabled here, in pairs. Button6 and Button7 are locked with
    ''' ComboBox2 when a test starts from that box, and Button9 and Button8 are locked with
    ''' ComboBox1.
    ''' </summary>
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button

    ''' <summary>
    ''' Each If compares the visible text with an exact name, so at most one branch runs. Any other
    ''' text, including an empty selection, leaves both text boxes as they were. For example,
    ''' choosing "Test 3" reads test-p3-a into TextBox12 and test-p3-b into TextBox11.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        '---
        If ComboBox1.Text = "Test 1" Then
            ' When a key has never been saved, GetSetting returns the given default, so a fresh
            ' section shows "0" in TextBox12 and an empty TextBox11.
            TextBox12.Text = GetSetting(Application.ProductName, Label1.Text, "test-p1-a", "0")
            TextBox11.Text = GetSetting(Application.ProductName, Label1.Text, "test-p1-b", "")
        End If
        '---
        If ComboBox1.Text = "Test 2" Then
            TextBox12.Text = GetSetting(Application.ProductName, Label1.Text, "test-p2-a", "0")
            TextBox11.Text = GetSetting(Application.ProductName, Label1.Text, "test-p2-b", "")
        End If
        '---
        If ComboBox1.Text = "Test 3" Then
            TextBox12.Text = GetSetting(Application.ProductName, Label1.Text, "test-p3-a", "0")
            TextBox11.Text = GetSetting(Application.ProductName, Label1.Text, "test-p3-b", "")
        End If
        '---
        If ComboBox1.Text = "Test 4" Then
            TextBox12.Text = GetSetting(Application.ProductName, Label1.Text, "test-p4-a", "0")
            TextBox11.Text = GetSetting(Application.ProductName, Label1.Text, "test-p4-b", "")
        End If
    End Sub

    ''' <summary>
    ''' Starts the selected test from the ComboBox2 set. Its "-Q" flag is read from keys test-s1-Q
    ''' to test-s4-Q and defaults to "ano", so a test whose flag was never stored is refused with
    ''' the message box exactly as one explicitly marked "ano". Only a saved value other than "ano"
    ''' opens Form44. If the combo text matches no test name, nothing happens.
    ''' </summary>
    Private Sub SpustitTestToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpustitTestToolStripMenuItem1.Click
        '--- Test 1
        If ComboBox2.Text = "Test 1" Then
            '---
            If GetSetting(Application.ProductName, Label1.Text, "test-s1-Q", "ano") = "ano" Then
                'ještě nebyl zkonfigurován
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                'už je nakonfigurovaný
                Form44.Show()
                ' Assigning the integer 0 to Enabled converts to False. This keeps the selection
                ' and both buttons fixed while Form44 runs, and no code in this part turns them
                ' back on.
                Button6.Enabled = 0
                Button7.Enabled = 0
                ComboBox2.Enabled = 0
            End If
        End If
        '--- Test 2
        If ComboBox2.Text = "Test 2" Then
            '---
            If GetSetting(Application.ProductName, Label1.Text, "test-s2-Q", "ano") = "ano" Then
                'ještě nebyl zkonfigurován
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                'už je nakonfigurovaný
                Form44.Show()
                ' Same lock as for Test 1. All four branches open the same Form44, so which test
                ' runs can only be told from the locked ComboBox2 text or from the settings.
                Button6.Enabled = 0
                Button7.Enabled = 0
                ComboBox2.Enabled = 0
            End If
        End If
        '--- Test 3
        If ComboBox2.Text = "Test 3" Then
            '---
            If GetSetting(Application.ProductName, Label1.Text, "test-s3-Q", "ano") = "ano" Then
                'ještě nebyl zkonfigurován
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                'už je nakonfigurovaný
                Form44.Show()
                ' Same lock. Because it happens only in the configured branch, a refused start
                ' leaves the controls usable for picking another test.
                Button6.Enabled = 0
                Button7.Enabled = 0
                ComboBox2.Enabled = 0
            End If
        End If
        '--- Test 4
        If ComboBox2.Text = "Test 4" Then
            '---
            If GetSetting(Application.ProductName, Label1.Text, "test-s4-Q", "ano") = "ano" Then
                'ještě nebyl zkonfigurován
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                'už je nakonfigurovaný
                Form44.Show()
                ' Same lock for Test 4, so after any successful start from this set, ComboBox2 can
                ' no longer change its text.
                Button6.Enabled = 0
                Button7.Enabled = 0
                ComboBox2.Enabled = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens Form43 with no check of the ComboBox2 selection or of any "-Q" flag.
    ''' </summary>
    Private Sub KonfigurovatTestToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KonfigurovatTestToolStripMenuItem1.Click
        '---
        Form43.Show()
    End Sub

    ''' <summary>
    ''' Opens Form17 directly. The matching MouseMove hint describes saving results to a file.
    ''' </summary>
    Private Sub ZazálohovatVýsledkyTestůToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZazálohovatVýsledkyTestůToolStripMenuItem.Click
        '---
        Form17.Show()
    End Sub

    ''' <summary>
    ''' Mirror of the ComboBox2 start handler for the ComboBox1 set. It reads test-p1-Q to
    ''' test-p4-Q, with the same "ano" default and the same refusal message. It opens Form48 instead
    ''' of Form44 and locks Button9, Button8 and ComboBox1.
    ''' </summary>
    Private Sub SpustitTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpustitTestToolStripMenuItem.Click
        '--- Test 1
        If ComboBox1.Text = "Test 1" Then
            '---
            If GetSetting(Application.ProductName, Label1.Text, "test-p1-Q", "ano") = "ano" Then
                'ještě nebyl zkonfigurován
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                'už je nakonfigurovaný
                Form48.Show()
                ' Locking ComboBox1 also stops its SelectedIndexChanged handler from reloading
                ' TextBox12 and TextBox11 while Form48 is open.
                Button9.Enabled = 0
                Button8.Enabled = 0
                ComboBox1.Enabled = 0
            End If
        End If
        '--- Test 2
        If ComboBox1.Text = "Test 2" Then
            '---
            If GetSetting(Application.ProductName, Label1.Text, "test-p2-Q", "ano") = "ano" Then
                'ještě nebyl zkonfigurován
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                'už je nakonfigurovaný
                Form48.Show()
                ' Same lock for Test 2. The buttons are disabled in the order 9 then 8, which has
                ' no effect on the result.
                Button9.Enabled = 0
                Button8.Enabled = 0
                ComboBox1.Enabled = 0
            End If
        End If
        '--- Test 3
        If ComboBox1.Text = "Test 3" Then
            '---
            If GetSetting(Application.ProductName, Label1.Text, "test-p3-Q", "ano") = "ano" Then
                'ještě nebyl zkonfigurován
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                'už je nakonfigurovaný
                Form48.Show()
                ' Same lock for Test 3, applied only after Form48.Show returns.
                Button9.Enabled = 0
                Button8.Enabled = 0
                ComboBox1.Enabled = 0
            End If
        End If
        '--- Test 4
        If ComboBox1.Text = "Test 4" Then
            '---
            If GetSetting(Application.ProductName, Label1.Text, "test-p4-Q", "ano") = "ano" Then
                'ještě nebyl zkonfigurován
                MsgBox("Vámi zvolený uživatelsky konfigurovaný test nelze spustit, protože zatím není nakonfigurovaný." & Chr(13) & "Chcete-li jej nakonfigurovat, klepněte na tlačítko Konfigurovat...", MsgBoxStyle.Critical)
            Else
                'už je nakonfigurovaný
                Form48.Show()
                ' Same lock for Test 4. This completes the four identical configured branches for
                ' ComboBox1.
                Button9.Enabled = 0
                Button8.Enabled = 0
                ComboBox1.Enabled = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens Form47, the counterpart of Form43 for the ComboBox1 set, again without checking what
    ''' is selected.
    ''' </summary>
    Private Sub KonfigurovatTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KonfigurovatTestToolStripMenuItem.Click
        '---
        Form47.Show()
    End Sub

    ''' <summary>
    ''' Each MouseMove handler from here on only overwrites Popis.Text. Nothing in this part clears
    ''' it, so the last hint stays until another handler replaces it.
    ''' </summary>
    Private Sub ExportovatNastaveníToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExportovatNastaveníToolStripMenuItem.MouseMove
        '---
        'ToolStripStatusLabel
        Popis.Text = "Umožní přenést uživatelská nastavení do souboru"
    End Sub

    Private Sub ImportovatNastaveníToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ImportovatNastaveníToolStripMenuItem.MouseMove
        '---
        'ToolStripStatusLabel
        Popis.Text = "Umožní importovat uživatelská nastavení ze souboru"
    End Sub

    Private Sub NavštívitDomovskouStránkuProgramuToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NavštívitDomovskouStránkuProgramuToolStripMenuItem.MouseMove
        '---
        'ToolStripStatusLabel
        Popis.Text = "Otevře prohlížeč s homepage Písmenek"
    End Sub

    Private Sub NavštívitFórumToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NavštívitFórumToolStripMenuItem.MouseMove
        '---
        'ToolStripStatusLabel
        Popis.Text = "Otevře prohlížeč s fórem Písmenek"
    End Sub

    Private Sub PodrobnéNastaveníToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PodrobnéNastaveníToolStripMenuItem.MouseMove
        '---
        'ToolStripStatusLabel
        Popis.Text = "Umožní podrobně nastavit přehrávání hudby"
    End Sub

    ''' <summary>
    ''' MenuNastav's hint says playback starts. This handler sets only the text and does not start
    ''' anything itself.
    ''' </summary>
    Private Sub MenuNastav_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuNastav.MouseMove
        '---
        'ToolStripStatusLabel
        Popis.Text = "Začne přehrávat hudbu"
    End Sub

    ''' <summary>
    ''' Same pattern for MenuNeprehravat. Its hint is about stopping music, but only the label text
    ''' changes here.
    ''' </summary>
    Private Sub MenuNeprehravat_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuNeprehravat.MouseMove
        '---
        'ToolStripStatusLabel
        Popis.Text = "Zastaví přehrávání hudby"
    End Sub

    ''' <summary>
    ''' The hint for the backup item, whose Click handler opens Form17.
    ''' </summary>
    Private Sub ZazálohovatVýsledkyTestůToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ZazálohovatVýsledkyTestůToolStripMenuItem.MouseMove
        '---
        'ToolStripStatusLabel
        Popis.Text = "Umožní uložit výsledky do souboru"
    End Sub

    ''' <summary>
    ''' The hint for clearing test results. No Click handler for this item appears in this part.
    ''' </summary>
    Private Sub VymazatVýsledkyTestůToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VymazatVýsledkyTestůToolStripMenuItem.MouseMove
        '---
        'ToolStripStatusLabel
        Popis.Text = "Umožní vymazat výsledky testů"
    End Sub
    Private Sub Label8_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        '---
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        '---
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '---
    End Sub

    ''' <summary>
    ''' Form16 is shown before its members are set, so its controls exist when they are written. The
    ''' same address goes into ToolStripTextBox1 for display and into Web1.Navigate to load the
    ''' page. If only one of them is changed, the box and the loaded page will not match.
    ''' </summary>
    Private Sub NavštívitPortfolioAutoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavštívitPortfolioAutoraToolStripMenuItem.Click
        '---
        Form16.Show()
        Form16.ToolStripTextBox1.Text = "http://portfolio-autora.example"
        Form16.Web1.Navigate("http://portfolio-autora.example")
    End Sub

End Class
