' Handles the 4 and 5 digit buttons of a division exercise form. Each handler reads the step
' counters lbTel1 to lbTel7, which hold the current step as text, and walks one ElseIf chain to
' the first counter that holds a value whose step is answered by that digit. A match writes the
' digit into an answer field (Som1 or Som2, deeltalT1 or deeltalT2, deeltalE1 or deeltalE2, or
' fac1 to fac4). Some matches also copy the dividend into a grid label and an explanation into
' raadx. The match then moves the counter on and shows a tick. No match shows fout1 and foutx and
' leaves every counter as it was. The counters are shared with the 2 and 3 button handlers, so one
' step can need presses on two different buttons, the first writing Som1 and the second Som2.
Partial Public Class deeltallenveld_1
    Inherits Form

    ''' <summary>
    ''' Handler for the "4" button. The lesson position is kept as decimal text in the counter
    ''' labels lbTel1 to lbTel7. Each branch matches one step whose answer is 4. It fills in
    ''' that step's field, moves the counter on so the next click is checked against the next
    ''' step, and shows a tick. Matching is plain string equality, so a counter must hold the
    ''' exact digits, with no padding or spaces.
    ''' </summary>
    Private Sub Klik4_Click_1(sender As Object, e As EventArgs) Handles Klik4.Click
        ' Branches are tried top to bottom and only the first match runs, so lbTel1 takes
        ' priority over lbTel2, and so on down to lbTel7. If two counters hold listed values
        ' at the same time, the later counter's step is not reached from this button. A new
        ' step needs a counter value that is not already listed for that counter in this
        ' handler.
        If lbTel1.Text = "1" Then
            ' The counter moves by one, to 2, which this handler does not list for lbTel1, so a
            ' second press of 4 falls through to the checks on lbTel2 and below.
            lbTel1.Text = "2"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel1.Text = "115" Then
            lbTel1.Text = "116"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel1.Text = "118" Then
            lbTel1.Text = "119"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel1.Text = "85" Then
            ' Som1 gets 4 here and the counter becomes 86. The 5 button's branch for 86 then
            ' writes 5 into Som2, so together the fields read 45, the number that branch puts into
            ' lb85 with 45 : 5 = 9.
            lbTel1.Text = "86"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel1.Text = "88" Then
            ' This is the same two-press pattern as 85: after this, the 5 button at 89 completes
            ' 45 : 9 = 5 and writes 45 into lb49.
            lbTel1.Text = "89"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            lb62.Text = "14"
            Som2.Text = "4"
            goed2.Visible = True
            ' The explanation restates the division as the multiplication just completed: 14 :
            ' 2 = 7 because 14 = 2 x 7. The number written into the sum label (lb62 here) has
            ' to match the dividend in this text.
            raadx.Text = "14 : 2 = 7, want ik weet: 14 = 2 x 7"
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            ' The steps at 11 and at 29 produce the same result, with 14 in lb17 and 14 : 7 = 2 in
            ' raadx. They differ only in the counter value they move to, 12 or 30.
            lbTel2.Text = "12"
            lb17.Text = "14"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "14 : 7 = 2, want ik weet: 14 = 7 x 2"
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            ' The counter jumps from 25 to 27, so value 26 is never the next step after this
            ' click.
            lbTel2.Text = "27"
            lb12.Text = "4"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "4  :  2  =  2, want ik weet: 4  =  2  x  2"
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30"
            lb17.Text = "14"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "14 : 7 = 2, want ik weet: 14 = 7 x 2"
            goedx.Visible = True
        ElseIf lbTel2.Text = "68" Then
            ' The steps at 68 and 71 are the two readings of one fact, 24 = 3 x 8, and each fills
            ' its own grid label, lb73 or lb28. lbTel6 in this handler writes 24 into the same two
            ' labels.
            lbTel2.Text = "69"
            lb73.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "24 : 3 = 8, want ik weet: 24 = 3 x 8"
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            lb28.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "24 : 8 = 3, want ik weet: 24 = 8 x 3"
            goedx.Visible = True
        ElseIf lbTel3.Text = "97" Then
            ' Like the lbTel1 branches above, these lbTel3 steps fill only Som1 and goed1 and
            ' leave raadx untouched.
            lbTel3.Text = "98"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel3.Text = "100" Then
            lbTel3.Text = "101"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel3.Text = "31" Then
            ' This counter also moves by two here, from 31 to 33.
            lbTel3.Text = "33"
            lb31.Text = "4"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "4  :  1  =  4, want ik weet: 4  =  1  x  4"
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "36"
            lb4.Text = "4"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "4  :  4  =  1, want ik weet: 4  =  4  x  1"
            goedx.Visible = True
        ElseIf lbTel3.Text = "79" Then
            ' The steps at 79 and 82 repeat the pair at 31 and 34 in reverse order. 4 : 4 comes
            ' first, into lb4, then 4 : 1, into lb31.
            lbTel3.Text = "81"
            lb4.Text = "4"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "4  :  4  =  1, want ik weet: 4  =  4  x  1"
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" Then
            lbTel3.Text = "84"
            lb31.Text = "4"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "4  :  1  =  4, want ik weet: 4  =  1  x  4"
            goedx.Visible = True
        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87"
            ' 24 : 4 = 6 fills lb54 and the mirrored 24 : 6 = 4 at 89 fills lb36. The lbTel4 steps
            ' at 22 and 26 write 24 into these same labels.
            lb54.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "24 : 4 = 6, want ik weet: 24 = 4 x 6"
            goedx.Visible = True
        ElseIf lbTel3.Text = "89" Then
            lbTel3.Text = "90"
            lb36.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "24 : 6 = 4, want ik weet: 24 = 6 x 4"
            goedx.Visible = True
        ElseIf lbTel3.Text = "106" Then
            ' From 106 the counter moves by two to 108, and the result is the same as the step at
            ' 34.
            lbTel3.Text = "108"
            lb4.Text = "4"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "4  :  4  =  1, want ik weet: 4  =  4  x  1"
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            ' For lbTel4 each deeltalT1 step is followed four values later by a deeltalT2 step (11
            ' and 15, 61 and 65, 71 and 75). Each of these steps fills only its field and shows
            ' goed1.
            lbTel4.Text = "12"
            deeltalT1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            deeltalT2.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            deeltalT1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "65" Then
            lbTel4.Text = "66"
            deeltalT2.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            deeltalT1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "75" Then
            lbTel4.Text = "76"
            deeltalT2.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "22" Then
            ' This step moves lbTel4 to 23, which the "23" branch further down picks up. A
            ' second click on 4 then shows pic0 and the "6 keer 4" message.
            lbTel4.Text = "23"
            deeltalE1.Text = "4"
            ' This deeltalE1 step puts 24 into lb36, and the paired deeltalE2 step at 26 puts it
            ' into lb54. The steps at 82 and 86 swap the two labels.
            lb36.Text = "24"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            ' Moving to 27 lets a second press of 4 reach the 27 branch below and fill fac3, with
            ' no other button needed in between.
            lbTel4.Text = "27"
            deeltalE2.Text = "4"
            lb54.Text = "24"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            ' 54 goes into lb86 for deeltalE1 and into lb59 for deeltalE2. lbTel7 uses the reverse
            ' pairing for the same two labels.
            lbTel4.Text = "33"
            deeltalE1.Text = "4"
            lb86.Text = "54"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
            deeltalE2.Text = "4"
            lb59.Text = "54"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "82" Then
            ' The counter becomes 83, so the next press of 4 matches the 83 branch below and fills
            ' fac1.
            lbTel4.Text = "83"
            deeltalE1.Text = "4"
            lb54.Text = "24"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "86" Then
            lbTel4.Text = "87"
            deeltalE2.Text = "4"
            lb36.Text = "24"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            fac3.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "83" Then
            lbTel4.Text = "84"
            fac1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "24" Then
            ' The tick depends on the field being filled. fac2 and fac4 steps show goed2 and
            ' goedx, while fac1 and fac3 steps show only goed1.
            lbTel4.Text = "25"
            fac2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "88" Then
            ' The counter jumps by three, from 88 to 91, so 89 and 90 are never the next step
            ' after this click.
            lbTel4.Text = "91"
            fac4.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            ' The counter is not changed here, and no branch of this handler moves lbTel4 away
            ' from 23, so every press of 4 at this point shows the hint again.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 4 uit. Dus ... !"
        ElseIf lbTel4.Text = "87" Then
            ' This is the same hint as at 23. It is reached after the deeltalE2 step at 86 moves
            ' the counter to 87.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 4 uit. Dus ... !"
        ElseIf lbTel5.Text = "71" Then
            lbTel5.Text = "72"
            deeltalT1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel5.Text = "75" Then
            lbTel5.Text = "76"
            deeltalT2.Text = "4"
            goed1.Visible = True
        ElseIf lbTel5.Text = "91" Then
            lbTel5.Text = "92"
            deeltalT1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel5.Text = "52" Then
            ' The counter becomes 53. For lbTel5 at 53 the 2 button's branch shows the hint "7
            ' keer 2", which fits 14 = 7 x 2.
            lbTel5.Text = "53"
            deeltalE1.Text = "4"
            lb17.Text = "14"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "56" Then
            ' The counter becomes 57. The 2 button's branch for lbTel5 at 57 then fills fac3 with
            ' 2.
            lbTel5.Text = "57"
            deeltalE2.Text = "4"
            lb62.Text = "14"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            ' The number in the hint follows the counter: 6 for lbTel4, 7 for lbTel5, 8 for lbTel6
            ' and 9 for lbTel7. The same holds in the 2, 3 and 5 handlers.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 4 uit. Dus ... !"
        ElseIf lbTel5.Text = "24" Then
            ' Same fac2 and fac3 steps as for lbTel4, at 24 and 27.
            lbTel5.Text = "25"
            fac2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            fac3.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "41" Then
            lbTel6.Text = "42"
            deeltalT1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "45" Then
            lbTel6.Text = "46"
            deeltalT2.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "71" Then
            lbTel6.Text = "72"
            deeltalT1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "75" Then
            lbTel6.Text = "76"
            deeltalT2.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "2" Then
            ' The counter becomes 3. For lbTel6 at 3 the 3 button shows the hint "8 keer 3", which
            ' fits 24 = 8 x 3, provided no earlier counter in that chain matches first.
            lbTel6.Text = "3"
            deeltalE1.Text = "4"
            lb28.Text = "24"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            ' The counter becomes 7. The 3 button's branch for lbTel6 at 7 then fills fac3 with 3.
            lbTel6.Text = "7"
            deeltalE2.Text = "4"
            lb73.Text = "24"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "92" Then
            lbTel6.Text = "93"
            deeltalE1.Text = "4"
            ' This step writes the dividend 64 into lb78 along with the 4 in deeltalE1.
            lb78.Text = "64"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            ' The hint leaves lbTel6 at 23, so pressing 4 repeats it.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 4 uit. Dus ... !"
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "25"
            fac2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "28"
            fac3.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "41" Then
            lbTel7.Text = "42"
            deeltalT1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "45" Then
            lbTel7.Text = "46"
            deeltalT2.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "32" Then
            ' Here deeltalE1 fills lb59 and deeltalE2 fills lb86, the reverse of lbTel4's steps at
            ' 32 and 36.
            lbTel7.Text = "33"
            deeltalE1.Text = "4"
            lb59.Text = "54"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "36" Then
            lbTel7.Text = "37"
            deeltalE2.Text = "4"
            lb86.Text = "54"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "72" Then
            ' The steps at 72 and 76 repeat the 32 and 36 steps with the same labels.
            lbTel7.Text = "73"
            deeltalE1.Text = "4"
            lb59.Text = "54"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "76" Then
            lbTel7.Text = "77"
            deeltalE2.Text = "4"
            lb86.Text = "54"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "23" Then
            ' The hint leaves lbTel7 at 23. The fac2 step at 24 and the fac3 step at 27 follow it
            ' in this chain.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 4 uit. Dus ... !"
        ElseIf lbTel7.Text = "24" Then
            lbTel7.Text = "25"
            fac2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "27" Then
            lbTel7.Text = "28"
            fac3.Text = "4"
            goed1.Visible = True
        Else
            ' No counter holds a value listed here. Exit Sub skips the sound check below, and any
            ' tick shown by an earlier press stays visible beside the error marks.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The visibility of aan works as the sound switch. This check sits after the whole
        ' chain, so it runs for every matched branch. Setting the URL makes the Windows
        ' Media Player control load the file, which plays it when the control's autoStart
        ' setting is on.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handler for the "5" button, using the same scheme of counter labels as the 4 button.
    ''' Each counter value listed here should be a step whose answer is 5. A value that both
    ''' buttons listed for the same counter would accept either digit for that step.
    ''' </summary>
    Private Sub Klik5_Click_1(sender As Object, e As EventArgs) Handles Klik5.Click
        ' These four steps (19, 22, 67, 70) fill only Som1 and show goed1.
        If lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel1.Text = "67" Then
            lbTel1.Text = "68"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel1.Text = "70" Then
            lbTel1.Text = "71"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel1.Text = "74" Then
            ' The 3 button moves lbTel1 from 73 to 74 after writing 3 into Som1. This branch then
            ' writes 5 into Som2, so the two fields read 35.
            lbTel1.Text = "75"
            lb65.Text = "35"
            Som2.Text = "5"
            goed2.Visible = True
            ' Worked example: 35 : 5 = 7 because 35 = 5 x 7. The dividend 35 is written into
            ' lb65 just above, and the two must agree.
            raadx.Text = "35 : 5 = 7, want ik weet: 35 = 5 x 7"
            goedx.Visible = True
        ElseIf lbTel1.Text = "77" Then
            ' This step is reached after the 3 button's step at 76 put 3 into Som1. Here the 35
            ' goes into lb47 instead of lb65.
            lbTel1.Text = "78"
            lb47.Text = "35"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "35 : 7 = 5, want ik weet: 35 = 7 x 5"
            goedx.Visible = True
        ElseIf lbTel1.Text = "80" Then
            ' The steps at 80 and 83 are the two readings of 15 = 5 x 3, each with its own grid
            ' label, lb25 or lb43. lbTel2 at 107 and 104 writes the same labels.
            lbTel1.Text = "81"
            lb25.Text = "15"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "15 : 5 = 3, want ik weet: 15 = 5 x 3"
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            lb43.Text = "15"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "15 : 3 = 5, want ik weet: 15 = 3 x 5"
            goedx.Visible = True
        ElseIf lbTel1.Text = "86" Then
            ' This completes the two-press step that the 4 button begins at lbTel1 85.
            lbTel1.Text = "87"
            lb85.Text = "45"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "45 : 5 = 9, want ik weet: 45 = 5 x 9"
            goedx.Visible = True
        ElseIf lbTel1.Text = "89" Then
            lbTel1.Text = "90"
            lb49.Text = "45"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "45 : 9 = 5, want ik weet: 45 = 9 x 5"
            goedx.Visible = True
        ElseIf lbTel1.Text = "104" Then
            ' The 2 button's step at 103 wrote 2 into Som1 and moved the counter here, so Som1 and
            ' Som2 read 25 and lb45 gets 25.
            lbTel1.Text = "105"
            lb45.Text = "25"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "25 : 5 = 5, want ik weet: 25 = 5 x 5"
            goedx.Visible = True
        ElseIf lbTel1.Text = "107" Then
            ' Reached after the 3 button's step at 106, this gives the same result as the step at
            ' 77: lb47 gets 35 and the explanation is 35 : 7 = 5.
            lbTel1.Text = "108"
            lb47.Text = "35"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "35 : 7 = 5, want ik weet: 35 = 7 x 5"
            goedx.Visible = True
        ElseIf lbTel1.Text = "109" Then
            ' The counter jumps by two, from 109 to 111, so 110 is never the next step after
            ' this click.
            lbTel1.Text = "111"
            lb5.Text = "5"
            Som2.Text = "5"
            goed2.Visible = True
            ' The divisor-1 pair keeps the same form: 5 : 5 = 1 because 5 = 5 x 1. The 5 goes
            ' into lb5.
            raadx.Text = "5 : 5  =  1, want ik weet: 5  =  5 x 1"
            goedx.Visible = True
        ElseIf lbTel1.Text = "112" Then
            ' This is the mirror of the step at 109. The counter moves by two again, to 114, and
            ' lb41 gets 5.
            lbTel1.Text = "114"
            lb41.Text = "5"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 : 1  =  5, want ik weet: 5  =  1 x 5"
            goedx.Visible = True
        ElseIf lbTel2.Text = "104" Then
            ' These lbTel2 steps repeat lbTel1's 83 and 80 results and labels.
            lbTel2.Text = "105"
            lb43.Text = "15"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "15 : 3 = 5, want ik weet: 15 = 3 x 5"
            goedx.Visible = True
        ElseIf lbTel2.Text = "107" Then
            lbTel2.Text = "108"
            lb25.Text = "15"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "15 : 5 = 3, want ik weet: 15 = 5 x 3"
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            ' The counter moves by two here, from 1 to 3.
            lbTel3.Text = "3"
            lb41.Text = "5"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5  :  1  =  5, want ik weet: 5  =  1  x  5"
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            ' From 4 the counter moves to 6, and lb5 gets 5. This is the same fill as lbTel1 at
            ' 109.
            lbTel3.Text = "6"
            lb5.Text = "5"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5  :  5  =  1, want ik weet: 5  =  5  x  1"
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            ' For lbTel4 and lbTel7 the deeltalT pair is at 31 and 35. For lbTel5 and lbTel6 it is
            ' at 11 and 15 and again at 61 and 65.
            lbTel4.Text = "32"
            deeltalT1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            deeltalT2.Text = "5"
            goed1.Visible = True
            ' Finishing this step also hides the explanation labels raad1, raad2 and raadx, so
            ' text from the previous sum no longer shows.
            raad1.Visible = False : raad2.Visible = False : raadx.Visible = False
        ElseIf lbTel4.Text = "47" Then
            ' 47, 44 and 43 are different values, so the order of these three lbTel4 branches does
            ' not change which one runs.
            lbTel4.Text = "48"
            fac3.Text = "5"
            goed1.Visible = True
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45"
            fac2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" Then
            ' The hint at 43 leaves the counter in place. The fac2 step expects 44 and the fac3
            ' step expects 47.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 5 uit. Dus ... !"
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            deeltalT1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            deeltalT2.Text = "5"
            goed1.Visible = True
        ElseIf lbTel5.Text = "61" Then
            lbTel5.Text = "62"
            deeltalT1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel5.Text = "65" Then
            lbTel5.Text = "66"
            deeltalT2.Text = "5"
            goed1.Visible = True
        ElseIf lbTel5.Text = "42" Then
            ' The counter becomes 43, so the next press of 5 shows the "7 keer 5" hint. This fits
            ' the 35 just written into lb47, as 35 = 7 x 5.
            lbTel5.Text = "43"
            deeltalE1.Text = "5"
            lb47.Text = "35"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "46" Then
            ' The counter becomes 47, so a second press of 5 matches the 47 branch below and fills
            ' fac3.
            lbTel5.Text = "47"
            deeltalE2.Text = "5"
            lb65.Text = "35"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "43" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 5 uit. Dus ... !"
        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "45"
            fac2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "47" Then
            lbTel5.Text = "48"
            fac3.Text = "5"
            goed1.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            deeltalT1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            deeltalT2.Text = "5"
            goed1.Visible = True
        ElseIf lbTel6.Text = "61" Then
            lbTel6.Text = "62"
            deeltalT1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel6.Text = "65" Then
            lbTel6.Text = "66"
            deeltalT2.Text = "5"
            goed1.Visible = True
        ElseIf lbTel6.Text = "43" Then
            ' This is the lbTel6 hint, with 8 as the count. Like the others it leaves the counter
            ' unchanged.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 5 uit. Dus ... !"
        ElseIf lbTel6.Text = "44" Then
            lbTel6.Text = "45"
            fac2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "47" Then
            lbTel6.Text = "48"
            fac3.Text = "5"
            goed1.Visible = True
        ElseIf lbTel7.Text = "31" Then
            lbTel7.Text = "32"
            deeltalT1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel7.Text = "35" Then
            lbTel7.Text = "36"
            deeltalT2.Text = "5"
            goed1.Visible = True
        ElseIf lbTel7.Text = "71" Then
            lbTel7.Text = "72"
            deeltalT1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel7.Text = "75" Then
            lbTel7.Text = "76"
            deeltalT2.Text = "5"
            goed1.Visible = True
        ElseIf lbTel7.Text = "42" Then
            ' 45 goes into lb49 here and into lb85 at 46. These are the labels the lbTel1 steps at
            ' 89 and 86 fill. The next press at 43 gives the hint "9 keer 5", as 45 = 9 x 5.
            lbTel7.Text = "43"
            deeltalE1.Text = "5"
            lb49.Text = "45"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "46" Then
            lbTel7.Text = "47"
            deeltalE2.Text = "5"
            lb85.Text = "45"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "43" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 5 uit. Dus ... !"
        ElseIf lbTel7.Text = "44" Then
            lbTel7.Text = "45"
            fac2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "47" Then
            lbTel7.Text = "48"
            fac3.Text = "5"
            goed1.Visible = True
        Else
            ' As in the 4 handler, the counters are left as they were and the sound check is
            ' skipped.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' As in the 4 button, this runs after the whole chain, so the sound is set up for every
        ' matched branch.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

End Class
