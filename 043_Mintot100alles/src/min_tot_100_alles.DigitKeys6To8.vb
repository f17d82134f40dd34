' Advances counting exercises when the 6, 7 or 8 button is pressed, keeping each exercise's
' progress only in the texts of the labels lbTel1 to lbTel11. Those texts are the state that all
' three handlers share: a press reads them, rewrites at most one, and a press of another digit
' later continues from the text it left. The pressed digit is echoed into t0 on a tens step or
' into e0 on a units step. The step also decides which mark appears next to goedx: goed1a, goed2a
' or goed3a. A press that matches nothing shows fout1a and foutx and leaves every label as it was.
Partial Public Class min_tot_100_alles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the 6 button. The ElseIf chain stops at the first label whose text matches, so
    ''' one press moves at most one exercise. Labels are tested from lbTel1 to lbTel11. Reordering
    ''' branches changes which exercise takes the answer when several labels wait on 6 at once.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' Matches are exact string comparisons on Label.Text. A label holding anything other than
        ' a listed value, such as a padded or differently formatted number, never matches, and the
        ' press counts as wrong.
        If lbTel1.Text = "3" Then
            ' First step of a two-step exercise. A plain number gains a "-" suffix, the pressed
            ' digit is written to t0, and goed1a is shown. For example, lbTel1 "3" with 6 gives
            ' "3-" and t0 "6".
            lbTel1.Text = "3-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            ' lbTel2 has both plain and dash-ended entries in this chain. Plain texts write t0 and
            ' show goed1a, and dash-ended texts write e0 and show goed2a, so the text alone picks
            ' which half of the answer the digit fills.
            lbTel2.Text = "4-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            ' The "9-" written here is matched again at the "9-" branch below, so two presses of 6
            ' carry lbTel2 from "9" to "9-" and then to "10". One press never does both, because
            ' the chain stops after this branch.
            lbTel2.Text = "9-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "16-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "1-" Then
            ' The new text is the number before the dash plus one. For example, "1-" becomes "2".
            ' The digit goes to e0 and goed2a is shown instead of goed1a.
            lbTel2.Text = "2" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "9-" Then
            ' "10" has no lbTel2 branch in this handler. Pressing 8 next turns "10" into "10-", so
            ' the exercise continues on the other button.
            lbTel2.Text = "10" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "15-" Then
            ' The "16" written here is itself listed earlier in this chain for lbTel2, so a second
            ' press of 6 turns it into "16-".
            lbTel2.Text = "16" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "18-" Then
            lbTel2.Text = "19" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "3-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "5-" Then
            lbTel3.Text = "6" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "12-" Then
            lbTel3.Text = "13" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "18-" Then
            lbTel3.Text = "19" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "2-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "6-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "12-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "16-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "2-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "6-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "10-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "17-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "3-" Then
            ' Trace across handlers: lbTel5 "3-" becomes "4" on 6, and a press of 7 then turns "4"
            ' into "4-".
            lbTel5.Text = "4" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "8-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "13-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "17-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "4-" Then
            ' Among the three digit handlers in this file, this is the only branch that reads or
            ' writes lbTel7, so lbTel7 moves only from "4-" to "5", and only on 6.
            lbTel7.Text = "5" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "4" Then
            lbTel8.Text = "4-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "14" Then
            lbTel8.Text = "14-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "19" Then
            lbTel8.Text = "19-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "2-" Then
            lbTel8.Text = "3" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "3-" Then
            ' Trace: lbTel8 "2-" becomes "3" on 6, "3-" on 7, "4" on 6 at this branch, "4-" on 6
            ' again and "5" on 7. Each press changes exactly one step.
            lbTel8.Text = "4" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "11-" Then
            lbTel8.Text = "12" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "20-" Then
            ' "20-" going to "21" shows goed3a rather than goed2a. The lbTel9 "20-" branch below
            ' does the same.
            lbTel8.Text = "21" : e0.Text = "6" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "11+" Then
            ' The "+" suffix is replaced by "-", so after this press none of the plain-number
            ' branches for lbTel9 match the label any more. The 10 tile handler also accepts
            ' "11+", but turns it straight into "12".
            lbTel9.Text = "11-" : t0.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "2-" Then
            lbTel9.Text = "3" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "3-" Then
            lbTel9.Text = "4" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "7-" Then
            lbTel9.Text = "8" : e0.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "20-" Then
            lbTel9.Text = "21" : e0.Text = "6" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "2" Then
            ' These lbTel10 and lbTel11 branches leave t0 and e0 unchanged and always show goed3a.
            ' Since the result is again a plain number, it can match another branch on a later
            ' press.
            lbTel10.Text = "3" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "9" Then
            ' "9" becomes "10", and "10" is listed on the next branch. One press still stops here,
            ' so reaching "11" takes a second press of 6.
            lbTel10.Text = "10" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "10" Then
            lbTel10.Text = "11" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "18" Then
            lbTel10.Text = "19" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "39" Then
            lbTel10.Text = "40" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "1" Then
            lbTel11.Text = "2" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "4" Then
            lbTel11.Text = "5" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "5" Then
            ' Two presses of 6 carry lbTel11 from "4" to "5" and then to "6". The earlier "4"
            ' branch wins the first press.
            lbTel11.Text = "6" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "7" Then
            lbTel11.Text = "8" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "17" Then
            lbTel11.Text = "18" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "18" Then
            ' Trace: lbTel11 "17" becomes "18" and then "19" on two presses of 6. A press of 7
            ' then turns "19" into "20".
            lbTel11.Text = "19" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "38" Then
            lbTel11.Text = "39" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "40" Then
            lbTel11.Text = "41" : goed3a.Visible = True : goedx.Visible = True
        Else
            ' None of the three handlers in this file sets a mark back to invisible. A wrong press
            ' only adds fout1a and foutx and leaves every lbTel label as it was.
            fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handler for the 7 button, following the same rules as for 6. The first matching label wins.
    ''' "N" becomes "N-" with t0, "N-" becomes the next number with e0, and lbTel10 and lbTel11 just
    ''' add one.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        ' lbTel1 is tested only in the 6 and 7 handlers. A press of 8 never advances it.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "2-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "11+" Then
            ' Same "11+" to "11-" change as in the 6 handler. Because lbTel1 is tested first, this
            ' branch takes the press before any later label that also holds "11+".
            lbTel1.Text = "11-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "3-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "18-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "6-" Then
            ' "6-" becomes "7" and the digit goes to e0, so the pressed 7 equals the new units
            ' digit.
            lbTel2.Text = "7" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "14-" Then
            lbTel2.Text = "15" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "7-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "17-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "3-" Then
            lbTel3.Text = "4" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "13-" Then
            lbTel3.Text = "14" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "16-" Then
            ' Trace: lbTel3 "16-" becomes "17" here, then "17-" on another press of 7 through the
            ' earlier "17" branch, then "18" on a press of 8.
            lbTel3.Text = "17" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "19-" Then
            lbTel3.Text = "20" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "4-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "10-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "11+" Then
            ' Four labels accept "11+" on 7: lbTel1, lbTel4, lbTel5 and lbTel8. The earliest one
            ' in the chain that holds it is the one that changes.
            lbTel4.Text = "11-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "18-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "4-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "11+" Then
            lbTel5.Text = "11-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "14-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "19-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "3" Then
            lbTel8.Text = "3-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "10" Then
            lbTel8.Text = "10-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "11+" Then
            lbTel8.Text = "11-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "15" Then
            lbTel8.Text = "15-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "16" Then
            lbTel8.Text = "16-" : t0.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "4-" Then
            lbTel8.Text = "5" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "6-" Then
            lbTel8.Text = "7" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "7-" Then
            lbTel8.Text = "8" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "12-" Then
            lbTel8.Text = "13" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "19-" Then
            ' "19-" becomes "20" with goed2a. In the 6 handler the step from "20-" to "21" shows
            ' goed3a instead.
            lbTel8.Text = "20" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "4-" Then
            lbTel9.Text = "5" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "12-" Then
            lbTel9.Text = "13" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "15-" Then
            lbTel9.Text = "16" : e0.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "8" Then
            ' Trace: lbTel10 "8" becomes "9" on 7, then "10" and "11" on two presses of 6.
            lbTel10.Text = "9" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "28" Then
            lbTel10.Text = "29" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "32" Then
            lbTel10.Text = "33" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "37" Then
            lbTel10.Text = "38" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "2" Then
            lbTel11.Text = "3" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "3" Then
            ' "3" becomes "4", and the 6 handler then turns lbTel11 "4" into "5", so 7 and 6
            ' presses can alternate along one exercise.
            lbTel11.Text = "4" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "8" Then
            lbTel11.Text = "9" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "9" Then
            ' "8", "9" and "10" are consecutive entries, so three presses of 7 move lbTel11 from
            ' "8" to "11", one step per press.
            lbTel11.Text = "10" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "10" Then
            lbTel11.Text = "11" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "13" Then
            lbTel11.Text = "14" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "19" Then
            lbTel11.Text = "20" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel11.Text = "37" Then
            lbTel11.Text = "38" : goed3a.Visible = True : goedx.Visible = True
        Else
            ' The wrong-answer marks here are the same fout1a and foutx that the 6 and 8 handlers
            ' show.
            fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handler for the 8 button, following the same rules. It has no branch at all for lbTel1,
    ''' lbTel7 or lbTel11, so those exercises never advance on 8.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        ' Trace: lbTel2 "1" becomes "1-" on 8. A press of 6 then turns "1-" into "2".
        If lbTel2.Text = "1" Then
            lbTel2.Text = "1-" : t0.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "10-" : t0.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "3-" Then
            ' "3-" becomes "4", and a press of 6 then turns lbTel2 "4" into "4-".
            lbTel2.Text = "4" : e0.Text = "8" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "19-" Then
            lbTel2.Text = "20" : e0.Text = "8" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "11-" Then
            ' The new text "12" has no lbTel3 entry in this file's handlers.
            lbTel3.Text = "12" : e0.Text = "8" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "17-" Then
            lbTel3.Text = "18" : e0.Text = "8" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "3-" : t0.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "13-" : t0.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "19-" : t0.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "3-" : t0.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "12-" : t0.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "20-" : t0.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            ' This is the only lbTel6 branch here. Across the three handlers every lbTel6 entry is
            ' a plain number that gains "-", and none of them accepts a dash-ended lbTel6.
            lbTel6.Text = "9-" : t0.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "1" Then
            ' lbTel8 "1" and "1-" are both listed in this chain. The plain test comes first, so
            ' one press makes "1-" and a second press of 8 makes "2".
            lbTel8.Text = "1-" : t0.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "12" Then
            ' Trace: lbTel8 "12" becomes "12-" here, and a press of 7 then turns "12-" into "13".
            lbTel8.Text = "12-" : t0.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "1-" Then
            lbTel8.Text = "2" : e0.Text = "8" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "5-" Then
            lbTel8.Text = "6" : e0.Text = "8" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "13-" Then
            ' "13-" becomes "14", and a press of 6 then turns lbTel8 "14" into "14-".
            lbTel8.Text = "14" : e0.Text = "8" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "1-" Then
            lbTel9.Text = "2" : e0.Text = "8" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "5-" Then
            lbTel9.Text = "6" : e0.Text = "8" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "3" Then
            ' As in the other handlers, lbTel10 advances by one without touching t0 or e0. "3"
            ' becomes "4".
            lbTel10.Text = "4" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "22" Then
            lbTel10.Text = "23" : goed3a.Visible = True : goedx.Visible = True
        Else
            ' Any text not listed above, including the "1+" that the menu handler writes to start
            ' an exercise, lands here on 8.
            fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub

End Class
