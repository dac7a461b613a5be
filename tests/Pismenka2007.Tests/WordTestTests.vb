''' <summary>
''' Plays the built-in word tests Form2, Form18, Form21 and Form27 from their tiles through to the
''' result and the scores recorded in the main window. Play works through controls found by name, so
''' one routine serves every form, and Tick raises each timer directly instead of waiting. Other
''' tests save a result as RTF and answer the stop dialog. Enter decides from the stored "heslo"
''' setting whether the account still has to be created.
''' </summary>
Public Class WordTestTests
    ' The program's Application.ProductName (its settings' key); the test runner's own differs here.
    Private Shared ReadOnly Program As String = GetType(Form1).Assembly.GetName().Name

    ' One account serves every case of a test; it is created on first use.
    Private Shared Function Enter(ByVal account As String) As Form1
        ' An empty "heslo" value means the account has not been created yet.
        If GetSetting(Program, account, "heslo", "") = "" Then Return LogIn(account)
        Return LogInAgain(account)
    End Function

    ' Opens the test from its tile, starts it, pauses and resumes, types the shown word (after which the words
    ' step with the clock again, Timer5 stays off), lets the time run out and closes the result.
    Private Shared Sub Play(ByVal tile As Button, ByVal test As Form, ByVal clock As Timer, ByVal pick As Timer, ByVal check As Timer,
                            ByVal result As Dialog2, ByVal best As TextBox, ByVal history As TextBox)
        ' Controls are found by name because the form comes in typed only as Form; (0) throws if
        ' one is missing.
        Dim c = Function(name As String) test.Controls.Find(name, True)(0)
        tile.PerformClick()
        CType(c("Button1"), Button).PerformClick()
        Tick(pick)
        ' Checking and unchecking CheckBox1 pauses and resumes the test.
        CType(c("CheckBox1"), CheckBox).Checked = True : CType(c("CheckBox1"), CheckBox).Checked = False
        c("TextBox1").Text = c("Label5").Text
        Tick(check)
        Assert.Equal("1", c("Label7").Text)
        ' Timer5 is read through Part, and its Enabled is then resolved late-bound on the returned
        ' object.
        Assert.False(Part(test, "Timer5").Enabled)
        ' Setting the remaining time to "1" lets a single clock tick end the test.
        c("Label1").Text = "1"
        Tick(clock)
        Assert.True(result.Visible)
        Assert.Contains("počet napsaných slov: 1 ;", result.RichTextBox1.Text)
        result.Button1.PerformClick()
        Assert.False(test.Visible)
        ' Every case of the theory shares one account, but each tile has its own best and history
        ' boxes, so each case starts from empty ones.
        Assert.Equal("1", best.Text)
        Assert.Equal("1", history.Text)
    End Sub

    <Theory, InlineData(2), InlineData(18), InlineData(21), InlineData(27)>
    Public Sub ATypedWordScoresAndTheEndRecordsItInTheTile(ByVal n As Integer)
        Dim main = Enter("slova")
        Select Case n
            ' Each case pairs a tile, its test form, its result dialog and its score boxes. For n
            ' = 18 that is Button2, Form18, Form19, TextBox4 and TextBox3. Form2's best box is
            ' TextBox1, while the other forms' best boxes are the higher-numbered ones.
            Case 2 : With Forms.Form2 : Play(main.Button1, Forms.Form2, .Timer1, .Timer2, .Timer4, Forms.Dialog2, main.TextBox1, main.TextBox2) : End With
            Case 18 : With Forms.Form18 : Play(main.Button2, Forms.Form18, .Timer1, .Timer2, .Timer4, Forms.Form19, main.TextBox4, main.TextBox3) : End With
            Case 21 : With Forms.Form21 : Play(main.Button4, Forms.Form21, .Timer1, .Timer2, .Timer4, Forms.Form22, main.TextBox6, main.TextBox5) : End With
            Case 27 : With Forms.Form27 : Play(main.Button5, Forms.Form27, .Timer1, .Timer2, .Timer4, Forms.Form28, main.TextBox8, main.TextBox7) : End With
        End Select
        main.Close()
    End Sub

    <Fact>
    Public Sub TheResultCanBeSavedAsAnRtfFile()
        Dim main = Enter("slova2")
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "prehled-slova.rtf")
        main.Button4.PerformClick()
        ' Starting and ending at once, with no word typed, gives the "slov: 0 ;" checked below.
        Forms.Form21.Button1.PerformClick()
        Forms.Form21.Label1.Text = "1"
        Tick(Forms.Form21.Timer1)
        Dim result = Forms.Form22
        ' Button2 opens the save area, which must then fit inside the dialog for Button5 to be
        ' reachable.
        result.Button2.PerformClick()
        Assert.True(result.ClientRectangle.Contains(result.Button5.Bounds))
        result.TextBox1.Text = file
        result.Button5.PerformClick()
        Dim saved = IO.File.ReadAllText(file)
        Assert.StartsWith("{\rtf", saved)
        Assert.Contains("Druh testu: Slova - t", saved)
        Assert.Contains("slov: 0 ;", saved)
        result.Button1.PerformClick()
        IO.File.Delete(file)
        main.Close()
    End Sub

    ' Storno resumes the test; OK ends it and records the score only when "preruseni" is "ano".
    <Fact>
    Public Sub TheStopDialogResumesOrEndsAndRecordsPerPreruseni()
        Dim main = Enter("slova2")
        ' The "ne" pass runs first, so the only score shown at the end comes from the "ano" pass.
        For Each preruseni In {"ne", "ano"}
            SaveSetting(Program, "slova2", "preruseni", preruseni)
            main.Button1.PerformClick()
            Dim test = Forms.Form2
            test.Button1.PerformClick()
            Tick(test.Timer2)
            test.TextBox1.Text = test.Label5.Text
            Tick(test.Timer4)
            test.Button2.PerformClick()
            Assert.False(test.Timer1.Enabled)
            Forms.Dialog1.Cancel_Button.PerformClick()
            ' Storno must re-enable the clock, the answer checking and the pause box together.
            Assert.True(test.Timer1.Enabled And test.Timer4.Enabled And test.CheckBox1.Enabled)
            test.Button2.PerformClick()
            Forms.Dialog1.OK_Button.PerformClick()
            Assert.False(test.Visible)
        Next
        Assert.Equal("1", main.TextBox1.Text)
        Assert.Equal("1", main.TextBox2.Text)
        main.Close()
    End Sub
End Class
