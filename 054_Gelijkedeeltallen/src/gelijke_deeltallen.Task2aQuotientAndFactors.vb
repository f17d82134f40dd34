' Checks typed answers on this form against a step number shown in lbTel7, using three TextBoxes:
' quot2a on steps ending in 2, fac2a1 on steps ending in 3 and fac2a2 on steps ending in 4. Each
' handler runs on every text change and compares the box's exact text with the one value fixed for
' the current step. On a match it turns the box LemonChiffon and shows a tick label plus the
' shared goedx. On a non-empty mismatch it turns the box SkyBlue, empties it, writes a hint and
' shows fout1a and foutx. The handlers share goedx, foutx and fout1a, and quot2a and fac2a2 also
' share goed2a and hulp4a, so marks set by one box stay in view while another is checked.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the quotient only when lbTel7 shows a step ending in 2 (12, 52, ... 322). lbTel7
    ''' holds one text at a time, so at most one of these separate If blocks acts per change. Empty
    ''' text matches no branch and does nothing.
    ''' </summary>
    Private Sub quot2a_TextChanged_1(sender As Object, e As EventArgs) Handles quot2a.TextChanged
        ' The comparison is on exact strings, so " 1" or "01" counts as a wrong answer, not as 1.
        If lbTel7.Text = "12" And quot2a.Text = "1" Then
            ' A match only colours the box and shows goed2a and goedx. Nothing here hides fout1a,
            ' foutx or hulp4a, so marks from an earlier wrong try stay visible after the right
            ' answer is typed.
            quot2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" And quot2a.Text <> "1" And quot2a.Text <> "" Then
            ' A wrong answer turns the box SkyBlue, clears it and puts the expected answer in
            ' hulp4a as the hint.
            quot2a.BackColor = Color.SkyBlue
            ' Clearing the box raises TextChanged again with empty text. Every wrong branch
            ' requires non-empty text, so that second pass matches nothing and the cross and hint
            ' stay up.
            quot2a.Text = ""
            ' Both this handler and fac2a2's write hulp4a, so the hint on screen comes from
            ' whichever of the two boxes was answered wrong last.
            hulp4a.Visible = True
            hulp4a.Text = "1"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' Every expected quotient is a single digit, so one keystroke decides the outcome. At step
        ' 52, typing 2 matches. Typing 5 fails at once and clears the box before a second digit
        ' can follow.
        If lbTel7.Text = "52" And quot2a.Text = "2" Then
            quot2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "52" And quot2a.Text <> "2" And quot2a.Text <> "" Then
            quot2a.BackColor = Color.SkyBlue
            quot2a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "92" And quot2a.Text = "3" Then
            quot2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "92" And quot2a.Text <> "3" And quot2a.Text <> "" Then
            quot2a.BackColor = Color.SkyBlue
            quot2a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "132" And quot2a.Text = "4" Then
            quot2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "132" And quot2a.Text <> "4" And quot2a.Text <> "" Then
            quot2a.BackColor = Color.SkyBlue
            quot2a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        ' From step 172 on, the expected value is no longer the block count. It is the second
        ' factor of the steps that follow. Here 172 expects 2, which matches the x 2 in the
        ' step-173 hint and the 2 that fac2a2 expects at step 174.
        If lbTel7.Text = "172" And quot2a.Text = "2" Then
            quot2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "172" And quot2a.Text <> "2" And quot2a.Text <> "" Then
            quot2a.BackColor = Color.SkyBlue
            quot2a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "212" And quot2a.Text = "2" Then
            quot2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "212" And quot2a.Text <> "2" And quot2a.Text <> "" Then
            quot2a.BackColor = Color.SkyBlue
            quot2a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' Step 252 expects 4. That is the same value fac2a2 expects at 254, and the factor the
        ' step-253 hint pairs with 6.
        If lbTel7.Text = "252" And quot2a.Text = "4" Then
            quot2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "252" And quot2a.Text <> "4" And quot2a.Text <> "" Then
            quot2a.BackColor = Color.SkyBlue
            quot2a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "292" And quot2a.Text = "2" Then
            quot2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "292" And quot2a.Text <> "2" And quot2a.Text <> "" Then
            quot2a.BackColor = Color.SkyBlue
            quot2a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' At step 322 the expected 4 reappears as the x 4 of the step-323 hint and as fac2a2's
        ' answer at step 324.
        If lbTel7.Text = "322" And quot2a.Text = "4" Then
            quot2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "322" And quot2a.Text <> "4" And quot2a.Text <> "" Then
            quot2a.BackColor = Color.SkyBlue
            quot2a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    '-----------------------------------------------------------------------------------------

    Private Sub fac2a1_TextChanged_1(sender As Object, e As EventArgs) Handles fac2a1.TextChanged
        ' Checks the first factor only on steps ending in 3. On steps 13, 53, 93 and 133 the
        ' answer is always 10. On steps 173 to 323 it is a single digit.
        If lbTel7.Text = "13" And fac2a1.Text = "10" Then
            ' A right first factor shows goed1a, whereas quot2a and fac2a2 show goed2a. Only goedx
            ' is shared by all three handlers.
            fac2a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" And fac2a1.Text <> "1" And fac2a1.Text <> "0" And fac2a1.Text <> "" Then
            ' The wrong branch spares "1" and "0" as well as empty text, so 10 can be typed in two
            ' keystrokes. After "1" nothing happens, and then "10" matches. Typing 0 first gives
            ' "01", which is neither spared nor correct, so it is rejected.
            fac2a1.BackColor = Color.SkyBlue
            fac2a1.Text = ""
            ' The hint restates the sharing as a product. With the expected 10 it reads 10 x 1,
            ' and the pupil fills in the dots.
            hulp1a.Text = "Ik deelde 10 keer 1 uit,  dus   ... x 1"
            ' Only hulp1a's text is set in this handler. Its Visible property is left as it is,
            ' unlike hulp4a in the other two handlers.
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' Steps 53, 93 and 133 repeat step 13's check of 10. Only the hint's second factor
        ' changes, counting 2, 3 and 4. Those are the values fac2a2 expects at 54, 94 and 134.
        If lbTel7.Text = "53" And fac2a1.Text = "10" Then
            fac2a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "53" And fac2a1.Text <> "1" And fac2a1.Text <> "0" And fac2a1.Text <> "" Then
            fac2a1.BackColor = Color.SkyBlue
            fac2a1.Text = ""
            hulp1a.Text = "Ik deelde 10 keer 2 uit,  dus   ... x 2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "93" And fac2a1.Text = "10" Then
            fac2a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "93" And fac2a1.Text <> "1" And fac2a1.Text <> "0" And fac2a1.Text <> "" Then
            fac2a1.BackColor = Color.SkyBlue
            fac2a1.Text = ""
            hulp1a.Text = "Ik deelde 10 keer 3 uit,  dus   ... x 3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "133" And fac2a1.Text = "10" Then
            fac2a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "133" And fac2a1.Text <> "1" And fac2a1.Text <> "0" And fac2a1.Text <> "" Then
            fac2a1.BackColor = Color.SkyBlue
            fac2a1.Text = ""
            hulp1a.Text = "Ik deelde 10 keer 4 uit,  dus   ... x 4"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        '-------------------------------------------------------------------------------------------------
        If lbTel7.Text = "173" And fac2a1.Text = "6" Then
            ' From step 173 on, no partial text is spared, because the answer is one digit. At
            ' 173, typing 6 matches and any other non-empty text clears the box on the first
            ' keystroke.
            fac2a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "173" And fac2a1.Text <> "6" And fac2a1.Text <> "" Then
            fac2a1.BackColor = Color.SkyBlue
            fac2a1.Text = ""
            hulp1a.Text = "Ik deelde  6 keer 2 uit,  dus   ... x 2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "213" And fac2a1.Text = "9" Then
            fac2a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "213" And fac2a1.Text <> "9" And fac2a1.Text <> "" Then
            fac2a1.BackColor = Color.SkyBlue
            fac2a1.Text = ""
            hulp1a.Text = "Ik deelde  9 keer 2 uit,  dus   ... x 2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "253" And fac2a1.Text = "6" Then
            fac2a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "253" And fac2a1.Text <> "6" And fac2a1.Text <> "" Then
            fac2a1.BackColor = Color.SkyBlue
            fac2a1.Text = ""
            ' The hint joins this step's expected first factor with the factor expected at the
            ' neighbouring steps. Here 6 keer 4 uses the 4 that quot2a expects at 252 and fac2a2
            ' expects at 254.
            hulp1a.Text = "Ik deelde  6 keer 4 uit,  dus   ... x 4"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "293" And fac2a1.Text = "8" Then
            fac2a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "293" And fac2a1.Text <> "8" And fac2a1.Text <> "" Then
            fac2a1.BackColor = Color.SkyBlue
            fac2a1.Text = ""
            hulp1a.Text = "Ik deelde  8 keer 2 uit,  dus   ... x 2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' At step 323 the hint 9 keer 4 combines this step's 9 with the 4 expected at 322 and 324.
        If lbTel7.Text = "323" And fac2a1.Text = "9" Then
            fac2a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "323" And fac2a1.Text <> "9" And fac2a1.Text <> "" Then
            fac2a1.BackColor = Color.SkyBlue
            fac2a1.Text = ""
            hulp1a.Text = "Ik deelde  9 keer 4 uit,  dus   ... x 4"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    '-------------------------------------------------------------------------------------------

    Private Sub fac2a2_TextChanged_1(sender As Object, e As EventArgs) Handles fac2a2.TextChanged
        ' Checks the second factor only on steps ending in 4. A wrong answer puts the expected
        ' factor in hulp4a, the same label quot2a uses. For example, step 53 expects 10 and step
        ' 54 expects 2, which together give the 10 x 2 named in the step-53 hint.
        If lbTel7.Text = "14" And fac2a2.Text = "1" Then
            ' goed2a is the same label quot2a shows on a match, so once it is visible it does not
            ' tell which of the two boxes was answered right.
            fac2a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" And fac2a2.Text <> "1" And fac2a2.Text <> "" Then
            fac2a2.BackColor = Color.SkyBlue
            ' As with quot2a, clearing re-enters this handler with empty text, and that pass falls
            ' through every block.
            fac2a2.Text = ""
            hulp4a.Visible = True
            ' The written value is this step's expected factor. At step 14 it is 1, which
            ' completes the 10 x 1 of the step-13 hint.
            hulp4a.Text = "1"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "54" And fac2a2.Text = "2" Then
            fac2a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "54" And fac2a2.Text <> "2" And fac2a2.Text <> "" Then
            fac2a2.BackColor = Color.SkyBlue
            fac2a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "94" And fac2a2.Text = "3" Then
            fac2a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "94" And fac2a2.Text <> "3" And fac2a2.Text <> "" Then
            fac2a2.BackColor = Color.SkyBlue
            fac2a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "134" And fac2a2.Text = "4" Then
            fac2a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "134" And fac2a2.Text <> "4" And fac2a2.Text <> "" Then
            fac2a2.BackColor = Color.SkyBlue
            fac2a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        '------------------------------------------------------------------------------------------------------------
        If lbTel7.Text = "174" And fac2a2.Text = "2" Then
            ' Steps 174 to 324 expect 2 or 4. Each is the second factor named in the hint of the
            ' step just before, so 174 expects 2 for 6 keer 2.
            fac2a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "174" And fac2a2.Text <> "2" And fac2a2.Text <> "" Then
            fac2a2.BackColor = Color.SkyBlue
            fac2a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "214" And fac2a2.Text = "2" Then
            fac2a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "214" And fac2a2.Text <> "2" And fac2a2.Text <> "" Then
            fac2a2.BackColor = Color.SkyBlue
            fac2a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "254" And fac2a2.Text = "4" Then
            fac2a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "254" And fac2a2.Text <> "4" And fac2a2.Text <> "" Then
            fac2a2.BackColor = Color.SkyBlue
            fac2a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "294" And fac2a2.Text = "2" Then
            fac2a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "294" And fac2a2.Text <> "2" And fac2a2.Text <> "" Then
            fac2a2.BackColor = Color.SkyBlue
            fac2a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' A step text that appears in no block here, such as 15 or 325, matches nothing, and then
        ' fac2a2 is not checked at all.
        If lbTel7.Text = "324" And fac2a2.Text = "4" Then
            fac2a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "324" And fac2a2.Text <> "4" And fac2a2.Text <> "" Then
            fac2a2.BackColor = Color.SkyBlue
            fac2a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
