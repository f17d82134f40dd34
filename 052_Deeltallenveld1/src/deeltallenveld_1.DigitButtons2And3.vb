' Handles clicks on the digit buttons 2 and 3 of a division exercise that is filled in step by
' step. Progress is kept as text in the labels lbTel1 to lbTel7, and each handler runs one long
' If/ElseIf chain that compares those labels with fixed step values. The first branch that matches
' moves its counter on, writes the clicked digit into an answer label such as Som1, Som2,
' deeltalT1 or fac2, and shows goed markers; some branches also fill a result label and the raadx
' explanation. A few branches only show pic0 and a hint in raad4 without moving any counter. When
' nothing matches, the fout markers are shown and no sound is loaded; otherwise the success sound
' is loaded when aan is visible.
Imports System.Data.SqlServerCe
Imports System.Media
Partial Public Class deeltallenveld_1
    Inherits System.Windows.Forms.Form


    'Een klik op de knop OM 2
    Private Sub Klik2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click

        '--- Deeltallenveld, oranje --> rood-----------'''''''''
        If (lbTel1.Text = "43") Then
            ' The chain tests lbTel1 first, then lbTel2 and so on up to lbTel7, and stops at the
            ' first equal value, so a later counter is only looked at when every earlier test
            ' failed. The test compares exact label text: with lbTel1 at "43", a click on 2 turns
            ' it into "44", puts "2" in Som1 and shows goed1, while "44" matches nothing for
            ' lbTel1 and falls through to the lbTel2 tests.
            lbTel1.Text = "44"
            Som1.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel1.Text = "46") Then
            ' Each lbTel1 step in this handler moves the counter on by exactly one, so a second
            ' click on 2 right after a match only succeeds if some counter in the chain holds one
            ' of its listed values.
            lbTel1.Text = "47"
            Som1.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel1.Text = "61") Then
            lbTel1.Text = "62"
            Som1.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel1.Text = "64") Then
            lbTel1.Text = "65"
            Som1.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel1.Text = "103") Then
            lbTel1.Text = "104"
            Som1.Text = "2"
            goed1.Visible = True

            '--- Deeltallenveld, groen --> rood-----------'''''''''
        ElseIf (lbTel2.Text = "13") Then
            ' The lbTel2 tests only run when lbTel1 held none of its five values above, and these
            ' steps write to the same Som1 and goed1 targets as the lbTel1 steps.
            lbTel2.Text = "14"
            Som1.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel2.Text = "16") Then
            lbTel2.Text = "17"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel2.Text = "67") Then
            lbTel2.Text = "68"
            Som1.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel2.Text = "70") Then
            lbTel2.Text = "71"
            Som1.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel2.Text = "82") Then
            lbTel2.Text = "83"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel2.Text = "85") Then
            lbTel2.Text = "86"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel2.Text = "88") Then
            lbTel2.Text = "89"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel2.Text = "115") Then
            lbTel2.Text = "116"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel2.Text = "118") Then
            lbTel2.Text = "119"
            Som1.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel2.Text = "43") Then
            ' From here the lbTel2 steps fill the second answer. The counter jumps by two (43 to
            ' 45, so this branch never shows 44), a numbered label (lb2 here) receives the number,
            ' Som2 and goed2 are set, and raadx gets a division with its multiplication check
            ' before goedx is shown.
            lbTel2.Text = "45"
            lb2.Text = "2"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "2  :  2   =   1, want ik weet: 2  =  2  x  1"
            goedx.Visible = True
        ElseIf (lbTel2.Text = "46") Then
            lbTel2.Text = "48"
            lb11.Text = "2"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "2  :  1  =  2, want ik weet: 2  =  1  x  2"
            goedx.Visible = True
        ElseIf (lbTel2.Text = "50") Then
            ' Worked case: lbTel2 at "50" becomes "51", lb52 shows "12", Som2 shows "2" and raadx
            ' reads 12 : 2 = 6 with the check 12 = 2 x 6. Unlike the 43 and 46 steps, this one
            ' advances by one.
            lbTel2.Text = "51"
            lb52.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "12 : 2 = 6, want ik weet: 12 = 2 x 6"
            goedx.Visible = True
        ElseIf (lbTel2.Text = "53") Then
            lbTel2.Text = "54"
            lb16.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "12 : 6 = 2, want ik weet: 12 = 6 x 2"
            goedx.Visible = True
        ElseIf (lbTel2.Text = "62") Then
            lbTel2.Text = "63"
            lb33.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "12 : 3 = 4, want ik weet: 12 = 3 x 4"
            goedx.Visible = True
        ElseIf (lbTel2.Text = "65") Then
            lbTel2.Text = "66"
            lb24.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "12 : 4 = 3, want ik weet: 12 = 4 x 3"
            goedx.Visible = True

        ElseIf (lbTel3.Text = "61") Then  '''  nummer 61
            ' lbTel3 is reached only when neither lbTel1 nor lbTel2 matched. Its first group
            ' repeats the Som1 step of the earlier counters with its own values.
            lbTel3.Text = "62"
            Som1.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel3.Text = "64") Then  '''  nummer 64
            lbTel3.Text = "65"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel3.Text = "73") Then
            lbTel3.Text = "74"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel3.Text = "76") Then
            lbTel3.Text = "77"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel3.Text = "85") Then
            lbTel3.Text = "86"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel3.Text = "88") Then
            lbTel3.Text = "89"
            Som1.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel3.Text = "37") Then
            ' The Som2 steps of lbTel3 at 37 and 40 skip one counter value (37 to 39, 40 to 42),
            ' while the steps at 68, 71, 92 and 95 advance by one.
            lbTel3.Text = "39"
            lb11.Text = "2"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "2  :  1  =  2, want ik weet: 2  =  1  x  2"
            goedx.Visible = True
        ElseIf (lbTel3.Text = "40") Then
            lbTel3.Text = "42"
            lb2.Text = "2"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "2  :  2  =  1, want ik weet: 2  =  2  x  1"
            goedx.Visible = True
        ElseIf (lbTel3.Text = "68") Then
            lbTel3.Text = "69"
            lb24.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "12 : 4 = 3, want ik weet: 12 = 4 x 3"
            goedx.Visible = True
        ElseIf (lbTel3.Text = "71") Then
            lbTel3.Text = "72"
            lb33.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "12 : 3 = 4, want ik weet: 12 = 3 x 4"
            goedx.Visible = True
        ElseIf (lbTel3.Text = "73") Then
            lbTel3.Text = "75"
            lb64.Text = "28"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "28 : 4 = 7, want ik weet: 28 = 4 x 7"
            goedx.Visible = True
        ElseIf (lbTel3.Text = "76") Then
            lbTel3.Text = "78"
            lb37.Text = "28"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "28 : 7 = 4, want ik weet: 28 = 7 x 4"
            goedx.Visible = True
        ElseIf (lbTel3.Text = "92") Then
            lbTel3.Text = "93"
            ' lb74 and lb38 both receive "32" in this pair of steps. The lbTel6 steps 22 and 26
            ' fill the same two labels again, in swapped order.
            lb74.Text = "32"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "32 : 4 = 8, want ik weet: 32 = 4 x 8"
            goedx.Visible = True
        ElseIf (lbTel3.Text = "95") Then
            lbTel3.Text = "96"
            lb38.Text = "32"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "32 : 8 = 4, want ik weet: 32 = 8 x 4"
            goedx.Visible = True

        ElseIf (lbTel4.Text = "21") Then
            ' For lbTel4 the digit goes into deeltalT1 or deeltalT2 instead of Som1: steps 21 and
            ' 81 fill deeltalT1, and steps 25 and 85 fill deeltalT2.
            lbTel4.Text = "22"
            deeltalT1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel4.Text = "25") Then
            lbTel4.Text = "26"
            deeltalT2.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel4.Text = "81") Then
            lbTel4.Text = "82"
            deeltalT1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel4.Text = "85") Then
            lbTel4.Text = "86"
            deeltalT2.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel4.Text = "52") Then
            ' These deeltalE steps fill an answer label and a result label together but do not
            ' touch raadx, so raadx keeps whatever text it already had.
            lbTel4.Text = "53"
            deeltalE1.Text = "2"
            lb52.Text = "12"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel4.Text = "56") Then
            lbTel4.Text = "57"
            deeltalE2.Text = "2"
            lb16.Text = "12"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel4.Text = "62") Then
            lbTel4.Text = "63"
            deeltalE1.Text = "2"
            lb66.Text = "42"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel4.Text = "66") Then
            lbTel4.Text = "67"
            deeltalE2.Text = "2"
            lb57.Text = "42"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel4.Text = "53") Then
            ' The 52 step above sets lbTel4 to 53. Provided lbTel1 to lbTel3 match nothing, two
            ' clicks on 2 in a row therefore fill deeltalE1 and then fac1.
            lbTel4.Text = "54"
            fac1.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel4.Text = "58") Then
            ' This step advances the counter by three, from 58 to 61. It fills fac4 and shows
            ' goed2 and goedx rather than goed1.
            lbTel4.Text = "61"
            fac4.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel4.Text = "57") Then
            ' The hint branch changes no counter and shows no goed marker; only pic0 and the raad4
            ' text appear. Because the branch does not leave the Sub, the sound test below still
            ' runs. The 56 step sets lbTel4 to 57, so the next click on 2 lands here, and further
            ' clicks on 2 keep showing this hint while no earlier counter matches.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 2 uit. Dus ... !"

        ElseIf (lbTel5.Text = "1") Then
            ' lbTel5 follows the same pattern as lbTel4 with its own values: steps 1 and 21 fill
            ' deeltalT1, and steps 5 and 25 fill deeltalT2.
            lbTel5.Text = "2"
            deeltalT1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel5.Text = "5") Then
            lbTel5.Text = "6"
            deeltalT2.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel5.Text = "21") Then
            lbTel5.Text = "22"
            deeltalT1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel5.Text = "25") Then
            lbTel5.Text = "26"
            deeltalT2.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel5.Text = "72") Then
            lbTel5.Text = "73"
            deeltalE1.Text = "2"
            lb57.Text = "42"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel5.Text = "76") Then
            lbTel5.Text = "77"
            deeltalE2.Text = "2"
            lb66.Text = "42"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel5.Text = "53") Then
            ' Hint step for lbTel5. The counter stays at 53, so a click on 2 from here never
            ' reaches the 54 and 57 fac steps below.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 2 uit. Dus ... !"
        ElseIf (lbTel5.Text = "54") Then
            lbTel5.Text = "55"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel5.Text = "57") Then
            lbTel5.Text = "58"
            fac3.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel6.Text = "1") Then
            lbTel6.Text = "2"
            deeltalT1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel6.Text = "5") Then
            lbTel6.Text = "6"
            deeltalT2.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel6.Text = "22") Then
            ' The lbTel6 steps pair an E label with a result label. Both pairs that write "72"
            ' (32/36 and 82/86) use lb88 with deeltalE1 and lb79 with deeltalE2.
            lbTel6.Text = "23"
            deeltalE1.Text = "2"
            lb38.Text = "32"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "26") Then
            lbTel6.Text = "27"
            deeltalE2.Text = "2"
            lb74.Text = "32"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "32") Then
            lbTel6.Text = "33"
            deeltalE1.Text = "2"
            lb88.Text = "72"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "36") Then
            lbTel6.Text = "37"
            deeltalE2.Text = "2"
            lb79.Text = "72"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "82") Then
            lbTel6.Text = "83"
            deeltalE1.Text = "2"
            lb88.Text = "72"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "86") Then
            lbTel6.Text = "87"
            deeltalE2.Text = "2"
            lb79.Text = "72"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel6.Text = "53") Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 2 uit. Dus ... !"
        ElseIf (lbTel6.Text = "54") Then
            lbTel6.Text = "55"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "57") Then
            lbTel6.Text = "58"
            fac3.Text = "2"
            goed1.Visible = True

        ElseIf (lbTel7.Text = "1") Then
            ' lbTel7 starts with the same deeltalT steps at 1 and 5 that lbTel5 and lbTel6 use.
            lbTel7.Text = "2"
            deeltalT1.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel7.Text = "5") Then
            lbTel7.Text = "6"
            deeltalT2.Text = "2"
            goed1.Visible = True
        ElseIf (lbTel7.Text = "82") Then
            ' lbTel7 reverses the lbTel6 targets: its deeltalE1 step writes "72" to lb79, and its
            ' deeltalE2 step writes it to lb88.
            lbTel7.Text = "83"
            deeltalE1.Text = "2"
            lb79.Text = "72"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel7.Text = "86") Then
            lbTel7.Text = "87"
            deeltalE2.Text = "2"
            lb88.Text = "72"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel7.Text = "53") Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 2 uit. Dus ... !"
        ElseIf (lbTel7.Text = "54") Then
            lbTel7.Text = "55"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel7.Text = "57") Then
            lbTel7.Text = "58"
            fac3.Text = "2"
            goed1.Visible = True


        Else
            ' No step matched. Both fout markers are shown, no counter changes, and Exit Sub skips
            ' the sound test, so the same click from the same state lands here again.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub

        End If

        ' aan being visible acts as the sound switch. This test comes after the whole chain, so it
        ' runs whichever branch was taken; the error branch leaves the Sub before reaching it.
        If (aan.Visible = True) Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If

    End Sub


    'Een klik op de knop OM 3
    Private Sub Klik3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        '--- Deeltallenveld, oranje --> rood-----------'''''''''
        If (lbTel1.Text = "31") Then
            ' The 3 handler uses the same ordered chain over lbTel1 to lbTel7 with its own step
            ' values. A value listed only for 2 does not count here: lbTel1 at "43" shows the fout
            ' markers when 3 is clicked, unless a later counter matches.
            lbTel1.Text = "32"
            Som1.Text = "3"
            goed1.Visible = True

        ElseIf (lbTel1.Text = "34") Then
            lbTel1.Text = "35"
            Som1.Text = "3"
            goed1.Visible = True

        ElseIf (lbTel1.Text = "91") Then
            lbTel1.Text = "92"
            Som1.Text = "3"
            goed1.Visible = True

        ElseIf (lbTel1.Text = "94") Then
            lbTel1.Text = "95"
            Som1.Text = "3"
            goed1.Visible = True

        ElseIf (lbTel1.Text = "73") Then
            ' The lbTel1 values here are not in ascending order (73 and 76 come after 94). This
            ' has no effect, because each value appears once for this counter.
            lbTel1.Text = "74"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf (lbTel1.Text = "76") Then
            lbTel1.Text = "77"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf (lbTel1.Text = "106") Then
            lbTel1.Text = "107"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf (lbTel2.Text = "73") Then
            lbTel2.Text = "74"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf (lbTel2.Text = "76") Then
            lbTel2.Text = "77"
            Som1.Text = "3"
            goed1.Visible = True

        ElseIf (lbTel2.Text = "97") Then
            ' Worked case: lbTel2 at "97" jumps to "99", lb3 and Som2 receive "3", and raadx shows
            ' 3 : 3 = 1. The 100 step likewise jumps to 102 and fills lb21.
            lbTel2.Text = "99"
            lb3.Text = "3"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "3  :  3  =  1, want ik weet: 3  =  3  x  1"
            goedx.Visible = True

        ElseIf (lbTel2.Text = "100") Then
            lbTel2.Text = "102"
            lb21.Text = "3"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "3  :  1  =  3, want ik weet: 3  =  1  x  3"
            goedx.Visible = True

        ElseIf (lbTel3.Text = "91") Then
            lbTel3.Text = "92"
            Som1.Text = "3"
            goed1.Visible = True

        ElseIf (lbTel3.Text = "94") Then
            lbTel3.Text = "95"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf (lbTel3.Text = "109") Then
            lbTel3.Text = "110"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf (lbTel3.Text = "112") Then
            lbTel3.Text = "113"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf (lbTel3.Text = "43") Then
            ' The lbTel3 steps at 43 and 46 fill the same labels, lb21 and lb3, as the lbTel2
            ' steps 100 and 97, with the two explanations in the opposite order.
            lbTel3.Text = "45"
            lb21.Text = "3"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "3  :  1  =  3, want ik weet: 3  =  1  x  3"
            goedx.Visible = True

        ElseIf (lbTel3.Text = "46") Then
            lbTel3.Text = "48"
            lb3.Text = "3"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "3  :  3  =  1, want ik weet: 3  =  3  x  1"
            goedx.Visible = True

        ElseIf (lbTel4.Text = "3") Then  ''''''''' 43 =3 x....
            ' Hint branch for 3 on lbTel4. The counter stays at "3" and nothing is marked correct,
            ' but the sound still loads when aan is visible. The fac2 and fac3 steps at 4 and 7
            ' each advance by one, to 5 and 8.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 3 uit. Dus ... !"

        ElseIf (lbTel4.Text = "4") Then
            lbTel4.Text = "5"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "7") Then
            lbTel4.Text = "8"
            fac3.Text = "3"
            goed1.Visible = True

        ElseIf (lbTel4.Text = "41") Then
            lbTel4.Text = "42"
            deeltalT1.Text = "3"
            goed1.Visible = True
        ElseIf (lbTel4.Text = "45") Then
            lbTel4.Text = "46"
            deeltalT2.Text = "3"
            goed1.Visible = True
        ElseIf (lbTel4.Text = "91") Then
            lbTel4.Text = "92"
            deeltalT1.Text = "3"
            goed1.Visible = True

        ElseIf (lbTel5.Text = "3") Then   '''''''''''' 53 =3 x....
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 3 uit. Dus ... !"
        ElseIf (lbTel5.Text = "4") Then
            lbTel5.Text = "5"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel5.Text = "7") Then
            lbTel5.Text = "8"
            fac3.Text = "3"
            goed1.Visible = True

        ElseIf (lbTel5.Text = "41") Then
            lbTel5.Text = "42"
            deeltalT1.Text = "3"
            goed1.Visible = True
        ElseIf (lbTel5.Text = "45") Then
            lbTel5.Text = "46"
            deeltalT2.Text = "3"
            goed1.Visible = True

        ElseIf (lbTel5.Text = "32") Then
            ' Worked case: lbTel5 at "32" becomes "33", deeltalE1 shows "3" and lb87 shows "63".
            ' The 36 step fills deeltalE2 and lb69 instead, and the 82/86 pair repeats that split.
            lbTel5.Text = "33"
            deeltalE1.Text = "3"
            lb87.Text = "63"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel5.Text = "36") Then
            lbTel5.Text = "37"
            deeltalE2.Text = "3"
            lb69.Text = "63"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel5.Text = "82") Then
            lbTel5.Text = "83"
            deeltalE1.Text = "3"
            lb87.Text = "63"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel5.Text = "86") Then
            lbTel5.Text = "87"
            deeltalE2.Text = "3"
            lb69.Text = "63"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel6.Text = "21") Then
            ' lbTel6 has only two deeltalT steps here, at 21 and 25. Its hint and fac steps use
            ' the values 3, 4 and 7, the same as lbTel4, lbTel5 and lbTel7.
            lbTel6.Text = "22"
            deeltalT1.Text = "3"
            goed1.Visible = True
        ElseIf (lbTel6.Text = "25") Then
            lbTel6.Text = "26"
            deeltalT2.Text = "3"
            goed1.Visible = True

            ''''''' 63 = 3 x .....
        ElseIf (lbTel6.Text = "3") Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 3 uit. Dus ... !"
        ElseIf (lbTel6.Text = "4") Then
            lbTel6.Text = "5"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "7") Then
            lbTel6.Text = "8"
            fac3.Text = "3"
            goed1.Visible = True

            ''''''' 73 = 3 x .....
        ElseIf (lbTel7.Text = "21") Then
            lbTel7.Text = "22"
            deeltalT1.Text = "3"
            goed1.Visible = True
        ElseIf (lbTel7.Text = "25") Then
            lbTel7.Text = "26"
            deeltalT2.Text = "3"
            goed1.Visible = True

        ElseIf (lbTel7.Text = "12") Then
            ' lbTel7 writes "63" to lb69 with deeltalE1 and to lb87 with deeltalE2, the reverse of
            ' the lbTel5 pairing.
            lbTel7.Text = "13"
            deeltalE1.Text = "3"
            lb69.Text = "63"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel7.Text = "16") Then
            lbTel7.Text = "17"
            deeltalE2.Text = "3"
            lb87.Text = "63"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel7.Text = "62") Then
            lbTel7.Text = "63"
            deeltalE1.Text = "3"
            lb69.Text = "63"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel7.Text = "66") Then
            lbTel7.Text = "67"
            deeltalE2.Text = "3"
            lb87.Text = "63"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel7.Text = "3") Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 3 uit. Dus ... !"
        ElseIf (lbTel7.Text = "4") Then
            lbTel7.Text = "5"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel7.Text = "7") Then
            lbTel7.Text = "8"
            fac3.Text = "3"
            goed1.Visible = True

        Else
            ' Same failure path as in the 2 handler: the fout markers are shown, the counters are
            ' left unchanged, and the Sub ends before the sound test.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' As in the 2 handler, the sound test runs after any branch except the error branch,
        ' and needs the file at this absolute path.
        If (aan.Visible = True) Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub
End Class
