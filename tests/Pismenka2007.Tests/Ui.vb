''' <summary>Drives the program's forms as a user would: logs in, fires timers, answers message boxes.</summary>
Module Ui
    ''' <summary>The program's default form instances (its My.Forms).</summary>
    ReadOnly Property Forms As Global.Pismenka2007.My.MyProject.MyForms
        Get
            Return Global.Pismenka2007.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' The registry root of the program's settings: its Application.ProductName (in a test, Application.ProductName
    ''' names the calling assembly).
    ''' </summary>
    Public Const ProductName As String = "Pismenka2007"

    ''' <summary>
    ''' Creates an account through the login window's "Vytvořit nový..." dialog and logs in to it with the
    ''' password "heslo"; returns the main window. The start dialogs (Víte že..., updates) are turned off first.
    ''' </summary>
    Function LogIn(ByVal account As String) As Form1
        Forms.Form3.Show()
        Forms.Form3.Button2.PerformClick()
        Forms.Form4.TextBox1.Text = account
        Forms.Form4.TextBox2.Text = "heslo"
        Forms.Form4.TextBox3.Text = "heslo"
        Forms.Form4.Button1.PerformClick()
        SaveSetting(ProductName, account, "viteze", "ne")
        SaveSetting(ProductName, account, "aktualizace", "ne")
        Return LogInAgain(account)
    End Function

    ''' <summary>Logs in to an existing account with the password "heslo" through the login window.</summary>
    Function LogInAgain(ByVal account As String) As Form1
        Forms.Form3.Show()
        Forms.Form3.ListBox1.SelectedItem = account
        Forms.Form3.TextBox1.Text = "heslo"
        Forms.Form3.Button1.PerformClick()
        Return Forms.Form1
    End Function

    ''' <summary>Raises a timer's Tick, so the handlers joined to it run once.</summary>
    Sub Tick(ByVal t As Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(t, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs an action and answers every message box it shows with the given button; returns how many it showed.</summary>
    Function Answer(ByVal result As DialogResult, ByVal action As Action) As Integer
        Dim count = 0
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        If f.GetType().Name = "MessageBoxForm" Then
                                            count += 1
                                            f.DialogResult = result
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return count
    End Function

    ''' <summary>A form or control by name (the designers declare them Friend, which late binding does not reach).</summary>
    Function Part(ByVal o As Object, ByVal name As String) As Object
        Return o.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(o, Nothing)
    End Function
End Module
