''' <summary>
''' Covers user-configured tests. Words are set up in Form43 and run in Form44, and letters in
''' Form47 and run in Form48, with scores stored under keys such as "test-s2-a" and "test-p2-a".
''' Save fills a configuration window's 64 entries and its time box, then counts the message boxes
''' the save shows. Tick raises timer events directly, so a run goes forward without real time
''' passing. Most tests share the "uzivatel" account through Enter; the in-order test uses its own
''' account so its "poporade" setting reaches no other test.
''' </summary>
Public Class UserTestTests
    Private Shared made As Boolean

    Private Shared Function Enter() As Form1
        If made Then Return LogInAgain("uzivatel")
        made = True
        Return LogIn("uzivatel")
    End Function

    ' Fills the 64 entries of Form43/Form47 with "x" and the box number (all but box `blank`), sets
    ' the time, saves; returns how many message boxes the save showed.
    Private Shared Function Save(ByVal config As Form, ByVal time As String, Optional ByVal blank As Integer = 0) As Integer
        ' Boxes 1 to 64 are entries and box 65 is the time. With blank = 40, TextBox40 is left
        ' empty and the rest read "x1" … "x64". The default of 0 matches no box, so every entry is
        ' filled.
        For i = 1 To 65
            ' Controls.Find searches nested containers; indexing (0) throws if a box is not found.
            config.Controls.Find("TextBox" & i, True)(0).Text = If(i = 65, time, If(i = blank, "", "x" & i))
        Next
        ' Button3 saves. A valid save and a refused one each show one message box, and a save with
        ' no test chosen shows none.
        Return Answer(DialogResult.OK, Sub() CType(config.Controls.Find("Button3", True)(0), Button).PerformClick())
    End Function

    Private Shared Function Setting(ByVal account As String, ByVal key As String) As String
        Return GetSetting(ProductName, account, key, "")
    End Function

    <Fact>
    Public Sub AWordTestIsConfiguredAndRunFromTheTileAndTheMenu()
        Dim main = Enter()
        ' "Test 2" chooses slot 2, so scores go to the keys "test-s2-a" and "test-s2-b".
        main.ComboBox2.Text = "Test 2"
        main.Button7.PerformClick()
        Assert.Equal(1, Save(Forms.Form43, "2"))
        Forms.Form43.Button1.PerformClick()
        main.Button6.PerformClick()
        Dim run = Forms.Form44
        ' Pausing and resuming before the start leaves the clock timer off.
        run.PauzaToolStripMenuItem.PerformClick() : run.PauzaToolStripMenuItem.PerformClick()
        Assert.False(run.Timer1.Enabled)
        run.Button1.PerformClick()
        ' Timer2 shows an entry in Label5, typing it and ticking Timer4 scores it, and Label7
        ' becomes "1".
        Tick(run.Timer2)
        run.TextBox1.Text = run.Label5.Text
        Tick(run.Timer4)
        Assert.Equal("1", run.Label7.Text)
        ' With the time saved as "2", two ticks of Timer1 end the run and show the result form.
        Tick(run.Timer1)
        Tick(run.Timer1)
        Assert.True(Forms.Form45.Visible)
        Forms.Form45.Button1.PerformClick()
        Assert.False(run.Visible)
        Assert.Equal("1", main.TextBox10.Text)
        Assert.Equal("1", Setting("uzivatel", "test-s2-a"))
        Assert.Equal("1", Setting("uzivatel", "test-s2-b"))
        ' Reopening the configuration from the menu shows the saved entries, starting with "x1".
        main.KonfigurovatTestToolStripMenuItem1.PerformClick()
        Assert.Equal("x1", Forms.Form43.TextBox1.Text)
        Forms.Form43.Button1.PerformClick()
        main.SpustitTestToolStripMenuItem1.PerformClick()
        Assert.True(Forms.Form44.Visible)
        Forms.Form44.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub ALetterTestIsConfiguredAndRunFromTheTileAndTheMenu()
        Dim main = Enter()
        ' The letter counterpart of the test above uses ComboBox1, Button8/Form47 and
        ' Button9/Form48, with "test-p2-" keys.
        main.ComboBox1.Text = "Test 2"
        main.Button8.PerformClick()
        Assert.Equal(1, Save(Forms.Form47, "2"))
        Forms.Form47.Button1.PerformClick()
        main.Button9.PerformClick()
        Dim run = Forms.Form48
        run.PauzaToolStripMenuItem.PerformClick() : run.PauzaToolStripMenuItem.PerformClick()
        Assert.False(run.Timer1.Enabled)
        run.Button1.PerformClick()
        Tick(run.Timer2)
        run.TextBox1.Text = run.Label5.Text
        Tick(run.Timer4)
        Assert.Equal("1", run.Label7.Text)
        Tick(run.Timer1)
        Tick(run.Timer1)
        Assert.True(Forms.Form49.Visible)
        Forms.Form49.Button1.PerformClick()
        Assert.False(run.Visible)
        Assert.Equal("1", main.TextBox12.Text)
        Assert.Equal("1", Setting("uzivatel", "test-p2-a"))
        Assert.Equal("1", Setting("uzivatel", "test-p2-b"))
        main.KonfigurovatTestToolStripMenuItem.PerformClick()
        Assert.Equal("x1", Forms.Form47.TextBox1.Text)
        Forms.Form47.Button1.PerformClick()
        main.SpustitTestToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form48.Visible)
        Forms.Form48.Close()
        main.Close()
    End Sub

    ' With no test chosen in the tile nothing is saved, and no message says that it was.
    <Fact>
    Public Sub AConfigurationWithAnEmptyEntryOrATimeOutside1To84IsRefused()
        Dim main = Enter()
        ' Index -1 clears both combos, so no slot is chosen.
        main.ComboBox2.SelectedIndex = -1
        main.ComboBox1.SelectedIndex = -1
        For Each config As Form In {Forms.Form43, Forms.Form47}
            config.Show()
            Assert.Equal(0, Save(config, "30"))
            config.Close()
        Next
        main.ComboBox2.Text = "Test 3"
        main.ComboBox1.Text = "Test 3"
        For Each config As Form In {Forms.Form43, Forms.Form47}
            config.Show()
            ' One empty entry (box 40) is refused with one message box. So are the times "0", "85"
            ' and "x".
            Assert.Equal(1, Save(config, "30", 40))
            For Each time In {"0", "85", "x"}
                Assert.Equal(1, Save(config, time))
            Next
            config.Close()
        Next
        ' After only refused saves, the "Q" keys of slot 3 are still empty.
        Assert.Equal("", Setting("uzivatel", "test-s3-Q"))
        Assert.Equal("", Setting("uzivatel", "test-p3-Q"))
        main.Close()
    End Sub

    ' With "poporade" the entries come 1, 2, ... 64 and then 1 again.
    <Fact>
    Public Sub InOrderModeAsksTheEntriesInOrder()
        Dim main = LogIn("poradi")
        ' This is written after login; the run is expected to read it when it starts.
        SaveSetting(ProductName, "poradi", "poporade", "ano")
        main.ComboBox2.Text = "Test 1"
        main.ComboBox1.Text = "Test 1"
        Forms.Form43.Show()
        Save(Forms.Form43, "60")
        Forms.Form43.Close()
        Forms.Form47.Show()
        Save(Forms.Form47, "60")
        Forms.Form47.Close()
        main.Button6.PerformClick()
        Dim words = Forms.Form44
        AskedInOrder("test-s1-", words.Button1, words.TextBox1, words.Label5, words.Timer4, words.Timer2)
        words.Close()
        main.Button9.PerformClick()
        Dim letters = Forms.Form48
        AskedInOrder("test-p1-", letters.Button1, letters.TextBox1, letters.Label5, letters.Timer4, letters.Timer2)
        letters.Close()
        main.Close()
    End Sub

    Private Shared Sub AskedInOrder(ByVal key As String, ByVal start As Button, ByVal answer As TextBox, ByVal shown As Label, ByVal check As Timer, ByVal show As Timer)
        start.PerformClick()
        ' Running 65 rounds checks the wrap-around. At i = 64 the key is "test-s1-64", and at i =
        ' 65, (64 Mod 64) + 1 gives "test-s1-1".
        For i = 1 To 65
            Assert.Equal(Setting("poradi", key & ((i - 1) Mod 64 + 1)), shown.Text)
            answer.Text = shown.Text
            ' Timer4 checks the typed answer, then Timer2 shows the next entry.
            Tick(check)
            Tick(show)
        Next
    End Sub

    ' Stopping asks first: Storno goes on with the test, OK ends it (recording the score with "preruseni").
    <Fact>
    Public Sub AnEarlyStopAsksThroughItsDialog()
        Dim main = Enter()
        SaveSetting(ProductName, "uzivatel", "preruseni", "ano")
        main.ComboBox2.Text = "Test 4"
        main.ComboBox1.Text = "Test 4"
        Forms.Form43.Show()
        Save(Forms.Form43, "60")
        Forms.Form43.Close()
        Forms.Form47.Show()
        Save(Forms.Form47, "60")
        Forms.Form47.Close()

        main.Button6.PerformClick()
        Dim words = Forms.Form44
        words.Button1.PerformClick()
        Tick(words.Timer2)
        words.TextBox1.Text = words.Label5.Text
        Tick(words.Timer4)
        ' Button2 opens the stop dialog and pauses the clock until it is answered.
        words.Button2.PerformClick()
        Assert.False(words.Timer1.Enabled)
        Forms.Form46.Cancel_Button.PerformClick()
        Assert.True(words.Timer1.Enabled)
        words.Button2.PerformClick()
        Forms.Form46.OK_Button.PerformClick()
        Assert.False(words.Visible)
        ' Ending the run enables the main window's tile again.
        Assert.True(main.Button6.Enabled)
        Assert.Equal("1", Setting("uzivatel", "test-s4-a"))

        main.Button9.PerformClick()
        Dim letters = Forms.Form48
        letters.Button1.PerformClick()
        Tick(letters.Timer2)
        letters.TextBox1.Text = letters.Label5.Text
        Tick(letters.Timer4)
        letters.Button2.PerformClick()
        Assert.False(letters.Timer1.Enabled)
        Forms.Form50.Cancel_Button.PerformClick()
        Assert.True(letters.Timer1.Enabled)
        letters.Button2.PerformClick()
        Forms.Form50.OK_Button.PerformClick()
        Assert.False(letters.Visible)
        Assert.True(main.Button9.Enabled)
        Assert.Equal("1", Setting("uzivatel", "test-p4-a"))
        main.Close()
    End Sub
End Class
