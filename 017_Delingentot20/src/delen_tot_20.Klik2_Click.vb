' Handles a click on Klik2, which enters the answer 2 in a step-by-step division exercise on the
' delen_tot_20 form. Counter labels lbTel1 to lbTel8 (lbTel6 is never tested here) hold the
' current step as text. The handler tests them in a fixed order, and the first counter whose text
' equals one of its listed values decides the outcome. A match advances that counter, usually
' writes "2" into the field for that step, and shows tick marks; no match shows error marks
' instead and returns before the sound check at the end.
Imports System
Imports Microsoft.VisualBasic

Partial Public Class delen_tot_20
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each click handles at most one step, because the If/ElseIf chain stops at the first true
    ''' test. Counters are compared as strings, so a step matches only if the label text is exactly
    ''' the listed digits: "6" matches, but "06" or " 6" fall through to the Else branch.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        ' lbTel1 is tested before every other counter. While its text is one of its eight listed
        ' values, the later counters are never looked at, even if they also hold a listed value.
        If lbTel1.Text = "6" Then
            ' Example: with lbTel1 at "6" the click sets it to "7". No lbTel1 branch tests "7", so
            ' a second click at that point falls through to the tests on the later counters.
            lbTel1.Text = "7"
            ' quot1 also receives "2" in the "36" branch, so the same field is filled at two
            ' different steps of lbTel1.
            quot1.Text = "2"
            ' Each branch shows one of goed1, goed2 or goed3 together with goedx. This handler
            ' only ever sets ticks visible and never hides them.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            ' The counter jumps from 8 to 11, skipping 9 and 10. In the lbTel1 to lbTel5 branches,
            ' each jump larger than one comes with goed3 rather than goed1 or goed2.
            lbTel1.Text = "11"
            fac2.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            deeltal2t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            prod1e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            deeltal1e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            quot1.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "41"
            fac2.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
            'tweede wordt het derde
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            deler1b.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "11"
            fac2.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55"
            deeltal1bt.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            prod1e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            deeltal1be.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            deler1b.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "38" Then
            lbTel2.Text = "41"
            fac2.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
            'derde wordt het vierde
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            deeltal0ce.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            deeltal1ce.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            deeltal2ce.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            deeltal0ce.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67"
            deeltal1ce.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            deeltal2ce.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            deler0c.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            deler1c.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            ' Here the counter goes straight from 32 to 41, a jump of nine, and the goed3 tick is
            ' shown.
            lbTel3.Text = "41"
            quot2c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            quot0c.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "68" Then
            lbTel3.Text = "69"
            quot1c.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "69" Then
            lbTel3.Text = "70"
            deler2c.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "104" Then
            lbTel3.Text = "105"
            quot0c.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "108" Then
            lbTel3.Text = "109"
            quot1c.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "109" Then
            lbTel3.Text = "110"
            deler2c.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
            'vijfde wordt het zesde
        ElseIf lbTel4.Text = "63" Then
            lbTel4.Text = "64"
            deeltal1de.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "66" Then
            lbTel4.Text = "67"
            deeltal2de.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "73"
            prod1de.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "74" Then
            lbTel4.Text = "75"
            deeltal3de.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "80" Then
            lbTel4.Text = "81"
            prod2de.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "83" Then
            lbTel4.Text = "84"
            deeltal1de.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "86" Then
            lbTel4.Text = "87"
            deeltal2de.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "92" Then
            lbTel4.Text = "93"
            prod1de.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "94" Then
            lbTel4.Text = "95"
            deeltal3de.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "100" Then
            lbTel4.Text = "101"
            prod2de.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            deler1d.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "49"
            quot2d.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "50" Then
            lbTel4.Text = "51"
            fac2d.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "55" Then
            lbTel4.Text = "56"
            deler3d.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "58" Then
            lbTel4.Text = "59"
            fac4d.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "64" Then
            lbTel4.Text = "65"
            quot1d.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "67" Then
            lbTel4.Text = "68"
            deler2d.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "69" Then
            lbTel4.Text = "70"
            fac1d.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "76" Then
            lbTel4.Text = "77"
            quot3d.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "77" Then
            lbTel4.Text = "78"
            fac3d.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "104" Then
            lbTel4.Text = "105"
            quot1d.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "107" Then
            lbTel4.Text = "108"
            deler2d.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "109" Then
            lbTel4.Text = "110"
            fac1d.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "116" Then
            lbTel4.Text = "117"
            quot3d.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "117" Then
            lbTel4.Text = "118"
            fac3d.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "103" Then
            lbTel4.Text = "104"
            deeltal1de.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "106" Then
            lbTel4.Text = "107"
            deeltal2de.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "112" Then
            lbTel4.Text = "113"
            prod1de.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "114" Then
            lbTel4.Text = "115"
            deeltal3de.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "120" Then
            lbTel4.Text = "121"
            prod2de.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
            'zesde wordt het zevende, zevende wordt het achtste
        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44"
            deeltal1ee.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "48" Then
            lbTel5.Text = "49"
            prod1ee.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "50" Then
            lbTel5.Text = "51"
            deeltal2ee.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "56" Then
            lbTel5.Text = "61"
            prod2ee.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "63" Then
            lbTel5.Text = "64"
            deeltal3ee.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "68" Then
            lbTel5.Text = "69"
            prod3ee.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "70" Then
            lbTel5.Text = "71"
            deeltal4ee.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "76" Then
            lbTel5.Text = "81"
            prod4ee.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "102" Then
            lbTel5.Text = "103"
            deeltal3et.Text = "2"
            goed2.Visible = True
        ElseIf lbTel5.Text = "107" Then
            lbTel5.Text = "108"
            prod3et.Text = "2"
            goed1.Visible = True
        ElseIf lbTel5.Text = "109" Then
            lbTel5.Text = "110"
            deeltal4et.Text = "2"
            goed1.Visible = True
            'zesde wordt het zevende
        ElseIf lbTel5.Text = "115" Then
            lbTel5.Text = "116"
            prod4et.Text = "2"
            goed1.Visible = True
        ElseIf lbTel5.Text = "82" Then
            lbTel5.Text = "83"
            deeltal1et.Text = "2"
            goed2.Visible = True
        ElseIf lbTel5.Text = "87" Then
            lbTel5.Text = "88"
            prod1et.Text = "2"
            goed1.Visible = True
        ElseIf lbTel5.Text = "89" Then
            lbTel5.Text = "90"
            deeltal2et.Text = "2"
            goed1.Visible = True
            'zesde wordt het zevende
        ElseIf lbTel5.Text = "95" Then
            lbTel5.Text = "96"
            prod2et.Text = "2"
            goed1.Visible = True
        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "21"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "52" Then
            lbTel7.Text = "61"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "131" Then
            lbTel7.Text = "141"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "152" Then
            lbTel7.Text = "161"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "181" Then
            lbTel7.Text = "191"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "281" Then
            lbTel7.Text = "291"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "391" Then
            lbTel7.Text = "401"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" Then
            lbTel8.Text = "2"
            verschil1c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2" Then
            lbTel8.Text = "3"
            verschil1c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" Then
            lbTel8.Text = "6"
            verschil1c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" Then
            lbTel8.Text = "15"
            verschil1c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "24" Then
            lbTel8.Text = "25"
            verschil1c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "25" Then
            lbTel8.Text = "26"
            verschil1c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "29" Then
            lbTel8.Text = "30"
            verschil1c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "35" Then
            lbTel8.Text = "36"
            verschil1c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "36" Then
            lbTel8.Text = "37"
            verschil1c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "40" Then
            lbTel8.Text = "41"
            verschil1c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        Else
            ' The error marks are only ever set visible here. Ticks already showing from earlier
            ' clicks stay as they are, because this branch does not hide them.
            fout1.Visible = True
            foutx.Visible = True
            ' Returning here, before the aan check, is what keeps the sound from playing for a
            ' wrong click. Without it, the sound block below would also run for errors.
            Exit Sub
        End If
        ' This runs only after a tick, so sound follows a right answer. Whether aan is
        ' visible is what decides if sound is on.
        If aan.Visible = True Then
            ' The sound file is named by a fixed absolute path, so the sound comes from that exact
            ' location on the machine running the form.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub


End Class
