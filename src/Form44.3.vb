Partial Public Class Form44
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On each tick this looks up one stored answer and shows it in Label5. The key is built from
    ''' the test chosen in Form1.ComboBox2 and the item number in Label3. For example, "Test 3" with
    ''' Label3 "17" reads the key "test-s3-17". The section is Form1.Label1.Text, so the same test
    ''' and item give a separate stored value for each different text in that label. Timer2 is
    ''' switched off only inside a branch that matched, so a tick where nothing matches changes
    ''' nothing and leaves the timer running.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The selected test is matched by its exact text. Only "Test 1" to "Test 4" lead to a
        ' lookup. Any other text, including an empty selection, matches none of the four blocks
        ' and leaves Timer2 running. The four blocks are separate If statements rather than
        ' ElseIf, but the text can equal only one of them in a given tick, so at most one block
        ' does any work.
        If Form1.ComboBox2.Text = "Test 1" Then
            ' Label3 is compared as text, not as a number. "1" matches here, but "01", " 1" or
            ' "1.0" match no branch, and neither does any value below 1 or above 64. When no
            ' branch matches, Label5 keeps its old text and Timer2 stays enabled, so the handler
            ' keeps running on every tick until Label3 holds one of the exact strings "1" to "64".
            If Label3.Text = "1" Then
                ' GetSetting reads the current user's Visual Basic program settings under the
                ' application's product name, the section in Form1.Label1.Text and the given key.
                ' The product name, section and key must match the names the answer was saved
                ' under; any difference reads a different entry. The last argument "" is returned
                ' when the key does not exist. An item with no saved answer therefore shows an
                ' empty Label5, which also clears whatever the label showed before.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-1", "")
                ' The timer is switched off only after GetSetting has returned. If the read raises
                ' an exception, this line is not reached and Timer2 stays enabled, so the same
                ' lookup runs again on the next tick. Setting Enabled to False inside the Tick
                ' handler stops further ticks. Turning Timer2 back on starts another lookup with
                ' whatever Form1.ComboBox2 and Label3 hold at that time.
                Timer2.Enabled = False
            End If
            ' The Label3 literal and the number at the end of the key always go together. Here "2"
            ' reads "test-s1-2". When a branch is copied to make another, both must change.
            ' Changing only one makes that item show another item's stored answer, or leaves the
            ' new item with no branch at all.
            If Label3.Text = "2" Then
                ' The returned string replaces all of Label5's text, with no trimming or
                ' formatting. A saved empty string and a missing key both give "", so Label5
                ' cannot show which case it was. For item 2 of Test 1 with nothing saved, Label5
                ' ends up blank.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-2", "")
                ' Turning the timer off does not end this call. The remaining If statements of
                ' this block, and the three later test checks, still run. They read the same
                ' Label3 and ComboBox2 text, which this handler never writes, so none of them can
                ' match a second time in the same tick.
                Timer2.Enabled = False
            End If
            ' Label3 belongs to this form, while the selected test and the section come from
            ' Form1. The item number must already be in Label3 when the tick fires. With Test 1
            ' chosen and Label3 "3", the key read is "test-s1-3".
            If Label3.Text = "3" Then
                ' GetSetting is called afresh on each matched tick, and nothing is cached between
                ' ticks. A value saved under "test-s1-3" since the previous lookup is picked up as
                ' soon as this line runs again.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-3", "")
                Timer2.Enabled = False
            End If
            ' After a match on "4", the comparisons for "5" to "64" are still made, because
            ' nothing exits the handler early. A tick with Test 1 and Label3 "4" makes 64
            ' comparisons against Label3 in this block but only one GetSetting call.
            If Label3.Text = "4" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-4", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "5" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-5", "")
                Timer2.Enabled = False
            End If
            ' Only the matched branch touches the stored settings. Each tick therefore makes at
            ' most one GetSetting call, whichever of the 256 branches in the four blocks applies.
            ' With Label3 "6" and Test 1, the single read is "test-s1-6".
            If Label3.Text = "6" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-6", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "7" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-7", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "8" Then
                ' Form1.Label1.Text is read when this call runs, not when Timer2 was turned on. If
                ' that label changes between enabling Timer2 and the tick, item 8 of Test 1 is
                ' read from the section named by the new text.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-8", "")
                Timer2.Enabled = False
            End If
            ' After a matched tick, changing Label3 does not update Label5 by itself, because the
            ' match turned Timer2 off. If Label3 moves from "9" to "10", Label5 still shows the
            ' answer from "test-s1-9" until Timer2 is turned on again and ticks.
            If Label3.Text = "9" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-9", "")
                Timer2.Enabled = False
            End If
            ' Each test is a full-string equality, not a prefix match. Label3 "10" therefore
            ' matches only this branch and never the branch for "1", even though both start with
            ' the same character.
            If Label3.Text = "10" Then
                ' In this block every key is "test-s1-" followed by exactly the text its If tests,
                ' so Label3 "10" reads "test-s1-10". A rewrite of these branches has to keep that
                ' pairing and the limit to the exact strings "1" to "64". Any other Label3 text
                ' does no read and leaves the timer running.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-10", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "11" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-11", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "12" Then
                ' Two-digit items keep both digits in the key. Label3 "12" reads "test-s1-12",
                ' which is a different stored value from "test-s1-1" and from "test-s1-2".
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-12", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "13" Then
                ' The order of the branches does not change the result, because at most one
                ' literal can equal Label3. The order only sets how many comparisons fail before
                ' the match. For item 13, twelve fail first.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-13", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "14" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-14", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "15" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-15", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "16" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-16", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "17" Then
                ' GetSetting looks under HKEY_CURRENT_USER\Software\VB and VBA Program Settings,
                ' then a subkey named by Application.ProductName, then one named by
                ' Form1.Label1.Text, and reads the value "test-s1-17". The path is in the current
                ' user's hive, so answers saved while another Windows user was logged on are not
                ' found, and Label5 shows "".
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-17", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "18" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-18", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "19" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-19", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "20" Then
                ' Registry key and value names ignore letter case. Two Form1.Label1.Text values
                ' that differ only in case, such as "Abc" and "ABC", lead to the same section, so
                ' item 20 of Test 1 shows the same answer for both.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-20", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "21" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-21", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "22" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-22", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "23" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-23", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "24" Then
                ' The same item number reads a different key under each test. Label3 "24" gives
                ' "test-s1-24" here, but "test-s2-24", "test-s3-24" or "test-s4-24" when
                ' Form1.ComboBox2 holds "Test 2", "Test 3" or "Test 4".
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-24", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "25" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-25", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "26" Then
                ' A missing section is handled the same way as a missing key. GetSetting with a
                ' default returns that default instead of raising an error, so item 26 shows ""
                ' when nothing has been saved under the current section at all.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-26", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "27" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-27", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "28" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-28", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "29" Then
                ' Changing Form1.ComboBox2 while Label3 stays "29" does not refresh Label5 by
                ' itself. Only a tick runs this lookup, and after a matched tick Timer2 is off.
                ' The new test's answer appears only after Timer2 is turned on again.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-29", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "30" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-30", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "31" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-31", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "32" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-32", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "33" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-33", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "34" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-34", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "35" Then
                ' A matched read stops the timer even when the stored answer equals what Label5
                ' already showed. For item 35, the assignment and the timer stop happen either
                ' way.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-35", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "36" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-36", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "37" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-37", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "38" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-38", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "39" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-39", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "40" Then
                ' How soon this read happens after Timer2 is turned on depends on Timer2's
                ' Interval, because the handler does nothing between ticks. Once Label3 holds "40"
                ' and Test 1 is selected, the first tick reads "test-s1-40" and no further tick
                ' follows.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-40", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "41" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-41", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "42" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-42", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "43" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-43", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "44" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-44", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "45" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-45", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "46" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-46", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "47" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-47", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "48" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-48", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "49" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-49", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "50" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-50", "")
                ' Setting Enabled to False when it is already False has no effect. Within one
                ' tick, at most one branch in the whole handler reaches such a line, so item 50 of
                ' Test 1 turns the timer off exactly once.
                Timer2.Enabled = False
            End If
            If Label3.Text = "51" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-51", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "52" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-52", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "53" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-53", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "54" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-54", "")
                Timer2.Enabled = False
            End If
            ' Items near the end of the block go through every earlier comparison first. Label3
            ' "55" fails 54 tests before this one matches. The failed branches only compare
            ' strings and read no settings.
            If Label3.Text = "55" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-55", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "56" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-56", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "57" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-57", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "58" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-58", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "59" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-59", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "60" Then
                ' The answer for item 60 is looked up only by the value name "test-s1-60". No
                ' other item, test or section is consulted, so a missing answer is never filled in
                ' from somewhere else.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-60", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "61" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-61", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "62" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-62", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "63" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-63", "")
                Timer2.Enabled = False
            End If
            ' 64 is the highest item number with a branch in this block. The keys are spelled out
            ' per item, so supporting a higher item number needs a new branch in each of the four
            ' test blocks. Otherwise that item is never looked up and the timer keeps running.
            If Label3.Text = "64" Then
                ' This is the last read of the Test 1 block, using key "test-s1-64". A Label3 of
                ' "65" or higher falls past it. The later blocks require another ComboBox2 text,
                ' so no read happens in that tick.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s1-64", "")
                ' Label5 then holds the item 64 answer until another enabled tick with a matching
                ' item writes to it.
                Timer2.Enabled = False
            End If
        End If
        ' This uses the same pattern as the Test 1 block, with the key prefix "test-s2-". For
        ' example, Label3 "5" reads "test-s2-5". With only tests 1 to 4, the keys of different
        ' tests cannot collide, because each test's digit sits between "test-s" and the hyphen.
        If Form1.ComboBox2.Text = "Test 2" Then
            ' The Test 2 block tests the same 64 literals as Test 1. Reaching this line means the
            ' Test 1 check above has already failed in this tick. Label3 "1" here reads
            ' "test-s2-1".
            If Label3.Text = "1" Then
                ' Only the test digit differs from the matching Test 1 line: "test-s2-1" against
                ' "test-s1-1". The answers for the two tests are separate values in the same
                ' section, and an answer saved for one never shows for the other.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-1", "")
                ' The Test 3 and Test 4 checks after this block still run in this tick. They fail
                ' because ComboBox2 holds "Test 2".
                Timer2.Enabled = False
            End If
            If Label3.Text = "2" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-2", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "3" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-3", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "4" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-4", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "5" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-5", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "6" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-6", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "7" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-7", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "8" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-8", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "9" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-9", "")
                Timer2.Enabled = False
            End If
            ' Form1.Label1.Text gives the section for every branch of all four blocks. Item 10 of
            ' Test 2 and item 10 of Test 1 therefore sit side by side in one section as
            ' "test-s2-10" and "test-s1-10".
            If Label3.Text = "10" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-10", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "11" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-11", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "12" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-12", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "13" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-13", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "14" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-14", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "15" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-15", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "16" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-16", "")
                Timer2.Enabled = False
            End If
            ' Label3 is compared again for each branch rather than read once into a variable.
            ' Nothing in this handler changes Label3, so all 64 comparisons see the same text.
            ' With "17", only this branch takes effect, and it reads "test-s2-17".
            If Label3.Text = "17" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-17", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "18" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-18", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "19" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-19", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "20" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-20", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "21" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-21", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "22" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-22", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "23" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-23", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "24" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-24", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "25" Then
                ' If reading "test-s2-25" raises an exception, this assignment does not happen.
                ' Label5 keeps whatever an earlier lookup put there instead of going blank.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-25", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "26" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-26", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "27" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-27", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "28" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-28", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "29" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-29", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "30" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-30", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "31" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-31", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "32" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-32", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "33" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-33", "")
                Timer2.Enabled = False
            End If
            ' Each key is written out as text in its own branch. Renaming the stored key format
            ' therefore means editing all 256 branches. A change applied to only some of them
            ' splits one test's answers between old and new names.
            If Label3.Text = "34" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-34", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "35" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-35", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "36" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-36", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "37" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-37", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "38" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-38", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "39" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-39", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "40" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-40", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "41" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-41", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "42" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-42", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "43" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-43", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "44" Then
                ' Label5 gets exactly the stored string, so any line breaks or leading spaces in
                ' an answer come from how it was saved. Item 44 of Test 2 shows the raw text of
                ' "test-s2-44".
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-44", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "45" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-45", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "46" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-46", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "47" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-47", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "48" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-48", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "49" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-49", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "50" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-50", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "51" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-51", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "52" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-52", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "53" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-53", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "54" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-54", "")
                Timer2.Enabled = False
            End If
            ' With Test 2 selected and Label3 "55", the tick does two things: it reads
            ' "test-s2-55" into Label5 and then turns off the timer. It writes no other control,
            ' setting or form.
            If Label3.Text = "55" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-55", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "56" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-56", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "57" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-57", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "58" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-58", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "59" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-59", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "60" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-60", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "61" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-61", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "62" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-62", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "63" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-63", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "64" Then
                ' Item 64 of Test 2 reads "test-s2-64". As in the Test 1 block, this is the last
                ' literal tested. A higher item number leaves Label5 unchanged and Timer2 running.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s2-64", "")
                Timer2.Enabled = False
            End If
        End If
        ' This uses the same pattern with the prefix "test-s3-". For example, Label3 "40" reads
        ' "test-s3-40" from the section named by Form1.Label1.Text.
        If Form1.ComboBox2.Text = "Test 3" Then
            ' Reaching the Test 3 block means both earlier test checks have already failed in this
            ' tick. Label3 "1" here reads "test-s3-1".
            If Label3.Text = "1" Then
                ' The default "" is used only when the value is missing. A value that is present
                ' is shown as it is, whatever its length, even if it holds only spaces.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-1", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "2" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-2", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "3" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-3", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "4" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-4", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "5" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-5", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "6" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-6", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "7" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-7", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "8" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-8", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "9" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-9", "")
                Timer2.Enabled = False
            End If
            ' A tick with Test 3 and Label3 "10" makes four ComboBox2 comparisons, the 64 Label3
            ' comparisons of this block and one read of "test-s3-10". The Test 1, Test 2 and Test
            ' 4 blocks skip their inner comparisons.
            If Label3.Text = "10" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-10", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "11" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-11", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "12" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-12", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "13" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-13", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "14" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-14", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "15" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-15", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "16" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-16", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "17" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-17", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "18" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-18", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "19" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-19", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "20" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-20", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "21" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-21", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "22" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-22", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "23" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-23", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "24" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-24", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "25" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-25", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "26" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-26", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "27" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-27", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "28" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-28", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "29" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-29", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "30" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-30", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "31" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-31", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "32" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-32", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "33" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-33", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "34" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-34", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "35" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-35", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "36" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-36", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "37" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-37", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "38" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-38", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "39" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-39", "")
                Timer2.Enabled = False
            End If
            ' This handler only reads stored answers and never writes one. For item 40 of Test 3,
            ' Label5 can only show what is already stored under "test-s3-40" in the current
            ' section.
            If Label3.Text = "40" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-40", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "41" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-41", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "42" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-42", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "43" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-43", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "44" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-44", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "45" Then
                ' Label5 is the only place the answer is put. The handler keeps no copy in a field
                ' or variable, so the answer for "test-s3-45" can later be found only in Label5 or
                ' in the setting itself.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-45", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "46" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-46", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "47" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-47", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "48" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-48", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "49" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-49", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "50" Then
                ' With Test 3 and Label3 "51", exactly one read of "test-s3-51" happens. The timer
                ' is turned off whether or not an answer was found, so a missing answer is not
                ' retried on later ticks. This differs from an item with no branch, which keeps
                ' the timer running.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-50", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "51" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-51", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "52" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-52", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "53" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-53", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "54" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-54", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "55" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-55", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "56" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-56", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "57" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-57", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "58" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-58", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "59" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-59", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "60" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-60", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "61" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-61", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "62" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-62", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "63" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-63", "")
                Timer2.Enabled = False
            End If
            ' This is the final branch of the Test 3 block, reading "test-s3-64". The Test 4 check
            ' below then fails because ComboBox2 holds "Test 3", and the handler returns.
            If Label3.Text = "64" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s3-64", "")
                Timer2.Enabled = False
            End If
        End If
        ' This uses the same pattern with the prefix "test-s4-". It is the last test with a block,
        ' so a fifth entry in Form1.ComboBox2 would get no lookup from this handler.
        If Form1.ComboBox2.Text = "Test 4" Then
            ' The Test 4 block is checked last, so a tick with Test 4 selected first fails the
            ' three earlier test checks. Label3 "1" here reads "test-s4-1".
            If Label3.Text = "1" Then
                ' Application.ProductName is read on each call and gives the same application
                ' subkey for all four tests. The answers for Test 4 sit beside those of Tests 1 to
                ' 3 and are told apart only by section and key.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-1", "")
                ' After this line the remaining 63 comparisons of the block run and all fail,
                ' because Label3 still holds "1". The handler then ends.
                Timer2.Enabled = False
            End If
            If Label3.Text = "2" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-2", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "3" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-3", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "4" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-4", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "5" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-5", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "6" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-6", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "7" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-7", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "8" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-8", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "9" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-9", "")
                Timer2.Enabled = False
            End If
            ' Label3 "10" under Test 4 reads "test-s4-10". The four keys for item 10 across all
            ' tests differ only in the digit after "test-s", which is always 1, 2, 3 or 4.
            If Label3.Text = "10" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-10", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "11" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-11", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "12" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-12", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "13" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-13", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "14" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-14", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "15" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-15", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "16" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-16", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "17" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-17", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "18" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-18", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "19" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-19", "")
                Timer2.Enabled = False
            End If
            ' A matched tick does not reset Label3 or move on to the next item. Label3 still holds
            ' "20" after this read of "test-s4-20", because this handler never writes Label3.
            If Label3.Text = "20" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-20", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "21" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-21", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "22" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-22", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "23" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-23", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "24" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-24", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "25" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-25", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "26" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-26", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "27" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-27", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "28" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-28", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "29" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-29", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "30" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-30", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "31" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-31", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "32" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-32", "")
                Timer2.Enabled = False
            End If
            ' If Form1.Label1.Text changes after item 33 of Test 4 was shown, Label5 keeps the
            ' answer from the old section. The shown text follows the new section only after
            ' Timer2 ticks again with a matching Label3.
            If Label3.Text = "33" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-33", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "34" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-34", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "35" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-35", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "36" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-36", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "37" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-37", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "38" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-38", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "39" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-39", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "40" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-40", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "41" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-41", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "42" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-42", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "43" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-43", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "44" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-44", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "45" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-45", "")
                Timer2.Enabled = False
            End If
            ' Each branch passes a fixed key, so no text from Label3 ever becomes part of a key.
            ' Only the 64 fixed names per test can be read, whatever Label3 holds. For "46" the
            ' name is "test-s4-46".
            If Label3.Text = "46" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-46", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "47" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-47", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "48" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-48", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "49" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-49", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "50" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-50", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "51" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-51", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "52" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-52", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "53" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-53", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "54" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-54", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "55" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-55", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "56" Then
                ' The read of "test-s4-56" happens once for this selection. Showing the same item
                ' again needs Timer2 turned on again, because the next line turns it off.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-56", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "57" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-57", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "58" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-58", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "59" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-59", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "60" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-60", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "61" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-61", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "62" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-62", "")
                Timer2.Enabled = False
            End If
            If Label3.Text = "63" Then
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-63", "")
                Timer2.Enabled = False
            End If
            ' This is the last branch of the whole handler, reading "test-s4-64". Together the
            ' four blocks cover exactly 256 keys, from "test-s1-1" to "test-s4-64", and the
            ' handler reads no other name.
            If Label3.Text = "64" Then
                ' As for every item, a missing "test-s4-64" value gives "". Label5 goes blank for
                ' item 64 of Test 4 instead of keeping the previous item's answer.
                Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-s4-64", "")
                ' This ends the lookup for the current selection. The handler reaches End If and
                ' returns, and no further tick occurs until Timer2.Enabled is set to True again.
                Timer2.Enabled = False
            End If
        End If
    End Sub
End Class
