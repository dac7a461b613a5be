Imports System.IO

Public Class MainWindowTests
    ''' <summary>
    ''' Shared by every test in this class, so whichever test runs first creates the account. The
    ''' flag is set before LogIn runs, so if that first LogIn throws, later tests still call
    ''' LogInAgain.
    ''' </summary>
    Private Shared created As Boolean

    ' Every test uses the one account "okno": created at the first login, logged in again after.
    Private Shared Function Open() As Form1
        ' The account, its scores and its view settings carry over between tests, so a test must
        ' not depend on running first.
        If created Then Return LogInAgain("okno")
        created = True
        Return LogIn("okno")
    End Function

    ' Runs an action that opens a file dialog, types the file's path in it and presses Save/Open.
    Private Shared Sub Choose(ByVal file As String, ByVal action As Action)
        ' Opening the file dialog blocks the action inside the dialog's own message loop. A
        ' WinForms timer still ticks there, so this 50 ms poll is what fills and closes the
        ' dialog.
        Dim picker As New Timer With {.Interval = 50}
        AddHandler picker.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        ' Puts the path into the dialog's focused control and
                                        ' clicks its accept button. Exit For handles one dialog
                                        ' per tick. If none is open, the tick does nothing and
                                        ' polling goes on until the timer is disposed.
                                        If f.GetType().Name = "DialogForm" Then f.ActiveControl.Text = file : CType(f.AcceptButton, Button).PerformClick() : Exit For
                                    Next
                                End Sub
        picker.Start()
        Try
            action()
        Finally
            ' Disposing in Finally stops the poll even when the action throws, so it cannot type
            ' into a dialog opened by a later test.
            picker.Dispose()
        End Try
    End Sub

    Private Shared Sub Hover(ByVal c As Control)
        ' OnMouseMove is protected, so it is invoked through reflection. This raises MouseMove on
        ' c as if the pointer stood at (5, 5) with no button down, and the form's handlers run
        ' before Hover returns.
        GetType(Control).GetMethod("OnMouseMove", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0)})
    End Sub

    <Fact>
    Public Sub ScoresAreSavedOnLogoutAndReadBackButNotWhenLoggingOutWithoutSaving()
        Dim main = Open()
        main.TextBox1.Text = "42"
        main.TextBox14.Text = "17"
        ' Logging out through this item stores the typed scores, so the next login shows them
        ' again.
        main.OdhlásitSeToolStripMenuItem.PerformClick()
        main = LogInAgain("okno")
        Assert.Equal("42", main.TextBox1.Text)
        Assert.Equal("17", main.TextBox14.Text)
        main.TextBox1.Text = "99"
        ' Logging out without saving drops "99"; the next login still shows the "42" stored above.
        main.OdhlásitSeBezUloženíNastaveníToolStripMenuItem.PerformClick()
        main = LogInAgain("okno")
        Assert.Equal("42", main.TextBox1.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub AViewToggleIsKeptOverLogoutAndLogin()
        Dim main = Open()
        ' The start state is read rather than assumed, because the shared account may keep a view
        ' toggled by an earlier test.
        Dim shown = main.GroupBox2.Visible
        main.MenuPopis.PerformClick()
        Assert.NotEqual(shown, main.GroupBox2.Visible)
        ' The toggle is expected to survive even a logout without saving, so it is stored when the
        ' item is clicked.
        main.OdhlásitSeBezUloženíNastaveníToolStripMenuItem.PerformClick()
        main = LogInAgain("okno")
        Assert.NotEqual(shown, main.GroupBox2.Visible)
        Assert.NotEqual(shown, main.MenuPopis.Checked)
        ' Toggling back leaves the shared account as it was found.
        main.MenuPopis.PerformClick()
        main.Close()
    End Sub

    <Fact>
    Public Sub TheDescriptionShownAfterLoggingInWithoutItStaysAboveTheStatusBar()
        Dim main = Open()
        ' Makes sure the description is hidden in the saved state, so the login below starts
        ' without it.
        If main.MenuPopis.Checked Then main.MenuPopis.PerformClick()
        main.OdhlásitSeToolStripMenuItem.PerformClick()
        main = LogInAgain("okno")
        main.MenuPopis.PerformClick()
        ' The group box's bottom edge must lie between 0 and the status strip's top, so the two do
        ' not overlap.
        Assert.InRange(main.GroupBox2.Bottom, 0, main.StatusStrip1.Top)
        main.Close()
    End Sub

    <Fact>
    Public Sub ExportThenImportRestoresASettingAndImportRejectsOtherFiles()
        Dim folder = Path.Combine(Path.GetTempPath(), "pismenka-okno")
        Directory.CreateDirectory(folder)
        Dim config = Path.Combine(folder, "pismenkaconfig_okno")
        ' Removing an old file makes the export write it fresh.
        File.Delete(config)
        Dim other = Path.Combine(folder, "jiny.txt")
        File.WriteAllText(other, "nejaky text")
        Dim main = Open()
        ' Worked order: toggle, then export (one message box), then toggle again, which makes
        ' "nastroj" read "ano". Importing then shows no message box and puts back the exported
        ' "ne".
        main.MenuNastroj.PerformClick()
        Assert.Equal(1, Answer(DialogResult.OK, Sub() Choose(config, Sub() main.ExportovatNastaveníToolStripMenuItem.PerformClick())))
        main.MenuNastroj.PerformClick()
        Assert.Equal("ano", GetSetting(ProductName, "okno", "nastroj", ""))
        Assert.Equal(0, Answer(DialogResult.OK, Sub() Choose(config, Sub() main.ImportovatNastaveníToolStripMenuItem.PerformClick())))
        Assert.Equal("ne", GetSetting(ProductName, "okno", "nastroj", ""))
        Assert.False(main.MenuNastroj.Checked)
        ' A file that is not an exported configuration is rejected with one message box, and the
        ' setting keeps "ne".
        Assert.Equal(1, Answer(DialogResult.OK, Sub() Choose(other, Sub() main.ImportovatNastaveníToolStripMenuItem.PerformClick())))
        Assert.Equal("ne", GetSetting(ProductName, "okno", "nastroj", ""))
        ' Re-checks MenuNastroj so the account keeps "ano" for other tests.
        main.MenuNastroj.PerformClick()
        main.Close()
    End Sub

    <Fact>
    Public Sub HoveringATileShowsItsDescriptionAndLeavingTheTilesClearsIt()
        Dim main = Open()
        Hover(main.Button11)
        Assert.Equal("Písmena - těžká konfigurace", main.Label38.Text)
        Assert.StartsWith("Velkou část databáze testu", main.RichTextBox1.Text)
        ' Hovering the form itself, outside every tile, resets the description text.
        Hover(main)
        Assert.Equal("Není vybrán žádný test.", main.RichTextBox1.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub TheTilesAndTheTestMenuOpenTheirTests()
        Dim main = Open()
        ' The form is passed as a Func so the default instance is read after the click has shown
        ' it. Message boxes shown on opening are answered OK, and any shown on closing are
        ' answered Yes.
        Dim opens = Sub(click As Action, test As Func(Of Form))
                        Answer(DialogResult.OK, click)
                        Assert.True(test().Visible, test().Name)
                        Answer(DialogResult.Yes, AddressOf test().Close)
                    End Sub
        opens(AddressOf main.Button1.PerformClick, Function() Forms.Form2)
        opens(AddressOf main.Button2.PerformClick, Function() Forms.Form18)
        opens(AddressOf main.Button4.PerformClick, Function() Forms.Form21)
        opens(AddressOf main.Button5.PerformClick, Function() Forms.Form27)
        opens(AddressOf main.Button13.PerformClick, Function() Forms.Form30)
        opens(AddressOf main.Button12.PerformClick, Function() Forms.Form33)
        opens(AddressOf main.Button11.PerformClick, Function() Forms.Form36)
        ' Menu items map differently from tiles. JednoduchýTestToolStripMenuItem1 opens Form2,
        ' while JednoduchýTestToolStripMenuItem opens Form30.
        opens(AddressOf main.JednoduchýTestToolStripMenuItem1.PerformClick, Function() Forms.Form2)
        opens(AddressOf main.PokročilýTetsToolStripMenuItem.PerformClick, Function() Forms.Form18)
        opens(AddressOf main.TěžkýTeToolStripMenuItem.PerformClick, Function() Forms.Form21)
        opens(AddressOf main.TestOriginálníchPísmenekToolStripMenuItem1.PerformClick, Function() Forms.Form27)
        opens(AddressOf main.JednoduchýTestToolStripMenuItem.PerformClick, Function() Forms.Form30)
        opens(AddressOf main.PokročilýTestToolStripMenuItem.PerformClick, Function() Forms.Form33)
        opens(AddressOf main.TěžkýTestToolStripMenuItem.PerformClick, Function() Forms.Form36)
        ' Form39 is checked only through the menu here; no tile is clicked for it.
        opens(AddressOf main.TestOriginálníchPísmenekToolStripMenuItem.PerformClick, Function() Forms.Form39)
        main.Close()
    End Sub

    <Fact>
    Public Sub TheUserTestCombosShowTheChosenSlotsScores()
        Dim main = Open()
        ' Scores are written straight into the settings, so the combos have something to read
        ' back.
        SaveSetting(ProductName, "okno", "test-s2-a", "31")
        SaveSetting(ProductName, "okno", "test-p3-a", "58")
        SaveSetting(ProductName, "okno", "test-p3-b", "12")
        ' Choosing "Test 2" in ComboBox2 shows test-s2-a in TextBox10. Choosing "Test 3" in
        ' ComboBox1 shows test-p3-a in TextBox12 and test-p3-b in TextBox11.
        main.ComboBox2.SelectedItem = "Test 2"
        main.ComboBox1.SelectedItem = "Test 3"
        Assert.Equal("31", main.TextBox10.Text)
        Assert.Equal("58", main.TextBox12.Text)
        Assert.Equal("12", main.TextBox11.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub TheChosenSkinFileIsLoadedAtLogin()
        Dim skin = Path.Combine(Path.GetTempPath(), "okno-skin.psk")
        ' Each \par ends a line of RTF4, giving "Skin", "", "Vlastni", "logo.png", "Red", "Green",
        ' so Lines(4) is "Red".
        File.WriteAllText(skin, "{\rtf1\ansi Skin\par\par Vlastni\par logo.png\par Red\par Green\par}")
        ' Both settings must be written before Open, because the skin is read at login.
        SaveSetting(ProductName, "okno", "skin_zpusob", "soubor")
        SaveSetting(ProductName, "okno", "skin_soubor", skin)
        Dim main = Open()
        Assert.Equal("Red", main.RTF4.Lines(4))
        main.Close()
        ' Resetting to "preddef" keeps later logins of this shared account from loading the
        ' temporary file.
        SaveSetting(ProductName, "okno", "skin_zpusob", "preddef")
    End Sub
End Class
