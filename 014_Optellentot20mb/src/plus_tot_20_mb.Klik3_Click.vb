' Handles a click on the Klik3 button, which enters the answer 3 in a step-by-step arithmetic
' exercise on this form. The current step is held as text in six counter labels, lbTel1 to lbTel6,
' and the If/ElseIf chain tests them in that order, so the first matching test decides the outcome
' and each click moves forward at most one step. A matching step writes "3" (or "13") into that
' step's answer control, moves its counter to the next step text, shows check marks and sometimes
' restyles the coloured blocks. Some steps show a hint in lbRaad5 instead, and any state the chain
' does not match shows the error marks; both set fout, which stops the closing sound.
Partial Public Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    Private Sub Klik3_Click(sender As Object, e As EventArgs) Handles Klik3.Click
        ' Stays False on every branch that accepts the 3; only the hint branches and the final
        ' Else set it, and the sound check after the chain reads it.
        Dim fout As Boolean = False


        ' Counters are compared as exact strings, and only one branch runs per click, so "6"
        ' becomes "7" here and the "7" branch below only runs on the next click that enters 3.
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            lbSpl.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            lbBij10.Text = "3"
            goed1a.Visible = True
            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel1.BorderStyle = BorderStyle.None
            Geel2.BorderStyle = BorderStyle.None
            Geel4.Visible = False
            Geel5.Visible = False
        ElseIf lbTel1.Text = "9" Then
            lbTel1.Text = "11"
            lbSomE.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            lbTot10.Text = "3"
            goed1a.Visible = True
            Rood8.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            lbTot10.Text = "3"
            goed1a.Visible = True
            Rood8.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            lbSpl.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "76" Then
            lbTel1.Text = "77"
            lbSpl.Text = "3"
            goed2a.Visible = True
            lbBij10.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            lbBij10.Text = "3"
            goed1a.Visible = True
            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel4.BackColor = Color.SandyBrown
            Geel1.BorderStyle = BorderStyle.None
            Geel2.BorderStyle = BorderStyle.None
            Geel4.BorderStyle = BorderStyle.None
            Geel4.Visible = False
            Geel5.Visible = False
            Geel6.Visible = False
        ElseIf lbTel1.Text = "77" Then
            lbTel1.Text = "78"
            lbBij10.Text = "3"
            goed1a.Visible = True
            Geel2.BackColor = Color.SandyBrown
            Geel2.BorderStyle = BorderStyle.None
            Geel4.Visible = False
            Geel5.Visible = False
        ElseIf lbTel1.Text = "49" Then
            lbTel1.Text = "51"
            lbSomE.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "79" Then
            lbTel1.Text = "81"
            lbSomE.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            lbTerm1.Text = "3"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True
            Geel8.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            lbTot10.Text = "3"
            goed2a.Visible = True
            Rood8.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            lbTot10.Text = "3"
            goed2a.Visible = True
            Rood8.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95"
            lbTot10.Text = "3"
            goed2a.Visible = True
            Rood8.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            lbSpl.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49"
            lbBij10.Text = "3"
            goed2a.Visible = True
            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel1.BorderStyle = BorderStyle.None
            Geel2.BorderStyle = BorderStyle.None
            Geel4.Visible = False
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            lbSomE.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            Tot10.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True

            'Rooster sommen tot 10 met  10

        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            Tot10.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            Spl.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            Spl.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            Spl.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            Bij10.Text = "3"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            Bij10.Text = "3"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56"
            Bij10.Text = "3"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "31"
            SomE.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "51"
            SomE.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "61"
            SomE.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True

            ' ***** Splitsingen tot 10

        ElseIf lbTel4.Text = "12" And lTot10.Text = "?" Or lbTel4.Text = "22" And lTot10.Text = "?" Or lbTel4.Text = "52" And lTot10.Text = "?" Or lbTel4.Text = "62" And lTot10.Text = "?" Or lbTel4.Text = "82" And lTot10.Text = "?" Or lbTel4.Text = "92" And lTot10.Text = "?" Then
            ' Hint branches leave lbTel4 unchanged, so the learner stays on the same step and only
            ' fout1b, foutx and the lbRaad5 text are shown.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ik doe bij tot 10 !"
            fout = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "4" And lTiental2.Text = "?" Or lbTel4.Text = "14" And lTiental2.Text = "?" Or lbTel4.Text = "24" And lTiental2.Text = "?" Or lbTel4.Text = "34" And lTiental2.Text = "?" Or lbTel4.Text = "44" And lTiental2.Text = "?" Or lbTel4.Text = "54" And lTiental2.Text = "?" Or lbTel4.Text = "64" And lTiental2.Text = "?" Or lbTel4.Text = "74" And lTiental2.Text = "?" Or lbTel4.Text = "84" And lTiental2.Text = "?" Or lbTel4.Text = "94" And lTiental2.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ga verder met  10 !"
            fout = True
            foutx.Visible = True

            'Splitsingen tot een tiental

        ElseIf lbTel4.Text = "5" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  3  en  ?"
            fout = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  1  en  ?"
            fout = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "25" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  2  en  ?"
            fout = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "55" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "9  is  2  en  ?"
            fout = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "65" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "3  is  1  en  ?"
            fout = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "75" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  3  en  ?"
            fout = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "85" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  5  en  ?"
            fout = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "95" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  1  en  ?"
            fout = True
            foutx.Visible = True

            'splitsingen tot 20

        ElseIf lbTel4.Text = "2" Then : lbTel4.Text = "3" : lTot10.Text = "3" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then : lbTel4.Text = "33" : lTot10.Text = "3" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then : lbTel4.Text = "73" : lTot10.Text = "3" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "35" Then : lbTel4.Text = "36" : lBij10.Text = "3" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "45" Then : lbTel4.Text = "46" : lBij10.Text = "3" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "37" Then : lbTel4.Text = "38" : lSomE1.Text = "3" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "47" Then : lbTel4.Text = "48" : lSomE1.Text = "3" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "39" Then : lbTel4.Text = "41" : lSomE2.Text = "3" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "49" Then : lbTel4.Text = "51" : lSomE2.Text = "3" : goed3b.Visible = True : goedx.Visible = True

            ' dubbele sommen

        ElseIf lbTel5.Text = "7" Then : lbTel5.Text = "8" : lbStap4.Text = "3" : goed1c.Visible = True


        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            lbSom3.Text = "3"
            E2.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "16" Then : lbTel5.Text = "17" : lbStap2.Text = "3" : goed2c.Visible = True
        ElseIf lbTel5.Text = "46" Then : lbTel5.Text = "47" : lbStap2.Text = "3" : goed2c.Visible = True
        ElseIf lbTel5.Text = "111" Then : lbTel5.Text = "112" : lbStap2.Text = "3" : goed1c.Visible = True
        ElseIf lbTel5.Text = "131" Then : lbTel5.Text = "132" : lbStap2.Text = "3" : goed1c.Visible = True
        ElseIf lbTel5.Text = "146" Then : lbTel5.Text = "147" : lbStap2.Text = "3" : goed2c.Visible = True
        ElseIf lbTel5.Text = "151" Then : lbTel5.Text = "152" : lbStap2.Text = "3" : goed1c.Visible = True
        ElseIf lbTel5.Text = "171" Then : lbTel5.Text = "172" : lbStap2.Text = "3" : goed1c.Visible = True

        ElseIf lbTel5.Text = "17" Then : lbTel5.Text = "18" : lbStap4.Text = "3" : goed1c.Visible = True
        ElseIf lbTel5.Text = "22" Then : lbTel5.Text = "23" : lbStap4.Text = "3" : goed2c.Visible = True
        ElseIf lbTel5.Text = "87" Then : lbTel5.Text = "88" : lbStap4.Text = "3" : goed1c.Visible = True
        ElseIf lbTel5.Text = "117" Then : lbTel5.Text = "118" : lbStap4.Text = "3" : goed1c.Visible = True
        ElseIf lbTel5.Text = "167" Then : lbTel5.Text = "168" : lbStap4.Text = "3" : goed1c.Visible = True
        ElseIf lbTel5.Text = "192" Then : lbTel5.Text = "193" : lbStap4.Text = "3" : goed2c.Visible = True
        ElseIf lbTel5.Text = "197" Then : lbTel5.Text = "198" : lbStap4.Text = "3" : goed1c.Visible = True

        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            lbSom3.Text = "3"
            E4.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            lbSom3.Text = "3"
            E5.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "89" Then
            lbTel5.Text = "90"
            lbSom3.Text = "3"
            E18.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "119" Then
            lbTel5.Text = "120"
            lbSom3.Text = "3"
            E24.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "169" Then
            lbTel5.Text = "170"
            lbSom3.Text = "3"
            E34.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "194" Then
            lbTel5.Text = "195"
            lbSom3.Text = "3"
            E39.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "199" Then
            lbTel5.Text = "200"
            lbSom3.Text = "3"
            E40.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True

            'uitrekenen (6...)

        ElseIf lbTel6.Text = "2" Then : lbTel6.Text = "3" : lbSom6.Text = "13" : Is2.Text = "13" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then : lbTel6.Text = "5" : lbSom6.Text = "13" : Is4.Text = "13" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "5" Then : lbTel6.Text = "6" : lbSom6.Text = "13" : Is5.Text = "13" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then : lbTel6.Text = "19" : lbSom6.Text = "13" : Is18.Text = "13" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "24" Then : lbTel6.Text = "25" : lbSom6.Text = "13" : Is24.Text = "13" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "34" Then : lbTel6.Text = "35" : lbSom6.Text = "13" : Is34.Text = "13" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "39" Then : lbTel6.Text = "40" : lbSom6.Text = "13" : Is39.Text = "13" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "40" Then : lbTel6.Text = "41" : lbSom6.Text = "13" : Is40.Text = "13" : goed2c.Visible = True : goedx.Visible = True

        Else
            fout = True
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If

        ' This line runs after the whole chain and plays only for right answers, and only
        ' when aan is visible. Assigning URL starts playback while the player's
        ' autoStart setting is on, which is its default.
        If aan.Visible = True And Not fout Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
    End Sub

End Class
