' Judges a press of the digit 8 against seven step counters, lbTel1 to lbTel7, whose label text
' records how far each exercise has got. The first counter on a step that expects an 8 moves on,
' the 8 or the completed number is written into the matching answer or grid labels, and a tick is
' shown. Some steps only show a hint picture and text. A press that matches no step shows both
' crosses and stops at once, while every other press ends in the shared sound block. The new
' counter text is what the next press is judged against.
Imports System.Data.SqlServerCe
Partial Public Class deeltallenveld_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a press of the 8 key. The lbTel1 to lbTel7 labels act as step counters; only their
    ''' Text is tested, so values must match exactly (no padding or spaces). The first matching
    ''' branch wins, and every other press falls through to the cross.
    ''' </summary>
    Private Sub Klik8_Click_1(sender As Object, e As EventArgs) Handles Klik8.Click
        ' Counters are tested in the order lbTel1, lbTel2, … lbTel7. If two counters both hold a
        ' value listed here at once, only the earlier counter advances, so only one counter should
        ' be on a matching step at a time.
        If lbTel1.Text = "25" Then
            ' lbTel1 steps only put the digit into Som1 and show goed1. Unlike the lbTel2 and
            ' lbTel3 steps below, they show no goedx and write no sentence into raadx.
            lbTel1.Text = "26"
            Som1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            Som1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel2.Text = "38" Then
            ' Every lbTel2 and lbTel3 branch has the same shape: move the counter, write the
            ' finished dividend into its grid label, put 8 into Som2, show goed2 and goedx, and
            ' write the full division with its multiplication check into raadx.
            lbTel2.Text = "39"
            ' Worked example: on step 38 the 8 completes 18 in lb82, and the line below shows 18 :
            ' 2 = 9, checked by 18 = 2 x 9.
            lb82.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "18 : 2 = 9, want ik weet: 18 = 2 x 9"
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            ' Step 41 is the reverse of step 38. The same dividend 18 goes into lb19 instead of
            ' lb82, and the divisor and quotient change places in raadx.
            lbTel2.Text = "42"
            lb19.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "18 : 9 = 2, want ik weet: 18 = 9 x 2"
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            ' This counter moves up by two here (55 to 57), so the following step is 57, not 56.
            lbTel2.Text = "57"
            lb32.Text = "8"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "8  :  2  =  4, want ik weet: 8  =  2  x  4"
            goedx.Visible = True
        ElseIf lbTel2.Text = "58" Then
            ' Like step 55, this moves up by two, from 58 to 60, so an 8 pressed on 59 reaches no
            ' lbTel2 branch.
            lbTel2.Text = "60"
            lb14.Text = "8"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "8  :  4  =  2, want ik weet: 8  =  4  x  2"
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            lb53.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "18 : 3 = 6, want ik weet: 18 = 3 x 6"
            goedx.Visible = True
        ElseIf lbTel2.Text = "95" Then
            lbTel2.Text = "96"
            lb26.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "18 : 6 = 3, want ik weet: 18 = 6 x 3"
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            ' Steps 19, 22, 115 and 118 all move lbTel3 by two, so this handler never leaves
            ' lbTel3 on 20, 23, 116 or 119.
            lbTel3.Text = "21"
            lb71.Text = "8"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "8  :  1  =  8, want ik weet: 8  =  1  x  8"
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "24"
            lb8.Text = "8"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "8  :  8  =  1, want ik weet: 8  =  8  x  1"
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            lb64.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "28 : 4 = 7, want ik weet: 28 = 4 x 7"
            goedx.Visible = True
        ElseIf lbTel3.Text = "77" Then
            lbTel3.Text = "78"
            lb37.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "28 : 7 = 4, want ik weet: 28 = 7 x 4"
            goedx.Visible = True
        ElseIf lbTel3.Text = "115" Then
            ' Steps 115 and 118 fill lb14 and lb32. These are the same labels that lbTel2 steps 58
            ' and 55 fill, with the two divisions in the opposite order.
            lbTel3.Text = "117"
            lb14.Text = "8"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "8  :  4  =  2, want ik weet: 8  =  4  x  2"
            goedx.Visible = True
        ElseIf lbTel3.Text = "118" Then
            lbTel3.Text = "120"
            lb32.Text = "8"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "8  :  2  =  4, want ik weet: 8  =  2  x  4"
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            ' From here the lbTel4 steps write the 8 as the last digit of a dividend: deeltalE1 or
            ' deeltalE2 gets the digit, and a grid label gets the whole number. Worked example: on
            ' step 2 a press of 8 sets lbTel4 to 3, deeltalE1 to 8 and lb26 to 18.
            lbTel4.Text = "3"
            deeltalE1.Text = "8"
            lb26.Text = "18"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            deeltalE2.Text = "8"
            lb53.Text = "18"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            deeltalE1.Text = "8"
            lb76.Text = "48"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            ' Step 16 ends on 17, and the step-17 branch below fills fac3. So two presses of 8 in
            ' a row complete 48 in lb58 and then fill fac3. Steps 76 and 77 chain the same way.
            lbTel4.Text = "17"
            deeltalE2.Text = "8"
            lb58.Text = "48"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "73"
            deeltalE1.Text = "8"
            lb76.Text = "48"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "76" Then
            lbTel4.Text = "77"
            deeltalE2.Text = "8"
            lb58.Text = "48"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            fac3.Text = "8"
            goed1.Visible = True
        ElseIf lbTel4.Text = "77" Then
            lbTel4.Text = "78"
            fac3.Text = "8"
            goed1.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            fac2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "74" Then
            lbTel4.Text = "75"
            fac2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            ' Step 13 is where step 12 leaves the counter, so a second 8 after step 12 gives this
            ' hint instead of a cross. Its count of 6 matches 48 = 6 x 8. Step 73 does the same
            ' after step 72.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 8 uit. Dus ... !"
        ElseIf lbTel4.Text = "73" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 8 uit. Dus ... !"
        ElseIf lbTel5.Text = "22" Then
            ' lbTel5 steps 22 and 26 complete 28 in lb37 and then in lb64. These are the labels
            ' that lbTel3 steps 77 and 74 fill, in the other order.
            lbTel5.Text = "23"
            deeltalE1.Text = "8"
            lb37.Text = "28"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" Then
            lbTel5.Text = "27"
            deeltalE2.Text = "8"
            lb64.Text = "28"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            ' Steps 13, 14 and 17 form a factor row: 13 only hints, 14 fills fac2 and moves to 15,
            ' and 17 fills fac3 and moves to 18. Steps 63, 64 and 67 repeat this.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 8 uit. Dus ... !"
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            fac2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            fac3.Text = "8"
            goed1.Visible = True
        ElseIf lbTel5.Text = "63" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 8 uit. Dus ... !"
        ElseIf lbTel5.Text = "64" Then
            lbTel5.Text = "65"
            fac2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "67" Then
            lbTel5.Text = "68"
            fac3.Text = "8"
            goed1.Visible = True
        ElseIf lbTel6.Text = "72" Then
            ' lbTel6 steps 72 and 76 put 48 into lb58 and then into lb76, the reverse of the order
            ' lbTel4 uses at steps 12 and 16.
            lbTel6.Text = "73"
            deeltalE1.Text = "8"
            lb58.Text = "48"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "76" Then
            lbTel6.Text = "77"
            deeltalE2.Text = "8"
            lb76.Text = "48"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "95" Then
            ' 95 skips 96, and the step-97 branch below then fills fac3. Together with 93 and 94
            ' this makes a chain: four presses of 8 fill fac1, fac2, deeltalE2 with lb8, and fac3,
            ' and leave lbTel6 on 98.
            lbTel6.Text = "97"
            deeltalE2.Text = "8"
            lb8.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            ' From 3 to 88, lbTel6 runs a ten-step cycle. A step ending in 3 fills fac1 and adds
            ' one, a step ending in 7 only hints, and a step ending in 8 fills fac4 and jumps to
            ' the next step ending in 1.
            lbTel6.Text = "4"
            fac1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel6.Text = "7" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 3 keer 8 uit. Dus ... !"
        ElseIf lbTel6.Text = "8" Then
            ' Jumps from 8 to 11. In this lbTel6 pattern (3 to 4, 7 hint, 8 to 11 and so on), an 8
            ' pressed on 4, 5 or 6 reaches no lbTel6 branch. It gets a cross unless an earlier
            ' counter matches.
            lbTel6.Text = "11"
            fac4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            fac1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel6.Text = "17" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 8 uit. Dus ... !"
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "21"
            fac4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "24"
            fac1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel6.Text = "27" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 4 keer 8 uit. Dus ... !"
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "31"
            fac4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "34"
            fac1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel6.Text = "37" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 8 uit. Dus ... !"
        ElseIf lbTel6.Text = "38" Then
            lbTel6.Text = "41"
            fac4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "43" Then
            lbTel6.Text = "44"
            fac1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel6.Text = "47" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 5 keer 8 uit. Dus ... !"
        ElseIf lbTel6.Text = "48" Then
            lbTel6.Text = "51"
            fac4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "53" Then
            lbTel6.Text = "54"
            fac1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel6.Text = "57" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 2 keer 8 uit. Dus ... !"
        ElseIf lbTel6.Text = "58" Then
            lbTel6.Text = "61"
            fac4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "63" Then
            lbTel6.Text = "64"
            fac1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel6.Text = "67" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 8 uit. Dus ... !"
        ElseIf lbTel6.Text = "68" Then
            lbTel6.Text = "71"
            fac4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "73" Then
            lbTel6.Text = "74"
            fac1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel6.Text = "77" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 8 uit. Dus ... !"
        ElseIf lbTel6.Text = "78" Then
            lbTel6.Text = "81"
            fac4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "83" Then
            lbTel6.Text = "84"
            fac1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel6.Text = "87" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 8 uit. Dus ... !"
        ElseIf lbTel6.Text = "88" Then
            lbTel6.Text = "91"
            fac4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "93" Then
            lbTel6.Text = "94"
            fac1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel6.Text = "94" Then
            lbTel6.Text = "95"
            fac2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "97" Then
            lbTel6.Text = "98"
            fac3.Text = "8"
            goed1.Visible = True
        ElseIf lbTel7.Text = "91" Then
            ' Step 91 fills deeltalT1 and shows goed1 alone, with no goedx.
            lbTel7.Text = "92"
            deeltalT1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel7.Text = "52" Then
            ' Steps 52 and 56 complete 18 in lb19 and then in lb82, the labels that lbTel2 steps
            ' 41 and 38 fill.
            lbTel7.Text = "53"
            deeltalE1.Text = "8"
            lb19.Text = "18"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "56" Then
            lbTel7.Text = "57"
            deeltalE2.Text = "8"
            lb82.Text = "18"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "83" Then
            ' As with lbTel5, step 83 only hints, 84 fills fac2 and 87 fills fac3. A press on 85
            ' or 86 reaches no lbTel7 branch.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 8 uit. Dus ... !"
        ElseIf lbTel7.Text = "84" Then
            lbTel7.Text = "85"
            fac2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "87" Then
            lbTel7.Text = "88"
            fac3.Text = "8"
            goed1.Visible = True
        Else
            ' Exit Sub skips the sound block below, so a wrong press plays nothing even when aan
            ' is visible.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' Runs after every press but a wrong one, whenever aan is visible. Assigning URL starts
        ' playback as long as the player's autoStart setting is on, which is its default. The path
        ' is absolute, so the file has to be present at exactly that location.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub
End Class
