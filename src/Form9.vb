''' <summary>
''' "Víte že..." (Nápověda menu and toolbar ToolStripButton7, and at login while "viteze" is "ano"): shows one
''' tip at random when it opens, and Další tip (Button2) another one at random. The tips are sentences of the help
''' (Form26) about features that are easy to miss. CheckBox1 is the "viteze" setting (open at start).
''' </summary>
Public Class Form9
    Private ReadOnly tipy() As String = { _
        "Všechny základní informace o testech zjistíte, když na jejch rámeček v hlavním formuláři najedete myší.", _
        "Pokud budete chtít testování při běhu zapauzovat, použijte zaškrtávací políčko v ovládacím panelu. Abyste se však nemuseli zdržovat manipulací s myší, stiskněte raději klávesovou zkratku Ctrl+P.", _
        "Pokud vám nevyhovují předdefinované konfigurace testů, využijte uživatelsky definované testy. Ty nabízejí možnost mít naráz až osm vlastních konfigurací testů (čtyři pro slova a čtyři pro písmena).", _
        "Výsledky testů můžete zazálohovat spuštěním příslušného formuláře z nabídky Testy.", _
        "Pokud budete přeinstalovávat počítač, nebo jen zkrátka chcete svá uživatelská nastavení zálohovat, jsou tu pro vás funce Exportovat nastavení a Importovat nastavení, přítomné v nabídce Program v hlavním formuláři programu.", _
        "Písmenka umožňují používat skiny za pomoci dialogu Nastavení... (standardně Ctrl+N) a jeho záložky Skiny.", _
        "V programu Písmenka lze klávesové zkratky přiřazovat k některým položkám v nabídce a to pomocí záložky Klávesové zkratky v dialogu Nastavení..."}
    Private ReadOnly nahoda As New Random
    Private tip As Integer

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox1.Checked = (GetSetting(Application.ProductName, Form1.Label1.Text, "viteze", "ano") = "ano")
        tip = nahoda.Next(tipy.Length)
        Label2.Text = tipy(tip)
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

    ''' <summary>Další tip: one of the other tips, at random (never the one shown).</summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        tip = (tip + 1 + nahoda.Next(tipy.Length - 1)) Mod tipy.Length
        Label2.Text = tipy(tip)
    End Sub

End Class
