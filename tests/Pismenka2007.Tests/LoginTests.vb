''' <summary>
''' Exercises the login window Form3, account creation in Form4, deletion in Form6 and editing in
''' Form12 against the settings store. The constructor runs before each test and makes sure "login"
''' exists. Tests that need a second account create "login2" and delete it before they end, so the
''' next one can create it again. Answer runs an action; the tests expect 1 from it where an entry
''' is refused and 0 where the action is accepted.
''' </summary>
Public Class LoginTests
    ' Every test finds the account "login" (password "heslo"); "login2" lives only within one test.
    Public Sub New()
        If GetSetting(ProductName, "login", "heslo", "") = "" Then LogIn("login").Close()
    End Sub

    Private Shared Function Accounts() As String()
        ' Hiding and showing again makes Form3 rebuild ListBox1, so the array reflects the store
        ' as it is now.
        Forms.Form3.Hide()
        Forms.Form3.Show()
        Return Forms.Form3.ListBox1.Items.Cast(Of String).ToArray()
    End Function

    <Fact>
    Public Sub LoggingOutShowsTheLoginWindowCleanAndLogsInAgain()
        ' With "pamatovak" off, nothing may be preselected, which gives the SelectedIndex check
        ' its meaning.
        SaveSetting(ProductName, "ostatni", "pamatovak", "ne")
        Dim main = LogInAgain("login")
        main.OdhlásitSeToolStripMenuItem.PerformClick()
        Assert.False(main.Visible)
        Assert.True(Forms.Form3.Visible)
        Assert.Equal("", Forms.Form3.TextBox1.Text)
        Assert.Equal(-1, Forms.Form3.ListBox1.SelectedIndex)
        main = LogInAgain("login")
        Assert.True(main.Visible)
        Assert.Equal("login", main.Label1.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub TheLastAccountIsPreselectedWhenRemembered()
        ' "posledni" is cleared so the preselection can only come from the login just made.
        SaveSetting(ProductName, "ostatni", "posledni", "")
        SaveSetting(ProductName, "ostatni", "pamatovak", "ano")
        Try
            LogInAgain("login").OdhlásitSeToolStripMenuItem.PerformClick()
            Assert.Equal("login", Forms.Form3.ListBox1.Text)
            Forms.Form3.Close()
        Finally
            ' Restored in Finally so a failure still leaves other tests without a preselected
            ' account.
            SaveSetting(ProductName, "ostatni", "pamatovak", "ne")
        End Try
    End Sub

    <Fact>
    Public Sub LoginAndNewAccountRefuseWrongEntries()
        Dim before = Accounts()
        Dim f3 = Forms.Form3
        f3.ListBox1.SelectedIndex = -1
        Assert.Equal(1, Answer(DialogResult.OK, Sub() f3.Button1.PerformClick()))
        f3.ListBox1.SelectedItem = "login"
        f3.TextBox1.Text = "spatne"
        Assert.Equal(1, Answer(DialogResult.OK, Sub() f3.Button1.PerformClick()))
        Assert.True(f3.Visible)

        f3.Button2.PerformClick()
        Dim f4 = Forms.Form4
        ' The first entry has mismatched passwords. The second clashes with "login" because Form4
        ' compares names in lower case.
        For Each entry In {({"login3", "heslo", "jine"}), ({"LOGIN", "heslo", "heslo"})}
            f4.TextBox1.Text = entry(0)
            f4.TextBox2.Text = entry(1)
            f4.TextBox3.Text = entry(2)
            Assert.Equal(1, Answer(DialogResult.OK, Sub() f4.Button1.PerformClick()))
        Next
        ' The 11th account: the free slots are taken for a moment only, so the store is not filled.
        Dim free = Enumerable.Range(1, 10).Where(Function(i) GetSetting(ProductName, "ostatni", "ucet" & i, "") = "").ToArray()
        Try
            For Each i In free
                ' Placeholder names fill every free slot, so Form4's scan finds none and refuses.
                ' TextBox2 still holds "heslo" from the loop, and TextBox3 is set to match it.
                SaveSetting(ProductName, "ostatni", "ucet" & i, "plny" & i)
            Next
            f4.TextBox1.Text = "login3"
            f4.TextBox3.Text = "heslo"
            Assert.Equal(1, Answer(DialogResult.OK, Sub() f4.Button1.PerformClick()))
        Finally
            For Each i In free
                SaveSetting(ProductName, "ostatni", "ucet" & i, "")
            Next
        End Try
        f4.Close()
        ' Equal lists before and after show that none of the refused entries reached a slot.
        Assert.Equal(before, Accounts())
        ' The stored password is unchanged, so the "LOGIN" attempt wrote nothing into the "login"
        ' section.
        Assert.Equal("heslo", GetSetting(ProductName, "login", "heslo", ""))
        f3.Close()
    End Sub

    <Fact>
    Public Sub AnAccountIsDeletedFromTheLoginWindowWithItsPassword()
        Forms.Form3.Show()
        Forms.Form3.Button2.PerformClick()
        Forms.Form4.TextBox1.Text = "login2"
        Forms.Form4.TextBox2.Text = "heslo"
        Forms.Form4.TextBox3.Text = "heslo"
        Assert.Equal(0, Answer(DialogResult.OK, Sub() Forms.Form4.Button1.PerformClick()))
        ' Opened from the login window, Form6 is not in "sekundar" mode, so any account can be
        ' chosen.
        Forms.Form3.Button3.PerformClick()
        Dim f6 = Forms.Form6
        f6.ComboBox1.SelectedItem = "login2"
        f6.TextBox1.Text = "spatne"
        Assert.Equal(1, Answer(DialogResult.OK, Sub() f6.Button1.PerformClick()))
        Assert.Contains("login2", Accounts())
        f6.TextBox1.Text = "heslo"
        f6.Button1.PerformClick()
        Assert.DoesNotContain("login2", Accounts())
        ' GetAllSettings returns Nothing for a missing section, which confirms that the whole
        ' section was deleted.
        Assert.Null(GetAllSettings(ProductName, "login2"))
        Forms.Form3.Close()
    End Sub

    <Fact>
    Public Sub DeletingTheOwnAccountFromTheMainWindowLogsOut()
        Dim main As Form1 = Nothing
        Assert.Equal(0, Answer(DialogResult.OK, Sub() main = LogIn("login2")))
        main.SmazatÚčetToolStripMenuItem.PerformClick()
        Dim f6 = Forms.Form6
        ' Opened from the main window, Form6 is locked to the logged-in account.
        Assert.Equal("login2", f6.ComboBox1.Text)
        Assert.False(f6.ComboBox1.Enabled)
        f6.TextBox1.Text = "heslo"
        f6.Button1.PerformClick()
        ' Form6's "sekundar" branch closes Form1 and shows the login window again.
        Assert.False(main.Visible)
        Assert.True(Forms.Form3.Visible)
        Assert.DoesNotContain("login2", Accounts())
        Assert.Null(GetAllSettings(ProductName, "login2"))
        Forms.Form3.Close()
    End Sub

    <Fact>
    Public Sub EditingTheAccountAsksItsPasswordAndShowsTheNewAvatar()
        Dim main As Form1 = Nothing
        Assert.Equal(0, Answer(DialogResult.OK, Sub() main = LogIn("login2")))
        main.UpravitÚčetToolStripMenuItem.PerformClick()
        Dim f12 = Forms.Form12
        f12.TextBox1.Text = "spatne"
        ' A wrong password brings one message and leaves Button1 disabled, so no change can be
        ' saved.
        Assert.Equal(1, Answer(DialogResult.OK, Sub() f12.Button3.PerformClick()))
        Assert.False(f12.Button1.Enabled)
        f12.TextBox1.Text = "heslo"
        f12.Button3.PerformClick()
        Dim avatar = IO.Path.Combine(IO.Path.GetTempPath(), "login-avatar.png")
        ' A real 8x8 image is saved, so the avatar path points to a file that can be loaded.
        Using b As New Drawing.Bitmap(8, 8)
            b.Save(avatar)
        End Using
        f12.TextBox2.Text = "nove"
        f12.TextBox3.Text = "nove"
        f12.TextBox4.Text = avatar
        f12.Button1.PerformClick()
        Assert.Equal(avatar, main.PictureBox1.ImageLocation)
        ' The account is now deleted with its new password (the old one would be refused).
        main.SmazatÚčetToolStripMenuItem.PerformClick()
        Forms.Form6.TextBox1.Text = "nove"
        ' Zero messages means Form6 accepted the new password, so the edit did save it.
        Assert.Equal(0, Answer(DialogResult.OK, Sub() Forms.Form6.Button1.PerformClick()))
        Assert.DoesNotContain("login2", Accounts())
        Forms.Form3.Close()
    End Sub
End Class
