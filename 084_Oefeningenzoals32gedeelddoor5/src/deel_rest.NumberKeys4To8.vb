' Runs a step-by-step exercise through the digit keys 4 to 8. Each key's Click handler compares
' the form's progress counters, which are held as the text of the labels lbTel1, lbTel2 and
' lbTel3, against the states in which that digit is accepted. On a match the handler moves that
' counter to its next state, writes the digit into the label tied to that state, and shows a goed
' marker (or picG1/picG2) together with goedx. The counters are tested in a fixed order (lbTel1,
' then lbTel2, then lbTel3), the first match wins, and so one click advances at most one counter.
' All five handlers read and write the same counters, so a sequence can pass between keys: key 6
' moves lbTel1 from 3 to 4, then key 5 moves it from 4 to 5. A press that matches no state shows
' fout1, fout1b and foutx and changes nothing else.
Partial Public Class deel_rest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts 4. Each branch ties one counter value to the label that receives the digit, the
    ''' marker to show, and the counter's next value. The tests are plain string equality on Text,
    ''' so a counter holding "041" or an empty string matches no branch here and, if the other
    ''' counters match nothing either, the click falls to the no-match branch at the end.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        ' lbTel1 is tested first. As long as it holds one of the values listed in this block, the
        ' lbTel2 and lbTel3 branches are not reached on this click, even when they would match.
        If lbTel1.Text = "41" Then
            ' Usually the counter moves up by one (41 becomes 42) and the digit goes to t1. The
            ' pairs 41/47, 71/77 and 81/87 follow the same layout: the first value of each pair
            ' fills t1 and the second fills t2, and both show goed1.
            lbTel1.Text = "42"
            t1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            t2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            t1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "77" Then
            lbTel1.Text = "78"
            t2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            t1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "87" Then
            lbTel1.Text = "88"
            t2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            ' From 32, a second press of 4 matches the 33 branch further down. Pressing 4 twice
            ' therefore goes 32 → 33 (e1 = 4, goed2) → 34 (quot = 4, goed1). Because this is an
            ' ElseIf chain, each click takes only one of those steps.
            lbTel1.Text = "33"
            e1.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            ' 38 jumps to 41, not 39, and this branch shows goed3 instead of goed1 or goed2. The
            ' same skip to the next value ending in 1 happens at 28 → 31, 78 → 81 and 88 → 91 on
            ' the other keys.
            lbTel1.Text = "41"
            e2.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            quot.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            ' 36 → 37 and 56 → 57 fill fac2 with goed2, and 33 and 53 fill quot with goed1. Each
            ' group of ten in lbTel1 uses the same units digits for the same labels.
            fac2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            quot.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "56" Then
            lbTel1.Text = "57"
            fac2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "161" Then
            lbTel2.Text = "162"
            t1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "164" Then
            lbTel2.Text = "165"
            ' Within a band the target label changes from step to step: 161 fills t1, 164 fills t0
            ' and 167 fills t00. The 181–188 band below repeats that layout, and the 101–108 band
            ' does too on key 5.
            t0.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "167" Then
            lbTel2.Text = "168"
            t00.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "181" Then
            lbTel2.Text = "182"
            t1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "184" Then
            lbTel2.Text = "185"
            t0.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "187" Then
            lbTel2.Text = "188"
            t00.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            t0.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            e1.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            ' Values ending in 2 fill e1 and values ending in 8 fill e00, both with goed2 (22/28,
            ' 42/48, 102/108 here). Keys 5, 6 and 8 use the same pattern for other bands.
            e00.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            e1.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49"
            e00.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "102" Then
            lbTel2.Text = "103"
            e1.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "108" Then
            lbTel2.Text = "109"
            e00.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "105" Then
            lbTel2.Text = "106"
            e0.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70"
            ' Example of a chain across keys: 169 on key 4 fills verschil and goes to 170. Key 7
            ' at 170 fills quot1 and goes to 171. Key 4 at 171 fills rest1 and goes to 181.
            verschil.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            ' 71 jumps a whole ten to 81 and shows goed3 once rest1 is filled. 171 → 181 just
            ' below and 51 → 61 on key 6 do the same.
            lbTel2.Text = "81"
            rest1.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "169" Then
            lbTel2.Text = "170"
            verschil.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "171" Then
            lbTel2.Text = "181"
            rest1.Text = "4"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            quot0x.Text = "4"
            quot4.Text = "4"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            quot0x.Text = "4"
            quot6.Text = "4"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            rest0y.Text = "4"
            rest10b.Text = "4"
            picG2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            rest0y.Text = "4"
            rest14b.Text = "4"
            picG2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" Then
            lbTel3.Text = "39"
            rest0y.Text = "4"
            rest19b.Text = "4"
            picG2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts 5, using the same scheme as Klik4_Click. lbTel3 is accepted here only at 3.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        If lbTel1.Text = "4" Then
            ' Continues a chain that starts on key 6: key 6 at 3 writes quot and goes to 4, this
            ' branch writes fac1 = 5 and goes to 5, and key 6 at 6 then writes fac2. The 54 branch
            ' below fills fac1 for a later group in the same way.
            lbTel1.Text = "5"
            fac1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            ' 21 fills t1 and 27 fills t2, following the same pairing as 41/47 on key 4.
            lbTel1.Text = "22"
            t1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            t2.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            ' 13 → 14 writes quot and 16 → 17 writes fac2, the same units-digit roles as 33 and 36
            ' on key 4.
            lbTel1.Text = "14"
            quot.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            fac2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            fac1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "101" Then
            ' In the 101–108 band, 101 fills t1, 104 fills t0 and 107 fills t00, matching the 161
            ' band on key 4.
            lbTel2.Text = "102"
            t1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "104" Then
            lbTel2.Text = "105"
            t0.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "107" Then
            lbTel2.Text = "108"
            t00.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "182" Then
            ' 182 fills e1 and 188 fills e00. Key 4 at 187 fills t00 and moves the counter to 188,
            ' so pressing 4 then 5 fills t00 and then e00.
            lbTel2.Text = "183"
            e1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "188" Then
            lbTel2.Text = "189"
            e00.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then
            ' lbTel3 goes from 3 to 4 and the digit goes into quot0x and quot2, with picG1 shown.
            lbTel3.Text = "4"
            quot0x.Text = "5"
            quot2.Text = "5"
            picG1.Visible = True
            goedx.Visible = True
        Else
            ' Same no-match result as on key 4: only fout1, fout1b and foutx are shown.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts 6. This handler has the longest list of accepted states in this class, spread over
    ''' all three counters.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' 3 → 4 writes quot and 6 → 7 writes fac2. Key 5 at 4 fills fac1 between these two steps.
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            quot.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            fac2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            t1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "67" Then
            lbTel1.Text = "68"
            t2.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            e1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            ' 28 jumps to 31 after filling e2 and shows goed3. This matches the 38 → 41 jump on
            ' key 4.
            lbTel1.Text = "31"
            e2.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            quot.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "76" Then
            lbTel1.Text = "77"
            fac2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            quot.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "86" Then
            lbTel1.Text = "87"
            fac2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            ' 14 and 34 fill fac1. On key 5, 13 → 14 writes quot, so pressing 5 then 6 from 13
            ' fills quot and then fac1.
            lbTel1.Text = "15"
            fac1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            fac1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            t1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            t00.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            e1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "68" Then
            lbTel2.Text = "69"
            e00.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "122" Then
            lbTel2.Text = "123"
            e1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "128" Then
            lbTel2.Text = "129"
            e00.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            ' The quot/quot1 branches come in pairs seven apart: 23/30, 63/70, 83/90, 103/110 and
            ' 143/150. The lower value fills quot with goed1 and the higher fills quot1 with
            ' goed2.
            lbTel2.Text = "24"
            quot.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            quot1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            quot.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            quot1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            quot.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            quot1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "103" Then
            lbTel2.Text = "104"
            quot.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "110" Then
            lbTel2.Text = "111"
            quot1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "143" Then
            lbTel2.Text = "144"
            quot.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "150" Then
            lbTel2.Text = "151"
            quot1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "165" Then
            lbTel2.Text = "166"
            e0.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" Then
            ' 49 → 50 fills verschil. Key 8 at 50 fills quot1 and goes to 51, and the next branch
            ' takes 51 to 61 while filling rest1.
            lbTel2.Text = "50"
            verschil.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "61"
            rest1.Text = "6"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then
            ' lbTel3 states 1, 15, 17, 23, 27, 29, 31 and 35 each fill quot0x plus their own
            ' numbered quot label, from quot01 up to quot18.
            lbTel3.Text = "2"
            quot0x.Text = "6"
            quot01.Text = "6"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            quot0x.Text = "6"
            quot8.Text = "6"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            quot0x.Text = "6"
            quot9.Text = "6"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            quot0x.Text = "6"
            quot12.Text = "6"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            quot0x.Text = "6"
            quot14.Text = "6"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            quot0x.Text = "6"
            quot15.Text = "6"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            quot0x.Text = "6"
            quot16.Text = "6"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            quot0x.Text = "6"
            quot18.Text = "6"
            picG1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "26" Then
            ' 26 is the only lbTel3 state on key 6 that fills rest labels: rest0y and rest13b,
            ' with picG2. Key 8 at 25 fills quot13 and moves the counter to 26, so it leads
            ' straight into this step.
            lbTel3.Text = "27"
            rest0y.Text = "6"
            rest13b.Text = "6"
            picG2.Visible = True
            goedx.Visible = True
        Else
            ' No counter held a state accepted for 6, so only the no-match markers are shown.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts 7, using the same scheme with fewer states.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        If lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            t1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "97" Then
            lbTel1.Text = "98"
            t2.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            quot.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            fac2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            quot.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            fac2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            ' Example: from 43, pressing 7 twice goes 43 → 44 (quot = 7, goed1), then 44 → 45
            ' (fac1 = 7, goed2). The earlier 43 branch cannot fire on the second click because the
            ' counter already reads 44.
            lbTel1.Text = "45"
            fac1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            fac1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "44" Then
            ' lbTel2 44 → 45 fills t0. Key 8 at 43 fills quot and leads into this step.
            lbTel2.Text = "45"
            t0.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "163" Then
            lbTel2.Text = "164"
            quot.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "170" Then
            ' 170 → 171 fills quot1. It is the middle step of the 169 → 170 → 171 → 181 chain that
            ' passes through keys 4, 7 and 4.
            lbTel2.Text = "171"
            quot1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            e0.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "5" Then
            ' lbTel3 at 5, 9 and 37 fills quot0x plus quot3, quot5 or quot19 respectively.
            lbTel3.Text = "6"
            quot0x.Text = "7"
            quot3.Text = "7"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            quot0x.Text = "7"
            quot5.Text = "7"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            quot0x.Text = "7"
            quot19.Text = "7"
            picG1.Visible = True
            goedx.Visible = True
        Else
            ' No counter matched a state accepted for 7, so only the no-match markers are shown.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts 8. Its lbTel1 states fill e1, e2, quot, fac2 and fac1.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        If lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            e1.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "78" Then
            ' 78 jumps to 81 and 88 jumps to 91 after filling e2, each showing goed3. The 72 → 73
            ' and 82 → 83 steps before them fill e1.
            lbTel1.Text = "81"
            e2.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            e1.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "88" Then
            lbTel1.Text = "91"
            e2.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            quot.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "96" Then
            lbTel1.Text = "97"
            fac2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            ' 24, 74 and 84 fill fac1 with goed2. Key 7 at 23 and key 6 at 73 or 83 write quot and
            ' lead into these steps.
            lbTel1.Text = "25"
            fac1.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75"
            fac1.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85"
            fac1.Text = "8"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            ' lbTel2 2 → 3 fills e1 and 8 → 9 fills e00. This is the lowest band of lbTel2 values
            ' accepted in these handlers.
            lbTel2.Text = "3"
            e1.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            e00.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "142" Then
            lbTel2.Text = "143"
            e1.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "148" Then
            lbTel2.Text = "149"
            e00.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            quot.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" Then
            ' 50 → 51 fills quot1 and sits between key 6 at 49 (verschil) and key 6 at 51 (rest1,
            ' which jumps to 61).
            lbTel2.Text = "51"
            quot1.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "125" Then
            ' 125 and 185 fill e0 with goed1, as 105 does on key 4 and 165 on key 6.
            lbTel2.Text = "126"
            e0.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "185" Then
            lbTel2.Text = "186"
            e0.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "19" Then
            ' lbTel3 19 → 20 fills quot10 and 25 → 26 fills quot13, each also setting quot0x and
            ' showing picG1.
            lbTel3.Text = "20"
            quot0x.Text = "8"
            quot10.Text = "8"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            quot0x.Text = "8"
            quot13.Text = "8"
            picG1.Visible = True
            goedx.Visible = True
        Else
            ' No counter held a state accepted for 8, so only the no-match markers are shown and
            ' no state moves.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
