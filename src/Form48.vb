' Runs a countdown typing test and handles the moment it reaches zero. Each Timer1 tick lowers the
' number in Label1 by one and shrinks Panel7 by one pixel. At zero, the "konectestu" setting
' decides what happens next. One path opens Form49. The other may record Label7's count in Form1's
' best-score and history boxes, save them under keys for the test chosen in Form1.ComboBox1, and
' close this form. The settings section is taken from Form1.Label1.Text, so Form1 must stay loaded
' while this form runs.
Partial Public Class Form48
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents WMP1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.ListView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PauzaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label17 As System.Windows.Forms.Label

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The arithmetic converts text to a number and the result back to text, so "60" becomes
        ' "59"; a non-numeric Label1 would throw here.
        Label1.Text = Label1.Text - "1"
        Panel7.Height = Panel7.Height - 1
        ' This is a string comparison, so the test ends only when Label1 holds exactly "0".
        If Label1.Text = "0" Then
            Label2.Text = "ne"
            ' GetSetting returns "ano" when no value is stored, so showing Form49 is the default.
            If GetSetting(Application.ProductName, Form1.Label1.Text, "konectestu", "ano") = "ano" Then
                Form49.Show()
            Else
                If GetSetting(Application.ProductName, Form1.Label1.Text, "vysledky", "ano") = "ano" Then
                    ' Val compares the values as numbers, so "120" beats "95" even though it sorts
                    ' lower as text; an empty best box counts as 0.
                    If Val(Label7.Text) > Val(Form1.TextBox12.Text) Then
                        Form1.TextBox12.Text = Label7.Text
                    End If
                    ' The history keeps the newest score first, for example "80" added to "75, 60"
                    ' gives "80, 75, 60".
                    If Form1.TextBox11.Text <> "" Then
                        Form1.TextBox11.Text = Label7.Text & ", " & Form1.TextBox11.Text
                    Else
                        Form1.TextBox11.Text = Label7.Text
                    End If
                    ' Only these four test names map to stored keys; for any other name the text
                    ' boxes change but nothing is saved.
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
                ' Close does not leave this handler, so the shutdown steps below still run on this
                ' path.
                Me.Close()
            End If
            Timer1.Enabled = False
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            Timer5.Enabled = False
            Label1.Visible = False
            TextBox1.Enabled = False
            CheckBox1.Enabled = False
            PauzaToolStripMenuItem.ShortcutKeys = Nothing
            Button2.Enabled = False
            ' This report text goes to Form49's default instance on both paths, including after
            ' Form49 has already been shown.
            Form49.RichTextBox1.Text = "Druh testu: Písmena - uživatelsky definovaná konfigurace; počet napsaných písmen: " & Label7.Text & " ; Tento soubor byl vytvořen aplikací Písmenka 2007 Pro."
            PauzaToolStripMenuItem.ShortcutKeys = Nothing
        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label3.Click

    End Sub
End Class
