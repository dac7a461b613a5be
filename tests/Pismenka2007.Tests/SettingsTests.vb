''' <summary>
''' Drives the settings window opened from the main window's menu. Each test logs into the shared
''' "nastaveni" account, opens the window through Open, changes controls, closes it with one of its
''' buttons, and checks the main window or a reopened window for the result. Open answers the
''' message box that opening may show. Choose fills a file dialog by polling with a timer, and Press
''' feeds keys to the main form's shortcut handling. Changes are not undone afterwards, so later
''' tests see the account as earlier tests left it.
''' </summary>
Public Class SettingsTests
    ' One account serves every test; the first test to run creates it.
    Private Shared Function LogInNastaveni() As Form1
        ' Showing the login form first fills ListBox1. Checking the list instead of a flag also
        ' finds an account left by an earlier run.
        Forms.Form3.Show()
        If Forms.Form3.ListBox1.Items.Contains("nastaveni") Then Return LogInAgain("nastaveni")
        Return LogIn("nastaveni")
    End Function

    ' Opens Nastavení from the main window's menu (a notice about paused music is answered).
    Private Shared Function Open(ByVal main As Form1) As Form8
        ' The count from Answer is not needed. The default instance is read only after the click
        ' has shown it.
        Answer(DialogResult.OK, Sub() main.NastaveníToolStripMenuItem.PerformClick())
        Return Forms.Form8
    End Function

    ' Runs an action that opens a file dialog, types the file's path in it and presses Open.
    Private Shared Sub Choose(ByVal file As String, ByVal action As Action)
        Dim picker As New Timer With {.Interval = 50}
        AddHandler picker.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        ' Matching by type name lets this work without a reference
                                        ' to the dialog's class.
                                        If f.GetType().Name = "DialogForm" Then f.ActiveControl.Text = file : CType(f.AcceptButton, Button).PerformClick() : Exit For
                                    Next
                                End Sub
        picker.Start()
        Try
            action()
        Finally
            picker.Dispose()
        End Try
    End Sub

    ' Presses a key in the main window as its menu shortcuts receive it.
    Private Shared Sub Press(ByVal main As Form1, ByVal keys As Keys)
        ' ProcessCmdKey is the protected Form method that turns keys into menu shortcuts, so it is
        ' called through reflection. Reading main.Handle makes sure the window handle exists
        ' before the message is built.
        GetType(Form).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {Message.Create(main.Handle, &H100, IntPtr.Zero, IntPtr.Zero), keys})
    End Sub

    <Fact>
    Public Sub AChangeOnEachTabIsSavedAppliedAndReadBackOnReopening()
        Dim main = LogInNastaveni()
        Dim f = Open(main)
        f.CheckBox7.Checked = False
        f.CheckBox11.Checked = True
        f.TrackBar1.Value = 30
        ' The open tab is itself a setting; the reopened window must show tab 2 again.
        f.TabControl1.SelectedIndex = 2
        f.RadioButton2.PerformClick()
        f.RadioButton3.PerformClick()
        ' Selecting the fourth entry (index 3) in Form11 makes Label17 read "Hudba4" after
        ' reopening.
        Forms.Form11.ListBox1.SelectedIndex = 3
        Forms.Form11.Button1.PerformClick()
        f.CheckedListBox1.SelectedIndex = 2
        f.ComboBox1.Text = "F5"
        ' Button3 applies the changes while the window stays open; the main window's ToolStrip1 is
        ' already hidden.
        f.Button3.PerformClick()
        Assert.False(main.ToolStrip1.Visible)
        ' Closing with Button1 keeps what Button3 applied, as every assertion after reopening
        ' shows.
        f.Button1.PerformClick()
        f = Open(main)
        Assert.Equal(2, f.TabControl1.SelectedIndex)
        Assert.False(f.CheckBox7.Checked)
        Assert.True(f.CheckBox11.Checked)
        Assert.Equal(30, f.TrackBar1.Value)
        Assert.True(f.RadioButton3.Checked)
        Assert.Equal("Hudba4", f.Label17.Text)
        Assert.Equal("F5", f.Label25.Text)
        Assert.True(f.CheckedListBox1.GetItemChecked(2))
        f.Button1.PerformClick()
        main.Close()
    End Sub

    <Fact>
    Public Sub TheSkinLoaderTakesASkinFromTheCreatorAndRefusesOtherFiles()
        ' CreateDirectory returns the folder, and FullName gives its full path for the files
        ' below.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "pismenka-nastaveni")).FullName
        Dim psk = IO.Path.Combine(folder, "muj.psk")
        Dim jiny = IO.Path.Combine(folder, "jiny.psk")
        IO.File.WriteAllText(jiny, "nejaky text")
        Dim main = LogInNastaveni()
        Dim f = Open(main)
        ' Switching to tab 4 shows a message box, answered OK.
        Answer(DialogResult.OK, Sub() f.TabControl1.SelectedIndex = 4)
        f.Button9.PerformClick()
        Forms.Form51.TextBox1.Text = "Můj skin"
        Forms.Form51.TextBox3.Text = psk
        ' The creator form writes the skin to psk, showing one message box.
        Assert.Equal(1, Answer(DialogResult.OK, Sub() Forms.Form51.Button4.PerformClick()))
        Forms.Form51.Close()
        f.RadioButton11.PerformClick()
        ' A file that is not a skin shows one message box and leaves the path box empty.
        Assert.Equal(1, Answer(DialogResult.OK, Sub() Choose(jiny, Sub() f.Button7.PerformClick())))
        Assert.Equal("", f.TextBox2.Text)
        ' The created skin loads with no message box, and its name "Můj skin" comes from Form51's
        ' TextBox1.
        Assert.Equal(0, Answer(DialogResult.OK, Sub() Choose(psk, Sub() f.Button7.PerformClick())))
        Assert.Equal("Můj skin", f.Label48.Text)
        f.Button2.PerformClick()
        f = Open(main)
        Assert.True(f.RadioButton11.Checked)
        Assert.Equal(psk, f.TextBox2.Text)
        Assert.Equal("Můj skin", f.Label48.Text)
        f.Button1.PerformClick()
        main.Close()
    End Sub

    <Fact>
    Public Sub NadstandardniStyleIsAppliedAgainAtLogin()
        ' This style is not reset afterwards, so later logins of this account keep the System
        ' render mode.
        Dim main = LogInNastaveni()
        Dim f = Open(main)
        f.RadioButton5.PerformClick()
        f.Button2.PerformClick()
        main.OdhlásitSeToolStripMenuItem.PerformClick()
        main = LogInAgain("nastaveni")
        Assert.Equal(ToolStripRenderMode.System, main.MenuStrip1.RenderMode)
        main.Close()
    End Sub

    <Fact>
    Public Sub TheDefaultShortcutsAndOneChosenInNastaveniOpenTheirItems()
        Dim main = LogInNastaveni()
        Press(main, Keys.F1)
        Assert.True(Forms.Form26.Visible)
        ' Ctrl+N opens the settings form; the message box it shows is answered OK.
        Answer(DialogResult.OK, Sub() Press(main, Keys.Control Or Keys.N))
        Dim f = Forms.Form8
        Assert.True(f.Visible)
        ' F6 is bound to the second entry (index 1); after Button2, pressing F6 in the main window
        ' opens Form12.
        f.CheckedListBox1.SelectedIndex = 1
        f.ComboBox1.Text = "F6"
        f.Button2.PerformClick()
        Press(main, Keys.F6)
        Assert.True(Forms.Form12.Visible)
        Forms.Form12.Close()
        Forms.Form26.Close()
        main.Close()
    End Sub
End Class
