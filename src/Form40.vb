''' <summary>
''' Result dialog of the Form39 test: Zapsat keeps TextBox14 at the numerically higher score and
''' prepends Label7's score to TextBox13.
''' </summary>
Public Class Form40
    Inherits Dialog2
    Protected Overrides Function Test() As Form
        Return Form39
    End Function
    Protected Overrides Sub Zapsat()
        If Val(Form39.Label7.Text) > Val(Form1.TextBox14.Text) Then Form1.TextBox14.Text = Form39.Label7.Text
        If Form1.TextBox13.Text <> "" Then Form1.TextBox13.Text = Form39.Label7.Text + ", " + Form1.TextBox13.Text Else Form1.TextBox13.Text = Form39.Label7.Text
    End Sub
End Class
