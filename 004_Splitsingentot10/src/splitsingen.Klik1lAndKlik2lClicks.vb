' A number-splitting exercise in which clicking part 1 or part 2 writes that number into getal1
' and checks it against the other part in getal2. Counter labels lbTel1 to lbTel8 are read in
' order, and the first one whose value matches a branch picks the sum being judged. A correct pair
' shows tick marks, writes the sum as text into raad0 and reveals one block per unit: purple for
' the clicked part, blue for the rest. A wrong pair shows a cross, and some counter values are
' simply stepped up by one. Both handlers keep all their state in the Text and Visible properties
' of the form's controls and only ever set Visible to True.
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on part 1. getal1 is set first, then one ElseIf ladder runs. lbTel1 is
    ''' tested before lbTel2 and so on, so only the first counter with a matching branch is judged.
    ''' If no branch matches, only getal1 changes.
    ''' </summary>
    Private Sub Klik1l_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1l.Click
        ' The digit is written before any test, so an error branch that must not leave it in the
        ' sum has to clear it again.
        getal1.Text = "1"
        ' When lbTel1 is 2 the target is 4, so part 1 is right only with a given part of 3. Every
        ' lbTelN block follows this pattern, with target N + 3 and answer target - 1.
        If lbTel1.Text = "2" And getal2.Text = "3" Then
            ' The match is a plain string comparison. A getal2 of "03" or " 3" is not "3", so it
            ' goes to the wrong-answer branch below instead.
            klik1.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' raad0 and the blocks must agree. Paars1 is one purple block for the clicked part and
            ' Blauw2 to Blauw4 are three blue blocks for the rest, so 1 + 3 = 4 blocks, matching
            ' the target.
            raad0.Text = "4    is    1  en  3"
            Paars1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True

        ElseIf lbTel1.Text = "2" And getal2.Text <> "3" And getal2.Text <> "" Then
            ' If getal2 is filled but wrong, for example "5", the cross goes on fout2 and getal1
            ' keeps "1". An empty getal2 fits neither branch, and since 2 is not above 8, the
            ' ladder moves on to lbTel2.
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel1.Text = "13" Then
            ' This branch ignores getal2 and only steps the counter and shows ticks, with no
            ' blocks and no raad0 text. It must come before the "> 8" test: 13 is above 8, so with
            ' the order swapped it could never be reached.
            lbTel1.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text > 8 And getal2.Text <> "3" And getal2.Text <> "" Then
            ' Clears the clicked part so the wrong number does not stay in the sum. In this branch
            ' the cross shows in fout1 rather than fout2.
            getal1.Text = ""
            ' VB's And evaluates every operand, so lbTel1.Text is turned into a number whenever
            ' this test is reached. With lbTel1 at "14" and getal2 at "3", no lbTel1 branch fits
            ' and testing goes on to lbTel2, as it does for any value from 3 to 8.
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "2" And getal2.Text = "4" Then
            ' Reached only when no lbTel1 branch matched. Here the target is 5, so the given part
            ' must be 4.
            klik1.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' raad0 always reads target, then the clicked part, then the given part, and the two
            ' parts add up to the target.
            raad0.Text = "5    is    1  en  4"
            Paars1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            ' Each later counter reveals the same blocks as the one before plus one more blue
            ' block.
            Blauw5.Visible = True

        ElseIf lbTel2.Text = "2" And getal2.Text <> "4" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "11" Then
            ' 11 is above this counter's threshold of 9, so this test has to stay ahead of the
            ' error branch.
            lbTel2.Text = "12"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text > 9 And getal2.Text <> "4" And getal2.Text <> "" Then
            ' The threshold rises by one for each counter: 8 for lbTel1, 9 here, and so on up to
            ' 14 for lbTel7.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "2" And getal2.Text = "5" Then
            klik1.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "6    is    1  en  5"
            Paars1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True

        ElseIf lbTel3.Text = "2" And getal2.Text <> "5" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "14" Then
            ' 14 is above the threshold of 10, so this test has to stay ahead of the error branch
            ' below.
            lbTel3.Text = "15"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text > 10 And getal2.Text <> "5" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" And getal2.Text = "6" Then
            klik1.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' Target 7 with the given part 6. The blue blocks run from Blauw2 to Blauw7.
            raad0.Text = "7    is    1  en  6"
            Paars1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True

        ElseIf lbTel4.Text = "2" And getal2.Text <> "6" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "17" Then
            ' 17 is above the threshold of 11, so this is reached before the error branch.
            lbTel4.Text = "18"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text > 11 And getal2.Text <> "6" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "2" And getal2.Text = "7" Then
            klik1.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "8    is    1  en  7"
            Paars1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True

        ElseIf lbTel5.Text = "2" And getal2.Text <> "7" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "13" Then
            ' Here the counted value is only one above the threshold of 12. A counter at "13" is
            ' stepped to "14", and a later click with a wrong getal2 hits the error branch.
            lbTel5.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text > 12 And getal2.Text <> "7" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "2" And getal2.Text = "8" Then
            klik1.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    1  en  8"
            Paars1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True

        ElseIf lbTel6.Text = "2" And getal2.Text <> "8" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "18" Then
            ' 18 is above the threshold of 13. After the step to "19", the error branch below
            ' applies.
            lbTel6.Text = "19"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text > 13 And getal2.Text <> "8" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "2" And getal2.Text = "9" Then
            klik1.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' The largest sum in this handler. Blauw10 is the last block revealed.
            raad0.Text = "10    is    1  en  9"
            Paars1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
            Blauw10.Visible = True

        ElseIf lbTel7.Text = "2" And getal2.Text <> "9" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "25" Then
            ' 25 is the highest counted value in part 1 and still sits above the threshold of 14.
            lbTel7.Text = "26"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text > 14 And getal2.Text <> "9" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text > 1 And getal2.Text <> "" Then
            ' lbTel8 has no correct branch here. Any count above 1 with a filled getal2 is judged
            ' wrong, and with getal2 empty only getal1 changes.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Handles a click on part 2, using the same ladder with answer target - 2. The exact counts
    ''' differ from part 1: lbTel1 goes from 9 to 10 here but from 13 to 14 there. The two handlers
    ''' cannot be merged by swapping the digit alone.
    ''' </summary>
    Private Sub Klik2l_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2l.Click
        ' Written before the ladder, just as in part 1, so the error branches below clear it
        ' again.
        getal1.Text = "2"
        ' Two purple blocks (Paars1, Paars2) stand for the clicked 2, and blue runs from Blauw3 up
        ' to the target. For 4 = 2 + 2 that is Paars1, Paars2, Blauw3 and Blauw4.
        If lbTel1.Text = "2" And getal2.Text = "2" Then
            ' The target 4 is reached as 2 and 2, so getal2 must be exactly the text "2".
            klik2.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "4    is    2  en  2"
            Paars1.Visible = True
            Paars2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
        ElseIf lbTel1.Text = "2" And getal2.Text <> "2" And getal2.Text <> "" Then
            ' A filled but wrong getal2 marks fout2 and leaves getal1 at "2".
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel1.Text = "9" Then
            ' 9 is only one above the threshold of 8, so "9" is stepped to "10", and after that a
            ' wrong getal2 hits the error branch.
            lbTel1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text > 8 And getal2.Text <> "2" And getal2.Text <> "" Then
            ' The thresholds match part 1's (8 to 14), so a given counter value counts as out of
            ' range in both handlers.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "2" And getal2.Text = "3" Then
            klik2.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "5    is    2  en  3"
            Paars1.Visible = True
            Paars2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
        ElseIf lbTel2.Text = "2" And getal2.Text <> "3" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "10" Then
            ' 10 is above the threshold of 9, so this test must stay before the error branch.
            lbTel2.Text = "11"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text > 9 And getal2.Text <> "3" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "2" And getal2.Text = "4" Then
            klik2.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "6    is    2  en  4"
            Paars1.Visible = True
            Paars2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
        ElseIf lbTel3.Text = "2" And getal2.Text <> "4" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "12" Then
            ' 12 is above the threshold of 10, so the step happens before any error check for
            ' lbTel3.
            lbTel3.Text = "13"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text > 10 And getal2.Text <> "4" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" And getal2.Text = "5" Then
            klik2.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "7    is    2  en  5"
            Paars1.Visible = True
            Paars2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True

        ElseIf lbTel4.Text = "2" And getal2.Text <> "5" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "16" Then
            ' 16 is above the threshold of 11, so this test must stay ahead of the error branch.
            lbTel4.Text = "17"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text > 11 And getal2.Text <> "5" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "2" And getal2.Text = "6" Then
            klik2.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "8    is    2  en  6"
            Paars1.Visible = True
            Paars2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
        ElseIf lbTel5.Text = "2" And getal2.Text <> "6" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "19" Then
            ' 19 is above the threshold of 12, so this test must stay ahead of the error branch.
            lbTel5.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text > 12 And getal2.Text <> "6" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "2" And getal2.Text = "7" Then
            klik2.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    2  en  7"
            Paars1.Visible = True
            Paars2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True

        ElseIf lbTel6.Text = "2" And getal2.Text <> "7" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "14" Then
            ' 14 is lower than part 1's 18 for this counter but still just above the threshold of
            ' 13.
            lbTel6.Text = "15"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text > 13 And getal2.Text <> "7" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "2" And getal2.Text = "8" Then
            klik2.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' Paars1 and Paars2 plus Blauw3 to Blauw10 make ten blocks, matching the target.
            raad0.Text = "10    is    2  en  8"
            Paars1.Visible = True
            Paars2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
            Blauw10.Visible = True

        ElseIf lbTel7.Text = "2" And getal2.Text <> "8" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "19" Then
            ' 19 is above the threshold of 14, so this test must stay ahead of the error branch.
            lbTel7.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text > 14 And getal2.Text <> "8" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text > 1 And getal2.Text <> "" Then
            ' As in part 1, lbTel8 only ever leads to the error marks, and only when getal2 is
            ' filled.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
