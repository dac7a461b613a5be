''' <summary>
''' Form33's result dialog: its Zapsat keeps Form33.Label7 in TextBox18 when higher and puts it
''' first in TextBox17's history.
''' </summary>
Public Class Form34
    Inherits Dialog2
    Protected Overrides Function Test() As Form
        Return Form33
    End Function
    Protected Overrides Sub Zapsat()
        If Val(Form33.Label7.Text) > Val(Form1.TextBox18.Text) Then Form1.TextBox18.Text = Form33.Label7.Text
        If Form1.TextBox17.Text <> "" Then Form1.TextBox17.Text = Form33.Label7.Text + ", " + Form1.TextBox17.Text Else Form1.TextBox17.Text = Form33.Label7.Text
    End Sub
End Class
