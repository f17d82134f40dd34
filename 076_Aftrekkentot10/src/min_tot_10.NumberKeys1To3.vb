' Handles the digit buttons 1, 2 and 3 of a subtraction drill. Each exercise keeps its current
' step as text in one of the counter labels lbTel1 to lbTel6. Each handler walks an ordered
' If/ElseIf chain and acts on the first counter found at a step whose answer is the pressed digit:
' most such matches advance that counter, write the digit into that step's blank label and show
' check marks. When nothing matches, the error marks fout1 and foutx appear and the handler
' returns at once. After a match, if the aan label is visible, a sound file is handed to the Media
' Player control audio, which is why AxWMPLib is imported. The counters are shared with the
' handlers for the higher digits, so one exercise is usually finished by presses on several
' buttons.
Imports AxWMPLib

Partial Public Class min_tot_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first branch whose counter text matches runs, so the order of the checks matters.
    ''' If lbTel3 holds "23" while lbTel4 holds "63", this press fills lbVerschil1 through the
    ''' lbTel3 branch and lbTel4 stays at "63".
    ''' </summary>
    Private Sub Klik1_Click(sender As Object, e As EventArgs) Handles Klik1.Click
        'knop 1
        If lbTel3.Text = "23" Then
            ' Together with the 4 and 5 handlers, this walks lbTel3 through one exercise: step 21
            ' takes 5, 22 takes 4, 23 takes 1, 24 takes 5, 25 takes 1, 26 takes 4, 27 takes 1, 28
            ' takes 5, 29 takes 1 and 30 takes 4, ending at 31. A wrong digit at any of these
            ' steps leaves lbTel3 where it was.
            lbTel3.Text = "24"
            lbVerschil1.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            lbAftrekker2.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            lbSpl2.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            lbSpl3.Text = "1"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "63" Then
            ' Steps 63 and 64 both take 1, so pressing 1 twice moves lbTel4 from 63 to 65. The
            ' first press fills lbVerschil1 and the second fills lbAftrektal2.
            lbTel4.Text = "64"
            lbVerschil1.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "64" Then
            lbTel4.Text = "65"
            lbAftrektal2.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "68" Then
            lbTel4.Text = "69"
            aftrekker1b.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            term2b.Text = "1"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "9" Then
            ' The lbTel6 branches write the digit twice. It goes into the shared somy label, which
            ' each match overwrites, and into an E label that keeps it. These branches show goed0
            ' instead of goed1 or goed2.
            lbTel6.Text = "10"
            somy.Text = "1"
            E9.Text = "1"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "24"
            somy.Text = "1"
            E23.Text = "1"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "35"
            somy.Text = "1"
            E34.Text = "1"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "37" Then
            lbTel6.Text = "38"
            somy.Text = "1"
            E37.Text = "1"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "40" Then
            lbTel6.Text = "41"
            somy.Text = "1"
            E40.Text = "1"
            goed0.Visible = True
            goedx.Visible = True
        Else
            ' This branch hides no goed mark, so a check mark left by an earlier right answer
            ' stays visible next to fout1. Exiting here also keeps the success sound below from
            ' playing.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This runs after every right answer or hint, whenever aan is visible. Assigning URL
        ' hands the file path to the Media Player control.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub

    ''' <summary>
    ''' Button 2 follows the same pattern as button 1. A match advances that counter, writes "2"
    ''' into the answer label and shows goed1, goed2 or goed0 together with goedx.
    ''' </summary>
    Private Sub Klik2_Click(sender As Object, e As EventArgs) Handles Klik2.Click
        'knop 2
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            aftrekker1.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            verschil2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            ' Step 8 expects a 4, which button 4 handles, yet a 2 here is not treated as a wrong
            ' answer. Instead term1 shows a question mark, goed1 and goed2 are hidden and raad5
            ' appears, while lbTel1 stays at 8 so the 4 is still awaited. Because this is not the
            ' Else branch, goedx keeps its state and the sound still plays when aan is visible.
            term1.Text = "?"
            goed1.Visible = False
            goed2.Visible = False
            raad5.Visible = True
        ElseIf lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            term2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "32" Then
            ' get2 and get4 are filled at steps ending in 2 and 4: with 3 at 2 and 4, with 5 at 12
            ' and 14, with 2 at 32 and 34, with 3 at 62 and 64 and with 6 at 72 and 74. verschil
            ' is filled at steps 5, 15, 25, 65 and 75, and each of those moves to the next
            ' multiple of ten.
            lbTel2.Text = "33"
            get2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            get4.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "30"
            verschil.Text = "2"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "63" Then
            ' lbVerschil1, lbAftrekker2, lbSpl2 and lbSpl3 are filled at odd steps: with 3 at 3 to
            ' 9, with 1 at 23 to 29, with 4 at 43 to 49 and with 2 at 63 to 69. So the counter
            ' value, not the label, tells which exercise is running.
            lbTel3.Text = "64"
            lbVerschil1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            lbAftrekker2.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            lbSpl2.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "69" Then
            lbTel3.Text = "70"
            lbSpl3.Text = "2"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "3" Then
            ' Steps 3, 4, 8 and 11 fill lbVerschil1, lbAftrektal2, aftrekker1b and term2b. The
            ' same four labels come back twenty steps apart: at 23, 24, 28 and 31 with 2 again, at
            ' 43, 44, 48 and 51 with 4, and at 63, 64, 68 and 71 with 1.
            lbTel4.Text = "4"
            lbVerschil1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            lbAftrektal2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            aftrekker1b.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            term2b.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            lbVerschil1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            lbAftrektal2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "28" Then
            lbTel4.Text = "29"
            aftrekker1b.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            term2b.Text = "2"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "1" Then
            ' spl1, spl4, soom1 and term4 are filled at lbTel5 steps ending in 1, 3, 4 and 6. They
            ' take 2 at 1 to 6, 21 to 26 and 41 to 46, 3 at 11 to 16, and 7 at 31 to 36.
            lbTel5.Text = "2"
            spl1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            spl4.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            soom1.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            term4.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            spl1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            spl4.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            soom1.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" Then
            lbTel5.Text = "27"
            term4.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42"
            spl1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44"
            spl4.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "45"
            soom1.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "46" Then
            lbTel5.Text = "47"
            term4.Text = "2"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            spl3.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            ' Like 7 to 10, 27 to 30, 37 to 40 and 47 to 50, the step that fills soom2 moves
            ' lbTel5 to the next multiple of ten. Here that skips 18 and 19.
            lbTel5.Text = "20"
            soom2.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "3" Then
            ' lbTel6 always advances by exactly one. Steps 1, 2 and 3 take 3, 4 and 2, so pressing
            ' 3, 4, 2 from step 1 fills E1, E2 and E3 in turn and leaves somy showing 2.
            lbTel6.Text = "4"
            somy.Text = "2"
            E3.Text = "2"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            somy.Text = "2"
            E7.Text = "2"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "19"
            somy.Text = "2"
            E18.Text = "2"
            goed0.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "25"
            somy.Text = "2"
            E24.Text = "2"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" Then
            lbTel6.Text = "26"
            somy.Text = "2"
            E25.Text = "2"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "29"
            somy.Text = "2"
            E28.Text = "2"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "29" Then
            lbTel6.Text = "30"
            somy.Text = "2"
            E29.Text = "2"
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
    ''' Button 3 uses the same ordered chain. lbTel1 is checked first, then lbTel2, lbTel3, lbTel4,
    ''' lbTel5 and lbTel6.
    ''' </summary>
    Private Sub Klik3_Click(sender As Object, e As EventArgs) Handles Klik3.Click
        'knop 3
        If lbTel1.Text = "13" Then
            ' aftrekker1, verschil2 and term2 are filled at lbTel1 steps ending in 3, 7 and 9.
            ' They take 2 at 3, 7 and 9, 3 at 13 to 19 and 23 to 29, and 4 at 43 to 49.
            lbTel1.Text = "14"
            aftrekker1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            verschil2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            ' Step 18 is answered by 4 under button 4 and step 28 by 7 under button 7. A 3 at
            ' either of them gives the same question-mark hint as a 2 at step 8 and leaves lbTel1
            ' unchanged.
            term1.Text = "?"
            goed1.Visible = False
            goed2.Visible = False
            raad5.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            term2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            aftrekker1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            verschil2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            term1.Text = "?"
            goed1.Visible = False
            goed2.Visible = False
            raad5.Visible = True
        ElseIf lbTel1.Text = "29" Then
            lbTel1.Text = "30"
            term2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            get2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            get4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            ' The step jumps by five here, the same as 25 to 30 under button 2. For example, a
            ' correct 3 at step 15 leaves lbTel2 at 20.
            lbTel2.Text = "20"
            verschil.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            get2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            get4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "80"
            verschil.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            lbVerschil1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            lbAftrekker2.Text = "3"
            goed1.Visible = True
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

        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            lbAftrekker1.Text = "3"
            goed2.Visible = True
        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            lbAftrekker2.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "30"
            verschil1b.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "31"
            term1b.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            spl1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            spl4.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            soom1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            term4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            spl3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "37" Then
            lbTel5.Text = "40"
            soom2.Text = "3"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            somy.Text = "3"
            E1.Text = "3"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            somy.Text = "3"
            E12.Text = "3"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            somy.Text = "3"
            E13.Text = "3"
            goed0.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "20"
            somy.Text = "3"
            E19.Text = "3"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "21"
            somy.Text = "3"
            E20.Text = "3"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "37"
            somy.Text = "3"
            E36.Text = "3"
            goed0.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' All three handlers here use the same sound file path, so one correct-answer sound serves
        ' every digit.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub

End Class
