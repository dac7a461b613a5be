''' <summary>
''' Form30's result dialog: its Zapsat keeps Form30.Label7 in TextBox20 when higher and puts it
''' first in TextBox19's history.
''' </summary>
Public Class Form31
    Inherits Dialog2
    Protected Overrides Function Test() As Form
        Return Form30
    End Function
    Protected Overrides Sub Zapsat()
        If Val(Form30.Label7.Text) > Val(Form1.TextBox20.Text) Then Form1.TextBox20.Text = Form30.Label7.Text
        If Form1.TextBox19.Text <> "" Then Form1.TextBox19.Text = Form30.Label7.Text + ", " + Form1.TextBox19.Text Else Form1.TextBox19.Text = Form30.Label7.Text
    End Sub
End Class
