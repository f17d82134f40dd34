' Gives instant feedback on four answer boxes of a division exercise. Each TextChanged handler
' compares the typed text with an expected answer fixed in code, chosen by the step number shown
' in lbTel7 (for quot4a, fac4a1 and fac4a2) or in lbTel8 (for quot1b). The last digit of the step
' picks which box is checked: lbTel7 steps ending in 2, 3 and 4 belong to quot4a, fac4a1 and
' fac4a2 in turn, and lbTel8 steps ending in 1 belong to quot1b. A correct entry turns the box
' LemonChiffon and shows that box's own goed marker plus the shared goedx. A wrong non-empty entry
' turns the box SkyBlue, clears it, writes a hint and shows fout1a or fout1b plus the shared
' foutx. These handlers only ever set the markers to visible and never hide them.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks quot4a on every keystroke while lbTel7 is on a step ending in 2. A wrong entry is
    ''' judged as soon as it is typed.
    ''' </summary>
    Private Sub quot4a_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles quot4a.TextChanged
        ' This is an exact string match, so "05" or " 5" counts as wrong and is cleared.
        If lbTel7.Text = "32" And quot4a.Text = "5" Then
            ' The box is tinted but keeps its text, so a further keystroke is judged again: typing
            ' another 5 gives "55", which fails the test and is cleared as wrong.
            quot4a.BackColor = Color.LemonChiffon
            ' goed2a belongs to quot4a alone, while goedx is shown by a correct answer in any of
            ' the four boxes.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "32" And quot4a.Text <> "5" And quot4a.Text <> "" Then
            ' The SkyBlue tint stays after the clear below, and only a later correct entry turns
            ' the box LemonChiffon again.
            quot4a.BackColor = Color.SkyBlue
            ' Setting Text here runs this handler again before the next line executes.
            quot4a.Text = ""
            ' In the nested call the text is already "", so every test fails and that call returns
            ' without changing anything. The later blocks in this outer call also see empty text,
            ' so a wrong entry is handled exactly once.
            hulp4a.Visible = True
            ' The hint shows the pupil the expected answer outright.
            hulp4a.Text = "5"
            ' fout1a is also shown by fac4a1 and fac4a2, so on its own it does not tell which of
            ' the three boxes was wrong; foutx is shared by all four boxes.
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' These are separate If blocks rather than ElseIf, which works because each step value
        ' appears in only one block. A new step needs its own block with a value that is not
        ' already used.
        If lbTel7.Text = "72" And quot4a.Text = "5" Then
            ' This block has the same shape as the one for step 32. The expected "5" appears in
            ' the test, in the ElseIf test and in the hint, and all three must change together.
            quot4a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "72" And quot4a.Text <> "5" And quot4a.Text <> "" Then
            quot4a.BackColor = Color.SkyBlue
            quot4a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' Steps are compared as text, so if the label held "0112" or " 112", no block would match
        ' and the box would take any entry without feedback.
        If lbTel7.Text = "112" And quot4a.Text = "5" Then
            quot4a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "112" And quot4a.Text <> "5" And quot4a.Text <> "" Then
            quot4a.BackColor = Color.SkyBlue
            quot4a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "152" And quot4a.Text = "5" Then
            quot4a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "152" And quot4a.Text <> "5" And quot4a.Text <> "" Then
            quot4a.BackColor = Color.SkyBlue
            quot4a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' From step 192 onward the expected answer drops from 5 to 3.
        If lbTel7.Text = "192" And quot4a.Text = "3" Then
            ' Steps 192 to 272 expect 3, the same value fac4a2 expects from step 194.
            quot4a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "192" And quot4a.Text <> "3" And quot4a.Text <> "" Then
            quot4a.BackColor = Color.SkyBlue
            quot4a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "232" And quot4a.Text = "3" Then
            quot4a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "232" And quot4a.Text <> "3" And quot4a.Text <> "" Then
            quot4a.BackColor = Color.SkyBlue
            quot4a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' Any lbTel7 value not listed in these blocks, such as 31 or 312, matches nothing here,
        ' and typing in quot4a then has no effect at all.
        If lbTel7.Text = "272" And quot4a.Text = "3" Then
            quot4a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "272" And quot4a.Text <> "3" And quot4a.Text <> "" Then
            quot4a.BackColor = Color.SkyBlue
            quot4a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Checks fac4a1, the first factor, on steps ending in 3. A correct answer shows goed1a, and
    ''' every wrong answer in this group shows fout1a.
    ''' </summary>
    Private Sub fac4a1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac4a1.TextChanged
        ' fac4a1 shows goed1a when correct, so each of the three 4a boxes has its own correct
        ' marker, but all three show the same fout1a when wrong.
        If lbTel7.Text = "33" And fac4a1.Text = "2" Then
            fac4a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "33" And fac4a1.Text <> "2" And fac4a1.Text <> "" Then
            fac4a1.BackColor = Color.SkyBlue
            fac4a1.Text = ""
            ' The hint rewrites the division as repeated sharing. At step 33 the answer is 2,
            ' because 2 x 5 = 10.
            hulp1a.Text = "Ik deelde 2 keer 5 uit,  dus   ... x 5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' For steps 33 to 153 the expected factor grows 2, 4, 6, 8 while the hint divides by 5. At
        ' step 73 the test wants "4" and the hint reads "4 keer 5", since 4 x 5 = 20.
        If lbTel7.Text = "73" And fac4a1.Text = "4" Then
            fac4a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "73" And fac4a1.Text <> "4" And fac4a1.Text <> "" Then
            fac4a1.BackColor = Color.SkyBlue
            fac4a1.Text = ""
            hulp1a.Text = "Ik deelde 4 keer 5 uit,  dus   ... x 5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "113" And fac4a1.Text = "6" Then
            fac4a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "113" And fac4a1.Text <> "6" And fac4a1.Text <> "" Then
            fac4a1.BackColor = Color.SkyBlue
            fac4a1.Text = ""
            hulp1a.Text = "Ik deelde 6 keer 5 uit,  dus   ... x 5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "153" And fac4a1.Text = "8" Then
            fac4a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "153" And fac4a1.Text <> "8" And fac4a1.Text <> "" Then
            fac4a1.BackColor = Color.SkyBlue
            fac4a1.Text = ""
            hulp1a.Text = "Ik deelde 8 keer 5 uit,  dus   ... x 5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' From step 193 the hint uses 3 per round instead of 5. For example, at step 193 the
        ' answer is 4, because 4 x 3 = 12.
        If lbTel7.Text = "193" And fac4a1.Text = "4" Then
            fac4a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "193" And fac4a1.Text <> "4" And fac4a1.Text <> "" Then
            fac4a1.BackColor = Color.SkyBlue
            fac4a1.Text = ""
            ' Both the number after "keer" and the number after "x" change here, so changing the
            ' divisor means editing both parts of the hint as well as the test.
            hulp1a.Text = "Ik deelde 4 keer 3 uit,  dus   ... x 3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "233" And fac4a1.Text = "6" Then
            fac4a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "233" And fac4a1.Text <> "6" And fac4a1.Text <> "" Then
            fac4a1.BackColor = Color.SkyBlue
            fac4a1.Text = ""
            hulp1a.Text = "Ik deelde 6 keer 3 uit,  dus   ... x 3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' At step 273 the expected factor is 8, matching the hint's 8 x 3 = 24.
        If lbTel7.Text = "273" And fac4a1.Text = "8" Then
            fac4a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "273" And fac4a1.Text <> "8" And fac4a1.Text <> "" Then
            fac4a1.BackColor = Color.SkyBlue
            fac4a1.Text = ""
            hulp1a.Text = "Ik deelde 8 keer 3 uit,  dus   ... x 3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Checks fac4a2, the second factor, on steps ending in 4. Its expected value matches the
    ''' quot4a answer for the same exercise: 5 up to step 154, then 3.
    ''' </summary>
    Private Sub fac4a2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac4a2.TextChanged
        ' Steps 32, 33 and 34, and likewise each later group, check quot4a, fac4a1 and fac4a2 in
        ' turn. A correct fac4a2 answer shows goed3a.
        If lbTel7.Text = "34" And fac4a2.Text = "5" Then
            fac4a2.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "34" And fac4a2.Text <> "5" And fac4a2.Text <> "" Then
            fac4a2.BackColor = Color.SkyBlue
            fac4a2.Text = ""
            ' hulp4a is the same hint label quot4a uses, so this overwrites whatever hint that box
            ' left there.
            hulp4a.Visible = True
            ' Like quot4a's hint, this one gives the bare expected number rather than the sentence
            ' form that hulp1a uses.
            hulp4a.Text = "5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "74" And fac4a2.Text = "5" Then
            fac4a2.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "74" And fac4a2.Text <> "5" And fac4a2.Text <> "" Then
            fac4a2.BackColor = Color.SkyBlue
            fac4a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "114" And fac4a2.Text = "5" Then
            fac4a2.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "114" And fac4a2.Text <> "5" And fac4a2.Text <> "" Then
            fac4a2.BackColor = Color.SkyBlue
            fac4a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "154" And fac4a2.Text = "5" Then
            fac4a2.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "154" And fac4a2.Text <> "5" And fac4a2.Text <> "" Then
            fac4a2.BackColor = Color.SkyBlue
            fac4a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' From step 194 the expected second factor is 3, the same switch that quot4a makes at step
        ' 192.
        If lbTel7.Text = "194" And fac4a2.Text = "3" Then
            fac4a2.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "194" And fac4a2.Text <> "3" And fac4a2.Text <> "" Then
            fac4a2.BackColor = Color.SkyBlue
            fac4a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "234" And fac4a2.Text = "3" Then
            fac4a2.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "234" And fac4a2.Text <> "3" And fac4a2.Text <> "" Then
            fac4a2.BackColor = Color.SkyBlue
            fac4a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "274" And fac4a2.Text = "3" Then
            fac4a2.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "274" And fac4a2.Text <> "3" And fac4a2.Text <> "" Then
            fac4a2.BackColor = Color.SkyBlue
            fac4a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Checks quot1b on every keystroke while lbTel8 is on one of its listed steps. A correct
    ''' answer shows goed1b, and a wrong one shows fout1b.
    ''' </summary>
    Private Sub quot1b_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles quot1b.TextChanged
        ' The answer at this step has two digits, so a single keystroke can never match the
        ' correct test.
        If lbTel8.Text = "1" And quot1b.Text = "10" Then
            quot1b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" And quot1b.Text <> "1" And quot1b.Text <> "0" And quot1b.Text <> "" Then
            ' The ElseIf spares "1" and "0" so that the first keystroke of 10 is not cleared.
            ' Typing "1" matches neither branch, and "10" then matches the correct one. A lone "0"
            ' is also left standing, while "01" or "100" fails and is cleared.
            quot1b.BackColor = Color.SkyBlue
            quot1b.Text = ""
            hulp4b.Visible = True
            ' The quot1b hint goes to hulp4b, a label separate from the hulp4a used by the 4a
            ' boxes.
            hulp4b.Text = "10"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        ' Steps 1, 41, 81 and 121 all expect 10 and spare the same partial entries. A different
        ' two-digit answer would need its own prefixes spared in the ElseIf.
        If lbTel8.Text = "41" And quot1b.Text = "10" Then
            quot1b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "41" And quot1b.Text <> "1" And quot1b.Text <> "0" And quot1b.Text <> "" Then
            quot1b.BackColor = Color.SkyBlue
            quot1b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "10"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        If lbTel8.Text = "81" And quot1b.Text = "10" Then
            quot1b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "81" And quot1b.Text <> "1" And quot1b.Text <> "0" And quot1b.Text <> "" Then
            quot1b.BackColor = Color.SkyBlue
            quot1b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "10"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        If lbTel8.Text = "121" And quot1b.Text = "10" Then
            quot1b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "121" And quot1b.Text <> "1" And quot1b.Text <> "0" And quot1b.Text <> "" Then
            quot1b.BackColor = Color.SkyBlue
            quot1b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "10"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        ' From step 161 the answers are single digits, so the usual exact check applies and no
        ' partial entry is spared.
        If lbTel8.Text = "161" And quot1b.Text = "6" Then
            ' For steps 161 to 311 the expected answers are 6, 9, 6, 8 and 9, and each hint must
            ' repeat its own block's value.
            quot1b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "161" And quot1b.Text <> "6" And quot1b.Text <> "" Then
            quot1b.BackColor = Color.SkyBlue
            quot1b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "6"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        ' Here the expected answer is 9, and the hint below must show the same value as this test.
        If lbTel8.Text = "201" And quot1b.Text = "9" Then
            quot1b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "201" And quot1b.Text <> "9" And quot1b.Text <> "" Then
            quot1b.BackColor = Color.SkyBlue
            quot1b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "9"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        If lbTel8.Text = "241" And quot1b.Text = "6" Then
            quot1b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "241" And quot1b.Text <> "6" And quot1b.Text <> "" Then
            quot1b.BackColor = Color.SkyBlue
            quot1b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "6"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        ' Step 281 expects 8, and the hint text must be edited together with both tests.
        If lbTel8.Text = "281" And quot1b.Text = "8" Then
            quot1b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "281" And quot1b.Text <> "8" And quot1b.Text <> "" Then
            quot1b.BackColor = Color.SkyBlue
            quot1b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "8"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        ' Step 311 is the last one listed. Any other lbTel8 value, such as 2 or 321, leaves quot1b
        ' unchecked.
        If lbTel8.Text = "311" And quot1b.Text = "9" Then
            quot1b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "311" And quot1b.Text <> "9" And quot1b.Text <> "" Then
            quot1b.BackColor = Color.SkyBlue
            quot1b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "9"
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
