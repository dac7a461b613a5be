Partial Public Class Form48
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Runs on every tick of Timer2. When the chosen test and the question number match a branch,
	''' it copies one saved answer for the current pupil into Label5 and switches the timer off.
	''' That makes the lookup one-shot: every matching branch disables Timer2, so at most one read
	''' happens each time the timer is started. When nothing matches, the handler changes nothing
	''' and leaves the timer enabled, so the same checks repeat on every later tick until the inputs
	''' match.
	''' </summary>
	Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
		' The test name is compared as whole text against "Test 1" to "Test 4". Any other
		' selection, including an empty one, falls through all four blocks: no answer is loaded
		' and the timer is not stopped. The four blocks are separate If statements rather than
		' ElseIf, but nothing inside them changes the combo text, so only one block can run on a
		' given tick.
		If Form1.ComboBox1.Text = "Test 1" Then
			' Label3 must hold the question number as plain decimal text from "1" to "64". A value
			' such as "01", " 1" or "65" matches no branch, which leaves Label5 as it was and
			' keeps the timer running. Nothing in a branch changes Label3, so at most one of the
			' 64 branches fires. The others are still compared and skipped.
			If Label3.Text = "1" Then
				' GetSetting reads the per-user store used by the Visual Basic settings functions,
				' under HKEY_CURRENT_USER\Software\VB and VBA Program Settings. The product name
				' is the application, the text of Form1.Label1 is the section, and the key is
				' built from test and question. Because the section is the current pupil, each
				' pupil has a separate set of answers. A missing key returns the default "", which
				' clears Label5 rather than leaving an earlier answer on screen.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-1", "")
				' The timer is switched off only after the read. If GetSetting throws, for example
				' because the pupil name in Form1.Label1 is empty, this line is never reached and
				' the same failing lookup runs again on the next tick. Disabling here instead of
				' at the end of the method gives the same result, because no later branch can
				' match the same question.
				Timer2.Enabled = False
			End If
			' Keys follow the pattern "test-p" + test number + "-" + question number. For Test 1,
			' question 2 the key is "test-p1-2". A key has to be spelled exactly like the one the
			' answer was saved under, because a different spelling gives back "" without any
			' error.
			If Label3.Text = "2" Then
				' Application.ProductName comes from the assembly's product attribute and names
				' the registry subkey. If the product is renamed, the lookups move to a different
				' subkey, and answers saved under the old name are no longer found.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-2", "")
				' Disabling here only affects later ticks. The rest of this call still runs: for
				' question 2 it tests the remaining 62 question conditions of the Test 1 block,
				' then the three other test names, before it returns.
				Timer2.Enabled = False
			End If
			' Traced for Test 1 and question 3: the conditions for "1" and "2" are false, this one
			' is true, and the lookup below uses the key "test-p1-3" in the section named by the
			' pupil.
			If Label3.Text = "3" Then
				' The string that GetSetting returns goes into Label5 unchanged, with no trimming
				' or conversion. Spaces or line breaks stored with the answer show exactly as they
				' were saved.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-3", "")
				' Enabled is now False, yet this call still compares Label3 with "4" through "64".
				' All 61 of those comparisons fail, so Label5 keeps the value just loaded.
				Timer2.Enabled = False
			End If
			' Question numbers contain only digits, so the Option Compare setting cannot change
			' which of these branches matches. It can only affect the test-name comparisons, which
			' contain letters.
			If Label3.Text = "4" Then
				' Form1.Label1.Text is read inside the branch. If the pupil name on Form1 changes
				' while the timer is still waiting for a match, the tick that finally matches uses
				' the new name.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-4", "")
				' Setting Enabled to False stops the timer just as calling Stop would. The handler
				' never sets it back to True, so it does not resume on its own.
				Timer2.Enabled = False
			End If
			' Question 5 of Test 1 maps to "test-p1-5". The number in the key is a literal written
			' into this branch, not text taken from Label3, so each condition and its key have to
			' be kept in step by hand.
			If Label3.Text = "5" Then
				' Every matching tick reads the store again, with no caching. An answer saved
				' under this key after an earlier lookup shows up the next time the timer runs and
				' this question is current.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-5", "")
				' An answer saved as an empty string and a key that was never written both give ""
				' here, so Label5 looks the same in both cases.
				Timer2.Enabled = False
			End If
			' The conditions exclude each other, so the order of the branches does not affect
			' which one runs. A branch could move anywhere in the block and would still match only
			' its own number.
			If Label3.Text = "6" Then
				' Only one branch's lookup runs per matching tick, so Form1.Label1.Text and the
				' settings store are each read at most once per tick, even though every branch
				' names them.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-6", "")
				Timer2.Enabled = False
			End If
			' If Label3 holds "7" but the combo text is "Test 2", this whole block is skipped. The
			' same question is then looked up further down with the key "test-p2-7".
			If Label3.Text = "7" Then
				' Every GetSetting call in the handler passes the same product name and the same
				' pupil section. Only the key string differs from branch to branch.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-7", "")
				Timer2.Enabled = False
			End If
			' Label3.Text is read again for each condition rather than stored once in a variable.
			' In the matching block that is 64 reads per tick, whether or not an earlier branch
			' has already matched.
			If Label3.Text = "8" Then
				' Label5 is the only control this handler writes. Label3, Form1.ComboBox1 and
				' Form1.Label1 are only read here and are never changed.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-8", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "9" Then
				' The key for "9" ends in a single digit, "test-p1-9". From question 10 on, each
				' key is one character longer, with the number written exactly as in its
				' condition.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-9", "")
				Timer2.Enabled = False
			End If
			' Matching compares whole strings, not prefixes. So "10" reaches only this branch and
			' never the "1" branch, even though both start with the same digit.
			If Label3.Text = "10" Then
				' Two-digit questions use the same pattern with no padding. Question 10 of Test 1
				' reads "test-p1-10", not "test-p1-010".
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-10", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "11" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-11", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "12" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-12", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "13" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-13", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "14" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-14", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "15" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-15", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "16" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-16", "")
				Timer2.Enabled = False
			End If
			' Label5 shows whatever answer text was stored. This handler does not compare it with
			' anything or mark it; it only displays it.
			If Label3.Text = "17" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-17", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "18" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-18", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "19" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-19", "")
				Timer2.Enabled = False
			End If
			' Control reaches the lookup below only when the combo reads exactly "Test 1" and
			' Label3 reads exactly "20". For any other pair of texts this GetSetting is not
			' called.
			If Label3.Text = "20" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-20", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "21" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-21", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "22" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-22", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "23" Then
				' For Label3 "23" the key passed is "test-p1-23". The section is Form1.Label1.Text
				' exactly as shown, so a pupil name spelled differently, beyond letter case, names
				' a different section with its own answers.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-23", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "24" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-24", "")
				Timer2.Enabled = False
			End If
			' The sender and e parameters are never used. Each tick is decided only by the three
			' control texts, so two ticks with the same texts request the same key.
			If Label3.Text = "25" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-25", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "26" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-26", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "27" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-27", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "28" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-28", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "29" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-29", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "30" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-30", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "31" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-31", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "32" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-32", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "33" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-33", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "34" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-34", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "35" Then
				' How soon the answer for question 35 appears after Label3 changes depends on
				' Timer2's interval, which this handler neither sets nor changes.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-35", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "36" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-36", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "37" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-37", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "38" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-38", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "39" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-39", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "40" Then
				' Question 40 of Test 1 reads "test-p1-40". With Label3 at "40", the comparisons
				' for "1" through "39" have all failed before this one, and the 24 after it fail
				' as well.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-40", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "41" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-41", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "42" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-42", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "43" Then
				' The handler keeps no state of its own between ticks. Whatever it does on a tick
				' comes from the control texts at that moment and from the Enabled flag of Timer2.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-43", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "44" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-44", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "45" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-45", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "46" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-46", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "47" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-47", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "48" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-48", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "49" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-49", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "50" Then
				' Reads happen only on ticks, so Label5 changes at the timer's pace. A new
				' question number in Label3 gets its answer on the first tick after Timer2 is
				' running, not at the moment Label3 changes.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-50", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "51" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-51", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "52" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-52", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "53" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-53", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "54" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-54", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "55" Then
				' Question 55 of Test 1 reads "test-p1-55". If the pupil's section does not exist
				' at all, GetSetting also returns the default "", just as it does for a missing
				' key inside an existing section.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-55", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "56" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-56", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "57" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-57", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "58" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-58", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "59" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-59", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "60" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-60", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "61" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-61", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "62" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-62", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "63" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-63", "")
				' Question 63 is the second-to-last branch. After it, only the "64" comparison is
				' left in this block, and then the three other test names are compared with the
				' combo text.
				Timer2.Enabled = False
			End If
			' Question 64 is the last one each test supports. A number above 64 finds no branch in
			' any block, so Label5 keeps its old text and Timer2 keeps ticking.
			If Label3.Text = "64" Then
				' Test 1 uses keys "test-p1-1" to "test-p1-64", 64 per test and 256 across the
				' four tests. Adding a question means adding a matching branch to each of the four
				' blocks, or that question is only found for some tests.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p1-64", "")
				' This is the last statement of the Test 1 block. The Test 2, Test 3 and Test 4
				' conditions are still tested on this tick, and all fail because the combo text is
				' "Test 1".
				Timer2.Enabled = False
			End If
			
		End If
		' The Test 2 block repeats the 64 question branches with "p2" in the key. Question 7, for
		' example, reads "test-p2-7". It behaves the same as the Test 1 block: one read, then the
		' timer stops.
		If Form1.ComboBox1.Text = "Test 2" Then
			' This block runs only when the combo text is exactly "Test 2". The Test 1 block above
			' has already been skipped, so any read on this tick uses a "test-p2-" key.
			If Label3.Text = "1" Then
				' The section is still the pupil name. Only the key carries the test number, so a
				' pupil's answers for all four tests sit side by side in one registry section,
				' kept apart by the "pN" part of the key.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-1", "")
				' As in every branch, a read that finds no key still stops the timer, so an
				' unanswered question shows an empty Label5 rather than being retried.
				Timer2.Enabled = False
			End If
			If Label3.Text = "2" Then
				' Question 2 of Test 2 reads "test-p2-2". It differs from Test 1's "test-p1-2" in
				' one character, so a key with the wrong test digit would silently return another
				' test's answer.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-2", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "3" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-3", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "4" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-4", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "5" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-5", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "6" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-6", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "7" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-7", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "8" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-8", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "9" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-9", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "10" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-10", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "11" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-11", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "12" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-12", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "13" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-13", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "14" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-14", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "15" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-15", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "16" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-16", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "17" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-17", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "18" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-18", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "19" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-19", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "20" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-20", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "21" Then
				' Question 21 of Test 2 is read from "test-p2-21". The same pupil's answer to
				' question 21 of Test 1, stored under "test-p1-21", is not touched by this read.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-21", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "22" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-22", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "23" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-23", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "24" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-24", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "25" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-25", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "26" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-26", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "27" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-27", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "28" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-28", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "29" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-29", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "30" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-30", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "31" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-31", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "32" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-32", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "33" Then
				' The Test 2 block lists the same 64 conditions in the same order as Test 1. A
				' question number therefore matches at the same position in every block, and only
				' the key differs, here "test-p2-33".
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-33", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "34" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-34", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "35" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-35", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "36" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-36", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "37" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-37", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "38" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-38", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "39" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-39", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "40" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-40", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "41" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-41", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "42" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-42", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "43" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-43", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "44" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-44", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "45" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-45", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "46" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-46", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "47" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-47", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "48" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-48", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "49" Then
				' Label5 is overwritten, not added to. The answer to question 49 replaces whatever
				' the label showed for the previous question or pupil.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-49", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "50" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-50", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "51" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-51", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "52" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-52", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "53" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-53", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "54" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-54", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "55" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-55", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "56" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-56", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "57" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-57", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "58" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-58", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "59" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-59", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "60" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-60", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "61" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-61", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "62" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-62", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "63" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-63", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "64" Then
				' Question 64 of Test 2 reads "test-p2-64", the highest Test 2 key this handler
				' can request.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p2-64", "")
				' After this line the Test 2 block ends. The Test 3 and Test 4 comparisons still
				' run on this tick and both fail, because the combo text is "Test 2".
				Timer2.Enabled = False
			End If
			
		End If
		' The Test 3 block repeats the same 64 question branches with "p3" in the key. Question
		' 12, for example, reads "test-p3-12".
		If Form1.ComboBox1.Text = "Test 3" Then
			' This block is reached with a true condition only when the combo text is "Test 3". By
			' then the Test 1 and Test 2 comparisons have already failed on this tick.
			If Label3.Text = "1" Then
				' Reading question 1 of Test 3 uses the key "test-p3-1" in the current pupil's
				' section. The earlier blocks do not run for this selection, because the combo
				' text can equal only one test name.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-1", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "2" Then
				' Question 2 of Test 3 is read from "test-p3-2". Label1 is read at the moment of
				' the call, so the section is whichever pupil Form1 shows on this tick.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-2", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "3" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-3", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "4" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-4", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "5" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-5", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "6" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-6", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "7" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-7", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "8" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-8", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "9" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-9", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "10" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-10", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "11" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-11", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "12" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-12", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "13" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-13", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "14" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-14", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "15" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-15", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "16" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-16", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "17" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-17", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "18" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-18", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "19" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-19", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "20" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-20", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "21" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-21", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "22" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-22", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "23" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-23", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "24" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-24", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "25" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-25", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "26" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-26", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "27" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-27", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "28" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-28", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "29" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-29", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "30" Then
				' Question 30 of Test 3 maps to "test-p3-30". If Label3 were set to "30" while the
				' combo still read "Test 2", the key "test-p2-30" would be read instead, so the
				' combo has to be set before the tick that does the lookup.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-30", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "31" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-31", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "32" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-32", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "33" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-33", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "34" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-34", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "35" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-35", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "36" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-36", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "37" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-37", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "38" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-38", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "39" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-39", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "40" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-40", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "41" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-41", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "42" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-42", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "43" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-43", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "44" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-44", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "45" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-45", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "46" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-46", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "47" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-47", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "48" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-48", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "49" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-49", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "50" Then
				' This handler only reads answers; it never writes to the settings store. Showing
				' the answer to question 50, or any other, leaves what is saved unchanged.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-50", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "51" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-51", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "52" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-52", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "53" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-53", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "54" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-54", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "55" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-55", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "56" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-56", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "57" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-57", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "58" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-58", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "59" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-59", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "60" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-60", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "61" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-61", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "62" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-62", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "63" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-63", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "64" Then
				' Question 64 of Test 3 reads "test-p3-64", the last key in the Test 3 range from
				' "test-p3-1" to "test-p3-64".
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p3-64", "")
				' After this line only the "Test 4" comparison is left in the method, and it fails
				' because the combo text is "Test 3".
				Timer2.Enabled = False
			End If
			
		End If
		' The Test 4 block is the last one. A selection such as "Test 5" has no block, so it loads
		' nothing and never stops the timer.
		If Form1.ComboBox1.Text = "Test 4" Then
			' When the combo text is "Test 4", every earlier block has been skipped. This block is
			' then the only place where the handler can call GetSetting on this tick.
			If Label3.Text = "1" Then
				' Keys for Test 4 run from "test-p4-1" to "test-p4-64". Question 1 reads
				' "test-p4-1" for the pupil named in Form1.Label1.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-1", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "2" Then
				' Question 2 of Test 4 reads "test-p4-2". The product name and pupil section are
				' the same as in every other branch.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-2", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "3" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-3", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "4" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-4", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "5" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-5", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "6" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-6", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "7" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-7", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "8" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-8", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "9" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-9", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "10" Then
				' Question 10 of Test 4 reads "test-p4-10". Traced with combo "Test 4" and Label3
				' "10": three test-name checks fail, then nine question checks fail, and then this
				' one succeeds.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-10", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "11" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-11", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "12" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-12", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "13" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-13", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "14" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-14", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "15" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-15", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "16" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-16", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "17" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-17", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "18" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-18", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "19" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-19", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "20" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-20", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "21" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-21", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "22" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-22", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "23" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-23", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "24" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-24", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "25" Then
				' Question 25 of Test 4 maps to "test-p4-25". The 39 comparisons after this one in
				' the block still run on this tick and all fail.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-25", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "26" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-26", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "27" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-27", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "28" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-28", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "29" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-29", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "30" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-30", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "31" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-31", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "32" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-32", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "33" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-33", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "34" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-34", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "35" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-35", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "36" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-36", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "37" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-37", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "38" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-38", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "39" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-39", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "40" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-40", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "41" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-41", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "42" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-42", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "43" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-43", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "44" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-44", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "45" Then
				' Question 45 of Test 4 reads "test-p4-45". Label5 then holds that answer until a
				' later matching lookup writes to it; nothing else in this handler clears it.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-45", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "46" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-46", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "47" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-47", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "48" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-48", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "49" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-49", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "50" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-50", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "51" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-51", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "52" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-52", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "53" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-53", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "54" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-54", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "55" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-55", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "56" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-56", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "57" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-57", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "58" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-58", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "59" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-59", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "60" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-60", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "61" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-61", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "62" Then
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-62", "")
				Timer2.Enabled = False
			End If
			If Label3.Text = "63" Then
				' Question 63 of Test 4 reads "test-p4-63".
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-63", "")
				' After this line, the "64" comparison is the only one left in the whole method,
				' and it fails because Label3 reads "63".
				Timer2.Enabled = False
			End If
			' Last branch of the last block. After it, the method ends, whether or not a branch
			' matched on this tick.
			If Label3.Text = "64" Then
				' Question 64 of Test 4 reads "test-p4-64". It is the highest-numbered key of the
				' highest test, and the last GetSetting call in the method.
				Label5.Text = GetSetting(Application.ProductName, Form1.Label1.Text, "test-p4-64", "")
				' Stopping the timer here ends the lookup cycle for Test 4. A new lookup needs
				' Timer2 to be enabled again.
				Timer2.Enabled = False
			End If
			
		End If
	End Sub
	
End Class
