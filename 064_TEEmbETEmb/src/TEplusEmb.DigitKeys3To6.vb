' Handles the on-screen digit buttons 3 to 6 of a form that walks through fixed scripts of steps.
' Each script's position is kept as text in one of four counter labels: lbTel1, lbTel2, lbTel3 or
' lbTel6. Each handler tests the counters in that order against the step values at which its digit
' is the expected answer. The first match writes the digit into that step's target label, sets the
' counter to the following step, and shows one goed marker together with goedx. If no counter
' holds such a value, the four fout markers and foutx are shown and nothing else changes, so the
' counters are the only state these handlers share.
Partial Public Class TEplusEmb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts 3 at each step listed in the chain below. The ElseIf order matters. lbTel1 is tested
    ''' first, so when it holds a listed value, lbTel2, lbTel3 and lbTel6 are not examined even if
    ''' one of them also matches. When lbTel1 holds an unlisted value, the chain falls through and a
    ''' later counter can still match.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4" : een3.Text = "3" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "46" Then
            ' Steps 46 and 47 both expect a 3. Two presses in a row therefore move lbTel1 from 46
            ' to 48, filling een5 and then een4, and they show goed2a and then goed1a.
            lbTel1.Text = "47" : een5.Text = "3" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48" : een4.Text = "3" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "49" Then
            lbTel1.Text = "50" : een3x.Text = "3" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            ' After 51 the counter jumps to 61 instead of 52. This is the step that fills someen1,
            ' and it shows goed3a rather than goed1a or goed2a.
            lbTel1.Text = "61" : someen1.Text = "3" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82" : een1.Text = "3" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            ' lbTel2 runs its own script over the same target labels. At step 4 the digit lands in
            ' een3, which lbTel1 fills at step 3, but the marker is goed2a instead of goed1a.
            lbTel2.Text = "5" : een3.Text = "3" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6" : tien2.Text = "3" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10" : tien3.Text = "3" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12" : somtien1.Text = "3" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22" : tien1.Text = "3" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48" : een5.Text = "3" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49" : een4.Text = "3" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51" : een3x.Text = "3" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            ' As in lbTel1, the someen1 step jumps ahead to 61 and shows goed3a.
            lbTel2.Text = "61" : someen1.Text = "3" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83" : een1.Text = "3" : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "26" Then
            ' lbTel3 steps write to the E and T labels and show the b-group markers goed1b, goed2b
            ' or goed3b.
            lbTel3.Text = "27" : E2b.Text = "3" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29" : somE2.Text = "3" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31" : somE3.Text = "3" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            ' Step 35 jumps to 41 once somE4 is filled. Among the lbTel3 steps in this handler, it
            ' is the only one that shows goed3b.
            lbTel3.Text = "41" : somE4.Text = "3" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52" : E4a.Text = "3" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62" : E1b.Text = "3" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel6.Text = "4" Then
            ' lbTel6 takes two entries per step. A plain value N takes the tens digit into tien
            ' and becomes N with a trailing hyphen. N with a hyphen then takes the units digit
            ' into een and becomes the next plain number. For example, at 10-, pressing 3 writes
            ' een and sets 11. Pressing 3 again then matches 11 here, writes tien and sets 11-.
            lbTel6.Text = "4-" : tien.Text = "3" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "11-" : tien.Text = "3" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "24-" : tien.Text = "3" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "8-" Then
            ' Comparisons are exact strings, so 8- and 8 are different steps. In every units case
            ' across these four handlers, the counter moves to the next plain number, here from 8-
            ' to 9.
            lbTel6.Text = "9" : een.Text = "3" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "10-" Then
            lbTel6.Text = "11" : een.Text = "3" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "12-" Then
            lbTel6.Text = "13" : een.Text = "3" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "16-" Then
            lbTel6.Text = "17" : een.Text = "3" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "19-" Then
            lbTel6.Text = "20" : een.Text = "3" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "26-" Then
            lbTel6.Text = "27" : een.Text = "3" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "29-" Then
            lbTel6.Text = "30" : een.Text = "3" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "30-" Then
            lbTel6.Text = "31" : een.Text = "3" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "32-" Then
            lbTel6.Text = "33" : een.Text = "3" : goed2c.Visible = True : goedx.Visible = True

        Else
            ' Reached when no counter sits at a step that expects a 3. All four fout markers and
            ' foutx are shown together, whichever script is active. No counter or target label
            ' changes, so the same step can be tried again. Nothing in these handlers hides the
            ' fout or goed markers afterwards.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Uses the same scheme as the 3 button, with 4 as the answer. The lbTel2 tests are split into
    ''' two groups. Their relative order has no effect, because each lbTel2 value appears only once
    ''' in this chain.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        If lbTel1.Text = "23" Then
            lbTel1.Text = "24" : een3.Text = "4" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27" : een5.Text = "4" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28" : een4.Text = "4" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "29" Then
            lbTel1.Text = "30" : een3x.Text = "4" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            ' 31 jumps to 41 for the someen1 step, the same kind of skip as the 3 button's 51 to
            ' 61.
            lbTel1.Text = "41" : someen1.Text = "4" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62" : een1.Text = "4" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25" : een3.Text = "4" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26" : tien2.Text = "4" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30" : tien3.Text = "4" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32" : somtien1.Text = "4" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28" : een5.Text = "4" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29" : een4.Text = "4" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31" : een3x.Text = "4" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            ' The lbTel2 someen1 step jumps from 32 to 41. Step 41 then expects a 4 into tien1 a
            ' few lines below, so pressing 4 twice completes both steps.
            lbTel2.Text = "41" : someen1.Text = "4" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42" : tien1.Text = "4" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63" : een1.Text = "4" : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then
            ' Step 1 of lbTel3 expects a 4 into E1b. Each handler holds only the steps whose
            ' answer is its own digit, so one lbTel3 script is spread across the four buttons.
            lbTel3.Text = "2" : E1b.Text = "4" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67" : E2b.Text = "4" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "68" Then
            lbTel3.Text = "69" : somE2.Text = "4" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71" : somE3.Text = "4" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "75" Then
            ' Step 75 jumps to 100 after somE4 is filled and shows goed3b. None of these four
            ' handlers tests lbTel3 for 100.
            lbTel3.Text = "100" : somE4.Text = "4" : goed3b.Visible = True : goedx.Visible = True

        ElseIf lbTel6.Text = "9" Then
            ' Tens phase of lbTel6. A plain step number gains a hyphen, and the 4 goes into tien.
            lbTel6.Text = "9-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "13-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "21-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "26-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "32-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "34-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "36-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True

        ElseIf lbTel6.Text = "3-" Then
            ' Units phase of lbTel6. 3- becomes 4, and the 4 goes into een. The 3 button then
            ' matches plain 4 as a tens step.
            lbTel6.Text = "4" : een.Text = "4" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "5-" Then
            lbTel6.Text = "6" : een.Text = "4" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "14-" Then
            lbTel6.Text = "15" : een.Text = "4" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "18-" Then
            lbTel6.Text = "19" : een.Text = "4" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "22-" Then
            lbTel6.Text = "23" : een.Text = "4" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "27-" Then
            lbTel6.Text = "28" : een.Text = "4" : goed2c.Visible = True : goedx.Visible = True
        Else
            ' Reached when no counter is at a step that expects a 4. It behaves the same as the 3
            ' button's fallback: all fout markers are shown and the state is left unchanged.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Fewer steps expect a 5, but the counters are tested in the same order. The first matching
    ''' counter wins, and the fout markers are shown when none matches.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3" : een2.Text = "5" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42" : een1.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44" : een3.Text = "5" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4" : een2.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43" : een1.Text = "5" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45" : een3.Text = "5" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46" : tien2.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "49" Then
            lbTel2.Text = "50" : tien3.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52" : somtien1.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62" : tien1.Text = "5" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32" : E4a.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "52" Then
            ' At lbTel3 step 52 the 5 goes into T4b. At step 51, the 3 button wrote E4a, so
            ' consecutive lbTel3 steps fill different labels and show different markers.
            lbTel3.Text = "53" : T4b.Text = "5" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "16-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "23-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "27-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "29" Then
            lbTel6.Text = "29-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "31-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "38-" Then
            ' 38- is the only units case for this digit. It sets lbTel6 to 39, which the 6 button
            ' then accepts as a tens step.
            lbTel6.Text = "39" : een.Text = "5" : goed2c.Visible = True : goedx.Visible = True

        Else
            ' Reached when no counter is at a step that expects a 5. The fout markers are shown
            ' and the counters stay as they are.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Accepts 6 for the steps below. lbTel1 holds only two such steps, so most presses of this
    ''' button are decided by lbTel2, lbTel3 or lbTel6.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        If lbTel1.Text = "21" Then
            lbTel1.Text = "22" : een1.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64" : een3.Text = "6" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23" : een1.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65" : een3.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66" : tien2.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70" : tien3.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72" : somtien1.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82" : tien1.Text = "6" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "11" Then
            ' Steps 11 and 13 both show goed1b but fill different labels, E4a and E4b. Step 12
            ' must be answered by another digit button before step 13 can match.
            lbTel3.Text = "12" : E4a.Text = "6" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14" : E4b.Text = "6" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43" : somT1.Text = "6" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45" : T2a.Text = "6" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "47" Then
            ' Within the lbTel3 steps at 42 and above, the marker alternates. Steps 42, 44, 54 and
            ' 72 show goed2b, while steps 47 and 49 show goed1b.
            lbTel3.Text = "48" : somT2.Text = "6" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "49" Then
            lbTel3.Text = "50" : somT3.Text = "6" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55" : somT4.Text = "6" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73" : T4b.Text = "6" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel6.Text = "2" Then
            ' lbTel6 tens phase again. Step 2 becomes 2-, and the 6 goes into tien.
            lbTel6.Text = "2-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "18-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "19-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "30" Then
            lbTel6.Text = "30-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "33-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "39" Then
            lbTel6.Text = "39-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "37-" Then
            ' 37- becomes plain 38 after the 6 goes into een. None of these four handlers tests
            ' lbTel6 for a plain 38.
            lbTel6.Text = "38" : een.Text = "6" : goed2c.Visible = True : goedx.Visible = True

        Else
            ' Reached when no counter is at a step that expects a 6. All fout markers and foutx
            ' become visible, and no counter advances.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
        End If

    End Sub
End Class
