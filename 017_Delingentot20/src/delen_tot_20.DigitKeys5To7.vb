' Turns presses of the digit buttons 5, 6 and 7 into progress along step counters held as label
' text. Each handler walks one ElseIf chain over lbTel1 to lbTel8, and none of the three tests
' lbTel6. The first counter whose text equals a value listed for that digit moves to its next
' value, usually writes the digit into one result label, and shows goedx and one of goed1, goed2
' or goed3. A right press also loads a sound while aan is visible. A press that no counter expects
' shows fout1 and foutx and changes nothing else. The next value a counter takes is often expected
' by a different digit's handler, so one exercise's steps are spread over all three handlers.
Partial Public Class delen_tot_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the digit 5. The first counter holding a listed value decides which label gets "5",
    ''' which counter value comes next and which right mark appears. If no counter holds a listed
    ''' value, the wrong marks are shown instead.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' Counters are tested in a fixed order: lbTel1, then lbTel2, lbTel3, lbTel4, lbTel5,
        ' lbTel7, lbTel8. If two counters both hold a listed value, only the earlier one advances.
        ' Reordering the blocks changes which exercise takes the press.
        If lbTel1.Text = "12" Then
            ' No condition in these handlers tests "0", so a counter that reads "0" never takes a
            ' press here.
            lbTel1.Text = "13"
            prod1e.Text = "5"
            ' Which of goed1, goed2 or goed3 appears varies from step to step. goedx is shown on
            ' every right answer.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            deeltal1e.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36"
            ' lbTel1 values come in groups: at 35 and 55 a 5 fills deler1, and at 37 and 57 it
            ' fills fac1, as 45 and 47 do with 6 and 5 and 7 do with 7. Trace: at 35 a 5 gives 36
            ' and deler1 "5". 36 is listed in none of these handlers, so a second 5 is wrong
            ' unless another counter takes it.
            deler1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            fac1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "55" Then
            lbTel1.Text = "56"
            deler1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "57" Then
            lbTel1.Text = "58"
            fac1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            quot1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "18" Then
            ' The counter does not always go up by one; here it jumps from 18 to 21. The new text
            ' is the key the next press is matched against, so it has to equal a condition in
            ' whichever digit handler expects the next answer.
            lbTel1.Text = "21"
            fac2.Text = "5"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            ' lbTel1 and lbTel2 write the same labels prod1e, fac1 and fac2, so a label's text
            ' alone does not show which counter filled it.
            prod1e.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            deeltal1be.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "13" Then
            ' The 12→13 and 13→14 steps both sit in this handler. Because the chain uses ElseIf
            ' and stops after the first match, one press advances only one step. As separate If
            ' blocks, a single press of 5 would fill both prod1e and deler1b.
            lbTel2.Text = "14"
            deler1b.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "21"
            fac2.Text = "5"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "36" Then
            ' Trace: at 36 a first 5 writes quot1b and sets 37; a second 5 then matches "37" and
            ' writes fac1, giving 38. The same pair repeats at 56 and 57.
            lbTel2.Text = "37"
            quot1b.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            fac1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "57"
            quot1b.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "58"
            fac1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "82" Then
            ' Trace: at 82 two presses of 5 fill deeltal0ce and then deler0c, taking the counter
            ' from 82 to 83 to 84.
            lbTel3.Text = "83"
            deeltal0ce.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87"
            deeltal1ce.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            deeltal2ce.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "83" Then
            ' deler0c, deler1c and quot2c are rewritten once per round of lbTel3: at 63, 67 and 72
            ' by the 6 key, at 83, 87 and 92 by the 5 key, and at 103, 107 and 112 by the 7 key.
            ' Each label therefore shows only the digit of the latest round.
            lbTel3.Text = "84"
            deler0c.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "87" Then
            lbTel3.Text = "88"
            deler1c.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "92" Then
            ' From 92 the counter jumps to 101, the same kind of jump as 72 → 81 in the 6 handler
            ' and 112 → 121 in the 7 handler.
            lbTel3.Text = "101"
            quot2c.Text = "5"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "24" Then
            ' quot0c, quot1c and deler2c are written at 24, 28 and 29 by the 5 key and at 44, 48
            ' and 49 by the 6 key. Because 28 and 29 are consecutive, two presses of 5 in a row
            ' fill quot1c and then deler2c.
            lbTel3.Text = "25"
            quot0c.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            quot1c.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            deler2c.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "3" Then
            ' Some lbTel4 labels are filled twice, 20 values apart: deeltal1de at 3 and 23,
            ' deeltal2de at 6 and 26, prod1de at 12 and 32, deeltal3de at 14 and 34, and prod2de
            ' at 20 and 40.
            lbTel4.Text = "4"
            deeltal1de.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            deeltal2de.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            prod1de.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            deeltal3de.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            prod2de.Text = "5"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            deeltal1de.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            deeltal2de.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            prod1de.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35"
            deeltal3de.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "40" Then
            lbTel4.Text = "41"
            prod2de.Text = "5"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            ' deler1d, quot2d, fac2d, deler3d and fac4d are written at 1, 8, 10, 15 and 18 and
            ' again 60 higher, at 61, 68, 70, 75 and 78. quot1d, deler2d, fac1d, quot3d and fac3d
            ' are written at 24, 27, 29, 36 and 37 and again at 44, 47, 49, 56 and 57.
            lbTel4.Text = "2"
            deler1d.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            quot2d.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            fac2d.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            deler3d.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19"
            fac4d.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "24" Then
            ' Trace: at 23 a first 5 writes deeltal1de and sets 24; a second 5 then lands here,
            ' writes quot1d and sets 25.
            lbTel4.Text = "25"
            quot1d.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            deler2d.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "30"
            fac1d.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
            quot3d.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38"
            fac3d.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            deler1d.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "68" Then
            lbTel4.Text = "69"
            quot2d.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "70" Then
            lbTel4.Text = "71"
            fac2d.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "75" Then
            lbTel4.Text = "76"
            deler3d.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "78" Then
            lbTel4.Text = "79"
            fac4d.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45"
            quot1d.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48"
            deler2d.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "49" Then
            lbTel4.Text = "50"
            fac1d.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "56" Then
            lbTel4.Text = "57"
            quot3d.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "57" Then
            lbTel4.Text = "58"
            fac3d.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "81" Then
            ' Unlike the repeating labels of lbTel3 and lbTel4, each lbTel5 value listed in these
            ' three handlers writes a different label, from deler1e at 81 to fac8e at 34.
            lbTel5.Text = "82"
            deler1e.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "86" Then
            lbTel5.Text = "87"
            fac2e.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "92" Then
            lbTel5.Text = "93"
            quot2e.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "94" Then
            lbTel5.Text = "95"
            fac4e.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "104" Then
            lbTel5.Text = "105"
            quot3e.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "105" Then
            ' Trace: at 104 a first 5 writes quot3e and sets 105; a second 5 matches "105", writes
            ' fac5e and sets 106.
            lbTel5.Text = "106"
            fac5e.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "111" Then
            lbTel5.Text = "112"
            deler4e.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "113" Then
            lbTel5.Text = "114"
            fac7e.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "71" Then
            ' lbTel7 branches write no label; only the counter and the marks change. Its values
            ' move in tens across the handlers: 1 goes to 11 with 7, 62 goes to 71 with 6 and then
            ' to 81 with 5, and 352 goes to 361 and then 371 with two presses of 5.
            lbTel7.Text = "81"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "172" Then
            lbTel7.Text = "181"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "191" Then
            lbTel7.Text = "201"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "201-" Then
            lbTel7.Text = "211"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "352" Then
            lbTel7.Text = "361"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "361" Then
            lbTel7.Text = "371"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "21" Then
            ' Every lbTel8 branch writes verschil1c and replaces its text, so the label shows only
            ' the latest right digit. From 38, a 6 gives 39 and "6", then a 5 gives 40 and "5".
            lbTel8.Text = "22"
            verschil1c.Text = "5"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "32" Then
            lbTel8.Text = "33"
            verschil1c.Text = "5"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "39" Then
            lbTel8.Text = "40"
            verschil1c.Text = "5"
            goed3.Visible = True
            goedx.Visible = True

        Else

            ' This branch is reached when no counter holds a value this digit expects. The
            ' counters and result labels stay unchanged, so the same step is still open for the
            ' next press.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This check runs after the whole If chain. The sound file is loaded only after a right
        ' press, since the wrong branch leaves before it.
        If aan.Visible = True Then
            ' This is a fixed absolute path. Playback depends on that file being present at
            ' exactly this location.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit 6, with the same counter order and one-step-per-press rule as the 5
    ''' handler.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' Unlike the 5 handler, this chain tests no lbTel4 value, so the 6 key never advances
        ' lbTel4.
        If lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            deler1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            fac1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            quot1b.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            fac1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            deler0c.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            deler1c.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "72" Then
            ' From 72 the counter jumps to 81, so the next value this exercise expects is 81, not
            ' 73.
            lbTel3.Text = "81"
            quot2c.Text = "6"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            quot0c.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "49"
            quot1c.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "49" Then
            lbTel3.Text = "50"
            deler2c.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "4" Then
            ' Trace: at 4 two presses of 6 fill quot1e and then fac1e, taking the counter from 4
            ' to 5 to 6.
            lbTel5.Text = "5"
            quot1e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            fac1e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            deler2e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            fac3e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            deler3e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "26" Then
            lbTel5.Text = "27"
            fac6e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            quot4e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            fac8e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "62" Then
            lbTel7.Text = "71"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "102" Then
            lbTel7.Text = "111"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "161" Then
            lbTel7.Text = "171"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "251" Then
            lbTel7.Text = "261"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "271" Then
            lbTel7.Text = "281"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "291" Then
            lbTel7.Text = "301"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "372" Then
            lbTel7.Text = "381"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "28" Then
            lbTel8.Text = "29"
            verschil1c.Text = "6"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "38" Then
            lbTel8.Text = "39"
            verschil1c.Text = "6"
            goed3.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit 7. The counter order and the one-step-per-press rule are the same as in
    ''' the other digit handlers.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik7.Click
        ' lbTel1 and lbTel2 follow the pattern of the other handlers at their lowest values:
        ' lbTel1 fills deler1 at 5 and fac1 at 7, and lbTel2 fills quot1b at 6 and fac1 at 7.
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            deler1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            fac1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            quot1b.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            fac1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "103" Then
            lbTel3.Text = "104"
            deler0c.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "107" Then
            lbTel3.Text = "108"
            deler1c.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "112" Then
            lbTel3.Text = "121"
            quot2c.Text = "7"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "1" Then
            lbTel7.Text = "11"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "30" Then
            lbTel8.Text = "31"
            verschil1c.Text = "7"
            goed3.Visible = True
            goedx.Visible = True

        Else

            ' None of these three handlers hides a mark, so fout1 and the goed marks stay visible
            ' after a press until other code hides them.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

End Class
