' Fills in the digit 4 when Klik4 is clicked, at whichever step the label counters lbTel1 through
' lbTel7 point to. One chain of string tests reads those counters in a fixed order. The first
' match moves its counter on, writes "4" into one field and reveals goed markers. Some steps also
' recolor Geel controls and change the paars borders. When no counter holds a tested value, the
' fout markers are shown and the method returns early. Only after a match is the audio control's
' URL set, and only while aan is visible.
Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click runs at most one branch because the chain is evaluated once. A counter set inside
    ''' a branch is not tested again until the next click: lbTel1 going from "62" to "63" does not
    ''' also run the "63" step. The counters are compared as plain strings, so a label reading " 62"
    ''' or "062" matches nothing.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        ' lbTel1 is tested first, so its steps take precedence over every other counter. When
        ' lbTel1 and lbTel2 both read "62", only lbTel1 moves to "63", and the blauw controls of
        ' the lbTel2 step stay hidden.
        If lbTel1.Text = "62" Then
            ' From "62", four successive Klik4 clicks walk lbTel1 through "63", "64", "65" and
            ' "66". They fill AE, af, aftrektal and aftrekker in that order, because each new
            ' value is itself one of the values tested in this group.
            lbTel1.Text = "63"
            AE.Text = "4"
            goed2a.Visible = True
            ' This step reveals the same four paars controls whose borders the later aftrekker
            ' step on this counter sets to FixedSingle.
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            aftrektal.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            af.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            aftrekker.Text = "4"
            goed1a.Visible = True
            ' Exactly four Geel controls, Geel5 down to Geel2, turn DeepSkyBlue with a 3D border,
            ' while all four paars controls switch to a single-line border. The "65" step below
            ' uses Geel4 down to Geel1 instead, so which boxes get colored depends on the active
            ' step.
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
            ' goedx is revealed here but not on the "13" and "63" af steps. Whether it appears is
            ' therefore fixed per step, not per counter.
            goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            af.Text = "4"
            goed1a.Visible = True

        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "66"
            aftrekker.Text = "4"
            ' is2 is revealed on this step and on no other step in the handler.
            is2.Visible = True
            goed1a.Visible = True
            Geel4.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BackColor = Color.DeepSkyBlue
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel1.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            paars3.BorderStyle = BorderStyle.FixedSingle
            paars4.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            ' This is reached only when lbTel1 matched none of its values. Unlike the lbTel1 "62"
            ' step, it reveals the ten controls blauw1 through blauw10 as well as paars1 to
            ' paars4.
            lbTel2.Text = "63"
            AE.Text = "4"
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
        ElseIf lbTel2.Text = "67" Then
            ' Each lbTel2 test compares against a different value, so the order of the tests here
            ' does not decide which branch runs. Only lbTel1 coming first does.
            lbTel2.Text = "68"
            aftrektal.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            afE.Text = "4"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "19"
            ' From "18", two clicks move lbTel2 to "19" and then "20", filling E1 and then E2. The
            ' "68" and "69" steps below do the same, ending at "70".
            E1.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "20"
            E2.Text = "4"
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
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            afE.Text = "4"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "68" Then
            lbTel2.Text = "69"
            E1.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70"
            E2.Text = "4"
            goed1a.Visible = True
            ' This step colors Geel4 down to Geel1, the same set as the lbTel1 "65" step, whereas
            ' the "19" step above matches the lbTel1 "15" step.
            Geel4.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BackColor = Color.DeepSkyBlue
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel1.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            paars3.BorderStyle = BorderStyle.FixedSingle
            paars4.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            ' Only three paars controls are revealed on this step, compared with four on the "62"
            ' steps of lbTel1 and lbTel2.
            lbTel3.Text = "23"
            AE.Text = "4"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            aftrektal.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            ' Here all ten blauw controls appear together with paars1 alone.
            AE.Text = "4"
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
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            aftrektal.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            af.Text = "4"
            goed1a.Visible = True
        Else
            ' The rest of the chain sits inside this Else and behaves as if the ElseIf tests
            ' simply went on. It is entered only after every lbTel1 and lbTel2 test and the outer
            ' lbTel3 tests have failed.
            If lbTel3.Text = "85" Then
                lbTel3.Text = "86"
                ' From "85", two clicks move lbTel3 to "86" and then "87". The first fills
                ' aftrekker and recolors Geel8 down to Geel5, and the second fills verschil.
                aftrekker.Text = "4"
                goed1a.Visible = True
                Geel8.BackColor = Color.DeepSkyBlue
                Geel7.BackColor = Color.DeepSkyBlue
                Geel6.BackColor = Color.DeepSkyBlue
                Geel5.BackColor = Color.DeepSkyBlue
                Geel8.BorderStyle = BorderStyle.Fixed3D
                Geel7.BorderStyle = BorderStyle.Fixed3D
                Geel6.BorderStyle = BorderStyle.Fixed3D
                Geel5.BorderStyle = BorderStyle.Fixed3D
                paars1.BorderStyle = BorderStyle.FixedSingle
                paars2.BorderStyle = BorderStyle.FixedSingle
                paars3.BorderStyle = BorderStyle.FixedSingle
                paars4.BorderStyle = BorderStyle.FixedSingle
                goedx.Visible = True
            ElseIf lbTel3.Text = "94" Then
                lbTel3.Text = "95"
                afE.Text = "4"
                goed2a.Visible = True
            ElseIf lbTel3.Text = "98" Then
                lbTel3.Text = "99"
                ' Starting from "98", three clicks walk lbTel3 to "99", "100" and "101". They fill
                ' E1, then E2, then verschil0, and the last of these reveals goed3a.
                E1.Text = "4"
                goed2a.Visible = True
                goedx.Visible = True
            ElseIf lbTel3.Text = "99" Then
                lbTel3.Text = "100"
                E2.Text = "4"
                goed1a.Visible = True
                Geel8.BackColor = Color.DeepSkyBlue
                Geel7.BackColor = Color.DeepSkyBlue
                Geel6.BackColor = Color.DeepSkyBlue
                Geel5.BackColor = Color.DeepSkyBlue
                Geel8.BorderStyle = BorderStyle.Fixed3D
                Geel7.BorderStyle = BorderStyle.Fixed3D
                Geel6.BorderStyle = BorderStyle.Fixed3D
                Geel5.BorderStyle = BorderStyle.Fixed3D
                paars1.BorderStyle = BorderStyle.FixedSingle
                paars2.BorderStyle = BorderStyle.FixedSingle
                paars3.BorderStyle = BorderStyle.FixedSingle
                paars4.BorderStyle = BorderStyle.FixedSingle
                goedx.Visible = True
            ElseIf lbTel3.Text = "86" Then
                lbTel3.Text = "87"
                verschil.Text = "4"
                goed2a.Visible = True
                goedx.Visible = True
            ElseIf lbTel3.Text = "88" Then
                ' The counter jumps from "88" straight to "91", skipping two values. goed3a is
                ' revealed here rather than goed1a or goed2a.
                lbTel3.Text = "91"
                verschilE.Text = "4"
                goed3a.Visible = True
                goedx.Visible = True
            ElseIf lbTel3.Text = "37" Then
                lbTel3.Text = "38"
                aftrektal.Text = "4"
                goed1a.Visible = True
                goedx.Visible = True
            ElseIf lbTel3.Text = "98" Then
                lbTel3.Text = "99"
                E1.Text = "4"
                goed2a.Visible = True
                goedx.Visible = True
            ElseIf lbTel3.Text = "99" Then
                lbTel3.Text = "100"
                E2.Text = "4"
                goed1a.Visible = True
                Geel8.BackColor = Color.DeepSkyBlue
                Geel7.BackColor = Color.DeepSkyBlue
                Geel6.BackColor = Color.DeepSkyBlue
                Geel5.BackColor = Color.DeepSkyBlue
                Geel8.BorderStyle = BorderStyle.Fixed3D
                Geel7.BorderStyle = BorderStyle.Fixed3D
                Geel6.BorderStyle = BorderStyle.Fixed3D
                Geel5.BorderStyle = BorderStyle.Fixed3D
                paars1.BorderStyle = BorderStyle.FixedSingle
                paars2.BorderStyle = BorderStyle.FixedSingle
                paars3.BorderStyle = BorderStyle.FixedSingle
                paars4.BorderStyle = BorderStyle.FixedSingle
                goedx.Visible = True
            ElseIf lbTel3.Text = "100" Then
                lbTel3.Text = "101"
                verschil0.Text = "4"
                goed3a.Visible = True
                goedx.Visible = True
            ElseIf lbTel4.Text = "42" Then
                ' The lbTel4 steps write into fields whose names end in 2a and use the b markers
                ' goed1b, goed2b and goed3b. Each of them also reveals goedx.
                lbTel4.Text = "43"
                splits2a1.Text = "4"
                goed2b.Visible = True
                goedx.Visible = True
            ElseIf lbTel4.Text = "45" Then
                lbTel4.Text = "46"
                aftrekker2a.Text = "4"
                goed1b.Visible = True
                goedx.Visible = True
            ElseIf lbTel4.Text = "50-" Then
                ' The dash is part of the tested text. A counter reading plain "50" does not match
                ' this step.
                lbTel4.Text = "51"
                verschil2a3.Text = "4"
                goed3b.Visible = True
                goedx.Visible = True
            ElseIf lbTel4.Text = "13" Then
                lbTel4.Text = "14"
                splits2a2.Text = "4"
                goed1b.Visible = True
                goedx.Visible = True
            ElseIf lbTel4.Text = "16" Then
                lbTel4.Text = "17"
                verschil2a1.Text = "4"
                goed2b.Visible = True
                goedx.Visible = True
            ElseIf lbTel4.Text = "18" Then
                lbTel4.Text = "19"
                verschilE2a.Text = "4"
                goed2b.Visible = True
                goedx.Visible = True
            ElseIf lbTel4.Text = "20" Then
                ' The new value "20-" is not among the lbTel4 tests. A further Klik4 click at that
                ' stage falls through to the lbTel5, lbTel6 and lbTel7 tests, or to the fout
                ' markers.
                lbTel4.Text = "20-"
                aftrekkerE2a.Text = "4"
                goed2b.Visible = True
                goedx.Visible = True
            ElseIf lbTel5.Text = "2" Then
                ' From "2", two clicks move lbTel5 to "3" and then "4", filling verschil2b1 and
                ' then aftrektal2a.
                lbTel5.Text = "3"
                verschil2b1.Text = "4"
                goed2b.Visible = True
                goedx.Visible = True
            ElseIf lbTel5.Text = "3" Then
                lbTel5.Text = "4"
                aftrektal2a.Text = "4"
                goed1b.Visible = True
                goedx.Visible = True
            ElseIf lbTel6.Text = "11" Then
                lbTel6.Text = "12"
                ' In the lbTel6 steps that fill aftrektal or aftrekker fields, only a c marker is
                ' revealed and goedx stays as it is. The verschil steps further down also reveal
                ' goedx.
                aftrektal1b.Text = "4"
                goed1c.Visible = True
            ElseIf lbTel6.Text = "15" Then
                lbTel6.Text = "16"
                aftrektalE2b.Text = "4"
                goed1c.Visible = True
            ElseIf lbTel6.Text = "81" Then
                lbTel6.Text = "82"
                aftrektal1b.Text = "4"
                goed1c.Visible = True
            ElseIf lbTel6.Text = "85" Then
                lbTel6.Text = "86"
                aftrektalE2b.Text = "4"
                goed1c.Visible = True
            ElseIf lbTel6.Text = "292" Then
                lbTel6.Text = "293"
                ' aftrekker1b can be reached from several starting values of lbTel6: "292", "362",
                ' "92", "342", "392" and "302". Each of them advances the counter by one.
                aftrekker1b.Text = "4"
                goed2c.Visible = True
            ElseIf lbTel6.Text = "296" Then
                lbTel6.Text = "297"
                aftrekkerE2b.Text = "4"
                goed2c.Visible = True
            ElseIf lbTel6.Text = "362" Then
                lbTel6.Text = "363"
                aftrekker1b.Text = "4"
                goed2c.Visible = True
            ElseIf lbTel6.Text = "366" Then
                lbTel6.Text = "367"
                aftrekkerE2b.Text = "4"
                goed2c.Visible = True
            ElseIf lbTel6.Text = "92" Then
                lbTel6.Text = "93"
                aftrekker1b.Text = "4"
                goed2c.Visible = True
            ElseIf lbTel6.Text = "97" Then
                lbTel6.Text = "98"
                aftrekkerE2b.Text = "4"
                goed1c.Visible = True
            ElseIf lbTel6.Text = "342" Then
                lbTel6.Text = "343"
                ' From "342", two clicks lead from this step into the "343" verschil1b step
                ' further down. From "347", the same pattern leads into the "348" step, which
                ' fills verschilE2b and v35.
                aftrekker1b.Text = "4"
                goed2c.Visible = True
            ElseIf lbTel6.Text = "347" Then
                lbTel6.Text = "348"
                aftrekkerE2b.Text = "4"
                goed1c.Visible = True
            ElseIf lbTel6.Text = "392" Then
                lbTel6.Text = "393"
                aftrekker1b.Text = "4"
                goed2c.Visible = True
            ElseIf lbTel6.Text = "397" Then
                lbTel6.Text = "398"
                aftrekkerE2b.Text = "4"
                goed1c.Visible = True
            ElseIf lbTel6.Text = "302" Then
                lbTel6.Text = "303"
                aftrekker1b.Text = "4"
                goed2c.Visible = True
            ElseIf lbTel6.Text = "307" Then
                lbTel6.Text = "308"
                aftrekkerE2b.Text = "4"
                goed1c.Visible = True
            ElseIf lbTel6.Text = "103" Then
                lbTel6.Text = "104"
                verschil1b.Text = "4"
                goed1c.Visible = True
                goedx.Visible = True
            ElseIf lbTel6.Text = "108" Then
                ' Like the other verschilE2b steps, this one jumps the counter by three, here from
                ' "108" to "111". It also fills a v control and reveals goed3c.
                lbTel6.Text = "111"
                verschilE2b.Text = "4"
                ' v11 also receives "4" from the lbTel7 "11" step, so it is filled whichever of
                ' the two counters is active.
                v11.Text = "4"
                goed3c.Visible = True
                goedx.Visible = True
            ElseIf lbTel6.Text = "133" Then
                lbTel6.Text = "134"
                verschil1b.Text = "4"
                goed1c.Visible = True
                goedx.Visible = True
            ElseIf lbTel6.Text = "138" Then
                lbTel6.Text = "141"
                verschilE2b.Text = "4"
                v14.Text = "14"
                goed3c.Visible = True
                goedx.Visible = True
            ElseIf lbTel6.Text = "163" Then
                lbTel6.Text = "164"
                verschil1b.Text = "4"
                goed1c.Visible = True
                goedx.Visible = True
            ElseIf lbTel6.Text = "168" Then
                lbTel6.Text = "171"
                verschilE2b.Text = "4"
                v17.Text = "4"
                goed3c.Visible = True
                goedx.Visible = True
            ElseIf lbTel6.Text = "243" Then
                lbTel6.Text = "244"
                verschil1b.Text = "4"
                goed1c.Visible = True
                goedx.Visible = True
            ElseIf lbTel6.Text = "248" Then
                lbTel6.Text = "251"
                verschilE2b.Text = "4"
                v25.Text = "4"
                goed3c.Visible = True
                goedx.Visible = True
            ElseIf lbTel6.Text = "343" Then
                lbTel6.Text = "344"
                verschil1b.Text = "4"
                goed1c.Visible = True
                goedx.Visible = True
            ElseIf lbTel6.Text = "348" Then
                lbTel6.Text = "351"
                verschilE2b.Text = "4"
                v35.Text = "4"
                goed3c.Visible = True
                goedx.Visible = True
            ElseIf lbTel6.Text = "383" Then
                lbTel6.Text = "384"
                verschil1b.Text = "4"
                goed1c.Visible = True
                goedx.Visible = True
            ElseIf lbTel6.Text = "388" Then
                lbTel6.Text = "391"
                verschilE2b.Text = "4"
                v39.Text = "14"
                goed3c.Visible = True
                goedx.Visible = True
            ElseIf lbTel7.Text = "11" Then
                ' Each lbTel7 step writes to the shared verschil2c and to one v control. These are
                ' the same v controls that the lbTel6 verschilE2b steps fill: v11, v14, v17, v25,
                ' v35 and v39 pair with lbTel6 values "108", "138", "168", "248", "348" and "388".
                lbTel7.Text = "12"
                verschil2c.Text = "4"
                v11.Text = "4"
                goed2c.Visible = True
                goedx.Visible = True
            ElseIf lbTel7.Text = "14+" Then
                ' The plus sign is part of the tested text. A lbTel7 reading plain "14" does not
                ' reach this step, and the same holds for "39+" below.
                lbTel7.Text = "15"
                verschil2c.Text = "4"
                v14.Text = "14"
                goed2c.Visible = True
                goedx.Visible = True
            ElseIf lbTel7.Text = "17" Then
                lbTel7.Text = "18"
                verschil2c.Text = "4"
                v17.Text = "4"
                goed2c.Visible = True
                goedx.Visible = True
            ElseIf lbTel7.Text = "25" Then
                lbTel7.Text = "26"
                verschil2c.Text = "4"
                v25.Text = "4"
                goed2c.Visible = True
                goedx.Visible = True
            ElseIf lbTel7.Text = "35" Then
                lbTel7.Text = "36"
                verschil2c.Text = "4"
                v35.Text = "4"
                goed2c.Visible = True
                goedx.Visible = True
            ElseIf lbTel7.Text = "39+" Then
                lbTel7.Text = "40"
                verschil2c.Text = "4"
                v39.Text = "14"
                goed2c.Visible = True
                goedx.Visible = True
            Else
                ' This branch is reached only when no counter held any tested value. No counter
                ' moves, and the fout markers from the a, b and c groups plus foutx are all shown
                ' at once. Exit Sub then returns before the sound block.
                fout1a.Visible = True
                fout1b.Visible = True
                fout1c.Visible = True
                foutx.Visible = True
                Exit Sub
            End If
        End If

        ' This block sits outside the chain, so it runs after every click that matched a branch,
        ' whichever branch was taken. The visibility of aan is the only sound switch checked here.
        If aan.Visible = True Then
            ' The path is a fixed absolute one, so the sound loads only where that folder exists
            ' on the machine running the form.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub
End Class
