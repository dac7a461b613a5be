' Runs a timed test window that reads its options from the Visual Basic per-user settings store
' (GetSetting/SaveSetting under Application.ProductName, in the section named by
' Form1.Label1.Text) and reads and writes Form1's controls directly. Loading picks the time limit
' and the starting value for whichever of the four tests Form1.ComboBox2 names, applies the colour
' scheme and, when auto-start is set, starts the timers and disables Button1. Button1.Enabled
' works as the shared "test running" flag: while it is False, Button2 opens Form46 instead of
' closing, and the closing handler records and saves the score. CheckBox1 and the pause menu item
' stop and restart the timers, and timer handlers keep label counters cycling and in step. The
' closing handler always re-enables Form1's test controls and restores the volume kept in Label16.
Partial Public Class Form44
    Inherits System.Windows.Forms.Form

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Button1 is disabled only while a test runs, so the button closes the form when idle. While a
    ''' test runs it opens Form46 and disables both pausing and the pause shortcut.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Button1.Enabled = True Then
            Me.Close()
        Else
            Form46.Show()
            CheckBox1.Enabled = False
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None

        End If
    End Sub

    Private Sub Timer3_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With late binding the text is converted to a number and incremented, so a non-numeric
        ' label throws here.
        Label3.Text = Label3.Text + 1
        ' The exact string match wraps the counter, so it shows 1 to 63 (for example 63 becomes 64
        ' and then 1). A value already above 64 never wraps.
        If Label3.Text = "64" Then Label3.Text = "1"
    End Sub

    ''' <summary>
    ''' Advances Label4 with the same 1 to 63 wrap as Timer3 and mirrors it into Label3, so both
    ''' counters show the same value.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label4.Text = Label4.Text + 1
        If Label4.Text = "64" Then Label4.Text = "1"
        Label3.Text = Label4.Text
    End Sub

    ''' <summary>
    ''' A checked box means paused, so all five timers stop and input is blocked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBox1.Checked = True Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            TextBox1.Enabled = False
        End If
        If CheckBox1.Checked = False Then
            ' The key read here is "poprade", while Form2_Load reads "poporade". Only Timer1 and
            ' Timer4 resume; Timer2, Timer3 and Timer5 stay off.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "poprade", "ne") = "ne" Then
                Timer4.Enabled = True
                Timer1.Enabled = True
                ' Label9 restarts at "1", and Label8 is reloaded from Label5, which Timer6 copies
                ' back from Label8.
                Label9.Text = "1"
                Label8.Text = Label5.Text
                TextBox1.Enabled = True
                TextBox1.Focus()
                Timer4.Enabled = True
                Timer1.Enabled = True
                Label9.Text = "1"
                Label8.Text = Label5.Text
                TextBox1.Enabled = True
                TextBox1.Focus()
            End If
        End If
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Keeps Label5 following Label8. The resume paths copy Label5 into Label8 first, so the two
    ''' stay equal across a pause.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label5.Text = Label8.Text
    End Sub

    ''' <summary>
    ''' The score is saved only if a test was running (Button1 disabled), Label2 reads "ano" and the
    ''' "preruseni" setting allows saving an interrupted run.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        If Button1.Enabled = False Then
            If Label2.Text = "ano" Then
                If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                    ' Val reads the leading number and gives 0 for empty text. For example, "15"
                    ' over a stored "12" replaces the best score with 15.
                    If Val(Label7.Text) > Val(Form1.TextBox10.Text) Then Form1.TextBox10.Text = Label7.Text
                    ' Prepends the new score to Form1's comma-separated history: "12, 9" becomes
                    ' "15, 12, 9", and an empty history becomes just "15".
                    If Form1.TextBox9.Text <> "" Then Form1.TextBox9.Text = Label7.Text + ", " + Form1.TextBox9.Text Else Form1.TextBox9.Text = Label7.Text
                    If Form1.ComboBox2.Text = "Test 1" Then
                        ' Each test keeps its best score under the "-a" key and its history under
                        ' the "-b" key. Any other ComboBox2 text saves nothing.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-a", Form1.TextBox10.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-b", Form1.TextBox9.Text)
                    End If
                    If Form1.ComboBox2.Text = "Test 2" Then
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-a", Form1.TextBox10.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-b", Form1.TextBox9.Text)
                    End If
                    If Form1.ComboBox2.Text = "Test 3" Then
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-a", Form1.TextBox10.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-b", Form1.TextBox9.Text)
                    End If
                    If Form1.ComboBox2.Text = "Test 4" Then
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-a", Form1.TextBox10.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-b", Form1.TextBox9.Text)
                    End If
                End If
            End If
        End If
        ' Runs on every close, whether or not a score was saved.
        Form1.Button7.Enabled = True
        Form1.Button6.Enabled = True
        Form1.ComboBox2.Enabled = True
        ' Label16 holds Form1's volume as captured during load, converted back to a number here.
        Form1.WMP1.settings.volume = Label16.Text
    End Sub

    Private Sub Form2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each test stores its time limit under its own "-C" key, with 60 as the default. If
        ' ComboBox2 names none of the four tests, Label1 keeps its designer text.
        If Form1.ComboBox2.Text = "Test 1" Then Label1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-C", "60")
        If Form1.ComboBox2.Text = "Test 2" Then Label1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-C", "60")
        If Form1.ComboBox2.Text = "Test 3" Then Label1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-C", "60")
        If Form1.ComboBox2.Text = "Test 4" Then Label1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-C", "60")
        ' The panel height is set from the time-limit label, so a non-numeric value throws here.
        Panel7.Height = Label1.Text
        WMP1.settings.autoStart = False
        WMP1.settings.volume = 100
        ' autoStart is off so the sound only plays when started explicitly. It is loaded from the
        ' application's startup folder.
        WMP1.URL = Application.StartupPath + "\Zvuk.mp3"
        ' Shows the best score Form1 currently holds.
        Label14.Text = Form1.TextBox10.Text
        ' Any value of "barvy" other than "ne" keeps the designer colours.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "barvy", "ano") = "ne" Then
            Me.BackColor = Color.WhiteSmoke
            TextBox1.BackColor = Color.WhiteSmoke
            Panel1.BackColor = Color.Gainsboro
            Panel2.BackColor = Color.Gainsboro
            Panel5.BackColor = Color.Gainsboro
            Panel7.BackColor = Color.Gainsboro
            Label6.BackColor = Color.Gainsboro
            Label7.BackColor = Color.Gainsboro
            Label13.BackColor = Color.Gainsboro
            Label14.BackColor = Color.Gainsboro
            PictureBox4.Visible = False
            PictureBox1.Visible = True
            Label10.ForeColor = Color.Black
        End If
        ' With "hned" set to "ano" the test starts on load without pressing Button1.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "hned", "ne") = "ano" Then
            ' In-order mode loads the first value from the test's "-1" key (empty if the key is
            ' missing) and marks position 1 in Label17, running only Timer1 and Timer4.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "poporade", "ne") = "ne" Then
                Timer1.Enabled = True
                Timer2.Enabled = True
                Timer3.Enabled = True
                Timer4.Enabled = True
                Timer5.Enabled = False
            Else
                If Form1.ComboBox2.Text = "Test 1" Then
                    Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-1", "")
                    Label17.Text = "1"
                End If
                If Form1.ComboBox2.Text = "Test 2" Then
                    Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-1", "")
                    Label17.Text = "1"
                End If
                If Form1.ComboBox2.Text = "Test 3" Then
                    Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-1", "")
                    Label17.Text = "1"
                End If
                If Form1.ComboBox2.Text = "Test 4" Then
                    Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-1", "")
                    Label17.Text = "1"
                End If
                Timer1.Enabled = True
                Timer4.Enabled = True
                Timer5.Enabled = False
            End If
            ' Disabling Button1 marks the test as running for Button2_Click and the closing
            ' handler.
            Button1.Enabled = False
            Button2.Enabled = True
            CheckBox1.Enabled = True
            TextBox1.Enabled = True
            TextBox1.Focus()
            Panel7.Visible = True
            Label1.Visible = True
        End If
        ' Saves Form1's current volume before it may change, so the closing handler can restore
        ' it.
        Label16.Text = Form1.WMP1.settings.volume
        ' The default 50 becomes "50", and the string result is converted to the numeric volume.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zmenahlasitosti", "ne") = "ano" Then Form1.WMP1.settings.volume = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Toggles the pause by setting CheckBox1.Checked, which raises that control's CheckedChanged
    ''' event in addition to the work done here.
    ''' </summary>
    Private Sub PauzaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBox1.Checked = True Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            TextBox1.Enabled = False
            CheckBox1.Checked = False
        ElseIf CheckBox1.Checked = False Then
            Timer4.Enabled = True
            Timer1.Enabled = True
            Label9.Text = "1"
            Label8.Text = Label5.Text
            TextBox1.Enabled = True
            TextBox1.Focus()
            CheckBox1.Checked = True
        Else

        End If
    End Sub

    ''' <summary>
    ''' Each tick appends another " s", so after two ticks a Label1 of "60" reads "60 s s".
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label1.Text = Label1.Text + " s"
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Panel7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer7_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
