' Runs one step of a number-splitting drill each time Timer4000 fires: it clears the previous
' feedback, moves the running exercise to its next step, shows the next number to split and, at an
' exercise's final step, scores and records the result. All progress lives in controls and shared
' fields. The label texts lbTel1 to lbTel7 count the steps of the exercises that split 4 through
' 10, and lbTel8 counts the mixed 4-10 exercise. Goed, op and Totaal are read to choose branches.
' The handler is a fixed sequence of If blocks, and each block reads what the blocks before it
' left behind, so the order of the blocks is part of the logic.
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The timer switches itself off on entry, so each start of Timer4000 gives exactly one pass
    ''' through this sequence. Every block below is an independent If or ElseIf chain; within a
    ''' chain only the first matching branch runs, while separate chains can all fire in the same
    ''' tick.
    ''' </summary>
    Private Sub Timer4000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4000.Tick

        ' Because the timer stays off after this tick, whatever starts it again is what sets the
        ' pace of the next step.
        Timer4000.Enabled = False

        ' This test must run before the block further down that hides goed1 and goed2. Once those
        ' are hidden, this condition could no longer see that feedback was showing.
        If goed1.Visible = True Or goed2.Visible = True Then
            ' Hides all thirty Blauw, Paars and As controls, numbered 1 to 10 in each colour,
            ' whenever a goed image is still on screen.
            Blauw1.Visible = False
            Blauw2.Visible = False
            Blauw3.Visible = False
            Blauw4.Visible = False
            Blauw5.Visible = False
            Blauw6.Visible = False
            Blauw7.Visible = False
            Blauw8.Visible = False
            Blauw9.Visible = False
            Blauw10.Visible = False
            Paars1.Visible = False
            Paars2.Visible = False
            Paars3.Visible = False
            Paars4.Visible = False
            Paars5.Visible = False
            Paars6.Visible = False
            Paars7.Visible = False
            Paars8.Visible = False
            Paars9.Visible = False
            Paars10.Visible = False
            As1.Visible = False
            As2.Visible = False
            As3.Visible = False
            As4.Visible = False
            As5.Visible = False
            As6.Visible = False
            As7.Visible = False
            As8.Visible = False
            As9.Visible = False
            As10.Visible = False
        End If

        ' In VB And binds tighter than Or, so each continued line is a complete test for one
        ' counter. Comparing label Text with a number converts the text to Double, so "10" > 2 is
        ' a numeric comparison. For each counter the range runs from step 3 up to its transition
        ' step: 8 for lbTel1, one higher for each later exercise, and 20 for lbTel8. When goed2 is
        ' up inside that range, the second-half fields are cleared and KlikB is hidden.
        If lbTel1.Text > 2 And lbTel1.Text < 9 And goed2.Visible = True _
            Or lbTel2.Text > 2 And lbTel2.Text < 10 And goed2.Visible = True _
            Or lbTel3.Text > 2 And lbTel3.Text < 11 And goed2.Visible = True _
            Or lbTel4.Text > 2 And lbTel4.Text < 12 And goed2.Visible = True _
            Or lbTel5.Text > 2 And lbTel5.Text < 13 And goed2.Visible = True _
            Or lbTel6.Text > 2 And lbTel6.Text < 14 And goed2.Visible = True _
            Or lbTel7.Text > 2 And lbTel7.Text < 15 And goed2.Visible = True _
            Or lbTel8.Text > 2 And lbTel8.Text < 21 And goed2.Visible = True Then
            getal2.Text = ""
            raad0.Text = ""
            raad1.Text = ""
            lbKlikL.Text = ""
            KlikB.Visible = False
        ElseIf lbTel1.Text > 8 And goed1.Visible = True _
            Or lbTel2.Text > 9 And goed1.Visible = True _
            Or lbTel3.Text > 10 And goed1.Visible = True _
            Or lbTel4.Text > 11 And goed1.Visible = True _
            Or lbTel5.Text > 12 And goed1.Visible = True _
            Or lbTel6.Text > 13 And goed1.Visible = True _
            Or lbTel7.Text > 14 And goed1.Visible = True _
            Or lbTel8.Text > 21 And goed1.Visible = True Then
            ' Mirror of the branch above. Past the transition step with goed1 up, the first-half
            ' fields are cleared and KlikA is hidden. For lbTel8 the test is > 21, so step 21
            ' itself does not reach this branch.
            getal1.Text = ""
            raad0.Text = ""
            raad1.Text = ""
            lbKlikR.Text = ""
            KlikA.Visible = False
        End If

        ' Step "2" is the starting position before the first question. lbTel8 is not part of this
        ' test. If a goed image is up while a counter sits at "2", that image and raad2 are
        ' hidden, both click buttons are hidden and all four answer fields are cleared.
        If goed1.Visible = True And lbTel1.Text = "2" _
           Or goed1.Visible = True And lbTel2.Text = "2" _
           Or goed1.Visible = True And lbTel3.Text = "2" _
           Or goed1.Visible = True And lbTel4.Text = "2" _
           Or goed1.Visible = True And lbTel5.Text = "2" _
           Or goed1.Visible = True And lbTel6.Text = "2" _
           Or goed1.Visible = True And lbTel7.Text = "2" Then
            goed1.Visible = False
            raad2.Visible = False
            KlikA.Visible = False
            KlikB.Visible = False
            raad0.Text = "" : raad1.Text = "" : getal1.Text = "" : getal2.Text = ""
        ElseIf goed2.Visible = True And lbTel1.Text = "2" _
           Or goed2.Visible = True And lbTel2.Text = "2" _
           Or goed2.Visible = True And lbTel3.Text = "2" _
           Or goed2.Visible = True And lbTel4.Text = "2" _
           Or goed2.Visible = True And lbTel5.Text = "2" _
           Or goed2.Visible = True And lbTel6.Text = "2" _
           Or goed2.Visible = True And lbTel7.Text = "2" Then
            goed2.Visible = False
            raad2.Visible = False
            KlikA.Visible = False
            KlikB.Visible = False
            raad0.Text = "" : raad1.Text = "" : getal1.Text = "" : getal2.Text = ""
        ElseIf goed1.Visible = True Then
            goed1.Visible = False
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
        End If

        ' Step "2" only opens the first half once Goed equals the split number plus one: 5 for
        ' splitting 4, up to 11 for splitting 10. For example, lbTel1 "2" with Goed "5" shows
        ' KlikA and hides KlikB. For lbTel8, any step from 3 to 20 keeps KlikA on.
        If lbTel1.Text = "2" And Goed = "5" _
            Or lbTel2.Text = "2" And Goed = "6" _
            Or lbTel3.Text = "2" And Goed = "7" _
            Or lbTel4.Text = "2" And Goed = "8" _
            Or lbTel5.Text = "2" And Goed = "9" _
            Or lbTel6.Text = "2" And Goed = "10" _
            Or lbTel7.Text = "2" And Goed = "11" _
            Or lbTel8.Text > 2 And lbTel8.Text < 21 Then
            KlikA.Visible = True
            KlikB.Visible = False
            getal2.Text = ""
            raad0.Text = "" : raad1.Text = ""
            lbKlikL.Text = ""
        ElseIf lbTel1.Text = "8" And Goed = "10" _
            Or lbTel2.Text = "9" And Goed = "12" _
            Or lbTel3.Text = "10" And Goed = "14" _
            Or lbTel4.Text = "11" And Goed = "16" _
            Or lbTel5.Text = "12" And Goed = "18" _
            Or lbTel6.Text = "13" And Goed = "20" _
            Or lbTel7.Text = "14" And Goed = "22" _
            Or lbTel8.Text > 20 Then
            ' The transition step opens the second half once Goed has doubled, from 10 for
            ' splitting 4 to 22 for splitting 10. For lbTel8, any step above 20 does the same.
            ' KlikB takes over from KlikA, and lbKlikL gets its prompt text.
            KlikB.Visible = True
            KlikA.Visible = False
            getal1.Text = ""
            raad0.Text = "" : raad1.Text = ""
            lbKlikR.Text = ""
            lbKlikL.Text = "klik op een pas-send ge-tal."
        End If

        If lbTel1.Text = "8" And Goed = "10" Then
            ' At each exercise's transition, klik0 up to klik(n) are hidden, where n is the number
            ' being split. That is klik0 to klik4 for lbTel1 and klik0 to klik10 for lbTel7.
            ' lbTel8 has no branch here, and only the lbTel1 branch resets Klik0r to "0".
            klik0.Visible = False
            klik1.Visible = False
            klik2.Visible = False
            klik3.Visible = False
            klik4.Visible = False
            Klik0r.Text = "0"
        ElseIf lbTel2.Text = "9" And Goed = "12" Then
            klik0.Visible = False
            klik1.Visible = False
            klik2.Visible = False
            klik3.Visible = False
            klik4.Visible = False
            klik5.Visible = False
        ElseIf lbTel3.Text = "10" And Goed = "14" Then
            klik0.Visible = False
            klik1.Visible = False
            klik2.Visible = False
            klik3.Visible = False
            klik4.Visible = False
            klik5.Visible = False
            klik6.Visible = False
        ElseIf lbTel4.Text = "11" And Goed = "16" Then
            klik0.Visible = False
            klik1.Visible = False
            klik2.Visible = False
            klik3.Visible = False
            klik4.Visible = False
            klik5.Visible = False
            klik6.Visible = False
            klik7.Visible = False
        ElseIf lbTel5.Text = "12" And Goed = "18" Then
            klik0.Visible = False
            klik1.Visible = False
            klik2.Visible = False
            klik3.Visible = False
            klik4.Visible = False
            klik5.Visible = False
            klik6.Visible = False
            klik7.Visible = False
            klik8.Visible = False
        ElseIf lbTel6.Text = "13" And Goed = "20" Then
            klik0.Visible = False
            klik1.Visible = False
            klik2.Visible = False
            klik3.Visible = False
            klik4.Visible = False
            klik5.Visible = False
            klik6.Visible = False
            klik7.Visible = False
            klik8.Visible = False
            klik9.Visible = False
        ElseIf lbTel7.Text = "14" And Goed = "22" Then
            klik0.Visible = False
            klik1.Visible = False
            klik2.Visible = False
            klik3.Visible = False
            klik4.Visible = False
            klik5.Visible = False
            klik6.Visible = False
            klik7.Visible = False
            klik8.Visible = False
            klik9.Visible = False
            klik10.Visible = False
        End If

        If lbTel1.Text = "2" And Goed = "5" Then
            ' Step advance. It runs after the blocks above, so they still saw the old step. It
            ' runs before the lookup below, so the new step's number appears in the same tick.
            ' Trace: with lbTel1 "2" and Goed "5", KlikA is shown above, lbTel1 becomes "3" here,
            ' and the lookup then sets getal1 to "2". Only one counter moves per tick, and this
            ' chain never changes lbTel8.
            lbTel1.Text = "3"
        ElseIf lbTel2.Text = "2" And Goed = "6" Then
            lbTel2.Text = "3"
        ElseIf lbTel3.Text = "2" And Goed = "7" Then
            lbTel3.Text = "3"
        ElseIf lbTel4.Text = "2" And Goed = "8" Then
            lbTel4.Text = "3"
        ElseIf lbTel5.Text = "2" And Goed = "9" Then
            lbTel5.Text = "3"
        ElseIf lbTel6.Text = "2" And Goed = "10" Then
            lbTel6.Text = "3"
        ElseIf lbTel7.Text = "2" And Goed = "11" Then
            lbTel7.Text = "3"
        ElseIf lbTel1.Text = "8" Then
            ' The transition steps 8 to 14 move on by one here without a Goed check. The KlikB
            ' switch above, by contrast, needs the doubled Goed value.
            lbTel1.Text = "9"
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "15"
        End If

        If lbTel1.Text = "3" Then
            ' Lookup from step to the number shown. In each half, every value from 0 to n appears
            ' exactly once: getal1 in the first half and getal2 in the second. For example, lbTel1
            ' shows 2, 3, 1, 0, 4 for steps 3 to 7, then 2, 4, 0, 1, 3 for steps 9 to 13. The
            ' transition step has no entry. The chain tests lbTel1 first, so the first counter
            ' whose text matches wins. The chain therefore relies on only the running exercise's
            ' counter holding such a step value.
            getal1.Text = "2"
        ElseIf lbTel1.Text = "4" Then
            getal1.Text = "3"
        ElseIf lbTel1.Text = "5" Then
            getal1.Text = "1"
        ElseIf lbTel1.Text = "6" Then
            getal1.Text = "0"
        ElseIf lbTel1.Text = "7" Then
            getal1.Text = "4"
        ElseIf lbTel1.Text = "9" Then
            ' Second half of splitting 4. From step 9, the number goes into getal2 while getal1 is
            ' left as the first half ended.
            getal2.Text = "2"
        ElseIf lbTel1.Text = "10" Then
            getal2.Text = "4"
        ElseIf lbTel1.Text = "11" Then
            getal2.Text = "0"
        ElseIf lbTel1.Text = "12" Then
            getal2.Text = "1"
        ElseIf lbTel1.Text = "13" Then
            getal2.Text = "3"

        ElseIf lbTel2.Text = "3" Then
            ' Splitting 5 uses six steps per half, 3 to 8 and 10 to 15. Both halves list the
            ' values in the same order.
            getal1.Text = "3"
        ElseIf lbTel2.Text = "4" Then
            getal1.Text = "4"
        ElseIf lbTel2.Text = "5" Then
            getal1.Text = "1"
        ElseIf lbTel2.Text = "6" Then
            getal1.Text = "5"
        ElseIf lbTel2.Text = "7" Then
            getal1.Text = "0"
        ElseIf lbTel2.Text = "8" Then
            getal1.Text = "2"
        ElseIf lbTel2.Text = "10" Then
            getal2.Text = "3"
        ElseIf lbTel2.Text = "11" Then
            getal2.Text = "4"
        ElseIf lbTel2.Text = "12" Then
            getal2.Text = "1"
        ElseIf lbTel2.Text = "13" Then
            getal2.Text = "5"
        ElseIf lbTel2.Text = "14" Then
            getal2.Text = "0"
        ElseIf lbTel2.Text = "15" Then
            getal2.Text = "2"


        ElseIf lbTel3.Text = "3" Then
            getal1.Text = "3"
        ElseIf lbTel3.Text = "4" Then
            getal1.Text = "4"
        ElseIf lbTel3.Text = "5" Then
            getal1.Text = "1"
        ElseIf lbTel3.Text = "6" Then
            getal1.Text = "5"
        ElseIf lbTel3.Text = "7" Then
            getal1.Text = "6"
        ElseIf lbTel3.Text = "8" Then
            getal1.Text = "0"
        ElseIf lbTel3.Text = "9" Then
            getal1.Text = "2"
        ElseIf lbTel3.Text = "11" Then
            getal2.Text = "3"
        ElseIf lbTel3.Text = "12" Then
            getal2.Text = "4"
        ElseIf lbTel3.Text = "13" Then
            getal2.Text = "1"
        ElseIf lbTel3.Text = "14" Then
            getal2.Text = "5"
        ElseIf lbTel3.Text = "15" Then
            getal2.Text = "6"
        ElseIf lbTel3.Text = "16" Then
            getal2.Text = "0"
        ElseIf lbTel3.Text = "17" Then
            getal2.Text = "2"

        ElseIf lbTel4.Text = "3" Then
            ' From splitting 7 on, 7 opens each half's sequence. Each later exercise inserts its
            ' new top values, for example 8 and then 9, into the same pattern.
            getal1.Text = "7"
        ElseIf lbTel4.Text = "4" Then
            getal1.Text = "3"
        ElseIf lbTel4.Text = "5" Then
            getal1.Text = "4"
        ElseIf lbTel4.Text = "6" Then
            getal1.Text = "1"
        ElseIf lbTel4.Text = "7" Then
            getal1.Text = "5"
        ElseIf lbTel4.Text = "8" Then
            getal1.Text = "6"
        ElseIf lbTel4.Text = "9" Then
            getal1.Text = "0"
        ElseIf lbTel4.Text = "10" Then
            getal1.Text = "2"
        ElseIf lbTel4.Text = "12" Then
            getal2.Text = "7"
        ElseIf lbTel4.Text = "13" Then
            getal2.Text = "3"
        ElseIf lbTel4.Text = "14" Then
            getal2.Text = "4"
        ElseIf lbTel4.Text = "15" Then
            getal2.Text = "1"
        ElseIf lbTel4.Text = "16" Then
            getal2.Text = "5"
        ElseIf lbTel4.Text = "17" Then
            getal2.Text = "6"
        ElseIf lbTel4.Text = "18" Then
            getal2.Text = "0"
        ElseIf lbTel4.Text = "19" Then
            getal2.Text = "2"
        ElseIf lbTel5.Text = "3" Then
            getal1.Text = "7"
        ElseIf lbTel5.Text = "4" Then
            getal1.Text = "3"
        ElseIf lbTel5.Text = "5" Then
            getal1.Text = "4"
        ElseIf lbTel5.Text = "6" Then
            getal1.Text = "1"
        ElseIf lbTel5.Text = "7" Then
            getal1.Text = "8"
        ElseIf lbTel5.Text = "8" Then
            getal1.Text = "5"
        ElseIf lbTel5.Text = "9" Then
            getal1.Text = "6"
        ElseIf lbTel5.Text = "10" Then
            getal1.Text = "0"
        ElseIf lbTel5.Text = "11" Then
            getal1.Text = "2"
        ElseIf lbTel5.Text = "13" Then
            getal2.Text = "7"
        ElseIf lbTel5.Text = "14" Then
            getal2.Text = "3"
        ElseIf lbTel5.Text = "15" Then
            getal2.Text = "4"
        ElseIf lbTel5.Text = "16" Then
            getal2.Text = "1"
        ElseIf lbTel5.Text = "17" Then
            getal2.Text = "8"
        ElseIf lbTel5.Text = "18" Then
            getal2.Text = "5"
        ElseIf lbTel5.Text = "19" Then
            getal2.Text = "6"
        ElseIf lbTel5.Text = "20" Then
            getal2.Text = "0"
        ElseIf lbTel5.Text = "21" Then
            getal2.Text = "2"
        ElseIf lbTel6.Text = "3" Then
            getal1.Text = "7"
        ElseIf lbTel6.Text = "4" Then
            getal1.Text = "3"
        ElseIf lbTel6.Text = "5" Then
            getal1.Text = "4"
        ElseIf lbTel6.Text = "6" Then
            getal1.Text = "1"
        ElseIf lbTel6.Text = "7" Then
            getal1.Text = "8"
        ElseIf lbTel6.Text = "8" Then
            getal1.Text = "5"
        ElseIf lbTel6.Text = "9" Then
            getal1.Text = "6"
        ElseIf lbTel6.Text = "10" Then
            getal1.Text = "0"
        ElseIf lbTel6.Text = "11" Then
            getal1.Text = "2"
        ElseIf lbTel6.Text = "12" Then
            getal1.Text = "9"
        ElseIf lbTel6.Text = "14" Then
            getal2.Text = "7"
        ElseIf lbTel6.Text = "15" Then
            getal2.Text = "3"
        ElseIf lbTel6.Text = "16" Then
            getal2.Text = "4"
        ElseIf lbTel6.Text = "17" Then
            getal2.Text = "1"
        ElseIf lbTel6.Text = "18" Then
            getal2.Text = "8"
        ElseIf lbTel6.Text = "19" Then
            getal2.Text = "5"
        ElseIf lbTel6.Text = "20" Then
            getal2.Text = "6"
        ElseIf lbTel6.Text = "21" Then
            getal2.Text = "0"
        ElseIf lbTel6.Text = "22" Then
            getal2.Text = "2"
        ElseIf lbTel6.Text = "23" Then
            getal2.Text = "9"

        ElseIf lbTel7.Text = "3" Then
            getal1.Text = "7"
        ElseIf lbTel7.Text = "4" Then
            getal1.Text = "3"
        ElseIf lbTel7.Text = "5" Then
            getal1.Text = "4"
        ElseIf lbTel7.Text = "6" Then
            getal1.Text = "1"
        ElseIf lbTel7.Text = "7" Then
            getal1.Text = "8"
        ElseIf lbTel7.Text = "8" Then
            getal1.Text = "5"
        ElseIf lbTel7.Text = "9" Then
            getal1.Text = "6"
        ElseIf lbTel7.Text = "10" Then
            getal1.Text = "0"
        ElseIf lbTel7.Text = "11" Then
            ' Only splitting 10 has the two-digit value "10", shown at step 11 here and at step 23
            ' in the second half.
            getal1.Text = "10"
        ElseIf lbTel7.Text = "12" Then
            getal1.Text = "2"
        ElseIf lbTel7.Text = "13" Then
            getal1.Text = "9"
        ElseIf lbTel7.Text = "15" Then
            getal2.Text = "7"
        ElseIf lbTel7.Text = "16" Then
            getal2.Text = "3"
        ElseIf lbTel7.Text = "17" Then
            getal2.Text = "4"
        ElseIf lbTel7.Text = "18" Then
            getal2.Text = "1"
        ElseIf lbTel7.Text = "19" Then
            getal2.Text = "8"
        ElseIf lbTel7.Text = "20" Then
            getal2.Text = "5"
        ElseIf lbTel7.Text = "21" Then
            getal2.Text = "6"
        ElseIf lbTel7.Text = "22" Then
            getal2.Text = "0"
        ElseIf lbTel7.Text = "23" Then
            getal2.Text = "10"
        ElseIf lbTel7.Text = "24" Then
            getal2.Text = "2"
        ElseIf lbTel7.Text = "25" Then
            getal2.Text = "9"

        ElseIf lbTel8.Text = "3" Then
            ' The mixed exercise sets a pair at every step: getal0 holds the number to split and
            ' getal1 holds a known part. Every part is smaller than its getal0. For example, step
            ' 3 shows 9 with part 5. Steps 3 to 16 fill the first half, and steps 17 to 20 have no
            ' entry.
            getal0.Text = "9" : getal1.Text = "5"
        ElseIf lbTel8.Text = "4" Then
            getal0.Text = "6" : getal1.Text = "3"
        ElseIf lbTel8.Text = "5" Then
            getal0.Text = "8" : getal1.Text = "6"
        ElseIf lbTel8.Text = "6" Then
            getal0.Text = "10" : getal1.Text = "5"
        ElseIf lbTel8.Text = "7" Then
            getal0.Text = "7" : getal1.Text = "5"
        ElseIf lbTel8.Text = "8" Then
            getal0.Text = "10" : getal1.Text = "8"
        ElseIf lbTel8.Text = "9" Then
            getal0.Text = "8" : getal1.Text = "4"
        ElseIf lbTel8.Text = "10" Then
            getal0.Text = "5" : getal1.Text = "3"
        ElseIf lbTel8.Text = "11" Then
            getal0.Text = "9" : getal1.Text = "7"
        ElseIf lbTel8.Text = "12" Then
            getal0.Text = "8" : getal1.Text = "5"
        ElseIf lbTel8.Text = "13" Then
            getal0.Text = "10" : getal1.Text = "6"
        ElseIf lbTel8.Text = "14" Then
            getal0.Text = "7" : getal1.Text = "4"
        ElseIf lbTel8.Text = "15" Then
            getal0.Text = "6" : getal1.Text = "4"
        ElseIf lbTel8.Text = "16" Then
            getal0.Text = "9" : getal1.Text = "6"
        ElseIf lbTel8.Text = "21" Then
            ' Second half of the mixed exercise, steps 21 to 35. The part now goes into getal2 and
            ' getal1 is not touched.
            getal0.Text = "10" : getal2.Text = "3"
        ElseIf lbTel8.Text = "22" Then
            getal0.Text = "9" : getal2.Text = "4"
        ElseIf lbTel8.Text = "23" Then
            getal0.Text = "6" : getal2.Text = "3"
        ElseIf lbTel8.Text = "24" Then
            getal0.Text = "8" : getal2.Text = "2"
        ElseIf lbTel8.Text = "25" Then
            getal0.Text = "10" : getal2.Text = "5"
        ElseIf lbTel8.Text = "26" Then
            getal0.Text = "7" : getal2.Text = "2"
        ElseIf lbTel8.Text = "27" Then
            getal0.Text = "10" : getal2.Text = "2"
        ElseIf lbTel8.Text = "28" Then
            getal0.Text = "8" : getal2.Text = "4"
        ElseIf lbTel8.Text = "29" Then
            getal0.Text = "5" : getal2.Text = "2"
        ElseIf lbTel8.Text = "30" Then
            getal0.Text = "9" : getal2.Text = "2"
        ElseIf lbTel8.Text = "31" Then
            getal0.Text = "8" : getal2.Text = "3"
        ElseIf lbTel8.Text = "32" Then
            getal0.Text = "10" : getal2.Text = "4"
        ElseIf lbTel8.Text = "33" Then
            getal0.Text = "7" : getal2.Text = "3"
        ElseIf lbTel8.Text = "34" Then
            getal0.Text = "6" : getal2.Text = "2"
        ElseIf lbTel8.Text = "35" Then
            getal0.Text = "9" : getal2.Text = "3"
        End If

        'SPLITSEN 4-10
        If lbTel1.Text = "14" _
            Or lbTel2.Text = "16" _
            Or lbTel3.Text = "18" _
            Or lbTel4.Text = "20" _
            Or lbTel5.Text = "22" _
            Or lbTel6.Text = "24" _
            Or lbTel7.Text = "26" _
            Or lbTel8.Text = "41" Then
            ' Final steps are 14, 16, …, 26 for splitting 4 to 10, which is 2n+6, and 41 for the
            ' mixed exercise. Both click buttons are hidden and evaluatiepanel is shown before the
            ' score is set below.
            KlikA.Visible = False
            KlikB.Visible = False
            evaluatiepanel.Visible = True
        End If

        ' Fail test. Totaal is 15, 18, …, 33, which is three times (n+1), and 30 for the mixed
        ' exercise. op at or above Totaal+4 counts as failed. For example, lbTel1 "14", Totaal
        ' "15" and op "19" give "-", while op "15" to "18" falls through to the "+" branch.
        If lbTel1.Text = "14" And Totaal = "15" And op >= "19" _
            Or lbTel2.Text = "16" And Totaal = "18" And op >= "22" _
            Or lbTel3.Text = "18" And Totaal = "21" And op >= "25" _
            Or lbTel4.Text = "20" And Totaal = "24" And op >= "28" _
            Or lbTel5.Text = "22" And Totaal = "27" And op >= "31" _
            Or lbTel6.Text = "24" And Totaal = "30" And op >= "34" _
            Or lbTel7.Text = "26" And Totaal = "33" And op >= "37" _
            Or lbTel8.Text = "41" And Totaal = "30" And op >= "34" Then
            ' voldoende, tempo and tijd are set before the result call below, which passes their
            ' Text. tempo and tijd are reset to "0" in both branches, so "0" is what gets passed
            ' for them.
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            ' Assigning URL to the audio control plays the fail sound. The pass branch uses a
            ' different sound file.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "14" _
            Or lbTel2.Text = "16" _
            Or lbTel3.Text = "18" _
            Or lbTel4.Text = "20" _
            Or lbTel5.Text = "22" _
            Or lbTel6.Text = "24" _
            Or lbTel7.Text = "26" _
            Or lbTel8.Text = "41" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        If lbTel1.Text = "14" Then
            ' Records one result line through resultaat_invoegen. The line carries the exercise
            ' caption, tbFam, tbNaam, Goed, Fout and the voldoende, tijd and tempo texts just set.
            ' The ElseIf chain limits this to one call per tick.
            resultaat_invoegen("1-SPLITSINGEN -- getal 4 splitsen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "16" Then
            resultaat_invoegen("2-SPLITSINGEN -- getal 5 splitsen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "18" Then
            resultaat_invoegen("3-SPLITSINGEN -- getal 6 splitsen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "20" Then
            resultaat_invoegen("4-SPLITSINGEN -- getal 7 splitsen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "22" Then
            resultaat_invoegen("5-SPLITSINGEN -- getal 8 splitsen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "24" Then
            resultaat_invoegen("6-SPLITSINGEN -- getal 9 splitsen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel7.Text = "26" Then
            resultaat_invoegen("7-SPLITSINGEN -- getal 10 splitsen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel8.Text = "41" Then
            resultaat_invoegen("8-SPLITSINGEN -- getallen 4-10 splitsen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If

        If lbTel1.Text = "14" And Totaal = "15" And op = "15" Then
            ' Each exercise's grading ladder uses op minus Totaal as its mistake count. Zero or
            ' one mistake shows picBlij, two or three show picFier, and four or more show picSip
            ' with a message to repeat. Only Visible = True is set here; no picture is hidden.
            ' lbEv3 points to the next menu number on a pass and to the same number on a fail.
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "14" And Totaal = "15" And op = "16" Then
            ' One mistake: op is exactly Totaal+1, for example op "16" with Totaal "15".
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "14" And Totaal = "15" And op = "17" Then
            ' Two mistakes: op "17" with Totaal "15" shows picFier rather than picBlij.
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "14" And Totaal = "15" And op = "18" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "14" And Totaal = "15" And op >= "19" Then
            ' The >= test here matches the fail threshold used above, so a picSip message always
            ' goes with voldoende "-".
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 1."
        ElseIf lbTel2.Text = "16" And Totaal = "18" And op = "18" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "16" And Totaal = "18" And op = "19" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "16" And Totaal = "18" And op = "20" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "16" And Totaal = "18" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "16" And Totaal = "18" And op >= "22" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 2."
        ElseIf lbTel3.Text = "18" And Totaal = "21" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "18" And Totaal = "21" And op = "22" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "18" And Totaal = "21" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "18" And Totaal = "21" And op = "24" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "18" And Totaal = "21" And op >= "25" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 3."
        ElseIf lbTel4.Text = "20" And Totaal = "24" And op = "24" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "20" And Totaal = "24" And op = "25" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "20" And Totaal = "24" And op = "26" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "20" And Totaal = "24" And op = "27" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "20" And Totaal = "24" And op >= "28" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 4."
        ElseIf lbTel5.Text = "22" And Totaal = "27" And op = "27" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "22" And Totaal = "27" And op = "28" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "22" And Totaal = "27" And op = "29" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "22" And Totaal = "27" And op = "30" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "22" And Totaal = "27" And op >= "31" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 5."
        ElseIf lbTel6.Text = "24" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 7."
        ElseIf lbTel6.Text = "24" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 7."
        ElseIf lbTel6.Text = "24" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 7."
        ElseIf lbTel6.Text = "24" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 7."
        ElseIf lbTel6.Text = "24" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 6."
        ElseIf lbTel7.Text = "26" And Totaal = "33" And op = "33" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 8."
        ElseIf lbTel7.Text = "26" And Totaal = "33" And op = "34" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 8."
        ElseIf lbTel7.Text = "26" And Totaal = "33" And op = "35" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 8."
        ElseIf lbTel7.Text = "26" And Totaal = "33" And op = "36" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 8."
        ElseIf lbTel7.Text = "26" And Totaal = "33" And op >= "37" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 7."
        ElseIf lbTel8.Text = "41" And Totaal = "30" And op = "30" Then
            ' Passing the mixed exercise shows a message that the pupil may stop instead of a next
            ' menu number.
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel8.Text = "41" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel8.Text = "41" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel8.Text = "41" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel8.Text = "41" And Totaal = "30" And op >= "34" Then
            ' Failing the mixed exercise points back to menu number 8, the same exercise.
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 8."
        End If

    End Sub
End Class
