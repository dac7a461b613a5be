' Sets up Form43 when it loads, taking its starting text and colours from controls on Form1 rather
' than from its own settings. It first copies Form1's ComboBox2 text into its own combo box. It
' then reads two per-user registry settings from a section named by Form1.Label1.Text. When either
' setting differs from its default, it paints the form with colour names read from lines of
' Form1's RTF4 control, each line index feeding one group of controls. Form1's controls must
' already hold the intended values before this form loads.
Partial Public Class Form43
    Inherits System.Windows.Forms.Form

#Region "35. forma - Objednávka"

    ''' <summary>
    ''' Runs when the form first loads, reading Form1's default instance, so whatever Form1 holds at
    ''' that moment decides the text and colours shown here.
    ''' </summary>
    Private Sub Form43_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This copy runs before the error handler is set up, so an exception raised here is not
        ' suppressed and ends the Load handler; every statement after the next one is covered by
        ' On Error Resume Next.
        Me.ComboBox1.Text = Form1.ComboBox2.Text
        ' From here on, a failing statement is skipped and execution moves to the next one. For
        ' example, if RTF4 holds only seven lines (indices 0 to 6), every statement reading
        ' Lines(7), Lines(8) or Lines(9) is skipped and those controls keep their designer
        ' colours, while indices 4 to 6 still apply.
        On Error Resume Next
        ' GetSetting reads the Visual Basic per-user registry store under the product name and
        ' this section, returning the given default when the key is absent. The empty Then branch
        ' means the skin is applied only when the mode is not "preddef" or the predefined skin is
        ' not "Klasický (výchozí)". And does not short-circuit, so both settings are always read.
        ' With nothing saved, both defaults match and the form keeps its designer colours.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
        Else
            ' Color.FromName looks up a colour by its name, so each RTF4 line used here is
            ' expected to hold a colour name such as Navy; index 4 drives the form background.
            Me.BackColor = Color.FromName(Form1.RTF4.Lines(4))
            ' Index 5 is the text colour for the three labels outside the group box, and also for
            ' the combo box text.
            Me.Label1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Me.Label2.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Me.Label3.ForeColor = Color.FromName(Form1.RTF4.Lines(5))


            ' Index 6 colours the text of the two buttons only.
            Me.Button1.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
            Me.Button3.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
            ' Index 7 is the shared background for every input field: the combo box here and all
            ' sixty-five text boxes below. For example, if index 7 holds LightYellow, the combo
            ' box and all sixty-five text boxes get the same light yellow fill.
            Me.ComboBox1.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.ComboBox1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            ' Each text box is listed by hand. A text box added to the form needs its own
            ' assignment here and another in the foreground block below, or it keeps its designer
            ' colours.
            Me.TextBox1.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox2.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox3.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox4.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox5.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox6.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox7.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox8.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox9.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox10.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox11.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox12.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox13.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox14.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox15.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox16.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox17.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox18.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox19.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox20.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox21.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox22.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox23.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox24.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox25.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox26.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox27.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox28.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox29.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox30.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox31.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox32.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox33.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox34.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox35.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox36.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox37.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox38.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox39.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox40.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox41.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox42.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox43.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox44.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox45.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox46.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox47.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox48.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox49.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox50.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox51.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox52.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox53.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox54.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox55.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox56.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox57.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox58.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox59.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox60.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox61.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox62.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox63.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox64.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            Me.TextBox65.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            ' Index 8 is the group box background, set independently of the form background at
            ' index 4.
            Me.GroupBox1.BackColor = Color.FromName(Form1.RTF4.Lines(8))
            ' Index 9 colours the text inside the group: these three labels and every text box
            ' below. The text box text is therefore drawn over the index 7 background, not the
            ' index 8 one.
            Me.Label4.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.Label5.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.Label6.ForeColor = Color.FromName(Form1.RTF4.Lines(9))

            ' Follows the same TextBox1 to TextBox65 sequence as the background block. Both blocks
            ' must list the same controls, so that each field's text and fill come from the same
            ' skin.
            Me.TextBox1.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox2.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox3.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox4.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox5.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox6.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox7.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox8.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox9.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox10.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox11.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox12.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox13.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox14.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox15.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox16.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox17.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox18.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox19.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox20.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox21.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox22.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox23.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox24.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox25.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox26.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox27.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox28.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox29.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox30.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox31.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox32.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox33.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox34.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox35.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox36.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox37.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox38.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox39.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox40.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox41.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox42.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox43.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox44.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox45.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox46.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox47.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox48.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox49.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox50.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox51.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox52.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox53.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox54.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox55.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox56.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox57.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox58.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox59.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox60.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox61.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox62.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox63.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            Me.TextBox64.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            ' Last of the foreground assignments, after which the handler ends. Nothing reads Err
            ' afterwards, so a skipped assignment gives no signal beyond the control keeping its
            ' earlier colour.
            Me.TextBox65.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
        End If
    End Sub
#End Region

End Class
