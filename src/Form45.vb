Public Class Form45
    Inherits Dialog2

    Protected Overrides Function Test() As Form
        Return Form44
    End Function

    ' The same best-score and history update as the "vysledky" branch of Form44.Timer1_Tick,
    ' saved under the slot's keys "test-sN-a" and "test-sN-b".
    Protected Overrides Sub Zapsat()
        If Val(Form44.Label7.Text) > Val(Form1.TextBox10.Text) Then
            Form1.TextBox10.Text = Form44.Label7.Text
        End If
        If Form1.TextBox9.Text <> "" Then
            Form1.TextBox9.Text = Form44.Label7.Text & ", " & Form1.TextBox9.Text
        Else
            Form1.TextBox9.Text = Form44.Label7.Text
        End If
        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s" & Mid(Form1.ComboBox2.Text, 6) & "-a", Form1.TextBox10.Text)
        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s" & Mid(Form1.ComboBox2.Text, 6) & "-b", Form1.TextBox9.Text)
    End Sub

End Class
