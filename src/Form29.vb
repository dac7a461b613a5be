''' <summary>
''' A modal dialog that pauses Form27 while it is open. On load it stops Form27's timers and input
''' box, plays a sound through WMP1, and applies the skin colors held in Form1. OK may record
''' Label5's value into Form1's TextBox8 and TextBox7, then closes both this dialog and Form27.
''' Cancel closes only this dialog and hands control back to Form27.
''' </summary>
Public Class Form29

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If Label2.Text = "ano" Then
            If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                ' TextBox8 keeps the largest value; Val gives 0 for empty or non-numeric text, so
                ' any positive value replaces it.
                If Label5.Value > Val(Form1.TextBox8.Text) Then
                    Form1.TextBox8.Text = Label5.Value.ToString
                End If
                ' The newest value goes first, so "12" followed by 7 becomes "7, 12".
                If Form1.TextBox7.Text <> "" Then
                    Form1.TextBox7.Text = Label5.Value.ToString + ", " + Form1.TextBox7.Text
                Else
                    Form1.TextBox7.Text = Label5.Value.ToString
                End If
            End If
        End If
        Me.Close()
        Form27.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
        ' The timers restart only when CheckBox1 is unchecked; otherwise only CheckBox1 and the
        ' Ctrl+P shortcut come back.
        If Form27.CheckBox1.Checked = False Then
            Form27.Timer4.Enabled = True
            Form27.Timer1.Enabled = True
            Form27.Label9.Text = "1"
            Form27.Label8.Text = Form27.Label5.Text
            Form27.TextBox1.Enabled = True
            Form27.TextBox1.Focus()
            Form27.TextBox1.Enabled = True
            Form27.TextBox1.Focus()
            Form27.CheckBox1.Enabled = True
            Form27.PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P
        Else
            Form27.CheckBox1.Enabled = True
            Form27.PauzaToolStripMenuItem.ShortcutKeys = Keys.Control Or Keys.P
        End If

    End Sub

    Private Sub Dialog1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WMP1.settings.volume = 100
        ' This runs before any On Error, so text that CInt cannot convert raises out of Load.
        Label5.Value = CInt(Form27.Label7.Text)
        ' Cancel later re-enables only Timer1 and Timer4.
        Form27.Timer1.Enabled = False
        Form27.Timer2.Enabled = False
        Form27.Timer3.Enabled = False
        Form27.Timer4.Enabled = False
        Form27.Timer5.Enabled = False
        Form27.TextBox1.Enabled = False
        ' If the first path raises, control goes to L1 and the second path is tried.
        On Error GoTo L1
        WMP1.URL = "C:\WINDOWS\Media\Windows XP Exclamation.wav"
        GoTo L2
        On Error Resume Next
L1:
2:      WMP1.URL = "C:\WINT\Media\Windows XP Exclamation.wav"
L2:
        ' From here on, an RTF4 with too few lines just skips that assignment.
        On Error Resume Next
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
        Else
            Me.BackColor = Color.FromName(Form1.RTF4.Lines(4))
            Me.Label1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Me.Label2.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            Me.OK_Button.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
            Me.Cancel_Button.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
        End If
    End Sub

End Class
