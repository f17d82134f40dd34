' Handles a click on Klik1 by advancing one of seven step counters, the labels lbTel1 through
' lbTel7, whose Text holds the current step as a string. A single If/ElseIf chain tests lbTel1
' first and lbTel7 last, so on each click only the first counter holding a listed value moves and
' later counters are left untouched. Each matched step writes the next step into the same label,
' may fill an answer label with "1" or "11", and makes goed labels visible. When nothing matches,
' the fout labels are shown and the handler returns early. Only a matched step reaches the final
' check that sets the sound file on audio when aan is visible.
Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Matching is exact string equality on Text, so a counter reading "01", " 1" or an empty
    ''' string matches no branch. If a value is added that already appears earlier in the chain for
    ''' the same label, only the earlier branch will ever run. This handler only ever sets Visible
    ''' to True, so it never hides goed or fout labels again.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Klik1.Click

        ' lbTel1 has priority: while it holds any listed value, lbTel2 to lbTel7 cannot advance,
        ' even if they also hold listed values. Its plain steps are the 1 and 7 of each ten from 1
        ' to 97. A step from a value ending in 1 shows goed1a only, and a step from a value ending
        ' in 7 also shows goedx.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            goed1a.Visible = True
            ' goedx comes with the 7 step of every ten, so in a run such as 1, 2 … 7, 8 only the
            ' second step shows it.
            goedx.Visible = True
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "57" Then
            lbTel1.Text = "58"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "67" Then
            lbTel1.Text = "68"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "77" Then
            lbTel1.Text = "78"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "87" Then
            lbTel1.Text = "88"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "97" Then
            lbTel1.Text = "98"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            ' The 16 to 21 run takes three clicks: 16 to 17 here fills verschil, 17 to 18 uses the
            ' plain 17 branch above, and 18 jumps to 21 below. Branch order within lbTel1 does not
            ' matter for this run because each branch tests a distinct value.
            lbTel1.Text = "17"
            verschil.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            ' Jumps by three, so 19 and 20 are never produced. Neither value has an lbTel1 branch,
            ' so if lbTel1 held one of them the click would be tested against lbTel2 onward. From
            ' 21, the next click uses the plain 21 branch and reaches 22.
            lbTel1.Text = "21"
            verschilE.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "76" Then
            ' The same three-click run as 16 to 21, shifted by 60: 76 to 77 here, 77 to 78 in the
            ' plain branch, then 78 to 81 below. It writes the same verschil and verschilE labels
            ' with the same "1", so both runs leave identical values.
            lbTel1.Text = "77"
            verschil.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "78" Then
            lbTel1.Text = "81"
            verschilE.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            ' Reached only when lbTel1 holds no listed value. lbTel2 steps from the 1, 3 and 5 of
            ' each ten; only the 5 step also shows goedx. Even values such as 2, 4 or 6 have no
            ' lbTel2 branch, so on the next click they pass the test on to lbTel3 onward.
            lbTel2.Text = "2"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "95" Then
            lbTel2.Text = "96"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            ' 20 has no plain branch, so this is its only exit. It lands on 21, which the plain 21
            ' branch advances to 22 on the next click. The 80 branch below behaves the same way
            ' and writes the same "1" into verschil0.
            lbTel2.Text = "21"
            verschil0.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "80" Then
            lbTel2.Text = "81"
            verschil0.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then
            ' lbTel3 mixes two patterns. Tens with an even tens digit (1, 7, 21, 27 … 87) use the
            ' 1 and 7 steps like lbTel1. Tens with an odd tens digit (11, 13, 15 … 95) use the 1,
            ' 3 and 5 steps like lbTel2. It also has special runs for 26 to 31 and for 33 to 40.
            lbTel3.Text = "2"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "87" Then
            lbTel3.Text = "88"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "95" Then
            lbTel3.Text = "96"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "34" Then
            ' The 33 to 36 run is spread over three branches: 33 to 34 in the plain branch with
            ' goed1a, 34 to 35 here filling afE, then 35 to 36 in the plain branch with goed1a and
            ' goedx. It takes three clicks in total.
            lbTel3.Text = "35"
            afE.Text = "1"
            goed2a.Visible = True
        ElseIf lbTel3.Text = "38" Then
            ' Starts a two-click run found only in lbTel3: 38 to 39 fills E1, and 39 to 40 fills
            ' E2. lbTel3 has no branch for 40, so once it is reached, further clicks are tested
            ' against lbTel4 onward or fall to the error branch.
            lbTel3.Text = "39"
            E1.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "39" Then
            lbTel3.Text = "40"
            E2.Text = "1"
            goed1a.Visible = True
            ' This is the only branch in the handler that changes appearance apart from Visible.
            ' Geel4 gets a DeepSkyBlue background and a Fixed3D border, and paars1 is set to
            ' FixedSingle. Nothing in this handler restores these properties.
            Geel4.BackColor = System.Drawing.Color.DeepSkyBlue
            Geel4.BorderStyle = BorderStyle.Fixed3D
            paars1.BorderStyle = BorderStyle.FixedSingle
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            ' Mirrors lbTel1's 16 to 21 run: 26 to 27 fills verschil, 27 to 28 is the plain step,
            ' and 28 jumps to 31. verschil and verschilE are also written by lbTel1 branches, and
            ' both writers use "1", so the order in which the counters run does not change those
            ' labels.
            lbTel3.Text = "27"
            verschil.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            ' Skips 29 and 30. 31 then advances to 32 through the plain odd-tens branch.
            lbTel3.Text = "31"
            verschilE.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "7" Then
            ' lbTel4 steps only from the 7 and the 9 of each ten from 7 to 49, and every step
            ' shows goed1b and goedx. Each written value (8, 10, 18, 20 and so on) has no lbTel4
            ' branch, so each step is a single click. After it, the next click is tested against
            ' lbTel5 onward.
            lbTel4.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "30"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "39" Then
            lbTel4.Text = "40"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "49" Then
            lbTel4.Text = "50"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "5" Then
            ' 5, 6 and 7 form a three-click run that fills verschil2a1, verschil2b2 and
            ' aftrekker2b1 in turn, and 8 to 9 then follows as a plain step. Steps from 5 and 7
            ' show goed1b, while steps from 6 and 8 show goed2b; all four also show goedx.
            lbTel5.Text = "6"
            verschil2a1.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            verschil2b2.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            aftrekker2b1.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            ' From 18 upward only the step from each ten's 8 exists. The resulting 9 has no
            ' branch, so each of these tens offers one click.
            lbTel5.Text = "19"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "29"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "38" Then
            lbTel5.Text = "39"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "48" Then
            lbTel5.Text = "49"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "4" Then
            ' lbTel6 is the longest group, with values from 4 up to 398. Steps from values ending
            ' in 2, 4 or 6 show goed2c, and steps from values ending in 7 show goed1c. Steps from
            ' values ending in 3 or 8 have their own branches further down. None of the plain 4, 6
            ' or 7 steps shows goedx.
            lbTel6.Text = "5"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "25"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "27"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "44" Then
            lbTel6.Text = "45"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "47" Then
            lbTel6.Text = "48"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "54" Then
            lbTel6.Text = "55"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "57" Then
            lbTel6.Text = "58"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "84" Then
            lbTel6.Text = "85"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "87" Then
            lbTel6.Text = "88"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "124" Then
            ' Values above 100 keep the same ending rules. The tens covered differ between the
            ' 4-and-7 pairs and the 4-and-6 pairs, so check both groups before adding or removing
            ' a value.
            lbTel6.Text = "125"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "127" Then
            lbTel6.Text = "128"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "134" Then
            lbTel6.Text = "135"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "137" Then
            lbTel6.Text = "138"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "144" Then
            lbTel6.Text = "145"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "147" Then
            lbTel6.Text = "148"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "184" Then
            lbTel6.Text = "185"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "187" Then
            lbTel6.Text = "188"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "194" Then
            lbTel6.Text = "195"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "197" Then
            lbTel6.Text = "198"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "224" Then
            lbTel6.Text = "225"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "227" Then
            lbTel6.Text = "228"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "234" Then
            lbTel6.Text = "235"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "237" Then
            lbTel6.Text = "238"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "274" Then
            ' In this range each step lands on a value ending in 5 or 8 that has no lbTel6 branch,
            ' so each pair member takes one click. For example, 277 becomes 278, and the next
            ' click passes to lbTel7.
            lbTel6.Text = "275"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "277" Then
            lbTel6.Text = "278"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "284" Then
            lbTel6.Text = "285"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "287" Then
            lbTel6.Text = "288"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "294" Then
            lbTel6.Text = "295"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "297" Then
            lbTel6.Text = "298"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "324" Then
            lbTel6.Text = "325"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "327" Then
            lbTel6.Text = "328"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "334" Then
            lbTel6.Text = "335"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "337" Then
            lbTel6.Text = "338"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "364" Then
            lbTel6.Text = "365"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "367" Then
            lbTel6.Text = "368"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "384" Then
            lbTel6.Text = "385"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "387" Then
            lbTel6.Text = "388"
            goed1c.Visible = True

        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "35"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "36" Then
            ' The 4-and-6 pairs produce 5 and 7 endings. For example, 36 becomes 37, which has no
            ' lbTel6 branch, so the counter stops there for this handler.
            lbTel6.Text = "37"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "64" Then
            lbTel6.Text = "65"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "66" Then
            lbTel6.Text = "67"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "74" Then
            lbTel6.Text = "75"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "76" Then
            lbTel6.Text = "77"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "94" Then
            lbTel6.Text = "95"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "96" Then
            lbTel6.Text = "97"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "104" Then
            lbTel6.Text = "105"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "106" Then
            lbTel6.Text = "107"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "114" Then
            lbTel6.Text = "115"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "116" Then
            lbTel6.Text = "117"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "154" Then
            lbTel6.Text = "155"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "156" Then
            lbTel6.Text = "157"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "164" Then
            lbTel6.Text = "165"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "166" Then
            lbTel6.Text = "167"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "174" Then
            lbTel6.Text = "175"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "176" Then
            lbTel6.Text = "177"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "204" Then
            lbTel6.Text = "205"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "206" Then
            lbTel6.Text = "207"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "214" Then
            lbTel6.Text = "215"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "216" Then
            lbTel6.Text = "217"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "244" Then
            lbTel6.Text = "245"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "246" Then
            lbTel6.Text = "247"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "254" Then
            lbTel6.Text = "255"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "256" Then
            lbTel6.Text = "257"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "264" Then
            lbTel6.Text = "265"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "266" Then
            lbTel6.Text = "267"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "304" Then
            lbTel6.Text = "305"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "306" Then
            lbTel6.Text = "307"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "314" Then
            lbTel6.Text = "315"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "316" Then
            lbTel6.Text = "317"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "344" Then
            lbTel6.Text = "345"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "346" Then
            lbTel6.Text = "347"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "354" Then
            lbTel6.Text = "355"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "356" Then
            lbTel6.Text = "357"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "374" Then
            lbTel6.Text = "375"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "376" Then
            lbTel6.Text = "377"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "394" Then
            lbTel6.Text = "395"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "396" Then
            lbTel6.Text = "397"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "242" Then
            ' 242 and 247 are the only lbTel6 values ending in 2 or 7 that also fill an answer
            ' label: aftrekker1b and aftrekkerE2b respectively. 247 is itself produced by the 246
            ' branch above, so going from 246 to 248 takes two clicks.
            lbTel6.Text = "243"
            aftrekker1b.Text = "1"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "247" Then
            lbTel6.Text = "248"
            aftrekkerE2b.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "33" Then
            ' Each step from a value ending in 3 fills verschil1b and lands on a value ending in 4
            ' that has its own branch above. So 33 reaches 35 in two clicks, and the same holds
            ' for 83, 173, 183, 373 and 93.
            lbTel6.Text = "34"
            verschil1b.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "38" Then
            ' Each step from a value ending in 8 jumps by three to the next ten's 1, writes
            ' verschilE2b and one v label, and shows goed3c and goedx. The resulting 41, 91, 101,
            ' 181, 191 and 381 have no lbTel6 branch. The v labels are also written by the
            ' matching lbTel7 branches, and both writers store the same text.
            lbTel6.Text = "41"
            verschilE2b.Text = "1"
            v4.Text = "1"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "83" Then
            lbTel6.Text = "84"
            verschil1b.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "88" Then
            ' 88 is also produced by the 87 branch above, so 87 reaches 91 in two clicks: first
            ' with goed1c, then with goed3c and goedx. v9 receives "11" here, unlike the "1"
            ' written to the other v labels. 187 to 191 works the same way with v19.
            lbTel6.Text = "91"
            verschilE2b.Text = "1"
            v9.Text = "11"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "173" Then
            lbTel6.Text = "174"
            verschil1b.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "178" Then
            lbTel6.Text = "181"
            verschilE2b.Text = "1"
            v18.Text = "1"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "183" Then
            lbTel6.Text = "184"
            verschil1b.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "188" Then
            lbTel6.Text = "191"
            verschilE2b.Text = "1"
            v19.Text = "11"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "373" Then
            lbTel6.Text = "374"
            verschil1b.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "378" Then
            lbTel6.Text = "381"
            verschilE2b.Text = "1"
            v38.Text = "1"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "93" Then
            lbTel6.Text = "94"
            verschil1b.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "98" Then
            lbTel6.Text = "101"
            verschilE2b.Text = "1"
            v10.Text = "1"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1" Then
            ' lbTel7 does not increment most values. It appends "+" (or "-" for 1), so the marked
            ' value no longer matches its branch. The next click then reaches the error branch,
            ' unless an earlier counter matches or the marked value has its own branch. Only "9+"
            ' and "19+" have one.
            lbTel7.Text = "1-"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "2" Then
            lbTel7.Text = "2+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "5" Then
            lbTel7.Text = "5+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "6+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "9+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "13+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "14+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "15+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "19+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "20" Then
            lbTel7.Text = "20+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "23" Then
            lbTel7.Text = "23+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "24" Then
            lbTel7.Text = "24+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "28" Then
            lbTel7.Text = "28+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "29" Then
            lbTel7.Text = "29+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "30" Then
            lbTel7.Text = "30+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "33" Then
            lbTel7.Text = "33+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "34" Then
            lbTel7.Text = "34+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "37" Then
            lbTel7.Text = "37+"
            goed1c.Visible = True
        ElseIf lbTel7.Text = "39" Then
            lbTel7.Text = "39+"
            goed1c.Visible = True


        ElseIf lbTel7.Text = "4" Then
            ' These steps write the next number instead of a suffix: each one fills verschil2c and
            ' one v label and shows goed2c and goedx. 4 to 5 is followed on the next click by the
            ' 5 branch above, which turns it into "5+".
            lbTel7.Text = "5"
            verschil2c.Text = "1"
            v4.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9+" Then
            ' "9+" exists only after the 9 branch above, so 9 reaches 11 in three clicks: 9 to
            ' "9+", "9+" to 10 here, and 10 to 11 next. v9 gets "11" on the second click and v10
            ' gets "1" on the third.
            lbTel7.Text = "10"
            verschil2c.Text = "1"
            v9.Text = "11"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "11"
            verschil2c.Text = "1"
            v10.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "18" Then
            ' 18 reaches "20+" in four clicks: 18 to 19 fills v18, 19 to "19+" in the suffix
            ' group, "19+" to 20 fills v19 with "11", and 20 to "20+".
            lbTel7.Text = "19"
            verschil2c.Text = "1"
            v18.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19+" Then
            lbTel7.Text = "20"
            verschil2c.Text = "1"
            v19.Text = "11"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "38" Then
            ' 38 to 39 fills v38. The next click turns 39 into "39+", which has no branch.
            lbTel7.Text = "39"
            verschil2c.Text = "1"
            v38.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True

        Else
            ' Reached only when none of lbTel1 to lbTel7 holds a listed value. This includes
            ' values this handler writes but never advances, for example lbTel1 at "2" while every
            ' other counter is also unlisted. All four fout labels are shown together, whichever
            ' counter was expected to move.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            ' Returning here skips the sound check below, so a failed click changes no counter, no
            ' answer label and no audio URL.
            Exit Sub
        End If

        ' This check runs after the whole chain, for every branch except the error branch.
        ' The visibility of aan is what switches the sound.
        If aan.Visible = True Then
            ' The same fixed path is used for every matched step. This handler never clears
            ' audio.URL when aan is hidden.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

End Class
