Partial Public Class Form47
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the 64 entries and the test time from this form as the test chosen in ComboBox1. It
    ''' checks the time first, then that all 64 entry boxes are non-empty. It writes only when both
    ''' checks pass.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ua As Integer
        Dim ub As Integer
        Dim uc As Integer
        ' The Try covers the saves as well as the time parse. Any exception thrown while writing
        ' also ends in the catch and shows the time-range message. Each entry is a separate
        ' SaveSetting call, so keys written before such a failure stay written and the test is
        ' left partly updated.
        Try
            ' CDbl throws on empty or non-numeric text, and the catch below turns that into the
            ' range message. Both bounds are exclusive and the value may be fractional: 0 is
            ' rejected, 84.9 is accepted and 85 is rejected. CDbl parses with the current culture,
            ' so the decimal separator it accepts depends on the machine's regional settings. Both
            ' sides of And are always evaluated, so the text is parsed twice.
            If CDbl(TextBox65.Text) < 85 And CDbl(TextBox65.Text) > 0 Then
                ' This check runs only after the time check passes, so a bad time with empty boxes
                ' shows only the time message. Only exactly empty text fails here. A box holding
                ' just spaces counts as filled. TextBox65 is left out because it is the time box
                ' checked above.
                If Not TextBox1.Text = "" And Not TextBox2.Text = "" And Not TextBox3.Text = "" And Not TextBox4.Text = "" And Not TextBox5.Text = "" And Not TextBox6.Text = "" And Not TextBox7.Text = "" And Not TextBox8.Text = "" And Not TextBox9.Text = "" And Not TextBox10.Text = "" And Not TextBox11.Text = "" And Not TextBox12.Text = "" And Not TextBox13.Text = "" And Not TextBox14.Text = "" And Not TextBox15.Text = "" And Not TextBox16.Text = "" And Not TextBox17.Text = "" And Not TextBox18.Text = "" And Not TextBox19.Text = "" And Not TextBox20.Text = "" And Not TextBox21.Text = "" And Not TextBox22.Text = "" And Not TextBox23.Text = "" And Not TextBox24.Text = "" And Not TextBox25.Text = "" And Not TextBox26.Text = "" And Not TextBox27.Text = "" And Not TextBox28.Text = "" And Not TextBox29.Text = "" And Not TextBox30.Text = "" And Not TextBox31.Text = "" And Not TextBox32.Text = "" And Not TextBox33.Text = "" And Not TextBox34.Text = "" And Not TextBox35.Text = "" And Not TextBox36.Text = "" And Not TextBox37.Text = "" And Not TextBox38.Text = "" And Not TextBox39.Text = "" And Not TextBox40.Text = "" And Not TextBox41.Text = "" And Not TextBox42.Text = "" And Not TextBox43.Text = "" And Not TextBox44.Text = "" And Not TextBox45.Text = "" And Not TextBox46.Text = "" And Not TextBox47.Text = "" And Not TextBox48.Text = "" And Not TextBox49.Text = "" And Not TextBox50.Text = "" And Not TextBox51.Text = "" And Not TextBox52.Text = "" And Not TextBox53.Text = "" And Not TextBox54.Text = "" And Not TextBox55.Text = "" And Not TextBox56.Text = "" And Not TextBox57.Text = "" And Not TextBox58.Text = "" And Not TextBox59.Text = "" And Not TextBox60.Text = "" And Not TextBox61.Text = "" And Not TextBox62.Text = "" And Not TextBox63.Text = "" And Not TextBox64.Text = "" Then
                    ' The four tests share one layout and differ only in the key prefix, test-p1
                    ' to test-p4. Each save writes 66 values: entries 1 to 64, then the Q and C
                    ' keys. If the combo text matches none of the four exact strings, nothing is
                    ' written and no success message is shown.
                    If ComboBox1.Text = "Test 1" Then
                        ' SaveSetting writes under the current Windows user's VB and VBA Program
                        ' Settings registry key. The product name is the application and
                        ' Form1.Label1.Text is the section. The section is read from Form1's
                        ' default instance on every call, so each test is stored per value of that
                        ' label. A different label text saves to a different section and leaves
                        ' this one untouched.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-1", TextBox1.Text)
                        ' If Form1.Label1.Text is empty, SaveSetting rejects the empty section
                        ' name and throws on this first write of the block. The catch then shows
                        ' the time message even though the time was in range, and nothing for this
                        ' test is written.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-2", TextBox2.Text)
                        ' SaveSetting creates a key that is missing and overwrites one that
                        ' exists. Saving the same test again replaces each entry in place, and no
                        ' earlier values are kept.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-3", TextBox3.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-4", TextBox4.Text)
                        ' The 64 entries are checked only for being non-empty, never parsed. Text
                        ' such as letters is stored exactly as typed, so any code that reads these
                        ' keys must do its own conversion and handle non-numeric values.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-5", TextBox5.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-6", TextBox6.Text)
                        ' Application.ProductName comes from the assembly's product attribute.
                        ' Changing that attribute moves every later save under a different
                        ' application key, and tests saved under the old name are no longer found
                        ' under the new one.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-7", TextBox7.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-8", TextBox8.Text)
                        ' Form1 here is that form's default instance. If a separate Form1 object
                        ' was created with New and shown, its label is not the one read here, and
                        ' the tests are filed under the default instance's label text.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-9", TextBox9.Text)
                        ' Key numbers are not zero-padded, so names run test-p1-9, test-p1-10. In
                        ' plain string order test-p1-10 sorts before test-p1-2, so code that lists
                        ' or sorts these keys by name must sort by the number after the last
                        ' hyphen.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-10", TextBox10.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-11", TextBox11.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-12", TextBox12.Text)
                        ' Entries 1 to 16 keep straight order. Key test-p1-13 takes TextBox13, and
                        ' so on up to key 16.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-13", TextBox13.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-14", TextBox14.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-15", TextBox15.Text)
                        ' Key 16 closes the straight run. After it, TextBox1 to TextBox16 have
                        ' each been written once, under the key with the same number.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-16", TextBox16.Text)
                        ' Entries 17 to 32 are read from the second block of boxes in reverse
                        ' order. Key n takes TextBox(49 - n), so key 17 takes TextBox32 and key 32
                        ' takes TextBox17. Any code that loads these keys back into the boxes must
                        ' use the same pairing. Otherwise every saved test lands in the wrong
                        ' boxes.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-17", TextBox32.Text)
                        ' Key 18 takes TextBox31 because 49 - 18 = 31. Each step up in key number
                        ' moves one box down.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-18", TextBox31.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-19", TextBox30.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-20", TextBox29.Text)
                        ' Key 21 takes TextBox28, since 49 - 21 = 28.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-21", TextBox28.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-22", TextBox27.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-23", TextBox26.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-24", TextBox25.Text)
                        ' Key 25 takes TextBox24, since 49 - 25 = 24. Key 24 on the line before
                        ' took TextBox25, so the two middle keys of this run swap neighbouring
                        ' boxes.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-25", TextBox24.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-26", TextBox23.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-27", TextBox22.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-28", TextBox21.Text)
                        ' Key 29 takes TextBox20, since 49 - 29 = 20.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-29", TextBox20.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-30", TextBox19.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-31", TextBox18.Text)
                        ' Key 32 takes TextBox17 (49 - 32 = 17), closing the second run. Keys 17
                        ' to 32 together use each of TextBox17 to TextBox32 exactly once.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-32", TextBox17.Text)
                        ' Entries 33 to 48 are also reversed. Key n takes TextBox(81 - n), so key
                        ' 33 takes TextBox48 and key 48 takes TextBox33.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-33", TextBox48.Text)
                        ' Key 34 takes TextBox47, since 81 - 34 = 47.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-34", TextBox47.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-35", TextBox46.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-36", TextBox45.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-37", TextBox44.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-38", TextBox43.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-39", TextBox42.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-40", TextBox41.Text)
                        ' Key 40 takes TextBox41 (81 - 40 = 41), and key 41 takes TextBox40 on the
                        ' next line. These two middle keys swap neighbouring boxes, just as keys
                        ' 24 and 25 do.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-41", TextBox40.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-42", TextBox39.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-43", TextBox38.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-44", TextBox37.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-45", TextBox36.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-46", TextBox35.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-47", TextBox34.Text)
                        ' Key 48 takes TextBox33 (81 - 48 = 33), the lowest box of this run. Keys
                        ' 33 to 48 use each of TextBox33 to TextBox48 once.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-48", TextBox33.Text)
                        ' Entries 49 to 64 are reversed the same way. Key n takes TextBox(113 -
                        ' n), so key 49 takes TextBox64 and key 64 takes TextBox49. Only entries 1
                        ' to 16 map to the box with the same number.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-49", TextBox64.Text)
                        ' Key 50 takes TextBox63, since 113 - 50 = 63.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-50", TextBox63.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-51", TextBox62.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-52", TextBox61.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-53", TextBox60.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-54", TextBox59.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-55", TextBox58.Text)
                        ' Key 56 takes TextBox57 (113 - 56 = 57), and key 57 takes TextBox56 on
                        ' the next line. This is the same middle swap as in the two earlier
                        ' reversed runs.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-56", TextBox57.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-57", TextBox56.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-58", TextBox55.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-59", TextBox54.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-60", TextBox53.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-61", TextBox52.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-62", TextBox51.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-63", TextBox50.Text)
                        ' Key 64 takes TextBox49, since 113 - 64 = 49. After this call each of the
                        ' 64 entry boxes has been written exactly once for Test 1.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-64", TextBox49.Text)
                        ' Q gets the same fixed text on every save from this form, whatever the
                        ' entries hold.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-Q", "ne")
                        ' The time is stored as the raw box text, not the parsed number. A reader
                        ' gets back exactly what was typed and passed the range check, including
                        ' leading spaces or a culture-specific decimal separator.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-C", TextBox65.Text)
                    End If

                    ' Test 2 uses the same key layout and box pairing as Test 1, with prefix
                    ' test-p2. A change to the box order in one block must be made in all four, or
                    ' the tests will be read back differently.
                    If ComboBox1.Text = "Test 2" Then
                        ' These keys go into the same section as Test 1 but carry the prefix
                        ' test-p2. Saving Test 2 overwrites only test-p2 keys and leaves any
                        ' stored Test 1 values untouched.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-1", TextBox1.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-2", TextBox2.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-3", TextBox3.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-4", TextBox4.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-5", TextBox5.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-6", TextBox6.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-7", TextBox7.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-8", TextBox8.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-9", TextBox9.Text)
                        ' Key test-p2-10 takes TextBox10. As in Test 1, the straight pairing holds
                        ' only up to key 16.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-10", TextBox10.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-11", TextBox11.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-12", TextBox12.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-13", TextBox13.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-14", TextBox14.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-15", TextBox15.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-16", TextBox16.Text)
                        ' The reversed pairing starts here. Key 17 takes TextBox32, since 49 - 17
                        ' = 32.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-17", TextBox32.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-18", TextBox31.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-19", TextBox30.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-20", TextBox29.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-21", TextBox28.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-22", TextBox27.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-23", TextBox26.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-24", TextBox25.Text)
                        ' Key 25 takes TextBox24 (49 - 25 = 24), matching the Test 1 block at the
                        ' same position.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-25", TextBox24.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-26", TextBox23.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-27", TextBox22.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-28", TextBox21.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-29", TextBox20.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-30", TextBox19.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-31", TextBox18.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-32", TextBox17.Text)
                        ' Key 33 takes TextBox48 (81 - 33 = 48), which starts the third reversed
                        ' run.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-33", TextBox48.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-34", TextBox47.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-35", TextBox46.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-36", TextBox45.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-37", TextBox44.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-38", TextBox43.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-39", TextBox42.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-40", TextBox41.Text)
                        ' Key 41 takes TextBox40, since 81 - 41 = 40.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-41", TextBox40.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-42", TextBox39.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-43", TextBox38.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-44", TextBox37.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-45", TextBox36.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-46", TextBox35.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-47", TextBox34.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-48", TextBox33.Text)
                        ' Key 49 takes TextBox64 (113 - 49 = 64), which starts the last reversed
                        ' run.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-49", TextBox64.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-50", TextBox63.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-51", TextBox62.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-52", TextBox61.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-53", TextBox60.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-54", TextBox59.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-55", TextBox58.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-56", TextBox57.Text)
                        ' Key 57 takes TextBox56, since 113 - 57 = 56.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-57", TextBox56.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-58", TextBox55.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-59", TextBox54.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-60", TextBox53.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-61", TextBox52.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-62", TextBox51.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-63", TextBox50.Text)
                        ' Key 64 takes TextBox49 (113 - 64 = 49), the last entry of this test.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-64", TextBox49.Text)
                        ' Q gets the same fixed text as in Test 1. This key holds the same value
                        ' for all four tests and does not tell them apart.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-Q", "ne")
                        ' C is written last of the 66 values. If an earlier write in this block
                        ' throws, C keeps the time from the previous save, so the stored time can
                        ' disagree with a partly updated set of entries.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-C", TextBox65.Text)
                    End If

                    ' Test 3 uses the same layout and pairing, with prefix test-p3.
                    If ComboBox1.Text = "Test 3" Then
                        ' The four combo strings compared in these blocks are all different. A
                        ' single click enters at most one block and writes at most 66 values.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-1", TextBox1.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-2", TextBox2.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-3", TextBox3.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-4", TextBox4.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-5", TextBox5.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-6", TextBox6.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-7", TextBox7.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-8", TextBox8.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-9", TextBox9.Text)
                        ' Key test-p3-10 takes TextBox10, straight pairing as before.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-10", TextBox10.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-11", TextBox11.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-12", TextBox12.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-13", TextBox13.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-14", TextBox14.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-15", TextBox15.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-16", TextBox16.Text)
                        ' Key 17 takes TextBox32 (49 - 17 = 32), the same reversal as in Tests 1
                        ' and 2.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-17", TextBox32.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-18", TextBox31.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-19", TextBox30.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-20", TextBox29.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-21", TextBox28.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-22", TextBox27.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-23", TextBox26.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-24", TextBox25.Text)
                        ' Key 25 takes TextBox24, since 49 - 25 = 24.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-25", TextBox24.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-26", TextBox23.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-27", TextBox22.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-28", TextBox21.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-29", TextBox20.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-30", TextBox19.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-31", TextBox18.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-32", TextBox17.Text)
                        ' Key 33 takes TextBox48, since 81 - 33 = 48.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-33", TextBox48.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-34", TextBox47.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-35", TextBox46.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-36", TextBox45.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-37", TextBox44.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-38", TextBox43.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-39", TextBox42.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-40", TextBox41.Text)
                        ' Key 41 takes TextBox40, since 81 - 41 = 40.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-41", TextBox40.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-42", TextBox39.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-43", TextBox38.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-44", TextBox37.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-45", TextBox36.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-46", TextBox35.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-47", TextBox34.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-48", TextBox33.Text)
                        ' Key 49 takes TextBox64, since 113 - 49 = 64.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-49", TextBox64.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-50", TextBox63.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-51", TextBox62.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-52", TextBox61.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-53", TextBox60.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-54", TextBox59.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-55", TextBox58.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-56", TextBox57.Text)
                        ' Key 57 takes TextBox56, since 113 - 57 = 56.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-57", TextBox56.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-58", TextBox55.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-59", TextBox54.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-60", TextBox53.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-61", TextBox52.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-62", TextBox51.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-63", TextBox50.Text)
                        ' Key 64 takes TextBox49 (113 - 64 = 49), closing the entries for Test 3.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-64", TextBox49.Text)
                        ' Same fixed Q text as in the other tests.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-Q", "ne")
                        ' The raw time text is written last here too. A failure earlier in this
                        ' block leaves the previous test-p3-C value in place.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-C", TextBox65.Text)
                    End If

                    ' Test 4 uses the same layout and pairing, with prefix test-p4.
                    If ComboBox1.Text = "Test 4" Then
                        ' Test 4 is the last block. After it, the handler only decides whether to
                        ' show the success message.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-1", TextBox1.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-2", TextBox2.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-3", TextBox3.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-4", TextBox4.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-5", TextBox5.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-6", TextBox6.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-7", TextBox7.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-8", TextBox8.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-9", TextBox9.Text)
                        ' Key test-p4-10 takes TextBox10. Key names are not padded here either, so
                        ' name order puts test-p4-10 before test-p4-2.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-10", TextBox10.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-11", TextBox11.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-12", TextBox12.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-13", TextBox13.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-14", TextBox14.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-15", TextBox15.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-16", TextBox16.Text)
                        ' Key 17 takes TextBox32, since 49 - 17 = 32.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-17", TextBox32.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-18", TextBox31.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-19", TextBox30.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-20", TextBox29.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-21", TextBox28.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-22", TextBox27.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-23", TextBox26.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-24", TextBox25.Text)
                        ' Key 25 takes TextBox24, since 49 - 25 = 24.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-25", TextBox24.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-26", TextBox23.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-27", TextBox22.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-28", TextBox21.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-29", TextBox20.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-30", TextBox19.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-31", TextBox18.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-32", TextBox17.Text)
                        ' Key 33 takes TextBox48, since 81 - 33 = 48.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-33", TextBox48.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-34", TextBox47.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-35", TextBox46.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-36", TextBox45.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-37", TextBox44.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-38", TextBox43.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-39", TextBox42.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-40", TextBox41.Text)
                        ' Key 41 takes TextBox40, since 81 - 41 = 40.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-41", TextBox40.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-42", TextBox39.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-43", TextBox38.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-44", TextBox37.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-45", TextBox36.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-46", TextBox35.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-47", TextBox34.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-48", TextBox33.Text)
                        ' Key 49 takes TextBox64, since 113 - 49 = 64.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-49", TextBox64.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-50", TextBox63.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-51", TextBox62.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-52", TextBox61.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-53", TextBox60.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-54", TextBox59.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-55", TextBox58.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-56", TextBox57.Text)
                        ' Key 57 takes TextBox56, since 113 - 57 = 56.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-57", TextBox56.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-58", TextBox55.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-59", TextBox54.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-60", TextBox53.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-61", TextBox52.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-62", TextBox51.Text)
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-63", TextBox50.Text)
                        ' Key 64 takes TextBox49, since 113 - 64 = 49.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-64", TextBox49.Text)
                        ' Same fixed Q text as in Tests 1 to 3.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-Q", "ne")
                        ' The raw time text is written last. A failure earlier in this block
                        ' leaves the previous test-p4-C value in place.
                        SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-C", TextBox65.Text)
                    End If
                    ' This is shown after the four blocks only when the combo text matched one of
                    ' them and that test was saved.
                    If ComboBox1.Text = "Test 1" Or ComboBox1.Text = "Test 2" Or ComboBox1.Text = "Test 3" Or ComboBox1.Text = "Test 4" Then
                        ' The combo text is compared again here instead of being tracked with a
                        ' flag. A new test block needs its string added to this condition as well,
                        ' or its save would finish without any message. MsgBox is modal, so the
                        ' handler does not return until the user closes it.
                        MsgBox("Konfigurace byla úspěšně uložena.", MsgBoxStyle.Information)
                    End If
                Else
                    ' Reached when the time is in range but at least one of the 64 entry boxes is
                    ' exactly empty. Nothing is written in that case.
                    MsgBox("Nejdříve musíte vyplnit všechna textová pole.", MsgBoxStyle.Critical)
                End If
            Else
                ' Reached when the time parses but is not strictly between 0 and 85. Nothing is
                ' written in that case.
                MsgBox("Doba testování musí být zadaná v rozmezí od 0 do 84 sekund.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            ' Also reached for unparseable time text and for any failure during the saves. This
            ' message alone does not prove the time was wrong, and some keys may already have been
            ' written.
            MsgBox("Doba testování musí být zadaná v rozmezí od 0 do 84 sekund.", MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
