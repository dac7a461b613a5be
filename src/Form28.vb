Public Class Form28
    Inherits Dialog2

    Protected Overrides Function Test() As Form
        Return Form27
    End Function

    ' The same best-score and history update as the "vysledky" branch of Form27.Timer1_Tick.
    Protected Overrides Sub Zapsat()
        If Val(Form27.Label7.Text) > Val(Form1.TextBox8.Text) Then
            Form1.TextBox8.Text = Form27.Label7.Text
        End If
        If Form1.TextBox7.Text <> "" Then
            Form1.TextBox7.Text = Form27.Label7.Text & ", " & Form1.TextBox7.Text
        Else
            Form1.TextBox7.Text = Form27.Label7.Text
        End If
    End Sub

End Class
