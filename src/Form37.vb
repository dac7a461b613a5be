''' <summary>
''' Form36's result dialog: its Zapsat keeps Form36.Label7 in TextBox16 when higher and puts it
''' first in TextBox15's history.
''' </summary>
Public Class Form37
    Inherits Dialog2
    Protected Overrides Function Test() As Form
        Return Form36
    End Function
    Protected Overrides Sub Zapsat()
        If Val(Form36.Label7.Text) > Val(Form1.TextBox16.Text) Then Form1.TextBox16.Text = Form36.Label7.Text
        If Form1.TextBox15.Text <> "" Then Form1.TextBox15.Text = Form36.Label7.Text + ", " + Form1.TextBox15.Text Else Form1.TextBox15.Text = Form36.Label7.Text
    End Sub
End Class
