' Handles the number buttons 6 to 9 of an exercise form whose progress is kept as text in the
' counters lbTel1 to lbTel5. Each click walks one ElseIf chain over those counters, and the first
' branch that matches acts. In most branches that means writing the digit into the answer label of
' that step, moving the counter on and showing goed0, goed1 or goed2, usually together with goedx.
' A click that matches nothing shows fout1 and foutx and leaves at once. These handlers never
' score directly: Timer100_Tick later reads goedx or foutx to count the answer once, and reads the
' goed markers to show KlikX and start Timer1600.
Partial Public Class plus_tot_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Answer button 6. The ElseIf chain tests lbTel1, then lbTel2, lbTel3, lbTel4 and lbTel5, and
    ''' only the first match runs. If two counters hold matching values at once, the earlier counter
    ''' is advanced and the later one is left alone. Any state with no matching branch counts as a
    ''' wrong answer.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' At step 31 Timer100 shows the six pictures pickat1 to pickat6 and sets hokbget to "?".
        ' This branch fills hokbget with 6 and moves the counter to 32.
        If lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            hokbget.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            hokpget.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "43" Then
            ' At step 43 a click on 6 does not move the counter. It puts "?" back in hokrget1,
            ' hides fout1, goed1 and goed2, and shows raad5. Step 42 sets the counter to 43, so a
            ' second click on 6 right after that answer lands here.
            hokrget1.Text = "?"
            ' No goedx or foutx is set in this branch, so Timer100 counts the click as neither
            ' right nor wrong. Because raad5 becomes visible, Timer100 also keeps raad2 hidden.
            ' The sound check after End If still runs.
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            raad5.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            hokrget1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            hokrget2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36"
            som1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            hokrget3.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            hokrget4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            ' The counter jumps from 38 to 40 and skips 39, so the next step on lbTel1 has to be
            ' keyed on 40. The same kind of jump happens at 48 to 50, 18 to 20, lbTel4 57 to 60,
            ' 37 to 40 and 6 to 10.
            lbTel1.Text = "40"
            ' After this step btOef adds 1 to a non-zero lbTel1, turning 40 into 41. Timer100 then
            ' sees a value ending in 1, shows picuil1 and picuil2, and resets hokbget to "?" for
            ' the next exercise.
            som2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "21" Then
            ' lbTel2 runs in blocks of ten. A step ending in 1, 2, 3 or 4 fills get1, get2, get3
            ' or get4. The step ending in 5 fills som and jumps to the next multiple of ten, for
            ' example 75 to 80 or 5 to 10.
            lbTel2.Text = "22"
            get1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            get3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" And get3.Text = "2" Then
            lbTel2.Text = "25"
            get4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            get1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            get3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" And get3.Text = "4" Then
            lbTel2.Text = "55"
            get4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            ' Besides the usual right markers, step 32 also shows droef11 and step 42 shows
            ' gewoon13.
            lbTel2.Text = "33"
            get2.Text = "6"
            droef11.Visible = True
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            get3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" And get3.Text = "2" Then
            lbTel2.Text = "35"
            get4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            get2.Text = "6"
            gewoon13.Visible = True
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            get3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" And get3.Text = "4" Then
            lbTel2.Text = "45"
            get4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "80"
            som.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            lbTerm1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            lbTerm4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            lbSpl4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            kop.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "55"
            soom1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "57" Then
            lbTel4.Text = "60"
            soom2.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            spl3.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            term3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            ' lbTel5 steps write the digit twice: into somy and into the E label numbered like the
            ' step before it moves on. For example, step 4 puts 6 into somy and E4, then sets the
            ' counter to 5.
            lbTel5.Text = "5"
            somy.Text = "6"
            E4.Text = "6"
            ' In these four handlers only lbTel5 steps show goed0. Timer100 treats it like goed1:
            ' it shows raad1 and KlikX and starts Timer1600.
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            somy.Text = "6"
            E7.Text = "6"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            somy.Text = "6"
            E9.Text = "6"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            somy.Text = "6"
            E20.Text = "6"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            somy.Text = "6"
            E34.Text = "6"
            goed0.Visible = True
            goedx.Visible = True
        Else : fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This check sits after the whole If, and wrong answers leave the Sub before it, so
        ' goed1.wav plays after a right answer whenever aan is visible. Assigning URL makes the Media Player control load the
        ' file, and with its default auto-start it plays straight away. The file is read from a
        ' fixed absolute path.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub
    ''' <summary>
    ''' Answer button 7. Same order and rules as button 6.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        ' At lbTel1 21 Timer100 shows the seven pictures piceend1 to piceend7 and sets hokbget to
        ' "?", which this branch fills with 7.
        If lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            hokbget.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            hokrget1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            hokrget4.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "10"
            som.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "20"
            som.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            lbSom1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            lbSom2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            lbSom4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            lbTerm1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            lbTerm4.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            lbSpl4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            kop.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35"
            soom1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "40"
            soom2.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            spl4.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            term4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            somy.Text = "7"
            E2.Text = "7"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            somy.Text = "7"
            E13.Text = "7"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            somy.Text = "7"
            E23.Text = "7"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" Then
            lbTel5.Text = "27"
            somy.Text = "7"
            E26.Text = "7"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "29" Then
            lbTel5.Text = "30"
            somy.Text = "7"
            E29.Text = "7"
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
    ''' Answer button 8. This handler has no lbTel4 branch, so on any lbTel4 step an 8 is marked
    ''' wrong unless an earlier counter matches.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        ' lbTel1 steps ending in 5 and 8 fill som1 and som2. Here 45 and 48 take 8, 15 and 18 take
        ' 9 under button 9, and 35 and 38 take 6 under button 6.
        If lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            som1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            lbTel1.Text = "50"
            som2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "30"
            som.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "40"
            som.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82"
            lbTerm1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            lbTerm4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "90" Then
            lbTel3.Text = "91"
            lbSpl4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            lbSom1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            lbSom2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            lbSom4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "9"
            somy.Text = "8"
            E8.Text = "8"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            somy.Text = "8"
            E16.Text = "8"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            somy.Text = "8"
            E25.Text = "8"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            somy.Text = "8"
            E33.Text = "8"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "39" Then
            lbTel5.Text = "40"
            somy.Text = "8"
            E39.Text = "8"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "40" Then
            lbTel5.Text = "41"
            somy.Text = "8"
            E40.Text = "8"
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
    ''' Answer button 9. Same order and rules as button 6.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            som1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "20"
            som2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            lbSom1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            lbSom2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "49"
            lbSom4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            lbSom1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67"
            lbSom2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "68" Then
            lbTel3.Text = "69"
            lbSom4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            ' lbTel4 steps 11, 21, 31, 41 and 51 treat 9 as a wrong answer. Each shows its own
            ' picture (spl2_3, spl4_6, spl5_2, spl7_3, spl2_4) plus foutx, and hides goed markers.
            ' The counter does not move, so the same step stays open. Only step 21 also shows
            ' fout1.
            spl2_3.Visible = True
            ' Each picture name carries the numbers Timer100 puts in oef at that step, for example
            ' spl2_3 at 11 where oef reads "2 + 3". btOef hides all five pictures again.
            goed2.Visible = False
            foutx.Visible = True
            Exit Sub
        ElseIf lbTel4.Text = "21" Then
            spl4_6.Visible = True
            fout1.Visible = True
            ' Hiding goed1 and goed2 means Timer100 neither shows KlikX nor starts Timer1600 for
            ' this click, unless goed0 is visible.
            goed1.Visible = False
            goed2.Visible = False
            foutx.Visible = True
            Exit Sub
        ElseIf lbTel4.Text = "31" Then
            spl5_2.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            foutx.Visible = True
            Exit Sub
        ElseIf lbTel4.Text = "41" Then
            spl7_3.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            foutx.Visible = True
            Exit Sub
        ElseIf lbTel4.Text = "51" Then
            spl2_4.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            foutx.Visible = True
            Exit Sub
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            kop.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            soom1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            ' The counter jumps from 6 to 10, so the next step on lbTel4 has to be keyed on 10.
            lbTel4.Text = "10"
            ' btOef's +1 turns 10 into 11, where Timer100 writes "2 + 3" into oef.
            soom2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            somy.Text = "9"
            E3.Text = "9"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            somy.Text = "9"
            E10.Text = "9"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            somy.Text = "9"
            E12.Text = "9"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            somy.Text = "9"
            E14.Text = "9"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            somy.Text = "9"
            E15.Text = "9"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            somy.Text = "9"
            E27.Text = "9"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37"
            somy.Text = "9"
            E36.Text = "9"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "37" Then
            lbTel5.Text = "38"
            somy.Text = "9"
            E37.Text = "9"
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
