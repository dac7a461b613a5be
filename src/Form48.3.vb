' Runs a timed test window on top of Form1. On load it reads per-test settings, chosen by
' Form1.ComboBox1 and stored under the section named by Form1.Label1.Text, sizes Panel7 from a
' stored value, prepares a local sound player and may start the timers at once. Button1.Enabled
' acts as the shared state flag: once it is False the test counts as running, so Button2 opens
' Form50 instead of closing, and closing the form records Label7 as a result. Pausing stops every
' timer and the input box, while resuming restarts only Timer1 and Timer4. Form1's volume is kept
' in Label16 on load and put back on closing.
Partial Public Class Form48
    Inherits System.Windows.Forms.Form

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' A still-enabled Button1 means the test never started, so the window simply closes; otherwise
    ''' Form50 is shown, and the pause checkbox and the pause shortcut are switched off so the run
    ''' can no longer be paused.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Button1.Enabled = True Then
            Me.Close()

        Else

            Form50.Show()

            CheckBox1.Enabled = False
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None

        End If
    End Sub

    ''' <summary>
    ''' Relies on implicit string-to-number conversion, so Label3 must hold a number. It cycles
    ''' through 1..63: "63" + 1 gives 64, which is reset to "1".
    ''' </summary>
    Private Sub Timer3_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label3.Text = Label3.Text + 1
        If Label3.Text = "64" Then
            Label3.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Counts Label4 over the same 1..63 cycle and mirrors the result into Label3, so Label3
    ''' follows Timer5 whenever this timer runs.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label4.Text = Label4.Text + 1

        If Label4.Text = "64" Then
            Label4.Text = "1"
        End If
        Label3.Text = Label4.Text

    End Sub

    ''' <summary>
    ''' Checking stops all five timers and locks the input box; unchecking resumes only when the
    ''' stored setting is "ne".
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

            If GetSetting(Application.ProductName, Form1.Label1.Text, "poprade", "ne") = "ne" Then
                Timer4.Enabled = True
                Timer1.Enabled = True

                Label9.Text = "1"

                ' Label5's current text is copied to Label8; Timer6 copies it back into Label5.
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

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Keeps Label5 equal to Label8, so whatever was put into Label8 on resume is restored into
    ''' Label5 on each tick.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label5.Text = Label8.Text

    End Sub

    ''' <summary>
    ''' Runs on every close. Results are stored only when the test was running (Button1 disabled),
    ''' Label2 reads "ano" and the "preruseni" setting is "ano".
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Button1.Enabled = False Then

            If Label2.Text = "ano" Then
                If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then

                    ' Val returns 0 for empty or non-numeric text, so the stored best is replaced
                    ' by any higher score. For example, Label7 "12" against TextBox12 "9" makes
                    ' the best "12".
                    If Val(Label7.Text) > Val(Form1.TextBox12.Text) Then Form1.TextBox12.Text = Label7.Text

                    ' Prepends the newest score, giving a newest-first list such as "12, 9, 7".
                    If Form1.TextBox11.Text <> "" Then
                        Form1.TextBox11.Text = Label7.Text & ", " & Form1.TextBox11.Text
                    Else
                        Form1.TextBox11.Text = Label7.Text
                    End If


                    ' Only the four named tests have storage keys; any other ComboBox1 text
                    ' updates Form1's boxes but saves nothing.
                    If Form1.ComboBox1.Text = "Test 1" Then

                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-a", Form1.TextBox12.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-b", Form1.TextBox11.Text)
                    End If
                    If Form1.ComboBox1.Text = "Test 2" Then

                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-a", Form1.TextBox12.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-b", Form1.TextBox11.Text)
                    End If
                    If Form1.ComboBox1.Text = "Test 3" Then

                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-a", Form1.TextBox12.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-b", Form1.TextBox11.Text)
                    End If
                    If Form1.ComboBox1.Text = "Test 4" Then

                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-a", Form1.TextBox12.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-b", Form1.TextBox11.Text)
                    End If

                End If
            End If


        End If


        ' Form1's controls are re-enabled whether or not a result was saved.
        Form1.Button8.Enabled = True
        Form1.Button9.Enabled = True
        Form1.ComboBox1.Enabled = True


        ' Restores the volume Form1's player had before this form's load possibly changed it.
        Form1.WMP1.settings.volume = Label16.Text



    End Sub

    Private Sub Form2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

    ''' <summary>
    ''' The Label1 value defaults to "60" when no per-test "C" setting exists.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        If Form1.ComboBox1.Text = "Test 1" Then
            Label1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-C", "60")

        End If


        If Form1.ComboBox1.Text = "Test 2" Then
            Label1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-C", "60")

        End If




        If Form1.ComboBox1.Text = "Test 3" Then
            Label1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-C", "60")

        End If



        If Form1.ComboBox1.Text = "Test 4" Then
            Label1.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-C", "60")

        End If

        ' Converts Label1's text to a height, so a non-numeric stored value fails here. The
        ' default "60" gives a 60-pixel panel.
        Panel7.Height = Label1.Text

        ' The form's own player is loaded without playing, at full volume, from Zvuk.mp3 next to
        ' the executable.
        Me.WMP1.settings.autoStart = False
        Me.WMP1.settings.volume = 100

        Me.WMP1.URL = Application.StartupPath & "\Zvuk.mp3"


        Label14.Text = Form1.TextBox12.Text


        ' Colours are switched to the grey scheme only when "barvy" is explicitly "ne"; the
        ' default "ano" leaves the designer colours.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "barvy", "ano") = "ne" Then
            BackColor = Color.WhiteSmoke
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

        'vlastni zacatek prozkouseni

        If GetSetting(Application.ProductName, Form1.Label1.Text, "hned", "ne") = "ano" Then

            ' With "hned" set to "ano" the test starts on load. In the default mode Timers 1 to 4
            ' run. In the other mode the per-test "-1" value is loaded into Label5, Label17 is set
            ' to "1", and only Timer1 and Timer4 are started.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "poporade", "ne") = "ne" Then
                Timer1.Enabled = True
                Timer2.Enabled = True
                Timer3.Enabled = True
                Timer4.Enabled = True
                Timer5.Enabled = False
            Else


                If Form1.ComboBox1.Text = "Test 1" Then
                    Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-1", "")
                    Label17.Text = "1"
                End If


                If Form1.ComboBox1.Text = "Test 2" Then
                    Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-1", "")
                    Label17.Text = "1"
                End If




                If Form1.ComboBox1.Text = "Test 3" Then
                    Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-1", "")
                    Label17.Text = "1"
                End If



                If Form1.ComboBox1.Text = "Test 4" Then
                    Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-1", "")
                    Label17.Text = "1"
                End If
                Timer1.Enabled = True

                Timer4.Enabled = True

                Timer5.Enabled = False
            End If
            ' Disabling Button1 marks the test as running, which Button2_Click and the closing
            ' handler both check.
            Button1.Enabled = False
            Button2.Enabled = True
            CheckBox1.Enabled = True


            TextBox1.Enabled = True


            TextBox1.Focus()

            Panel7.Visible = True

            Label1.Visible = True


        End If

        ' Saves Form1's current volume before any change so the closing handler can restore it.
        Label16.Text = Form1.WMP1.settings.volume

        ' The replacement volume defaults to 50 when "hlasitost2" was never saved.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "zmenahlasitosti", "ne") = "ano" Then

            Form1.WMP1.settings.volume = GetSetting(Application.ProductName, Form1.Label1.Text, "hlasitost2", 50)

        End If

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Toggles on CheckBox1's state and then flips it. Checked means running, so the timers stop
    ''' and the box is unchecked. Unchecked means paused, so Timer1 and Timer4 restart, Label8 takes
    ''' Label5's text and the box is checked again.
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
        Else
            If CheckBox1.Checked = False Then

                Timer4.Enabled = True
                Timer1.Enabled = True

                Label9.Text = "1"

                Label8.Text = Label5.Text


                TextBox1.Enabled = True


                TextBox1.Focus()
                CheckBox1.Checked = True
            Else
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds " s" on every tick, so the text keeps growing for as long as the timer runs.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label1.Text = Label1.Text & " s"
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
