' Handles the key that enters 7 in a step-by-step division exercise. Each of the counter labels
' lbTel1 to lbTel7 tracks how far its lesson has progressed, and a press is accepted only when one
' of them holds a value at which 7 is the expected input. The counters are tested in a fixed order
' and the first match wins: it writes 7 into that step's field, advances the counter and shows the
' goed markers. Some counter values instead show pic0 with a hint in raad4 and leave the counter
' as it is. If nothing matches, the fout markers appear and the handler returns before the sound
' step.
Partial Public Class deeltallenveld_1
    Inherits System.Windows.Forms.Form

    Private Sub Klik7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click  'hier de letterspecifieke leerstof

        ' The chain tests lbTel1 first and lbTel7 last, so if two counters both hold a listed
        ' value, only the earlier counter's branch runs.
        If lbTel1.Text = "7" Then
            ' Moving lbTel1 from 7 to 8 means a second press of 7 no longer matches here. It falls
            ' through to later counters or to the error branch.
            lbTel1.Text = "8"
            Som1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            Som1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel2.Text = "86" Then
            ' At lbTel2 86, besides putting 7 into Som2, lb83 is set to 27 and raadx gets the
            ' matching division sentence, so the explanation appears together with the goed
            ' markers.
            lbTel2.Text = "87"
            lb83.Text = "27"
            Som2.Text = "7"
            goed2.Visible = True
            raadx.Text = "27 : 3 = 9, want ik weet: 27 = 3 x 9"
            goedx.Visible = True
        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90"
            ' Counter 89 mirrors 86: the same 27 goes into lb29 instead, and raadx explains
            ' division by 9 rather than by 3.
            lb29.Text = "27"
            Som2.Text = "7"
            goed2.Visible = True
            raadx.Text = "27 : 9 = 3, want ik weet: 27 = 9 x 3"
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            ' lbTel3 advances by two here (7 to 9) and again below (10 to 12), so this handler
            ' never leaves it at 8 or 11.
            lbTel3.Text = "9"
            lb61.Text = "7"
            Som2.Text = "7"
            goed2.Visible = True
            raadx.Text = "7  :  1  =  7, want ik weet: 7  =  1  x  7"
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "12"
            lb7.Text = "7"
            Som2.Text = "7"
            goed2.Visible = True
            raadx.Text = "7  :  7  =  1, want ik weet: 7  =  7  x  1"
            goedx.Visible = True

            '---------------------------------------------------------

            '4 op 1

        ElseIf lbTel4.Text = "64" Then
            ' In the '4 op 1' block, 64 fills fac2 and 67 fills fac3, and each advances lbTel4 by
            ' one.
            lbTel4.Text = "65"
            fac2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "67" Then
            lbTel4.Text = "68"
            fac3.Text = "7"
            goed1.Visible = True


        ElseIf lbTel4.Text = "63" Then
            ' At 63 the counter is not changed, so every further press of 7 shows pic0 and the
            ' same hint again. This handler never moves lbTel4 away from 63.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 7 uit. Dus ... !"

            '---------------------------------------------------------

            '8 op 1

        ElseIf lbTel5.Text = "3" Then
            ' The '8 op 1' block repeats in runs of ten. At x3, fac1 gets 7. At x7, a hint is
            ' shown. At x8, fac4 gets 7 and the counter skips to the next x1. For example, 8
            ' becomes 11, 18 becomes 21, and so on up to 88 becoming 91.
            lbTel5.Text = "4"
            fac1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel5.Text = "7" Then
            ' As in every hint branch, lbTel5 stays unchanged, so the number in the message (here
            ' 3) belongs to this counter value and is repeated on each press.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 3 keer 7 uit. Dus ... !"
        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "11"
            fac4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "95" Then
            ' 95 is the only lbTel5 step that advances by two, to 97, and it fills two labels,
            ' deeltalE2 and lb7.
            lbTel5.Text = "97"
            deeltalE2.Text = "7"
            lb7.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            fac1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel5.Text = "17" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 7 uit. Dus ... !"
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "21"
            fac4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            fac1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel5.Text = "27" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 4 keer 7 uit. Dus ... !"
        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "31"
            fac4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            fac1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel5.Text = "37" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 7 uit. Dus ... !"
        ElseIf lbTel5.Text = "38" Then
            lbTel5.Text = "41"
            fac4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44"
            fac1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel5.Text = "47" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 5 keer 7 uit. Dus ... !"
        ElseIf lbTel5.Text = "48" Then
            lbTel5.Text = "51"
            fac4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "53" Then
            lbTel5.Text = "54"
            fac1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel5.Text = "57" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 2 keer 7 uit. Dus ... !"
        ElseIf lbTel5.Text = "58" Then
            lbTel5.Text = "61"
            fac4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "63" Then
            lbTel5.Text = "64"
            fac1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel5.Text = "67" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 7 uit. Dus ... !"
        ElseIf lbTel5.Text = "68" Then
            lbTel5.Text = "71"
            fac4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "73" Then
            lbTel5.Text = "74"
            fac1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel5.Text = "77" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 7 uit. Dus ... !"
        ElseIf lbTel5.Text = "78" Then
            lbTel5.Text = "81"
            fac4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "83" Then
            lbTel5.Text = "84"
            fac1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel5.Text = "87" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 7 uit. Dus ... !"

        ElseIf lbTel5.Text = "88" Then
            lbTel5.Text = "91"
            fac4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "93" Then
            ' 93, 94, 95 and 97 form an unbroken run, so four presses of 7 in a row are accepted.
            ' They fill fac1, then fac2, then deeltalE2 with lb7, then fac3.
            lbTel5.Text = "94"
            fac1.Text = "7"
            goed1.Visible = True

        ElseIf lbTel5.Text = "94" Then
            lbTel5.Text = "95"
            fac2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "97" Then
            lbTel5.Text = "98"
            fac3.Text = "7"
            goed1.Visible = True
            '----------------------------------------------------------

            '4 op 3

        ElseIf lbTel6.Text = "31" Then
            ' In the '4 op 3' block, values 31/35 and 81/85 fill deeltalT1 and deeltalT2. Values
            ' 13/14/17 and 63/64/67 follow the hint, fac2, fac3 pattern of the lbTel4 block.
            lbTel6.Text = "32"
            deeltalT1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel6.Text = "35" Then
            lbTel6.Text = "36"
            deeltalT2.Text = "7"
            goed1.Visible = True

        ElseIf lbTel6.Text = "81" Then
            lbTel6.Text = "82"
            deeltalT1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel6.Text = "85" Then
            lbTel6.Text = "86"
            deeltalT2.Text = "7"
            goed1.Visible = True

        ElseIf lbTel6.Text = "13" Then
            ' This hint is reached only when none of lbTel1 to lbTel5 holds a listed value,
            ' because those counters are tested first.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 7 uit. Dus ... !"
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            fac2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            fac3.Text = "7"
            goed1.Visible = True

        ElseIf lbTel6.Text = "63" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 7 uit. Dus ... !"
        ElseIf lbTel6.Text = "64" Then
            lbTel6.Text = "65"
            fac2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "67" Then
            lbTel6.Text = "68"
            fac3.Text = "7"
            goed1.Visible = True

            '-------------------------------------------------------------------
            '8 op 3

        ElseIf lbTel7.Text = "81" Then
            ' The '8 op 3' block mirrors '4 op 3' using lbTel7. Its extra steps at 2 and 6 also
            ' set lb29 or lb83 to 27, the same labels the lbTel2 branches fill.
            lbTel7.Text = "82"
            deeltalT1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel7.Text = "85" Then
            lbTel7.Text = "86"
            deeltalT2.Text = "7"
            goed1.Visible = True

        ElseIf lbTel7.Text = "2" Then
            lbTel7.Text = "3"
            deeltalE1.Text = "7"
            lb29.Text = "27"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "7"
            deeltalE2.Text = "7"
            lb83.Text = "27"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "13" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 7 uit. Dus ... !"
        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "15"
            fac2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "18"
            fac3.Text = "7"
            goed1.Visible = True

        ElseIf lbTel7.Text = "63" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 7 uit. Dus ... !"
        ElseIf lbTel7.Text = "64" Then
            lbTel7.Text = "65"
            fac2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "67" Then
            lbTel7.Text = "68"
            fac3.Text = "7"
            goed1.Visible = True

        Else
            ' No counter is advanced on a wrong press. Exit Sub keeps this branch away from the
            ' audio step below.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub

        End If

        ' Sound counts as on only while aan is visible. Every branch but the error branch, the hint
        ' branches included, ends here and plays the same file.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If

    End Sub

End Class
