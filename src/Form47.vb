Partial Public Class Form47
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every load of this window. The theme is read from Form1 each time, so it reflects
    ''' Form1's state at the moment this window opens.
    ''' </summary>
    Private Sub Form43_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This copy runs before On Error Resume Next. If it fails, the error is raised to the
        ' caller instead of being skipped.
        ComboBox1.Text = Form1.ComboBox1.Text
        ' From here on, any statement that throws is skipped and execution continues with the next
        ' one. For example, if RTF4 has only eight lines, Lines(8) and Lines(9) fail. GroupBox1
        ' and the text colours then keep their designer values, and no error is shown.
        On Error Resume Next
        ' The window stays untouched only when both settings equal their defaults. A missing
        ' registry value counts as the default, so a setting that was never saved also exits here.
        ' If either setting differs, the theme is applied. Because And is used instead of AndAlso,
        ' both GetSetting calls always run. The settings are stored in a section named by
        ' Form1.Label1.Text, so a different section can give a different result.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then Exit Sub

        ' Colour names are read from Form1.RTF4, one name per line. Lines is counted from zero, so
        ' Lines(4) is the fifth line. Color.FromName does not throw on an unknown name. It returns
        ' a colour whose alpha, red, green and blue are all zero, so a misspelt entry is not
        ' caught at this call.
        Me.BackColor = Color.FromName(Form1.RTF4.Lines(4))

        ' Lines(5) is shared by the text of Label1 to Label3 here and the text of ComboBox1 below,
        ' so changing that one entry in RTF4 recolours all four together.
        Label1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
        Label2.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
        Label3.ForeColor = Color.FromName(Form1.RTF4.Lines(5))

        ' Lines(6) is used only for button text. Button3 is coloured here, although the only click
        ' handler in this class is for Button1.
        Button1.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
        Button3.ForeColor = Color.FromName(Form1.RTF4.Lines(6))

        ' Lines(7) is the background for every input box: ComboBox1 and all the text boxes share
        ' it. Their text colours come from two different entries: Lines(5) for ComboBox1 and
        ' Lines(9) for the text boxes.
        ComboBox1.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        ' ComboBox1 takes its text colour from the label entry, not from the text-box entry. A
        ' theme that keeps Lines(5) and Lines(9) different makes the combo box text differ from
        ' the text boxes beside it.
        ComboBox1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
        ' All 65 text boxes are listed by name. A new box needs an entry here and another one in
        ' the ForeColor block further down, or it keeps its designer colours.
        TextBox1.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        ' Each assignment reads RTF4.Lines again, so each one fails or succeeds on its own. For
        ' example, if RTF4 has exactly seven lines (indexes 0 to 6), every assignment that reads
        ' Lines(7), Lines(8) or Lines(9) is skipped one by one. The colours from Lines(4) to
        ' Lines(6) stay applied.
        TextBox2.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox3.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox4.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox5.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox6.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox7.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox8.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox9.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox10.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox11.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox12.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox13.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox14.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox15.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox16.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox17.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox18.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox19.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox20.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox21.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox22.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox23.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox24.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox25.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox26.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox27.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox28.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox29.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox30.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox31.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox32.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox33.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox34.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox35.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox36.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox37.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox38.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox39.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox40.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox41.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox42.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox43.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox44.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox45.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox46.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox47.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox48.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox49.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox50.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox51.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox52.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox53.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox54.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox55.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox56.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox57.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox58.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox59.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox60.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox61.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox62.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox63.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox64.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        TextBox65.BackColor = Color.FromName(Form1.RTF4.Lines(7))

        ' GroupBox1 is the only control here that reads Lines(8), so that entry can be changed
        ' without affecting any other control set in this handler.
        GroupBox1.BackColor = Color.FromName(Form1.RTF4.Lines(8))

        ' Lines(9) colours Label4 to Label6 and the text of every text box. Those three labels
        ' therefore always match the text-box text, while Label1 to Label3 follow Lines(5).
        Label4.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        Label5.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        Label6.ForeColor = Color.FromName(Form1.RTF4.Lines(9))

        ' Text colours are set in a second pass, after all backgrounds. Because each statement is
        ' skipped separately under On Error Resume Next, a box whose BackColor assignment failed
        ' can still get its ForeColor here, and the reverse.
        TextBox1.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox2.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox3.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox4.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox5.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox6.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox7.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox8.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox9.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox10.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox11.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox12.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox13.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox14.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox15.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox16.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox17.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox18.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox19.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox20.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox21.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox22.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox23.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox24.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox25.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox26.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox27.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox28.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox29.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox30.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox31.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox32.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox33.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox34.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox35.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox36.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox37.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox38.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox39.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox40.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox41.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox42.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox43.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox44.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox45.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox46.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox47.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox48.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox49.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox50.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox51.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox52.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox53.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox54.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox55.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox56.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox57.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox58.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox59.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox60.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox61.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox62.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox63.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        TextBox64.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        ' No check follows the last assignment. The window opens with whichever subset of the
        ' theme colours was applied, and nothing records which assignments were skipped.
        TextBox65.ForeColor = Color.FromName(Form1.RTF4.Lines(9))

    End Sub

    ''' <summary>
    ''' Sends the value chosen in this window back to Form1. Together with the first statement of
    ''' the load handler this makes a round trip: Form1's ComboBox1 text is copied in when the
    ''' window opens and copied back here. No error handler is active in this method, so an
    ''' exception from the copy reaches the caller and Me.Close is not reached.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Form1 is used through its Visual Basic default instance in both directions. The text
        ' therefore goes to that instance, and a Form1 created separately with New would not
        ' receive it.
        Form1.ComboBox1.Text = ComboBox1.Text
        ' The copy runs before the close, so Form1 already holds the new text when this window
        ' goes away. Closing the window without pressing Button1 does not run this handler and
        ' leaves Form1's ComboBox1 text as it was.
        Me.Close()
    End Sub
End Class
