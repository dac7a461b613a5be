' Handles the interactive side of a settings dialog: almost every change to a check box, radio
' button or skin choice sets Button3.Enabled to True. Button6 writes a fixed set of default values
' into the option controls, the shortcut labels and CheckedListBox1, and those writes fire the
' same change handlers. The skin tab has two modes that clear each other: RadioButton9 picks a
' built-in skin from ListBox1, and Timer4 keeps its preview in PictureBox8. RadioButton11 uses a
' skin file that Button7 loads into RTF1 and checks by its first line and its line count. RTF1 and
' TextBox2 hold the loaded file's lines and path, and RadioButton11 reads both when it is checked.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckedChanged fires for the button being unchecked as well as the one being checked, so any
    ''' switch between RadioButton6 and RadioButton7 reaches this line.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged, RadioButton7.CheckedChanged
        Button3.Enabled = True
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Restores the defaults; each assignment that changes a control's state raises its change
    ''' handler as well.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Button3.Enabled = True

        CheckBox1.Checked = True
        CheckBox3.Checked = True
        CheckBox2.Checked = False

        CheckBox7.Checked = True
        CheckBox6.Checked = True
        CheckBox5.Checked = True
        RadioButton6.Checked = True

        CheckBox4.Checked = True
        CheckBox8.Checked = True
        CheckBox10.Checked = False
        CheckBox9.Checked = False

        RadioButton7.Checked = True
        CheckBox11.Checked = False

        ' The value labels are written next to their sliders so that each shows the same 50.
        TrackBar1.Value = 50
        Label39.Text = "50"
        RadioButton1.Checked = True

        TrackBar2.Value = 50
        Label40.Text = "50"

        CheckBox12.Checked = False
        CheckBox13.Checked = False
        CheckBox14.Checked = False

        WMP1.settings.volume = 50

        ' Labels 23 to 38 pair with items 0 to 15 of CheckedListBox1. An item is checked only when
        ' its label holds a shortcut, which is true for items 0, 6, 8 and 12. CheckedListBox1 must
        ' hold at least 16 items, or SetItemChecked throws.
        Label23.Text = "Ctrl+P"
        CheckedListBox1.SetItemChecked(0, True)
        Label24.Text = "Žádná zkratka"
        CheckedListBox1.SetItemChecked(1, False)
        Label25.Text = "Žádná zkratka"
        CheckedListBox1.SetItemChecked(2, False)
        Label26.Text = "Žádná zkratka"
        CheckedListBox1.SetItemChecked(3, False)
        Label27.Text = "Žádná zkratka"
        CheckedListBox1.SetItemChecked(4, False)
        Label28.Text = "Žádná zkratka"
        CheckedListBox1.SetItemChecked(5, False)
        Label29.Text = "Ctrl+N"
        CheckedListBox1.SetItemChecked(6, True)
        Label30.Text = "Žádná zkratka"
        CheckedListBox1.SetItemChecked(7, False)
        Label31.Text = "Alt+F4"
        CheckedListBox1.SetItemChecked(8, True)
        Label32.Text = "Žádná zkratka"
        CheckedListBox1.SetItemChecked(9, False)
        Label33.Text = "Žádná zkratka"
        CheckedListBox1.SetItemChecked(10, False)
        Label34.Text = "Žádná zkratka"
        CheckedListBox1.SetItemChecked(11, False)
        Label35.Text = "F1"
        CheckedListBox1.SetItemChecked(12, True)
        Label36.Text = "Žádná zkratka"
        CheckedListBox1.SetItemChecked(13, False)
        Label37.Text = "Žádná zkratka"
        CheckedListBox1.SetItemChecked(14, False)
        Label38.Text = "Žádná zkratka"
        CheckedListBox1.SetItemChecked(15, False)
        ' Checking RadioButton9 runs its handler, which clears RadioButton11 and enables ListBox1
        ' before index 0 is selected, so ListBox1 needs at least one item.
        RadioButton9.Checked = True
        ListBox1.SelectedIndex = 0 'vyber vychoziho skinu

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Chr(13) splits the message into two lines.
        MsgBox("Tuto funkci využijete v případě, když budete chtít zároveň testovat dvě osoby." & Chr(13) & "Bude tak zajištěno, že oba uživatelé budou mít stejná slova a jejich podmínky budou rovnocenné.", MsgBoxStyle.Information)
    End Sub

    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        Button3.Enabled = True
    End Sub
    Private Sub ListView3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        ' Setting RadioButton11.Checked to False runs its handler, which does nothing because that
        ' handler acts only on True, so the two handlers don't call each other in a loop.
        If RadioButton9.Checked = True Then
            RadioButton11.Checked = False
            ListBox1.Enabled = True
            Button7.Enabled = False
            ' With no selection SelectedItem is Nothing, which VB's = treats as equal to "", so an
            ' empty list selection falls back to the default skin entry.
            If ListBox1.SelectedItem = "" Then ListBox1.SelectedItem = "Klasický (výchozí)"
        End If
    End Sub

    ''' <summary>
    ''' Save is enabled when the radio button loses focus, not when its state changes, and when a
    ''' skin in the list is clicked.
    ''' </summary>
    Private Sub RadioButton9_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.LostFocus, ListBox1.Click
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked = True Then
            RadioButton9.Checked = False
            ListBox1.Enabled = False
            Button7.Enabled = True
            If TextBox2.Text = "" Then PictureBox8.ImageLocation = Application.StartupPath & "\chyba2.png" Else PictureBox8.ImageLocation = RTF1.Lines(3)
        End If
    End Sub

    Private Sub RadioButton11_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.LostFocus
        Button3.Enabled = True
    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Button3 is enabled even if the dialog is later cancelled.
        Button3.Enabled = True
        ' Any exception from the dialog or LoadFile jumps to the error message at L1.
        On Error GoTo L1
        If Open1.ShowDialog() = DialogResult.Cancel Then Exit Sub 'otevre dialogove okno pro vybrani souboru
        RTF1.LoadFile(Open1.FileName)
        If RTF1.Lines.Length = 0 Then GoTo L1 'pokud se obsah souboru nenacte, je pocet radku nulovy -> bude vyskocena chybova hlaska
        If RTF1.Lines(0) = "Písmenka 2007 Pro - soubor skinu aplikace" And RTF1.Lines.Length = 19 Then
            TextBox2.Text = Open1.FileName
            Label48.Text = RTF1.Lines(2)
            PictureBox8.ImageLocation = RTF1.Lines(3)
            If Open1.FileName = "" Then
                Label48.Text = ""
                PictureBox8.ImageLocation = Application.StartupPath & "\chyba2.png"
            End If
            ' The built-in list goes back to the default skin so that returning to RadioButton9
            ' starts from it.
            ListBox1.SelectedItem = "Klasický (výchozí)"
            Exit Sub
        End If
' Reached after a load error and after a failed header or line-count check; Cancel leaves the
' method earlier with no message.
L1:     MsgBox("Soubor, který jste vybrali, není skinem aplikace Písmenka.", vbCritical)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Form51.Show()
    End Sub

    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form51.Show()
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The preview is updated on every tick rather than on a selection change. Indices 0 to 4 map
    ''' to five images in the startup folder, any other index leaves the preview as it was, and in
    ''' file mode the timer does nothing.
    ''' </summary>
    Private Sub Timer4_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If RadioButton9.Checked = True Then 'zmena nahledu skinu
            If ListBox1.SelectedIndex = 0 Then PictureBox8.ImageLocation = Application.StartupPath & "\skin_vychozi.png"
            If ListBox1.SelectedIndex = 1 Then PictureBox8.ImageLocation = Application.StartupPath & "\skin_modry.png"
            If ListBox1.SelectedIndex = 2 Then PictureBox8.ImageLocation = Application.StartupPath & "\skin_cerveny.png"
            If ListBox1.SelectedIndex = 3 Then PictureBox8.ImageLocation = Application.StartupPath & "\skin_zeleny.png"
            If ListBox1.SelectedIndex = 4 Then PictureBox8.ImageLocation = Application.StartupPath & "\skin_zluty.png"
        End If
    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Enter
        ' One-time notice: the flag "skin_hlaska" is kept per section named by Form1.Label1.Text.
        ' Its default "ne" shows the message, and writing "ano" stops it from showing on later
        ' visits to the tab under that section.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_hlaska", "ne") = "ne" Then
            MsgBox("Změny provedené v záložce Skiny se projeví až po restartování aplikace.", vbOKOnly + vbInformation)
            SaveSetting(Application.ProductName, Form1.Label1.Text, "skin_hlaska", "ano")
        End If
    End Sub


End Class
