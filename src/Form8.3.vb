' Settings dialog logic: changing an option enables Button3 so the change can be saved, Button6
' restores every option to its default, and the link label shows a help message. Whatever
' populates and reads these controls is not in this part of the class.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each option handler only enables Button3; none of them reads or stores a value.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Resets the whole dialog to defaults and enables Button3 so the defaults can be saved.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Button3.Enabled = True 'zapnuti tlacitka Ulozit
        CheckBox1.Checked = True 'zaskrtli
        CheckBox3.Checked = True
        CheckBox2.Checked = False
        CheckBox7.Checked = True
        CheckBox6.Checked = True
        CheckBox5.Checked = True
        ' Checking this radio button clears the other radio buttons in its container.
        RadioButton6.Checked = True
        CheckBox4.Checked = True
        CheckBox8.Checked = True
        CheckBox10.Checked = False
        CheckBox9.Checked = False
        RadioButton7.Checked = True
        CheckBox11.Checked = False
        ' 50 must lie between TrackBar1's Minimum and Maximum, or the assignment throws.
        TrackBar1.Value = 50
        RadioButton1.Checked = True
        TrackBar2.Value = 50
        CheckBox12.Checked = False
        CheckBox13.Checked = False
        CheckBox14.Checked = False
        ' The Windows Media Player volume range is 0 to 100, so 50 is half volume.
        WMP1.settings.volume = 50 'na hodnotu 50%
        ' Each label from Label23 to Label38 pairs with the CheckedListBox1 item at index 0 to 15.
        ' An item with a default shortcut is checked, and one showing "Žádná zkratka" is
        ' unchecked. CheckedListBox1 must hold at least 16 items, or SetItemChecked throws.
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
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Chr(13) breaks the explanation into two lines.
        MsgBox("Tuto funkci využijete v případě, když budete chtít zároveň testovat dvě osoby." & Chr(13) & "Bude tak zajištěno, že oba uživatelé budou mít stejná slova a jejich podmínky budou rovnocenné.", MsgBoxStyle.Information)
    End Sub

    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

End Class
