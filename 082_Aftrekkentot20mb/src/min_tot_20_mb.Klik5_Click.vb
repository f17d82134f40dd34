' Handles clicks on Klik5, which enters the digit 5 into a step-by-step subtraction exercise,
' either filling in the current step or giving feedback. The current step is read from seven
' counter labels, lbTel1 to lbTel7, which are tested in that order. The first counter holding a
' known value decides the outcome. A correct step writes "5" into one answer field, shows goed
' markers and advances that counter, so the next click is judged against the following step.
' Tellerstand snapshots all counters before and after the chain, and only a difference between the
' two snapshots sets the sound at the end.
Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    ' Entertoets

    Private Sub Klik5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' The snapshot must be taken before any branch runs, because the branches overwrite the
        ' counters in place; comparing it afterwards is the only record of whether a step was
        ' accepted.
        Dim tellersVoor As String = Tellerstand()
        ' Only one branch runs per click, and lbTel1 is tested first. If lbTel1 and a later
        ' counter both hold matching values, only the lbTel1 step advances. Each match is an exact
        ' string comparison on the label text.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            AE.Text = "5"
            goed2a.Visible = True
        ElseIf lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            tot10.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            AE.Text = "5"
            goed2a.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            aftrekker.Text = "5"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85"
            tot10.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "77" Then
            ' Repeated clicks walk a chain. From 77, one click gives 78 and fills splits. The next
            ' click matches 78 below, gives 79 and fills af10. A third click matches 79, gives 81
            ' and fills verschil. The values 97, 98 and 99 form the same chain, ending at 101.
            lbTel1.Text = "78"
            splits.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "97" Then
            lbTel1.Text = "98"
            splits.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "78" Then
            lbTel1.Text = "79"
            af10.Text = "5"
            goed2a.Visible = True
        ElseIf lbTel1.Text = "98" Then
            lbTel1.Text = "99"
            af10.Text = "5"
            goed2a.Visible = True
            ' verschil  op 10
        ElseIf lbTel1.Text = "79" Then
            ' The counter jumps by two here, so this handler never produces 80 on lbTel1.
            lbTel1.Text = "81"
            verschil.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "99" Then
            lbTel1.Text = "101"
            verschil.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
            ' tweede lijn
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            AE.Text = "5"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            tot10.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "37"
            splits.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            af10.Text = "5"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "39" Then
            ' 39 becomes 41 and skips 40; the same two-step jump from 19 to 21 appears on lbTel3.
            lbTel2.Text = "41"
            somE.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
            ' Derde lijn 
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            aftrekker.Text = "5"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            splits.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            af10.Text = "5"
            goed2a.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "21"
            verschil.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
            'verschil  op 1 cijfer
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            splits1d1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            splits1d2.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            splits1d3.Text = "5"
            goed1a.Visible = True
        ElseIf lbTel4.Text = "26" Then
            ' 26 becomes 31, a jump of five, so this key never leaves lbTel4 on 27 to 30.
            lbTel4.Text = "31"
            verschil1d1.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True

            ' af10 lijn 5 blok b
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            tot10b.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" And tot10b.Text = "?" Or
            lbTel5.Text = "21" And tot10b.Text = "?" Or
            lbTel5.Text = "31" And tot10b.Text = "?" Or
            lbTel5.Text = "41" And tot10b.Text = "?" Or
            lbTel5.Text = "51" And tot10b.Text = "?" Or
            lbTel5.Text = "61" And tot10b.Text = "?" Or
            lbTel5.Text = "71" And tot10b.Text = "?" Or
            lbTel5.Text = "81" And tot10b.Text = "?" Or
            lbTel5.Text = "91" And tot10b.Text = "?" Then
            ' And binds tighter than Or in Visual Basic, so each line of the condition is one
            ' pair. The hint appears only when lbTel5 is 1 or 21 up to 91 while tot10b still shows
            ' a question mark; 11 is caught by the branch before. No counter changes here, so the
            ' sound check at the end stays off.
            fout1b.Visible = True
            raadx.Text = "Ik doe af tot 10 !"
            foutx.Visible = True
            ' tot 10  staartgetal 3
        ElseIf lbTel5.Text = "3" And tienTx.Text = "?" Or
            lbTel5.Text = "13" And tienTx.Text = "?" Or
            lbTel5.Text = "23" And tienTx.Text = "?" Or
            lbTel5.Text = "33" And tienTx.Text = "?" Or
            lbTel5.Text = "43" And tienTx.Text = "?" Or
            lbTel5.Text = "53" And tienTx.Text = "?" Or
            lbTel5.Text = "63" And tienTx.Text = "?" Or
            lbTel5.Text = "73" And tienTx.Text = "?" Or
            lbTel5.Text = "83" And tienTx.Text = "?" Or
            lbTel5.Text = "93" And tienTx.Text = "?" Then
            ' The same pattern applies to values ending in 3 while tienTx is unanswered, and all
            ' ten values share one hint text.
            fout1b.Visible = True
            raadx.Text = "Ga verder met  10 !"
            foutx.Visible = True
            ' af10 4

        ElseIf lbTel5.Text = "4" And af10b.Text = "?" Then
            ' From here on, each lbTel5 value ending in 4 has its own hint in raadx, shown only
            ' while af10b is unanswered. Once af10b holds anything else, these tests fail and
            ' control moves on to the lbTel6 and lbTel7 checks.
            fout1b.Visible = True
            raadx.Text = "5  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "9  is  5  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "24" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "8  is  7  en  ?"
            foutx.Visible = True
        Else
            ' This nested If acts as a continuation of the outer chain and is reached only when no
            ' earlier test matched.
            If lbTel5.Text = "34" And af10b.Text = "?" Then
                fout1b.Visible = True
                raadx.Text = "7  is  1  en  ?"
                foutx.Visible = True
            ElseIf lbTel5.Text = "44" And af10b.Text = "?" Then
                fout1b.Visible = True
                raadx.Text = "8  is  6  en  ?"
                foutx.Visible = True
            ElseIf lbTel5.Text = "54" And af10b.Text = "?" Then
                fout1b.Visible = True
                raadx.Text = "7  is  3  en  ?"
                foutx.Visible = True
            ElseIf lbTel5.Text = "64" And af10b.Text = "?" Then
                fout1b.Visible = True
                raadx.Text = "5  is  1  en  ?"
                foutx.Visible = True
            ElseIf lbTel5.Text = "74" And af10b.Text = "?" Then
                fout1b.Visible = True
                raadx.Text = "6  is  4  en  ?"
                foutx.Visible = True
            ElseIf lbTel5.Text = "84" And af10b.Text = "?" Then
                fout1b.Visible = True
                raadx.Text = "8  is  2  en  ?"
                foutx.Visible = True
            ElseIf lbTel5.Text = "94" And af10b.Text = "?" Then
                fout1b.Visible = True
                raadx.Text = "9  is  1  en  ?"
                foutx.Visible = True

                ' nieuwe lijn 6  blok    C 
                ' satap 1 
            ElseIf lbTel6.Text = "106" Then
                ' Four lbTel6 values (106, 111, 156 and 161) accept 5 for stap1b, and each
                ' advances by one.
                lbTel6.Text = "107"
                stap1b.Text = "5"
                goed1c.Visible = True
            ElseIf lbTel6.Text = "111" Then
                lbTel6.Text = "112"
                stap1b.Text = "5"
                goed1c.Visible = True
            ElseIf lbTel6.Text = "156" Then
                lbTel6.Text = "157"
                stap1b.Text = "5"
                goed1c.Visible = True
            ElseIf lbTel6.Text = "161" Then
                lbTel6.Text = "162"
                stap1b.Text = "5"
                goed1c.Visible = True
                'stap 2
            ElseIf lbTel6.Text = "57" Then
                lbTel6.Text = "58"
                stap2b.Text = "5"
                goed2c.Visible = True
            ElseIf lbTel6.Text = "82" Then
                lbTel6.Text = "83"
                stap2b.Text = "5"
                goed2c.Visible = True

            ElseIf lbTel6.Text = "127" Then
                lbTel6.Text = "128"
                stap2b.Text = "5"
                goed2c.Visible = True
            ElseIf lbTel6.Text = "132" Then
                lbTel6.Text = "133"
                stap2b.Text = "5"
                goed2c.Visible = True
                ' verschil 
            ElseIf lbTel6.Text = "58" Then
                ' As with lbTel1, a click at 57 fills stap2b and gives 58; the next click matches
                ' here and jumps to 60. The answer goes both to verschil2c and to v12, a field
                ' that lbTel7 at 12 also fills.
                lbTel6.Text = "60"
                verschil2c.Text = "5"
                v12.Text = "5"
                goed3c.Visible = True
                goedx.Visible = True

            ElseIf lbTel6.Text = "83" Then
                lbTel6.Text = "85"
                verschil2c.Text = "5"
                v17.Text = "5"
                goed3c.Visible = True
                goedx.Visible = True

            ElseIf lbTel6.Text = "128" Then
                lbTel6.Text = "130"
                verschil2c.Text = "5"
                v26.Text = "5"
                goed3c.Visible = True
                goedx.Visible = True

            ElseIf lbTel6.Text = "133" Then
                lbTel6.Text = "135"
                verschil2c.Text = "5"
                v27.Text = "5"
                goed3c.Visible = True
                goedx.Visible = True


                'nieuwe lijn 7 
            ElseIf lbTel7.Text = "12" Then
                ' lbTel7 is examined only when lbTel1 through lbTel6 all hold values not matched
                ' above. Each of its four values writes the same v field as the matching lbTel6
                ' branch, so a v label can receive its 5 from either path.
                lbTel7.Text = "13"
                verschil3d.Text = "5"
                v12.Text = "5"
                goed2c.Visible = True
                goedx.Visible = True
            ElseIf lbTel7.Text = "17" Then
                lbTel7.Text = "18"
                verschil3d.Text = "5"
                v17.Text = "5"
                goed1c.Visible = True
                goedx.Visible = True

            ElseIf lbTel7.Text = "26" Then
                lbTel7.Text = "27"
                verschil3d.Text = "5"
                v26.Text = "5"
                goed2c.Visible = True
                goedx.Visible = True

            ElseIf lbTel7.Text = "27" Then
                lbTel7.Text = "28"
                verschil3d.Text = "5"
                v27.Text = "5"
                goed1c.Visible = True
                goedx.Visible = True

            Else

                ' This branch is reached when no counter expects 5 and no hint applies. All four
                ' fout markers are shown together, and the counters stay as they were, so the next
                ' click judges the same state again.
                fout1a.Visible = True
                fout1b.Visible = True
                fout1c.Visible = True
                foutx.Visible = True
            End If
        End If
        ' This sits outside the If chain. The sound is set only when a step was scored correct,
        ' which is seen from a counter having moved, and only as long as aan is visible.
        If aan.Visible AndAlso Tellerstand() <> tellersVoor Then
            ' Only the URL is assigned here; this handler does not reset it after a wrong answer.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If

    End Sub

    Private Function Tellerstand() As String
        ' The | separator keeps snapshots distinct. Counters 1 and 23 give 1|23 while 12 and 3
        ' give 12|3, which plain concatenation would both turn into 123.
        Return lbTel1.Text & "|" & lbTel2.Text & "|" & lbTel3.Text & "|" & lbTel4.Text & "|" &
            lbTel5.Text & "|" & lbTel6.Text & "|" & lbTel7.Text
    End Function

    ' Einde entertoets.

End Class
