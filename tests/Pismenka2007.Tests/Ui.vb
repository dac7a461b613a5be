''' <summary>Drives the program's forms as a user would: fires timers, pumps messages, answers message boxes.</summary>
Module Ui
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
End Module
