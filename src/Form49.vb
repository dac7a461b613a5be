Public Class Form49
    Inherits Dialog2

    Protected Overrides Function Test() As Form
        Return Form48
    End Function

    ' The same best-score and history update as the "vysledky" branch of Form48.Timer1_Tick,
    ' saved under the slot's keys "test-pN-a" and "test-pN-b".
    Protected Overrides Sub Zapsat()
        If Val(Form48.Label7.Text) > Val(Form1.TextBox12.Text) Then
            Form1.TextBox12.Text = Form48.Label7.Text
        End If
        If Form1.TextBox11.Text <> "" Then
            Form1.TextBox11.Text = Form48.Label7.Text & ", " & Form1.TextBox11.Text
        Else
            Form1.TextBox11.Text = Form48.Label7.Text
        End If
        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p" & Mid(Form1.ComboBox1.Text, 6) & "-a", Form1.TextBox12.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p" & Mid(Form1.ComboBox1.Text, 6) & "-b", Form1.TextBox11.Text)
    End Sub

End Class
