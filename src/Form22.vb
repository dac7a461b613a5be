Public Class Form22
    Inherits Dialog2

    Protected Overrides Function Test() As Form
        Return Form21
    End Function

    ' The same best-score and history update as the "vysledky" branch of Form21.Timer1_Tick.
    Protected Overrides Sub Zapsat()
        If Val(Form21.Label7.Text) > Val(Form1.TextBox6.Text) Then
            Form1.TextBox6.Text = Form21.Label7.Text
        End If
        If Form1.TextBox5.Text <> "" Then
            Form1.TextBox5.Text = Form21.Label7.Text & ", " & Form1.TextBox5.Text
        Else
            Form1.TextBox5.Text = Form21.Label7.Text
        End If
    End Sub

End Class
