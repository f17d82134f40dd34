' Handles the on-screen digit keys 0 to 5 of an adding exercise whose sets each keep a step
' counter in one of the labels lbTel1 to lbTel5. Each handler runs one If chain over those counter
' texts. A match writes the digit into the box for that step, usually moves the counter on
' (sometimes past several steps), shows right-answer pictures and plays a sound when aan is
' visible. No match shows fout1 and foutx and leaves the rest as it was. All six handlers share
' the counter labels and the boxes, and a step can be listed in several handlers, so the digit
' pressed decides which branch runs. Where a sum's two parts may come in either order, a later
' step checks get3 for the digit already placed.
Partial Public Class plus_tot_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Same structure as Klik3, for the digit 0: the sums with 0 are 6 + 0 in set 1 and 5 + 0 in
    ''' set 2. At step 33 a 0 for the first number shows raad5, as 5 does at step 13.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' Set 1 steps 32 to 36 fill hokpget, hokrget2 and hokrget3. This handler has no branch for
        ' step 35, so a 0 there counts as wrong.
        If lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            hokpget.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            hokrget1.Text = "?"
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            raad5.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            hokrget2.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            hokrget3.Text = "0"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            get2.Text = "0"
            clown8.Visible = True
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            get3.Text = "0"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" And get3.Text = "5" Then
            lbTel2.Text = "65"
            get4.Text = "0"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub

    ''' <summary>
    ''' No step of any set asks for a 1, so the 1 is always a wrong answer.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        ' It reads no counter, so it cannot move any step on, and it plays no sound.
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Same structure as Klik3, for the digit 2: 3 + 2 and 2 + 6 in set 1, 6 + 2 and 2 + 6 in set 2,
    ''' 7 + 2 and 8 + 2 in set 3, 2 + 3, 5 + 2 and 2 + 4 in set 4 and 1 + 1 in set 5. At step 3 a 2
    ''' for the first number shows raad5.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        ' Steps 41 to 47 use the same boxes as steps 1 to 7: hokbget at 41, hokrget1 at 43 and
        ' hokrget4 at 47, which Klik3 writes at 1, 3 and 7.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            hokpget.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "3" Then
            hokrget1.Text = "?"
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            raad5.Visible = True
        ElseIf lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            hokrget2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            hokrget3.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            hokbget.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            hokrget1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            hokrget4.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            get2.Text = "2"
            droef11.Visible = True
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            get3.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" And get3.Text = "6" Then
            lbTel2.Text = "25"
            get4.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            get1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            get3.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" And get3.Text = "6" Then
            lbTel2.Text = "35"
            get4.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "42" Or lbTel3.Text = "82" Then
            lbTel3.Text = Val(lbTel3.Text) + 1
            lbTerm2.Text = "2"
            goed2.Visible = True
        ElseIf lbTel3.Text = "44" Or lbTel3.Text = "84" Then
            lbTel3.Text = Val(lbTel3.Text) + 1
            lbTerm3.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" Or lbTel3.Text = "87" Then
            lbTel3.Text = Val(lbTel3.Text) + 1
            lbSpl2.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "49" Or lbTel3.Text = "89" Then
            lbTel3.Text = Val(lbTel3.Text) + 1
            lbSpl3.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "13" Or lbTel4.Text = "53" Then
            lbTel4.Text = Val(lbTel4.Text) + 1
            spl4.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Or lbTel4.Text = "56" Then
            lbTel4.Text = Val(lbTel4.Text) + 1
            term4.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            spl3.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            term3.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            somy.Text = "2"
            E19.Text = "2"
            goed0.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub

    ''' <summary>
    ''' Every accepted press here writes "3". Branch order matters: lbTel1 is tested first, then
    ''' lbTel2 to lbTel5, and only the first match runs.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles Klik3.Click
        ' Because the first match wins, a counter that is not in use must hold a value no branch
        ' lists. Otherwise it would take presses meant for another exercise, since lbTel1 at "3"
        ' is matched before lbTel2 at "3" is ever looked at.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            hokbget.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "3" Then
            ' Within each ten of set 1 the boxes keep the same offsets: 1 hokbget, 2 hokpget, 3
            ' hokrget1, 4 hokrget2, 6 hokrget3 and 7 hokrget4. So step 3 here and step 13 in Klik4
            ' both write hokrget1.
            lbTel1.Text = "4"
            hokrget1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            hokrget4.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            ' At offset 3, the digit just written into hokpget at offset 2 shows raad5 rather than
            ' counting as wrong: 2 at step 3, 5 at 13, 3 at 23 and 0 at 33.
            lbTel1.Text = "23"
            hokpget.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            ' The counter is not advanced here, so each further press of 3 at step 23 lands in
            ' this branch again.
            hokrget1.Text = "?"
            fout1.Visible = False
            goed2.Visible = False
            raad5.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            hokrget2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            hokrget3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            ' Step 2 of each set-2 ten fills the middle box get2 and also shows that sum's
            ' picture, here blij10, which Klik4 shows again at step 12.
            lbTel2.Text = "3"
            get2.Text = "3"
            blij10.Visible = True
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            get3.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" And get3.Text = "4" Then
            lbTel2.Text = "5"
            get4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            get1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            get3.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" And get3.Text = "4" Then
            ' The same pairing repeats at steps 13 and 14.
            lbTel2.Text = "15"
            get4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            get1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            get3.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            get2.Text = "3"
            lief9.Visible = True
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75"
            get4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
            '-----------------------------------
        ElseIf lbTel3.Text = "2" Then
            ' Steps that fill lbTerm1 or lbTerm2 show goed1 or goed2 without goedx; goedx appears
            ' from the lbTerm3 step on.
            lbTel3.Text = "3"
            lbTerm2.Text = "3"
            goed2.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            lbTerm3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            lbSpl2.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            lbSpl3.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            lbTerm1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            lbTerm4.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            lbSpl4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            lbTerm2.Text = "3"
            goed2.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            lbTerm3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            lbSpl2.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "69" Then
            lbTel3.Text = "70"
            lbSpl3.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

            '-----------------------------------

        ElseIf lbTel4.Text = "12" Then
            ' Steps 12 and 42, in different tens, write the same box spl3, which Klik4 fills at
            ' steps 2 and 52.
            lbTel4.Text = "13"
            spl3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43"
            spl3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46"
            term3.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

            '' Tel 5 -------------------------
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            somy.Text = "3"
            E11.Text = "3"
            goed0.Visible = True
            goedx.Visible = True


        Else
            ' A wrong press leaves every counter unchanged, so the child stays on the same step
            ' and can try again.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The visibility of aan serves as the sound switch. The check sits after the whole If
        ' chain, and a wrong press leaves the Sub before it.
        If aan.Visible = True Then
            ' This is an absolute path, so the sound plays only if the file exists at exactly this
            ' location on the machine.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub
    ''' <summary>
    ''' Same structure as Klik3, for the digit 4: counters are tested in the order lbTel1 to lbTel5,
    ''' and the first match wins.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) _
                        Handles Klik4.Click
        ' At step 13 this button is the one that moves the counter on (to 14). Klik5 at step 13
        ' shows raad5 instead of counting as wrong.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"    ' Optellen tot 10   = tel1"**"
            hokbget.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            hokrget1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            hokrget4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"  '" tel2"------------------
            get1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            get3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" And get3.Text = "3" Then
            lbTel2.Text = "5"
            get4.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            get1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            get3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" And get3.Text = "6" Then
            lbTel2.Text = "45"
            get4.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            get2.Text = "4"
            blij10.Visible = True
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            get3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" And get3.Text = "3" Then
            lbTel2.Text = "15"
            get4.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            get2.Text = "4"
            gewoon13.Visible = True
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            get3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" And get3.Text = "6" Then
            lbTel2.Text = "55"
            get4.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

            '' Term------------------------
        ElseIf lbTel3.Text = "1" Then
            ' Set-3 steps 1 and 5 in this handler fill lbTerm1 and lbTerm4, and step 10 ends the
            ' first ten with lbSpl4.
            lbTel3.Text = "2"
            lbTerm1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            lbTerm4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

            '' Spelen-------------------------
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            lbSpl4.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

            '________________________________---------
        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            spl3.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53"
            spl3.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "55" Then
            lbTel4.Text = "56"
            term3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "23" Then
            ' Steps 23 and 26 write spl4 and term4, the boxes Klik2 writes at steps 13 and 16.
            lbTel4.Text = "24"
            spl4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            term4.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "55" Then
            lbTel4.Text = "56"
            term3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "30" Then
            lbTel5.Text = "31"
            somy.Text = "4"
            E30.Text = "4"
            goed0.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub
    ''' <summary>
    ''' Same structure as Klik3 and Klik4, for the digit 5.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles Klik5.Click
        ' In set 1, 5 fills som1 at step 5 and som2 at step 8, besides the hok boxes at steps 12,
        ' 14 and 16.
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            som1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            ' The counter jumps from 8 straight to 10, so the next press is checked against step
            ' 10 and no step 9 is passed through here.
            lbTel1.Text = "10"
            som2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            hokpget.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            ' At step 13, pressing 5 is not treated as wrong. It marks hokrget1 with "?", hides
            ' the right/wrong pictures and shows raad5, and the counter stays at 13 so the step is
            ' still open for Klik4.
            hokrget1.Text = "?"
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            raad5.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            hokrget2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            hokrget3.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            get1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            get3.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" And get3.Text = "0" Then
            lbTel2.Text = "65"
            get4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            ' This jumps from 65 to 70, so steps 66 to 69 are never reached from this branch.
            lbTel2.Text = "70"
            ' Step 65 writes 5 into som, which no other branch in these six handlers fills.
            som.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            lbTerm2.Text = "5"
            goed2.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            lbTerm3.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            lbSpl2.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            lbSpl3.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            ' Steps 3 and 5 fill spl4 and term4 for the first set-4 ten.
            lbTel4.Text = "4"
            spl4.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            term4.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            ' In these six handlers only this branch writes kop, and soom1 and soom2 are written
            ' only at steps 14 and 17.
            lbTel4.Text = "12"
            kop.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            ' This jumps from 14 to 16, past step 15.
            lbTel4.Text = "16"
            soom1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            ' This jumps from 17 to 20, past steps 18 and 19.
            lbTel4.Text = "20"
            soom2.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "33" Then
            ' Steps 33 and 36 write spl4 and term4, after Klik2 writes spl3 at step 32 and term3
            ' at step 35.
            lbTel4.Text = "34"
            spl4.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
            term4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            ' Tel 5 steps write the digit twice: into somy, which every Tel 5 step shares, and
            ' into the E label numbered after the step, for example E1 at step 1 and E18 at step
            ' 18. They show goed0 rather than goed1 or goed2.
            lbTel5.Text = "2"  ' Tel 5----------------------
            somy.Text = "5"
            E1.Text = "5"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19"
            somy.Text = "5"
            E18.Text = "5"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            somy.Text = "5"
            E22.Text = "5"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            somy.Text = "5"
            E32.Text = "5"
            goed0.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub
End Class
