' Runs a keypad exercise on the form, in which each digit, operator and menu handler reads and
' advances one of four step counters (lbTel1 to lbTel4). The counters are labels whose Text holds
' the current step as a string. A key press is accepted only when some counter holds a step that
' expects that key. The handler then writes the key into that step's answer label, moves the
' counter on, and shows a "goed" indicator plus the shared goedx; any other press shows every
' "fout" indicator at once. The menu handlers choose which counter is live by setting it to "1+"
' and the others to "0", and the remaining handlers drive the name, author, web and on/off panels.
Partial Public Class breuk
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the 6 key by searching one ElseIf chain for the first counter whose value is a step
    ''' that expects a 6. Only the first matching branch runs, so one press advances at most one
    ''' step.
    ''' </summary>
    Private Sub Klik6_Click(sender As System.Object, e As System.EventArgs) Handles Klik6.Click

        ' The branches test lbTel1, then lbTel2, lbTel3 and lbTel4. A counter parked at "0" or
        ' "1+" by the menus matches no branch in this file, so only the live counter can react.
        If lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            deler1a1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            noemer1a1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "44" Then
            ' Step 44 is reached from 43 by the 8 key (Klik8_Click), so the trace runs 8 at 41, 8
            ' at 43, then 6 at 44, which fills prod1a1 and moves to 45.
            lbTel1.Text = "45"

            prod1a1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75"
            prod1a1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "55" Then
            ' Here the counter jumps from 55 to 61 instead of 56, so this 6 closes one block of
            ' steps and the next block begins at 61. goed3 marks that closing step.
            lbTel1.Text = "61"
            prod1a2.Text = "6"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            quot2a1.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            teller2a1.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True



        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            noemer2a1.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "76" Then
            lbTel2.Text = "77"
            fac2a1.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "37" Then
            ' Both 37 and 87 end a block by jumping to the next ten (41 and 91), with the 6 going
            ' into fac2a2 and goed3b shown.
            lbTel2.Text = "41"
            fac2a2.Text = "6"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "87" Then
            lbTel2.Text = "91"
            fac2a2.Text = "6"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "121" Then
            lbTel3.Text = "122"
            deeltal3a1.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "161" Then
            lbTel3.Text = "162"
            deeltal3a1.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "102" Then
            ' Worked trace for the block starting near 101: 6 at 102 fills deeltal3a2, ":" at 103
            ' (Klikdeel_Click), 7 at 104 fills deler3a1 (Klik7_Click), and 8 at 105 fills quot3a2
            ' (Klik8_Click).
            lbTel3.Text = "103"

            deeltal3a2.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "182" Then
            lbTel3.Text = "183"

            deeltal3a2.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            deler3a1.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "184" Then
            ' The 184 branch leaves the counter at 185, which the 185 branch further down also
            ' answers with a 6. A second press of 6 is therefore needed to reach 186; one press
            ' never takes both steps.
            lbTel3.Text = "185"
            deler3a1.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            quot3a2.Text = "6"

            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "88" Then
            lbTel3.Text = "89"
            fac3a2.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "185" Then
            lbTel3.Text = "186"
            quot3a2.Text = "6"

            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "188" Then
            lbTel3.Text = "189"
            fac3a2.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            fac3a1.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "146" Then
            lbTel3.Text = "147"
            fac3a1.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "170" Then
            lbTel3.Text = "171"
            quot3a4.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "172" Then
            ' Step 172 jumps to 181, ending its block, and is the only lbTel3 step in this handler
            ' that shows goed3c.
            lbTel3.Text = "181"
            quot3a6.Text = "6"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "182" Then
            lbTel4.Text = "191"
            e0.Text = "6"
            goed2d.Visible = True
            goedx.Visible = True

        Else
            ' A 6 that no current step expects turns on all five error indicators, whichever
            ' exercise is active. Nothing in this file hides them again.
            fout1.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True

        End If



    End Sub
    ''' <summary>
    ''' Handles the 7 key with the same first-match chain. Each accepted press writes "7" into one
    ''' answer label, advances exactly one counter and shows the matching goed indicator.
    ''' </summary>
    Private Sub Klik7_Click(sender As System.Object, e As System.EventArgs) Handles Klik7.Click
        If lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            deler1a1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then

            lbTel1.Text = "54"
            noemer1a1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            deler1a1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then

            lbTel1.Text = "64"
            noemer1a1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "91" Then

            lbTel1.Text = "92"
            deler1a1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "93" Then

            lbTel1.Text = "94"
            noemer1a1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "84" Then


            lbTel1.Text = "85"
            prod1a1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then


            lbTel2.Text = "12"
            quot2a1.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" Then

            lbTel2.Text = "13"
            teller2a1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "13" Then

            lbTel2.Text = "14"
            noemer2a1.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then


            lbTel2.Text = "17"
            fac2a1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "61" Then


            lbTel2.Text = "62"
            quot2a1.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then

            lbTel2.Text = "63"
            teller2a1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "63" Then

            lbTel2.Text = "64"
            noemer2a1.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "66" Then


            lbTel2.Text = "67"
            fac2a1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then


            lbTel2.Text = "46"
            deeltal2a3.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then


            ' Step 17 ends the block by jumping to 21, as 77 does to 81 just below.
            lbTel2.Text = "21"
            fac2a2.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "77" Then


            lbTel2.Text = "81"
            fac2a2.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            deeltal3a1.Text = "7"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "104" Then
            ' Step 104 is reached only after ":" at 103. Pressing 7 here fills deler3a1 and hands
            ' step 105 to Klik8_Click.
            lbTel3.Text = "105"
            deler3a1.Text = "7"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "144" Then
            lbTel3.Text = "145"
            deler3a1.Text = "7"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            quot3a2.Text = "7"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "49"
            fac3a2.Text = "7"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            quot3a2.Text = "7"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "68" Then
            lbTel3.Text = "69"
            fac3a2.Text = "7"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "125" Then
            lbTel3.Text = "126"
            quot3a2.Text = "7"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "128" Then
            lbTel3.Text = "129"
            fac3a2.Text = "7"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "166" Then
            lbTel3.Text = "167"
            fac3a1.Text = "7"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "92" Then
            lbTel4.Text = "101"
            e0.Text = "7"

            goed3d.Visible = True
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
    ''' Handles the 8 key with the same step table. It covers both single-step moves and
    ''' block-ending jumps to the next ten.
    ''' </summary>
    Private Sub Klik8_Click(sender As System.Object, e As System.EventArgs) Handles Klik8.Click
        If lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            deler1a1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then

            lbTel1.Text = "44"
            noemer1a1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            deler1a1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then

            lbTel1.Text = "84"
            noemer1a1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "15" Then

            ' Comparisons are exact text matches, so "15" matches only that string. This branch
            ' jumps lbTel1 from 15 to 21 and shows goed3.
            lbTel1.Text = "21"
            prod1a2.Text = "8"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "7" Then

            lbTel2.Text = "11"
            fac2a2.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True




        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            quot2a1.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then


            lbTel2.Text = "33"
            teller2a1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then


            lbTel2.Text = "34"
            noemer2a1.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "36" Then


            lbTel2.Text = "37"
            fac2a1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "35" Then

            lbTel2.Text = "36"
            deeltal2a3.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "65" Then


            lbTel2.Text = "66"
            deeltal2a3.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "57" Then


            lbTel2.Text = "61"
            fac2a2.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            deeltal3a2.Text = "8"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "164" Then
            lbTel3.Text = "165"
            deler3a1.Text = "8"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            quot3a2.Text = "8"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            fac3a2.Text = "8"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "105" Then
            ' Continues the trace from 104: 8 at 105 fills quot3a2 and moves to 106. After "x" at
            ' 107, 8 at 108 fills fac3a2 and moves to 109.
            lbTel3.Text = "106"
            quot3a2.Text = "8"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "108" Then
            lbTel3.Text = "109"
            fac3a2.Text = "8"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "165" Then
            lbTel3.Text = "166"
            quot3a2.Text = "8"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "168" Then
            lbTel3.Text = "169"
            fac3a2.Text = "8"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            quot3a4.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            ' Steps 30 and 32 (and 90 and 92 below) form pairs: the first fills quot3a4 and
            ' advances by one, the second fills quot3a6 and ends the block at the next ten.
            lbTel3.Text = "41"

            quot3a6.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "90" Then
            lbTel3.Text = "91"
            quot3a4.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "92" Then
            lbTel3.Text = "101"

            quot3a6.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "62" Then
            lbTel4.Text = "71"
            e0.Text = "8"

            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "112" Then
            lbTel4.Text = "121"
            e0.Text = "8"

            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "142" Then
            lbTel4.Text = "151"
            e0.Text = "8"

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
    ''' Handles the 9 key. Its table is shorter, but matching, advancing and the error fallback work
    ''' as in the other digit handlers.
    ''' </summary>
    Private Sub Klik9_Click(sender As System.Object, e As System.EventArgs) Handles Klik9.Click
        If lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            deler1a1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then

            lbTel1.Text = "74"
            noemer1a1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "81" Then


            lbTel2.Text = "82"
            quot2a1.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "82" Then

            lbTel2.Text = "83"
            teller2a1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "83" Then

            lbTel2.Text = "84"
            noemer2a1.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "86" Then


            lbTel2.Text = "87"
            fac2a1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "15" Then

            lbTel2.Text = "16"
            deeltal2a3.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "47" Then


            lbTel2.Text = "51"
            fac2a2.Text = "9"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            deler3a1.Text = "9"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "124" Then
            lbTel3.Text = "125"
            deler3a1.Text = "9"

            goed2c.Visible = True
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
    ''' No step in these handlers expects +, so this handler only turns on the error indicators.
    ''' </summary>
    Private Sub Klikplus_Click(sender As System.Object, e As System.EventArgs) Handles Klikplus.Click
        fout1.Visible = True
        fout1b.Visible = True
        fout1c.Visible = True
        fout1d.Visible = True
        foutx.Visible = True
    End Sub
    ''' <summary>
    ''' Like the plus key, minus has no accepting step and always shows every error indicator.
    ''' </summary>
    Private Sub Klikmin_Click(sender As System.Object, e As System.EventArgs) Handles Klikmin.Click
        fout1.Visible = True
        fout1b.Visible = True
        fout1c.Visible = True
        fout1d.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Handles the multiply key, which is valid only on lbTel3 steps ending in 7 (7, 27 up to 187),
    ''' one for each block of twenty. Each fills maal3a1 with "x" and advances by one.
    ''' </summary>
    Private Sub Klikmaal_Click(sender As System.Object, e As System.EventArgs) Handles Klikmaal.Click
        If lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            maal3a1.Text = "x"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            maal3a1.Text = "x"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            maal3a1.Text = "x"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            maal3a1.Text = "x"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "87" Then
            lbTel3.Text = "88"
            maal3a1.Text = "x"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "107" Then
            lbTel3.Text = "108"
            maal3a1.Text = "x"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "127" Then
            lbTel3.Text = "128"
            maal3a1.Text = "x"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "147" Then
            lbTel3.Text = "148"
            maal3a1.Text = "x"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "167" Then
            lbTel3.Text = "168"
            maal3a1.Text = "x"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "187" Then
            lbTel3.Text = "188"
            maal3a1.Text = "x"

            goed1c.Visible = True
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
    ''' Handles the divide key, which is valid only on lbTel3 steps ending in 3 (3, 23 up to 183).
    ''' It writes ":" into deel3a1 and hands the next step to a digit key.
    ''' </summary>
    Private Sub Klikdeel_Click(sender As System.Object, e As System.EventArgs) Handles Klikdeel.Click
        If lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            deel3a1.Text = ":"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            deel3a1.Text = ":"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            deel3a1.Text = ":"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            deel3a1.Text = ":"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            deel3a1.Text = ":"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "103" Then
            lbTel3.Text = "104"
            deel3a1.Text = ":"

            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "123" Then
            lbTel3.Text = "124"
            deel3a1.Text = ":"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "143" Then
            lbTel3.Text = "144"
            deel3a1.Text = ":"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "163" Then
            lbTel3.Text = "164"
            deel3a1.Text = ":"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "183" Then
            lbTel3.Text = "184"
            deel3a1.Text = ":"

            goed1c.Visible = True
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
    ''' Shows the author panel together with its close button. btSluiten_Click hides both again.
    ''' </summary>
    Private Sub mnAuteur_Click(sender As System.Object, e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the author panel and its close button together, so neither can be left showing alone.
    ''' </summary>
    Private Sub btSluiten_Click(sender As System.Object, e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    ''' <summary>
    ''' Accepts the entered name only if it passes the word check and a family name is present.
    ''' Acceptance closes the name panel and starts exercise 1.
    ''' </summary>
    Private Sub btSluit_Click(sender As System.Object, e As System.EventArgs) Handles btSluit.Click
        ' Each comparison is case-sensitive and exact, so only the spellings listed are refused.
        ' VB's And does not short-circuit, so every comparison is evaluated; tbFam must also be
        ' non-empty.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' Setting lbTel1 to "1+" selects exercise 1, as the mn1 menu does, but leaves the
            ' other counters unchanged. lbEv2 shows the name followed by " !".
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' When the check fails, the Raad panel and its OK button are shown, and the name panel
            ' stays open.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Dismisses the hint. If a first name is present, the refusal must have come from the word
    ''' list or the empty family name, so focus moves to tbFam.
    ''' </summary>
    Private Sub btOK_Click(sender As System.Object, e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Both the menu item and the webstek control trigger this handler. It passes the text of
    ''' tbCyrono to Cyrono.Navigate and shows the web panel with its stop button.
    ''' </summary>
    Private Sub mnWebstek_Click(sender As System.Object, e As System.EventArgs) Handles mnWebstek.Click, webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the web panel and its stop button but does not stop the page load started in
    ''' mnWebstek_Click.
    ''' </summary>
    Private Sub btCyronoStop_Click(sender As System.Object, e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' btAan and btUit swap visibility, so exactly one of them is shown, and the uit and aan
    ''' controls follow in step.
    ''' </summary>
    Private Sub btAan_Click(sender As System.Object, e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    ''' <summary>
    ''' Reverses btAan_Click, restoring btAan and the aan control.
    ''' </summary>
    Private Sub btUit_Click(sender As System.Object, e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    ''' <summary>
    ''' Starts whatever process is configured on the ProcessRapport component; no arguments are
    ''' passed from here.
    ''' </summary>
    Private Sub Rapport_Click(sender As System.Object, e As System.EventArgs) Handles Rapport.Click
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' Each exercise menu makes one counter "1+" and sets the others to "0". No branch in the key
    ''' handlers tests "0", so keys then answer only the chosen exercise.
    ''' </summary>
    Private Sub mn1_Click(sender As System.Object, e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0"
    End Sub

    ''' <summary>
    ''' Selects exercise 2 by making lbTel2 the only counter not at "0".
    ''' </summary>
    Private Sub mn2_Click(sender As System.Object, e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0" : lbTel2.Text = "1+" : lbTel3.Text = "0" : lbTel4.Text = "0"
    End Sub

    ''' <summary>
    ''' Selects exercise 3, which is where the multiply and divide keys can be accepted.
    ''' </summary>
    Private Sub mn3_Click(sender As System.Object, e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "1+" : lbTel4.Text = "0"
    End Sub

    ''' <summary>
    ''' Selects exercise 4, whose steps fill e0.
    ''' </summary>
    Private Sub mn4_Click(sender As System.Object, e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "1+"
    End Sub

    ''' <summary>
    ''' Handles both the menu item and btStop. The End statement ends the program at once, without
    ''' the normal form-closing events.
    ''' </summary>
    Private Sub mnStop_Click(sender As System.Object, e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

End Class
