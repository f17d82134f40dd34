' Handles a press of the Klik6 button in a step-by-step exercise whose progress is held only as
' text in the counter labels lbTel1 through lbTel7. The handler compares those counters, in a
' fixed order, against the exact step values at which a 6 is accepted. The first match writes "6"
' into one answer control, moves that counter to its next value and shows one or more goed
' markers, sometimes also recoloring Geel boxes and changing paars borders. When no counter holds
' a listed value, the fout markers are shown and no counter changes, so the same step can be tried
' again.
Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One ElseIf chain means at most one branch runs per click, so each press advances exactly one
    ''' counter by one step, or none.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' Comparisons are exact string matches on label text, so "042" or " 42" would not match
        ' and would fall through to the fout branch.
        If lbTel1.Text = "42" Then
            lbTel1.Text = "43" 'EB
            ' At this step the 6 goes into AE, and the first three paars boxes become visible
            ' together with goed2a.
            AE.Text = "6"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45" : aftrektal.Text = "6" : goed2a.Visible = True : goedx.Visible = True 'EB
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54" : af.Text = "6" : goed1a.Visible = True 'EB 
        ElseIf lbTel1.Text = "55" Then
            ' Six Geel boxes, Geel9 down to Geel4, are colored and given a 3D border, and all six
            ' paars boxes get a single border, so the count of changed boxes equals the digit
            ' entered.
            lbTel1.Text = "56" : aftrekker.Text = "6" : goed1a.Visible = True : Geel9.BackColor = Color.DeepSkyBlue : Geel8.BackColor = Color.DeepSkyBlue : Geel7.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue : Geel5.BackColor = Color.DeepSkyBlue : Geel4.BackColor = Color.DeepSkyBlue
            Geel9.BorderStyle = BorderStyle.Fixed3D
            Geel8.BorderStyle = BorderStyle.Fixed3D
            Geel7.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            Geel5.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            paars3.BorderStyle = BorderStyle.FixedSingle
            paars4.BorderStyle = BorderStyle.FixedSingle
            paars5.BorderStyle = BorderStyle.FixedSingle
            paars6.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True

        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94" : af.Text = "6" : goed1a.Visible = True 'EB 
        ElseIf lbTel1.Text = "95" Then
            ' Same marking as step 55, but the six-box window is shifted one down, Geel8 to Geel3,
            ' so Geel9 keeps its earlier color and border.
            lbTel1.Text = "96" : aftrekker.Text = "6" : goed1a.Visible = True : Geel8.BackColor = Color.DeepSkyBlue : Geel7.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue : Geel5.BackColor = Color.DeepSkyBlue : Geel4.BackColor = Color.DeepSkyBlue : Geel3.BackColor = Color.DeepSkyBlue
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
            goedx.Visible = True

        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43" 'EB
            AE.Text = "6"
            goed2a.Visible = True
            ' Step 42 of lbTel2 shows all ten blauw boxes plus paars1 to paars3, where step 42 of
            ' lbTel1 showed only the three paars boxes.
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
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48" : aftrektal.Text = "6" : goed1a.Visible = True : goedx.Visible = True 'EB
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55" : afE.Text = "6" : goed2a.Visible = True 'EB 
        ElseIf lbTel2.Text = "58" Then
            ' Steps 58 and 59 are consecutive, but the ElseIf chain stops after the first match,
            ' so filling E1 and then E2 takes two separate presses of 6.
            lbTel2.Text = "59" : E1.Text = "6" : goed2a.Visible = True : goedx.Visible = True 'EB
        ElseIf lbTel2.Text = "59" Then
            ' The second press fills E2 and marks Geel9 to Geel4 and the paars borders exactly as
            ' lbTel1 step 55 does.
            lbTel2.Text = "60" : E2.Text = "6" : goed1a.Visible = True : Geel9.BackColor = Color.DeepSkyBlue : Geel8.BackColor = Color.DeepSkyBlue : Geel7.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue : Geel5.BackColor = Color.DeepSkyBlue : Geel4.BackColor = Color.DeepSkyBlue
            Geel9.BorderStyle = BorderStyle.Fixed3D
            Geel8.BorderStyle = BorderStyle.Fixed3D
            Geel7.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            Geel5.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            paars3.BorderStyle = BorderStyle.FixedSingle
            paars4.BorderStyle = BorderStyle.FixedSingle
            paars5.BorderStyle = BorderStyle.FixedSingle
            paars6.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True

        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95" : afE.Text = "6" : goed2a.Visible = True 'EB 
        ElseIf lbTel2.Text = "98" Then
            ' Steps 98 and 99 repeat the 58 and 59 pair: one press fills E1, the next fills E2.
            lbTel2.Text = "99" : E1.Text = "6" : goed2a.Visible = True : goedx.Visible = True 'EB
        ElseIf lbTel2.Text = "99" Then
            ' Moving to "100" gives this counter a three-character value; any later comparison
            ' must use that exact text.
            lbTel2.Text = "100" : E2.Text = "6" : goed1a.Visible = True : Geel8.BackColor = Color.DeepSkyBlue : Geel7.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue : Geel5.BackColor = Color.DeepSkyBlue : Geel4.BackColor = Color.DeepSkyBlue : Geel3.BackColor = Color.DeepSkyBlue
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
            goedx.Visible = True

        ElseIf lbTel3.Text = "43" Then
            ' lbTel3 step 43 fills af and step 45 fills aftrekker, the same pair of boxes lbTel1
            ' fills at steps 53 and 55.
            lbTel3.Text = "44" : af.Text = "6" : goed1a.Visible = True 'EB 
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46" : aftrekker.Text = "6" : goed1a.Visible = True : Geel9.BackColor = Color.DeepSkyBlue : Geel8.BackColor = Color.DeepSkyBlue
            Geel7.BackColor = Color.DeepSkyBlue : Geel6.BackColor = Color.DeepSkyBlue : Geel5.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel9.BorderStyle = BorderStyle.Fixed3D
            Geel8.BorderStyle = BorderStyle.Fixed3D
            Geel7.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            Geel5.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            paars2.BorderStyle = BorderStyle.FixedSingle
            paars3.BorderStyle = BorderStyle.FixedSingle
            paars4.BorderStyle = BorderStyle.FixedSingle
            paars5.BorderStyle = BorderStyle.FixedSingle
            paars6.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True

        ElseIf lbTel3.Text = "60" Then
            ' Step 60 writes into verschil0 and is the only lbTel3 step that shows goed3a.
            lbTel3.Text = "61" : verschil0.Text = "6" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            ' lbTel4 accepts a 6 only at steps 11 and 14; every lbTel4 branch also shows goedx.
            lbTel4.Text = "12" : splits0a.Text = "6" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15" : aftrektal2a.Text = "6" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel5.Text = "42" Then
            ' Steps 42 and 43 form a chain, so two presses are needed to fill verschil2b1 and then
            ' aftrektal2a.
            lbTel5.Text = "43" : verschil2b1.Text = "6" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44" : aftrektal2a.Text = "6" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15" : aftrekker2a.Text = "6" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            ' This branch jumps from 19 straight to 21, so this handler never sets the value 20 on
            ' lbTel5.
            lbTel5.Text = "21" : verschilE2b1.Text = "6" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            ' Steps 35, 36 and 37 chain together: three separate presses fill verschil2a1,
            ' verschil2b2 and aftrekker2b1 in that order.
            lbTel5.Text = "36" : verschil2a1.Text = "6" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37" : verschil2b2.Text = "6" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "37" Then
            lbTel5.Text = "38" : aftrekker2b1.Text = "6" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel6.Text = "311" Then
            ' In this group, lbTel6 values ending in 1 fill aftrektal1b and values ending in 5
            ' fill aftrektalE2b; all show goed1c but not goedx.
            lbTel6.Text = "312" : aftrektal1b.Text = "6" : goed1c.Visible = True
        ElseIf lbTel6.Text = "161" Then
            lbTel6.Text = "162" : aftrektal1b.Text = "6" : goed1c.Visible = True
        ElseIf lbTel6.Text = "165" Then
            lbTel6.Text = "166" : aftrektalE2b.Text = "6" : goed1c.Visible = True
        ElseIf lbTel6.Text = "315" Then
            lbTel6.Text = "316" : aftrektalE2b.Text = "6" : goed1c.Visible = True
        ElseIf lbTel6.Text = "321" Then
            lbTel6.Text = "322" : aftrektal1b.Text = "6" : goed1c.Visible = True
        ElseIf lbTel6.Text = "325" Then
            lbTel6.Text = "326" : aftrektalE2b.Text = "6" : goed1c.Visible = True
        ElseIf lbTel6.Text = "361" Then
            lbTel6.Text = "362" : aftrektal1b.Text = "6" : goed1c.Visible = True
        ElseIf lbTel6.Text = "365" Then
            lbTel6.Text = "366" : aftrektalE2b.Text = "6" : goed1c.Visible = True
        ElseIf lbTel6.Text = "371" Then
            lbTel6.Text = "372" : aftrektal1b.Text = "6" : goed1c.Visible = True
        ElseIf lbTel6.Text = "375" Then
            lbTel6.Text = "376" : aftrektalE2b.Text = "6" : goed1c.Visible = True

        ElseIf lbTel6.Text = "122" Then
            ' In this group, values ending in 2 fill aftrekker1b and values ending in 6 fill
            ' aftrekkerE2b, each showing goed2c.
            lbTel6.Text = "123" : aftrekker1b.Text = "6" : goed2c.Visible = True
        ElseIf lbTel6.Text = "126" Then
            lbTel6.Text = "127" : aftrekkerE2b.Text = "6" : goed2c.Visible = True
        ElseIf lbTel6.Text = "142" Then
            lbTel6.Text = "143" : aftrekker1b.Text = "6" : goed2c.Visible = True
        ElseIf lbTel6.Text = "146" Then
            lbTel6.Text = "147" : aftrekkerE2b.Text = "6" : goed2c.Visible = True
        ElseIf lbTel6.Text = "272" Then
            lbTel6.Text = "273" : aftrekker1b.Text = "6" : goed2c.Visible = True
        ElseIf lbTel6.Text = "276" Then
            lbTel6.Text = "277" : aftrekkerE2b.Text = "6" : goed2c.Visible = True

        ElseIf lbTel6.Text = "112" Then
            ' Values ending in 2 still fill aftrekker1b and values ending in 7 fill aftrekkerE2b,
            ' but the ending-7 steps show goed1c rather than goed2c.
            lbTel6.Text = "113" : aftrekker1b.Text = "6" : goed2c.Visible = True
        ElseIf lbTel6.Text = "117" Then
            lbTel6.Text = "118" : aftrekkerE2b.Text = "6" : goed1c.Visible = True
        ElseIf lbTel6.Text = "152" Then
            lbTel6.Text = "153" : aftrekker1b.Text = "6" : goed2c.Visible = True
        ElseIf lbTel6.Text = "157" Then
            lbTel6.Text = "158" : aftrekkerE2b.Text = "6" : goed1c.Visible = True
        ElseIf lbTel6.Text = "252" Then
            lbTel6.Text = "253" : aftrekker1b.Text = "6" : goed2c.Visible = True
        ElseIf lbTel6.Text = "257" Then
            lbTel6.Text = "258" : aftrekkerE2b.Text = "6" : goed1c.Visible = True
        ElseIf lbTel6.Text = "263" Then
            ' The verschil steps of lbTel6 are the only ones in this counter that also show goedx.
            lbTel6.Text = "264" : verschil1b.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "268" Then
            ' Step 268 jumps to 271, skipping 269 and 270, and fills v27 with "6" alongside
            ' verschilE2b.
            lbTel6.Text = "271" : verschilE2b.Text = "6" : v27.Text = "6" : goed3c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "283" Then
            lbTel6.Text = "284" : verschil1b.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "288" Then
            ' Step 288 jumps to 291; verschilE2b gets "6" while v29 gets "16", so the two boxes
            ' hold different texts after this press.
            lbTel6.Text = "291" : verschilE2b.Text = "6" : v29.Text = "16" : goed3c.Visible = True : goedx.Visible = True

        ElseIf lbTel7.Text = "27" Then
            ' lbTel7 step 27 fills v27 with "6", as lbTel6 step 268 does, so either counter can
            ' fill that box.
            lbTel7.Text = "28" : verschil2c.Text = "6" : v27.Text = "6" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "29+" Then
            ' The tested value is the literal text "29+", so a counter holding "29" does not match
            ' here.
            lbTel7.Text = "30" : verschil2c.Text = "6" : v29.Text = "16" : goed2c.Visible = True : goedx.Visible = True

        Else : fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True : Exit Sub
        End If
        ' This line runs after the whole chain, and only on a right press, since a wrong press
        ' leaves the sub early. The
        ' visibility of aan acts as the sound switch: when aan is hidden, no sound is loaded.
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
    End Sub
End Class
