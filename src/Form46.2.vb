''' <summary>
''' Shows a dialog that either ends or resumes a run in Form44. OK first checks that Label2 reads
''' "ano" and that the stored "preruseni" setting for the profile named in Form1.Label1 is "ano". If
''' both hold, it raises Form1.TextBox10 to Label5's value when that is higher, puts the value at
''' the front of the TextBox9 list, and saves both under keys chosen by ComboBox2. Either way it
''' re-enables Form1's controls and closes this dialog and Form44. Cancel closes only this dialog,
''' puts the Ctrl+P shortcut back, and restarts Form44 unless its CheckBox1 is ticked.
''' </summary>
Public Class Form46

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf Dialog1_Load
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If Label2.Text = "ano" Then
            If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                ' Val gives 0 for empty or non-numeric text, so any positive first value replaces
                ' it; "12" against 45 becomes "45".
                If Label5.Value > Val(Form1.TextBox10.Text) Then
                    Form1.TextBox10.Text = Label5.Value.ToString
                Else
                End If
                If Not Form1.TextBox9.Text = "" Then
                    ' The newest value goes first: "30, 25" plus 45 gives "45, 30, 25".
                    Form1.TextBox9.Text = Label5.Value.ToString + ", " + Form1.TextBox9.Text
                Else
                    Form1.TextBox9.Text = Label5.Value.ToString
                End If

                ' Only these four test names save anything. Any other ComboBox2 text leaves both
                ' textboxes changed but not stored.
                If Form1.ComboBox2.Text = "Test 1" Then
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-a", CStr(Form1.TextBox10.Text))
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-b", CStr(Form1.TextBox9.Text))
                End If

                If Form1.ComboBox2.Text = "Test 2" Then
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-a", CStr(Form1.TextBox10.Text))
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-b", CStr(Form1.TextBox9.Text))
                End If

                If Form1.ComboBox2.Text = "Test 3" Then
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-a", CStr(Form1.TextBox10.Text))
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-b", CStr(Form1.TextBox9.Text))
                End If

                If Form1.ComboBox2.Text = "Test 4" Then
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-a", CStr(Form1.TextBox10.Text))
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-b", CStr(Form1.TextBox9.Text))
                End If

            End If
        End If

        ' These run whether or not a value was recorded, so Form1 is usable again after every OK.
        Form1.Button7.Enabled = True
        Form1.Button6.Enabled = True
        Form1.ComboBox2.Enabled = True
        Me.Close()

        Form44.Close()

    End Sub

  
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.Close()

        ' Timers, counters and typing focus come back only while CheckBox1 is unticked.
        If Form44.CheckBox1.Checked = False Then

            Form44.Timer4.Enabled = True
            Form44.Timer1.Enabled = True
            Form44.Label9.Text = "1"
            Form44.Label8.Text = Form44.Label5.Text
            Form44.TextBox1.Enabled = True
            Form44.TextBox1.Focus()
            Form44.TextBox1.Enabled = True
            Form44.TextBox1.Focus()
            Form44.CheckBox1.Enabled = True
            Form44.PauzaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Else
            Form44.CheckBox1.Enabled = True
            Form44.PauzaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        End If

    End Sub

End Class
