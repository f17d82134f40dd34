' Checks presses of the digit buttons 5 to 8 against a fixed script of steps, keeping progress in
' the text of four counter labels, lbTel1 to lbTel4. Each handler walks the same chain: it
' compares the counters in order with the step numbers at which its own digit is correct, and the
' first match moves that counter on and shows feedback pictures. A match on lbTel2 also writes the
' pressed digit into t0 or e0. When nothing matches, the handler shows the fout pictures and
' leaves every counter as it was. All four handlers read and write the same labels, so one run of
' steps is split across them, and which button is right next depends only on the value the
' previous press left behind.
Partial Public Class overige_producten
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists the steps at which 5 is the correct button. The counters are tested in a fixed order,
    ''' lbTel1 then lbTel2, lbTel3 and lbTel4, and only the first match runs. So one press advances
    ''' at most one counter by one step. For example, if lbTel2 shows "47", pressing 5 sets it to
    ''' "48" and t0 to "5".
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click

        ' The tests are exact string comparisons on label text, so a counter showing "05" or " 1"
        ' matches nothing and the press counts as wrong. Because lbTel1 is tested first, a listed
        ' lbTel1 value hides any match on the other counters.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            ' These handlers only ever make pictures visible and never hide any. A picture shown
            ' here stays visible through later presses unless something else hides it.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            lbTel1.Text = "49"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "47" Then
            ' In all four handlers, the lbTel2 branches that write t0 test odd counts and those
            ' that write e0 test even counts. The digit written is the one of the button pressed,
            ' so 47 answered with 5 leaves t0 showing "5" until a later t0 branch overwrites it.
            lbTel2.Text = "48"
            t0.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" Then
            lbTel2.Text = "50"
            t0.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "58"
            t0.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            t0.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            t0.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            t0.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            t0.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            ' This group tests lbTel2 again, so its values must differ from the t0 group above,
            ' because a value listed in both would only ever reach the first. In this handler it
            ' writes e0 instead of t0 and shows goed2 where the t0 group shows goed1.
            lbTel2.Text = "5"
            e0.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            e0.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            e0.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "19"
            e0.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            e0.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            e0.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            e0.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

            '************************************
        ElseIf lbTel3.Text = "4" Then
            ' lbTel3 branches show goed1a, goed2a or goed3a rather than goed1 or goed2. Steps 4
            ' and 5 are both answered with 5. From "4", one press gives "5" and goed2a, and a
            ' second press of 5 matches the next branch, giving "6" and goed1a.
            lbTel3.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            goed1a.Visible = True
            goedx.Visible = True

            '*******************************************************
        ElseIf lbTel4.Text = "6" Then
            ' lbTel4 is tested only when lbTel1, lbTel2 and lbTel3 all hold values this handler
            ' does not list. In every handler here its branches show goed1 or goed2, never the
            ' a-suffixed pictures.
            lbTel4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            goed1.Visible = True
            goedx.Visible = True

        Else
            ' A wrong press changes no counter, t0 or e0, so the current step stays open. If
            ' lbTel1 shows "8" and 6 is pressed, Klik6 finds no lbTel1 match. As long as no other
            ' counter holds a value it lists, Klik6 shows the error pictures, and a later press of
            ' 5 still takes lbTel1 to "9".
            fout1.Visible = True
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Lists the steps at which 6 is the correct button. It uses the same counter order and the
    ''' same first-match rule as the other button handlers.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click

        ' lbTel1 values 3 and 5 are both answered with 6, but 4 is not. So from "3", a second
        ' press of 6 finds lbTel1 at "4", passes over its branches and is judged on the later
        ' counters, ending in the error branch if none of them matches.
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "50" Then
            lbTel1.Text = "51"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "53" Then
            ' Here lbTel2 at 53, 59 or 77 moves on by one and t0 takes "6". The e0 branches below
            ' cover 50, 62, 66 and 74, so the two groups never test the same value.
            lbTel2.Text = "54"
            t0.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "59" Then
            lbTel2.Text = "60"
            t0.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "77" Then
            lbTel2.Text = "78"
            t0.Text = "6"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "66" Then
            lbTel2.Text = "67"
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75"
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True


            '******************************************************

        ElseIf lbTel3.Text = "91" Then
            ' Steps 91 and 92 are answered with 6 twice in a row. The first press gives "92" with
            ' goed1a, and the second gives "93" with goed2a.
            lbTel3.Text = "92"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "92" Then
            lbTel3.Text = "93"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "36" Then
            ' The lbTel3 branches that show goed3a all test values ending in 6: 36, 46, 56 and 66
            ' here, 76 in Klik7 and 96 in Klik8. For example, steps 33, 34, 35 and 36 are answered
            ' with 5, 7, 7 and 6 and show goed1a, goed2a, goed1a and then goed3a.
            lbTel3.Text = "37"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" Then
            lbTel3.Text = "57"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67"
            goed3a.Visible = True
            goedx.Visible = True

            '**************************************************************

        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "40" Then
            ' This branch sets lbTel4 to "80" rather than "41" and shows goed2. No lbTel4 test in
            ' Klik5 to Klik8 lists 80. After this press those handlers therefore never move
            ' lbTel4, and they fall through to their error branch unless an earlier counter
            ' matches.
            lbTel4.Text = "80"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "55"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "56" Then
            lbTel4.Text = "57"
            goed2.Visible = True
            goedx.Visible = True

        Else
            ' Reached only when none of the 25 tests above matched. No counter, t0 or e0 changes
            ' here.
            fout1.Visible = True
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Lists the steps at which 7 is the correct button, tested in the same counter order as the
    ''' other button handlers.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        ' lbTel1 is tested first, so its runs are never hidden by the other counters. From 46,
        ' pressing 8, 7 and 5 takes lbTel1 to 47, 48 and 49, showing goed2, goed1 and goed2 in
        ' turn.
        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "40" Then
            ' From "39", pressing 8 gives "40", and pressing 7 then gives "80" with goed3 instead
            ' of moving to "41". No lbTel1 test in these four handlers lists 80, though Klik5
            ' lists 41. After this branch lbTel1 stops matching, and presses are judged on lbTel2
            ' to lbTel4 alone.
            lbTel1.Text = "80"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            t0.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70"
            t0.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            t0.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76"
            t0.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            e0.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            e0.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

            '*************************************************************************
        ElseIf lbTel3.Text = "1" Then
            ' These lbTel3 steps come in pairs answered with the same digit. The pairs 1 and 2, 11
            ' and 12, 21 and 22, and 31 and 32 all take 7, with the lower step showing goed1a and
            ' the upper one goed2a.
            lbTel3.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "34" Then
            ' In this pair the order of pictures is reversed: 34 shows goed2a and 35 shows goed1a,
            ' and 94 and 95 below do the same.
            lbTel3.Text = "35"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "94" Then
            lbTel3.Text = "95"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "95" Then
            lbTel3.Text = "96"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "63" Then
            ' 63 follows the pair 61 and 62 handled in Klik8. Pressing 8, 8 and then 7 moves
            ' lbTel3 from 61 to 64, showing goed1a, goed2a and then goed1a.
            lbTel3.Text = "64"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "76" Then
            lbTel3.Text = "77"
            goed3a.Visible = True
            goedx.Visible = True
            '*****************************************************************************
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "28" Then
            lbTel4.Text = "29"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "39" Then
            lbTel4.Text = "40"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "55" Then
            ' 55 and 57 take 7 and 56 takes 6 in Klik6. From 55, pressing 7, 6, 7 and then 8 takes
            ' lbTel4 to 59, showing goed1, goed2, goed1 and goed1.
            lbTel4.Text = "56"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "57" Then
            lbTel4.Text = "58"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' Reached only when none of the 39 tests above matched, which makes this the longest
            ' chain of the four handlers.
            fout1.Visible = True
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Lists the steps at which 8 is the correct button, in the same counter order as the other
    ''' button handlers.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click



        ' Klik8 lists lbTel1 at 15 and 17 but not 16. So a second 8 right after 15 finds lbTel1 at
        ' "16" and is judged on the other counters.
        If lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "39" Then
            lbTel1.Text = "40"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "58" Then
            lbTel1.Text = "59"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "60" Then
            ' 60 becomes 61 by the usual step of one, but this branch shows goed3, like the 40
            ' branch of Klik7, instead of goed1 or goed2.
            lbTel1.Text = "61"
            goed3.Visible = True
            goedx.Visible = True

            '*************************************************************
        ElseIf lbTel2.Text = "67" Then
            lbTel2.Text = "68"
            t0.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "79" Then
            lbTel2.Text = "80"
            t0.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            e0.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            e0.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "40" Then
            ' Here lbTel2 becomes "40-", not "41". That text is not a number, and no lbTel2 test
            ' in Klik5 to Klik8 compares against it, so once it is set lbTel2 matches nothing in
            ' these handlers. This branch shows goed3, where the other e0 branches of Klik8 show
            ' goed2.
            lbTel2.Text = "40-"
            e0.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            e0.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            e0.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
            '*****************************************************
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "24" Then
            ' Steps 24 and 25 are answered with 8 twice, showing goed2a and then goed1a. Steps 44
            ' and 45 below work the same way.
            lbTel3.Text = "25"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "96" Then
            ' 96 ends a run that starts in Klik7. Pressing 7, 7 and then 8 from 94 moves lbTel3 to
            ' 97, showing goed2a, goed1a and then goed3a.
            lbTel3.Text = "97"
            goed3a.Visible = True
            goedx.Visible = True

            '********************************************
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "30"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "49" Then
            ' 49, 50 and 51 all take 8. From 49, three presses of 8 reach 52, showing goed1, goed2
            ' and goed1.
            lbTel4.Text = "50"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "50" Then
            lbTel4.Text = "51"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "58" Then
            lbTel4.Text = "59"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' Reached only when none of the 33 tests above matched. The counters, t0 and e0 keep
            ' their values, so the same step is tested again on the next press.
            fout1.Visible = True
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
