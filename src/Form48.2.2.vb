' Runs a typing drill on a form whose settings are read from the registry under the program name,
' in a section named by Form1.Label1.Text. Button1 starts a round, and Timer4 then checks each
' typed entry against the target shown in Label5. In the "poporade" mode, Button1 loads the first
' entry itself and Label17 tracks the position. Otherwise, Button1 starts Timer1 to Timer3 as
' well.
Partial Public Class Form48
    Inherits System.Windows.Forms.Form

#Region "Timer vyslovnost"

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

#End Region

#Region "Button1"


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A missing "poporade" key counts as "ne", so by default Button1 starts all four timers.
        If (GetSetting(Application.ProductName, Form1.Label1.Text, "poporade", "ne") = "ne") Then
            Timer1.Enabled = True
            Timer2.Enabled = True
            Timer3.Enabled = True
            Timer4.Enabled = True
            Timer5.Enabled = False
        Else
            ' In this mode Timer2 and Timer3 stay off and the first entry comes straight from the
            ' chosen test's key: "Test 2" reads "test-p2-1". If ComboBox1 holds none of the four
            ' names, Label5 keeps its old text.
            Timer1.Enabled = True
            Timer4.Enabled = True
            Timer5.Enabled = False
            If (Form1.ComboBox1.Text = "Test 1") Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-1", "")
                Label17.Text = "1"
            End If
            If (Form1.ComboBox1.Text = "Test 2") Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-1", "")
                Label17.Text = "1"
            End If
            If (Form1.ComboBox1.Text = "Test 3") Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-1", "")
                Label17.Text = "1"
            End If
            If (Form1.ComboBox1.Text = "Test 4") Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-1", "")
                Label17.Text = "1"
            End If

        End If
        ' Disabling Button1 stops a second start while the timers run.
        Button1.Enabled = False
        Button2.Enabled = True
        CheckBox1.Enabled = True
        TextBox1.Enabled = True
        TextBox1.Focus()
        Panel7.Visible = True
        Label1.Visible = True

    End Sub

#End Region


    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' Polls every 10 ms: a typed entry equal to the shown one scores, and Timer2 shows the next.
    ''' In the in-order mode ("poporade") the next is the entry after Label17, 64 wrapping to 1.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' The non-empty check keeps a blank Label5 from matching an empty box.
        If TextBox1.Text = Label5.Text And TextBox1.Text <> "" Then
            If GetSetting(Application.ProductName, Form1.Label1.Text, "zvuk", "ne") = "ano" Then
                WMP1.Ctlcontrols.play()
            End If
            ' The label text is converted to a number, increased and written back, so "3" becomes
            ' "4". Non-numeric text here throws.
            Label7.Text = Label7.Text + 1
            TextBox1.Text = ""
            Timer2.Enabled = True
            If GetSetting(Application.ProductName, Form1.Label1.Text, "poporade", "ne") = "ano" Then
                Label17.Text = Label17.Text + 1
                ' The counter goes "64", then 65, which is reset to "1".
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
