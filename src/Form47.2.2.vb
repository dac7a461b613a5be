Partial Public Class Form47
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox49 comes first in the file, but where a handler sits in the source has no effect on
    ''' when it runs. Each one runs only when its own box raises TextChanged. Button3.Enabled is the
    ''' only state any handler here touches, and nothing in this file sets it back to False.
    ''' </summary>
    Private Sub TextBox49_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox49.TextChanged
        ' Setting Enabled does not change the text of any box, so this line cannot raise another
        ' TextChanged event or start a chain of handlers calling one another.
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' TextChanged fires whenever the Text property changes, including when code assigns it. If
    ''' field values are filled in programmatically, for example when loading settings, Button3
    ''' becomes enabled even though the user edited nothing. Code that fills the fields must disable
    ''' the button afterwards if it should start disabled.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Setting Enabled to True when it is already True changes nothing, so repeated keystrokes
        ' or several fields changing at once are harmless. The order in which the handlers run
        ' does not matter either.
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Enabled stays True even if the user types the original value back. The button only shows
    ''' that some change event happened, not that the settings now differ from the saved ones.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' The sender and e arguments are never read, so the body does not depend on which control
    ''' raised the event or on any event data. Only the Handles clause ties this method to TextBox4.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Button3.Enabled = True
    End Sub


    ''' <summary>
    ''' Typing "12" into an empty TextBox5 raises TextChanged twice: once after "1" and once after
    ''' "12". The first call turns Button3 on if it was off, and the second finds it already on.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Keys that move the caret or select text without changing the content, such as the arrow
    ''' keys, raise no TextChanged event, so they leave Button3 as it was.
    ''' </summary>
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        Button3.Enabled = True
    End Sub


    ''' <summary>
    ''' Handles TextBox8.TextChanged needs a WithEvents field named TextBox8 on this form. If that
    ''' control is renamed or deleted in the designer and this clause is not updated, the project no
    ''' longer compiles.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        Button3.Enabled = True
    End Sub


    ''' <summary>
    ''' Because TextBox10 is a WithEvents field, assigning a new TextBox instance to it moves the
    ''' subscription to the new instance automatically. This handler keeps working after such a
    ''' swap.
    ''' </summary>
    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        Button3.Enabled = True
    End Sub


    ''' <summary>
    ''' Enabling Button3 only makes it clickable; it does not raise its Click event. Any action tied
    ''' to Button3 still waits for the user to press it.
    ''' </summary>
    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' From here the handlers run in descending blocks: TextBox32 down to TextBox17, then TextBox48
    ''' down to TextBox33, then TextBox64 down to TextBox50. Together with the rest, the file covers
    ''' TextBox1 through TextBox64 with exactly one handler each.
    ''' </summary>
    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Clearing TextBox28 completely still changes its text, so an empty box enables Button3 just
    ''' as new input does. No check on the content happens here.
    ''' </summary>
    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged
        ' Moving focus alone raises no TextChanged event, so tabbing through TextBox26 and the
        ' other boxes without typing leaves Button3 unchanged.
        Button3.Enabled = True
    End Sub

    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' All sixty-four handlers share the same Button3. Its Enabled value records only that at least
    ''' one box raised TextChanged, not which box or how many. Telling fields apart would require a
    ''' handler to read sender.
    ''' </summary>
    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Code that sets TextBox48.Text from a worker thread must marshal through Invoke first. In
    ''' that case this handler runs on the same thread as the assignment, and it touches Button3,
    ''' which belongs to the UI thread.
    ''' </summary>
    Private Sub TextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Each handler is bound to exactly one text box through its Handles clause. A new field needs
    ''' its own handler here, or it must be added to an existing Handles list. Otherwise editing
    ''' that field leaves Button3 unchanged.
    ''' </summary>
    Private Sub TextBox47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Like the others, this handler keeps no field or counter of its own. It cannot tell how many
    ''' edits happened, and it cannot undo the enabling.
    ''' </summary>
    Private Sub TextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' If code elsewhere sets Button3.Enabled to False, the next TextChanged from TextBox40 or any
    ''' other box turns it back on. Disabling it from outside is the only way this state is reset.
    ''' </summary>
    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox38.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' TextBox64 is the highest-numbered box. The block from here down to TextBox50 completes the
    ''' range, while TextBox49 is handled at the top of the file.
    ''' </summary>
    Private Sub TextBox64_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox64.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox62_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox61_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox60_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox60.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' A paste into TextBox58 replaces the selection in one step and raises TextChanged for the
    ''' whole block. A paste therefore enables Button3 the same way a single keystroke does.
    ''' </summary>
    Private Sub TextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox57_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox53_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.TextChanged
        Button3.Enabled = True
    End Sub

    Private Sub TextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' If another handler is attached to TextBox50.TextChanged elsewhere, for example with
    ''' AddHandler, both run on each change. This body only sets a flag, so the two only interact if
    ''' the other one changes Button3.Enabled.
    ''' </summary>
    Private Sub TextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.TextChanged
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' A Handles clause may list several controls, for example Handles TextBox1.TextChanged,
    ''' TextBox2.TextChanged. Because every handler has the same one-line body, one method could
    ''' serve all the fields with the same effect. The sender argument would identify which box
    ''' changed if that is ever needed.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' TextBox1 is the lowest-numbered box and the last handler in the file. Its event enables
        ' Button3 exactly as the other sixty-three do.
        Button3.Enabled = True
    End Sub

End Class
