Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For radio buttons this fires on both the newly checked and the unchecked button, so either
    ''' side of a switch enables save.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        Button3.Enabled = True
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Restores defaults. Save is enabled explicitly because CheckedChanged fires only when a value
    ''' actually changes, so resetting settings that are already at their defaults would not enable
    ''' it.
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

        ' TrackBar.Value throws ArgumentOutOfRangeException if 50 lies outside Minimum to Maximum.
        TrackBar1.Value = 50
        RadioButton1.Checked = True

        TrackBar2.Value = 50

        CheckBox12.Checked = False
        CheckBox13.Checked = False
        CheckBox14.Checked = False

        ' The player's volume runs from 0 to 100, so 50 is half volume. It is set directly on the
        ' player, not through a control that would enable save.
        WMP1.settings.volume = 50

        ' Each CheckedListBox1 item at index n pairs with Label(23+n), so items 0 to 15 match
        ' Label23 to Label38. An item is checked exactly when its label shows a key (Ctrl+P,
        ' Ctrl+N, Alt+F4, F1) rather than "Žádná zkratka". The list needs at least 16 items, or
        ' SetItemChecked throws ArgumentOutOfRangeException.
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

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Chr(13) breaks the message onto a second line.
        MsgBox("Tuto funkci využijete v případě, když budete chtít zároveň testovat dvě osoby." & Chr(13) & "Bude tak zajištěno, že oba uživatelé budou mít stejná slova a jejich podmínky budou rovnocenné.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Both checking and unchecking count as a change to be saved.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        Button3.Enabled = True
    End Sub

End Class
