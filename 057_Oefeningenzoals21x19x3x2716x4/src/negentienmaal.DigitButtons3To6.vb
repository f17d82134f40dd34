' Scores presses of the digit buttons 3 to 6, where the labels lbTel1 to lbTel6 hold, as text, the
' current step of each exercise. Each handler compares those texts with the steps at which its
' digit is right. On the first match it advances that one counter, writes its digit into the
' answer label tied to that step and shows ticks; with no match it shows the error crosses and
' changes nothing. The counter labels are the only record of progress these handlers share. Within
' one counter the last digit of a step decides which label is filled, so a step must move to the
' right next value for the following press to land in the right box.
Partial Public Class negentienmaal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the 3 button. Every accepting branch writes "3" into one digit label, moves exactly
    ''' one counter to its next step, and shows goedx plus one row tick. A press can advance at most
    ''' one counter.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        ' Only the first matching branch runs. Counters are checked in the order lbTel1, lbTel2,
        ' lbTel4, lbTel5, then lbTel3. If two counters both hold a value this button accepts, only
        ' the earlier one in that order advances. Reordering the branches changes which exercise
        ' moves on.
        If lbTel1.Text = "21" Then
            ' On lbTel1 a step ending in 1 fills fac2t and ticks row 1. The counter then waits at
            ' 22, a value none of the buttons 3 to 6 accepts on lbTel1.
            lbTel1.Text = "22"
            fac2t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            fac2t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            fac2t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "36" Then
            ' Worked run on lbTel1: at 36 this 3 fills prod2e and gives 37. The 6 button then
            ' fills prod3t and gives 38, this button fills prod3e and gives 41, and one more 3
            ' fills fac2t and gives 42. The ticks shown along the way are goed2, goed1, goed3 and
            ' goed1.
            lbTel1.Text = "37"
            prod2e.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            ' A step ending in 8 does not go to 9. It jumps to the next ten ending in 1, so 38
            ' becomes 41, not 39.
            lbTel1.Text = "41"
            prod3e.Text = "3"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            prod2e.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            lbTel1.Text = "51"
            prod3e.Text = "3"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "96" Then
            lbTel1.Text = "97"
            prod2e.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "98" Then
            lbTel1.Text = "101"
            prod3e.Text = "3"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            ' lbTel2 follows the same last-digit pattern as lbTel1: a step ending in 6 fills
            ' prod2e, 7 fills prod3t (as at 57 below), 1 fills fac2t and 3 fills prod1t.
            lbTel2.Text = "7"
            prod2e.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            fac2t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            fac2t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "57" Then
            ' A step ending in 7 fills prod3t but ticks row 1, while the step ending in 8 that
            ' follows ticks row 3.
            lbTel2.Text = "58"
            prod3t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "76" Then
            lbTel2.Text = "77"
            prod2e.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "96" Then
            lbTel2.Text = "97"
            prod2e.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" Then
            ' On lbTel4 and lbTel5 a step ending in 6 fills prod2t rather than prod2e, and a step
            ' ending in 5 fills fac4. These two counters therefore write into a different set of
            ' boxes from lbTel1 and lbTel2.
            lbTel4.Text = "47"
            prod2t.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "91" Then
            ' lbTel5 also sends a step ending in 1 into fac2t, as the 4 button does at 61.
            lbTel5.Text = "92"
            fac2t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            fac4.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37"
            prod2t.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "56" Then
            lbTel5.Text = "57"
            prod2t.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" Then
            ' On lbTel3 a step ending in 2 jumps to the next ten ending in 1, so 42 becomes 51.
            ' The same happens with 192, which becomes 201 and shows g3 instead of g2.
            lbTel3.Text = "51"
            ' On lbTel3 and lbTel6 each ten has two scored steps in these handlers: a step ending
            ' in 1 writes t0 with g1, and a step ending in 2 writes e0 with g2 and moves to the
            ' next value ending in 1.
            e0.Text = "3"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" Then
            lbTel3.Text = "91"
            e0.Text = "3"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "162" Then
            lbTel3.Text = "171"
            e0.Text = "3"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "192" Then
            lbTel3.Text = "201"
            e0.Text = "3"
            g3.Visible = True
            goedx.Visible = True
        Else
            ' No accepting branch matched, so the press counts as wrong. The counters and digit
            ' labels stay as they are, so pressing the correct digit next still matches the same
            ' step.
            fout1.Visible = True
            ' The three crosses are chosen without looking at any counter, so a wrong press shows
            ' the same marks whichever exercise is active.
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        ' Handles the 4 button. Every accepting branch writes "4". The same first-match order
        ' applies as for the 3 button, and lbTel6 is added as a last check after lbTel3.
        If lbTel1.Text = "3" Then
            ' Counters are compared as exact text, so "3" matches only a label whose text is
            ' exactly 3. A value with a leading zero or a space would fall through to the crosses.
            lbTel1.Text = "4"
            prod1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            ' On lbTel1 this button scores two steps of the same ten: at 3 it fills prod1t and
            ' gives 4, and at 7 it fills prod3t and gives 8. The same holds for 63 and 67.
            lbTel1.Text = "8"
            prod3t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            fac2t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            fac2t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            prod1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "67" Then
            lbTel1.Text = "68"
            prod3t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            prod2e.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            ' As with the 3 button, 18 jumps to 21 rather than 19, and 78 (further down) jumps to
            ' 81.
            lbTel1.Text = "21"
            prod3e.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "76" Then
            lbTel1.Text = "77"
            prod2e.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "78" Then
            lbTel1.Text = "81"
            prod3e.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            prod1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            prod2e.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            fac2t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            fac2t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            ' On lbTel4 every step ending in 5 fills fac4 with the pressed digit. 25, 65 and 75
            ' are accepted here, while 5, 45 and 55 are accepted by the 5 button.
            lbTel4.Text = "26"
            fac4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "65" Then
            lbTel4.Text = "66"
            fac4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "75" Then
            lbTel4.Text = "76"
            fac4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "37" Then
            ' Here prod2e comes with goed1, whereas on lbTel1 and lbTel2 prod2e comes with goed2.
            ' The tick row therefore follows the counter, not the box that was filled.
            lbTel4.Text = "38"
            prod2e.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "39" Then
            ' On lbTel4 and lbTel5 the wrap comes after a step ending in 9, not 8: a step ending
            ' in 7 goes to 8 through prod2e, and one ending in 9 goes to the next ten through
            ' prod3e. For example, on lbTel5 this button turns 7 into 8, and at 9 it turns the
            ' counter into 11 with goed3.
            lbTel4.Text = "41"
            prod3e.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "61" Then
            lbTel5.Text = "62"
            fac2t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            ' lbTel5 starts its steps ending in 5 here as well. 5 becomes 6 with fac4 = 4, the
            ' same box the 6 button fills at 15 and 35.
            lbTel5.Text = "6"
            fac4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            fac4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "75" Then
            lbTel5.Text = "76"
            fac4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            prod2e.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            ' Single-digit and three-digit counter values follow the same jump: 9 becomes 11 and
            ' 99 becomes 101. The counter text grows from two to three characters here.
            lbTel5.Text = "11"
            prod3e.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "97" Then
            lbTel5.Text = "98"
            prod2e.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "99" Then
            lbTel5.Text = "101"
            prod3e.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            ' At the step 1 of lbTel3 this button writes t0 and moves to 2, the same t0 and g1
            ' pairing used at 121.
            lbTel3.Text = "2"
            t0.Text = "4"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "121" Then
            lbTel3.Text = "122"
            t0.Text = "4"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            ' 12 becomes 21, so on lbTel3 the step after one ending in 2 is the next value ending
            ' in 1. The 5 button then accepts 21, so pressing 4 and then 5 fills e0 of one ten and
            ' t0 of the next.
            lbTel3.Text = "21"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "132" Then
            lbTel3.Text = "141"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "52" Then
            ' lbTel6 uses the same t0 and e0 pairing and the same wrap after a step ending in 2 as
            ' lbTel3.
            lbTel6.Text = "61"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "142" Then
            lbTel6.Text = "151"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "172" Then
            lbTel6.Text = "181"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "192" Then
            ' Like lbTel3 at 192, lbTel6 reaches 201 from 192 and shows g3 instead of g2 on that
            ' step.
            lbTel6.Text = "201"
            e0.Text = "4"
            g3.Visible = True
            goedx.Visible = True
        Else
            ' Any counter state this button does not list is treated as a wrong digit. That
            ' includes states that another digit button would accept.
            fout1.Visible = True
            ' The else is reached when no branch above matched, whatever values the counters hold.
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the 5 button. Every accepting branch writes "5". Counters are checked in the order
    ''' lbTel2, lbTel4, lbTel5, lbTel3, lbTel6. lbTel1 is never tested by this button, so any lbTel1
    ''' step reaches the cross here.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' The 7, 27 and 77 steps of lbTel2 fill prod3t here, matching the prod3t steps of lbTel1
        ' on the 4 and 6 buttons.
        If lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            prod3t.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            prod3t.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "77" Then
            lbTel2.Text = "78"
            prod3t.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            prod2e.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "86" Then
            lbTel2.Text = "87"
            prod2e.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            ' 18 jumps to 21 and 88 jumps to 91, the same ten-skip as in the other handlers.
            lbTel2.Text = "21"
            prod3e.Text = "5"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "88" Then
            lbTel2.Text = "91"
            prod3e.Text = "5"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            ' On lbTel4, 5 becomes 6 with fac4 = 5, the same box the 4 button fills at 25.
            lbTel4.Text = "6"
            fac4.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            prod2e.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            ' On lbTel4, 9 jumps to 11 and shows goed3, while the 7 to 8 step just above shows
            ' goed1.
            lbTel4.Text = "11"
            prod3e.Text = "5"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            ' A step ending in 3 fills prod1t on lbTel4 too, here at 13. The 6 button covers 3,
            ' 33, 43, 73 and 83.
            lbTel4.Text = "14"
            prod1t.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46"
            fac4.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "55" Then
            lbTel4.Text = "56"
            fac4.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "53" Then
            ' lbTel5 uses the same x3, x7 and x9 boxes as lbTel4: 53 fills prod1t, 57 fills prod2e
            ' and 59 wraps to 61 through prod3e.
            lbTel5.Text = "54"
            prod1t.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "57" Then
            lbTel5.Text = "58"
            prod2e.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "59" Then
            lbTel5.Text = "61"
            prod3e.Text = "5"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            ' lbTel3 reaches 21 when the 4 button closes 12. This branch writes t0 = 5 and gives
            ' 22, so the next accepted step is one ending in 2.
            lbTel3.Text = "22"
            t0.Text = "5"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            t0.Text = "5"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "101-" Then
            lbTel3.Text = "102"
            t0.Text = "5"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "181" Then
            lbTel3.Text = "182"
            t0.Text = "5"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            ' On lbTel3, 32 becomes 41 and 112 becomes 121. The step ending in 2 closes its ten.
            lbTel3.Text = "41"
            e0.Text = "5"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "112" Then
            lbTel3.Text = "121"
            e0.Text = "5"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "112" Then
            ' lbTel6 at 112 is tested after lbTel3 at 112, so when both counters stand at 112 only
            ' lbTel3 moves on a 5.
            lbTel6.Text = "121"
            e0.Text = "5"
            g2.Visible = True
            goedx.Visible = True
        Else
            ' A wrong press leaves every counter unchanged. Any tick shown by an earlier correct
            ' press stays visible next to the cross.
            fout1.Visible = True
            ' No branch here clears the tick or cross labels, so both kinds of mark can be visible
            ' at once after a correct press followed by a wrong one.
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the 6 button. Every accepting branch writes "6". This handler has the most accepted
    ''' states. Checks run in the order lbTel1, lbTel2, lbTel4, lbTel5, lbTel3, lbTel6, and the
    ''' first match wins.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' On lbTel1 a 6 fills prod1t at 23 and 33 and fills prod3t at 27 and 37. Steps ending in 3
        ' and 7 are thus both scored by this button.
        If lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            prod3t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            prod3t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "48" Then
            ' 48 jumps to 51, and 29 and 99 further down become 31 and 101.
            lbTel2.Text = "51"
            prod3e.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            ' Steps ending in 3 on lbTel4 and lbTel5 fill prod1t with 6 at most tens, which is why
            ' this handler lists so many of them.
            lbTel4.Text = "4"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "73" Then
            lbTel4.Text = "74"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "83" Then
            lbTel4.Text = "84"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            ' This lbTel4 step moves 18 to 19 and does not jump to 21 the way 18 does on lbTel1
            ' and lbTel2.
            lbTel4.Text = "19"
            ' Here prod3t comes with goed2, while on lbTel1 and lbTel2 prod3t comes with goed1.
            prod3t.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            prod2e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" Then
            ' 29 wraps to 31 through prod3e with goed3, following the lbTel4 rule that a step
            ' ending in 9 closes its ten.
            lbTel4.Text = "31"
            prod3e.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "97" Then
            lbTel4.Text = "98"
            prod2e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "99" Then
            lbTel4.Text = "101"
            prod3e.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            ' lbTel5 accepts a 6 at the steps ending in 3 of six tens, from 3 up to 93, each
            ' filling prod1t and moving to the value ending in 4.
            lbTel5.Text = "4"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "73" Then
            lbTel5.Text = "74"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "83" Then
            lbTel5.Text = "84"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "93" Then
            lbTel5.Text = "94"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            ' 15 and 35 fill fac4 with 6, so on lbTel5 the fac4 digit depends on the ten, as 25
            ' takes a 3 and 5, 45 and 75 take a 4.
            lbTel5.Text = "16"
            fac4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            fac4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "37" Then
            ' Worked run on lbTel5: at 37 this 6 fills prod2e and gives 38, and at 39 another 6
            ' fills prod3e and gives 41 with goed3. The pairs 47 and 49 and 67 and 69 follow the
            ' same way.
            lbTel5.Text = "38"
            prod2e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "39" Then
            lbTel5.Text = "41"
            prod3e.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "47" Then
            lbTel5.Text = "48"
            prod2e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "49" Then
            lbTel5.Text = "51"
            prod3e.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "67" Then
            lbTel5.Text = "68"
            prod2e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "69" Then
            lbTel5.Text = "71"
            prod3e.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" Then
            ' Worked run on lbTel3: at 81 this 6 writes t0 and gives 82, the 3 button then writes
            ' e0 and gives 91, and the 5 button writes t0 and gives 92.
            lbTel3.Text = "82"
            t0.Text = "6"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "191" Then
            ' 191 gives 192, where the 3 button writes e0 and moves the counter to 201 with g3.
            lbTel3.Text = "192"
            t0.Text = "6"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            ' lbTel6 starts at 1 here and moves to 2 with t0 = 6, like lbTel3 does at 1 with the 4
            ' button.
            lbTel6.Text = "2"
            t0.Text = "6"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "72" Then
            ' 72, 82, 102 and 162 each wrap to the next value ending in 1 through e0, so this
            ' button scores four of the lbTel6 tens.
            lbTel6.Text = "81"
            e0.Text = "6"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "82" Then
            lbTel6.Text = "91"
            e0.Text = "6"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "102" Then
            lbTel6.Text = "111"
            e0.Text = "6"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "162" Then
            lbTel6.Text = "171"
            e0.Text = "6"
            g2.Visible = True
            goedx.Visible = True
        Else
            ' As in the other handlers, any unlisted state shows all three crosses and advances
            ' nothing.
            fout1.Visible = True
            ' The three crosses are shown together here just as in the handlers for 3, 4 and 5, so
            ' wrong presses look the same on every button.
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
