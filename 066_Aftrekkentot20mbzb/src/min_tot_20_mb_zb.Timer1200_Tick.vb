' Moves a subtraction-to-twenty drill on by one step after each answer. When the answer timer
' fires, it clears the feedback and writes the next exercise for whichever of the six series
' counters (lbTel1 to lbTel6) holds the current step. At the end of a series it also scores and
' stores the result. The counters are label texts: series 1, 2, 3 and 5 step through "2" to "20",
' with "11-" as the half-way step and "22" as the end. Series 6 uses "11--" for its half-way step,
' and series 4 runs up to "101" over five exercises. The order of the blocks matters: rows are
' cleared before they are rewritten, so the half-way step can empty the list and put back row 1.
' The pass mark is set before resultaat_invoegen stores it, and op compared with Totaal decides
' pass or fail and which picture and message the evaluation panel shows.
Imports System.Data.SqlServerCe
Partial Public Class min_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The timer is switched off first so this step runs once per answer. Everything below reads
    ''' the counters as they stand at that moment.
    ''' </summary>
    Private Sub Timer1200_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1200.Tick
        Timer1200.Enabled = False
        'raadsvraag
        raad1.Visible = False
        raad2.Visible = False
        raad3.Visible = False
        'goede antwoord verdwijnt
        goed1.Visible = False
        ' These labels are hidden on every tick, before any series test, so correct-answer
        ' feedback from the last step never carries over into the next one.
        goed2.Visible = False
        goed3.Visible = False
        goed1a.Visible = False
        goed2a.Visible = False
        goed3a.Visible = False
        ' sommenrijen en haakjes verdwijnen bij vorige oefening
        If lbTel1.Text = "11-" Or lbTel1.Text = "22" Or lbTel2.Text = "11-" Or lbTel2.Text = "22" Or lbTel3.Text = "11-" Or lbTel3.Text = "22" Or lbTel5.Text = "11-" Or lbTel5.Text = "22" Or lbTel6.Text = "11--" Or lbTel6.Text = "22" Then
            goed3.Visible = False
            ' At the half-way and end steps, all three side labels of each of the ten rows are
            ' hidden. Series 4 is not tested here. Because this block is an If with an ElseIf, the
            ' series 4 reset below is skipped whenever one of these counters matches.
            lb1a1.Visible = False
            lb1a2.Visible = False
            lb1a3.Visible = False
            lb2a1.Visible = False
            lb2a2.Visible = False
            lb2a3.Visible = False
            lb3a1.Visible = False
            lb3a2.Visible = False
            lb3a3.Visible = False
            lb4a1.Visible = False
            lb4a2.Visible = False
            lb4a3.Visible = False
            lb5a1.Visible = False
            lb5a2.Visible = False
            lb5a3.Visible = False
            lb6a1.Visible = False
            lb6a2.Visible = False
            lb6a3.Visible = False
            lb7a1.Visible = False
            lb7a2.Visible = False
            lb7a3.Visible = False
            lb8a1.Visible = False
            lb8a2.Visible = False
            lb8a3.Visible = False
            lb9a1.Visible = False
            lb9a2.Visible = False
            lb9a3.Visible = False
            lb10a1.Visible = False
            lb10a2.Visible = False
            lb10a3.Visible = False
            ' The ten row texts are emptied so the second half starts on an empty list. At "22" no
            ' branch below writes a row, so the list stays empty once the series ends. At "11-"
            ' only row 1 is written again in this same tick.
            lb1a.Text = ""
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""

        ElseIf lbTel4.Text = "21" Or lbTel4.Text = "41" Or lbTel4.Text = "61" Or lbTel4.Text = "81" Then
            ' Only the eighteen boxes the pupil fills in are set back to light yellow. tb2a1,
            ' tb2a2, tb3b1, tb3b2, tb3c1 and tb3c2 get the given operands further down and are
            ' left as they are.
            tb1a1.BackColor = Color.LightYellow
            tb1a2.BackColor = Color.LightYellow
            tb1a3.BackColor = Color.LightYellow
            tb2a3.BackColor = Color.LightYellow
            tb1b1.BackColor = Color.LightYellow
            tb1b2.BackColor = Color.LightYellow
            tb1b3.BackColor = Color.LightYellow
            tb2b1.BackColor = Color.LightYellow
            tb2b2.BackColor = Color.LightYellow
            tb2b3.BackColor = Color.LightYellow
            tb3b3.BackColor = Color.LightYellow
            tb1c1.BackColor = Color.LightYellow
            tb1c2.BackColor = Color.LightYellow
            tb1c3.BackColor = Color.LightYellow
            tb2c1.BackColor = Color.LightYellow
            tb2c2.BackColor = Color.LightYellow
            tb2c3.BackColor = Color.LightYellow
            tb3c3.BackColor = Color.LightYellow
            ' The focus chain below has no value ending in 1, so this focus on the first box stays
            ' for the new exercise.
            tb1a1.Focus()
            ' The boxes are emptied before the given numbers are written further down. Swapping
            ' the order would wipe those numbers.
            tb1a1.Text = ""
            tb1a2.Text = ""
            tb1a3.Text = ""
            tb2a1.Text = ""
            tb2a2.Text = ""
            tb2a3.Text = ""
            tb1b1.Text = ""
            tb1b2.Text = ""
            tb1b3.Text = ""
            tb2b1.Text = ""
            tb2b2.Text = ""
            tb2b3.Text = ""
            tb3b1.Text = ""
            tb3b2.Text = ""
            tb3b3.Text = ""
            tb1c1.Text = ""
            tb1c2.Text = ""
            tb1c3.Text = ""
            tb2c1.Text = ""
            tb2c2.Text = ""
            tb2c3.Text = ""
            tb3c1.Text = ""
            tb3c2.Text = ""
            tb3c3.Text = ""
            vb.Text = ""

        End If
        ' The sixteen choice labels are emptied only when a series ends. At the half-way step they
        ' are overwritten with a new set instead.
        If lbTel1.Text = "22" Or lbTel2.Text = "22" Or lbTel3.Text = "22" Or lbTel5.Text = "22" Or lbTel6.Text = "22" Then
            'viragen verdwijnen bij vorige oefening
            lb1.Text = ""
            ' Series 4 is not in this test, so its choice labels keep their text at "101". Series
            ' 1 and 5 also keep their choice set at "11-", because they are neither cleared here
            ' nor refilled below.
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
            lb11.Text = ""
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
        End If
        ' Series 1 shows the exercise for counter value n in row lb{n}a, and 11 to 20 reuse rows 1
        ' to 10. For example, "13" writes lb3a, "20" writes lb10a and "11-" writes lb1a. The
        ' question mark marks the number to find. Series 2, 3, 5 and 6 use the same row mapping.
        If lbTel1.Text = "2" Then
            ' Two forms alternate. "17 - ?   =   10" asks what to take off to land on ten, and "13
            ' - 10   =   ?" takes ten off. Every sum stays between 11 and 20, so either form has
            ' an answer from 1 to 10. No branch in this chain writes a row for counter value 1.
            lb2a.Text = "17 - ?   =   10"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Text = "13 - 10   =   ?"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Text = "19 - 10   =   ?"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Text = "12 - ?   =   10"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Text = "18 - ?   =   10"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Text = "18 - 10   =   ?"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Text = "11 - 10   =   ?"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Text = "20 - 10   =   ?"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Text = "11 - ?   =   10"
        ElseIf lbTel1.Text = "11-" Then
            lb1a.Text = "12 - 10   =   ?"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Text = "14 - ?   =   10"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Text = "14 - 10   =   ?"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Text = "16 - ?   =   10"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Text = "19 - ?   =   10"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Text = "15  -10   =   ?"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Text = "13 - ?   =   10"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Text = "15 - ?   =   10"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Text = "16 - 10   =   ?"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Text = "17 - 10   =   ?"

        End If
        If lbTel2.Text = "2" Then
            ' Series 2 shows bare sums, each to be matched with its partner sum among the sixteen
            ' choice labels. For example, "19 - 15" and "19 - 4" share the parts 15 and 4 of 19.
            lb2a.Text = "19 - 15"
        ElseIf lbTel2.Text = "3" Then
            lb3a.Text = "19 - 12"
        ElseIf lbTel2.Text = "4" Then
            lb4a.Text = "17 - 4"
        ElseIf lbTel2.Text = "5" Then
            lb5a.Text = "20 - 5"
        ElseIf lbTel2.Text = "6" Then
            lb6a.Text = "15 - 6"
        ElseIf lbTel2.Text = "7" Then
            lb7a.Text = "20 - 14"
        ElseIf lbTel2.Text = "8" Then
            lb8a.Text = "13 - 7"
        ElseIf lbTel2.Text = "9" Then
            lb9a.Text = "20 - 16"
        ElseIf lbTel2.Text = "10" Then
            lb10a.Text = "19 - 6"
        ElseIf lbTel2.Text = "11-" Then
            ' At the half-way step, series 2 gets a fresh set of sixteen sums to choose from. lb1a
            ' receives the first exercise again because it was emptied above.
            lb1.Text = "11 - 3"
            ' The set holds the partner of each second-half sum plus six others. For example, lb1a
            ' "20 -  8" pairs with lb16 "20 -12", and "19 - 14" at step 12 pairs with lb13 "19 -
            ' 5". "13 - 9", "14 - 6", "14 - 9", "15 - 4", "16 - 5" and "18 - 6" match no exercise
            ' of the second half.
            lb2.Text = "11 - 7"
            lb3.Text = "12 - 7"
            lb4.Text = "13 - 9"
            lb5.Text = "14 - 6"
            lb6.Text = "14 - 9"
            lb7.Text = "15 - 4"
            lb8.Text = "15 - 8"
            lb9.Text = "16 - 5"
            lb10.Text = "17 - 3"
            lb11.Text = "17 - 8"
            lb12.Text = "18 - 6"
            lb13.Text = "19 - 5"
            lb14.Text = "20 - 2"
            lb15.Text = "20 - 3"
            lb16.Text = "20 -12"
            lb1a.Text = "20 -  8"
        ElseIf lbTel2.Text = "12" Then
            lb2a.Text = "19 - 14"
        ElseIf lbTel2.Text = "13" Then
            lb3a.Text = "20 - 17"
        ElseIf lbTel2.Text = "14" Then
            lb4a.Text = "11 - 8"
        ElseIf lbTel2.Text = "15" Then
            lb5a.Text = "17 - 9"
        ElseIf lbTel2.Text = "16" Then
            lb6a.Text = "20 - 18"
        ElseIf lbTel2.Text = "17" Then
            lb7a.Text = "15 - 7"
        ElseIf lbTel2.Text = "18" Then
            lb8a.Text = "12 - 5"
        ElseIf lbTel2.Text = "19" Then
            lb9a.Text = "17 - 14"
        ElseIf lbTel2.Text = "20" Then
            lb10a.Text = "11 - 4"
        End If
        If lbTel3.Text = "2" Then
            ' Each sum crosses ten, so its first step brings it down to ten and the second takes
            ' off the rest. 15 - 8 splits as -5 then -3, and 11 - 5 as -1 then -4.
            lb2a.Text = "15 - 8"
        ElseIf lbTel3.Text = "3" Then
            lb3a.Text = "11 - 5"
        ElseIf lbTel3.Text = "4" Then
            lb4a.Text = "13 - 6"
        ElseIf lbTel3.Text = "5" Then
            lb5a.Text = "15 - 9"
        ElseIf lbTel3.Text = "6" Then
            lb6a.Text = "13 - 8"
        ElseIf lbTel3.Text = "7" Then
            lb7a.Text = "16 - 9"
        ElseIf lbTel3.Text = "8" Then
            lb8a.Text = "12 - 7"
        ElseIf lbTel3.Text = "9" Then
            lb9a.Text = "13 - 4"
        ElseIf lbTel3.Text = "10" Then
            lb10a.Text = "11 - 7"
        ElseIf lbTel3.Text = "11-" Then
            ' Series 3 offers sixteen step pairs, one of which splits a sum such as 14 - 6 into -4
            ' -2.
            lb1.Text = "-1   -1"
            lb2.Text = "-1   -2"
            lb3.Text = "-1   -3"
            lb4.Text = "-2   -2"
            lb5.Text = "-2   -4"
            lb6.Text = "-3   -2"
            lb7.Text = "-3   -4"
            lb8.Text = "-3   -6"
            lb9.Text = "-4   -2"
            lb10.Text = "-4   -5"
            lb11.Text = "-5   -2"
            lb12.Text = "-5   -3"
            lb13.Text = "-6   -2"
            lb14.Text = "-6   -3"
            lb15.Text = "-7   -2"
            lb16.Text = "-8   -1"
            ' lb1a was emptied above in this same tick, so it must be written here for the second
            ' half to show its first exercise.
            lb1a.Text = "14 - 6"
        ElseIf lbTel3.Text = "12" Then
            ' The second-half sums match the set written at "11-". 16 - 8 matches lb13 "-6   -2",
            ' because sixteen minus six is ten and two more leaves eight. 18 - 9 matches lb16 "-8
            ' -1", and 11 - 2 matches lb1 "-1   -1".
            lb2a.Text = "16 - 8"
        ElseIf lbTel3.Text = "13" Then
            lb3a.Text = "11 - 3"
        ElseIf lbTel3.Text = "14" Then
            lb4a.Text = "13 - 7"
        ElseIf lbTel3.Text = "15" Then
            lb5a.Text = "11 - 2"
        ElseIf lbTel3.Text = "16" Then
            lb6a.Text = "14 - 9"
        ElseIf lbTel3.Text = "17" Then
            lb7a.Text = "18 - 9"
        ElseIf lbTel3.Text = "18" Then
            lb8a.Text = "11 - 4"
        ElseIf lbTel3.Text = "19" Then
            lb9a.Text = "12 - 6"
        ElseIf lbTel3.Text = "20" Then
            lb10a.Text = "13 - 5"
        End If
        ' focus na resultaatinvoer
        If lbTel4.Text = "2" Or lbTel4.Text = "22" Or lbTel4.Text = "42" Or lbTel4.Text = "62" Or lbTel4.Text = "82" Then
            ' The counter values step by twenty, so 2, 22, 42, 62 and 82 all lead to tb1a2 and the
            ' same order repeats for each of the five exercises. Row a takes four answers, with
            ' tb1a1 focused at the start, and rows b and c take seven each, eighteen in all. Five
            ' exercises of eighteen add up to 90, the value Totaal is compared with at "101".
            ' Values ending in 19, 20 or 1 move no focus here.
            tb1a2.Focus()
        ElseIf lbTel4.Text = "3" Or lbTel4.Text = "23" Or lbTel4.Text = "43" Or lbTel4.Text = "63" Or lbTel4.Text = "83" Then
            tb1a3.Focus()
        ElseIf lbTel4.Text = "4" Or lbTel4.Text = "24" Or lbTel4.Text = "44" Or lbTel4.Text = "64" Or lbTel4.Text = "84" Then
            tb2a3.Focus()
        ElseIf lbTel4.Text = "5" Or lbTel4.Text = "25" Or lbTel4.Text = "45" Or lbTel4.Text = "65" Or lbTel4.Text = "85" Then
            tb1b1.Focus()
        ElseIf lbTel4.Text = "6" Or lbTel4.Text = "26" Or lbTel4.Text = "46" Or lbTel4.Text = "66" Or lbTel4.Text = "86" Then
            tb1b2.Focus()
        ElseIf lbTel4.Text = "7" Or lbTel4.Text = "27" Or lbTel4.Text = "47" Or lbTel4.Text = "67" Or lbTel4.Text = "87" Then
            tb1b3.Focus()
        ElseIf lbTel4.Text = "8" Or lbTel4.Text = "28" Or lbTel4.Text = "48" Or lbTel4.Text = "68" Or lbTel4.Text = "88" Then
            tb2b1.Focus()
        ElseIf lbTel4.Text = "9" Or lbTel4.Text = "29" Or lbTel4.Text = "49" Or lbTel4.Text = "69" Or lbTel4.Text = "89" Then
            tb2b2.Focus()
        ElseIf lbTel4.Text = "10" Or lbTel4.Text = "30" Or lbTel4.Text = "50" Or lbTel4.Text = "70" Or lbTel4.Text = "90" Then
            tb2b3.Focus()
        ElseIf lbTel4.Text = "11" Or lbTel4.Text = "31" Or lbTel4.Text = "51" Or lbTel4.Text = "71" Or lbTel4.Text = "91" Then
            tb3b3.Focus()
        ElseIf lbTel4.Text = "12" Or lbTel4.Text = "32" Or lbTel4.Text = "52" Or lbTel4.Text = "72" Or lbTel4.Text = "92" Then
            tb1c1.Focus()
        ElseIf lbTel4.Text = "13" Or lbTel4.Text = "33" Or lbTel4.Text = "53" Or lbTel4.Text = "73" Or lbTel4.Text = "93" Then
            tb1c2.Focus()
        ElseIf lbTel4.Text = "14" Or lbTel4.Text = "34" Or lbTel4.Text = "54" Or lbTel4.Text = "74" Or lbTel4.Text = "94" Then
            tb1c3.Focus()
        ElseIf lbTel4.Text = "15" Or lbTel4.Text = "35" Or lbTel4.Text = "55" Or lbTel4.Text = "75" Or lbTel4.Text = "95" Then
            tb2c1.Focus()
        ElseIf lbTel4.Text = "16" Or lbTel4.Text = "36" Or lbTel4.Text = "56" Or lbTel4.Text = "76" Or lbTel4.Text = "96" Then
            tb2c2.Focus()
        ElseIf lbTel4.Text = "17" Or lbTel4.Text = "37" Or lbTel4.Text = "57" Or lbTel4.Text = "77" Or lbTel4.Text = "97" Then
            tb2c3.Focus()
        ElseIf lbTel4.Text = "18" Or lbTel4.Text = "38" Or lbTel4.Text = "58" Or lbTel4.Text = "78" Or lbTel4.Text = "98" Then
            tb3c3.Focus()
        End If
        ' The three sums of each exercise go to oef1 to oef3, and their two operands are prefilled
        ' in the boxes. The pupil fills in the boxes left empty.
        If lbTel4.Text = "21" Then
            ' oef1 goes with tb2a1 and tb2a2, oef2 with tb3b1 and tb3b2, and oef3 with tb3c1 and
            ' tb3c2. At "21" this puts 19 and 7 in row a, 17 and 14 in row b, and 11 and 4 in row
            ' c. These writes come after the emptying above in the same tick, so they stay.
            oef1.Text = "19 - 7"
            oef2.Text = "17 - 14"
            oef3.Text = "11 - 4"
            tb2a1.Text = "19"
            tb2a2.Text = "7"
            tb3b1.Text = "17"
            tb3b2.Text = "14"
            tb3c1.Text = "11"
            tb3c2.Text = "4"
        ElseIf lbTel4.Text = "41" Then
            oef1.Text = "20 - 4"
            oef2.Text = "16 - 12"
            oef3.Text = "16 - 9"
            tb2a1.Text = "20"
            tb2a2.Text = "4"
            tb3b1.Text = "16"
            tb3b2.Text = "12"
            tb3c1.Text = "16"
            tb3c2.Text = "9"
        ElseIf lbTel4.Text = "61" Then
            oef1.Text = "18 - 5"
            oef2.Text = "15 - 11"
            oef3.Text = "12 - 7"
            tb2a1.Text = "18"
            tb2a2.Text = "5"
            tb3b1.Text = "15"
            tb3b2.Text = "11"
            tb3c1.Text = "12"
            tb3c2.Text = "7"
        ElseIf lbTel4.Text = "81" Then
            oef1.Text = "20 - 3"
            oef2.Text = "20 - 16"
            oef3.Text = "13 - 5"
            tb2a1.Text = "20"
            tb2a2.Text = "3"
            tb3b1.Text = "20"
            tb3b2.Text = "16"
            tb3c1.Text = "13"
            tb3c2.Text = "5"
        End If
        ' Series 5 shows each sum as a question, and the pupil picks the answer.
        If lbTel5.Text = "2" Then
            ' Rows follow the same counter mapping as series 1. Many of the sums also appear in
            ' series 2, for example "17 - 4" at step 4 and "11 - 8" at step 14.
            lb2a.Text = "19 - 14   =   ?"
        ElseIf lbTel5.Text = "3" Then
            lb3a.Text = "18 - 12   =   ?"
        ElseIf lbTel5.Text = "4" Then
            lb4a.Text = "17 - 4   =   ?"
        ElseIf lbTel5.Text = "5" Then
            lb5a.Text = "20 - 5   =   ?"
        ElseIf lbTel5.Text = "6" Then
            lb6a.Text = "15 - 6   =   ?"
        ElseIf lbTel5.Text = "7" Then
            lb7a.Text = "20 - 6   =   ?"
        ElseIf lbTel5.Text = "8" Then
            lb8a.Text = "13 - 7   =   ?"
        ElseIf lbTel5.Text = "9" Then
            lb9a.Text = "20 - 16   =   ?"
        ElseIf lbTel5.Text = "10" Then
            lb10a.Text = "19 - 6   =   ?"
        ElseIf lbTel5.Text = "11-" Then
            lb1a.Text = "20 - 8   =   ?"
        ElseIf lbTel5.Text = "12" Then
            lb2a.Text = "19 - 15   =   ?"
        ElseIf lbTel5.Text = "13" Then
            lb3a.Text = "20 - 13   =   ?"
        ElseIf lbTel5.Text = "14" Then
            lb4a.Text = "11 - 8   =   ?"
        ElseIf lbTel5.Text = "15" Then
            lb5a.Text = "17 - 9   =   ?"
        ElseIf lbTel5.Text = "16" Then
            lb6a.Text = "20 - 4   =   ?"
        ElseIf lbTel5.Text = "17" Then
            lb7a.Text = "15 - 8   =   ?"
        ElseIf lbTel5.Text = "18" Then
            lb8a.Text = "12 - 5   =   ?"
        ElseIf lbTel5.Text = "19" Then
            lb9a.Text = "17 - 14   =   ?"
        ElseIf lbTel5.Text = "20" Then
            lb10a.Text = "11 - 7   =   ?"
        End If
        ' Series 6 refills its sixteen addition choices at steps 6, "11--" and 16, so the choice
        ' set changes every five exercises. For "6" and "16", the block below also writes that
        ' step's exercise in the same tick.
        If lbTel6.Text = "6" Then
            ' Every choice is six characters long. Two single-digit operands get the wider " +  "
            ' separator, so "6 +  7" lines up with "4 + 16" and "15 + 2". This set serves steps 6
            ' to 10, because it holds both additions for each of those sums. For 13 - 7 at step 8,
            ' these are lb7 "7 +  6" and lb3 "6 +  7".
            lb1.Text = "4" + " + " + "16"
            lb2.Text = "5" + " + " + "12"
            lb3.Text = "6" + " +  " + "7"
            lb4.Text = "6" + " +  " + "9"
            lb5.Text = "6" + " + " + "13"
            lb6.Text = "6" + " + " + "14"
            lb7.Text = "7" + " +  " + "6"
            lb8.Text = "9" + " +  " + "6"
            lb9.Text = "11" + " + " + "4"
            lb10.Text = "12" + " + " + "8"
            lb11.Text = "13" + " + " + "6"
            lb12.Text = "14" + " + " + "6"
            lb13.Text = "15" + " + " + "2"
            lb14.Text = "15" + " + " + "4"
            lb15.Text = "16" + " + " + "2"
            lb16.Text = "16" + " + " + "4"
        ElseIf lbTel6.Text = "11--" Then
            ' This set serves steps "11--" to 15. For "20 - 8", written to row 1 further down,
            ' both lb7 "8 + 12" and lb9 "12 + 8" are here.
            lb1.Text = "3" + " +  " + "8"
            lb2.Text = "4" + " + " + "15"
            lb3.Text = "5" + " + " + "13"
            lb4.Text = "7" + " + " + "13"
            lb5.Text = "8" + " +  " + "3"
            lb6.Text = "8" + " +  " + "9"
            lb7.Text = "8" + " + " + "12"
            lb8.Text = "9" + " +  " + "8"
            lb9.Text = "12" + " + " + "8"
            lb10.Text = "13" + " + " + "2"
            lb11.Text = "13" + " + " + "4"
            lb12.Text = "13" + " + " + "7"
            lb13.Text = "14" + " + " + "6"
            lb14.Text = "15" + " + " + "4"
            lb15.Text = "16" + " + " + "2"
            lb16.Text = "17" + " + " + "3"
        ElseIf lbTel6.Text = "16" Then
            ' This set serves steps 16 to 20. For "20 - 4", written to row 6 further down in this
            ' same tick, lb3 "4 + 16" and lb16 "16 + 4" are both here.
            lb1.Text = "3" + " + " + "14"
            lb2.Text = "4" + " +  " + "7"
            lb3.Text = "4" + " + " + "16"
            lb4.Text = "5" + " +  " + "7"
            lb5.Text = "7" + " +  " + "4"
            lb6.Text = "7" + " +  " + "5"
            lb7.Text = "7" + " +  " + "8"
            lb8.Text = "8" + " +  " + "7"
            lb9.Text = "11" + " + " + "6"
            lb10.Text = "11" + " + " + "9"
            lb11.Text = "12" + " + " + "5"
            lb12.Text = "13" + " + " + "2"
            lb13.Text = "13" + " + " + "4"
            lb14.Text = "14" + " + " + "3"
            lb15.Text = "15" + " + " + "3"
            lb16.Text = "16" + " + " + "4"
        End If
        ' The texts match the series 5 exercises at most steps but without "= ?". Counter values 6
        ' and 16 reach both this block and the one above.
        If lbTel6.Text = "2" Then
            lb2a.Text = "19 - 14"
        ElseIf lbTel6.Text = "3" Then
            lb3a.Text = "18 - 12"
        ElseIf lbTel6.Text = "4" Then
            lb4a.Text = "17 - 4"
        ElseIf lbTel6.Text = "5" Then
            lb5a.Text = "20 - 5"
        ElseIf lbTel6.Text = "6" Then
            ' At step 6 the row and the new choice set above appear in one tick, so "15 - 6" is
            ' shown with "6 +  9" and "9 +  6" already among the choices.
            lb6a.Text = "15 - 6"
        ElseIf lbTel6.Text = "7" Then
            lb7a.Text = "20 - 6"
        ElseIf lbTel6.Text = "8" Then
            lb8a.Text = "13 - 7"
        ElseIf lbTel6.Text = "9" Then
            lb9a.Text = "20 - 16"
        ElseIf lbTel6.Text = "10" Then
            lb10a.Text = "19 - 6"
        ElseIf lbTel6.Text = "11--" Then
            ' "11--" is in the row-clearing test at the top, so row 1 was emptied earlier in this
            ' tick and is written again here.
            lb1a.Text = "20 - 8"
        ElseIf lbTel6.Text = "12" Then
            lb2a.Text = "19 - 15"
        ElseIf lbTel6.Text = "13" Then
            lb3a.Text = "20 - 13"
        ElseIf lbTel6.Text = "14" Then
            lb4a.Text = "11 - 8"
        ElseIf lbTel6.Text = "15" Then
            lb5a.Text = "17 - 9"
        ElseIf lbTel6.Text = "16" Then
            lb6a.Text = "20 - 4"
        ElseIf lbTel6.Text = "17" Then
            lb7a.Text = "15 - 8"
        ElseIf lbTel6.Text = "18" Then
            lb8a.Text = "12 - 5"
        ElseIf lbTel6.Text = "19" Then
            lb9a.Text = "17 - 14"
        ElseIf lbTel6.Text = "20" Then
            lb10a.Text = "11 - 7"
        End If
        ' The failing case is tested first, so a finished series with too many errors gets "-" and
        ' the logoff sound. Any other finished series falls to the ElseIf and gets "+" with
        ' applause. op counts up from the series total, one per error: with Totaal 20, op 21 is
        ' one error and 23 is three. Series 4 and 6 tolerate three errors, the others two.
        If (lbTel1.Text = "22" And Totaal = "20" And op >= "23") Or (lbTel2.Text = "22" And Totaal = "20" And op >= "23") Or (lbTel3.Text = "22" And Totaal = "20" And op >= "23") Or (lbTel4.Text = "101" And Totaal = "90" And op >= "94") Or (lbTel5.Text = "22" And Totaal = "20" And op >= "23") Or (lbTel6.Text = "22" And Totaal = "40" And op >= "44") Then
            voldoende.Text = "-"
            ' tempo and tijd are zeroed here because their texts are stored by resultaat_invoegen
            ' below.
            tempo.Text = "0"
            tijd.Text = "0"
            ' The evaluation panel is shown for both outcomes. The picture and texts on it are
            ' chosen in the last block of this method.
            evaluatiepanel.Visible = True
            ' The sound file is read from a fixed path on drive C, so it only plays if it exists
            ' there.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
            ' 6 hele oef juist op een keer
        ElseIf lbTel1.Text = "22" Or lbTel2.Text = "22" Or lbTel3.Text = "22" Or lbTel4.Text = "101" Or lbTel5.Text = "22" Or lbTel6.Text = "22" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            evaluatiepanel.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' 7 driemaal ( sub ) toevoegen aan de resultaten
        If lbTel1.Text = "22" Then
            ' Only one call runs per tick, chosen by the first counter that sits at its end value.
            ' voldoende.Text was set to "+" or "-" earlier in this tick, so the stored row carries
            ' the pass mark. The digit that starts each description matches the series number.
            resultaat_invoegen("1-AFTREKKEN TOT 20 MB-ZB -- afdoen tot 10  of  10  afdoen : 17 - ?   =  10  --  17 - 10  =  ?", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "22" Then
            resultaat_invoegen("2-AFTREKKEN TOT 20 MB-ZB -- minsommen die bij mekaar horen : 17 - 5  =  12  en  17 - 12  =  5", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "22" Then
            resultaat_invoegen("3-AFTREKKEN TOT 20 MB-ZB -- bij minsommen zoals 13-5 de passende stappen (-3  -2) aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "101" Then
            resultaat_invoegen("4-AFTREKKEN TOT 20 MB-ZB -- drie soorten minsommen in stappen oplossen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "22" Then
            resultaat_invoegen("5-AFTREKKEN TOT 20 MB-ZB -- bij drie soorten minsommen de uitkomsten aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "22" Then
            resultaat_invoegen("6-AFTREKKEN TOT 20 MB-ZB -- bij  minsommen telkens de twee corresponderende plussommen vinden", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If

        '' 7 evaluatie Blij ( hele reeks juist op eens )
        If lbTel1.Text = "22" And Totaal = "20" And op = "20" Then
            ' Each series is tested for all correct, one error and two errors, then three for
            ' series 4 and 6, then too many, each against its own Totaal. A pass sends the pupil
            ' to the next menu number and a fail back to the same one. For example, series 3 with
            ' op 22 shows picFier, "Twee fouten" and menu number 4.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "22" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "22" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "22" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "22" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "22" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "22" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "22" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "22" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "22" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "22" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "22" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "101" And Totaal = "90" And op = "90" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "90" And op = "91" Then
            ' For series 4 and 6, one error still shows picBlij, the picture used when everything
            ' is correct. Series 1, 2, 3 and 5 show picFier for one error.
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "90" And op = "92" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "90" And op = "93" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "90" And op >= "94" Then
            ' This test is the same as the series 4 part of the fail test above, so picSip and the
            ' retry message always come together with voldoende "-" and the logoff sound.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        ElseIf lbTel5.Text = "22" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "22" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "22" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "22" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        ElseIf lbTel6.Text = "22" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' Series 6 is the last in the menu order, so a pass names no next number.
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "22" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "22" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "22" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "22" And Totaal = "40" And op >= "44" Then
            ' The threshold 44 allows three errors over 40, the same margin series 4 gets over 90.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."

        End If

    End Sub
End Class
