Public Class Form19
    Inherits Dialog2

    Protected Overrides Function Test() As Form
        Return Form18
    End Function

    ' The same best-score and history update as the "vysledky" branch of Form18.Timer1_Tick.
    Protected Overrides Sub Zapsat()
        If Val(Form18.Label7.Text) > Val(Form1.TextBox4.Text) Then
            Form1.TextBox4.Text = Form18.Label7.Text
        End If
        If Form1.TextBox3.Text <> "" Then
            Form1.TextBox3.Text = Form18.Label7.Text & ", " & Form1.TextBox3.Text
        Else
            Form1.TextBox3.Text = Form18.Label7.Text
        End If
    End Sub

End Class
