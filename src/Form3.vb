''' <summary>
''' Login form: each load, activation or visibility change refills the list with the non-empty
''' stored account names, keeping the prior selection or, when pamatovak is "ano", the posledni
''' account. Button1 checks the typed password against the heslo key in the account's own settings
''' section, stores the account as posledni, passes it to Form1 and hides itself. Form1 closing then
''' closes this form unless it is visible again.
''' </summary>
Public Class Form3
    Private x, y As Integer
    Private statut As Boolean
    Private WithEvents Timer2 As New System.Windows.Forms.Timer

    ' The accounts are the keys ucet1 to ucet10 of the section "ostatni" (an empty key is a free slot).
    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load, Me.Activated, Me.VisibleChanged
        ' Saved before the refill, since clearing the items drops the selection.
        Dim vybrany As String = ListBox1.Text
        ListBox1.Items.Clear()
        For i As Integer = 1 To 10
            If GetSetting(Application.ProductName, "ostatni", "ucet" & i, "") <> "" Then ListBox1.Items.Add(GetSetting(Application.ProductName, "ostatni", "ucet" & i, ""))
        Next
        If vybrany = "" And GetSetting(Application.ProductName, "ostatni", "pamatovak", "") = "ano" Then vybrany = GetSetting(Application.ProductName, "ostatni", "posledni", "")
        ' IndexOf gives -1 for a name not in the list, leaving nothing selected.
        ListBox1.SelectedIndex = ListBox1.Items.IndexOf(vybrany)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListBox1.Text = "" Then
            MsgBox("Nejdříve ze seznamu vyberte svůj účet.", MsgBoxStyle.Critical)
        ElseIf TextBox1.Text <> GetSetting(Application.ProductName, ListBox1.Text, "heslo", "") Then
            MsgBox("Zadané heslo není správné.", MsgBoxStyle.Critical)
        Else
            SaveSetting(Application.ProductName, "ostatni", "posledni", ListBox1.Text)
            Form1.Label1.Text = ListBox1.Text
            Form1.Label41.Text = "ano"
            AddHandler Form1.FormClosed, AddressOf Form1_FormClosed
            Form1.Show()
            Me.Hide()
            TextBox1.Text = ""
            ' With the selection cleared, the next activation restores posledni if pamatovak is
            ' "ano".
            ListBox1.SelectedIndex = -1
        End If
    End Sub

    ' Logout shows this form before Form1 closes; any other close of Form1 ends the program.
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        If Not Me.Visible Then Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form4.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form6.Show()
    End Sub
End Class
