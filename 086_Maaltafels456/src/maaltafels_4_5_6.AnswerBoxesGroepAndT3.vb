' Grades a two-part exercise typed into two text boxes: first a one-digit grouping in groep, then
' the product of that grouping in T3. The step counters lbTel3 and lbTel6 are labels, and their
' text is the state the two handlers share. Each handler compares that text with fixed values and,
' on a right answer, writes the next step number, which is what lets the other box's branch match.
' A correct grouping at step n enables the product check at step n + 1, and a correct product
' moves to n + 2, where neither handler has a branch. Wrong non-empty input is cleared and marked,
' and the step stays put, so the same question is asked again.
Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the grouping number against the current step. Steps are compared as strings, so a
    ''' label must hold exactly "5", not " 5" or "05". lbTel3 is tested first, so the lbTel6
    ''' branches only run while lbTel3 holds none of its listed values.
    ''' </summary>
    Private Sub groep_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles groep.TextChanged
        ' A correct grouping moves the step on by one, for example from 5 to 6, which hands the
        ' question to the product box. Later edits to this box match no branch until the step
        ' reaches another grouping value.
        If (lbTel3.Text = "5" And groep.Text = "4") Then
            ' Writing the label does not re-enter this handler, because only groep.TextChanged is
            ' handled here; the new step takes effect when T3 next fires.
            lbTel3.Text = "6"
            groep.BackColor = Color.LemonChiffon
            ' goed1a belongs to the grouping box, while goedx and foutx are shared with the
            ' product box. Nothing in these handlers hides a picture again once it is shown.
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "5" And groep.Text <> "4" And groep.Text <> "") Then
            ' Every grouping here is a single digit, so any other non-empty text is wrong at once:
            ' typing 9 at step 5 turns the box blue and empties it, and lbTel3 stays at 5 so the
            ' same grouping is asked again.
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "15" And groep.Text = "6") Then
            ' Step 15 takes grouping 6, which makes T3 expect 6 × 6 = 36 at step 16.
            lbTel3.Text = "16"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "15" And groep.Text <> "6" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "25" And groep.Text = "8") Then
            ' Step 25 takes grouping 8, then T3 expects 48 at step 26.
            lbTel3.Text = "26"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "25" And groep.Text <> "8" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "35" And groep.Text = "7") Then
            ' Step 35 takes grouping 7, then T3 expects 42 at step 36.
            lbTel3.Text = "36"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "35" And groep.Text <> "7" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "45" And groep.Text = "3") Then
            ' Step 45 takes grouping 3, then T3 expects 18 at step 46.
            lbTel3.Text = "46"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "45" And groep.Text <> "3" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "57" And groep.Text = "4") Then
            ' After step 45 the next lbTel3 grouping step is 57, with grouping 4 and 24 expected
            ' at step 58.
            lbTel3.Text = "58"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "57" And groep.Text <> "4" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "67" And groep.Text = "7") Then
            ' Step 67 takes grouping 7, then T3 expects 42 at step 68.
            lbTel3.Text = "68"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "67" And groep.Text <> "7" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "77" And groep.Text = "3") Then
            ' Step 77 takes grouping 3, then T3 expects 18 at step 78.
            lbTel3.Text = "78"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "77" And groep.Text <> "3" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "87" And groep.Text = "8") Then
            ' Step 87 is the last lbTel3 grouping: 8, followed by 48 at step 88.
            lbTel3.Text = "88"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "87" And groep.Text <> "8" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "5" And groep.Text = "3") Then
            ' lbTel6 pairs each grouping with four times that number in T3, so grouping 3 at step
            ' 5 leads to 12 at step 6.
            lbTel6.Text = "6"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "5" And groep.Text <> "3" And groep.Text <> "") Then
            ' Both counters share fout1 and foutx for wrong marks, so the pictures alone do not
            ' show which counter's question was missed.
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "15" And groep.Text = "7") Then
            ' Step 15 takes grouping 7, then T3 expects 28 at step 16.
            lbTel6.Text = "16"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "15" And groep.Text <> "7" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "25" And groep.Text = "4") Then
            ' Step 25 takes grouping 4, then T3 expects 16 at step 26.
            lbTel6.Text = "26"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "25" And groep.Text <> "4" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "35" And groep.Text = "8") Then
            ' Step 35 takes grouping 8, then T3 expects 32 at step 36.
            lbTel6.Text = "36"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "35" And groep.Text <> "8" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "47" And groep.Text = "8") Then
            ' After step 35 the next lbTel6 grouping step is 47, again with grouping 8, so T3
            ' expects 32 at step 48.
            lbTel6.Text = "48"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "47" And groep.Text <> "8" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "57" And groep.Text = "3") Then
            ' Step 57 takes grouping 3, then T3 expects 12 at step 58.
            lbTel6.Text = "58"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "57" And groep.Text <> "3" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "67" And groep.Text = "7") Then
            ' Step 67 is the last lbTel6 grouping: 7, followed by 28 at step 68.
            lbTel6.Text = "68"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "67" And groep.Text <> "7" And groep.Text <> "") Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Checks the product for the step after a correct grouping. For lbTel3 the product is the
    ''' grouping times 6: at step 5 the grouping is 4, so step 6 expects 4 × 6 = 24.
    ''' </summary>
    Private Sub T3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3.TextChanged
        ' lbTel3 is tested before lbTel6 here as well, so if both counters sit on product steps,
        ' the lbTel3 answer is the one checked.
        If (lbTel3.Text = "6" And T3.Text = "24") Then
            ' The correct product stays in the box. The step moves to 7, which no branch here
            ' matches, so the box stops reacting until a later grouping sets the next product
            ' step.
            lbTel3.Text = "7"
            T3.BackColor = Color.LemonChiffon
            ' LemonChiffon marks a right answer and LightSkyBlue a wrong one in both boxes. goed2a
            ' is the product's own picture.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "6" And T3.Text <> "2" And T3.Text <> "4" And T3.Text <> "") Then
            ' A two-digit product needs two keystrokes, so a lone character that is one of the
            ' answer's digits is let through. At step 6, typing 2 matches nothing and waits, and
            ' 24 is then right. Typing 5 is cleared at once. Typing 4 also waits, because either
            ' digit is spared, and then 45 is cleared on the second key.
            T3.BackColor = Color.LightSkyBlue
            ' Clearing raises TextChanged again with empty text, and the empty guard lets that
            ' pass without a second wrong mark.
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf (lbTel3.Text = "16" And T3.Text = "36") Then
            ' Step 16 expects 36 from grouping 6, and its wrong test spares a lone 3 or 6.
            lbTel3.Text = "17"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "16" And T3.Text <> "3" And T3.Text <> "6" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "26" And T3.Text = "48") Then
            ' Step 26 expects 48 from grouping 8.
            lbTel3.Text = "27"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "26" And T3.Text <> "4" And T3.Text <> "8" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "36" And T3.Text = "42") Then
            ' Step 36 expects 42 from grouping 7.
            lbTel3.Text = "37"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "36" And T3.Text <> "4" And T3.Text <> "2" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "46" And T3.Text = "18") Then
            ' Step 46 expects 18 from grouping 3, and input is judged wrong only once it is
            ' neither empty nor a lone 1 or 8.
            lbTel3.Text = "47"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "46" And T3.Text <> "1" And T3.Text <> "8" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "58" And T3.Text = "24") Then
            ' Step 58 repeats the 24 of step 6, again for grouping 4.
            lbTel3.Text = "59"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "58" And T3.Text <> "2" And T3.Text <> "4" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "68" And T3.Text = "42") Then
            ' Step 68 expects 42 again, for grouping 7.
            lbTel3.Text = "69"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "68" And T3.Text <> "4" And T3.Text <> "2" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "78" And T3.Text = "18") Then
            ' Step 78 expects 18 again, for grouping 3.
            lbTel3.Text = "79"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "78" And T3.Text <> "1" And T3.Text <> "8" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "88" And T3.Text = "48") Then
            ' The last lbTel3 product moves the step to 90, not 89. Neither handler lists 90, so
            ' from then on lbTel3 claims no input and edits fall through to the lbTel6 branches.
            lbTel3.Text = "90"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "88" And T3.Text <> "4" And T3.Text <> "8" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "6" And T3.Text = "12") Then
            ' lbTel6 products are the grouping times 4, so grouping 3 at step 5 gives 12 here, and
            ' the step moves to 7.
            lbTel6.Text = "7"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "6" And T3.Text <> "1" And T3.Text <> "2" And T3.Text <> "") Then
            ' For 12, a lone 1 or 2 is let through while the second key is awaited.
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "16" And T3.Text = "28") Then
            ' Step 16 expects 7 × 4 = 28.
            lbTel6.Text = "17"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "16" And T3.Text <> "2" And T3.Text <> "8" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "26" And T3.Text = "16") Then
            ' Step 26 expects 4 × 4 = 16.
            lbTel6.Text = "27"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "26" And T3.Text <> "1" And T3.Text <> "6" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "36" And T3.Text = "32") Then
            ' Step 36 expects 8 × 4 = 32.
            lbTel6.Text = "37"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "36" And T3.Text <> "3" And T3.Text <> "2" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "48" And T3.Text = "32") Then
            ' Step 48 follows the grouping 8 given at step 47 and expects 32 again; lbTel6 then
            ' rests at 49.
            lbTel6.Text = "49"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "48" And T3.Text <> "3" And T3.Text <> "2" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "58" And T3.Text = "12") Then
            ' Step 58 expects 3 × 4 = 12.
            lbTel6.Text = "59"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "58" And T3.Text <> "1" And T3.Text <> "2" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "68" And T3.Text = "28") Then
            ' Step 68 expects 7 × 4 = 28, after which lbTel6 holds 69 and no branch matches it.
            lbTel6.Text = "69"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "68" And T3.Text <> "2" And T3.Text <> "8" And T3.Text <> "") Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
