' Handles clicks on the Klik2 button by reading the counter labels lbTel1 to lbTel6, which hold
' step numbers as text, and running the one branch of a long If/ElseIf chain that matches the
' current step. A matching branch writes a fixed value into an answer label, shows check-mark
' controls, sometimes restyles, shows or hides the Geel and Rood controls, and advances its own
' counter so that a later click lands on a later branch. Some lbTel4 steps show a hint text in
' lbRaad5 instead and leave every counter alone. A click that matches nothing shows the fout
' marks. Afterwards audio.URL is set when aan is visible and TellersStand returns something
' different from before the chain ran.
Partial Public Class plus_tot_20_mb
    Inherits Form

    ''' <summary>
    ''' The chain tests lbTel1 first, then lbTel2, lbTel3, lbTel4, lbTel5 and lbTel6, and stops at
    ''' the first match, so if two counters both hold a listed value only the earlier one is
    ''' handled. Every advancing branch changes exactly one counter, so one click performs at most
    ''' one step. All tests compare label text, so a value such as "03" matches nothing.
    ''' </summary>
    Private Sub Klik2_Click(sender As Object, e As EventArgs) Handles Klik2.Click
        ' The snapshot is taken before any branch runs, so the check after the chain compares
        ' against the state from before this click; taken later, it would already include the
        ' branch's changes.
        Dim oudeTellers As String = TellersStand()
        ' Steps 3, 33 and 63 do the same work: lbTot10 gets "2", goed1a and goedx are shown, Rood9
        ' and Rood10 appear in SandyBrown, and Geel1 and Geel2 turn DeepSkyBlue with a 3D border.
        ' lbTel2 steps 4, 34, 54 and 84 repeat this block but show goed2a, so a change to this
        ' look has to be made in all seven places.
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            lbTot10.Text = "2"
            goed1a.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            lbTot10.Text = "2"
            goed1a.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            lbTot10.Text = "2"
            goed1a.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel1.Text = "96" Then
            ' Steps 96 and 97 are consecutive, so two clicks in a row first fill lbSpl (96 to 97)
            ' and then lbBij10 (97 to 98). Step 98 has no branch here, so a third click falls
            ' through to the later counters or to the Else branch.
            lbTel1.Text = "97"
            lbSpl.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "97" Then
            ' This step undoes the tot-10 styling: Geel1 and Geel2 go back to SandyBrown with no
            ' border and Geel3 to Geel6 are hidden. It shows goed1a but not goedx.
            lbTel1.Text = "98"
            lbBij10.Text = "2"
            goed1a.Visible = True
            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel1.BorderStyle = BorderStyle.None
            Geel2.BorderStyle = BorderStyle.None
            Geel3.Visible = False
            Geel4.Visible = False
            Geel5.Visible = False
            Geel6.Visible = False
        ElseIf lbTel1.Text = "99" Then
            ' Step 99 fills lbSomE and shows goed3a. Because 98 has no branch, a counter resting
            ' at 98 is never moved on by this button.
            lbTel1.Text = "100"
            lbSomE.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            lbTot10.Text = "2"
            goed2a.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            lbTot10.Text = "2"
            goed2a.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55"
            lbTot10.Text = "2"
            goed2a.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            lbTot10.Text = "2"
            goed2a.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            ' Steps 7 and 27 fill lbSpl and are followed directly by steps 8 and 28, which fill
            ' lbBij10. Step 28 also sets Geel4 to SandyBrown without a border and hides Geel5 as
            ' well, so it hides one more control than step 8.
            lbTel2.Text = "8"
            lbSpl.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            lbSpl.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            lbBij10.Text = "2"
            goed2a.Visible = True
            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel1.BorderStyle = BorderStyle.None
            Geel2.BorderStyle = BorderStyle.None
            Geel3.Visible = False
            Geel4.Visible = False
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            lbBij10.Text = "2"
            goed2a.Visible = True
            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel4.BackColor = Color.SandyBrown
            Geel1.BorderStyle = BorderStyle.None
            Geel2.BorderStyle = BorderStyle.None
            Geel4.BorderStyle = BorderStyle.None
            Geel3.Visible = False
            Geel4.Visible = False
            Geel5.Visible = False
        ElseIf lbTel2.Text = "10" Then
            ' Steps 10 and 30 sit two above the lbBij10 steps 8 and 28. The counter values 9 and
            ' 29 in between have no lbTel2 branch.
            lbTel2.Text = "11"
            lbSomE.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            ' Step 71 is the only branch that makes Geel controls visible, Geel1 through Geel9,
            ' while it fills lbTerm1. Like the lbBij10 steps, it does not show goedx.
            lbTel2.Text = "72"
            lbTerm1.Text = "2"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True
            Geel8.Visible = True
            Geel9.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            lbSomE.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then
            ' The lbTel3 steps write into Tot10, Spl, Bij10 and SomE rather than the lb-prefixed
            ' labels used by lbTel1 and lbTel2, and they change no Geel or Rood styling. The steps
            ' come in pairs: 1 and 71, 34 and 74, 35 and 75, 37 and 77.
            lbTel3.Text = "2"
            Tot10.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            Tot10.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            Spl.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            Spl.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "35" Then
            ' Steps 34 to 35 and 74 to 75 run back to back, so repeated clicks go from Spl to
            ' Bij10. The Bij10 steps show goed1a without goedx.
            lbTel3.Text = "36"
            Bij10.Text = "2"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76"
            Bij10.Text = "2"
            goed1a.Visible = True

        ElseIf lbTel3.Text = "37" Then
            ' Here the counter jumps by four, from 37 to 41 and from 77 to 81, so the values 38 to
            ' 40 and 78 to 80 are passed over.
            lbTel3.Text = "41"
            SomE.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "77" Then
            lbTel3.Text = "81"
            SomE.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
            '####################################################################
        ElseIf lbTel4.Text = "2" And lTot10.Text = "?" _
            Or lbTel4.Text = "12" And lTot10.Text = "?" _
            Or lbTel4.Text = "32" And lTot10.Text = "?" _
            Or lbTel4.Text = "62" And lTot10.Text = "?" _
            Or lbTel4.Text = "72" And lTot10.Text = "?" _
            Or lbTel4.Text = "82" And lTot10.Text = "?" _
            Or lbTel4.Text = "92" And lTot10.Text = "?" Then
            ' Reached when lbTel4 holds 2, 12, 32, 62, 72, 82 or 92 while lTot10 still shows "?".
            ' And binds tighter than Or, so each line pairs one counter value with the lTot10
            ' test; for example, "12" with lTot10 = "2" fails that term. No counter moves, so
            ' every further click on this step shows the same hint. Steps 22, 42 and 52 are left
            ' out of the list and always reach their own branch below.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ik doe bij tot 10 !"
            foutx.Visible = True
        ElseIf lbTel4.Text = "4" And lTiental2.Text = "?" _
            Or lbTel4.Text = "14" And lTiental2.Text = "?" _
            Or lbTel4.Text = "24" And lTiental2.Text = "?" _
            Or lbTel4.Text = "34" And lTiental2.Text = "?" _
            Or lbTel4.Text = "44" And lTiental2.Text = "?" _
            Or lbTel4.Text = "54" And lTiental2.Text = "?" _
            Or lbTel4.Text = "64" And lTiental2.Text = "?" _
            Or lbTel4.Text = "74" And lTiental2.Text = "?" _
            Or lbTel4.Text = "84" And lTiental2.Text = "?" _
            Or lbTel4.Text = "94" And lTiental2.Text = "?" Then
            ' Steps 4, 14 and so on up to 94 have no advancing lbTel4 branch in this method. With
            ' lTiental2 showing "?" they get this hint. Otherwise the click continues down to the
            ' lbTel5 and lbTel6 tests and, failing those, to Else.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ga verder met  10 !"
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" And lBij10.Text = "?" Then
            ' The seven lBij10 hint branches for steps 15, 35, 45, 55, 75, 85 and 95 differ only
            ' in their fixed lbRaad5 text. None of these values has an advancing branch, so with
            ' lBij10 not "?" they also end in Else unless a later counter matches.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "35" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  3  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "45" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "55" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "9  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "75" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  3  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "85" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  5  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "95" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  1  en  ?"
            foutx.Visible = True
            '#################################################################################
        ElseIf lbTel4.Text = "5" Then
            ' Steps 5, 7 and 9 fill lBij10, lSomE1 and lSomE2 in turn. Step 9 jumps to 11, passing
            ' over 10. The lSomE2 steps show goed3b, while the lBij10 and lSomE1 steps show
            ' goed1b.
            lbTel4.Text = "6"
            lBij10.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            lSomE1.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "11"
            lSomE2.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            ' These are the values ending in 2 that the hint branch above leaves out. They write
            ' lTot10 and show goed2b whatever lTot10 held.
            lTot10.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43"
            lTot10.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53"
            lTot10.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "25" Then
            ' Steps 25 and 65 leave the counter on 26 or 66, which no branch handles. The lSomE1
            ' steps begin at 27 and 67.
            lbTel4.Text = "26"
            lBij10.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "65" Then
            lbTel4.Text = "66"
            lBij10.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            lSomE1.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "67" Then
            lbTel4.Text = "68"
            lSomE1.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "29" Then
            ' As with step 9, steps 29 and 69 jump two places, to 31 and 71.
            lbTel4.Text = "31"
            lSomE2.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "69" Then
            lbTel4.Text = "71"
            lSomE2.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True
            '####################################################################
        ElseIf lbTel5.Text = "21" Then
            ' The lbTel5 stap branches only fill lbStap2 or lbStap4 and show goed1c or goed2c,
            ' never goedx. Each step has its own fixed mark: for example, 21, 41 and 61 show
            ' goed1c, while 36, 106 and 166 show goed2c.
            lbTel5.Text = "22"
            lbStap2.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37"
            lbStap2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42"
            lbStap2.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "61" Then
            lbTel5.Text = "62"
            lbStap2.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "71" Then
            lbTel5.Text = "72"
            lbStap2.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "81" Then
            lbTel5.Text = "82"
            lbStap2.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "91" Then
            lbTel5.Text = "92"
            lbStap2.Text = "2"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "106" Then
            lbTel5.Text = "107"
            lbStap2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "141" Then
            lbTel5.Text = "142"
            lbStap2.Text = "2"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "166" Then
            lbTel5.Text = "167"
            lbStap2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "186" Then
            lbTel5.Text = "187"
            lbStap2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "196" Then
            lbTel5.Text = "197"
            lbStap2.Text = "2"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "57" Then
            ' Steps 62, 72 and 187 directly follow the lbStap2 steps 61, 71 and 186. For those,
            ' consecutive clicks fill lbStap2 and then lbStap4.
            lbTel5.Text = "58"
            lbStap4.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "62" Then
            lbTel5.Text = "63"
            lbStap4.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "72" Then
            lbTel5.Text = "73"
            lbStap4.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "102" Then
            lbTel5.Text = "103"
            lbStap4.Text = "2"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "127" Then
            lbTel5.Text = "128"
            lbStap4.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "147" Then
            lbTel5.Text = "148"
            lbStap4.Text = "2"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "162" Then
            lbTel5.Text = "163"
            lbStap4.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "182" Then
            lbTel5.Text = "183"
            lbStap4.Text = "2"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "187" Then
            lbTel5.Text = "188"
            lbStap4.Text = "2"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "59" Then
            lbTel5.Text = "60"
            ' Every lbSom3 step is two above an lbStap4 step (57 and 59, 62 and 64, up to 187 and
            ' 189), so one unhandled value lies between them. Each step also writes "2" into its
            ' own E label: 59 to E12, 64 to E13, 74 to E15, 104 to E21, 129 to E26, 149 to E30,
            ' 164 to E33, 184 to E37 and 189 to E38.
            lbSom3.Text = "2"
            E12.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "64" Then
            lbTel5.Text = "65"
            lbSom3.Text = "2"
            E13.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "74" Then
            lbTel5.Text = "75"
            lbSom3.Text = "2"
            E15.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "104" Then
            lbTel5.Text = "105"
            lbSom3.Text = "2"
            E21.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "129" Then
            lbTel5.Text = "130"
            lbSom3.Text = "2"
            E26.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "149" Then
            lbTel5.Text = "150"
            lbSom3.Text = "2"
            E30.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "164" Then
            lbTel5.Text = "165"
            lbSom3.Text = "2"
            E33.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "184" Then
            lbTel5.Text = "185"
            lbSom3.Text = "2"
            E37.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True
            '######################################################################
        ElseIf lbTel5.Text = "189" Then
            lbTel5.Text = "190"
            lbSom3.Text = "2"
            E38.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "12" Then
            ' The lbTel6 steps write "12" instead of "2" into lbSom6 and an Is label. Each counter
            ' value equals that label's suffix; for example, step 21 fills Is21. These are the
            ' same nine suffixes as the E labels above. Steps 12 and 13, and steps 37 and 38, are
            ' consecutive, so two clicks fill both labels of the pair.
            lbTel6.Text = "13"
            lbSom6.Text = "12"
            Is12.Text = "12"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            lbSom6.Text = "12"
            Is13.Text = "12"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            lbSom6.Text = "12"
            Is15.Text = "12"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            lbSom6.Text = "12"
            Is21.Text = "12"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "27"
            lbSom6.Text = "12"
            Is26.Text = "12"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "30" Then
            lbTel6.Text = "31"
            lbSom6.Text = "12"
            Is30.Text = "12"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "34"
            lbSom6.Text = "12"
            Is33.Text = "12"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "37" Then
            lbTel6.Text = "38"
            lbSom6.Text = "12"
            Is37.Text = "12"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "38" Then
            lbTel6.Text = "39"
            lbSom6.Text = "12"
            Is38.Text = "12"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' Reached when no counter holds a listed value, including a hinted lbTel4 step whose
            ' answer label is no longer "?". All four fout marks are shown together and no counter
            ' label is changed.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
        '####################################################################################

        If aan.Visible = True AndAlso TellersStand() <> oudeTellers Then
            ' This runs only when a counter moved on, so only after a right answer. Sound plays
            ' only while the aan control is visible.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

End Class
