' Handles a click on the "4" answer button by finding which exercise step the form is at and
' reacting to it. The position is held as text in the counter labels lbTel1 to lbTel7, which are
' tested in that order in one If/ElseIf chain, so only the first matching value is acted on. A
' matching value is taken as a right answer: the counter moves on, "4" is written into that step's
' field, and one or more goed markers are shown. Some lbTel5 values show a hint in raadx instead,
' and any other state shows every fout marker. Tellerstand is read before and after the chain to
' decide whether the sound plays.
Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch both tests and rewrites a counter, so one click advances at most one step. For
    ''' example, lbTel2 "69" becomes "71" on the first click, and only the next click reaches the
    ''' "71" branch that fills term1.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        ' This snapshot is taken before any branch runs so that the check at the end can tell
        ' whether this click changed a counter. The hint and error branches leave every counter as
        ' it was.
        Dim tellersVoor As String = Tellerstand()
        ' lbTel1 is tested first, so while it holds 52, 13 or 54, the later counters are not
        ' looked at even if one of them also holds a listed value.
        If lbTel1.Text = "52" Then
            ' Counters are compared as exact strings, so a value with extra spaces or leading
            ' zeros matches no branch and ends in the error branch.
            lbTel1.Text = "53"
            AE.Text = "4"
            goed2a.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            aftrekker.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            tot10.Text = "4"
            goed2a.Visible = True
            ' goedx is shown together with goed2a only for some steps, as here, but not for the
            ' lbTel1 "52" step above.
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            AE.Text = "4"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            tot10.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            splits.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            splits.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            af10.Text = "4"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49"
            af10.Text = "4"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "69" Then
            ' The counter jumps from 69 to 71 here, so this handler never produces the value 70
            ' for lbTel2.
            lbTel2.Text = "71"
            verschil.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            term1.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            tot10.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            tot10.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "96" Then
            lbTel2.Text = "97"
            splits.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "97" Then
            lbTel2.Text = "98"
            af10.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "99" Then
            lbTel2.Text = "101"
            somE.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            AE.Text = "4"
            goed2a.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            AE.Text = "4"
            goed2a.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            aftrekker.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            tot10.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            tot10.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            splits.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "68" Then
            lbTel3.Text = "69"
            af10.Text = "4"
            goed2a.Visible = True
        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "31"
            verschil.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            ' lbTel4 steps write into the numbered splits1d and verschil1d fields rather than the
            ' plain splits and verschil fields used by lbTel2 and lbTel3.
            lbTel4.Text = "12"
            splits1d1.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "92"
            splits1d1.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "94" Then
            lbTel4.Text = "95"
            splits1d2.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "95" Then
            lbTel4.Text = "96"
            splits1d3.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel4.Text = "56" Then
            ' The counter jumps by five here, from 56 to 61.
            lbTel4.Text = "61"
            verschil1d1.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "71" Then
            ' lbTel5 steps use the b-suffixed fields and the goed1b to goed3b markers.
            lbTel5.Text = "72"
            tot10b.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            af10b.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "54" Then
            lbTel5.Text = "55"
            af10b.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "64" Then
            lbTel5.Text = "65"
            af10b.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            verschil1b.Text = "4"
            ' Besides the answer, this step fills aftrektal2b with 11 and aftrekker2b with 7, a
            ' difference of 4. That is the value the following lbTel5 "36" branch writes into
            ' verschil2b.
            aftrektal2b.Text = "11"
            aftrekker2b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36" Then
            ' lbTel5 skips from 36 to 41, the same five-step jump as the 86 to 91 step below.
            lbTel5.Text = "41"
            verschil2b.Text = "4"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "85" Then
            lbTel5.Text = "86"
            verschil1b.Text = "4"
            aftrektal2b.Text = "12"
            aftrekker2b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "86" Then
            lbTel5.Text = "91"
            verschil2b.Text = "4"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" And tot10b.Text = "?" Or lbTel5.Text = "11" And tot10b.Text = "?" Or lbTel5.Text = "21" And tot10b.Text = "?" Or lbTel5.Text = "31" And tot10b.Text = "?" Or lbTel5.Text = "41" And tot10b.Text = "?" Or lbTel5.Text = "51" And tot10b.Text = "?" Or lbTel5.Text = "61" And tot10b.Text = "?" Or lbTel5.Text = "81" And tot10b.Text = "?" Or lbTel5.Text = "91" And tot10b.Text = "?" Then
            ' In VB, And binds tighter than Or, so the condition reads as pairs of a lbTel5 value
            ' and tot10b still showing "?", joined by Or. The value 71 is not listed because
            ' lbTel5 "71" is already taken by the right-answer branch above. No counter changes in
            ' these hint branches.
            fout1b.Visible = True
            raadx.Text = "Ik doe af tot 10 !"
            foutx.Visible = True
        ElseIf lbTel5.Text = "3" And tienTx.Text = "?" Or lbTel5.Text = "13" And tienTx.Text = "?" Or lbTel5.Text = "23" And tienTx.Text = "?" Or lbTel5.Text = "33" And tienTx.Text = "?" Or lbTel5.Text = "43" And tienTx.Text = "?" Or lbTel5.Text = "53" And tienTx.Text = "?" Or lbTel5.Text = "63" And tienTx.Text = "?" Or lbTel5.Text = "73" And tienTx.Text = "?" Or lbTel5.Text = "83" And tienTx.Text = "?" Or lbTel5.Text = "93" And tienTx.Text = "?" Then
            ' This follows the same pattern for values ending in 3 while tienTx still shows "?";
            ' only the hint text differs.
            fout1b.Visible = True
            raadx.Text = "Ga verder met  10 !"
            foutx.Visible = True
        ElseIf lbTel5.Text = "4" And af10b.Text = "?" Then
            ' From here, each lbTel5 value ending in 4 gets its own hint while af10b still shows
            ' "?". The values 14, 54 and 64 are missing because the af10b right-answer branches
            ' above already catch them.
            fout1b.Visible = True
            raadx.Text = "5  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "24" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "8  is  7  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "34" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "7  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "44" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "8  is  6  en  ?"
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
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            ' Several different lbTel6 values all fill stap1b and show goed1c, so one field is
            ' reused across steps; stap2b and goed2c are reused the same way below.
            stap1b.Text = "4"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "71" Then
            lbTel6.Text = "72"
            stap1b.Text = "4"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "76" Then
            lbTel6.Text = "77"
            stap1b.Text = "4"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "131" Then
            lbTel6.Text = "132"
            stap1b.Text = "4"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "166" Then
            lbTel6.Text = "167"
            stap1b.Text = "4"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "176" Then
            lbTel6.Text = "177"
            stap1b.Text = "4"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "42" Then
            lbTel6.Text = "43"
            stap2b.Text = "4"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "67" Then
            lbTel6.Text = "68"
            stap2b.Text = "4"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "112" Then
            lbTel6.Text = "113"
            stap2b.Text = "4"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "147" Then
            lbTel6.Text = "148"
            stap2b.Text = "4"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "177" Then
            lbTel6.Text = "178"
            stap2b.Text = "4"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "197" Then
            lbTel6.Text = "198"
            stap2b.Text = "4"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "35"
            ' This step advances lbTel6 by two and also fills v7, which the lbTel7 "7" branch
            ' below writes as well, so both counters share the v labels.
            verschil2c.Text = "4"
            v7.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "48" Then
            lbTel6.Text = "50"
            verschil2c.Text = "4"
            v10.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "153" Then
            lbTel6.Text = "155"
            verschil2c.Text = "4"
            v31.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            ' lbTel7 is reached only when no earlier counter matched; its three steps set the same
            ' v7, v10 and v31 labels as the lbTel6 steps.
            lbTel7.Text = "8"
            verschil3d.Text = "4"
            v7.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "11"
            verschil3d.Text = "4"
            v10.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "31" Then
            lbTel7.Text = "32"
            verschil3d.Text = "4"
            v31.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            ' No counter value matched, so every fout marker is shown at once and no counter
            ' changes, which keeps the sound below from playing.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If

        ' Sound counts as switched on while aan is visible. The file is only assigned when a
        ' counter moved on, so only after a right answer. The path is absolute, so the file has to
        ' exist at exactly that location.
        If aan.Visible = True And Tellerstand() <> tellersVoor Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub
End Class
