' Handles a click on Klik5 as one answer in a stepped exercise whose progress lives in the texts
' of the labels lbTel1 to lbTel7. The labels are tested in a fixed order, lbTel1 first, and the
' first label whose text equals a listed value picks the branch. That branch moves the label to
' its next step value, writes "5" into one answer field, shows one or more goed marks and
' sometimes reveals or restyles helper controls. When no label holds a listed value, the fout
' marks appear and the handler returns before the sound step. Apart from those label texts, the
' only state read is aan.Visible.
Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' Each test is an exact string comparison, so "6" matches but "06" or " 6" would not. Only
        ' the first true test in the chain runs. For example, when lbTel1 is "6", the lbTel3 "6"
        ' branch further down is never reached in that click, whatever lbTel3 holds.
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            verschil.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "8" Then
            ' The counter jumps from "8" to "11", not to "9". Because "11" is not a value tested
            ' for lbTel1, a second Klik5 click at this step falls through to the other counters
            ' and, if none of them match, ends in the fout branch.
            lbTel1.Text = "11"
            verschilE.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "12" Then
            ' Besides the goed2a mark, this step reveals paars1 to paars4. paars5 keeps whatever
            ' visibility it already had.
            lbTel1.Text = "13"
            AE.Text = "5"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True

        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            aftrektal.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            af.Text = "5"
            goed1a.Visible = True

        ElseIf lbTel1.Text = "35" Then
            ' The Geel3 to Geel7 controls get a DeepSkyBlue fill and a 3D border, while paars1 to
            ' paars5 get a single border. The same block is repeated unchanged in the lbTel2 "39"
            ' and lbTel3 "19" branches, so any change to it has to be made in all three.
            lbTel1.Text = "36"
            aftrekker.Text = "5"
            goed1a.Visible = True
            Geel7.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel6.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel5.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel4.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel3.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            paars1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            ' Performs the same updates as the "6" branch, on a counter value twenty higher: "26"
            ' to "27" mirrors "6" to "7", and "28" to "31" below mirrors "8" to "11".
            lbTel1.Text = "27"
            verschil.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "31"
            verschilE.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True

            '*********************************************************************************cTel2
        ElseIf lbTel2.Text = "10" Then
            ' lbTel2 is tested only when lbTel1 matched none of its values above, so a stale
            ' lbTel1 value that happens to be listed would block every lbTel2 step.
            lbTel2.Text = "11"
            verschil0.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            ' Fills the same AE field as the lbTel1 "12" branch, but this step also shows blauw1
            ' to blauw10 alongside paars1 to paars4.
            AE.Text = "5"
            goed2a.Visible = True
            blauw1.Visible = True
            blauw2.Visible = True
            blauw3.Visible = True
            blauw4.Visible = True
            blauw5.Visible = True
            blauw6.Visible = True
            blauw7.Visible = True
            blauw8.Visible = True
            blauw9.Visible = True
            blauw10.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True

        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            aftrektal.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            afE.Text = "5"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "38" Then
            ' The "38" and "39" steps are consecutive. This branch leaves lbTel2 at "39", so the
            ' next Klik5 click matches the branch below and fills E2. Each click runs only one of
            ' the two because the chain is ElseIf. lbTel3 "18" and "19" work the same way.
            lbTel2.Text = "39"
            E1.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "39" Then
            lbTel2.Text = "40"
            E2.Text = "5"
            goed1a.Visible = True
            Geel7.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel6.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel5.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel4.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel3.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            paars1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            goedx.Visible = True

        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            verschil0.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True

            '*********************************************************************************cTel3
        ElseIf lbTel3.Text = "62" Then
            ' lbTel3 repeats several lbTel1 and lbTel2 steps under other values. Its "6" and "8"
            ' branches further down are reached only when lbTel1 and lbTel2 match nothing.
            lbTel3.Text = "63"
            AE.Text = "5"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True

        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            aftrektal.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            AE.Text = "5"
            goed2a.Visible = True
            blauw1.Visible = True
            blauw2.Visible = True
            blauw3.Visible = True
            blauw4.Visible = True
            blauw5.Visible = True
            blauw6.Visible = True
            blauw7.Visible = True
            blauw8.Visible = True
            blauw9.Visible = True
            blauw10.Visible = True
            paars1.Visible = True
            paars2.Visible = True

        ElseIf lbTel3.Text = "77" Then
            lbTel3.Text = "78"
            aftrektal.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "14" Then
            ' This test comes after "77" although its value is lower. The order among lbTel3 tests
            ' cannot change the outcome, since a label holds one text, but the order across
            ' different counters does.
            lbTel3.Text = "15"
            afE.Text = "5"
            goed2a.Visible = True

        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            E1.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
            E2.Text = "5"
            goed1a.Visible = True
            Geel7.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel6.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel5.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel4.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel3.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            paars1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            goedx.Visible = True

        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            verschil.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "11"
            verschilE.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
            '--------------------------------------------------------------------------------------- cTel4
        ElseIf lbTel4.Text = "2" Then
            ' lbTel4 "2" is tested before lbTel6 "2", so when both labels hold "2" this branch
            ' wins. spl53 is hidden in the same click that fills splits2a1.
            lbTel4.Text = "3"
            splits2a1.Text = "5"
            spl53.Visible = False
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            aftrekker2a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "10-" Then
            ' The value matched is the literal text "10-", sign included. A label holding "10"
            ' does not reach this branch and falls on to the later counters.
            lbTel4.Text = "11"
            verschil2a3.Text = "5"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            ' spl32 is hidden in the same click that fills splits0a, just as spl53 is hidden in
            ' the lbTel4 "2" step.
            spl32.Visible = False
            splits0a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35"
            aftrektal2a.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True

            '--------------------------------------------------------------------------------------- cTel5
        ElseIf lbTel5.Text = "24" Then
            ' Writes the same aftrekker2a field as the lbTel4 "5" step, but shows goed2b instead
            ' of goed1b.
            lbTel5.Text = "25"
            aftrekker2a.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "29" Then
            ' Skips "30", as the other verschilE steps skip values: "29" goes straight to "31".
            lbTel5.Text = "31"
            verschilE2b1.Text = "5"
            goed3b.Visible = True
            goedx.Visible = True

            '--------------------------------------------------------------------------------------- cTel6
        ElseIf lbTel6.Text = "2" Then
            lbTel6.Text = "3"
            ' The aftrekker steps of lbTel6 come in pairs four or five apart, such as "2" and "6"
            ' or "72" and "77". The lower value fills aftrekker1b and the higher one fills
            ' aftrekkerE2b, and each moves the counter up by one.
            aftrekker1b.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            aftrekkerE2b.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            aftrekker1b.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "28"
            aftrekkerE2b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "41" Then
            lbTel6.Text = "42"
            ' The aftrektal steps pair up the same way, always four apart: "41" fills aftrektal1b
            ' and "45" fills aftrektalE2b. Most lbTel6 steps show a single goed mark and no goedx;
            ' only the verschil steps further down also show goedx.
            aftrektal1b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "45" Then
            lbTel6.Text = "46"
            aftrektalE2b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "61" Then
            lbTel6.Text = "62"
            aftrektal1b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "65" Then
            lbTel6.Text = "66"
            aftrektalE2b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "91" Then
            lbTel6.Text = "92"
            aftrektal1b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "95" Then
            lbTel6.Text = "96"
            aftrektalE2b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "191" Then
            lbTel6.Text = "192"
            aftrektal1b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "195" Then
            lbTel6.Text = "196"
            aftrektalE2b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "201" Then
            lbTel6.Text = "202"
            aftrektal1b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "205" Then
            lbTel6.Text = "206"
            aftrektalE2b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "241" Then
            lbTel6.Text = "242"
            aftrektal1b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "245" Then
            lbTel6.Text = "246"
            aftrektalE2b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "52" Then
            lbTel6.Text = "53"
            aftrekker1b.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "56" Then
            lbTel6.Text = "57"
            aftrekkerE2b.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "382" Then
            lbTel6.Text = "383"
            aftrekker1b.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "386" Then
            lbTel6.Text = "387"
            aftrekkerE2b.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "72" Then
            lbTel6.Text = "73"
            aftrekker1b.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "77" Then
            lbTel6.Text = "78"
            aftrekkerE2b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "372" Then
            lbTel6.Text = "373"
            aftrekker1b.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "377" Then
            lbTel6.Text = "378"
            aftrekkerE2b.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "233" Then
            lbTel6.Text = "234"
            verschil1b.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "238" Then
            ' Setting the counter to "241" lands on a value this chain tests (the aftrektal1b
            ' branch above). The next Klik5 click therefore runs that branch, moving the counter
            ' to "242".
            lbTel6.Text = "241"
            verschilE2b.Text = "5"
            ' v24 is set to "15" here and again in the lbTel7 "24+" branch. Likewise, v34 is set
            ' in the "338" and "34+" branches, and v40 (to "5") in the "398" and "40" branches.
            v24.Text = "15"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "333" Then
            lbTel6.Text = "334"
            verschil1b.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "338" Then
            lbTel6.Text = "341"
            verschilE2b.Text = "5"
            v34.Text = "15"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "393" Then
            lbTel6.Text = "394"
            verschil1b.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "398" Then
            lbTel6.Text = "401"
            verschilE2b.Text = "5"
            v40.Text = "5"
            goed3c.Visible = True
            goedx.Visible = True

            '--------------------------------------------------------------------------------------- cTel7 
        ElseIf lbTel7.Text = "24+" Then
            ' lbTel7 is tested last, and its "24+" and "34+" values include a trailing plus in the
            ' text. These steps therefore run only when no earlier counter matches.
            lbTel7.Text = "25"
            verschil2c.Text = "5"
            v24.Text = "15"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "34+" Then
            lbTel7.Text = "35"
            verschil2c.Text = "5"
            v34.Text = "15"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "40" Then
            lbTel7.Text = "41"
            verschil2c.Text = "5"
            v40.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' No counter held a listed value, so the fout marks appear and no counter changes. The
            ' pending step stays as it was, and a later click that matches it still goes through
            ' normally.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            ' Exit Sub keeps this branch away from the audio.URL assignment below; without it, the
            ' same sound would play after a wrong answer.
            Exit Sub
        End If
        ' This runs after every correct click. The visibility of aan is the sound-on
        ' switch. The file path is absolute, so the sound plays only where that file exists.
        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed2.wav")
    End Sub
End Class
