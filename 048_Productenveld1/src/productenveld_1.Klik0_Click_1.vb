' Moves seven counter labels, lbTel1 to lbTel7, through fixed text steps as the Klik0 and Klik1
' buttons are clicked, and fills multiplication result boxes when Klik0 finds a counter at one of
' its steps. Klik1 tests other steps of the same counters and sets Som1, Som2 or Hon1 to "1",
' while Klik0 sets Som2, Hon2 or Hon3 back to "0". The counter texts carry the sequence from one
' handler to the other, so one chain of clicks can span both. For example, Klik1 turns lbTel1 "91"
' into "92", and then Klik0 at "92" writes "10" into lb91 and moves lbTel1 to "93". Both handlers
' show the wrong marks on a miss. After a hit, both set the audio file when aan is visible.
Partial Public Class productenveld_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scores one click against the counter labels. The chain is a single If/ElseIf, so at most one
    ''' branch runs per click, and a hit on an earlier counter hides any hit on a later one. For
    ''' example, when lbTel1 and lbTel7 both read "5", only the lbTel1 branch (2 x 5) runs. A hit
    ''' writes the answer into its box, resets a label to "0" and shows the correct marks. No match
    ''' shows the wrong marks.
    ''' </summary>
    Private Sub Klik0_Click_1 (sender As Object, e As EventArgs) Handles Klik0.Click

        ' A text ending in "-" is its own state. Writing "89" leaves lbTel1 on the text that the
        ' 10 x 10 branch below tests, so a second click before lbTel1 changes again scores that
        ' branch as well.
        If lbTel1.text = "88-" Then
            ' The text "88-" comes only from Klik1's "88" branch, which also sets Hon1 to "1". So
            ' a Klik1 click and then this click take lbTel1 from "88" through "88-" to "89", and
            ' Hon1 is left at "1" while Hon2 goes to "0".
            lbTel1.text = "89"
            ' The "-" branches reset Hon2 and show goed1 only. No answer box, raadx or goedx is
            ' touched.
            Hon2.Text = "0"
            goed1.Visible = True

        ElseIf lbTel1.text = "118-" Then
            ' "118-" is set by Klik1's "118" branch. Moving it to "119" lines lbTel1 up with the
            ' last 10 x 10 test in this chain, the same way "89" does for the earlier one.
            lbTel1.text = "119"
            Hon2.Text = "0"
            goed1.Visible = True

        ElseIf lbTel1.text = "5" Then
            ' Each hit stores the counter plus one. No lbTel1 test in this handler or in Klik1
            ' reads "6", so another Klik0 click skips lbTel1 and goes on to the later counters or
            ' the wrong marks.
            lbTel1.text = "6"
            ' lb15 is also written with "10" at lbTel5 "56" and lbTel7 "20". Whichever counter
            ' reaches its step first fills the box, and the later writes leave it as it is.
            lb15.Text = "10"
            ' Klik1's 21 and 81 branches set Som2 to "1", and every Som2 write here sets "0". Som2
            ' therefore shows which of the two handlers scored the most recent product hit.
            Som2.Text = "0"
            goed2.Visible = True
            ' raadx holds one equation at a time, and each hit overwrites it. A miss does not
            ' touch it, so the last right equation stays on screen next to the wrong marks.
            raadx.Text = "2 x 5   =   10"
            goedx.Visible = True

        ElseIf lbTel1.text = "11" Then
            ' From "5" to "59" the lbTel1 tests are six apart. The first five fill the 2 to 10
            ' times 5 products, and the next five fill 5 times 2 to 10. Klik1's steps "4" and "34"
            ' feed into the first of each group.
            lbTel1.text = "12"
            lb35.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "4 x 5   =   20"
            goedx.Visible = True

        ElseIf lbTel1.text = "17" Then
            lbTel1.text = "18"
            lb55.Text = "30"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "6 x 5   =   30"
            goedx.Visible = True

        ElseIf lbTel1.text = "23" Then
            lbTel1.text = "24"
            lb75.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "8 x 5   =   40"
            goedx.Visible = True

        ElseIf lbTel1.text = "29" Then
            lbTel1.text = "30"
            lb95.Text = "50"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 5   =   50"
            goedx.Visible = True

        ElseIf lbTel1.text = "35" Then
            lbTel1.text = "36"
            lb42.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 2   =   10"
            goedx.Visible = True

        ElseIf lbTel1.text = "41" Then
            lbTel1.text = "42"
            lb44.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 4   =   20"
            goedx.Visible = True

        ElseIf lbTel1.text = "47" Then
            lbTel1.text = "48"
            lb46.Text = "30"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 6   =   30"
            goedx.Visible = True

        ElseIf lbTel1.text = "53" Then
            lbTel1.text = "54"
            lb48.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 8   =   40"
            goedx.Visible = True

        ElseIf lbTel1.text = "59" Then
            lbTel1.text = "60"
            lb50.Text = "50"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 10   =   50"
            goedx.Visible = True

        ElseIf lbTel1.text = "62" Then
            ' From "62" the lbTel1 tests are three apart. The steps "62" to "89" fill 1 x 10
            ' through 10 x 10, and "92" to "119" fill 10 x 1 through 10 x 10. Klik1's "61" step
            ' leads into this run.
            lbTel1.text = "63"
            lb10.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "1 x 10   =   10"
            goedx.Visible = True

        ElseIf lbTel1.text = "65" Then
            lbTel1.text = "66"
            lb20.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "2 x 10   =   20"
            goedx.Visible = True

        ElseIf lbTel1.text = "68" Then
            lbTel1.text = "69"
            lb30.Text = "30"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "3 x 10   =   30"
            goedx.Visible = True

        ElseIf lbTel1.text = "71" Then
            lbTel1.text = "72"
            lb40.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "4 x 10   =   40"
            goedx.Visible = True

        ElseIf lbTel1.text = "74" Then
            lbTel1.text = "75"
            ' lb50 is also filled at lbTel1 step 59 with the same text, so the later of the two
            ' leaves the box unchanged. lb95 is shared the same way between steps 29 and 104.
            lb50.Text = "50"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 10   =   50"
            goedx.Visible = True

        ElseIf lbTel1.text = "77" Then
            lbTel1.text = "78"
            lb60.Text = "60"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "6 x 10   =   60"
            goedx.Visible = True

        ElseIf lbTel1.text = "80" Then
            lbTel1.text = "81"
            lb70.Text = "70"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "7 x 10   =   70"
            goedx.Visible = True

        ElseIf lbTel1.text = "83" Then
            lbTel1.text = "84"
            lb80.Text = "80"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "8 x 10   =   80"
            goedx.Visible = True

        ElseIf lbTel1.text = "86" Then
            lbTel1.text = "87"
            lb90.Text = "90"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "9 x 10   =   90"
            goedx.Visible = True

        ElseIf lbTel1.text = "89" Then
            lbTel1.text = "90"
            ' lb100 is written with "100" by three branches here: lbTel1 "89", lbTel1 "119" and
            ' lbTel7 "98". Only the first of them to run changes what the box shows.
            lb100.Text = "100"
            ' For the 100 results Hon3 is reset instead of Som2. The same holds at lbTel1 "119"
            ' and lbTel7 "98".
            Hon3.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 10   =   100"
            goedx.Visible = True

        ElseIf lbTel1.text = "92" Then
            ' Klik1 moves lbTel1 from "91" to "92", so this branch is the second half of that
            ' two-click pair.
            lbTel1.text = "93"
            lb91.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 1   =   10"
            goedx.Visible = True

        ElseIf lbTel1.text = "95" Then
            lbTel1.text = "96"
            lb92.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 2   =   20"
            goedx.Visible = True

        ElseIf lbTel1.text = "98" Then
            lbTel1.text = "99"
            lb93.Text = "30"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 3   =   30"
            goedx.Visible = True

        ElseIf lbTel1.text = "101" Then
            lbTel1.text = "102"
            lb94.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 4   =   40"
            goedx.Visible = True

        ElseIf lbTel1.text = "104" Then
            lbTel1.text = "105"
            lb95.Text = "50"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 5   =   50"
            goedx.Visible = True

        ElseIf lbTel1.text = "107" Then
            lbTel1.text = "108"
            lb96.Text = "60"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 6   =   60"
            goedx.Visible = True

        ElseIf lbTel1.text = "110" Then
            lbTel1.text = "111"
            lb97.Text = "70"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 7   =   70"
            goedx.Visible = True

        ElseIf lbTel1.text = "113" Then
            lbTel1.text = "114"
            lb98.Text = "80"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 8   =   80"
            goedx.Visible = True

        ElseIf lbTel1.text = "116" Then
            lbTel1.text = "117"
            lb99.Text = "90"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 9   =   90"
            goedx.Visible = True

        ElseIf lbTel1.text = "119" Then
            ' No test for lbTel1 in either handler reads "120", so after this step lbTel1 matches
            ' nothing, and clicks are decided by the later counters alone. lbTel2, lbTel3 and
            ' lbTel4 also end at "120".
            lbTel1.text = "120"
            lb100.Text = "100"
            Hon3.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 10   =   100"
            goedx.Visible = True

            'tel2

        ElseIf lbTel2.text = "14" Then
            ' The lbTel2 tests run only when every lbTel1 test has missed. For example, with
            ' lbTel1 at "6" and lbTel2 at "14", this branch writes "20" into lb44. The lbTel2
            ' steps are fifteen apart, from "14" to "119".
            lbTel2.text = "15"
            lb44.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 4   =   20"
            goedx.Visible = True

        ElseIf lbTel2.text = "29" Then
            lbTel2.text = "30"
            lb94.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 4   =   40"
            goedx.Visible = True

        ElseIf lbTel2.text = "44" Then
            lbTel2.text = "45"
            lb48.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 8   =   40"
            goedx.Visible = True

        ElseIf lbTel2.text = "59" Then
            lbTel2.text = "60"
            lb98.Text = "80"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 8   =   80"
            goedx.Visible = True

        ElseIf lbTel2.text = "74" Then
            lbTel2.text = "75"
            lb35.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "4 x 5   =   20"
            goedx.Visible = True

        ElseIf lbTel2.text = "89" Then
            lbTel2.text = "90"
            lb40.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "4 x 10   =   40"
            goedx.Visible = True

        ElseIf lbTel2.text = "104" Then
            lbTel2.text = "105"
            lb75.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "8 x 5   =   40"
            goedx.Visible = True

        ElseIf lbTel2.text = "119" Then
            lbTel2.text = "120"
            lb80.Text = "80"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "8 x 10   =   80"
            goedx.Visible = True


            'tel3
        ElseIf lbTel3.text = "29" Then
            ' The lbTel3 tests come after all the lbTel1 and lbTel2 tests. Each lbTel3 branch
            ' fills one of the 30 or 60 products, in pairs such as 10 x 3 and 3 x 10 that are
            ' written to different boxes.
            lbTel3.text = "30"
            lb93.Text = "30"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 3   =   30"
            goedx.Visible = True

        ElseIf lbTel3.text = "44" Then
            lbTel3.text = "45"
            lb46.Text = "30"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 6   =   30"
            goedx.Visible = True

        ElseIf lbTel3.text = "59" Then
            lbTel3.text = "60"
            lb96.Text = "60"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 6   =   60"
            goedx.Visible = True

        ElseIf lbTel3.text = "89" Then
            lbTel3.text = "90"
            lb30.Text = "30"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "3 x 10   =   30"
            goedx.Visible = True

        ElseIf lbTel3.text = "104" Then
            lbTel3.text = "105"
            lb55.Text = "30"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "6 x 5   =   30"
            goedx.Visible = True

        ElseIf lbTel3.text = "119" Then
            lbTel3.text = "120"
            lb60.Text = "60"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "6 x 10   =   60"
            goedx.Visible = True

            'tel4


        ElseIf lbTel4.text = "29" Then
            ' The lbTel4 tests are thirty apart. They alternate between the 70 and 90 products,
            ' and each product is filled once as 10 x n and once as n x 10.
            lbTel4.text = "30"
            lb97.Text = "70"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 7   =   70"
            goedx.Visible = True

        ElseIf lbTel4.text = "59" Then
            lbTel4.text = "60"
            lb99.Text = "90"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 9   =   90"
            goedx.Visible = True

        ElseIf lbTel4.text = "89" Then
            lbTel4.text = "90"
            lb70.Text = "70"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "7 x 10   =   70"
            goedx.Visible = True

        ElseIf lbTel4.text = "119" Then
            lbTel4.text = "120"
            lb90.Text = "90"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "9 x 10   =   90"
            goedx.Visible = True


            'tel5


        ElseIf lbTel5.text = "56" Then
            ' Klik1 moves lbTel5 from "55" to "56" and from "58" to "59". So a Klik1 click
            ' followed by a Klik0 click takes lbTel5 through this step or the next one.
            lbTel5.text = "57"
            lb15.Text = "10"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "2 x 5   =   10"
            goedx.Visible = True

        ElseIf lbTel5.text = "59" Then
            lbTel5.text = "60"
            lb42.Text = "10"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 2   =   10"
            goedx.Visible = True

        ElseIf lbTel5.text = "68" Then
            lbTel5.text = "69"
            lb44.Text = "20"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 4   =   20"
            goedx.Visible = True

        ElseIf lbTel5.text = "71" Then
            lbTel5.text = "72"
            lb35.Text = "20"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "4 x 5   =   20"
            goedx.Visible = True

        ElseIf lbTel5.text = "80" Then
            lbTel5.text = "81"
            lb48.Text = "40"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 8   =   40"
            goedx.Visible = True

        ElseIf lbTel5.text = "83" Then
            lbTel5.text = "84"
            lb75.Text = "40"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "8 x 5   =   40"
            goedx.Visible = True


            'tel6


        ElseIf lbTel6.text = "68" Then
            ' lbTel6 has only two tests here, and it is reached only after lbTel1 to lbTel5 have
            ' all missed. Any other lbTel6 text falls through to lbTel7 or the wrong marks.
            lbTel6.text = "69"
            lb46.Text = "30"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 6   =   30"
            goedx.Visible = True

        ElseIf lbTel6.text = "71" Then
            lbTel6.text = "72"
            lb55.Text = "30"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "6 x 5   =   30"
            goedx.Visible = True


            'tel7

        ElseIf lbTel7.text = "97-" Then
            ' Klik1's "97" branch sets "97-" and raises Hon1. This step then moves lbTel7 to "98",
            ' which the last test in the chain scores as 10 x 10.
            lbTel7.text = "98"
            Hon2.Text = "0"
            goed1.Visible = True

        ElseIf lbTel7.text = "2" Then
            ' The lbTel7 tests start three apart, from "2" to "23". Klik1 moves lbTel7 from "19"
            ' to "20" and from "22" to "23", which leads into the last two tests of that run.
            lbTel7.text = "3"
            lb20.Text = "20"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "2 x 10   =   20"
            goedx.Visible = True

        ElseIf lbTel7.text = "5" Then
            lbTel7.text = "6"
            lb92.Text = "20"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 2   =   20"
            goedx.Visible = True

        ElseIf lbTel7.text = "8" Then
            lbTel7.text = "9"
            lb60.Text = "60"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "6 x 10   =   60"
            goedx.Visible = True

        ElseIf lbTel7.text = "11" Then
            lbTel7.text = "12"
            lb96.Text = "60"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 6   =   60"
            goedx.Visible = True

        ElseIf lbTel7.text = "14" Then
            lbTel7.text = "15"
            lb90.Text = "90"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "9 x 10   =   90"
            goedx.Visible = True

        ElseIf lbTel7.text = "17" Then
            lbTel7.text = "18"
            lb99.Text = "90"

            Som2.Text = "0"
            goed2.Visible = True
            ' This equation has two spaces before the 9, unlike the other equations, so it
            ' displays slightly differently.
            raadx.Text = "10 x  9   =   90"
            goedx.Visible = True

        ElseIf lbTel7.text = "20" Then
            lbTel7.text = "21"
            lb15.Text = "10"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "2 x 5   =   10"
            goedx.Visible = True
        ElseIf lbTel7.text = "23" Then
            lbTel7.text = "24"
            lb42.Text = "10"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 2   =   10"
            goedx.Visible = True

        ElseIf lbTel7.text = "68" Then
            lbTel7.text = "69"
            lb75.Text = "40"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "8 x 5   =   40"
            goedx.Visible = True

        ElseIf lbTel7.text = "71" Then
            lbTel7.text = "72"
            lb48.Text = "40"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 8   =   40"
            goedx.Visible = True

        ElseIf lbTel7.text = "80" Then
            lbTel7.text = "81"
            lb35.Text = "20"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "4 x 5   =   20"
            goedx.Visible = True

        ElseIf lbTel7.text = "83" Then
            lbTel7.text = "84"
            lb44.Text = "20"

            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "5 x 4   =   20"
            goedx.Visible = True

        ElseIf lbTel7.text = "98" Then
            lbTel7.text = "99"
            ' lbTel7 "98" is the last test before the miss branch. It is reached only when every
            ' earlier counter test has missed, and by then lb100 may already hold "100" from a
            ' lbTel1 step.
            lb100.Text = "100"

            Hon3.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 x 10   =   100"
            goedx.Visible = True

        Else
            ' Reached when no counter is at a tested text. Neither the wrong marks nor the correct
            ' marks are hidden in this handler, so both can be visible at once after a mix of
            ' clicks.
            fout1.Visible = True
            ' The wrong marks come in the same pair as the right marks: fout1 with foutx, as goed2
            ' with goedx.
            foutx.Visible = True
            Exit Sub

        End If

        ' Sits outside the chain. A miss leaves the handler above, so this runs after a hit only.
        ' Only the visibility of aan decides whether the player gets the file.
        If aan.Visible = True Then
            ' The path is absolute, so the sound is found only when the file sits at exactly this
            ' location.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"

        End If

    End Sub

End Class
