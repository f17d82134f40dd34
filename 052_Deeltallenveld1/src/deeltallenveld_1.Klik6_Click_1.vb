' Handles a click on the answer 6 in a division exercise whose progress exists only as text in the
' counter labels lbTel1 to lbTel7. The click walks one If/ElseIf chain and stops at the first
' counter holding a value that expects a 6. A matching step writes the 6, and sometimes a
' two-digit dividend, into the exercise labels, usually advances that counter and shows the
' right-answer marks goed1, goed2 and goedx. Some matches only show pic0 with a counting hint and
' leave the counter alone. When nothing matches, the wrong-answer marks appear and the method
' returns before the sound check. Whatever sets these labels elsewhere on the form therefore
' decides which branch a click takes.
Partial Public Class deeltallenveld_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks a click on the answer 6 against the current step. The steps are stored as text in the
    ''' lbTel1 to lbTel7 labels and compared as exact strings, so "7" and "07" are different steps.
    ''' </summary>
    Private Sub Klik6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' Only the first matching branch runs. Earlier counters take priority, so if lbTel1 is
        ' "55" then lbTel2 to lbTel7 are not checked on this click. Moving a branch to another
        ' place in the chain changes which step wins.
        If lbTel1.Text = "55" Then
            ' A right answer moves the step counter forward, so clicking 6 again is tested against
            ' the next step rather than repeating this one.
            lbTel1.Text = "56"
            ' Som1 shows the answer in the first sum and goed1 marks it right; both lbTel1
            ' branches use this same pair.
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel1.Text = "58" Then
            ' The counter steps by one, from 58 to 59, so a later click on 6 with lbTel1 at 59
            ' finds no lbTel1 branch and falls through to the lbTel2 tests.
            lbTel1.Text = "59"
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel2.Text = "1" Then
            ' The new counter value must match a branch that expects the next answer. Changing one
            ' of these numbers can cut the exercise off at that point.
            lbTel2.Text = "3"
            ' The 6 goes both into the grid label lb22 and into Som2, so the answer shows in two
            ' places at once.
            lb22.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            ' The hint explains the division using multiplication. For example, 6 : 2 = 3 holds
            ' because 2 x 3 = 6. The number given as the answer is always the dividend here.
            raadx.Text = "6  :  2  =  3, want ik weet: 6  =  2  x  3"
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            ' Like the 1 to 3 branch, this jumps by two; no branch in this handler is keyed on
            ' lbTel2 values 2 or 5.
            lbTel2.Text = "6"
            lb13.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "6  :  3  =  2, want ik weet: 6  =  3  x  2"
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            ' Values 32 and 35 form a pair that steps by one, unlike the jumps of two used by 1,
            ' 4, 109 and 112.
            lbTel2.Text = "33"
            ' The label receives the dividend 16, while Som2 receives the answer 6. 16 : 2 = 8
            ' because 2 x 8 = 16.
            lb72.Text = "16"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "16 : 2 = 8, want ik weet: 16 = 2 x 8"
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            ' Same dividend 16 as the 32 branch, but written into lb18 and with divisor 8, the
            ' reverse of the division shown there.
            lb18.Text = "16"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "16 : 8 = 2, want ik weet: 16 = 8 x 2"
            goedx.Visible = True
        ElseIf lbTel2.Text = "109" Then
            ' Steps 109 and 112 repeat the label writes and hints of steps 4 and 1, in swapped
            ' order: lb13 with 6 : 3 first, then lb22 with 6 : 2.
            lbTel2.Text = "111"
            lb13.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "6  :  3  =  2, want ik weet: 6  =  3  x  2"
            goedx.Visible = True
        ElseIf lbTel2.Text = "112" Then
            lbTel2.Text = "114"
            lb22.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "6  :  2  =  3, want ik weet: 6  =  2  x  3"
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            ' The lbTel3 steps also use Som2 and goed2, so they share the second sum display with
            ' the lbTel2 steps.
            lbTel3.Text = "27"
            lb51.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "6  :  1  =  6, want ik weet: 6  =  1  x  6"
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "30"
            lb6.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "6  :  6  =  1, want ik weet: 6  =  6  x  1"
            goedx.Visible = True
        ElseIf lbTel3.Text = "104" Then
            lbTel3.Text = "105"
            ' Here and in the next two branches only the digit 6 is clicked, yet the label gets a
            ' two-digit dividend ending in 6 (16 or 36), and the hint shows the full division.
            lb34.Text = "16"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "16 : 4 = 4, want ik weet: 16 = 4 x 4"
            goedx.Visible = True
        ElseIf lbTel3.Text = "110" Then
            lbTel3.Text = "111"
            lb84.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "36 : 4 = 9, want ik weet: 36 = 4 x 9"
            goedx.Visible = True
        ElseIf lbTel3.Text = "113" Then
            lbTel3.Text = "114"
            lb39.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "36 : 9 = 4, want ik weet: 36 = 9 x 4"
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            ' From here on, lbTel4 steps fill the factor labels fac1 to fac4 instead of Som1 or
            ' Som2. Throughout this handler, fac1 and fac3 go with goed1, while fac2 and fac4 go
            ' with goed2 and goedx.
            lbTel4.Text = "4"
            fac1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "8" Then
            ' The counter jumps by three, from 8 to 11, and the 18, 28, 38, 48, 68 and 78 branches
            ' make the same jump. None of the skipped values is tested in this handler.
            lbTel4.Text = "11"
            fac4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            ' A hint branch leaves lbTel4 unchanged, so every further click on 6 at this step
            ' shows the same hint again.
            pic0.Visible = True
            ' The hint counts how many times 6 was handed out. Three times 6 is 18.
            raad4.Text = "Ik  deelde ... 3 keer 6 uit. Dus ... !"
        ElseIf lbTel4.Text = "92" Then
            lbTel4.Text = "93"
            ' Besides the digit 6, this step also writes 36 into another label, so both parts of
            ' the sum appear together.
            deeltalE1.Text = "6"
            lb56.Text = "36"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "95" Then
            ' This jumps by two, from 95 to 97, while the 92 branch above moves by one; both write
            ' a 6 into a deeltal label and a dividend into a grid label.
            lbTel4.Text = "97"
            deeltalE2.Text = "6"
            lb6.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            ' Steps 3, 13, 23, 33, 43, 63, 73 and 93 all put the 6 in fac1 and advance by one.
            ' They repeat the 3 branch at intervals of ten; 53 and 83 are hint steps instead.
            fac1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            fac1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            fac1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            fac1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "57" Then
            lbTel4.Text = "58"
            fac3.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "63" Then
            lbTel4.Text = "64"
            fac1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "73" Then
            lbTel4.Text = "74"
            fac1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "87" Then
            lbTel4.Text = "88"
            fac3.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "93" Then
            ' Worked example: with lbTel4 at 92 and lbTel1 to lbTel3 on none of their tested
            ' values, five clicks on 6 in a row take the counter through 93, 94, 95, 97 and 98.
            ' Each click matches a different branch, writing deeltalE1, fac1, fac2, deeltalE2 and
            ' fac3 in turn.
            lbTel4.Text = "94"
            fac1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "97" Then
            lbTel4.Text = "98"
            fac3.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "21"
            fac4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "28" Then
            lbTel4.Text = "31"
            fac4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "38" Then
            lbTel4.Text = "41"
            fac4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "51"
            fac4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "55"
            fac2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "68" Then
            lbTel4.Text = "71"
            fac4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "78" Then
            lbTel4.Text = "81"
            fac4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "84" Then
            lbTel4.Text = "85"
            fac2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "94" Then
            lbTel4.Text = "95"
            fac2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "53" Then
            ' The hint branches for 53, 27, 83, 47, 67, 17, 77 and 37 differ only in the number of
            ' sixes in the text. That number is fixed in each string, not computed from the
            ' counter.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 2 keer 6 uit. Dus ... !"
        ElseIf lbTel4.Text = "27" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 4 keer 6 uit. Dus ... !"
        ElseIf lbTel4.Text = "83" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 4 keer 6 uit. Dus ... !"
        ElseIf lbTel4.Text = "47" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 5 keer 6 uit. Dus ... !"
        ElseIf lbTel4.Text = "67" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 6 uit. Dus ... !"
        ElseIf lbTel4.Text = "17" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 6 uit. Dus ... !"
        ElseIf lbTel4.Text = "77" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 6 uit. Dus ... !"
        ElseIf lbTel4.Text = "37" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 6 uit. Dus ... !"
        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            ' Most lbTel5 steps put the 6 in deeltalT1 or deeltalT2 with goed1, or in deeltalE1 or
            ' deeltalE2 with goed2 and goedx.
            deeltalT1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            deeltalT2.Text = "6"
            goed1.Visible = True
        ElseIf lbTel5.Text = "81" Then
            lbTel5.Text = "82"
            deeltalT1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel5.Text = "85" Then
            lbTel5.Text = "86"
            deeltalT2.Text = "6"
            goed1.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            deeltalE1.Text = "6"
            ' Along with deeltalE1, this writes 56 into lb77, while the 16 branch writes it into
            ' lb68. The lbTel6 steps 12 and 16 swap these two labels.
            lb77.Text = "56"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            deeltalE2.Text = "6"
            lb68.Text = "56"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "62" Then
            lbTel5.Text = "63"
            ' Steps 62 and 66 repeat 12 and 16 exactly, fifty values higher, just as 81 and 85
            ' repeat 31 and 35.
            deeltalE1.Text = "6"
            lb77.Text = "56"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "66" Then
            lbTel5.Text = "67"
            deeltalE2.Text = "6"
            lb68.Text = "56"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "73" Then
            ' A hint step like those under lbTel4. The counter does not change here.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 6 uit. Dus ... !"
        ElseIf lbTel5.Text = "74" Then
            ' Nothing in this handler moves lbTel5 from 73 to 74, so this branch is reached only
            ' after the counter has been changed outside this click.
            lbTel5.Text = "75"
            fac2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "77" Then
            lbTel5.Text = "78"
            fac3.Text = "6"
            goed1.Visible = True
        ElseIf lbTel6.Text = "91" Then
            ' lbTel6 follows the lbTel5 layout: deeltalT1 with goed1, deeltalE1 and deeltalE2 with
            ' a 56 or 16 written into a grid label, then a hint at 73 and fac2 and fac3 at 74 and
            ' 77.
            lbTel6.Text = "92"
            deeltalT1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            deeltalE1.Text = "6"
            lb68.Text = "56"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            deeltalE2.Text = "6"
            lb77.Text = "56"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "52" Then
            lbTel6.Text = "53"
            deeltalE1.Text = "6"
            ' Steps 52 and 56 write the dividend 16 into lb18 and lb72, the same labels that
            ' lbTel2 steps 35 and 32 fill.
            lb18.Text = "16"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "56" Then
            lbTel6.Text = "57"
            deeltalE2.Text = "6"
            lb72.Text = "16"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "62" Then
            lbTel6.Text = "63"
            deeltalE1.Text = "6"
            lb68.Text = "56"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "66" Then
            lbTel6.Text = "67"
            deeltalE2.Text = "6"
            lb77.Text = "56"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "73" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 6 uit. Dus ... !"
        ElseIf lbTel6.Text = "74" Then
            lbTel6.Text = "75"
            fac2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "77" Then
            lbTel6.Text = "78"
            fac3.Text = "6"
            goed1.Visible = True
        ElseIf lbTel7.Text = "11" Then
            ' lbTel7 steps by one from 11, 15, 61 and 65 for the deeltalT labels, and from 22 and
            ' 26 for the deeltalE labels, writing 36 into lb39 or lb84 as lbTel3 steps 113 and 110
            ' do.
            lbTel7.Text = "12"
            deeltalT1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "16"
            deeltalT2.Text = "6"
            goed1.Visible = True
        ElseIf lbTel7.Text = "61" Then
            lbTel7.Text = "62"
            deeltalT1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel7.Text = "65" Then
            lbTel7.Text = "66"
            deeltalT2.Text = "6"
            goed1.Visible = True
        ElseIf lbTel7.Text = "22" Then
            lbTel7.Text = "23"
            deeltalE1.Text = "6"
            lb39.Text = "36"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "26" Then
            lbTel7.Text = "27"
            deeltalE2.Text = "6"
            lb84.Text = "36"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "33" Then
            ' lbTel7 has two hint branches, at 33 and 73, both with nine sixes. Each is followed
            ' by a fac2 step one value higher and a fac3 step four values higher.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 6 uit. Dus ... !"
        ElseIf lbTel7.Text = "34" Then
            lbTel7.Text = "35"
            fac2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "37" Then
            lbTel7.Text = "38"
            fac3.Text = "6"
            goed1.Visible = True
        ElseIf lbTel7.Text = "73" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 6 uit. Dus ... !"
        ElseIf lbTel7.Text = "74" Then
            lbTel7.Text = "75"
            fac2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "77" Then
            lbTel7.Text = "78"
            fac3.Text = "6"
            goed1.Visible = True
        Else
            ' Reached when no counter holds a tested value, which includes an empty label. The
            ' counters stay as they were, so a retry is tested against the same step.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The visibility of aan serves as the sound setting. This check runs after the chain,
        ' for every branch except the wrong-answer one.
        If aan.Visible = True Then
            ' The sound is loaded from a fixed absolute path, so the file has to be at exactly
            ' that location.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

End Class
