''' <summary>
''' Drives Form1's menu dialogs end to end under one shared account, "dialogy". Each test logs in
''' through Prihlasit, sets tiles or stored keys, and clicks menu items and buttons with
''' PerformClick. It then checks which forms are visible, control texts, or values read back with
''' GetSetting. A test that changes a setting other logins read, such as viteze, aktualizace or the
''' status bar, sets it back before closing.
''' </summary>
Public Class DialogTests
    ' One account serves every test; the first test to run creates it.
    Private Function Prihlasit() As Form1
        ' Form3 is shown first so that its account list exists before it is searched.
        Forms.Form3.Show()
        If Forms.Form3.ListBox1.Items.Contains("dialogy") Then Return LogInAgain("dialogy")
        Return LogIn("dialogy")
    End Function

    <Fact>
    Public Sub BackUpShowsTheTilesResultsAndSavesThemAsRtf()
        Dim main = Prihlasit()
        ' The tiles are filled directly, so the saved file must carry these exact values, as in
        ' "Rekord: 120, Historie: 120, 80".
        main.TextBox1.Text = "120"
        main.TextBox2.Text = "120, 80"
        main.TextBox14.Text = "33"
        main.ZazálohovatVýsledkyTestůToolStripMenuItem.PerformClick()
        ' GetTempFileName creates an empty file, which Form17's Button3 then overwrites.
        Dim soubor = IO.Path.GetTempFileName()
        Forms.Form17.TextBox1.Text = soubor
        Forms.Form17.Button3.PerformClick()
        Dim ulozeno As New RichTextBox
        ' Loading in RichText mode throws if the file is not RTF, so this line also checks the
        ' file's format.
        ulozeno.LoadFile(soubor, RichTextBoxStreamType.RichText)
        Assert.Contains("Jednoduchá konfigurace - Rekord: 120, Historie: 120, 80", ulozeno.Text)
        Assert.Contains("Rekord: 33, Historie", ulozeno.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub DeletingClearsOnlyTheCheckedTestsAndTheyStayDeleted()
        Dim main = Prihlasit()
        main.TextBox1.Text = "100"
        main.TextBox2.Text = "100"
        main.TextBox20.Text = "50"
        ' The slot-2 keys are set straight in the store, so the test can show that CheckBox10
        ' clears every "test-p" slot while the unchecked CheckBox5 leaves the "test-s" slots
        ' alone.
        SaveSetting(ProductName, "dialogy", "test-p2-a", "40")
        SaveSetting(ProductName, "dialogy", "test-s2-a", "30")
        main.VymazatVýsledkyTestůToolStripMenuItem.PerformClick()
        Forms.Form42.CheckBox1.Checked = True
        Forms.Form42.CheckBox10.Checked = True
        Forms.Form42.Button2.PerformClick()
        Assert.Equal("", main.TextBox1.Text & main.TextBox2.Text)
        ' Logging out and in again proves the cleared values were saved and not just emptied on
        ' screen. TextBox20 coming back as "50" shows the unchecked test kept its value.
        main.OdhlásitSeToolStripMenuItem.PerformClick()
        main = LogInAgain("dialogy")
        Assert.Equal("", main.TextBox1.Text & main.TextBox2.Text)
        Assert.Equal("50", main.TextBox20.Text)
        ' The default "0" tells a stored empty string apart from a missing key.
        Assert.Equal("", GetSetting(ProductName, "dialogy", "test-p2-a", "0"))
        Assert.Equal("30", GetSetting(ProductName, "dialogy", "test-s2-a", "0"))
        main.Close()
    End Sub

    <Fact>
    Public Sub AHelpTopicAndAnIndexTermShowTheirText()
        Dim main = Prihlasit()
        main.TémataNápovědyToolStripMenuItem.PerformClick()
        Dim napoveda = Forms.Form26
        napoveda.TreeView1.SelectedNode = napoveda.TreeView1.Nodes(2).Nodes(4)
        Assert.StartsWith("Výsledky testů můžete vymazat", napoveda.RichTextBox1.Text)
        napoveda.ListBox2.SelectedItem = "Stavový řádek"
        Assert.StartsWith("Stavový řádek je prvek", napoveda.RichTextBox1.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub TheStartDialogsOpenAtLoginWhenTheSettingsSaySo()
        Prihlasit().OdhlásitSeToolStripMenuItem.PerformClick()
        ' These are written while logged out, so the next login reads them and opens the start
        ' dialogs.
        SaveSetting(ProductName, "dialogy", "viteze", "ano")
        SaveSetting(ProductName, "dialogy", "aktualizace", "ano")
        Dim main = LogInAgain("dialogy")
        Assert.True(Forms.Form9.Visible)
        Assert.True(Forms.Form10.Visible)
        Assert.True(Forms.Form16.Visible)
        ' Set back to "ne" so other tests' logins open no dialogs;
        ' TheHelpMenuItemsOpenTheirDialogs relies on this when it asserts Form9 and Form10 are
        ' hidden.
        SaveSetting(ProductName, "dialogy", "viteze", "ne")
        SaveSetting(ProductName, "dialogy", "aktualizace", "ne")
        main.Close()
    End Sub

    <Fact>
    Public Sub TheHelpMenuItemsOpenTheirDialogs()
        Dim main = Prihlasit()
        Assert.False(Forms.Form9.Visible Or Forms.Form10.Visible)
        main.LicenčníUjednáníToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form9.Visible)
        main.VyhledatAktualizaceToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form10.Visible)
        ' Opened from the menu, Form10 appears without Form16, unlike at login.
        Assert.False(Forms.Form16.Visible)
        main.OProgramuToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form15.Visible)
        main.SpustitPrůvodceProgramemPísmenkaToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form25.Visible)
        main.NavštívitDomovskouStránkuProgramuToolStripMenuItem.PerformClick()
        Assert.Equal("http://homepage.example", Forms.Form16.ToolStripTextBox1.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub TheGuideSavesOnDokoncitAndNothingOnStorno()
        Dim main = Prihlasit()
        main.SpustitPrůvodceProgramemPísmenkaToolStripMenuItem.PerformClick()
        Forms.Form25.CheckBox5.Checked = False
        ' Button3 acts as Storno here: the unchecked CheckBox5 is not saved, so "stav" still reads
        ' as "ano".
        Forms.Form25.Button3.PerformClick()
        Assert.Equal("ano", GetSetting(ProductName, "dialogy", "stav", "ano"))
        main.SpustitPrůvodceProgramemPísmenkaToolStripMenuItem.PerformClick()
        Dim pruvodce = Forms.Form25
        ' The reopened guide starts from the stored value, so CheckBox5 is checked again.
        Assert.True(pruvodce.CheckBox5.Checked)
        pruvodce.CheckBox5.Checked = False
        pruvodce.Button2.PerformClick()
        pruvodce.Button2.PerformClick()
        pruvodce.Button2.PerformClick() ' Další >, Další >, Dokončit
        Assert.Equal("ne", GetSetting(ProductName, "dialogy", "stav", "ano"))
        ' Saving "stav" as "ne" hides Form1's status bar straight away.
        Assert.False(main.StatusStrip1.Visible)
        main.MenuStav.PerformClick() ' the status bar back for the other tests
        main.Close()
    End Sub

    <Fact>
    Public Sub DalsiTipShowsAnotherTip()
        Dim main = Prihlasit()
        main.LicenčníUjednáníToolStripMenuItem.PerformClick()
        Dim tip = Forms.Form9.Label2.Text
        Forms.Form9.Button2.PerformClick()
        ' This holds on every run, not only by chance. Form9 adds an offset of 1 to 6 to the shown
        ' tip, modulo 7, so it never lands on the same tip.
        Assert.NotEqual(tip, Forms.Form9.Label2.Text)
        main.Close()
    End Sub
End Class
