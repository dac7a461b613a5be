''' <summary>
''' The letter tests Form30 (easy), Form33 (medium), Form36 (hard) and Form39 (original Písmenka) share one shape and
''' their control names, not a type: each test below drives its own forms, result dialog and stop dialog by name.
''' </summary>
Public Class LetterTestTests
    <Fact>
    Public Sub EasyTestAsksOnlyLettersAToZ()
        Dim main = Start()
        Play(main.Button13, main.JednoduchýTestToolStripMenuItem, main.TextBox20, main.TextBox19, "Form30", "Form31", "Form32", "^[a-z]+$", 26)
        main.Close()
    End Sub

    <Fact>
    Public Sub MediumTestAsksOnlyLowerCase()
        Dim main = Start()
        Play(main.Button12, main.PokročilýTestToolStripMenuItem, main.TextBox18, main.TextBox17, "Form33", "Form34", "Form35", "^\p{Ll}+$", 41)
        main.Close()
    End Sub

    <Fact>
    Public Sub HardTestAsksOnlyUpperCaseOrAccented()
        Dim main = Start()
        Play(main.Button11, main.TěžkýTestToolStripMenuItem, main.TextBox16, main.TextBox15, "Form36", "Form37", "Form38", "^[^a-z]+$", 53)
        main.Close()
    End Sub

    ' Form39's tile (Panel9) has no start button: the menu item opens it both times.
    <Fact>
    Public Sub OriginalTestAsksEveryLetter()
        Dim main = Start()
        Play(main.TestOriginálníchPísmenekToolStripMenuItem, main.TestOriginálníchPísmenekToolStripMenuItem, main.TextBox14, main.TextBox13, "Form39", "Form40", "Form41", "^\p{L}+$", 79)
        main.Close()
    End Sub

    ''' <summary>
    ''' From the tile: Ctrl+P before the start does nothing; the letters asked over the whole table (stepping Label3 by Timer3, drawing by Timer2), a typed
    ''' letter typed after a pause scores (Timer5 stays off), the time runs out into the result dialog, whose Zavřít hands the score to the tile. Then twice
    ''' from the menu, stopped early through the stop dialog: Storno resumes, OK ends and records only with "preruseni".
    ''' </summary>
    Private Shared Sub Play(ByVal tile As Object, ByVal menu As ToolStripMenuItem, ByVal best As TextBox, ByVal history As TextBox,
                            ByVal test As String, ByVal result As String, ByVal stopper As String, ByVal letters As String, ByVal count As Integer)
        best.Text = "" : history.Text = "0"
        tile.PerformClick()
        Dim t = Part(Forms, test)
        Part(t, "PauzaToolStripMenuItem").PerformClick() : Part(t, "PauzaToolStripMenuItem").PerformClick()
        Assert.False(Part(t, "Timer1").Enabled)
        Part(t, "Button1").PerformClick()
        Dim asked = ""
        For i = 1 To 100
            Tick(Part(t, "Timer3")) : Tick(Part(t, "Timer2"))
            If Not asked.Contains(Part(t, "Label5").Text) Then asked &= Part(t, "Label5").Text
        Next
        Assert.Matches(letters, asked)
        Assert.Equal(count, asked.Length)
        Part(t, "PauzaToolStripMenuItem").PerformClick() : Part(t, "PauzaToolStripMenuItem").PerformClick()
        TypeLetter(t)
        Assert.Equal("1", Part(t, "Label7").Text)
        Assert.False(Part(t, "Timer5").Enabled)
        For i = 1 To 60 : Tick(Part(t, "Timer1")) : Next
        Dim r As Dialog2 = Part(Forms, result)
        Assert.True(r.Visible)
        Assert.Contains("počet napsaných písmen: 1 ", r.RichTextBox1.Text)
        r.Button1.PerformClick()
        Assert.False(t.Visible)
        Assert.Equal("1", best.Text)
        Assert.Equal("1, 0", history.Text)

        For Each preruseni In {"ne", "ano"}
            SaveSetting(ProductName, "pismena", "preruseni", preruseni)
            menu.PerformClick()
            t = Part(Forms, test)
            Part(t, "Button1").PerformClick()
            TypeLetter(t) : TypeLetter(t)
            Part(t, "Button2").PerformClick()
            Assert.False(Part(t, "Timer1").Enabled)
            Part(Part(Forms, stopper), "Cancel_Button").PerformClick()
            Assert.True(Part(t, "Timer1").Enabled)
            Part(t, "Button2").PerformClick()
            Part(Part(Forms, stopper), "OK_Button").PerformClick()
            Assert.False(t.Visible)
        Next
        Assert.Equal("2", best.Text)
        Assert.Equal("2, 1, 0", history.Text)
    End Sub

    ''' <summary>Draws the next letter and types it.</summary>
    Private Shared Sub TypeLetter(ByVal t As Object)
        Tick(Part(t, "Timer2"))
        Part(t, "TextBox1").Text = Part(t, "Label5").Text
        Tick(Part(t, "Timer4"))
    End Sub

    ''' <summary>One account for the class: the first test creates it, the others log in to it again.</summary>
    Private Shared Function Start() As Form1
        If GetSetting(ProductName, "pismena", "heslo", "") = "" Then Return LogIn("pismena")
        Return LogInAgain("pismena")
    End Function
End Class
