' Checks answers typed one digit per key press, using four text counters (lbTel1 to lbTel4) that
' hold the pupil's position in each exercise series. Each digit handler looks up the current
' counter value. On a match it advances the counter, writes the digit into that step's box, and
' shows a "goed" mark and goedx. Otherwise it shows the "fout" marks and changes no counter.
' Timer5000_Tick only reads lbTel4: it clears the problem-4 second-digit marks and answer boxes,
' and places the exercise for the value the last key press left. Timer1500_Tick handles the other
' marks and the end of a series.
Imports System.Data.SqlServerCe

Partial Public Class breuk
    Inherits System.Windows.Forms.Form

    'Lesfase na de verwoording
    Private Sub Timer5000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5000.Tick
        ' Disabled first, so each tick handles one step and the timer stays off until something
        ' enables it again.
        Timer5000.Enabled = False
        ' "201" is the step after the last exercise block ("191"). Only here does Timer1500 start.
        ' Timer5000 stays off.
        If lbTel4.Text = "201" Then
            ' Timer1500_Tick, on seeing lbTel4 at "201", swaps in the evaluation panel, grades the
            ' series and stores the result, so that tick is what ends problem 4.
            Timer1500.Enabled = True
        End If
        ' goed2d is shown by the second digit of a finished lbTel4 answer. Hiding the feedback and
        ' clearing t0 and e0 empties the answer boxes for the next exercise. Because of the
        ' ElseIf, only one of goed2d and goed3d is handled per tick.
        If goed2d.Visible = True Then
            ' raad2 and KlikX go with the mark, the same pair Timer1500_Tick hides together with
            ' goed2, goed3 and their variants.
            goed2d.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' Emptying both boxes before the layout blocks below gives the exercise placed in this
            ' same tick blank answer boxes; the key handlers fill t0 first and e0 second.
            t0.Text = ""
            e0.Text = ""
        ElseIf goed3d.Visible = True Then
            goed3d.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            t0.Text = ""
            e0.Text = ""

        End If
        ' This must run before the "101-" block further down. Clearing lb1a to lb10a afterwards
        ' would wipe the new first exercise text.
        If lbTel4.Text = "101-" Then
            ' Each of the ten exercise slots has three labels, lbNa1 to lbNa3, and all thirty are
            ' hidden so the second round starts on an empty board.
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
            ' The ten exercise texts of the first round are emptied too, and only lb1a is refilled
            ' in this tick.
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
        End If
        ' elke hoofdstap bij benadering verdubbelen + chaos opruimen
        If lbTel4.Text = "11" Then
            ' Block "11" fills slot 2, and in this round the slot is (counter + 9) / 10, so "91"
            ' fills slot 10. A single breuk1 and streep1 pair is moved to the slot in use each
            ' time.
            lb2a.Text = "   van  49"
            breuk1.Text = "57"
            ' breuk1 always sits 2 px right of and 33 px above streep1, so both moves must change
            ' together. For example, streep1 at (435, 60) puts breuk1 at (437, 27).
            streep1.Location = New Point(435, 60)
            breuk1.Location = New Point(437, 27)
        End If
        ' Odd lbNa labels use x 95 and even ones use x 435. The row is (N + 1) \ 2 and y = 60 +
        ' 104 * (row - 1). For example, lb7a is in row 4 at y 372.
        If lbTel4.Text = "21" Then
            lb3a.Text = "   van  25"
            breuk1.Text = "35"
            streep1.Location = New Point(95, 164)
            breuk1.Location = New Point(97, 131)
        End If
        If lbTel4.Text = "31" Then
            lb4a.Text = "   van  48"
            breuk1.Text = "56"
            streep1.Location = New Point(435, 164)
            breuk1.Location = New Point(437, 131)
        End If
        If lbTel4.Text = "41" Then
            lb5a.Text = "   van  27"
            breuk1.Text = "79"
            streep1.Location = New Point(95, 268)
            breuk1.Location = New Point(97, 235)
        End If
        If lbTel4.Text = "51" Then
            lb6a.Text = "   van  24"
            breuk1.Text = "58"
            streep1.Location = New Point(435, 268)
            breuk1.Location = New Point(437, 235)
        End If
        If lbTel4.Text = "61" Then
            lb7a.Text = "   van  36"
            breuk1.Text = "24"
            streep1.Location = New Point(95, 372)
            breuk1.Location = New Point(97, 339)
        End If
        If lbTel4.Text = "71" Then
            lb8a.Text = "   van  42"
            breuk1.Text = "47"
            streep1.Location = New Point(435, 372)
            breuk1.Location = New Point(437, 339)
        End If
        If lbTel4.Text = "81" Then
            lb9a.Text = "   van  54"
            breuk1.Text = "56"
            streep1.Location = New Point(95, 476)
            breuk1.Location = New Point(97, 443)
        End If
        ' Slot 10 at (435, 476) is the last one on the board. The next lbTel4 value with a layout
        ' here is "101-", which starts over at slot 1.
        If lbTel4.Text = "91" Then
            lb10a.Text = "   van  45"
            breuk1.Text = "35"
            streep1.Location = New Point(435, 476)
            breuk1.Location = New Point(437, 443)
            'respektievelijke eerste oefeningen na deze van een-oud + chaos opruimen
        End If
        ' The counter is compared as text, so the trailing hyphen is part of the value. "101"
        ' without it matches no block here.
        If lbTel4.Text = "101-" Then
            ' lb1a is filled only here, at the start of the second round.
            lb1a.Text = "   van  15"

            breuk1.Text = "23"
            ' streep1 and breuk1 go back to slot 1 at (95, 60), the top-left position.
            streep1.Location = New Point(95, 60)
            breuk1.Location = New Point(97, 27)
        End If
        ' The second round reuses the same ten board positions as the first, after the "101-"
        ' block has hidden and cleared them.
        If lbTel4.Text = "111" Then
            ' In the second round the slot is (counter - 91) / 10, so "111" gives slot 2 and "191"
            ' gives slot 10.
            lb2a.Text = "   van  72"
            breuk1.Text = "69"
            streep1.Location = New Point(435, 60)
            breuk1.Location = New Point(437, 27)
        End If
        If lbTel4.Text = "121" Then
            lb3a.Text = "   van  28"
            breuk1.Text = "34"
            streep1.Location = New Point(95, 164)
            breuk1.Location = New Point(97, 131)
        End If
        If lbTel4.Text = "131" Then
            lb4a.Text = "   van  42"
            breuk1.Text = "56"
            streep1.Location = New Point(435, 164)
            breuk1.Location = New Point(437, 131)
        End If
        If lbTel4.Text = "141" Then
            lb5a.Text = "   van  30"
            breuk1.Text = "35"
            streep1.Location = New Point(95, 268)
            breuk1.Location = New Point(97, 235)
        End If
        If lbTel4.Text = "151" Then
            lb6a.Text = "   van  56"
            breuk1.Text = "47"
            streep1.Location = New Point(435, 268)
            breuk1.Location = New Point(437, 235)
        End If
        If lbTel4.Text = "161" Then
            lb7a.Text = "   van  63"
            breuk1.Text = "59"
            streep1.Location = New Point(95, 372)
            breuk1.Location = New Point(97, 339)
        End If
        If lbTel4.Text = "171" Then
            lb8a.Text = "   van  35"
            breuk1.Text = "67"
            streep1.Location = New Point(435, 372)
            breuk1.Location = New Point(437, 339)
        End If
        If lbTel4.Text = "181" Then
            lb9a.Text = "   van  64"
            breuk1.Text = "78"
            streep1.Location = New Point(95, 476)
            breuk1.Location = New Point(97, 443)
        End If
        ' The only later value this handler acts on is "201", which starts Timer1500 instead of
        ' placing a new exercise.
        If lbTel4.Text = "191" Then
            lb10a.Text = "   van  36"
            breuk1.Text = "46"
            streep1.Location = New Point(435, 476)
            breuk1.Location = New Point(437, 443)
        End If

    End Sub

    ''' <summary>
    ''' Each branch is one expected state of a counter. The ElseIf chain checks lbTel1, then lbTel2,
    ''' then lbTel3, then lbTel4, so the first counter holding a matching value takes the click.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' The last digit of an exercise jumps the counter to the start of the next block ("5" goes
        ' to "11") instead of adding one.
        If lbTel1.Text = "5" Then
            ' This ends the problem-1 block "1". prod1a2 is the last box, so the counter jumps to
            ' "11" and goed3 is shown. When Timer1500_Tick runs, it clears the problem-1 boxes for
            ' goed3 and loads 28 and 7 for counter "11".
            lbTel1.Text = "11"
            prod1a2.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            ' Here the counter only goes up by one, since "6" is not a block start. The goed1b
            ' mark is later cleared by the first branch of Timer1500_Tick.
            lbTel2.Text = "6"
            deeltal2a3.Text = "0"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            ' Unlike "12" below, this step adds one and shows goed2c, so the exercise goes on with
            ' quot3a5 at "11". "11" is also the counter value for which Timer1500_Tick loads the
            ' "van 15" layout.
            lbTel3.Text = "11"
            quot3a4.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            ' quot3a6 is the last box of a problem-3 exercise. The counter jumps to "21", and
            ' goed3c makes Timer1500_Tick empty every problem-3 box before it loads the "van 72"
            ' exercise for "21".
            lbTel3.Text = "21"
            quot3a6.Text = "0"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" Then
            ' deeltal3a2 is a middle box, so the counter only moves on by one.
            lbTel3.Text = "83"
            deeltal3a2.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "150" Then
            ' "150" and "152" repeat the "10" and "12" pair 140 higher: quot3a4 adds one, and
            ' quot3a6 ends the exercise at "161".
            lbTel3.Text = "151"
            quot3a4.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "152" Then
            lbTel3.Text = "161"
            quot3a6.Text = "0"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            ' e0 holds the second digit of a problem-4 answer. Jumping to "41" lets Timer5000_Tick
            ' hide goed2d, empty t0 and e0, and place the "van 27" exercise in slot 5.
            lbTel4.Text = "41"
            e0.Text = "0"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "102" Then
            ' Ending the first exercise of the second round moves on to "111", which
            ' Timer5000_Tick places in slot 2.
            lbTel4.Text = "111"
            e0.Text = "0"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "172" Then
            lbTel4.Text = "181"
            e0.Text = "0"
            goed2d.Visible = True
            goedx.Visible = True
        Else
            ' No counter changes, so the same step waits for another digit. All four fout marks
            ' are shown, whichever counter is active.
            fout1.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Same state table as Klik0, for the digit 1. Every counter value listed here expects a 1 as
    ''' its next digit.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        ' Every problem-1 block, from "2" to "92" in steps of ten, writes 1 into teller1a1 at its
        ' counter value ending in 2.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            teller1a1.Text = "1"
            goed2.Visible = True
            goedx.Visible = True

            '-----------------------------------------------------------------------------------
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            teller1a1.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            teller1a1.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            teller1a1.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            teller1a1.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            teller1a1.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            teller1a1.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            teller1a1.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            teller1a1.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            teller1a1.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
            '-----------------------------------------------------------------------------------
        ElseIf lbTel1.Text = "24" Then
            ' prod1a1 takes the first digit of the number Timer1500_Tick put in deeltal1a1. Block
            ' "21" shows 15, so 1 is expected at "24". Block "91" shows 14, so 1 is expected again
            ' at "94".
            lbTel1.Text = "25"
            prod1a1.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "94" Then
            lbTel1.Text = "95"
            prod1a1.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "94" Then
            ' deeltal2a2 takes the first digit of deeltal2a1. Block "91" shows 12, so 1 is
            ' expected here at "94" and 2 at "95" in Klik2.
            lbTel2.Text = "95"
            deeltal2a2.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            deeltal3a1.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            ' quot3a3 and quot3a5 come two steps apart, at "9" and "11". For "89" and "91" the
            ' same pair repeats 80 higher.
            lbTel3.Text = "10"
            quot3a3.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            quot3a5.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "89" Then
            lbTel3.Text = "90"
            quot3a3.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            quot3a5.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            quot3a4.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" Then
            ' "52" jumps to "61" with goed3c, which closes the exercise of block "41", the one
            ' with "van 28".
            lbTel3.Text = "61"
            quot3a6.Text = "1"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then
            ' goed1d marks a correct first digit of a problem-4 answer. Timer1500_Tick clears it
            ' together with raad1 and KlikX, while the second-digit mark goed2d is cleared by
            ' Timer5000_Tick.
            lbTel4.Text = "22"
            t0.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            t0.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            t0.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" Then
            ' Worked example: block "41" takes 2 into t0 (Klik2, moving to "42"), then 1 here into
            ' e0. The answer typed is 21, and the counter jumps to "51".
            lbTel4.Text = "51"
            e0.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "101-" Then
            ' The hyphenated start value of the second round is matched like any other text. Its
            ' first digit moves the counter to the plain "102".
            lbTel4.Text = "102"
            t0.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "141" Then
            lbTel4.Text = "142"
            t0.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "122" Then
            ' This is the second digit for block "121", which Klik2 started with 2 in t0.
            lbTel4.Text = "131"
            e0.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same state table as Klik0 and Klik1, for the digit 2. A counter value appears in at most one
    ''' key's handler for its expected digit.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        ' Block "11" shows 28 in deeltal1a1, so 2 is its first product digit at "14".
        If lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            prod1a1.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "35" Then
            ' Block "31" shows 42, so 2 as the second product digit ends it at "41" with goed3.
            ' Block "81" below shows 72 and ends at "91" the same way.
            lbTel1.Text = "41"
            prod1a2.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "85" Then
            lbTel1.Text = "91"
            prod1a2.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            ' This follows the problem-2 pattern in Klik1. Block "21" shows 25 in deeltal2a1, so 2
            ' goes to deeltal2a2 at "24". "44", "54" and "64" match 27, 24 and 28.
            lbTel2.Text = "25"
            deeltal2a2.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            deeltal2a2.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55"
            deeltal2a2.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            deeltal2a2.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" Then
            ' deeltal2a3 takes the second digit: block "71" shows 42 and block "91" shows 12.
            lbTel2.Text = "76"
            deeltal2a3.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "95" Then
            lbTel2.Text = "96"
            deeltal2a3.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            fac3a1.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            ' Block "41" shows "van 28" from Timer1500_Tick, so its first digit 2 goes into
            ' deeltal3a1, the box that tick resets to "?".
            lbTel3.Text = "42"
            deeltal3a1.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            ' deeltal3a2 takes a second digit: block "21" shows 72 and block "61" shows 42.
            lbTel3.Text = "23"
            deeltal3a2.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            deeltal3a2.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "49" Then
            lbTel3.Text = "50"
            quot3a3.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            quot3a5.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "189" Then
            lbTel3.Text = "190"
            quot3a3.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "191" Then
            lbTel3.Text = "192"
            quot3a5.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "110" Then
            ' As with "10" and "12" in Klik0, "110" adds one with goed2c, and "112" ends the
            ' exercise at "121" with goed3c.
            lbTel3.Text = "111"
            quot3a4.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "112" Then
            lbTel3.Text = "121"
            quot3a6.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "41" Then
            ' This is the first digit of the block "41" answer; Klik1 takes the second at "42".
            lbTel4.Text = "42"
            t0.Text = "2"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            t0.Text = "2"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "92"
            t0.Text = "2"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "121" Then
            lbTel4.Text = "122"
            t0.Text = "2"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "191" Then
            lbTel4.Text = "192"
            t0.Text = "2"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "152" Then
            ' This is the second digit 2 of block "151", which jumps to "161" and slot 7.
            lbTel4.Text = "161"
            e0.Text = "2"
            goed2d.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
