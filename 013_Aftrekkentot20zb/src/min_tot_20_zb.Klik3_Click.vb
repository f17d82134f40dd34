' Handles a click on Klik3 by treating the digit 3 as the input for whichever step is currently
' active on the form. The step is kept as text in the counter labels lbTel1 to lbTel7. The handler
' finds the first label whose text equals one of its listed step values, writes "3" into the text
' control tied to that step, moves that label on to the next step and shows the matching goed
' indicators; some steps also recolour a run of Geel controls or reveal extra controls. If no
' listed value matches, the fout indicators appear and nothing else changes. After any match a
' sound is played when aan is visible.
Imports System.Data.SqlServerCe

Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The labels are tested strictly in the order lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6,
    ''' lbTel7, and only the first matching branch runs. A later label is looked at only when every
    ''' earlier test failed, so if lbTel1 shows "5" while lbTel2 shows "4", only the lbTel1 step is
    ''' served. All tests are exact string comparisons, so "10" and "10-" are different steps.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        ' Trace: with lbTel1 showing "3", one click sets lbTel1 to "4", writes "3" into af.Text
        ' and shows goed1a. Because aan may be visible, the sound block at the end can then run as
        ' well.
        If lbTel1.Text = "3" Then
            ' Moving the counter on inside the branch means a second click on Klik3 no longer
            ' matches this step. "4" is not a listed lbTel1 value, so the next click drops through
            ' to the later labels or to the error branch.
            lbTel1.Text = "4"
            af.Text = "3"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            aftrekker.Text = "3"
            goed1a.Visible = True
            ' reeks met verbinding:
            Geel8.BackColor = Color.DeepSkyBlue
            Geel7.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue
            ' Fixed3D is given to the same three Geel controls that were just coloured
            ' DeepSkyBlue, so colour and border mark one contiguous run: 8, 7 and 6 here.
            Geel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            ' The paars controls get FixedSingle rather than Fixed3D, so they keep a flat border
            ' while the highlighted Geel run looks raised.
            paars1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            ' Unlike step "3", which shows only goed1a, this step also reveals goedx. goedx
            ' appears in most branches below but not in all of them.
            goedx.Visible = True

        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            ' At lbTel1 step "72", only paars1 and paars2 are made visible here; paars3 is left as
            ' it was.
            AE.Text = "3"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True

        ElseIf lbTel1.Text = "74" Then
            ' Step "74" writes into aftrektal. It follows "72" in this sequence, but the counter
            ' only reaches "74" if something other than this handler advances it past "73".
            lbTel1.Text = "75"
            aftrektal.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "43" Then
            ' Steps "43" to "48" repeat the pattern of "3" to "5" on the same controls. The
            ' difference at "45" is that the highlighted run is Geel6, Geel5 and Geel4 instead of
            ' Geel8, Geel7 and Geel6.
            lbTel1.Text = "44"
            af.Text = "3"
            goed1a.Visible = True

        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            aftrekker.Text = "3"
            goed1a.Visible = True
            ' reeks met verbinding:
            Geel6.BackColor = Color.DeepSkyBlue
            Geel5.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            paars1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            goedx.Visible = True

        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            ' Steps "46" and "56" both write into verschil and show goed2a. Each moves the counter
            ' on by exactly one.
            verschil.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "48" Then
            ' This click moves the counter from "48" straight to "51", so this handler never
            ' leaves lbTel1 at "49" or "50". Step "58" below likewise jumps to "61".
            lbTel1.Text = "51"
            verschilE.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "56" Then
            lbTel1.Text = "57"
            verschil.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "58" Then
            lbTel1.Text = "61"
            verschilE.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
            ' reeks 2
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            afE.Text = "3"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            E1.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            ' Step "9" follows "8" directly, so two clicks on Klik3 in a row fill E1 and then E2.
            ' The second click also highlights Geel8, Geel7 and Geel6.
            E2.Text = "3"
            goed1a.Visible = True
            ' reeks met verbinding:
            Geel8.BackColor = Color.DeepSkyBlue
            Geel7.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue
            Geel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            paars1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            goedx.Visible = True

        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            AE.Text = "3"
            goed2a.Visible = True
            ' At lbTel2 step "72", all ten blauw controls are revealed together with paars1 and
            ' paars2. The lbTel1 step with the same number reveals only the two paars controls.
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

        ElseIf lbTel2.Text = "77" Then
            lbTel2.Text = "78"
            aftrektal.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            afE.Text = "3"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "48" Then
            ' Steps "44" to "50" mirror "4" to "10" one sequence further on. At "49" the
            ' highlighted run is Geel6, Geel5 and Geel4 instead of Geel8, Geel7 and Geel6.
            lbTel2.Text = "49"
            E1.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "49" Then
            lbTel2.Text = "50"
            E2.Text = "3"
            goed1a.Visible = True
            ' reeks met verbinding:
            Geel6.BackColor = Color.DeepSkyBlue
            Geel5.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            paars1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            goedx.Visible = True

        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            ' Both "50" and "60" write verschil0 and show goed3a. Each advances the counter by
            ' one.
            verschil0.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            verschil0.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
            ' reeks 3
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            af.Text = "3"
            goed1a.Visible = True

        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            aftrekker.Text = "3"
            goed1a.Visible = True
            ' reeks met verbinding:
            Geel4.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            paars1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            goedx.Visible = True

        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            af.Text = "3"
            goed1a.Visible = True

        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            aftrekker.Text = "3"
            goed1a.Visible = True
            ' reeks met verbinding:
            Geel5.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            paars1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            goedx.Visible = True

        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            afE.Text = "3"
            goed2a.Visible = True

        ElseIf lbTel3.Text = "58" Then
            lbTel3.Text = "59"
            E1.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "59" Then
            lbTel3.Text = "60"
            E2.Text = "3"
            goed1a.Visible = True
            ' reeks met verbinding:
            Geel9.BackColor = Color.DeepSkyBlue
            Geel8.BackColor = Color.DeepSkyBlue
            Geel7.BackColor = Color.DeepSkyBlue
            Geel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            paars1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            goedx.Visible = True

        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            verschil.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "48" Then
            ' As with lbTel1, the lbTel3 counter jumps from "48" to "51" in a single click.
            lbTel3.Text = "51"
            verschilE.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "58" Then
            lbTel3.Text = "59"
            E1.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "59" Then
            lbTel3.Text = "60"
            E2.Text = "3"
            goed1a.Visible = True
            ' reeks met verbinding:
            Geel9.BackColor = Color.DeepSkyBlue
            Geel7.BackColor = Color.DeepSkyBlue
            Geel8.BackColor = Color.DeepSkyBlue
            Geel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Geel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            paars1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            paars3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            goedx.Visible = True

        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            ' Steps "40" and "80" both write verschil0 and advance the counter by one.
            verschil0.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            verschil0.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
            ' reeks 4
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            splits2a2.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            verschil2a1.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            verschilE2a.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "10" Then
            ' The counter becomes "10-", which is not a plain number. Since every test is an exact
            ' string match, "10-" is a separate state from "10" and matches no lbTel4 value listed
            ' here.
            lbTel4.Text = "10-"
            aftrekkerE2a.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            splits2a1.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            aftrekker2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "40-" Then
            ' Only the exact text "40-" triggers this step. A counter holding "40" would not match
            ' and would fall through to the later labels.
            lbTel4.Text = "41"
            verschil2a3.Text = "3"
            goed3b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            splits2a2.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            verschil2a1.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "49"
            verschilE2a.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "50" Then
            ' Like step "10", step "50" leaves the counter at a value ending in "-", which no
            ' branch in this handler tests for lbTel4.
            lbTel4.Text = "50-"
            aftrekkerE2a.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
            ' reeks 5 
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            aftrekker2a.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "9" Then
            ' This step skips a value: "9" becomes "11", and "49" below becomes "51".
            lbTel5.Text = "11"
            verschilE2b1.Text = "3"
            goed3b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "45"
            aftrekker2a.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "49" Then
            lbTel5.Text = "51"
            verschilE2b1.Text = "3"
            goed3b.Visible = True
            goedx.Visible = True
            ' reeks 5 
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            verschil2a1.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "16" Then
            ' Steps "15", "16" and "17" follow one another, so three clicks on Klik3 in a row fill
            ' verschil2a1, verschil2b2 and aftrekker2b1, showing goed1b, then goed2b, then goed1b.
            lbTel5.Text = "17"
            verschil2b2.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            aftrekker2b1.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            verschil2a1.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "46" Then
            lbTel5.Text = "47"
            verschil2b2.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "47" Then
            lbTel5.Text = "48"
            aftrekker2b1.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            aftrektal1b.Text = "3"
            goed1c.Visible = True


        ElseIf lbTel6.Text = "35" Then
            lbTel6.Text = "36"
            aftrektalE2b.Text = "3"
            goed1c.Visible = True


        ElseIf lbTel6.Text = "42" Then
            ' The counters "42", "82", "132", "282", "322" and "332" all lead to the same action
            ' on aftrekker1b. The partner values "46", "86", "136", "286", "326" and "336" act on
            ' aftrekkerE2b, so only the counter value tells the steps apart.
            lbTel6.Text = "43"
            aftrekker1b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "46" Then
            lbTel6.Text = "47"
            aftrekkerE2b.Text = "3"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "82" Then
            lbTel6.Text = "83"
            aftrekker1b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "86" Then
            lbTel6.Text = "87"
            aftrekkerE2b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "132" Then
            lbTel6.Text = "133"
            aftrekker1b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "136" Then
            lbTel6.Text = "137"
            aftrekkerE2b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "282" Then
            lbTel6.Text = "283"
            aftrekker1b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "286" Then
            lbTel6.Text = "287"
            aftrekkerE2b.Text = "3"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "322" Then
            lbTel6.Text = "323"
            aftrekker1b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "326" Then
            lbTel6.Text = "327"
            aftrekkerE2b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "332" Then
            lbTel6.Text = "333"
            aftrekker1b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "336" Then
            lbTel6.Text = "337"
            aftrekkerE2b.Text = "3"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "62" Then
            ' In the "62"/"67" family the aftrekkerE2b step shows goed1c, whereas in the "42"/"46"
            ' family it shows goed2c. The indicator depends on the step, not on the control
            ' written.
            lbTel6.Text = "63"
            aftrekker1b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "67" Then
            lbTel6.Text = "68"
            aftrekkerE2b.Text = "3"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "102" Then
            lbTel6.Text = "103"
            aftrekker1b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "107" Then
            lbTel6.Text = "108"
            aftrekkerE2b.Text = "3"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "262" Then
            lbTel6.Text = "263"
            aftrekker1b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "267" Then
            lbTel6.Text = "268"
            aftrekkerE2b.Text = "3"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "312" Then
            lbTel6.Text = "313"
            aftrekker1b.Text = "3"
            goed2c.Visible = True


        ElseIf lbTel6.Text = "317" Then
            lbTel6.Text = "318"
            aftrekkerE2b.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "53" Then
            lbTel6.Text = "54"
            verschil1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "58" Then
            ' The counter jumps from "58" to "61". Besides verschilE2b, this branch also sets v6
            ' to "13", the same text the lbTel7 step "6+" writes into v6.
            lbTel6.Text = "61"
            verschilE2b.Text = "3"
            v6.Text = "13"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "73" Then
            lbTel6.Text = "74"
            verschil1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "78" Then
            lbTel6.Text = "81"
            verschilE2b.Text = "3"
            ' Here v8 is set to "3", matching the lbTel7 step "8". Across these pairs, v6, v15,
            ' v20, v28, v30 and v33 receive "13", while v8, v16, v21, v26, v31 and v32 receive
            ' "3".
            v8.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "143" Then
            lbTel6.Text = "144"
            verschil1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "148" Then
            ' Each "x8" step follows the same pattern: the counter moves on by three to the next
            ' "x1" value, for example "148" becomes "151", "198" becomes "201" and "328" becomes
            ' "331".
            lbTel6.Text = "151"
            verschilE2b.Text = "3"
            v15.Text = "13"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "153" Then
            lbTel6.Text = "154"
            verschil1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "158" Then
            lbTel6.Text = "161"
            verschilE2b.Text = "3"
            v16.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "193" Then
            lbTel6.Text = "194"
            verschil1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "198" Then
            lbTel6.Text = "201"
            verschilE2b.Text = "3"
            v20.Text = "13"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "203" Then
            lbTel6.Text = "204"
            verschil1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "208" Then
            lbTel6.Text = "211"
            verschilE2b.Text = "3"
            v21.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "253" Then
            lbTel6.Text = "254"
            verschil1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "258" Then
            lbTel6.Text = "261"
            verschilE2b.Text = "3"
            v26.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "273" Then
            lbTel6.Text = "274"
            verschil1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "278" Then
            lbTel6.Text = "281"
            verschilE2b.Text = "3"
            v28.Text = "13"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "293" Then
            lbTel6.Text = "294"
            verschil1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "298" Then
            lbTel6.Text = "301"
            verschilE2b.Text = "3"
            v30.Text = "13"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "303" Then
            lbTel6.Text = "304"
            verschil1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "308" Then
            lbTel6.Text = "311"
            verschilE2b.Text = "3"
            v31.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "313" Then
            lbTel6.Text = "314"
            verschil1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "318" Then
            ' Step "318" moves the counter to "321", which no branch here tests. Both "313" and
            ' "318" are listed, so they fill verschil1b and then verschilE2b on consecutive
            ' clicks.
            lbTel6.Text = "321"
            verschilE2b.Text = "3"
            v32.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "323" Then
            lbTel6.Text = "324"
            verschil1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "328" Then
            lbTel6.Text = "331"
            verschilE2b.Text = "3"
            v33.Text = "13"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6+" Then
            lbTel7.Text = "7"
            ' Every lbTel7 branch writes verschil2c, shows goed2c and goedx, and differs only in
            ' which v control it fills and with which text.
            verschil2c.Text = "3"
            v6.Text = "13"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "9"
            verschil2c.Text = "3"
            v8.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15+" Then
            ' Step "15+" becomes "16", which is itself a listed step. The next click on Klik3
            ' therefore matches again and fills v16 with "3".
            lbTel7.Text = "16"
            verschil2c.Text = "3"
            v15.Text = "13"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "17"
            verschil2c.Text = "3"
            v16.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20+" Then
            lbTel7.Text = "21"
            verschil2c.Text = "3"
            v20.Text = "13"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "21" Then
            lbTel7.Text = "22"
            verschil2c.Text = "3"
            v21.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "26" Then
            lbTel7.Text = "27"
            verschil2c.Text = "3"
            v26.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "28+" Then
            ' "28+" advances to "29", which has no branch, so a further click on Klik3 falls into
            ' the error branch unless another label matches first.
            lbTel7.Text = "29"
            verschil2c.Text = "3"
            v28.Text = "13"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "30+" Then
            lbTel7.Text = "31"
            verschil2c.Text = "3"
            v30.Text = "13"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "31" Then
            lbTel7.Text = "32"
            verschil2c.Text = "3"
            v31.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "32" Then
            lbTel7.Text = "33"
            verschil2c.Text = "3"
            v32.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "33+" Then
            lbTel7.Text = "34"
            verschil2c.Text = "3"
            v33.Text = "13"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            ' Leaving here keeps every counter unchanged, so the step stays active and a later
            ' click on another button can still match it. It also skips the sound block below.
            Exit Sub
        End If
        ' This runs after every outcome but the error branch. When aan is hidden nothing is
        ' played. The path is absolute, so the sound needs that file at exactly that location on
        ' the machine.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"

        End If

    End Sub
End Class
