' Handles presses of the 7 and 8 buttons in a digit-entry exercise. Each handler checks the
' pressed digit against the step held as text in the counter labels lbTel1 to lbTel6 and lbTel9.
' When a counter is on a step that expects this digit, the handler writes the digit into one
' answer label, moves that counter's text to another step and shows tick labels. Otherwise it
' shows every cross label and returns. The counters' texts are the only state the two handlers
' share, and a counter moves only when a branch matches its exact text.
Partial Public Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

#Region "klik 789"
    ''' <summary>
    ''' Checks the digit 7 against whichever counter is on a step that expects a 7. The If/ElseIf
    ''' chain stops at the first match, and counters are tested in the fixed order lbTel1, 2, 3, 4,
    ''' 5, 6, 9. If two counters both hold a matching value, only the earlier one advances, so
    ''' moving a block changes which exercise wins.
    ''' </summary>
    Private Sub Klik7_Click(sender As System.Object, e As System.EventArgs) Handles Klik7.Click

        ' These are exact string comparisons, so "07" or " 101" never match and fall through to
        ' the crosses. The new value is the step that the next press is checked against.
        If lbTel1.Text = "101" Then
            ' Every matching branch does the same things in the same order: move the counter,
            ' write the pressed digit into one answer label, and show a position tick together
            ' with goedx. Only the label names and the new counter text differ from branch to
            ' branch.
            lbTel1.Text = "102"
            t1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            ' Different counter values can fill the same answer label. Here 64 and 104 both write
            ' e2, and 69 and 109 both write spl1, so these lbTel1 steps repeat with an offset of
            ' 40.
            lbTel1.Text = "65"
            e2.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "104" Then
            lbTel1.Text = "105"
            e2.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "69" Then
            lbTel1.Text = "70"
            spl1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "109" Then
            lbTel1.Text = "110"
            spl1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "55" Then
            ' Not every step adds one. Finishing this step jumps from 55 to 61, so this counter
            ' never reaches 56 to 60 through this branch. New jump targets must match the values
            ' the handlers test.
            lbTel1.Text = "61"
            som3b.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            ' lbTel2 is tested only when no lbTel1 value matched. With lbTel1 at 101 and lbTel2 at
            ' 1, a 7 moves lbTel1 to 102 and leaves lbTel2 at 1.
            lbTel2.Text = "2"
            t1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "121" Then
            lbTel2.Text = "122"
            t1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            e1.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            e2.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            stap1a.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            som2b.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" Then
            ' Another jump, this time of nine: 92 becomes 101, and 132 below becomes 141.
            lbTel2.Text = "101"
            som3b.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "132" Then
            lbTel2.Text = "141"
            som3b.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "14" Then
            ' In lbTel3, steps 14 and 16 both take a 7 but fill different labels. At 14 a 7 writes
            ' e3c and moves to 15, and at 16 it writes e3d and ends the block at 21. Neither
            ' handler here tests 15, so at that step this counter matches neither 7 nor 8.
            lbTel3.Text = "15"
            e3c.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "21"
            e3d.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            e3a.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            ' Consecutive steps can expect the same digit. At 26 a 7 fills e1b and sets 27, and 27
            ' is again a 7 step, for e2b. Because only one branch runs per click, one press moves
            ' exactly one step.
            lbTel3.Text = "27"
            e1b.Text = "7"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            e2b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "134" Then
            lbTel3.Text = "135"
            e3c.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "136" Then
            lbTel3.Text = "141"
            e3d.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "141" Then
            ' Reaching 141 through the 131 branch below puts lbTel4 directly on this step. From
            ' 131, two presses of 7 in a row are right: the first fills e3d and sets 141, and the
            ' second matches here, fills t2a and sets 142.
            lbTel4.Text = "142"
            t2a.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45"
            e3a.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            e1b.Text = "7"
            goed2b.Visible = True
        ElseIf lbTel4.Text = "107" Then
            lbTel4.Text = "108"
            e2b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "129" Then
            lbTel4.Text = "130"
            e3b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "131" Then
            lbTel4.Text = "141"
            e3d.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            ' lbTel5 and lbTel6 fill the same labels, fase2a and fase2c, and show the same ticks.
            ' Their blocks end at different values, though: lbTel5 jumps from 56 and lbTel6 from
            ' 54, and both land on 61. When both counters hold 2, a 7 moves only lbTel5, because
            ' it is tested first.
            lbTel5.Text = "3"
            fase2a.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "56" Then
            lbTel5.Text = "61"
            fase2c.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "76" Then
            lbTel5.Text = "81"
            fase2c.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "2" Then
            lbTel6.Text = "3"
            fase2a.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "54" Then
            lbTel6.Text = "61"
            fase2c.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "74" Then
            lbTel6.Text = "81"
            fase2c.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "2" Then
            ' lbTel9 uses two kinds of text. A plain number is a step that fills tien, and a
            ' number ending in "-" is a step that fills een. In this handler only plain 2 appears,
            ' and it moves to "2-". Neither handler here tests "2-".
            lbTel9.Text = "2-"
            tien.Text = "7"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "1-" Then
            ' Each "-" step fills een and sets the next plain number. Worked example: at "1-" a 7
            ' fills een and sets "2". A second 7 then matches the plain "2" branch above, fills
            ' tien and sets "2-".
            lbTel9.Text = "2"
            een.Text = "7"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "3-" Then
            lbTel9.Text = "4"
            een.Text = "7"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "4-" Then
            lbTel9.Text = "5"
            een.Text = "7"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "6-" Then
            lbTel9.Text = "7"
            een.Text = "7"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "14-" Then
            lbTel9.Text = "15"
            een.Text = "7"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "18-" Then
            lbTel9.Text = "19"
            een.Text = "7"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "23-" Then
            lbTel9.Text = "24"
            een.Text = "7"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "34-" Then
            lbTel9.Text = "35"
            een.Text = "7"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "36-" Then
            lbTel9.Text = "37"
            een.Text = "7"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "39-" Then
            lbTel9.Text = "40"
            een.Text = "7"
            goed2d.Visible = True
            goedx.Visible = True
        Else
            ' Reached only when no counter holds a step that takes 7. Every cross label is shown
            ' at once, whatever position was being answered, and no counter changes, so the same
            ' step stays open for another digit.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' Runs after every right press (a wrong one leaves the Sub first), and only when aan is
        ' visible, so aan's visibility is the sound switch. Assigning URL makes the player load the
        ' file and, with its default auto-start setting, play it.
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
    End Sub

    ''' <summary>
    ''' Same scheme as Klik7_Click for the digit 8. No counter value is tested by both handlers, so
    ''' each step accepts exactly one of the two digits. Adding a value to both for the same counter
    ''' would make either digit count as right, and the handler tested first in the event order
    ''' would not matter.
    ''' </summary>
    Private Sub Klik8_Click(sender As System.Object, e As System.EventArgs) Handles Klik8.Click
        ' The lbTel1 steps that take an 8 are 4, 9, 81 and 35. Together with the 7 steps in
        ' Klik7_Click they fix which lbTel1 positions take which digit. Any other lbTel1 value
        ' matches neither handler.
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            e2.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            spl1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            t1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "35" Then
            ' som3b is the last position of this block. As with 55 in Klik7_Click, the counter
            ' jumps to one past the next multiple of ten, so 35 becomes 41.
            lbTel1.Text = "41"
            som3b.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            ' Worked example, assuming no lbTel1 step matches. With lbTel2 at 1, a 7 in
            ' Klik7_Click fills t1 and sets 2, and then an 8 here fills e1 and sets 3. So 7
            ' followed by 8 is the right order for those two positions.
            lbTel2.Text = "3"
            e1.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            som2b.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            t1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            e2.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "144" Then
            lbTel2.Text = "145"
            e2.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            ' The som3b steps for lbTel2 end a block with a jump of nine: 72 goes to 81 and 152 to
            ' 161. This mirrors 92 and 132 in Klik7_Click, where the same position takes a 7.
            lbTel2.Text = "81"
            som3b.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "152" Then
            lbTel2.Text = "161"
            som3b.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "34" Then
            ' lbTel3 repeats one e3c/e3d pair across several blocks. At x4 an 8 goes into e3c and
            ' the counter moves to x5. At x6 an 8 goes into e3d and the counter jumps to the next
            ' x1. In the blocks at 14/16 and 134/136 the same positions take a 7 instead, in
            ' Klik7_Click.
            lbTel3.Text = "35"
            e3c.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            e3c.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "94" Then
            lbTel3.Text = "95"
            e3c.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "154" Then
            lbTel3.Text = "155"
            e3c.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            ' As in Klik7_Click, the last step of a block jumps ahead to the next block's start:
            ' 36 becomes 41, 56 becomes 61, and 96 becomes 101.
            lbTel3.Text = "41"
            e3d.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" Then
            lbTel3.Text = "61"
            e3d.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "96" Then
            lbTel3.Text = "101"
            e3d.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "156" Then
            lbTel3.Text = "161"
            e3d.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "9" Then
            ' At lbTel4 9 an 8 fills e3b and moves to 10, and at 11 it fills e3d and jumps to 21.
            ' Neither handler here tests 10, so that step takes some other digit.
            lbTel4.Text = "10"
            e3b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            ' Worked example for lbTel4: at 49 an 8 fills e3b and sets 50. At 51 an 8 fills e3d
            ' and jumps to 61.
            lbTel4.Text = "21"
            e3d.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "144" Then
            lbTel4.Text = "145"
            e3a.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "146" Then
            lbTel4.Text = "147"
            e1b.Text = "8"
            goed2b.Visible = True
        ElseIf lbTel4.Text = "167" Then
            lbTel4.Text = "168"
            e2b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "49" Then
            ' In the blocks at 41, 61, 81 and 101, an 8 is right at x9, which fills e3b, and again
            ' at x1, which fills e3d and jumps ten further. For example, 109 becomes 110 and 111
            ' becomes 121. In the block that reaches 129, e3b instead takes a 7, in Klik7_Click.
            lbTel4.Text = "50"
            e3b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "69" Then
            lbTel4.Text = "70"
            e3b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "89" Then
            lbTel4.Text = "90"
            e3b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "109" Then
            lbTel4.Text = "110"
            e3b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "61"
            e3d.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "81"
            e3d.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "101"
            e3d.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "111" Then
            lbTel4.Text = "121"
            e3d.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "42" Then
            ' lbTel5 at 42 takes an 8 into fase2a, while at 2 the same label takes a 7. This shows
            ' that each block chooses its own digit for the same position.
            lbTel5.Text = "43"
            fase2a.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "41"
            fase2c.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "86" Then
            lbTel5.Text = "91"
            fase2c.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "96" Then
            lbTel5.Text = "101"
            fase2c.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "42" Then
            lbTel6.Text = "43"
            fase2a.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "41"
            fase2c.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "84" Then
            lbTel6.Text = "91"
            fase2c.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "94" Then
            lbTel6.Text = "101"
            fase2c.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "5-" Then
            ' Every lbTel9 step in this handler ends in "-" and sets the next plain number, so an
            ' 8 only ever fills een and never tien. For example, "12-" becomes "13" and "13-"
            ' becomes "14", so an 8 can be right for two items in a row.
            lbTel9.Text = "6"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "10-" Then
            lbTel9.Text = "11"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "12-" Then
            lbTel9.Text = "13"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "13-" Then
            lbTel9.Text = "14"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "17-" Then
            lbTel9.Text = "18"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "20-" Then
            lbTel9.Text = "21"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "21-" Then
            lbTel9.Text = "22"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "22-" Then
            lbTel9.Text = "23"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "26-" Then
            lbTel9.Text = "27"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "31-" Then
            lbTel9.Text = "32"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "37-" Then
            lbTel9.Text = "38"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "38-" Then
            lbTel9.Text = "39"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "40-" Then
            ' The final step sets "100" instead of "41". No lbTel9 branch in either handler tests
            ' "100", so later presses of 7 or 8 find no step for this counter.
            lbTel9.Text = "100"
            een.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        Else
            ' These are the same cross labels as in Klik7_Click. Every counter keeps its text, so
            ' the position still waits for its right digit.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' Same file and same aan check as in Klik7_Click, so a tick is followed by the sound
        ' and a cross by none.
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
    End Sub

#End Region

End Class
