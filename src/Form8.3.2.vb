' Lets the user pick music and playback options, assign a value to each entry of a checked list,
' and adjust two sliders, while enabling Button3 after almost any interaction. Playback runs
' through the WMP1 player control, which is shared by two paths: Button5 plays a stored track
' chosen from a registry setting, and Button4 plays a file picked with Button8 into TextBox1. Each
' play button's caption is its state, and a timer per path polls the player to reset the caption
' when the position returns to 0. Timer3 repeatedly re-derives which controls are enabled, and
' labels Label23–Label38 hold one value per list entry.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clicks on CheckBox1 through CheckBox10, the radio buttons, the combo box and the sliders all
    ''' set Button3.Enabled; none of these handlers disables it again.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub CheckBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

    End Sub

    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

    End Sub

    Private Sub CheckBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.Click
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged

    End Sub

    Private Sub CheckBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.Click
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged

    End Sub

    Private Sub CheckBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.Click
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged

    End Sub

    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged

    End Sub

    Private Sub CheckBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.Click
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged

    End Sub

    Private Sub CheckBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.Click
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged

    End Sub

    Private Sub CheckBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.Click
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Checking RadioButton2 enables GroupBox3; unchecking it also closes the player and
        ' restores the play caption, so a track started from Button5's path cannot keep playing
        ' after this option is switched away.
        If RadioButton2.Checked = True Then
            GroupBox3.Enabled = True
        Else
            GroupBox3.Enabled = False
            WMP1.close()
            ' Only Button4's caption is reset here, while Button5's caption is left to Timer2,
            ' which resets it once the closed player reports position 0.
            Button4.Text = "Přehrát hudbu"
        End If
    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        ' Form11 is shown on every click that leaves RadioButton3 checked, including clicks on an
        ' already checked button.
        If RadioButton3.Checked = True Then
            Form11.Show()
        Else
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ' Checked enables the file box and picker and disables the stored-track button; unchecked
        ' reverses this, also disabling Button4 and closing the player so a custom file stops when
        ' the option is left.
        If RadioButton4.Checked = True Then
            TextBox1.Enabled = True
            Button8.Enabled = True
            Button5.Enabled = False
        Else
            TextBox1.Enabled = False
            Button8.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = True
            WMP1.close()
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Button3.Enabled = True
        ' TextBox1 is filled from File1.FileName after the dialog returns, whatever the dialog
        ' result.
        File1.ShowDialog()
        TextBox1.Text = File1.FileName
        ' Any position other than exactly 0.1 pauses the player, stops Timer1 and restores the
        ' play caption, so choosing a new file interrupts a track already in progress.
        If WMP1.Ctlcontrols.currentPosition <> 0.1 Then
            WMP1.Ctlcontrols.pause()
            Timer1.Enabled = False
            Button4.Text = "Přehrát hudbu"
        End If
        ' Button4 is enabled only once TextBox1 holds a path, so playback is never started with an
        ' empty URL from here.
        If TextBox1.Text <> "" Then
            Button4.Enabled = True
        End If
    End Sub

    Private Sub RadioButton3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.LostFocus
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.LostFocus
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.LostFocus
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.LostFocus
        Button3.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The caption doubles as the on/off state: the play caption starts playback and switches
        ' to the stop caption, the stop caption closes the player and switches back, and any other
        ' text does nothing.
        If Button4.Text = "Přehrát hudbu" Then
            WMP1.URL = TextBox1.Text
            ' Starting at 0.1 rather than 0 means a Timer1 tick right after starting does not read
            ' position 0 and reset the caption before playback has advanced.
            WMP1.Ctlcontrols.currentPosition = 0.1
            WMP1.Ctlcontrols.play()
            Button4.Text = "Zastavit přehrávání"
            ' Timer1 is enabled here and disabled by its own tick once the position is back at 0.
            Timer1.Enabled = True
        ElseIf Button4.Text = "Zastavit přehrávání" Then
            WMP1.close()
            Button4.Text = "Přehrát hudbu"
        Else
        End If
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Polls for the end of Button4's playback: a position of 0 follows a close or the end of the
    ''' track, and the caption is reset and the timer stops itself.
    ''' </summary>
    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If WMP1.Ctlcontrols.currentPosition = 0 Then
            Button4.Text = "Přehrát hudbu"
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Button5.Text = "Přehrát hudbu" Then
            ' Each comparison calls GetSetting again with the same arguments, reading the value
            ' stored under the section named by Form1.Label1.Text with default "hudba1". For
            ' example, a stored "hudba4" selects StartupPath\Hudba4.mp3, a missing setting selects
            ' Hudba1.mp3, and an unmatched value leaves WMP1.URL as it was.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba1" Then
                WMP1.URL = Application.StartupPath & "\Hudba1.mp3"
            End If
            If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba2" Then
                WMP1.URL = Application.StartupPath & "\Hudba2.mp3"
            End If
            If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba3" Then
                WMP1.URL = Application.StartupPath & "\Hudba3.mp3"
            End If
            If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba4" Then
                WMP1.URL = Application.StartupPath & "\Hudba4.mp3"
            End If
            If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba5" Then
                WMP1.URL = Application.StartupPath & "\Hudba5.mp3"
            End If
            If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba6" Then
                WMP1.URL = Application.StartupPath & "\Hudba6.mp3"
            End If
            ' Same 0.1 start as Button4, so Timer2 does not see position 0 on its first tick.
            WMP1.Ctlcontrols.currentPosition = 0.1
            WMP1.Ctlcontrols.play()
            Button5.Text = "Zastavit přehrávání"
            ' Timer2 watches this path the same way Timer1 watches Button4's, but the stop branch
            ' below does not disable it; the next tick that reads position 0 resets the caption
            ' and stops the timer.
            Timer2.Enabled = True

        ElseIf Button5.Text = "Zastavit přehrávání" Then
            WMP1.close()
            Button5.Text = "Přehrát hudbu"
        Else
        End If
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Resets Button5's caption once the player position is 0, whether the track ended or the
    ''' player was closed from elsewhere.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If WMP1.Ctlcontrols.currentPosition = 0 Then
            Button5.Text = "Přehrát hudbu"
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Re-applied on every tick, so these states override anything set in
        ' RadioButton4_CheckedChanged or Button8_Click: with RadioButton4 checked, Button8 stays
        ' enabled and Button4 follows whether TextBox1 is empty; otherwise both are disabled.
        If RadioButton4.Checked = True Then
            If TextBox1.Text <> "" Then
                Button4.Enabled = True
                Button8.Enabled = True
            Else
                Button8.Enabled = True
            End If
        Else
            Button4.Enabled = False
            Button8.Enabled = False
        End If
        ' With no list entry selected, SelectedItem is Nothing, which compares equal to an empty
        ' string, so ComboBox1 is disabled until an entry is chosen.
        If CheckedListBox1.SelectedItem = "" Then
            ComboBox1.Enabled = False
        Else
            ComboBox1.Enabled = True
        End If
        ' From here any runtime error is skipped; when no entry is selected SelectedIndex is -1
        ' and SetItemChecked raises an error that is skipped, so the tick still finishes.
        On Error Resume Next
        ' Keeps the selected entry's check mark in step with the combo text on every tick: "Žádná
        ' zkratka" unchecks it and any other text checks it.
        If ComboBox1.Text = "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(CheckedListBox1.SelectedIndex, False)

        Else
            CheckedListBox1.SetItemChecked(CheckedListBox1.SelectedIndex, True)
        End If
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        ' The slider value goes straight into the player volume, and Label40 shows the same
        ' number.
        WMP1.settings.volume = TrackBar2.Value
        Button3.Enabled = True
        Label40.Text = CStr(TrackBar2.Value)
    End Sub

    Private Sub CheckBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.Click
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        ' CheckBox11 gates TrackBar1 and its caption Label9; the slider's value itself is kept
        ' when disabled.
        If CheckBox11.Checked = True Then
            TrackBar1.Enabled = True
            Label9.Enabled = True
        Else
            TrackBar1.Enabled = False
            Label9.Enabled = False
        End If
        Button3.Enabled = True
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        Button3.Enabled = True
        ' Label39 mirrors TrackBar1 as text; nothing in this form applies that value elsewhere.
        Label39.Text = CStr(TrackBar1.Value)
    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.Click
        Button3.Enabled = True
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Stores the chosen combo text in the label paired with the selected entry: indices 0 to
        ' 15 map to Label23 through Label38. For example, with entry 3 selected and text "Ctrl+A",
        ' Label26 becomes "Ctrl+A" and entry 3 is checked.
        If CheckedListBox1.SelectedIndex = 0 Then
            Label23.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 1 Then
            Label24.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 2 Then
            Label25.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 3 Then
            Label26.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 4 Then
            Label27.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 5 Then
            Label28.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 6 Then
            Label29.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 7 Then
            Label30.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 8 Then
            Label31.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 9 Then
            Label32.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 10 Then
            Label33.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 11 Then
            Label34.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 12 Then
            Label35.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 13 Then
            Label36.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 14 Then
            Label37.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 15 Then
            Label38.Text = ComboBox1.Text
        End If
        If CheckedListBox1.SelectedIndex = 16 Then
            Label38.Text = ComboBox1.Text
        End If

        ' Any text other than "Žádná zkratka" marks the selected entry as checked; with no
        ' selection, SelectedIndex is -1 and SetItemChecked raises an error, since this handler
        ' has no error handling.
        If ComboBox1.Text <> "Žádná zkratka" Then
            CheckedListBox1.SetItemChecked(CheckedListBox1.SelectedIndex, True)
        Else
            CheckedListBox1.SetItemChecked(CheckedListBox1.SelectedIndex, False)

        End If
    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged_2(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBox1.SelectedIndexChanged
        ' Reverse of ComboBox1_SelectedIndexChanged: selecting an entry loads its stored label
        ' text back into ComboBox1, so each entry shows the value last assigned to it; with index
        ' -1 or above 15 the combo text is left unchanged.
        If CheckedListBox1.SelectedIndex = 0 Then
            ComboBox1.Text = Label23.Text
        End If
        If CheckedListBox1.SelectedIndex = 1 Then
            ComboBox1.Text = Label24.Text
        End If
        If CheckedListBox1.SelectedIndex = 2 Then
            ComboBox1.Text = Label25.Text
        End If
        If CheckedListBox1.SelectedIndex = 3 Then
            ComboBox1.Text = Label26.Text
        End If
        If CheckedListBox1.SelectedIndex = 4 Then
            ComboBox1.Text = Label27.Text
        End If
        If CheckedListBox1.SelectedIndex = 5 Then
            ComboBox1.Text = Label28.Text
        End If
        If CheckedListBox1.SelectedIndex = 6 Then
            ComboBox1.Text = Label29.Text
        End If
        If CheckedListBox1.SelectedIndex = 7 Then
            ComboBox1.Text = Label30.Text
        End If
        If CheckedListBox1.SelectedIndex = 8 Then
            ComboBox1.Text = Label31.Text
        End If
        If CheckedListBox1.SelectedIndex = 9 Then
            ComboBox1.Text = Label32.Text
        End If
        If CheckedListBox1.SelectedIndex = 10 Then
            ComboBox1.Text = Label33.Text
        End If
        If CheckedListBox1.SelectedIndex = 11 Then
            ComboBox1.Text = Label34.Text
        End If
        If CheckedListBox1.SelectedIndex = 12 Then
            ComboBox1.Text = Label35.Text
        End If
        If CheckedListBox1.SelectedIndex = 13 Then
            ComboBox1.Text = Label36.Text
        End If
        If CheckedListBox1.SelectedIndex = 14 Then
            ComboBox1.Text = Label37.Text
        End If
        If CheckedListBox1.SelectedIndex = 15 Then
            ComboBox1.Text = Label38.Text
        End If
    End Sub
End Class
