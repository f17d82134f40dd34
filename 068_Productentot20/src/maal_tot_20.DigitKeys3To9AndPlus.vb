' Checks each press of the digit keys 3 to 9 and of the plus key against the step that the active
' series has reached. Each lbTel label holds its series' position as text, with the tens for the
' sum and the units for the step within it. Each handler is a chain of exact string tests over
' lbTel1 to lbTel5. A match advances that counter, writes the digit into the box Toon asked for,
' shows a goed mark plus the goedx signal, and may start the right-answer sound. No match shows
' fout1 and foutx. Timer100 then scores and hides goedx or foutx and shows the praise for the goed
' mark, and Timer1500 or Timer1000 later clears the marks and calls Toon to ask for the next box.
Partial Public Class maal_tot_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles button 3. Each lbTel label holds the current step of one exercise sequence as text.
    ''' The first branch whose counter holds the listed value accepts the answer. That branch
    ''' advances the counter, fills in the digit and shows a tick.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles Klik3.Click

        ' The comparison is plain string equality, so the counter must hold exactly this text. A
        ' value such as "012" or " 12" matches no branch and counts as a wrong answer.
        If lbTel1.Text = "12" Then
            ' Sum 1 of series 1 is Groepen1 row 1, three groups of five. Toon asks for fac1 at
            ' step 2, so "12" accepts the 3 and moves to step 3, where fac2 waits for the 5 that
            ' Klik5 takes at "13". mn_Click sets the counters of the other series to "0", which no
            ' branch lists, so only the open series can match.
            lbTel1.Text = "13"
            fac1.Text = "3"
            ' In series 1 the fac1 steps show goed2, the term and fac2 steps goed1, and the
            ' product steps goed3. Timer100 shows raad2, raad1 or raad3 to match.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            ' "21" is step 1 of sum 2, four groups of three, and asks for the group size shown in
            ' the term boxes. No box is written here. Once Timer1500 calls Toon for step 2, Vak
            ' fills every visible term box with the 3.
            lbTel1.Text = "22"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            ' Step 3 of the same sum asks for fac2, the size of each group, which is again 3.
            fac2.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            fac2.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            ' Series 2 asks fac1a (groups), fac2a (group size), fac3a (groups again), the x sign
            ' through maal_Click, fac4a (group size), then the product. Sum 0 is three groups of
            ' four, so 3 is accepted at steps 1 and 3, which gives the branches "1" and "3".
            lbTel2.Text = "2"
            fac1a.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            fac3a.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            fac1a.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            fac3a.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            ' Sum 7 is three groups of three, so "71", "72", "73" and "75" all take a 3 here. "74"
            ' is the sign step that maal_Click takes.
            lbTel2.Text = "72"
            fac1a.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            fac3a.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            ' Sum 5 is five groups of three. Step 2 asks for the group size 3 in fac2a, which in
            ' series 2 shows goed2 rather than goed1.
            lbTel2.Text = "53"
            fac2a.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            fac4a.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            fac2a.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76"
            fac4a.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            ' Series 3 writes the groups and the group size in fac1b and fac2b, then both again in
            ' swapped order in fac3b and fac4b, then two product digits at steps 5 and 6. Sum 0 is
            ' three groups of five, so 3 is accepted at steps 1 and 4.
            lbTel3.Text = "2"
            fac1b.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            fac4b.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            fac1b.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            fac4b.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            ' Sum 2 of series 3 is four groups of three. The size 3 is asked at steps 2 and 3, so
            ' "22" fills fac2b and "23" fills fac3b.
            lbTel3.Text = "23"
            fac2b.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            fac3b.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "101" Then
            ' Series 5 moves its counter on by ten for each finished sum. For example, "101"
            ' becomes "111". On its next tick Timer100 sees goed3 and takes 111 \ 10 = 11. It
            ' writes oef0 and oefx into oef11 and verschil1c with verschil2c into v11. Because
            ' lbTel5 is not "0", Timer100 shows raad2 and starts Timer1000 instead of Timer1500.
            lbTel5.Text = "111"
            verschil2c.Text = "3"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "191" Then
            lbTel5.Text = "201"
            verschil2c.Text = "3"
            goed3.Visible = True
            goedx.Visible = True
        Else
            ' The cross is only shown here. Nothing in these handlers hides it or the ticks again.
            fout1.Visible = True
            ' foutx is the signal Timer100 reads. On its next tick it hides foutx, counts the
            ' error with FoutScore and plays the wrong-answer sound if aan is visible. The counter
            ' is not changed, so the same step is asked again.
            foutx.Visible = True
            Exit Sub
        End If
        ' The visibility of aan serves as the sound switch. This runs after the whole chain, and
        ' only for a right answer.
        If aan.Visible = True Then
            ' This is the same sound mechanism Timer100 uses for the wrong-answer sound, but with
            ' the right-answer file.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub
    ''' <summary>
    ''' Handles button 4. It uses the same first-match chain over lbTel1 to lbTel5, in that order.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles Klik4.Click

        ' Filling in a product ends an exercise, so the counter jumps to the next ten. For
        ' example, "5" becomes "11" and the next step of lbTel1 starts from "11".
        If lbTel1.Text = "5" Then
            ' "5" is the last step of sum 0, seven groups of two. Toon asked for the tens digit in
            ' prod1t at step 4, so this 4 completes 14. For the new sum Toon resets prod1e to ""
            ' at step 1, so the 4 written here stays visible only during the praise.
            lbTel1.Text = "11"
            prod1e.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            ' Step 2 of sum 2 asks for the number of groups, four, in fac1.
            fac1.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            ' "51" is the term step of sum 5, five groups of four, so it shows goed1 and writes
            ' nothing.
            lbTel1.Text = "52"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            fac2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            ' Sum 0 of series 2 is three groups of four. Step 2 asks for the group size 4 in
            ' fac2a.
            lbTel2.Text = "3"
            fac2a.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            fac4a.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            ' Sum 6 is four groups of four, so 4 is accepted at steps 1, 2, 3 and 5. "62" is
            ' listed after "63", but exact string matching makes that order irrelevant.
            lbTel2.Text = "62"
            fac1a.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            fac3a.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            fac2a.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            fac4a.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" Then
            ' Here the product completes the exercise at step 7, and "37" moves on to "41".
            lbTel2.Text = "41"
            prod1ae.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            ' Sum 2 of series 3 is four groups of three. 4 is asked at step 1 in fac1b and at step
            ' 4 in fac4b.
            lbTel3.Text = "22"
            fac1b.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            fac4b.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            fac2b.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            fac3b.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            ' In series 4, units 2 means the second digit of a two-digit answer. At "2" Toon shows
            ' Sommen4(0) as "7 x 2 = 1?". This 4 moves the counter to "11", and on the next tick
            ' Toon shows the whole sum and asks the next one.
            lbTel4.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" Then
            ' At "81" Toon asks Sommen4(8), "4 + 0 = ?". The answer has one digit, so step 1 jumps
            ' straight to the next ten, "91".
            lbTel4.Text = "91"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "41" Then
            ' In series 5 a one-digit answer finishes a sum at step 1, so "41" moves on to "51".
            lbTel5.Text = "51"
            verschil2c.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "151" Then
            lbTel5.Text = "161"
            verschil2c.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "171" Then
            lbTel5.Text = "181"
            verschil2c.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "292" Then
            ' In series 5 a counter ending in 2 is the second digit of an answer. "292" goes to
            ' "301", not "293". Timer100 then takes 301 \ 10 = 30, which is above 10, so the
            ' answer goes into v30 rather than a p box.
            lbTel5.Text = "301"
            verschil2c.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "342" Then
            lbTel5.Text = "351"
            verschil2c.Text = "4"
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
    ''' Handles button 5. It follows the same pattern as the other number buttons.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles Klik5.Click

        ' This step only advances the counter. The pupil's 5 is not written to any field.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            fac2.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            ' This is the last step of an lbTel1 exercise. It writes the product and moves the
            ' counter from "15" to "21", the start of the next exercise.
            lbTel1.Text = "21"
            prod1e.Text = "5"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            fac1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            fac1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            ' Sum 5 of series 2 is five groups of three. 5 is the group count, asked at steps 1
            ' and 3.
            fac1a.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            fac3a.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            fac2a.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            fac4a.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "61"
            ' Sum 5 has product 15. prod1at took the 1 at step 6, and this 5 at step 7 ends the
            ' sum.
            prod1ae.Text = "5"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            fac2b.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            fac3b.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            ' For lbTel3, the product step is "6", and it jumps to "11".
            lbTel3.Text = "11"
            prod1be.Text = "5"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            ' Sum 1 of series 3 is five groups of two. 5 is asked at step 1 in fac1b and at step 4
            ' in fac4b.
            fac1b.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            fac4b.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            fac1b.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            fac4b.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            ' At "22" Toon shows Sommen4(2) as "5 x 3 = 1?". The 5 completes 15 and the counter
            ' moves to sum 4.
            lbTel4.Text = "31"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "71" Then
            ' This 5 finishes sum 7 of series 5, which Timer100 files under oef8 and p8.
            lbTel5.Text = "81"
            verschil2c.Text = "5"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "222" Then
            lbTel5.Text = "231"
            verschil2c.Text = "5"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "312" Then
            lbTel5.Text = "321"
            verschil2c.Text = "5"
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
    ''' Handles button 6. lbTel1 has only one step that accepts 6.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles Klik6.Click

        If lbTel1.Text = "42" Then
            ' Sum 4 of series 1 is six groups of three. Step 2 asks for the 6 in fac1.
            lbTel1.Text = "43"
            fac1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            fac1a.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            fac3a.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            fac2a.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            fac4a.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "67" Then
            ' Sum 6 of series 2 is 4 x 4 = 16. The 1 went into prod1at at step 6, and this 6 ends
            ' the sum at step 7.
            lbTel2.Text = "71"
            prod1ae.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            fac2b.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            fac3b.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" Then
            ' At "42" Toon asks Sommen4(4) as "4 x 4 = 1?".
            lbTel4.Text = "51"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "392" Then
            ' "392" is the last question. Above 200 Toon reads from the second sheet, so 39 + 1 =
            ' 40 picks Sommen4(39), "8 x 2 = 1?". "401" is the end value, and Timer1500 then
            ' starts Timer1000 instead of calling Toon.
            lbTel4.Text = "401"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "251" Then
            ' At "251" Toon asks Sommen4(25), "3 + 3 = ?", a one-digit answer.
            lbTel4.Text = "261"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "31"
            verschil2c.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "91" Then
            lbTel5.Text = "101"
            verschil2c.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "131" Then
            lbTel5.Text = "141"
            verschil2c.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "302" Then
            lbTel5.Text = "311"
            verschil2c.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "362" Then
            lbTel5.Text = "371"
            verschil2c.Text = "6"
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
    ''' Handles button 7. lbTel3 is never checked here, so a pending lbTel3 step shows a cross on 7.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles Klik7.Click

        If lbTel1.Text = "2" Then
            ' Sum 0 of series 1 is seven groups of two. After the term step, step 2 asks for the 7
            ' in fac1.
            lbTel1.Text = "3"
            fac1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            fac2a.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            fac4a.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "191" Then
            ' "191" asks Sommen4(19), "5 + 2 = ?", the last sum of the first sheet. "201" is above
            ' 200, so Toon switches to the second sheet and asks Sommen4(20) next. Timer100 calls
            ' Toon on every tick while lbTel4 is not "0".
            lbTel4.Text = "201"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "211" Then
            lbTel4.Text = "221"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "311" Then
            lbTel4.Text = "321"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "321" Then
            lbTel4.Text = "331"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "111" Then
            ' This 7 finishes sum 11 of series 5, which Timer100 files under oef12 and v12.
            lbTel5.Text = "121"
            verschil2c.Text = "7"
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
    ''' Handles button 8. The lbTel1, lbTel2 and lbTel3 branches here are all product steps. Each
    ''' one moves its counter to the next ten.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles Klik8.Click

        If lbTel1.Text = "45" Then
            ' Sum 4 of series 1 is 6 x 3 = 18. The 8 is the units digit in prod1e and ends the
            ' sum.
            lbTel1.Text = "51"
            prod1e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            ' Sum 2 of series 2 is 3 x 6 = 18. The 8 at step 7 ends it.
            lbTel2.Text = "31"
            prod1ae.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "51"
            prod1be.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "112" Then
            ' At "112" Toon shows Sommen4(11) as "9 x 2 = 1?".
            lbTel4.Text = "121"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "132" Then
            lbTel4.Text = "141"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "142" Then
            lbTel4.Text = "151"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "162" Then
            lbTel4.Text = "171"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            ' At "31" Toon asks Sommen4(3), "5 + 3 = ?". The one-digit answer goes straight to
            ' "41".
            lbTel4.Text = "41"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "61"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "261" Then
            lbTel4.Text = "271"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "291" Then
            lbTel4.Text = "301"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "21"
            verschil2c.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "41"
            verschil2c.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "61" Then
            lbTel5.Text = "71"
            verschil2c.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "161" Then
            lbTel5.Text = "171"
            verschil2c.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "242" Then
            ' The second digit of sum 24 of series 5 moves the counter to sum 25. Timer100 files
            ' the two verschil digits in v25.
            lbTel5.Text = "251"
            verschil2c.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "252" Then
            lbTel5.Text = "261"
            verschil2c.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "262" Then
            lbTel5.Text = "271"
            verschil2c.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "272" Then
            lbTel5.Text = "281"
            verschil2c.Text = "8"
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
    ''' Handles button 9. lbTel1 and lbTel3 are never checked here, so a pending step on either
    ''' shows a cross on 9.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles Klik9.Click

        If lbTel2.Text = "76" Then
            ' Sum 7 of series 2 is 3 x 3 = 9, which is below 10. Toon leaves prod1at empty and
            ' asks prod1ae at step 6, so "76" ends the sum here and jumps to "81". Timer1500 reads
            ' "81" as the end of series 2.
            lbTel2.Text = "81"
            prod1ae.Text = "9"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            ' At "11" Toon asks Sommen4(1), "7 + 2 = ?".
            lbTel4.Text = "21"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "71"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "151" Then
            lbTel4.Text = "161"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "171" Then
            lbTel4.Text = "181"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "241" Then
            lbTel4.Text = "251"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "351" Then
            lbTel4.Text = "361"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "371" Then
            lbTel4.Text = "381"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "121" Then
            ' This 9 finishes sum 12 of series 5. Timer100 files it in oef13 and v13.
            lbTel5.Text = "131"
            verschil2c.Text = "9"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "181" Then
            lbTel5.Text = "191"
            verschil2c.Text = "9"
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
    ''' The plus button never matches a step, so it always shows the cross. Unlike the number
    ''' buttons, it changes no counter and sets no sound.
    ''' </summary>
    Private Sub plus_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles plus.Click

        ' The handler does not exit, but this makes no difference because nothing follows.
        ' Timer100 counts the foutx signal as an error like any wrong digit. It also plays the
        ' wrong-answer sound when aan is visible, so plus is not silent while sound is on.
        fout1.Visible = True
        foutx.Visible = True
    End Sub
End Class
