''' <summary>
''' Closes a dialog that either ends a run in Form48 or lets it resume, and writes results back to
''' Form1. OK only records a result when Label2 reads "ano" and the "preruseni" setting (default
''' "ne") is also "ano". It then keeps TextBox12 as the highest value seen, adds the new value to
''' TextBox11, and saves both under keys chosen by ComboBox1. Cancel leaves Form48 open and
''' re-enables its input and Ctrl+P shortcut, restarting its timers unless CheckBox1 is checked.
''' </summary>
Public Class Form50

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf Dialog1_Load
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If Label2.Text = "ano" Then
            If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                ' Val reads only the leading number, so an empty or non-numeric TextBox12 counts
                ' as 0. For example, a value of 7 against "5" replaces it with "7".
                If Label5.Value > Val(Form1.TextBox12.Text) Then Form1.TextBox12.Text = Label5.Value.ToString
                If Not Form1.TextBox11.Text = "" Then
                    ' Newest value goes first: "3, 5" with value 7 becomes "7, 3, 5".
                    Form1.TextBox11.Text = Label5.Value.ToString & ", " & Form1.TextBox11.Text
                Else
                    Form1.TextBox11.Text = Label5.Value.ToString
                End If
                ' Only these four exact texts save anything; for any other ComboBox1 text the text
                ' boxes are still updated but nothing is stored.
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

        ' Runs whether or not a result was saved, and before both forms close.
        Form1.Button7.Enabled = True
        Form1.Button6.Enabled = True
        Form1.ComboBox1.Enabled = True
        Me.Close()
        Form48.Close()

    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
        If Form48.CheckBox1.Checked = False Then
            Form48.Timer4.Enabled = True
            Form48.Timer1.Enabled = True
            Form48.Label9.Text = "1"
            Form48.Label8.Text = Form48.Label5.Text
            Form48.TextBox1.Enabled = True
            Form48.TextBox1.Focus()
            Form48.TextBox1.Enabled = True
            Form48.TextBox1.Focus()
            Form48.CheckBox1.Enabled = True
            Form48.PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P
        Else
            Form48.CheckBox1.Enabled = True
            Form48.PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P
        End If
    End Sub

End Class
