' Validates and stores one of four test configurations from this window into per-user settings
' through SaveSetting, which keeps its values in the registry under the current user's VB and VBA
' Program Settings key. The single handler runs when Button3 is clicked. It first checks that
' TextBox65 holds a number above 0 and below 85, then that all of TextBox1 to TextBox64 are
' non-empty, and only then writes anything. ComboBox1's text picks which of four key sets,
' "test-s1" to "test-s4", receives the 64 box values plus two extra keys, and Form1.Label1's text
' names the settings section. Any runtime error in the handler, including a non-numeric TextBox65,
' ends at one error label that shows the range message.
Partial Public Class Form43
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns nothing; its only effects are SaveSetting writes and message boxes. The checks are
    ''' nested: the range test on TextBox65 guards the emptiness test, which guards the writes. A
    ''' failed range test therefore never reaches the emptiness check, and a failed check of either
    ''' kind saves nothing.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Unstructured error handling covers the whole method. Any error raised below, whether
        ' from converting TextBox65 to a number or from a SaveSetting call, jumps to the chyba
        ' label. There is no Resume, so the method ends there: keys already written in a block
        ' stay stored and the remaining keys of that block are not written.
        On Error GoTo chyba
        ' TextBox65.Text is a String compared with numeric literals, so VB converts it to a Double
        ' for each comparison. Text that cannot be converted, such as an empty box or letters,
        ' raises an error that lands in chyba. And does not short-circuit, so both comparisons
        ' always run. Worked values: "30" and "84" pass, "85" fails because 85 < 85 is false, and
        ' "0" or "-5" fail the > 0 test. Those numeric failures take the Else branch below, not
        ' the error path.
        If TextBox65.Text < 85 And TextBox65.Text > 0 Then

            ' Requires each of TextBox1 through TextBox64 to be non-empty. TextBox65 is not in the
            ' list because the range test above already sends an empty value to the error path.
            ' Only empty strings fail: a box holding just a space counts as filled, and the
            ' contents are not checked for being numbers. And evaluates all 64 comparisons even
            ' after one of them fails.
            If (TextBox1.Text <> "") And (TextBox2.Text <> "") And (TextBox3.Text <> "") And (TextBox4.Text <> "") And (TextBox5.Text <> "") And (TextBox6.Text <> "") And (TextBox7.Text <> "") And (TextBox8.Text <> "") And (TextBox9.Text <> "") And (TextBox10.Text <> "") And (TextBox11.Text <> "") And (TextBox12.Text <> "") And (TextBox13.Text <> "") And (TextBox14.Text <> "") And (TextBox15.Text <> "") And (TextBox16.Text <> "") And (TextBox17.Text <> "") And (TextBox18.Text <> "") And (TextBox19.Text <> "") And (TextBox20.Text <> "") And (TextBox21.Text <> "") And (TextBox22.Text <> "") And (TextBox23.Text <> "") And (TextBox24.Text <> "") And (TextBox25.Text <> "") And (TextBox26.Text <> "") And (TextBox27.Text <> "") And (TextBox28.Text <> "") And (TextBox29.Text <> "") And (TextBox30.Text <> "") And (TextBox31.Text <> "") And (TextBox32.Text <> "") And (TextBox33.Text <> "") And (TextBox34.Text <> "") And (TextBox35.Text <> "") And (TextBox36.Text <> "") And (TextBox37.Text <> "") And (TextBox38.Text <> "") And (TextBox39.Text <> "") And (TextBox40.Text <> "") And (TextBox41.Text <> "") And (TextBox42.Text <> "") And (TextBox43.Text <> "") And (TextBox44.Text <> "") And (TextBox45.Text <> "") And (TextBox46.Text <> "") And (TextBox47.Text <> "") And (TextBox48.Text <> "") And (TextBox49.Text <> "") And (TextBox50.Text <> "") And (TextBox51.Text <> "") And (TextBox52.Text <> "") And (TextBox53.Text <> "") And (TextBox54.Text <> "") And (TextBox55.Text <> "") And (TextBox56.Text <> "") And (TextBox57.Text <> "") And (TextBox58.Text <> "") And (TextBox59.Text <> "") And (TextBox60.Text <> "") And (TextBox61.Text <> "") And (TextBox62.Text <> "") And (TextBox63.Text <> "") And (TextBox64.Text <> "") Then

                ' First test block. ComboBox1.Text must equal the literal exactly, and the four If
                ' blocks test distinct strings, so at most one block runs per click. Each block
                ' writes 66 keys: 64 numbered box values, the Q key with a constant and the C key
                ' with TextBox65's text. SaveSetting overwrites existing keys of the same name, so
                ' saving again replaces the earlier configuration for that test and section.
                If ComboBox1.Text = "Test 1" Then
                    ' Application.ProductName is the settings application name and
                    ' Form1.Label1.Text is the section, so the same test saved while Label1 shows
                    ' different text goes to a different section. Keys 1 to 16 take TextBox1 to
                    ' TextBox16 in the same order, so key k holds TextBoxk for this first group of
                    ' sixteen.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-1", TextBox1.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-2", TextBox2.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-3", TextBox3.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-4", TextBox4.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-5", TextBox5.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-6", TextBox6.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-7", TextBox7.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-8", TextBox8.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-9", TextBox9.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-10", TextBox10.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-11", TextBox11.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-12", TextBox12.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-13", TextBox13.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-14", TextBox14.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-15", TextBox15.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-16", TextBox16.Text)
                    ' From key 17 the order reverses within each group of sixteen. Keys 17 to 32
                    ' take TextBox32 down to TextBox17, so key k reads TextBox(49 - k); for
                    ' example, key 20 is written from TextBox29. Any code that reads these keys
                    ' back into the boxes must use the same mapping, or values would land in other
                    ' boxes.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-17", TextBox32.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-18", TextBox31.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-19", TextBox30.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-20", TextBox29.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-21", TextBox28.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-22", TextBox27.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-23", TextBox26.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-24", TextBox25.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-25", TextBox24.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-26", TextBox23.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-27", TextBox22.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-28", TextBox21.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-29", TextBox20.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-30", TextBox19.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-31", TextBox18.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-32", TextBox17.Text)
                    ' Keys 33 to 48 take TextBox48 down to TextBox33, so key k reads TextBox(81 -
                    ' k); key 40, for instance, is written from TextBox41.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-33", TextBox48.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-34", TextBox47.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-35", TextBox46.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-36", TextBox45.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-37", TextBox44.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-38", TextBox43.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-39", TextBox42.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-40", TextBox41.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-41", TextBox40.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-42", TextBox39.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-43", TextBox38.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-44", TextBox37.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-45", TextBox36.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-46", TextBox35.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-47", TextBox34.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-48", TextBox33.Text)
                    ' Keys 49 to 64 take TextBox64 down to TextBox49, so key k reads TextBox(113 -
                    ' k), and key 64 closes the group with TextBox49. Across the four groups, each
                    ' of the 64 boxes is written exactly once.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-49", TextBox64.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-50", TextBox63.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-51", TextBox62.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-52", TextBox61.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-53", TextBox60.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-54", TextBox59.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-55", TextBox58.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-56", TextBox57.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-57", TextBox56.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-58", TextBox55.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-59", TextBox54.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-60", TextBox53.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-61", TextBox52.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-62", TextBox51.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-63", TextBox50.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-64", TextBox49.Text)
                    ' The Q key gets the fixed literal "ne" on every save, whatever the boxes
                    ' hold, so each save sets it to that value for this test and section.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-Q", "ne")
                    ' The C key stores TextBox65's raw text as typed, for example "30", not the
                    ' Double that the range check produced. Whatever passed that check is exactly
                    ' what ends up stored.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s1-C", TextBox65.Text)
                End If

                ' Second test block, with the same 66-key layout and box order as the first but
                ' under the "test-s2" prefix. Each test has its own prefix, so saving one test
                ' leaves the other three tests' keys in the same section untouched.
                If ComboBox1.Text = "Test 2" Then
                    ' Keys 1 to 16 again follow TextBox1 to TextBox16 directly.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-1", TextBox1.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-2", TextBox2.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-3", TextBox3.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-4", TextBox4.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-5", TextBox5.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-6", TextBox6.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-7", TextBox7.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-8", TextBox8.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-9", TextBox9.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-10", TextBox10.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-11", TextBox11.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-12", TextBox12.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-13", TextBox13.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-14", TextBox14.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-15", TextBox15.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-16", TextBox16.Text)
                    ' Reversed group: key k from 17 to 32 reads TextBox(49 - k), so key 17 gets
                    ' TextBox32 and key 32 gets TextBox17.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-17", TextBox32.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-18", TextBox31.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-19", TextBox30.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-20", TextBox29.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-21", TextBox28.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-22", TextBox27.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-23", TextBox26.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-24", TextBox25.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-25", TextBox24.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-26", TextBox23.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-27", TextBox22.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-28", TextBox21.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-29", TextBox20.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-30", TextBox19.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-31", TextBox18.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-32", TextBox17.Text)
                    ' Key k from 33 to 48 reads TextBox(81 - k); key 33 gets TextBox48 and key 48
                    ' gets TextBox33.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-33", TextBox48.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-34", TextBox47.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-35", TextBox46.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-36", TextBox45.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-37", TextBox44.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-38", TextBox43.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-39", TextBox42.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-40", TextBox41.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-41", TextBox40.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-42", TextBox39.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-43", TextBox38.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-44", TextBox37.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-45", TextBox36.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-46", TextBox35.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-47", TextBox34.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-48", TextBox33.Text)
                    ' Key k from 49 to 64 reads TextBox(113 - k); key 49 gets TextBox64 and key 64
                    ' gets TextBox49.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-49", TextBox64.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-50", TextBox63.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-51", TextBox62.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-52", TextBox61.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-53", TextBox60.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-54", TextBox59.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-55", TextBox58.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-56", TextBox57.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-57", TextBox56.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-58", TextBox55.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-59", TextBox54.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-60", TextBox53.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-61", TextBox52.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-62", TextBox51.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-63", TextBox50.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-64", TextBox49.Text)
                    ' The Q key gets the same fixed literal as in the first block, written on each
                    ' save of this test.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-Q", "ne")
                    ' The C key gets the raw TextBox65 text and is written after the 64 box
                    ' values. If an earlier SaveSetting in this block raised an error, this line
                    ' is never reached.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s2-C", TextBox65.Text)
                End If

                ' Third test block, identical to the first two apart from the "test-s3" prefix. A
                ' change to the box-to-key order has to be repeated in all four blocks to keep
                ' them consistent.
                If ComboBox1.Text = "Test 3" Then
                    ' Straight mapping for keys 1 to 16.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-1", TextBox1.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-2", TextBox2.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-3", TextBox3.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-4", TextBox4.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-5", TextBox5.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-6", TextBox6.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-7", TextBox7.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-8", TextBox8.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-9", TextBox9.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-10", TextBox10.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-11", TextBox11.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-12", TextBox12.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-13", TextBox13.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-14", TextBox14.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-15", TextBox15.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-16", TextBox16.Text)
                    ' Keys 17 to 32 read TextBox32 down to TextBox17; key 24, for instance, comes
                    ' from TextBox25 (49 - 24).
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-17", TextBox32.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-18", TextBox31.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-19", TextBox30.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-20", TextBox29.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-21", TextBox28.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-22", TextBox27.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-23", TextBox26.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-24", TextBox25.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-25", TextBox24.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-26", TextBox23.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-27", TextBox22.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-28", TextBox21.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-29", TextBox20.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-30", TextBox19.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-31", TextBox18.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-32", TextBox17.Text)
                    ' Keys 33 to 48 read TextBox48 down to TextBox33; key 36, for instance, comes
                    ' from TextBox45 (81 - 36).
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-33", TextBox48.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-34", TextBox47.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-35", TextBox46.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-36", TextBox45.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-37", TextBox44.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-38", TextBox43.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-39", TextBox42.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-40", TextBox41.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-41", TextBox40.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-42", TextBox39.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-43", TextBox38.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-44", TextBox37.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-45", TextBox36.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-46", TextBox35.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-47", TextBox34.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-48", TextBox33.Text)
                    ' Keys 49 to 64 read TextBox64 down to TextBox49; key 55, for instance, comes
                    ' from TextBox58 (113 - 55).
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-49", TextBox64.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-50", TextBox63.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-51", TextBox62.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-52", TextBox61.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-53", TextBox60.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-54", TextBox59.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-55", TextBox58.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-56", TextBox57.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-57", TextBox56.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-58", TextBox55.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-59", TextBox54.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-60", TextBox53.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-61", TextBox52.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-62", TextBox51.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-63", TextBox50.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-64", TextBox49.Text)
                    ' The Q key gets the same fixed literal as in the other test blocks.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-Q", "ne")
                    ' The C key gets TextBox65's text, the value that was range-checked at the
                    ' start of the method.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s3-C", TextBox65.Text)
                End If

                ' Fourth and last test block, under the "test-s4" prefix. If ComboBox1.Text
                ' matches none of the four literals, for example because it is empty or holds
                ' other typed text, no block runs. In that case the click saves nothing even
                ' though both checks passed.
                If ComboBox1.Text = "Test 4" Then
                    ' Keys 1 to 16 come from TextBox1 to TextBox16 in order.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-1", TextBox1.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-2", TextBox2.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-3", TextBox3.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-4", TextBox4.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-5", TextBox5.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-6", TextBox6.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-7", TextBox7.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-8", TextBox8.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-9", TextBox9.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-10", TextBox10.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-11", TextBox11.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-12", TextBox12.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-13", TextBox13.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-14", TextBox14.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-15", TextBox15.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-16", TextBox16.Text)
                    ' Keys 17 to 32 come from TextBox32 down to TextBox17 (key k from TextBox(49 -
                    ' k)).
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-17", TextBox32.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-18", TextBox31.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-19", TextBox30.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-20", TextBox29.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-21", TextBox28.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-22", TextBox27.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-23", TextBox26.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-24", TextBox25.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-25", TextBox24.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-26", TextBox23.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-27", TextBox22.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-28", TextBox21.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-29", TextBox20.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-30", TextBox19.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-31", TextBox18.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-32", TextBox17.Text)
                    ' Keys 33 to 48 come from TextBox48 down to TextBox33 (key k from TextBox(81 -
                    ' k)).
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-33", TextBox48.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-34", TextBox47.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-35", TextBox46.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-36", TextBox45.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-37", TextBox44.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-38", TextBox43.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-39", TextBox42.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-40", TextBox41.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-41", TextBox40.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-42", TextBox39.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-43", TextBox38.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-44", TextBox37.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-45", TextBox36.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-46", TextBox35.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-47", TextBox34.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-48", TextBox33.Text)
                    ' Keys 49 to 64 come from TextBox64 down to TextBox49 (key k from TextBox(113
                    ' - k)).
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-49", TextBox64.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-50", TextBox63.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-51", TextBox62.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-52", TextBox61.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-53", TextBox60.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-54", TextBox59.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-55", TextBox58.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-56", TextBox57.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-57", TextBox56.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-58", TextBox55.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-59", TextBox54.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-60", TextBox53.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-61", TextBox52.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-62", TextBox51.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-63", TextBox50.Text)
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-64", TextBox49.Text)
                    ' The Q key gets the fixed literal, as in the other blocks.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-Q", "ne")
                    ' The C key is the last write of this block; reaching it means all 66 keys of
                    ' the fourth test were stored.
                    SaveSetting(Application.ProductName, Form1.Label1.Text, "test-s4-C", TextBox65.Text)
                End If

                ' Shown when both checks pass and ComboBox1.Text matched one of the four tests.
                ' If it matched none, no key was written and this message is not shown.
                If ComboBox1.Text = "Test 1" Or ComboBox1.Text = "Test 2" Or ComboBox1.Text = "Test 3" Or ComboBox1.Text = "Test 4" Then
                    ' Reached only after the matching block finished all its writes, because any
                    ' SaveSetting error would have jumped to chyba first. This confirmation
                    ' therefore means the full set of 66 keys for the chosen test was written.
                    MsgBox("Konfigurace byla úspěšně uložena.", MsgBoxStyle.Information, Nothing)
                End If
            Else
                ' Shown when the range test passed but at least one of the 64 boxes is empty.
                ' Nothing has been written at this point, so previously saved values stay as they
                ' were.
                MsgBox("Nejdříve musíte vyplnit všechna textová pole.", MsgBoxStyle.Critical, Nothing)
            End If
        Else
            ' Shown when TextBox65 converted to a number but fell outside the accepted range, for
            ' example 0 or 85. No keys are written on this path.
            MsgBox("Doba testování musí být zadaná v rozmezí od 1 do 84 sekund.", MsgBoxStyle.Critical, Nothing)
        End If
        ' Exit Sub keeps the normal path from running on into the chyba label below, which would
        ' otherwise show the error message after every click.
        Exit Sub
' Target of the On Error GoTo above; execution arrives here only when an error was raised earlier
' in the method.
chyba:
        ' Every error reaching this label, whether from converting TextBox65 or from a SaveSetting
        ' call, produces the same text as the out-of-range branch. The method then ends without
        ' retrying any write.
        MsgBox("Doba testování musí být zadaná v rozmezí od 1 do 84 sekund.", MsgBoxStyle.Critical, Nothing)

    End Sub

End Class
