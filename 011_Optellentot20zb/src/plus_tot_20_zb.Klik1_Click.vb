' Handles one click on the Klik1 control by reading six labels, lbTel1 to lbTel6, as step counters
' and moving the first one whose text is listed to its next value. One long If/ElseIf chain checks
' the labels in order, so lbTel2 is looked at only when lbTel1 holds none of its listed values,
' and so on down to lbTel6. A matching step also shows some goed, goedx, paars or hulp controls
' and may write "1" into a term label or clear other labels. The label texts are the only state
' here, so whatever sets them decides which branch the next click hits. When nothing matches, the
' fout controls are shown and the method returns before the sound step at its end.
Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The tests run top to bottom and the first match wins. Each branch rewrites exactly one lbTel
    ''' label, so one click moves only one counter by one step. Texts are compared as whole strings,
    ''' so "07" or "1 " would match no test and end in the error branch.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        ' lbTel1 has two kinds of plain step. A value ending in 1 moves up by one and shows
        ' goed1a. A value ending in 7 moves up by one and also shows goedx. For example, "27"
        ' becomes "28" with both controls visible. "28" is not listed for lbTel1, so on the next
        ' click this label is skipped and the later labels' tests decide.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"

            goed1a.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            goed1a.Visible = True
            ' On lbTel1, only the steps from values ending in 7 add goedx next to goed1a. The
            ' steps from values ending in 1 leave goedx as it was.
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
        ElseIf lbTel1.Text = "32" Then
            ' The "31" step above produces "32", so three clicks run 31, 32, 33, and each lands on
            ' a different branch. This second step sets termE1a1 to "1" and shows goed2a plus all
            ' six paars controls.
            lbTel1.Text = "33"
            termE1a1.Text = "1"

            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True
            paars6.Visible = True

        ElseIf lbTel1.Text = "34" Then
            ' The "34" step writes term1b1 instead of termE1a1 and pairs goed2a with goedx. It
            ' shows no paars controls.
            lbTel1.Text = "35"
            term1b1.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "82" Then
            ' This step matches the "32" step, and the "81" step above leads into it. Here only
            ' paars1 to paars4 are shown, so paars5 and paars6 keep whatever visibility they
            ' already had.
            lbTel1.Text = "83"
            termE1a1.Text = "1"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85"
            term1b1.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            ' The lbTel2 tests are reached only when lbTel1 matched none of its values above. Most
            ' lbTel2 steps go from a value ending in 2 or 8 to one more and show goed2a, adding
            ' goedx after an 8. The steps from 31, 35, 61, 83, 85 and 91 show goed1a instead.
            lbTel2.Text = "3"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            ' This step shows goed1a rather than goed2a. Its result "32" has its own lbTel2 test
            ' further down, so the next click moves on to "33", sets termE1a1 and shows the six
            ' paars controls.
            lbTel2.Text = "32"
            goed1a.Visible = True

        ElseIf lbTel2.Text = "38" Then
            lbTel2.Text = "39"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "58" Then
            lbTel2.Text = "59"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "68" Then
            lbTel2.Text = "69"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "78" Then
            lbTel2.Text = "79"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            ' "83" is tested two branches below, so the click after this one moves lbTel2 to "84",
            ' sets termE1a1 to "1" and shows goed1a. A run 82, 83, 84 therefore alternates goed2a
            ' and goed1a.
            lbTel2.Text = "83"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "88" Then
            lbTel2.Text = "89"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            termE1a1.Text = "1"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86"
            ' Like the lbTel1 "34" step, this step sets term1b1 and shows goedx. Here the check
            ' control is goed1a, not goed2a.
            term1b1.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "98" Then
            lbTel2.Text = "99"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            termE1a1.Text = "1"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True
            paars6.Visible = True

        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            term1b1.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            ' Every lbTel3 step shows goedx. A value ending in 7 moves up by one and shows goed1b.
            ' A value with a trailing dash, such as "10-", loses the dash and shows goed2b.
            lbTel3.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10-" Then
            ' The dash is part of the text, so "10-" matches only this test and never the plain
            ' "10". Removing the dash turns it into the plain string "10".
            lbTel3.Text = "10"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20-" Then
            lbTel3.Text = "20"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30-" Then
            lbTel3.Text = "30"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "40-" Then
            lbTel3.Text = "40"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50-" Then
            lbTel3.Text = "50"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            ' Every lbTel4 step shows goedx. Values ending in 1 or 7 move up by one. Values ending
            ' in 9 move to the next ten with a trailing dash, so "19" becomes "20-".
            lbTel4.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            ' lbTel4 has no "10-" test of its own. On a later click this value matches no lbTel4
            ' branch, and the lbTel5 and lbTel6 tests decide.
            lbTel4.Text = "10-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20-"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then

            lbTel4.Text = "22"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "30-"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then

            lbTel4.Text = "32"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "37" Then

            lbTel4.Text = "38"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "39" Then
            ' "40-" has its own lbTel4 branch below, so "39" leads on to "40-" and one click later
            ' to "40", with termE2b2 set to "1". Of the dashed lbTel4 values, only "40-" has such
            ' a branch.
            lbTel4.Text = "40-"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "49" Then
            lbTel4.Text = "50-"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            ' The last three lbTel4 steps each write "1" into one term label: termE2b1, term2a1 or
            ' termE2b2. Each also shows goed2b instead of goed1b.
            lbTel4.Text = "33"
            goed2b.Visible = True
            goedx.Visible = True
            termE2b1.Text = "1"
        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35"
            goed2b.Visible = True
            goedx.Visible = True
            term2a1.Text = "1"

        ElseIf lbTel4.Text = "40-" Then
            lbTel4.Text = "40"
            goed2b.Visible = True
            goedx.Visible = True
            termE2b2.Text = "1"
        ElseIf lbTel5.Text = "4" Then
            ' lbTel5 has the longest table. For every ten from 0 to 390, a value ending in 4 moves
            ' to the one ending in 5 and shows goed2c. A value ending in 7 moves to the one ending
            ' in 8 and shows goed1c. For example, "234" becomes "235". No lbTel5 step shows goedx.
            lbTel5.Text = "5"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "37" Then
            lbTel5.Text = "38"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "45"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "47" Then
            lbTel5.Text = "48"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "54" Then
            lbTel5.Text = "55"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "57" Then
            lbTel5.Text = "58"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "64" Then
            lbTel5.Text = "65"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "67" Then
            lbTel5.Text = "68"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "74" Then
            lbTel5.Text = "75"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "77" Then
            lbTel5.Text = "78"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "84" Then
            lbTel5.Text = "85"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "87" Then
            lbTel5.Text = "88"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "94" Then
            lbTel5.Text = "95"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "97" Then
            lbTel5.Text = "98"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "104" Then
            lbTel5.Text = "105"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "107" Then
            lbTel5.Text = "108"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "114" Then
            lbTel5.Text = "115"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "117" Then
            lbTel5.Text = "118"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "124" Then
            lbTel5.Text = "125"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "127" Then
            lbTel5.Text = "128"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "134" Then
            lbTel5.Text = "135"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "137" Then
            lbTel5.Text = "138"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "144" Then
            lbTel5.Text = "145"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "147" Then
            lbTel5.Text = "148"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "154" Then
            lbTel5.Text = "155"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "157" Then
            lbTel5.Text = "158"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "164" Then
            lbTel5.Text = "165"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "167" Then
            lbTel5.Text = "168"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "174" Then
            lbTel5.Text = "175"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "177" Then
            lbTel5.Text = "178"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "184" Then
            lbTel5.Text = "185"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "187" Then
            lbTel5.Text = "188"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "194" Then
            lbTel5.Text = "195"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "197" Then
            lbTel5.Text = "198"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "204" Then
            lbTel5.Text = "205"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "207" Then
            lbTel5.Text = "208"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "214" Then
            lbTel5.Text = "215"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "217" Then
            lbTel5.Text = "218"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "224" Then
            lbTel5.Text = "225"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "227" Then
            lbTel5.Text = "228"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "234" Then
            lbTel5.Text = "235"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "237" Then
            lbTel5.Text = "238"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "244" Then
            lbTel5.Text = "245"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "247" Then
            lbTel5.Text = "248"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "254" Then
            lbTel5.Text = "255"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "257" Then
            lbTel5.Text = "258"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "264" Then
            lbTel5.Text = "265"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "267" Then
            lbTel5.Text = "268"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "274" Then
            lbTel5.Text = "275"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "277" Then
            lbTel5.Text = "278"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "284" Then
            lbTel5.Text = "285"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "287" Then
            lbTel5.Text = "288"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "294" Then
            lbTel5.Text = "295"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "297" Then
            lbTel5.Text = "298"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "304" Then
            lbTel5.Text = "305"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "307" Then
            lbTel5.Text = "308"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "314" Then
            lbTel5.Text = "315"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "317" Then
            lbTel5.Text = "318"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "324" Then
            lbTel5.Text = "325"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "327" Then
            lbTel5.Text = "328"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "334" Then
            lbTel5.Text = "335"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "337" Then
            lbTel5.Text = "338"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "344" Then
            lbTel5.Text = "345"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "347" Then
            lbTel5.Text = "348"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "354" Then
            lbTel5.Text = "355"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "357" Then
            lbTel5.Text = "358"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "364" Then
            lbTel5.Text = "365"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "367" Then
            lbTel5.Text = "368"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "374" Then
            lbTel5.Text = "375"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "377" Then
            lbTel5.Text = "378"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "384" Then
            lbTel5.Text = "385"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "387" Then
            lbTel5.Text = "388"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "394" Then
            lbTel5.Text = "395"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "397" Then
            lbTel5.Text = "398"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "1" Then
            ' The "1" step is tested after the 4/7 table and cannot clash with it, since "1"
            ' appears nowhere in it. Besides moving to "2" and setting term3a1 to "1", it swaps
            ' which controls are shown. It hides btHier, btHier1, raad0 and raad0b and shows hulp1
            ' to hulp4.
            lbTel5.Text = "2"
            term3a1.Text = "1"
            goed1c.Visible = True
            btHier.Visible = False
            btHier1.Visible = False
            raad0.Visible = False
            raad0b.Visible = False

            hulp1.Visible = True
            hulp2.Visible = True
            hulp3.Visible = True
            hulp4.Visible = True
            ' After these assignments, term3a1 is the only label of this term and sum group with
            ' text, because the other eight are set to empty strings.
            termT3a1.Text = ""
            termE3a1.Text = ""
            term3a2.Text = ""
            termT3a2.Text = ""
            termE3a2.Text = ""
            som3a1.Text = ""
            somT3a1.Text = ""
            somE3a1.Text = ""

        ElseIf lbTel5.Text = "2" And term3a1.Text = "6" Then
            ' The "2" step also needs term3a1 to read "6", but the step above leaves it at "1".
            ' This test therefore passes only after term3a1 has been changed to "6". Until then,
            ' the click falls on to the lbTel6 tests. And evaluates both comparisons, which has no
            ' side effect here because both are plain text compares.
            lbTel5.Text = "3"
            term3a2.Text = "1"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "5" Then
            ' The "4" step of the table produces "5", so the run goes 4, 5, 6: first goed2c shows,
            ' then goed1c shows and termE3a1 is set to "1". The same two-click run exists from 54,
            ' 64, 104, 174, 184 and 294 through the branches further down.
            lbTel5.Text = "6"
            termE3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "51" Then
            ' The steps from 51, 61, 91, 101, 171, 181, 291 and 351 move up by one and set term3a1
            ' to "1". Each result has a later test that also checks term3a1 for one digit. For
            ' example, "52" passes only with "3", "102" only with "4" and "182" only with "2".
            lbTel5.Text = "52"
            term3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "61" Then
            lbTel5.Text = "62"
            term3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "91" Then
            lbTel5.Text = "92"
            term3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "101" Then
            lbTel5.Text = "102"
            term3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "171" Then
            lbTel5.Text = "172"
            term3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "181" Then
            lbTel5.Text = "182"
            term3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "291" Then
            lbTel5.Text = "292"
            term3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "351" Then
            lbTel5.Text = "352"
            term3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "52" And term3a1.Text = "3" Then
            ' When both conditions hold, the step sets term3a2 to "1" and shows goed2c. When
            ' term3a1 holds a different digit, this branch is skipped, no other lbTel5 test
            ' matches the same value, and the lbTel6 tests decide.
            lbTel5.Text = "53"
            term3a2.Text = "1"

            goed2c.Visible = True
        ElseIf lbTel5.Text = "62" And term3a1.Text = "5" Then
            lbTel5.Text = "63"
            term3a2.Text = "1"

            goed2c.Visible = True
        ElseIf lbTel5.Text = "92" And term3a1.Text = "5" Then
            lbTel5.Text = "93"
            term3a2.Text = "1"

            goed2c.Visible = True
        ElseIf lbTel5.Text = "102" And term3a1.Text = "4" Then
            lbTel5.Text = "103"
            term3a2.Text = "1"

            goed2c.Visible = True
        ElseIf lbTel5.Text = "172" And term3a1.Text = "7" Then
            lbTel5.Text = "173"
            term3a2.Text = "1"

            goed2c.Visible = True
        ElseIf lbTel5.Text = "182" And term3a1.Text = "2" Then
            lbTel5.Text = "183"
            term3a2.Text = "1"

            goed2c.Visible = True
        ElseIf lbTel5.Text = "292" And term3a1.Text = "8" Then
            lbTel5.Text = "293"
            term3a2.Text = "1"

            goed2c.Visible = True
        ElseIf lbTel5.Text = "352" And term3a1.Text = "8" Then
            lbTel5.Text = "353"
            term3a2.Text = "1"

            goed2c.Visible = True
        ElseIf lbTel5.Text = "55" Then
            ' These are the second clicks of the two-click runs named at the "5" step. Each lands
            ' on the value ending in 6, sets termE3a1 and shows goed1c. The table has no test for
            ' a 6, so the lbTel5 run stops there.
            lbTel5.Text = "56"
            termE3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "65" Then
            lbTel5.Text = "66"
            termE3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "105" Then
            lbTel5.Text = "106"
            termE3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "175" Then
            lbTel5.Text = "176"
            termE3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "185" Then
            lbTel5.Text = "186"
            termE3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "295" Then
            lbTel5.Text = "296"
            termE3a1.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "96" Then
            ' The "96" step lands on "97", which the table above matches, so the next click moves
            ' it to "98" with goed1c. The "356" step below likewise leads into "357" and then
            ' "358".
            lbTel5.Text = "97"
            termE3a2.Text = "1"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "356" Then
            lbTel5.Text = "357"
            termE3a2.Text = "1"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "1" Then
            ' lbTel6 is checked last. For every plain number from "1" to "40", its step appends a
            ' dash and shows goed1c, so "12" becomes "12-". No lbTel6 test matches a dashed value.
            ' Once lbTel6 is dashed and no earlier label matches, a click ends in the error
            ' branch.
            lbTel6.Text = "1-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "2" Then
            lbTel6.Text = "2-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "3-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "4-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "5-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "6-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "7-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "8-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "9-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "10-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "11-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "12-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "13-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "14-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "15-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "16-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "17-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "18-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "19-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "20-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "21-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "22-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "23-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "24-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "25" Then
            lbTel6.Text = "25-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "26-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "27-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "28-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "29" Then
            lbTel6.Text = "29-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "30" Then
            lbTel6.Text = "30-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "31-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "32-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "33-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "34-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "35" Then
            lbTel6.Text = "35-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "36-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "37" Then
            lbTel6.Text = "37-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "38" Then
            lbTel6.Text = "38-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "39" Then
            lbTel6.Text = "39-"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "40" Then
            lbTel6.Text = "40-"
            goed1c.Visible = True


        Else
            ' This branch is reached when no label holds a listed value, or when a paired term3a1
            ' check fails and nothing later matches. No counter is changed, so clicking again on
            ' the same state gives the same result. All four fout controls are shown.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            ' Leaving here keeps the sound step below from running for a click that matched
            ' nothing.
            Exit Sub
        End If
        ' This runs after every matching branch; the wrong path leaves the method before it.
        ' Here aan being visible acts as the sound-on
        ' switch.
        If aan.Visible = True Then
            ' The sound file is given as a fixed absolute path on drive C, so the sound depends on
            ' that file being at exactly that place on the machine that runs the form.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub
End Class
