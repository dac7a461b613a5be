' A modal step for Form33: loading it halts all five of Form33's timers, locks its text box, plays
' a warning sound and applies skin colours. OK may record Label5's value into Form1 before closing
' both forms, while Cancel closes only this dialog and restarts Form33.
Imports System.Windows.Forms
Public Class Form35
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' A value is recorded only when Label2 reads "ano" and the stored "preruseni" setting is
        ' "ano". TextBox18 then keeps the larger number, and the value is put at the front of
        ' TextBox17's list, so "3, 5" with 7 becomes "7, 3, 5".
        If Label2.Text = "ano" Then
            If GetSetting(Application.ProductName, Form1.Label1.Text, "preruseni", "ne") = "ano" Then
                If Label5.Value > Val(Form1.TextBox18.Text) Then
                    Form1.TextBox18.Text = Label5.Value.ToString
                End If
                If Form1.TextBox17.Text <> "" Then
                    Form1.TextBox17.Text = Label5.Value.ToString + ", " + Form1.TextBox17.Text
                Else
                    Form1.TextBox17.Text = Label5.Value.ToString
                End If
            End If
        End If
        Me.Close()
        Form33.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
        ' The timers, the Label9 reset and the TextBox1 focus come back only when CheckBox1 is
        ' unchecked. Both branches re-enable CheckBox1 and restore Ctrl+P on the pause menu item.
        If Not Form33.CheckBox1.Checked Then
            Form33.Timer4.Enabled = True
            Form33.Timer1.Enabled = True
            Form33.Label9.Text = 1
            Form33.Label8.Text = Form33.Label5.Text
            Form33.TextBox1.Enabled = True
            Form33.TextBox1.Focus()
            Form33.TextBox1.Enabled = True
            Form33.TextBox1.Focus()

            Form33.CheckBox1.Enabled = True
            Form33.PauzaToolStripMenuItem.ShortcutKeys = Keys.P Or Keys.Control
        Else
            Form33.CheckBox1.Enabled = True
            Form33.PauzaToolStripMenuItem.ShortcutKeys = Keys.P Or Keys.Control
        End If
    End Sub

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        WMP1.settings.volume = 100


        ' Val turns non-numeric text in Label7 into 0.
        Label5.Value = Val(Form33.Label7.Text)

        Form33.Timer1.Enabled = False 'aby se stopnul cas sem se prijde i tehdy kdyz doje cas
        Form33.Timer2.Enabled = False
        Form33.Timer3.Enabled = False
        Form33.Timer4.Enabled = False
        Form33.Timer5.Enabled = False

        Form33.TextBox1.Enabled = False
        ' A failure on the first sound path jumps to the second one. After that, errors are
        ' ignored for the rest of Load, so a failing colour line is skipped silently.
        On Error GoTo 1
        WMP1.URL = "C:\WINDOWS\Media\Windows XP Exclamation.wav"
        GoTo 2
1:
        On Error Resume Next
        WMP1.URL = "C:\WINT\Media\Windows XP Exclamation.wav"
2:
        On Error Resume Next

        ' Only the default skin keeps the designer colours. Any other skin reads colour names from
        ' the fifth to seventh lines of Form1.RTF4.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then

        Else

            Me.BackColor = Drawing.Color.FromName(Form1.RTF4.Lines(4))
            Label1.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(5))
            Label2.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(5))
            OK_Button.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(6))
            Cancel_Button.ForeColor = Drawing.Color.FromName(Form1.RTF4.Lines(6))

        End If

    End Sub

End Class
