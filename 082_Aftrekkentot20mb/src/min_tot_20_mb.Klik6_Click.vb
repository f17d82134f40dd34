' Handles the on-screen 6 key of a subtraction exercise form by matching the click against the
' step counters lbTel1 to lbTel7, tested in that order; the first counter holding a listed value
' decides what happens. On a match the handler writes 6 into that step's answer field, moves the
' counter on (except at the last lbTel7 step) and shows the matching goed marks. For certain
' lbTel5 steps whose field still shows "?", it shows a hint in raadx with fout1b and foutx and
' moves nothing; any other click shows every fout mark. Counters are compared as text, so they
' must hold exactly these strings. A state string from Tellerstand plus v40 is taken before and
' after, and the sound plays only if it changed while aan is visible.
Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' v40 is part of the check because the last sum of series 7 (lbTel7 "40") moves no counter.
        Dim tellersVoor As String = Tellerstand() & "|" & v40.Text

        ' Order matters: a later counter is looked at only when no earlier one holds a listed
        ' value, so lbTel1 at "42" is answered here even if lbTel3 also reads "42", which is a
        ' valid step in that series too.
        If lbTel1.Text = "42" Then
            ' The counter moves one step, 42 to 43, so a second 6 is matched against 43 and falls
            ' through to later branches unless one of them expects it.
            lbTel1.Text = "43"
            AE.Text = "6"
            goed2a.Visible = True

        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            aftrekker.Text = "6"
            goed1a.Visible = True

        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            aftrekker.Text = "6"
            goed1a.Visible = True

        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            aftrekker.Text = "6"
            goed1a.Visible = True

        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            tot10.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "67" Then
            lbTel2.Text = "68"
            splits.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "68" Then
            lbTel2.Text = "69"
            af10.Text = "6"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "29" Then
            ' Jumps two, 29 to 31; the next 6 then matches the 31 branch below and fills term1,
            ' and 49 to 51 to 52 runs the same way.
            lbTel2.Text = "31"
            verschil.Text = "6"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "49" Then
            lbTel2.Text = "51"
            verschil.Text = "6"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "31" Then
            ' Reached only through the jump above, since the 29 branch skips straight to 31.
            lbTel2.Text = "32"
            term1.Text = "6"
            goed1a.Visible = True

        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            term1.Text = "6"
            goed1a.Visible = True

        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            tot10.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            AE.Text = "6"
            goed2a.Visible = True

        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            AE.Text = "6"
            goed2a.Visible = True

        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            aftrekker.Text = "6"
            goed1a.Visible = True

        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            tot10.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            tot10.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            splits.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            af10.Text = "6"
            goed2a.Visible = True

        ElseIf lbTel3.Text = "69" Then
            lbTel3.Text = "71"
            verschil.Text = "6"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            splits1d1.Text = "6"
            ' Besides filling splits1d1, this puts "?" into tien1d1, the same mark the lbTel5 hint
            ' conditions below test for.
            tien1d1.Text = "?"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "55"
            splits1d2.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "55" Then
            lbTel4.Text = "56"
            splits1d3.Text = "6"
            goed1a.Visible = True

        ElseIf lbTel4.Text = "96" Then
            ' Jumps five, 96 to 101, so the next click is matched against 101.
            lbTel4.Text = "101"
            verschil1d1.Text = "6"
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42"
            tot10b.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            af10b.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "84" Then
            lbTel5.Text = "85"
            af10b.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "15" Then
            ' Two 6 clicks in a row finish this pair: 15 fills verschil1b and moves to 16, then 16
            ' fills verschil2b and jumps to 21; 55/56 to 61 and 65/66 to 71 follow the same
            ' pattern.
            lbTel5.Text = "16"
            verschil1b.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "21"
            verschil2b.Text = "6"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "55" Then
            lbTel5.Text = "56"
            verschil1b.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "56" Then
            lbTel5.Text = "61"
            verschil2b.Text = "6"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "65" Then
            lbTel5.Text = "66"
            verschil1b.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "66" Then
            lbTel5.Text = "71"
            verschil2b.Text = "6"
            goed3b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "1" And tot10b.Text = "?" Or lbTel5.Text = "11" And tot10b.Text = "?" Or
            lbTel5.Text = "21" And tot10b.Text = "?" Or lbTel5.Text = "31" And tot10b.Text = "?" Or
             lbTel5.Text = "51" And tot10b.Text = "?" Or lbTel5.Text = "61" And tot10b.Text = "?" Or
             lbTel5.Text = "71" And tot10b.Text = "?" Or lbTel5.Text = "81" And tot10b.Text = "?" Or lbTel5.Text = "91" And tot10b.Text = "?" Then
            ' The counter is left as it was, so the same step can still be answered; if tot10b no
            ' longer reads "?", these values fall through to later branches or the final Else.
            fout1b.Visible = True
            raadx.Text = "Ik doe af tot 10 !"
            foutx.Visible = True
        ElseIf lbTel5.Text = "3" And tienTx.Text = "?" Or lbTel5.Text = "13" And tienTx.Text = "?" Or
            lbTel5.Text = "23" And tienTx.Text = "?" Or lbTel5.Text = "33" And tienTx.Text = "?" Or
            lbTel5.Text = "43" And tienTx.Text = "?" Or lbTel5.Text = "53" And tienTx.Text = "?" Or
            lbTel5.Text = "63" And tienTx.Text = "?" Or lbTel5.Text = "73" And tienTx.Text = "?" Or
            lbTel5.Text = "83" And tienTx.Text = "?" Or lbTel5.Text = "93" And tienTx.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "Ga verder met  10 !"
            foutx.Visible = True

        ElseIf lbTel5.Text = "4" And af10b.Text = "?" Then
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
        ElseIf lbTel5.Text = "94" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "9  is  1  en  ?"
            foutx.Visible = True


        ElseIf lbTel6.Text = "61" Then
            ' Several lbTel6 steps expect 6 in stap1b, and each moves the counter by one.
            lbTel6.Text = "62"
            stap1b.Text = "6"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "136" Then
            lbTel6.Text = "137"
            stap1b.Text = "6"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "171" Then
            lbTel6.Text = "172"
            stap1b.Text = "6"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "191" Then
            lbTel6.Text = "192"
            stap1b.Text = "6"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "33"
            stap2b.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "47" Then
            lbTel6.Text = "48"
            stap2b.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "152" Then
            lbTel6.Text = "153"
            stap2b.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "43" Then
            ' Moves two and also writes v9; each of these verschil2c branches fills a v field (v9,
            ' v14, v23, v30, v36, v40) that the lbTel7 step with that same number writes again.
            lbTel6.Text = "45"
            verschil2c.Text = "6"
            v9.Text = "6"
            goed3c.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "68" Then
            lbTel6.Text = "70"
            verschil2c.Text = "6"
            v14.Text = "6"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "113" Then
            lbTel6.Text = "115"
            verschil2c.Text = "6"
            v23.Text = "6"
            goed3c.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "148" Then
            lbTel6.Text = "150"
            verschil2c.Text = "6"
            v30.Text = "6"
            goed3c.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "178" Then
            lbTel6.Text = "180"
            verschil2c.Text = "6"
            v36.Text = "6"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "198" Then
            ' Besides moving the counter, this sets v40, which is also part of the
            ' before-and-after snapshot.
            lbTel6.Text = "200"
            verschil2c.Text = "6"
            v40.Text = "6"
            goed3c.Visible = True
            goedx.Visible = True


        ElseIf lbTel7.Text = "9" Then
            ' Counter 9 writes v9, 14 writes v14 and so on; the goed mark alternates between
            ' goed1c and goed2c by step.
            lbTel7.Text = "10"
            verschil3d.Text = "6"
            v9.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "15"
            verschil3d.Text = "6"
            v14.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "23" Then
            lbTel7.Text = "24"
            verschil3d.Text = "6"
            v23.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "30" Then
            lbTel7.Text = "31"
            verschil3d.Text = "6"
            v30.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "36" Then
            lbTel7.Text = "37"
            verschil3d.Text = "6"
            v36.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True


        ElseIf lbTel7.Text = "40" Then
            ' A second click at 40 rewrites the same values, so the snapshot stays equal and no
            ' sound plays, though goed2c and goedx are shown again.
            verschil3d.Text = "6"
            v40.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True



        Else
            ' Shows all three fout marks at once, whichever series is active; marks made visible
            ' earlier are not hidden by this handler.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If



        ' And evaluates both sides, so Tellerstand is called even when aan is hidden. Example:
        ' lbTel1 at "42" becomes "43", the string differs and the sound is set; a wrong click or a
        ' hint leaves every counter and v40 unchanged, so nothing plays.
        If aan.Visible = True And Tellerstand() & "|" & v40.Text <> tellersVoor Then
            ' This is assigned only after a right answer, which moves a counter on (or fills v40),
            ' whenever aan is visible. Setting URL loads the file, and with the player's default
            ' autoStart it begins playing.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"

        End If
    End Sub

End Class
