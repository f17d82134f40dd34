' Handles a click on the Klik2 button as the answer "2" in a stepwise subtraction exercise whose
' progress is held as text in the labels lbTel1 to lbTel7. The handler tests those labels in a
' fixed order, and the first one whose text equals a listed step value wins. That step writes "2"
' into one answer box, moves the label's text to the next step value and shows tick labels, and
' some steps also restyle the Geel and paars controls. When no listed value matches, error labels
' are shown and the method returns before the sound step.
Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One click advances at most one counter, because the If/ElseIf chain stops at the first
    ''' match. For example, with lbTel1 at "23" only the lbTel1 step runs, and a matching value in
    ''' lbTel2 to lbTel7 stays unchanged until a later click.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click

        'Aftrekken eenheden   
        'kolom1(eenheden)
        If lbTel1.Text = "23" Then
            ' The counter is moved on inside the step. With lbTel1 now "24", a second Klik2 click
            ' finds no lbTel1 entry for "24" and goes on to test the other counters.
            lbTel1.Text = "24"
            af.Text = "2"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "25" Then 'stuursom geen doorwisseling
            lbTel1.Text = "26"
            aftrekker.Text = "2"
            goed1a.Visible = True
            Geel7.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue
            Geel7.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            af.Text = "2"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "75" Then 'stuursom geen doorwisseling
            lbTel1.Text = "76"
            aftrekker.Text = "2"
            goed1a.Visible = True
            Geel3.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True
            'Aftrekken planetentafel verschil eenheden    
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            verschil.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            ' The counter jumps from 38 to 41. No branch here tests lbTel1 for "39", "40" or "41",
            ' so later Klik2 clicks pass over lbTel1 and test the other counters.
            lbTel1.Text = "41"
            verschilE.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "86" Then
            lbTel1.Text = "87"
            verschil.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "88" Then
            lbTel1.Text = "91"
            verschilE.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "96" Then
            lbTel1.Text = "97"
            verschil.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "98" Then
            lbTel1.Text = "101"
            verschilE.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

            ''kolom2(tientallen)
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            afE.Text = "2"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            E1.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30"
            E2.Text = "2"
            goed1a.Visible = True
            Geel7.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue
            Geel7.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75"
            afE.Text = "2"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "78" Then
            lbTel2.Text = "79"
            E1.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "79" Then
            lbTel2.Text = "80"
            E2.Text = "2"
            goed1a.Visible = True
            Geel3.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True
            'Aftrekken planetentafel verschil tientallen    
        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            verschil0.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            verschil0.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "100" Then
            lbTel2.Text = "101"
            verschil0.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

            ''kolom3(Honderdtallen)
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            af.Text = "2"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            aftrekker.Text = "2"
            goed1a.Visible = True
            Geel7.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue
            Geel7.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            afE.Text = "2"
            goed2a.Visible = True

        ElseIf lbTel3.Text = "78" Then
            lbTel3.Text = "79"
            E1.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "79" Then

            lbTel3.Text = "80"
            E2.Text = "2"
            goed1a.Visible = True
            Geel5.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel5.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then

            ' "66" and "68" fill verschil and then verschilE, and the second step jumps the
            ' counter from 68 to 71.
            lbTel3.Text = "67"
            verschil.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "68" Then
            lbTel3.Text = "71"
            verschilE.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "78" Then

            lbTel3.Text = "79"
            E1.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "79" Then

            lbTel3.Text = "80"
            E2.Text = "2"

            goed1a.Visible = True
            Geel5.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel5.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            paars3.BorderStyle = BorderStyle.FixedSingle
            paars4.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True
            'Aftrekken planetentafel verschil tientallen honderdtallen   

        ElseIf lbTel3.Text = "20" Then
            ' "20" fills the tens/hundreds difference box verschil0 and shows goed3a.
            lbTel3.Text = "21"
            verschil0.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

            ''over drie splitsen       
            ''eindeten van berekeningen           
        ElseIf lbTel4.Text = "12" Then

            lbTel4.Text = "13"
            splits2a1.Text = "2"
            spl24.Visible = False
            goed2b.Visible = True
            goedx.Visible = True
            'Planetentafel  

        ElseIf lbTel4.Text = "15" Then

            lbTel4.Text = "16"
            aftrekker2a.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True

            'planetentafel eerste aftrekker is tiental 
        ElseIf lbTel4.Text = "20-" Then

            lbTel4.Text = "21"
            verschil2a3.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "23" Then

            lbTel4.Text = "24"
            splits2a2.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True

            'Planetentafel  

        ElseIf lbTel4.Text = "26" Then

            lbTel4.Text = "27"
            verschil2a1.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
            'Planetentafel  

        ElseIf lbTel4.Text = "28" Then

            lbTel4.Text = "29"
            verschilE2a.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
            'Planetentafel  

        ElseIf lbTel4.Text = "30" Then

            ' The counter becomes "30-", which no lbTel4 branch in this handler tests. Further
            ' Klik2 clicks therefore pass over lbTel4 and test lbTel5 to lbTel7.
            lbTel4.Text = "30-"
            aftrekkerE2a.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
            'Planetentafel 
        ElseIf lbTel4.Text = "33" Then

            lbTel4.Text = "34"
            splits2a2.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
            'Planetentafel  

        ElseIf lbTel4.Text = "36" Then

            lbTel4.Text = "37"
            verschil2a1.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
            'Planetentafel  

        ElseIf lbTel4.Text = "38" Then

            lbTel4.Text = "39"
            verschilE2a.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
            'Planetentafel  

        ElseIf lbTel4.Text = "40" Then

            ' As with "30-", the new text "40-" matches no lbTel4 branch here.
            lbTel4.Text = "40-"
            aftrekkerE2a.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
            'Planetentafel 

            ''Gevallen van eenheden over drie splitsen naar honderdtallen 
            ''Aftrekkers 1 komen van het tiental
        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            aftrekker2a.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
            'Planetentafel 
        ElseIf lbTel5.Text = "39" Then
            lbTel5.Text = "41"
            verschilE2b1.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True
            'Planetentafel 
            'Verschillen 1 
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            verschil2a1.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" Then
            lbTel5.Text = "27"
            verschil2b2.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
            'Aftrekkers 2 hebben hun oorsprong in het eerste getal
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            aftrekker2b1.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True

            '' Planetentafels van honderdtallen 

        ElseIf lbTel6.Text = "3" Then

            lbTel6.Text = "4"
            verschil1b.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
            'Planetentafel  
        ElseIf lbTel6.Text = "8" Then

            ' Jumps from 8 to 11 and writes "12" into v1. The lbTel7 step "1-" writes the same
            ' text into v1, so either path leaves v1 the same.
            lbTel6.Text = "11"
            verschilE2b.Text = "2"
            v1.Text = "12"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then

            lbTel6.Text = "13"
            aftrekker1b.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
            'Planetentafel  
        ElseIf lbTel6.Text = "13" Then

            lbTel6.Text = "14"
            verschil1b.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "16" Then

            lbTel6.Text = "17"
            aftrekkerE2b.Text = "2"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "18" Then

            lbTel6.Text = "21"
            verschilE2b.Text = "2"
            v2.Text = "12"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then

            lbTel6.Text = "24"
            verschil1b.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True

            'Planetentafel 

        ElseIf lbTel6.Text = "28" Then

            lbTel6.Text = "31"
            verschilE2b.Text = "2"
            v3.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "192" Then

            lbTel6.Text = "193"
            aftrekker1b.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "196" Then

            lbTel6.Text = "197"
            aftrekkerE2b.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "232" Then

            lbTel6.Text = "233"
            aftrekker1b.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "236" Then

            lbTel6.Text = "237"
            aftrekkerE2b.Text = "2"
            goed2c.Visible = True

            'planetetentafel honderdtallen aftrekkers van het tiental 
        ElseIf lbTel6.Text = "32" Then

            lbTel6.Text = "33"
            aftrekker1b.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "37" Then

            lbTel6.Text = "38"
            aftrekkerE2b.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "162" Then

            lbTel6.Text = "163"
            aftrekker1b.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "167" Then

            lbTel6.Text = "168"
            aftrekkerE2b.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "202" Then

            lbTel6.Text = "203"
            aftrekker1b.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "207" Then

            lbTel6.Text = "208"
            aftrekkerE2b.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "352" Then

            lbTel6.Text = "353"
            aftrekker1b.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "357" Then

            lbTel6.Text = "358"
            aftrekkerE2b.Text = "2"
            goed1c.Visible = True
            'Verschillen 1 
        ElseIf lbTel6.Text = "43" Then

            lbTel6.Text = "44"
            verschil1b.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "48" Then

            ' For example, "48" becomes "51" and v5 gets "12", the same text the lbTel7 step "5+"
            ' puts in v5.
            lbTel6.Text = "51"
            verschilE2b.Text = "2"
            v5.Text = "12"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "63" Then

            lbTel6.Text = "64"
            verschil1b.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "68" Then

            lbTel6.Text = "71"
            verschilE2b.Text = "2"
            v7.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "113" Then

            lbTel6.Text = "114"
            verschil1b.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "118" Then

            lbTel6.Text = "121"
            verschilE2b.Text = "2"
            v12.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "123" Then

            lbTel6.Text = "124"
            verschil1b.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "128" Then

            lbTel6.Text = "131"
            verschilE2b.Text = "2"
            v13.Text = "12"
            goed3c.Visible = True
            goedx.Visible = True
            'Verschillen 1  
        ElseIf lbTel6.Text = "213" Then

            lbTel6.Text = "214"
            verschil1b.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "218" Then

            lbTel6.Text = "221"
            verschilE2b.Text = "2"
            v22.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "223" Then

            lbTel6.Text = "224"
            verschil1b.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "228" Then

            lbTel6.Text = "231"
            verschilE2b.Text = "2"
            v23.Text = "12"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "363" Then

            lbTel6.Text = "364"
            verschil1b.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "368" Then

            lbTel6.Text = "371"
            verschilE2b.Text = "2"
            v37.Text = "12"
            goed3c.Visible = True
            goedx.Visible = True

            ''laatste kolom
        ElseIf lbTel7.Text = "1-" Then
            lbTel7.Text = "2"
            verschil2c.Text = "2"
            v1.Text = "12"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "2+" Then
            ' "2+" becomes "3", and "3" is itself a listed step. A further Klik2 click with lbTel7
            ' at "3" therefore fills verschil2c again and writes "2" into v3.
            lbTel7.Text = "3"
            verschil2c.Text = "2"
            v2.Text = "12"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" Then
            ' Each lbTel7 step rewrites verschil2c. Which v box gets "2" or "12" depends on the
            ' counter, and the text matches what the related lbTel6 step writes into the same box.
            lbTel7.Text = "4"
            verschil2c.Text = "2"
            v3.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5+" Then
            lbTel7.Text = "6"
            verschil2c.Text = "2"
            v5.Text = "12"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "8"
            verschil2c.Text = "2"
            v7.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" Then 'invulwaarden zijn op volgorde nodig

            lbTel7.Text = "13"
            verschil2c.Text = "2"
            v12.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "13+" Then 'invulwaarden zijn op volgorde nodig

            lbTel7.Text = "14"
            verschil2c.Text = "2"
            v13.Text = "12"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22" Then
            lbTel7.Text = "23"
            verschil2c.Text = "2"
            v22.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "23+" Then 'invulwaarden zijn op volgorde nodig
            lbTel7.Text = "24"
            verschil2c.Text = "2"
            v23.Text = "12"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "37+" Then 'invulwaarden zijn op volgorde nodig
            lbTel7.Text = "38"
            verschil2c.Text = "2"
            v37.Text = "12"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            ' Leaving here skips the sound block below, so only a matched step can play the sound.
            Exit Sub

        End If

        ' Runs after every click whose answer matched a listed step; the error branch exits first. Setting URL
        ' loads the file, and with the player's default autoStart it starts playing at once. The
        ' path is a fixed absolute path.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If

    End Sub
End Class
