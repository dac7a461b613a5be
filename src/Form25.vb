''' <summary>
''' Průvodce programem Písmenka (help topic "Konfigurace Průvodcem"): three steps, each a panel, named in the
''' navigation strip at the top (Label1-3; the current one is bold, clicking one goes to it). The introduction
''' holds the help topics "Základní prvky programu" and "Testy a jejich využití"; Nastavení holds the basic
''' settings of Nastavení's Obecné tab. On the last step Další > becomes Dokončit, which saves them under
''' Nastavení's keys and has Form1 apply the view items. Storno closes without saving.
''' </summary>
Public Class Form25
    Private krok As Integer
    Private panely() As Panel
    Private nazvy() As Label
    Private policka() As CheckBox
    ' The keys of CheckBox1-6, as Nastavení saves them. pamatovak is in the section "ostatni" and off when
    ' never saved; the others belong to the account and default to "ano".
    Private ReadOnly klice() As String = {"viteze", "aktualizace", "pamatovak", "nastroj", "stav", "popis"}

    Private Function Sekce(ByVal i As Integer) As String
        Return IIf(klice(i) = "pamatovak", "ostatni", Form1.Label1.Text)
    End Function

    Private Sub Form25_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        panely = New Panel() {Panel1, Panel2, Panel3}
        nazvy = New Label() {Label1, Label2, Label3}
        policka = New CheckBox() {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6}
        For i = 0 To 5
            policka(i).Checked = (GetSetting(Application.ProductName, Sekce(i), klice(i), IIf(i = 2, "ne", "ano")) = "ano")
        Next
        Ukazat(0)
    End Sub

    ''' <summary>Shows step n: its panel, its name in bold, and the buttons that fit it.</summary>
    Private Sub Ukazat(ByVal n As Integer)
        krok = n
        For i = 0 To 2
            panely(i).Visible = (i = n)
            nazvy(i).Font = New Font(nazvy(i).Font, If(i = n, FontStyle.Bold, FontStyle.Regular))
        Next
        Button1.Enabled = (n > 0)
        Button2.Text = IIf(n = 2, "Dokončit", "Další >")
    End Sub

    Private Sub Navigace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, Label2.Click, Label3.Click
        Ukazat(Array.IndexOf(nazvy, sender))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Ukazat(krok - 1)
    End Sub

    ''' <summary>
    ''' Další >, or Dokončit on the last step: saves every check box under its key and has Form1 apply the saved view
    ''' (toolbar, status bar, test description), as Nastavení's save does.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If krok < 2 Then
            Ukazat(krok + 1)
            Exit Sub
        End If
        For i = 0 To 5
            SaveSetting(Application.ProductName, Sekce(i), klice(i), IIf(policka(i).Checked, "ano", "ne"))
        Next
        Form1.PouzitNastaveni()
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

End Class
