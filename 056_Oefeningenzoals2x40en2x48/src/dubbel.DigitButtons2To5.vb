' Checks the pupil's presses of the digit buttons 2 to 5 against fixed sequences of expected
' answers. Progress is kept as text in the counter labels lbTel1, lbTel3, lbTel4 and, for the 4
' button only, lbTel2, and each handler compares those strings with the keys it knows, in a set
' order. On the first key that matches, the digit goes into one answer label, that counter moves
' to its next value, and a tick label and goedx become visible. When no key matches, only the
' cross labels are shown. One sequence runs across several handlers, so pressing the buttons in
' the right order is what walks a counter forward.
Partial Public Class dubbel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the 2 button is clicked. The counters are tested in a fixed order: lbTel1 first, then
    ''' lbTel3, then lbTel4. The first match wins, so when lbTel1 and lbTel3 both hold "1", only
    ''' lbTel1 moves on.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik2.Click
        ' Each correct branch writes this button's digit into one cell, moves the counter to the
        ' next step and shows a check. For example, lbTel1 goes "1" to "2" here, and then "2" to
        ' "3" in Klik3_Click.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            fac1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            fac1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            fac1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            fac1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            fac1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            fac1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "131" Then
            lbTel1.Text = "132"
            fac1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "141" Then
            lbTel1.Text = "142"
            fac1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "161" Then
            lbTel1.Text = "162"
            fac1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "171" Then
            lbTel1.Text = "172"
            fac1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "181" Then
            lbTel1.Text = "182"
            fac1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "112" Then
            lbTel1.Text = "113"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "152" Then
            lbTel1.Text = "153"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "182" Then
            lbTel1.Text = "183"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "192" Then
            lbTel1.Text = "193"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            fac1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            prod2e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            ' The counter skips 9 and 10 here. "11" is the key Klik4_Click uses to write 4 into
            ' fac1t, so from "6" the right presses are 2, 4, 2, 4, ending at "12".
            lbTel3.Text = "11"
            prod3e.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            fac1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            fac1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82"
            fac1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            ' From "35" this writes 2 into fac4. Klik4_Click then takes "36", "37" and "38" in
            ' turn, so the full run is 2, 4, 4, 4 and the counter lands on "41".
            lbTel3.Text = "36"
            fac4.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            prod2e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" Then
            ' The counter jumps from 48 to 51.
            lbTel3.Text = "51"
            prod3e.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "58"
            prod2e.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "59" Then
            ' The counter jumps from 59 to 61. "61" is also a key above that fills fac1t, but it
            ' takes the next click to reach it.
            lbTel3.Text = "61"
            prod3e.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            e0.Text = "2"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            e0.Text = "2"
            g3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "40" Then
            lbTel4.Text = "41"
            e0.Text = "2"
            g3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            ' Traced from "1": the presses 2, 4, 5, 6, 3, 2, 6, 4 fill t0 and e0 in turn across
            ' Klik2_Click to Klik6_Click and leave lbTel4 at "9", where Klik8_Click takes an 8 for
            ' t0.
            lbTel4.Text = "2"
            t0.Text = "2"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            ' After this step Klik8_Click takes "26" with an 8 for e0, and Klik9_Click takes "27"
            ' with a 9 for t0.
            lbTel4.Text = "26"
            t0.Text = "2"
            g1.Visible = True
            goedx.Visible = True
        Else
            ' No counter changes on a wrong digit, so the same step waits for the next press. None
            ' of these handlers hides the tick or cross labels again.
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Runs when the 3 button is clicked and follows the same scheme as Klik2_Click: the first
    ''' match wins, and anything not listed is wrong.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik3.Click
        ' Traced from "1": Klik2_Click takes a 2 into fac1, this branch a 3 into fac2, then
        ' Klik6_Click takes 6 twice, into prod1 and prod3t, leaving lbTel1 at "5".
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            fac1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            fac1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "101" Then
            lbTel1.Text = "102"
            fac1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "121" Then
            lbTel1.Text = "122"
            fac1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "102" Then
            lbTel1.Text = "103"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "122" Then
            lbTel1.Text = "123"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "162" Then
            lbTel1.Text = "163"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            fac1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            fac1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            fac1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            fac1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            fac4.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            t0.Text = "3"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            t0.Text = "3"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            t0.Text = "3"
            g1.Visible = True
            goedx.Visible = True
        Else
            ' This handler tests no lbTel2 key, so a 3 never moves lbTel2. A 3 that matches
            ' nothing above shows the cross labels and changes no counter.
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Runs when the 4 button is clicked. This is the only handler here that reads lbTel2, and it
    ''' tests it between lbTel3 and lbTel4.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik4.Click
        ' Traced from "11": 4 into fac1 here, 2 into fac2 in Klik2_Click at "12", then 8 twice in
        ' Klik8_Click into prod1 and prod3t, ending at "15".
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            fac1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "191" Then
            lbTel1.Text = "192"
            fac1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            fac2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "142" Then
            lbTel1.Text = "143"
            fac2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "172" Then
            lbTel1.Text = "173"
            fac2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            ' Steps "23" and "24" are both in this handler. One click at "23" fills only prod1,
            ' and a second click on 4 fills prod3t. The chain from "21" is 2, 2, 4, 4 and ends at
            ' "25".
            lbTel1.Text = "24"
            prod1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            prod3t.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            prod1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75"
            prod3t.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "183" Then
            lbTel1.Text = "184"
            prod1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "184" Then
            ' The counter stops at "185" here. That value is not a key in any of these handlers.
            lbTel1.Text = "185"
            prod3t.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            prod1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            prod3t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            fac1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            fac1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            prod1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            prod1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            prod1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            fac4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            ' Keys "36", "37" and "38" follow one another in this handler, so three presses of 4
            ' in a row fill prod2e, prod3t and prod3e.
            lbTel3.Text = "37"
            prod2e.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            prod3t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" Then
            ' The counter jumps from 38 to 41. "41" is the key that Klik3_Click uses to fill
            ' fac1t.
            lbTel3.Text = "41"
            prod3e.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "79" Then
            ' The counter jumps from 79 to 81. "81" is the key that Klik2_Click uses to fill
            ' fac1t.
            lbTel3.Text = "81"
            prod3e.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "77" Then
            ' From "77" the presses are 4 here, 9 in Klik9_Click for prod3t, 4 again at "79" and 2
            ' in Klik2_Click at "81", ending at "82". Keys are distinct, so "79" being tested
            ' before "77" changes nothing.
            lbTel3.Text = "78"
            prod2e.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            t0.Text = "4"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            t0.Text = "4"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            t0.Text = "4"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            t0.Text = "4"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21-" Then
            ' From "22" Klik8_Click takes 8 for e0, Klik7_Click 7 for t0, this handler 4 at "24",
            ' Klik2_Click 2 at "25" and Klik8_Click 8 at "26", ending at "27".
            lbTel4.Text = "22"
            t0.Text = "4"
            g1.Visible = True
            goedx.Visible = True
        Else
            ' A wrong 4 leaves every counter as it was.
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Runs when the 5 button is clicked and follows the same first-match order: lbTel1, then
    ''' lbTel3, then lbTel4.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' Traced from "81": 5 into fac1 here, 2 into fac2 in Klik2_Click at "82", then 10 twice in
        ' Klik10_Click into prod1 and prod3t, ending at "85".
        If lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            fac1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "111" Then
            lbTel1.Text = "112"
            fac1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "151" Then
            lbTel1.Text = "152"
            fac1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            ' "33" has no key in any of these handlers.
            lbTel1.Text = "33"
            fac2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "132" Then
            lbTel1.Text = "133"
            fac2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            fac4.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "68" Then
            ' 68 and 88 are steps that only the 5 button advances. Every other digit treats them
            ' as wrong.
            lbTel3.Text = "69"
            prod3t.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "88" Then
            lbTel3.Text = "89"
            prod3t.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            ' This is the third step of the lbTel4 run traced in Klik2_Click from "1".
            lbTel4.Text = "4"
            t0.Text = "5"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            ' Value "20" continues in Klik2_Click, which fills e0 and moves to "21". Timer100 turns
            ' "21" into "21-", which is then a key in Klik4_Click for t0.
            lbTel4.Text = "20"
            t0.Text = "5"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            t0.Text = "5"
            g1.Visible = True
            goedx.Visible = True
        Else
            ' This handler tests no lbTel2 key, so a 5 never moves lbTel2. An unmatched 5 shows
            ' the crosses and leaves every counter as it was.
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
