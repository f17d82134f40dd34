' Handles the 8 digit button of a step-by-step subtraction exercise form. The step counters lbTel1
' to lbTel7 are checked against the steps whose answer is 8. On a match, the handler writes "8"
' into that step's field, moves the counter on and shows a goed mark, usually with goedx. Some
' lbTel5 states with an open "?" field instead put a hint in raadx and show foutx, and any other
' state shows every fout mark and foutx. Timer100_Tick later turns goedx or foutx into the score
' and hands the goed marks to Timer1500 or Timer1000, which place the next "?".
Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region

    ''' <summary>
    ''' Handles the answer 8. The lbTel1 to lbTel7 labels serve as step counters held as text, and
    ''' the first matching branch decides the outcome. The counters are tested in order from lbTel1
    ''' to lbTel7, so a match on an earlier counter hides any match on a later one.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik8.Click
        ' Saves the counter text before the If chain, so the sound check at the end can see
        ' whether a correct branch moved a counter.
        Dim tellersVoor As String = Tellerstand()

        ' A correct branch fills in the answer, shows a goed mark and moves the counter off the
        ' value it matched. Because the counter has moved, a second click on 8 cannot take the
        ' same branch again.
        If lbTel1.Text = "3" Then
            ' Timer1500_Tick reads a stand as sum index stand \ 10 and step stand Mod 10. Stand 3
            ' is sum 0 of series 1, sommen(0)(0) = "15 - 8", so 8 is the aftrekker. The new stand
            ' 4 is step 4, where Timer1500 shows tot10 with "?".
            lbTel1.Text = "4"
            aftrekker.Text = "8"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            ' Stand 62 is sum 6, "18 - 9". Timer1500 step 2 wrote AT "1" and AE "?", so this 8
            ' completes the units digit of 18.
            AE.Text = "8"
            goed2a.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            aftrekker.Text = "8"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            aftrekker.Text = "8"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            ' Same sum "18 - 9": taking 8 from 18 reaches 10, so tot10 gets 8, and goedx adds a
            ' point in Timer100.
            tot10.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            ' The counter jumps by two here, from "19" to "21", so no branch in this handler ever
            ' matches "20" on lbTel1. The same jump happens for "29", "49", lbTel3 "9" and "79",
            ' and the lbTel6 branches that show v-labels.
            lbTel1.Text = "21"
            ' Stand 19 is sum 1, "12 - 4", whose result is 8. The new stand "21" has step 1, where
            ' Timer1500 exits at once and btOef, shown by Timer100 after goed3a, opens the next
            ' sum.
            verschil.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "29" Then
            ' Stand 29 is sum 2, "17 - 9", and stand 49 is sum 4, "16 - 8"; both differences are
            ' 8.
            lbTel1.Text = "31"
            verschil.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "49" Then
            lbTel1.Text = "51"
            verschil.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            ' Series 2 uses sommen(1). Stand 3 is "17 - 8" and stand 63 is "12 - 8".
            lbTel2.Text = "4"
            aftrekker.Text = "8"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            aftrekker.Text = "8"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "12" Then
            ' Stand 12 is sum 1 of series 2, "9 + 8", a sum with +. For such sums Timer1500 adds 1
            ' to the step, so the new stand 13 works as step 4, where tot10 shows "?".
            lbTel2.Text = "13"
            aftrekker.Text = "8"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            aftrekker.Text = "8"
            goed2a.Visible = True
        ElseIf lbTel3.Text = "9" Then
            ' Stand 9 is sommen(2)(0), "13 - 5" = 8. The new stand 11 gives 11 Mod 20 = 11, so
            ' Timer100 shows raad4 with the swapped sum "13 - 8 = ?", which the lbTel3 "13" branch
            ' answers.
            lbTel3.Text = "11"
            verschil.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            aftrekker.Text = "8"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            aftrekker.Text = "8"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "79" Then
            lbTel3.Text = "81"
            verschil.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            ' The counter jumps by five here, from "6" to "11". It does the same from "76" to
            ' "81", and on lbTel5 from "46" to "51".
            lbTel4.Text = "11"
            ' Timer100 starts series 4 with aftrektal1d1 "15" and aftrekker1d1 "7", and Timer1500
            ' at step 6 puts "?" in verschil1d1. That makes 8 the difference here.
            verschil1d1.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" Then
            lbTel4.Text = "82"
            splits1d1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "76" Then
            lbTel4.Text = "81"
            verschil1d1.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "94" Then
            lbTel5.Text = "95"
            af10b.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            verschil1b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "46" Then
            ' Step 6 of series 5 copies aftrektal and aftrekker from oef into the second row, so
            ' this 8 completes that row's difference and ends the sum.
            lbTel5.Text = "51"
            verschil2b.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "75" Then
            lbTel5.Text = "76"
            verschil1b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "76" Then
            lbTel5.Text = "81"
            verschil2b.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel5.Text = "1" And tot10b.Text = "?") Or (lbTel5.Text = "11" And tot10b.Text = "?") Or (lbTel5.Text = "21" And tot10b.Text = "?") Or (lbTel5.Text = "31" And tot10b.Text = "?") Or (lbTel5.Text = "41" And tot10b.Text = "?") Or (lbTel5.Text = "51" And tot10b.Text = "?") Or (lbTel5.Text = "61" And tot10b.Text = "?") Or (lbTel5.Text = "71" And tot10b.Text = "?") Or (lbTel5.Text = "81" And tot10b.Text = "?") Or (lbTel5.Text = "91" And tot10b.Text = "?") Then
            fout1b.Visible = True
            raadx.Text = "Ik doe af tot 10 !"
            foutx.Visible = True
        ElseIf (lbTel5.Text = "3" And tienTx.Text = "?") Or (lbTel5.Text = "13" And tienTx.Text = "?") Or (lbTel5.Text = "23" And tienTx.Text = "?") Or (lbTel5.Text = "33" And tienTx.Text = "?") Or (lbTel5.Text = "43" And tienTx.Text = "?") Or (lbTel5.Text = "53" And tienTx.Text = "?") Or (lbTel5.Text = "63" And tienTx.Text = "?") Or (lbTel5.Text = "73" And tienTx.Text = "?") Or (lbTel5.Text = "83" And tienTx.Text = "?") Or (lbTel5.Text = "93" And tienTx.Text = "?") Then
            fout1b.Visible = True
            raadx.Text = "Ga verder met  10 !"
            foutx.Visible = True
        ElseIf (lbTel5.Text = "4" And af10b.Text = "?") Then
            fout1b.Visible = True
            raadx.Text = "5  is  2  en  ?"
            foutx.Visible = True
        ElseIf (lbTel5.Text = "14" And af10b.Text = "?") Then
            fout1b.Visible = True
            raadx.Text = "9  is  5  en  ?"
            foutx.Visible = True
        ElseIf (lbTel5.Text = "24" And af10b.Text = "?") Then
            fout1b.Visible = True
            raadx.Text = "8  is  7  en  ?"
            foutx.Visible = True
        ElseIf (lbTel5.Text = "34" And af10b.Text = "?") Then
            fout1b.Visible = True
            raadx.Text = "7  is  1  en  ?"
            foutx.Visible = True
        ElseIf (lbTel5.Text = "44" And af10b.Text = "?") Then
            fout1b.Visible = True
            raadx.Text = "8  is  6  en  ?"
            foutx.Visible = True
        ElseIf (lbTel5.Text = "54" And af10b.Text = "?") Then
            fout1b.Visible = True
            raadx.Text = "7  is  3  en  ?"
            foutx.Visible = True
        ElseIf (lbTel5.Text = "64" And af10b.Text = "?") Then
            fout1b.Visible = True
            raadx.Text = "5  is  1  en  ?"
            foutx.Visible = True
        ElseIf (lbTel5.Text = "74" And af10b.Text = "?") Then
            fout1b.Visible = True
            raadx.Text = "6  is  4  en  ?"
            foutx.Visible = True
        ElseIf (lbTel5.Text = "84" And af10b.Text = "?") Then
            fout1b.Visible = True
            raadx.Text = "8  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel6.Text = "91" Then
            ' Lijst puts "?" in stap1b for each list sum, so this is the first step. Timer1000
            ' then reacts to goed1c by showing "10 - " and a "?" in stap2b.
            lbTel6.Text = "92"
            stap1b.Text = "8"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "181" Then
            lbTel6.Text = "182"
            stap1b.Text = "8"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            stap2b.Text = "8"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "13" Then
            ' Branches on lbTel6 and on lbTel7 both write to the same v-labels (v3, v4 up to v39),
            ' so either counter can fill a given v-label.
            lbTel6.Text = "15"
            ' In series 6 each list sum spans five stands. The counter lands on "15", Timer1000
            ' adds 1 after goed3c to make "16", and it loads Lijst(16 \ 5 + 1), which is sum 4.
            ' The value v3 written here belongs to sum 3.
            verschil2c.Text = "8"
            v3.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "20"
            verschil2c.Text = "8"
            v4.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "30"
            verschil2c.Text = "8"
            v6.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "63" Then
            lbTel6.Text = "65"
            verschil2c.Text = "8"
            v13.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "123" Then
            lbTel6.Text = "125"
            verschil2c.Text = "8"
            v25.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "143" Then
            lbTel6.Text = "145"
            verschil2c.Text = "8"
            v29.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "158" Then
            lbTel6.Text = "160"
            verschil2c.Text = "8"
            v32.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "193" Then
            ' Stand 193 fills v39. Timer1000 then raises the counter to 196 and loads sum 40, and
            ' the series ends when the counter reaches "200".
            lbTel6.Text = "195"
            verschil2c.Text = "8"
            v39.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" Then
            ' In series 7 the counter equals the sum number. After goed1c or goed2c, Timer1000
            ' calls Lijst with the new stand, here 4, until v40 has text. goed1c and goed2c differ
            ' only in which praise label Timer1000 shows.
            lbTel7.Text = "4"
            verschil3d.Text = "8"
            v3.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" Then
            lbTel7.Text = "5"
            verschil3d.Text = "8"
            v4.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "7"
            verschil3d.Text = "8"
            v6.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "14"
            verschil3d.Text = "8"
            v13.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "25" Then
            lbTel7.Text = "26"
            verschil3d.Text = "8"
            v25.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "29" Then
            lbTel7.Text = "30"
            verschil3d.Text = "8"
            v29.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "32" Then
            lbTel7.Text = "33"
            verschil3d.Text = "8"
            v32.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "39" Then
            lbTel7.Text = "40"
            verschil3d.Text = "8"
            v39.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            ' No counter moves here, so the step stays open for another try. Timer100 counts foutx
            ' as a mistake and, while lbTel4 is not "0", shows btHulp.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
        ' This check follows the whole If chain, and the sound plays only when a counter moved,
        ' that is for a right answer. It plays only while aan is visible. The path is absolute,
        ' so the sound file is looked up at that fixed location.
        If aan.Visible = True And Tellerstand() <> tellersVoor Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

End Class
