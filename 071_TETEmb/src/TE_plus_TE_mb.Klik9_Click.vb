' Turns a press of the nine button into progress through the exercise. The running series counter
' (lbTel1 to lbTel6 or lbTel9) is compared with the steps whose answer is 9. On a match, the box
' of that step gets the digit and the counter moves on. The box written is the one Velden lists at
' the step index Vraagteken derives from the counter, so the two must change together. The marks
' set here are read by Timer100_Tick, which counts goedx or foutx and shows praise, and by
' Timer1500_Tick, which hides the marks and sets the next "?".
Partial Public Class TE_plus_TE_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the digit-nine button. Only one branch runs per press: the first counter label whose
    ''' Text equals a listed step. That step's answer box gets "9", the counter moves on, and a
    ''' correct mark appears. If no step matches, the wrong marks are shown instead. Marks are only
    ''' ever made visible here, never hidden again.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        ' Counters are compared as exact strings, so "11" and " 11" do not match. Each branch
        ' writes the literal next value rather than adding one, so a new step needs both its test
        ' and its successor written out.
        If lbTel1.Text = "11" Then
            ' Series 1 spends 20 counter values per sum, and the step index is (counter - 1) Mod
            ' 20. At 11 that is step 10 of reeks1(0), and Velden(1)(10) is som2a, so the digit
            ' lands in the box Vraagteken marked with "?".
            lbTel1.Text = "12"
            som2a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "14" Then
            ' 14 is step 13 of the same sum, box som3a.
            lbTel1.Text = "15"
            som3a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "62" Then
            ' 62 falls in the fourth sum, "39 + 39", because (62 - 1) \ 20 = 3. Step 1 is e1, and
            ' 9 is the units digit of 39.
            lbTel1.Text = "63"
            e1.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "68" Then
            ' 68 becomes 69, which is itself a listed step, so a second nine fills spl1 right
            ' after som1b.
            lbTel1.Text = "69"
            som1b.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "64" Then
            ' 64 is step 3 of "39 + 39", box e2. A sum whose digits repeat needs one branch per
            ' step.
            lbTel1.Text = "65"
            e2.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "69" Then
            lbTel1.Text = "70"
            spl1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "84" Then
            ' 84 falls in reeks1(4), "72 + 19". Step 3 is e2, and 9 is the units digit of 19.
            lbTel1.Text = "85"
            e2.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "89" Then
            lbTel1.Text = "90"
            spl1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            ' When two counters hold a matching value, the test that comes first in the chain
            ' wins, so lbTel1 "51" is served before lbTel2 "51".
            lbTel1.Text = "52"
            som2a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            som3a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            som2a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "94" Then
            lbTel1.Text = "95"
            som3a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True


            ' Tweede streepkast

        ElseIf lbTel2.Text = "44" Then
            ' Series 2 uses a list of 12 boxes, so its step numbers differ from series 1. Here 44
            ' is step 3 of reeks2(2), "43 + 49", box e2, while som2a is step 6 in series 2 against
            ' step 10 in series 1.
            lbTel2.Text = "45"
            e2.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "124" Then
            ' 124 is the same step 3 in reeks2(6), "72 + 19".
            lbTel2.Text = "125"
            e2.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            som2a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "67" Then
            lbTel2.Text = "68"
            som2a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "87" Then
            lbTel2.Text = "88"
            som2a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "127" Then
            lbTel2.Text = "128"
            som2a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "147" Then
            lbTel2.Text = "148"
            som2a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            som3a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            som3a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            som3a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "131" Then
            lbTel2.Text = "132"
            som3a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "151" Then
            lbTel2.Text = "152"
            som3a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

            'Derde streepkast


        ElseIf lbTel3.Text = "68" Then
            ' In series 3, 68 is step 7 of reeks3(3), "47 + 47", box t3b. 148 is the same step of
            ' reeks3(7).
            lbTel3.Text = "69"
            t3b.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "148" Then
            lbTel3.Text = "149"
            t3b.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "70" Then
            ' This branch and the next show goed2b but leave goedx as it was, unlike most other
            ' branches.
            lbTel3.Text = "71"
            t1c.Text = "9"
            goed2b.Visible = True

        ElseIf lbTel3.Text = "150" Then
            lbTel3.Text = "151"
            t1c.Text = "9"
            goed2b.Visible = True

        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            t3c.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "153" Then
            lbTel3.Text = "154"
            t3c.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76"
            t3d.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "155" Then
            lbTel3.Text = "156"
            t3d.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True

            'Vierde streepkast

        ElseIf lbTel4.Text = "103" Then
            ' In series 4, 103 is step 2 of reeks4(5), "65 + 27", box t3a. Its 11-box list ends at
            ' e3d, step 10.
            lbTel4.Text = "104"
            t3a.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "143" Then
            lbTel4.Text = "144"
            t3a.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "184" Then
            ' 184 is step 3 of reeks4(9), "29 + 58", box e3a.
            lbTel4.Text = "185"
            e3a.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "105" Then
            ' These three lbTel4 branches also leave goedx as it was.
            lbTel4.Text = "106"
            t1b.Text = "9"
            goed1b.Visible = True

        ElseIf lbTel4.Text = "145" Then
            lbTel4.Text = "146"
            t1b.Text = "9"
            goed1b.Visible = True

        ElseIf lbTel4.Text = "186" Then
            lbTel4.Text = "187"
            e1b.Text = "9"
            goed2b.Visible = True

        ElseIf lbTel4.Text = "108" Then
            lbTel4.Text = "109"
            t3b.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "148" Then
            lbTel4.Text = "149"
            t3b.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "110" Then
            lbTel4.Text = "111"
            t3d.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "150" Then
            lbTel4.Text = "151"
            t3d.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True

            'Vijfde streepkast

        ElseIf lbTel5.Text = "3" Then
            ' Series 5 uses ten counter values per sum. Here 3 is step 2 of reeks5(0), "67 + 28",
            ' box fase1b.
            lbTel5.Text = "4"
            fase1b.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            fase1c.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "82" Then
            ' 82 becomes 83, which the branch below also lists, so the next nine fills fase1b.
            lbTel5.Text = "83"
            ' 82 is step 1 of reeks5(8), "59 + 35", box fase2a.
            fase2a.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44"
            fase1b.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "83" Then
            lbTel5.Text = "84"
            fase1b.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "93" Then
            lbTel5.Text = "94"
            fase1b.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            fase1c.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "85" Then
            lbTel5.Text = "86"
            fase1c.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "95" Then
            lbTel5.Text = "96"
            fase1c.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "11" Then
            ' Series 6 has four boxes per sum. Here 11 is step 0 of reeks6(1), "57 + 38", box
            ' fase1a.
            lbTel6.Text = "12"
            fase1a.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "81" Then
            lbTel6.Text = "82"
            fase1a.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "82" Then
            ' lbTel6 is tested only after every lbTel5 branch, so when both counters read 82,
            ' series 5 takes the digit.
            lbTel6.Text = "83"
            fase2a.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            fase1c.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "83" Then
            lbTel6.Text = "84"
            fase1c.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "6" Then
            ' Series 9 moves one counter value per sum. Here the number stays and gains a "-",
            ' which makes Vraagteken put the "?" into een next. The handler for the ones digit
            ' then turns it into the next number. At "6" the sum is reeks9(5), "23 + 69".
            lbTel9.Text = "6-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "9" Then
            lbTel9.Text = "9-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "13" Then
            lbTel9.Text = "13-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "16" Then
            lbTel9.Text = "16-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "18" Then
            lbTel9.Text = "18-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "19" Then
            lbTel9.Text = "19-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "20" Then
            lbTel9.Text = "20-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "22" Then
            lbTel9.Text = "22-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "23" Then
            lbTel9.Text = "23-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "26" Then
            lbTel9.Text = "26-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "30" Then
            lbTel9.Text = "30-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "32" Then
            lbTel9.Text = "32-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "33" Then
            lbTel9.Text = "33-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "34" Then
            lbTel9.Text = "34-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "35" Then
            lbTel9.Text = "35-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "36" Then
            lbTel9.Text = "36-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "38" Then
            lbTel9.Text = "38-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "40" Then
            lbTel9.Text = "40-"
            tien.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True

        Else
            ' No branch tests lbTel7 or lbTel8, so a nine in series 7 or 8 lands here.
            ' Timer100_Tick counts foutx once and starts Timer1500, which hides fout1a to fout1d.
            ' Exit Sub skips the sound.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' The visibility of aan serves as the sound-on switch. This check runs after the whole
        ' chain and is only reached when a listed step matched.
        If aan.Visible = True Then
            ' Fixed absolute path; the file has to exist at exactly this location.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If

    End Sub


End Class
