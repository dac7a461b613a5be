' A timed typing test in which Timer1 counts Label1 down by one per tick and shrinks Panel7, while
' Timer4 compares TextBox1 with the entry shown in Label5 and adds one to the count in Label7 on
' each match. When Label1 reaches "0", all five listed timers stop and input is disabled. Then
' either Form45 is shown, or the count is merged into Form1's best and history boxes and saved
' under the profile section named by Form1.Label1 before this form closes. Settings are read with
' GetSetting defaults, so a missing key falls back to the default passed in.
Partial Public Class Form44
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PauzaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents WMP1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A ListView used as a countdown bar: Timer1 takes one pixel off its Height per tick, in step
    ''' with Label1.
    ''' </summary>
    Friend WithEvents Panel7 As System.Windows.Forms.ListView
    Friend WithEvents Label17 As System.Windows.Forms.Label

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' VB converts the text to a number and back, so "30" - "1" gives "29".
        Label1.Text = Label1.Text - "1"
        Panel7.Height = Panel7.Height - 1
        ' The end is detected only by text equal to "0", so Label1 must start at a positive whole
        ' number.
        If Label1.Text = "0" Then
            Label2.Text = "ne"
            ' With the default "ano", Form45 is shown unless the profile has explicitly stored
            ' another value.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "konectestu", "ano") = "ano" Then
                Form45.Show()
            Else
                If GetSetting(Application.ProductName, Form1.Label1.Text, "vysledky", "ano") = "ano" Then
                    ' Val compares numerically: Label7 "12" against TextBox10 "9" replaces the
                    ' best with 12, where a text comparison would keep "9".
                    If Val(Label7.Text) > Val(Form1.TextBox10.Text) Then Form1.TextBox10.Text = Label7.Text
                    If Form1.TextBox9.Text <> "" Then
                        ' The newest count is prepended, so "12" with history "9, 7" becomes "12,
                        ' 9, 7".
                        Form1.TextBox9.Text = Label7.Text & ", " & Form1.TextBox9.Text
                    Else
                        Form1.TextBox9.Text = Label7.Text
                    End If
                    ' Each test name has its own key pair, with -a for the best and -b for the
                    ' history. Any other ComboBox2 text updates Form1's boxes but saves nothing.
                    If Form1.ComboBox2.Text = "Test 1" Then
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
                ' The form closes only in the branch that does not show Form45. The lines below
                ' run in both branches.
                Me.Close()
            End If
            ' Stopping Timer1 keeps Label1 from passing "0", and stopping Timer4 ends scoring.
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            Label1.Visible = False
            TextBox1.Enabled = False
            CheckBox1.Enabled = False
            ' Removing the shortcut keeps the pause item from being triggered by keyboard once the
            ' test is over.
            PauzaToolStripMenuItem.ShortcutKeys = Keys.None
            Button2.Enabled = False
            ' The final count is written into Form45's text box after that form was shown in the
            ' same tick.
            Form45.RichTextBox1.Text = "Druh testu: Slova - uživatelsky definovaná konfigurace; počet napsaných slov: " & Label7.Text & " ; Tento soubor byl vytvořen aplikací Písmenka 2007 Pro."


            PauzaToolStripMenuItem.ShortcutKeys = Keys.None
        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
    End Sub

    ''' <summary>
    ''' Polls every 10 ms: a typed entry equal to the shown one scores, and Timer2 shows the next.
    ''' In the in-order mode ("poporade") the next is the entry after Label17, 64 wrapping to 1.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' The empty check keeps an empty box from matching an empty Label5.
        If TextBox1.Text = Label5.Text And TextBox1.Text <> "" Then
            If GetSetting(Application.ProductName, Form1.Label1.Text, "zvuk", "ne") = "ano" Then
                WMP1.Ctlcontrols.play()
            End If
            ' "4" + 1 is numeric addition in VB and gives "5".
            Label7.Text = Label7.Text + 1
            ' Clearing the box stops the same entry from scoring again on the next tick.
            TextBox1.Text = ""
            Timer2.Enabled = True
            If GetSetting(Application.ProductName, Form1.Label1.Text, "poporade", "ne") = "ano" Then
                Label17.Text = Label17.Text + 1
                ' Label17 runs from 1 to 64: "64" + 1 gives "65", which is reset to "1".
                If Label17.Text = "65" Then Label17.Text = "1"
                Label3.Text = Label17.Text
            ElseIf Label9.Text <> "0" Then
                Timer1.Enabled = True
                Timer3.Enabled = True
                Timer5.Enabled = False
            End If
        End If
    End Sub

 
End Class
