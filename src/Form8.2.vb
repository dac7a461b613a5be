' Settings dialog whose handlers record that something was changed and drive two music previews
' through the form's WMP1 player. Nearly every control change enables Button3, so Button3 becomes
' usable only after the user touches a setting. Button4 previews a file the user picks, and
' Button5 previews a bundled track chosen by a stored setting. Each button's caption doubles as
' its play/stop state, and a paired timer (Timer1 or Timer2) resets the caption once the player
' position reads 0. CheckedListBox1 entries are paired with Label23–Label38, which hold the
' ComboBox1 value chosen for each entry, and two SelectedIndexChanged handlers copy text between
' them in opposite directions.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Resumes playback on Form1's player through its default instance, unless
    ''' Form1.MenuNeprehravat is checked, then closes this dialog.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Form1.MenuNeprehravat.Checked = False Then Form1.WMP1.Ctlcontrols.play()

        Me.Close()
    End Sub

    ''' <summary>
    ''' A click on this check box counts as a change and enables Button3. The same one-line handler
    ''' is repeated below for the other check boxes, radio buttons, Button7 and ComboBox1.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Checking RadioButton2 unlocks GroupBox3. Unchecking it also closes WMP1 and puts Button4
    ''' back to its "Přehrát hudbu" caption, so a running preview stops and the next Button4 click
    ''' starts playback rather than trying to stop it.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If RadioButton2.Checked = True Then
            GroupBox3.Enabled = True
        Else
            GroupBox3.Enabled = False
            WMP1.close()
            Button4.Text = "Přehrát hudbu"
        End If
    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Form11 is shown on every click while RadioButton3 is checked, including repeat clicks on
        ' a button that is already selected.
        If RadioButton3.Checked = True Then Form11.Show()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' RadioButton4 switches between two preview sources. One is the custom file (TextBox1,
        ' Button8, and Button4 once a file is picked); the other is the bundled track on Button5.
        ' Only one source is usable at a time. Leaving RadioButton4 closes WMP1 so a custom-file
        ' preview does not keep playing.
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

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
        ' TextBox1 receives File1.FileName whether or not a new file was chosen in the dialog.
        File1.ShowDialog()
        TextBox1.Text = File1.FileName
        ' Button4 always seeks to 0.1 before playing. Any other position pauses the player, stops
        ' Timer1 and resets Button4's caption before the new path is used, for example 42.7
        ' seconds into a running preview, or 0 after it ended.
        If WMP1.Ctlcontrols.currentPosition <> 0.1 Then
            WMP1.Ctlcontrols.pause()
            Timer1.Enabled = False
            Button4.Text = "Přehrát hudbu"
        End If
        ' Button4 stays disabled until TextBox1 holds a non-empty path.
        If TextBox1.Text <> "" Then Button4.Enabled = True
    End Sub

    ''' <summary>
    ''' Losing focus on any of the four radio buttons also enables Button3, so moving away with the
    ''' keyboard counts as a change too.
    ''' </summary>
    Private Sub RadioButton3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Button4's caption is its state. "Přehrát hudbu" means idle, and a click plays TextBox1's
        ' path. "Zastavit přehrávání" means playing, and a click closes the player. Any other
        ' caption falls through to the empty Else and only enables Button3.
        If Button4.Text = "Přehrát hudbu" Then

            WMP1.URL = TextBox1.Text
            ' Timer1_Tick_1 treats a position of exactly 0 as stopped, and Button8_Click compares
            ' against this same 0.1 value, so both depend on playback starting here.
            WMP1.Ctlcontrols.currentPosition = 0.1
            WMP1.Ctlcontrols.play()
            Button4.Text = "Zastavit přehrávání"
            ' Timer1 then polls WMP1 until the position reads 0.
            Timer1.Enabled = True
        ElseIf Button4.Text = "Zastavit přehrávání" Then
            WMP1.close()
            Button4.Text = "Přehrát hudbu"
        Else

        End If
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Once WMP1 reports position 0, Button4 returns to its play caption and Timer1 stops, so the
    ''' next click plays again.
    ''' </summary>
    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If WMP1.Ctlcontrols.currentPosition = 0 Then
            Button4.Text = "Přehrát hudbu"

            Timer1.Enabled = False
        End If
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same caption-as-state toggle as Button4, but the track comes from a stored setting instead
    ''' of TextBox1.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Button5.Text = "Přehrát hudbu" Then
            ' GetSetting reads key "hudba" from the per-user Visual Basic program-settings
            ' registry area. It looks under the application's product name and the section named
            ' by Form1.Label1.Text, and returns "hudba1" when the key is absent. Values "hudba1"
            ' to "hudba6" map to Hudba1.mp3–Hudba6.mp3 beside the executable; for example,
            ' "hudba3" gives StartupPath\Hudba3.mp3. Any other value leaves WMP1.URL as it was, so
            ' whatever was loaded before is played. The setting is read again on each of the six
            ' lines.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba1" Then WMP1.URL = Application.StartupPath & "\Hudba1.mp3"
            If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba2" Then WMP1.URL = Application.StartupPath & "\Hudba2.mp3"
            If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba3" Then WMP1.URL = Application.StartupPath & "\Hudba3.mp3"
            If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba4" Then WMP1.URL = Application.StartupPath & "\Hudba4.mp3"
            If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba5" Then WMP1.URL = Application.StartupPath & "\Hudba5.mp3"
            If GetSetting(Application.ProductName, Form1.Label1.Text, "hudba", "hudba1") = "hudba6" Then WMP1.URL = Application.StartupPath & "\Hudba6.mp3"


            ' Same 0.1 start position as Button4, and Timer2 watches for the position returning to
            ' 0.
            WMP1.Ctlcontrols.currentPosition = 0.1
            WMP1.Ctlcontrols.play()
            Button5.Text = "Zastavit přehrávání"
            Timer2.Enabled = True
        ElseIf Button5.Text = "Zastavit přehrávání" Then
            WMP1.close()
            Button5.Text = "Přehrát hudbu"
        Else

        End If
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Mirrors Timer1_Tick_1 for Button5: a position of 0 restores Button5's play caption and stops
    ''' Timer2.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If WMP1.Ctlcontrols.currentPosition = 0 Then
            Button5.Text = "Přehrát hudbu"

            Timer2.Enabled = False
        End If
    End Sub



    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The volume applies to WMP1 at once on the Windows Media Player scale of 0 to 100, and
        ' Label40 shows the number through implicit Integer-to-String conversion.
        WMP1.settings.volume = TrackBar2.Value
        Button3.Enabled = True
        Label40.Text = TrackBar2.Value
    End Sub

    Private Sub CheckBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' CheckBox11 gates TrackBar1 and its Label9. Disabling keeps TrackBar1's value but blocks
        ' edits to it.
        If CheckBox11.Checked = True Then
            TrackBar1.Enabled = True
            Label9.Enabled = True
        Else
            TrackBar1.Enabled = False
            Label9.Enabled = False
        End If
        Button3.Enabled = True
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
        ' Label39 mirrors TrackBar1's value as text.
        Label39.Text = TrackBar1.Value
    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub ComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Stores ComboBox1's current text as the value for the selected CheckedListBox1 entry. Index 0
    ''' goes to Label23 and so on up to index 14 in Label37, while indexes 15 and 16 both go to
    ''' Label38. For example, with entry 4 selected, Label27 receives the text. An entry must be
    ''' selected, because the last line passes SelectedIndex to SetItemChecked.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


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
        ' An entry is checked whenever its value is anything other than "Žádná zkratka" and
        ' unchecked when that text is chosen, so the check marks show which entries have a value
        ' set.
        If ComboBox1.Text <> "Žádná zkratka" Then CheckedListBox1.SetItemChecked(CheckedListBox1.SelectedIndex, True) Else CheckedListBox1.SetItemChecked(CheckedListBox1.SelectedIndex, False)

    End Sub

    ''' <summary>
    ''' Reverse of ComboBox1_SelectedIndexChanged: selecting an entry loads its stored label text
    ''' into ComboBox1, so the user sees and edits the current value. Indexes 0–15 map to
    ''' Label23–Label38; index 16 or no selection leaves ComboBox1 unchanged.
    ''' </summary>
    Private Sub CheckedListBox1_SelectedIndexChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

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
