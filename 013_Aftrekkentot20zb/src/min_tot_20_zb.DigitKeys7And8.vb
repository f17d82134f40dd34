' Handles presses of the Klik7 and Klik8 buttons. Each handler checks the Text of the labels
' lbTel1 to lbTel7 against a fixed list of values and acts on the first match. A match replaces
' that label's text with the next value, writes the pressed digit into one display label and shows
' a goed marker; some values also reveal or restyle the paars, blauw and Geel boxes. When nothing
' matches, the fout markers appear and every lbTel label keeps its text. The lbTel labels are
' state shared by both handlers: Klik8 moving lbTel6 from "171" to "172" is what lets a following
' Klik7 press match "172".
Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the 7 press as one long If/ElseIf chain over exact label texts. Each branch is keyed
    ''' on one lbTel label holding one value, so the label text acts as the only record of progress.
    ''' A matching branch must advance that label, or the same press would match again. The
    ''' comparison is a plain string equality with no numeric parsing, so a text such as "022" or
    ''' "22 " matches nothing.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        ' Labels are tested in order lbTel1, lbTel2, lbTel3 and onward, and only the first
        ' matching branch runs. If lbTel1 is "22" and lbTel2 is also "22", only the lbTel1 branch
        ' acts and lbTel2 stays at "22".
        If lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            ' Besides writing the digit into AE, this value reveals the first two paars boxes. The
            ' "32" branch below reveals five, so the count of boxes shown depends on which value
            ' matched.
            AE.Text = "7"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True

        ElseIf lbTel1.Text = "24" Then
            ' Worked case: lbTel1 at "22" plus a 7 becomes "23", and no branch here matches "23".
            ' So a second 7 at once reaches the error branch, unless a later label matches. Only
            ' from "24" does a 7 write aftrektal and show goedx.
            lbTel1.Text = "25"
            aftrektal.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            AE.Text = "7"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True

        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            aftrektal.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "83" Then
            ' Values 83 and 85 write the digit into af and aftrekker respectively. They both use
            ' goed1a, whereas the AE and aftrektal branches above use goed2a.
            lbTel1.Text = "84"
            af.Text = "7"
            goed1a.Visible = True

        ElseIf lbTel1.Text = "85" Then
            lbTel1.Text = "86"
            aftrekker.Text = "7"
            goed1a.Visible = True

            ' Recolours the seven boxes Geel3 to Geel9 to DeepSkyBlue with a 3D border. The same
            ' block, with identical properties, is repeated in the lbTel2 "89" branch.
            Geel9.BackColor = Color.DeepSkyBlue
            Geel8.BackColor = Color.DeepSkyBlue
            Geel7.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue
            Geel5.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel9.BorderStyle = BorderStyle.Fixed3D
            Geel8.BorderStyle = BorderStyle.Fixed3D
            Geel7.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            Geel5.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D

            ' Gives all seven paars boxes a single-line border. paars6 and paars7 are restyled
            ' here but never made visible by this handler.
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            paars3.BorderStyle = BorderStyle.FixedSingle
            paars4.BorderStyle = BorderStyle.FixedSingle
            paars5.BorderStyle = BorderStyle.FixedSingle
            paars6.BorderStyle = BorderStyle.FixedSingle
            paars7.BorderStyle = BorderStyle.FixedSingle

            goedx.Visible = True

        ElseIf lbTel2.Text = "22" Then
            ' The lbTel2 branches are reached only when lbTel1 holds none of 22, 24, 32, 34, 83 or
            ' 85. Unlike the lbTel1 "22" branch, this one also reveals all ten blauw boxes along
            ' with two paars boxes.
            lbTel2.Text = "23"
            AE.Text = "7"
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

        ElseIf lbTel2.Text = "27" Then
            ' This branch and the lbTel2 "37" branch show both goed1a and goedx, while the lbTel1
            ' aftrektal branches show goed2a.
            lbTel2.Text = "28"
            aftrektal.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            AE.Text = "7"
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
            paars5.Visible = True

        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            aftrektal.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            afE.Text = "7"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "88" Then
            lbTel2.Text = "89"
            ' Two 7 presses in a row are both accepted here. From "88" the first press writes E1
            ' and moves to "89", and the second press then matches "89", writes E2, moves to "90"
            ' and restyles the Geel and paars boxes.
            E1.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90"
            E2.Text = "7"
            goed1a.Visible = True

            Geel9.BackColor = Color.DeepSkyBlue
            Geel8.BackColor = Color.DeepSkyBlue
            Geel7.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue
            Geel5.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel9.BorderStyle = BorderStyle.Fixed3D
            Geel8.BorderStyle = BorderStyle.Fixed3D
            Geel7.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            Geel5.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D

            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            paars3.BorderStyle = BorderStyle.FixedSingle
            paars4.BorderStyle = BorderStyle.FixedSingle
            paars5.BorderStyle = BorderStyle.FixedSingle
            paars6.BorderStyle = BorderStyle.FixedSingle
            paars7.BorderStyle = BorderStyle.FixedSingle

            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            ' lbTel3 runs through the same pattern as lbTel1, with its own values. Its "2" branch
            ' mirrors lbTel1 "22", and its "12" branch reveals the blauw boxes like lbTel2 "32".
            lbTel3.Text = "3"
            AE.Text = "7"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True

        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            aftrektal.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            AE.Text = "7"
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
            paars5.Visible = True

        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            aftrektal.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            aftrektal.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "41" Then
            ' Besides writing the 7 into splits0a, this branch hides spl43. No other branch in
            ' this handler touches spl43.
            lbTel4.Text = "42"
            spl43.Visible = False
            splits0a.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45"
            aftrektal2a.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            splits2a1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            aftrekker2a.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "30-" Then
            lbTel4.Text = "31"
            verschil2a3.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "22" Then
            ' Consecutive states that both accept a 7. "22" writes verschil2b1 and becomes "23".
            ' The next 7 then matches "23", writes aftrektal2a and becomes "24".
            lbTel5.Text = "23"
            verschil2b1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            aftrektal2a.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "1" Then
            ' Moving lbTel6 from "1" to "2" also switches the visible panel: the btHier and raad0
            ' controls are hidden, and info1 and hulp1 to hulp4 are shown.
            lbTel6.Text = "2"
            btHier.Visible = False
            btHier1.Visible = False
            raad0.Visible = False
            raad0b.Visible = False
            info1.Visible = True
            hulp1.Visible = True
            hulp2.Visible = True
            hulp3.Visible = True
            hulp4.Visible = True

            ' Only aftrektal1b receives the 7; the other eight cells are set to empty text. That
            ' way this step starts with no leftover digits from earlier entries.
            aftrektal1b.Text = "7"
            aftrektalT2b.Text = ""
            aftrektalE2b.Text = ""
            aftrekker1b.Text = ""
            aftrekkerT2b.Text = ""
            aftrekkerE2b.Text = ""
            verschil1b.Text = ""
            verschilT2b.Text = ""
            verschilE2b.Text = ""
            goed1c.Visible = True


        ElseIf lbTel6.Text = "5" Then
            ' lbTel6 values come in pairs four apart (1 and 5, 21 and 25, 101 and 105, and so on).
            ' The first value writes aftrektal1b and the second writes aftrektalE2b. The counter
            ' has to get from the first value plus one up to the second value through presses this
            ' handler does not match.
            lbTel6.Text = "6"
            aftrektalE2b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            aftrektal1b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "25" Then
            lbTel6.Text = "26"
            aftrektalE2b.Text = "7"
            goed1c.Visible = True


        ElseIf lbTel6.Text = "101" Then
            lbTel6.Text = "102"
            aftrektal1b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "105" Then
            lbTel6.Text = "106"
            aftrektalE2b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "131" Then
            lbTel6.Text = "132"
            aftrektal1b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "135" Then
            lbTel6.Text = "136"
            aftrektalE2b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "231" Then
            lbTel6.Text = "232"
            aftrektal1b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "235" Then
            lbTel6.Text = "236"
            aftrektalE2b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "291" Then
            lbTel6.Text = "292"
            aftrektal1b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "295" Then
            lbTel6.Text = "296"
            aftrektalE2b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "301" Then
            lbTel6.Text = "302"
            aftrektal1b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "305" Then
            lbTel6.Text = "306"
            aftrektalE2b.Text = "7"
            goed1c.Visible = True


        ElseIf lbTel6.Text = "182" Then
            ' Cross-handler example: a Klik8 press at "181" sets lbTel6 to "182". A 7 pressed next
            ' then matches here, writes aftrekker1b, shows goed2c and sets "183". The same
            ' hand-off happens from Klik8 "171" to the "172" branch below.
            lbTel6.Text = "183"
            aftrekker1b.Text = "7"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "186" Then
            lbTel6.Text = "187"
            aftrekkerE2b.Text = "7"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "222" Then
            lbTel6.Text = "223"
            aftrekker1b.Text = "7"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "226" Then
            lbTel6.Text = "227"
            aftrekkerE2b.Text = "7"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "172" Then
            lbTel6.Text = "173"
            aftrekker1b.Text = "7"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "177" Then
            lbTel6.Text = "178"
            aftrekkerE2b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "212" Then
            lbTel6.Text = "213"
            aftrekker1b.Text = "7"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "217" Then
            lbTel6.Text = "218"
            aftrekkerE2b.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "353" Then
            ' This branch and the "358" branch below are the only lbTel6 branches in this handler
            ' that also show goedx.
            lbTel6.Text = "354"
            verschil1b.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "358" Then
            ' The counter jumps from "358" to "361", skipping 359 and 360. The 7 is written to
            ' both verschilE2b and v36.
            lbTel6.Text = "361"
            verschilE2b.Text = "7"
            v36.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "36" Then
            ' lbTel7 is tested only after every lbTel1 to lbTel6 value has failed. Like the "358"
            ' branch, this branch also puts the 7 into v36.
            lbTel7.Text = "37"
            verschil2c.Text = "7"
            v36.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True

        Else
            ' No label held a value that accepts a 7. All four fout markers are shown and the
            ' handler returns before the sound check, leaving every lbTel text unchanged, so the
            ' next press is judged against the same state.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            Exit Sub

        End If
        ' Runs after a correct branch only, so every right press sets the same sound
        ' while aan is visible. Assigning URL to the Windows Media Player control loads the file,
        ' and with the default autoStart setting playback begins at once.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

    ' //////////////////////// ( 8 )  //////////////////////////////

    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        ' Handles the 8 press using the same first-match chain and shared lbTel labels as Klik7.
        ' The value lists differ: for example, lbTel1 accepts an 8 at "2", "4", "92" and "94",
        ' none of which the 7 handler matches for lbTel1.
        If lbTel1.Text = "2" Then
            ' At "2" the 8 goes into AE and three paars boxes are revealed. At "92" below, six are
            ' revealed.
            lbTel1.Text = "3"
            AE.Text = "8"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True

        ElseIf lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            aftrektal.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            AE.Text = "8"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True
            paars6.Visible = True

        ElseIf lbTel1.Text = "94" Then
            lbTel1.Text = "95"
            aftrektal.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            ' As in the 7 handler, the lbTel2 branches that fill AE reveal all ten blauw boxes as
            ' well as paars boxes, here three of them.
            lbTel2.Text = "3"
            AE.Text = "8"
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

        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            aftrektal.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            AE.Text = "8"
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
            paars5.Visible = True
            paars6.Visible = True

        ElseIf lbTel2.Text = "97" Then
            lbTel2.Text = "98"
            aftrektal.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "82" Then
            ' The lbTel3 "82" branch reveals four paars boxes without any blauw boxes. The "92"
            ' branch reveals all ten blauw boxes plus four paars boxes.
            lbTel3.Text = "83"
            AE.Text = "8"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True

        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "85"
            aftrektal.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "92" Then
            lbTel3.Text = "93"
            AE.Text = "8"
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

        ElseIf lbTel3.Text = "97" Then
            lbTel3.Text = "98"
            aftrektal.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "97" Then
            lbTel3.Text = "98"
            aftrektal.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            ' From "1" the 8 goes into splits0a and lbTel4 becomes "2". Unlike the Klik7 "41"
            ' branch, spl43 is left as it is.
            lbTel4.Text = "2"
            splits0a.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            aftrektal2a.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            verschil2b1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "33" Then
            ' Two 8 presses in a row are accepted: "32" writes verschil2b1 and becomes "33", then
            ' "33" writes aftrektal2a. The second press also puts "?" into aftrekker2a.
            lbTel5.Text = "34"
            aftrektal2a.Text = "8"
            aftrekker2a.Text = "?"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "51" Then
            ' Same paired pattern as the 7 handler, four apart (51 and 55, 71 and 75, and so on).
            ' The lower value fills aftrektal1b and the higher fills aftrektalE2b, each showing
            ' goed1c.
            lbTel6.Text = "52"
            aftrektal1b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "55" Then
            lbTel6.Text = "56"
            aftrektalE2b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "71" Then
            lbTel6.Text = "72"
            aftrektal1b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "75" Then
            lbTel6.Text = "76"
            aftrektalE2b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "111" Then
            lbTel6.Text = "112"
            aftrektal1b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "115" Then
            lbTel6.Text = "116"
            aftrektalE2b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "121" Then
            lbTel6.Text = "122"
            aftrektal1b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "125" Then
            lbTel6.Text = "126"
            aftrektalE2b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "171" Then
            lbTel6.Text = "172"
            aftrektal1b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "175" Then
            lbTel6.Text = "176"
            aftrektalE2b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "181" Then
            ' Leaves lbTel6 at "182", the value the Klik7 handler accepts next to write a 7 into
            ' aftrekker1b.
            lbTel6.Text = "182"
            aftrektal1b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "185" Then
            ' Leaves lbTel6 at "186", which the Klik7 handler matches to write a 7 into
            ' aftrekkerE2b.
            lbTel6.Text = "186"
            aftrektalE2b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "331" Then
            lbTel6.Text = "332"
            aftrektal1b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "335" Then
            lbTel6.Text = "336"
            aftrektalE2b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "341" Then
            lbTel6.Text = "342"
            aftrektal1b.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "345" Then
            lbTel6.Text = "346"
            aftrektalE2b.Text = "8"
            goed1c.Visible = True

        Else
            ' Same failure path as the 7 handler: the four fout markers appear, no label advances,
            ' and the early exit skips the sound.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            Exit Sub

        End If
        ' Same sound for every correct press while aan is visible.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

End Class
