Partial Public Class Form47
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the 64 fields and the time limit for the test chosen in ComboBox1, under the section
    ''' named by Form1.Label1.Text in the per-user settings that SaveSetting writes. Each save
    ''' writes 66 keys: test-pN-1 to test-pN-64, then test-pN-Q and test-pN-C. Both checks run
    ''' before any key is written, so a rejected input leaves the stored settings unchanged.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Any runtime error raised later in this handler jumps to poinerr, which shows the
        ' time-range message. This includes a non-numeric or empty TextBox65 and an error from
        ' SaveSetting. If SaveSetting fails partway through a branch, the keys it already wrote
        ' stay written.
        On Error GoTo poinerr
        ' The time limit must be strictly greater than 0 and strictly less than 85, and fractions
        ' are allowed. For example, 84.9 and 0.5 pass, while 85 and 0 fail. CType to Double reads
        ' the text with the current culture's number format. Text that will not convert raises an
        ' error instead of returning False, so it takes the poinerr path, not the Else branch.
        ' Both conversions always run because And does not short-circuit.
        If CType(TextBox65.Text, Double) < 85 And CType(TextBox65.Text, Double) > 0 Then
            ' Only an exactly empty field is refused. A field holding just spaces passes and is
            ' stored as typed. TextBox65 is not part of this list; the time check above covers it.
            If Not TextBox1.Text = "" And Not TextBox2.Text = "" And Not TextBox3.Text = "" And Not TextBox4.Text = "" And Not TextBox5.Text = "" And Not TextBox6.Text = "" And Not TextBox7.Text = "" And Not TextBox8.Text = "" And Not TextBox9.Text = "" And Not TextBox10.Text = "" And Not TextBox11.Text = "" And Not TextBox12.Text = "" And Not TextBox13.Text = "" And Not TextBox14.Text = "" And Not TextBox15.Text = "" And Not TextBox16.Text = "" And Not TextBox17.Text = "" And Not TextBox18.Text = "" And Not TextBox19.Text = "" And Not TextBox20.Text = "" And Not TextBox21.Text = "" And Not TextBox22.Text = "" And Not TextBox23.Text = "" And Not TextBox24.Text = "" And Not TextBox25.Text = "" And Not TextBox26.Text = "" And Not TextBox27.Text = "" And Not TextBox28.Text = "" And Not TextBox29.Text = "" And Not TextBox30.Text = "" And Not TextBox31.Text = "" And Not TextBox32.Text = "" And Not TextBox33.Text = "" And Not TextBox34.Text = "" And Not TextBox35.Text = "" And Not TextBox36.Text = "" And Not TextBox37.Text = "" And Not TextBox38.Text = "" And Not TextBox39.Text = "" And Not TextBox40.Text = "" And Not TextBox41.Text = "" And Not TextBox42.Text = "" And Not TextBox43.Text = "" And Not TextBox44.Text = "" And Not TextBox45.Text = "" And Not TextBox46.Text = "" And Not TextBox47.Text = "" And Not TextBox48.Text = "" And Not TextBox49.Text = "" And Not TextBox50.Text = "" And Not TextBox51.Text = "" And Not TextBox52.Text = "" And Not TextBox53.Text = "" And Not TextBox54.Text = "" And Not TextBox55.Text = "" And Not TextBox56.Text = "" And Not TextBox57.Text = "" And Not TextBox58.Text = "" And Not TextBox59.Text = "" And Not TextBox60.Text = "" And Not TextBox61.Text = "" And Not TextBox62.Text = "" And Not TextBox63.Text = "" And Not TextBox64.Text = "" Then
                ' Exactly one of the four blocks can match, because they compare the same text to
                ' four different names. The four blocks are identical apart from the pN in the key
                ' prefix. The pairing of keys to text boxes must stay the same in all four.
                If ComboBox1.Text = "Test 1" Then
                    ' Keys 1 to 16 take TextBox1 to TextBox16 in the same order.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-1", TextBox1.Text)
                    ' Key k takes TextBox k for every k from 1 to 16, so key 2 takes TextBox2
                    ' here. SaveSetting creates a key that does not exist yet and overwrites one
                    ' that does. A second save of the same test therefore replaces each of its 66
                    ' values instead of adding new ones.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-2", TextBox2.Text)
                    ' Every call passes Application.ProductName as the application name and the
                    ' current text of Label1 on the Form1 default instance as the section. Both
                    ' are read again for each key. All 66 keys land in one section only because
                    ' nothing in this handler changes either value between calls.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-3", TextBox3.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-4", TextBox4.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-5", TextBox5.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-6", TextBox6.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-7", TextBox7.Text)
                    ' Keys are written one at a time in ascending order. For example, if the write
                    ' of key 8 raised an error, keys 1 to 7 would already hold the new text. Keys
                    ' 8 to 64, Q and C would keep their earlier values, or stay absent if this
                    ' test was never saved in this section.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-8", TextBox8.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-9", TextBox9.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-10", TextBox10.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-11", TextBox11.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-12", TextBox12.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-13", TextBox13.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-14", TextBox14.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-15", TextBox15.Text)
                    ' This is the last key of group 1, the only group that keeps its boxes in
                    ' straight order. Code that reads keys 1 to 16 back can copy them straight
                    ' into TextBox1 to TextBox16 without any mapping.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-16", TextBox16.Text)
                    ' From key 17 on, each group of sixteen keys takes its boxes in reverse order.
                    ' The box number is 32*g - 15 - k, where g is the group number counting from
                    ' 1. For example, in group 2, key 17 takes TextBox32 and key 32 takes
                    ' TextBox17. Only the key number is stored, so code that fills these boxes
                    ' back from the keys has to apply the same reversal.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-17", TextBox32.Text)
                    ' Tracing the group formula with g = 2 gives 32*2 - 15 = 49, and 49 - 18 = 31,
                    ' so key 18 takes TextBox31.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-18", TextBox31.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-19", TextBox30.Text)
                    ' Inside a reversed group, the box number falls by one each time the key
                    ' number rises by one. Key and box therefore always add up to a fixed sum for
                    ' the group: 49 in group 2, 81 in group 3 and 113 in group 4. Here 20 + 29 =
                    ' 49.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-20", TextBox29.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-21", TextBox28.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-22", TextBox27.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-23", TextBox26.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-24", TextBox25.Text)
                    ' The reversal in group 2 turns between keys 24 and 25, which take TextBox25
                    ' and TextBox24. Because 49 is odd, no key in this group can take the box with
                    ' its own number, so any key whose number equals its box number breaks the
                    ' pattern.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-25", TextBox24.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-26", TextBox23.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-27", TextBox22.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-28", TextBox21.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-29", TextBox20.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-30", TextBox19.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-31", TextBox18.Text)
                    ' Group 2 ends here. Across keys 17 to 32, each of TextBox17 to TextBox32 is
                    ' used exactly once. The group only reorders its own sixteen boxes and takes
                    ' none from another group.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-32", TextBox17.Text)
                    ' In group 3 the box number is 81 minus the key number. Key 33 takes TextBox48
                    ' and key 48 takes TextBox33.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-33", TextBox48.Text)
                    ' The 81 for group 3 is the g = 3 case of 32*g - 15. Here 81 - 34 = 47, so key
                    ' 34 takes TextBox47.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-34", TextBox47.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-35", TextBox46.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-36", TextBox45.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-37", TextBox44.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-38", TextBox43.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-39", TextBox42.Text)
                    ' Group 3 turns between keys 40 and 41, which take TextBox41 and TextBox40. As
                    ' in group 2, the fixed sum of 81 is odd, so no key here takes its own box
                    ' number.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-40", TextBox41.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-41", TextBox40.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-42", TextBox39.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-43", TextBox38.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-44", TextBox37.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-45", TextBox36.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-46", TextBox35.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-47", TextBox34.Text)
                    ' Key 48 takes TextBox33, since 81 - 48 = 33. This closes group 3, having used
                    ' TextBox33 to TextBox48 once each.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-48", TextBox33.Text)
                    ' In group 4 the box number is 113 minus the key number. Key 49 takes
                    ' TextBox64 and key 64 takes TextBox49.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-49", TextBox64.Text)
                    ' The 113 for group 4 is 32*4 - 15. Tracing it, 113 - 50 = 63, so key 50 takes
                    ' TextBox63.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-50", TextBox63.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-51", TextBox62.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-52", TextBox61.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-53", TextBox60.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-54", TextBox59.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-55", TextBox58.Text)
                    ' Group 4 turns between keys 56 and 57, which take TextBox57 and TextBox56.
                    ' With the odd sum of 113, no key here keeps its own box number.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-56", TextBox57.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-57", TextBox56.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-58", TextBox55.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-59", TextBox54.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-60", TextBox53.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-61", TextBox52.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-62", TextBox51.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-63", TextBox50.Text)
                    ' After key 64, every box from TextBox1 to TextBox64 has been written exactly
                    ' once. Each field that passed the empty check is therefore stored under
                    ' exactly one key of this test.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-64", TextBox49.Text)
                    ' Every save writes the fixed text "ne" here, replacing whatever value this
                    ' key held before.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-Q", "ne")
                    ' This stores the raw text of the time field, not the Double checked above.
                    ' The user's formatting is kept, for example "30,5" or " 30".
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p1-C", TextBox65.Text)
                End If
                ' This block uses the same layout and box reversal as Test 1, under the test-p2
                ' prefix.
                If ComboBox1.Text = "Test 2" Then
                    ' Test 2 writes to the same section as Test 1, only under the test-p2 prefix.
                    ' The four tests of one section sit side by side, and saving one test writes
                    ' none of the other three tests' keys.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-1", TextBox1.Text)
                    ' Keys 1 to 16 of Test 2 take TextBox1 to TextBox16 straight, just as in Test
                    ' 1. Key 2 takes TextBox2.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-2", TextBox2.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-3", TextBox3.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-4", TextBox4.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-5", TextBox5.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-6", TextBox6.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-7", TextBox7.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-8", TextBox8.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-9", TextBox9.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-10", TextBox10.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-11", TextBox11.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-12", TextBox12.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-13", TextBox13.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-14", TextBox14.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-15", TextBox15.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-16", TextBox16.Text)
                    ' The reversed groups start here for Test 2. Key 17 takes TextBox32, matching
                    ' Test 1 key for key. A change to one key-to-box pair in any block has to be
                    ' made in all four blocks, or the same box would be stored under a different
                    ' key number depending on the test.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-17", TextBox32.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-18", TextBox31.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-19", TextBox30.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-20", TextBox29.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-21", TextBox28.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-22", TextBox27.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-23", TextBox26.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-24", TextBox25.Text)
                    ' Key 25 takes TextBox24, since 49 - 25 = 24, the same pair as in Test 1.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-25", TextBox24.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-26", TextBox23.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-27", TextBox22.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-28", TextBox21.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-29", TextBox20.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-30", TextBox19.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-31", TextBox18.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-32", TextBox17.Text)
                    ' Group 3 of Test 2 begins. Key 33 takes TextBox48, since 81 - 33 = 48.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-33", TextBox48.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-34", TextBox47.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-35", TextBox46.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-36", TextBox45.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-37", TextBox44.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-38", TextBox43.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-39", TextBox42.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-40", TextBox41.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-41", TextBox40.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-42", TextBox39.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-43", TextBox38.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-44", TextBox37.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-45", TextBox36.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-46", TextBox35.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-47", TextBox34.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-48", TextBox33.Text)
                    ' Group 4 of Test 2 begins. Key 49 takes TextBox64, since 113 - 49 = 64.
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
                    ' Key 64 takes TextBox49, the last value key of Test 2.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-64", TextBox49.Text)
                    ' Q is written only after all 64 value keys. If a write fails earlier in this
                    ' block, Q keeps whatever it held before this save.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-Q", "ne")
                    ' C is the last key written for Test 2. A time typed as "30" is stored as the
                    ' text "30", exactly as it sits in TextBox65.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p2-C", TextBox65.Text)
                End If
                ' This block uses the same layout and box reversal as Test 1, under the test-p3
                ' prefix.
                If ComboBox1.Text = "Test 3" Then
                    ' Test 3 uses the test-p3 prefix in the same section. Saving it writes none of
                    ' the keys of Tests 1, 2 or 4.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-1", TextBox1.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-2", TextBox2.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-3", TextBox3.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-4", TextBox4.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-5", TextBox5.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-6", TextBox6.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-7", TextBox7.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-8", TextBox8.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-9", TextBox9.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-10", TextBox10.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-11", TextBox11.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-12", TextBox12.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-13", TextBox13.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-14", TextBox14.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-15", TextBox15.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-16", TextBox16.Text)
                    ' Key 17 of Test 3 takes TextBox32, where the reversed groups start, keeping
                    ' the same pairing as the other blocks.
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
                    ' Group 3 of Test 3 begins. Key 33 takes TextBox48, since 81 - 33 = 48.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-33", TextBox48.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-34", TextBox47.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-35", TextBox46.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-36", TextBox45.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-37", TextBox44.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-38", TextBox43.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-39", TextBox42.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-40", TextBox41.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-41", TextBox40.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-42", TextBox39.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-43", TextBox38.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-44", TextBox37.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-45", TextBox36.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-46", TextBox35.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-47", TextBox34.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-48", TextBox33.Text)
                    ' Group 4 of Test 3 begins. Key 49 takes TextBox64, since 113 - 49 = 64.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-49", TextBox64.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-50", TextBox63.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-51", TextBox62.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-52", TextBox61.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-53", TextBox60.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-54", TextBox59.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-55", TextBox58.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-56", TextBox57.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-57", TextBox56.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-58", TextBox55.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-59", TextBox54.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-60", TextBox53.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-61", TextBox52.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-62", TextBox51.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-63", TextBox50.Text)
                    ' Key 64 takes TextBox49, so every one of the 64 boxes has now been written
                    ' once for Test 3.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-64", TextBox49.Text)
                    ' As in the other blocks, Q is written after the value keys, so a failure
                    ' earlier in this block leaves its old value in place.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-Q", "ne")
                    ' The raw time text is stored last, after all the other keys of Test 3.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p3-C", TextBox65.Text)
                End If
                ' This block uses the same layout and box reversal as Test 1, under the test-p4
                ' prefix.
                If ComboBox1.Text = "Test 4" Then
                    ' Test 4 uses the test-p4 prefix in the same section. Saving it writes none of
                    ' the keys of Tests 1 to 3.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-1", TextBox1.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-2", TextBox2.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-3", TextBox3.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-4", TextBox4.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-5", TextBox5.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-6", TextBox6.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-7", TextBox7.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-8", TextBox8.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-9", TextBox9.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-10", TextBox10.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-11", TextBox11.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-12", TextBox12.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-13", TextBox13.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-14", TextBox14.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-15", TextBox15.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-16", TextBox16.Text)
                    ' Key 17 of Test 4 takes TextBox32, where the reversed groups start.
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
                    ' Group 3 of Test 4 begins. Key 33 takes TextBox48, since 81 - 33 = 48.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-33", TextBox48.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-34", TextBox47.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-35", TextBox46.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-36", TextBox45.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-37", TextBox44.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-38", TextBox43.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-39", TextBox42.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-40", TextBox41.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-41", TextBox40.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-42", TextBox39.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-43", TextBox38.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-44", TextBox37.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-45", TextBox36.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-46", TextBox35.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-47", TextBox34.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-48", TextBox33.Text)
                    ' Group 4 of Test 4 begins. Key 49 takes TextBox64, since 113 - 49 = 64.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-49", TextBox64.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-50", TextBox63.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-51", TextBox62.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-52", TextBox61.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-53", TextBox60.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-54", TextBox59.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-55", TextBox58.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-56", TextBox57.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-57", TextBox56.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-58", TextBox55.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-59", TextBox54.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-60", TextBox53.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-61", TextBox52.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-62", TextBox51.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-63", TextBox50.Text)
                    ' Key 64 takes TextBox49, the last value key of Test 4.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-64", TextBox49.Text)
                    ' Q is written after the 64 value keys here too, holding the same fixed text
                    ' as in the other tests.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-Q", "ne")
                    ' The raw time text closes the Test 4 block, just as C closes each of the
                    ' other three.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-p4-C", TextBox65.Text)
                End If
                ' This message appears when both checks passed and the combo box text matched one
                ' of the four names, so that test was written.
                If ComboBox1.Text = "Test 1" Or ComboBox1.Text = "Test 2" Or ComboBox1.Text = "Test 3" Or ComboBox1.Text = "Test 4" Then
                    ' This condition repeats the four names tested by the blocks above, so a name
                    ' added to or changed in one place has to change in both. When ComboBox1 holds
                    ' any other text, no block runs, no key is written and no message appears. The
                    ' click then ends quietly through the Exit Sub that follows the checks.
                    MsgBox("Konfigurace byla úspěšně uložena.", MsgBoxStyle.Information)
                End If
            Else
                ' No key has been written when this message shows, because the fields are checked
                ' before any branch runs.
                MsgBox("Nejdříve musíte vyplnit všechna textová pole.", MsgBoxStyle.Critical)
                ' Returning here ends the click with only this one message shown. Control never
                ' reaches poinerr on this path, because no error was raised.
                Exit Sub
            End If
        Else
            ' This covers only values that converted to a number but fall outside the range. Text
            ' that will not convert shows the same message from poinerr.
            MsgBox("Doba testování musí být zadaná v rozmezí od 1 do 84 sekund.", MsgBoxStyle.Critical)
            ' This is the end of the range-failure path. The handler leaves right after this
            ' single message, without writing any key and without passing through poinerr.
            Exit Sub
        End If
        ' This Exit Sub keeps the success path from running on into poinerr and showing an error
        ' message after a successful save.
        Exit Sub
' Reached only through On Error, never by falling through from the code above.
poinerr:
        ' The text matches the range message at the Else above, so the user sees one message for
        ' bad time input whether it failed the range check or the conversion.
        MsgBox("Doba testování musí být zadaná v rozmezí od 1 do 84 sekund.", MsgBoxStyle.Critical)
        ' Leaving the Sub from the handler also clears the error state set by On Error. The next
        ' click starts fresh and reaches poinerr again only if one of its own statements fails.
        Exit Sub
    End Sub

End Class
