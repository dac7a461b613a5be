' Mirrors Form1's ComboBox2 text into ComboBox1 on load, and copies the edited text back only when
' Button1 is clicked before closing.
Partial Public Class Form43
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.ComboBox2.Text = ComboBox1.Text


        ' Closing the form any other way leaves Form1's ComboBox2 unchanged.
        Me.Close()
    End Sub

    
    Private Sub Form43_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Aby ComboBoxy ukazovaly rovnako
        ComboBox1.Text = Form1.ComboBox2.Text
    End Sub
End Class
