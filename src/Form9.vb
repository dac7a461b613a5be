''' <summary>
''' "Víte že..." (menu Licenční ujednání, toolbar ToolStripButton7): no file holds any tips, so it shows
''' the menu hint and the help topic of the dialog. CheckBox1 is the "viteze" setting (open at start).
''' </summary>
Public Class Form9

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox1.Checked = (GetSetting(Application.ProductName, Form1.Label1.Text, "viteze", "ano") = "ano")
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            SaveSetting(Application.ProductName, Form1.Label1.Text, "viteze", "ano")
        Else
            SaveSetting(Application.ProductName, Form1.Label1.Text, "viteze", "ne")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
