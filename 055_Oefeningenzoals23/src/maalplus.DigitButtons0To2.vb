' Handles the 0, 1 and 2 digit buttons of a stepwise answer-entry exercise. Each press is checked
' against the current value of one of five counter labels, lbTel1 to lbTel5, whose text marks the
' step reached. The three handlers share these counters, so a run of correct presses can alternate
' between them: each handler advances the counter to a value another handler may recognise. On a
' match, the digit is written into a fixed answer label, the counter moves forward and
' correct-feedback controls are shown; with no match, the error controls are shown and no counter
' changes. Counters are compared as strings, so their labels must hold exactly the decimal text
' used here.
Partial Public Class maalplus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts a 0 only at the counter values listed below. The ElseIf chain is searched top to
    ''' bottom and stops at the first match, so lbTel1 is consulted before lbTel2, lbTel2 before
    ''' lbTel3, and so on. For example, if lbTel1 reads "34", the later lbTel2 = "34" branch, which
    ''' writes e0 rather than e1, is not reached.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        If lbTel1.Text = "34" Then
            ' Each branch does four things on one line: it sets the counter to the next step
            ' value, writes the digit into that step's answer label, shows the step's goed control
            ' and shows the shared goedx.
            lbTel1.Text = "35" : e1.Text = "0" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75" : e1.Text = "0" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            ' The counter skips ahead by three here, from 48 to 51 (and from 88 to 91 below), so
            ' the next press in any handler is matched against "51" rather than "49".
            lbTel1.Text = "51" : e2.Text = "0" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "88" Then
            lbTel1.Text = "91" : e2.Text = "0" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33" : e1.Text = "0" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35" : e0.Text = "0" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73" : e1.Text = "0" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75" : e0.Text = "0" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "19" : e2.Text = "0" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21" : e3.Text = "0" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "98" Then
            lbTel2.Text = "99" : e2.Text = "0" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "100" Then
            lbTel2.Text = "101" : e3.Text = "0" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "94" Then
            lbTel3.Text = "95" : e1.Text = "0" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "31" : e2.Text = "0" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "78" Then
            lbTel3.Text = "81" : e2.Text = "0" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "183" Then
            ' This is part of a chain shared with Klik2_Click. With lbTel4 at "182", pressing 2
            ' writes t1 and moves to 183. This branch then takes 0 into e1 and moves to 184. Klik2
            ' takes 2 into t0 and moves to 185, and the next branch here takes 0 into e0, leaving
            ' 186.
            lbTel4.Text = "184" : e1.Text = "0" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "185" Then
            lbTel4.Text = "186" : e0.Text = "0" : goed1.Visible = True : goedx.Visible = True
        Else
            ' Wrong digit for the current step: nothing is advanced or written, so the same
            ' counter value is tested again on the next press of any digit button.
            fout1.Visible = True
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for digit 1, with t, e, fac and term labels as targets. The lbTel5 branches at
    ''' the end differ: they write two labels and show picG2 instead of a goed control.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        If lbTel1.Text = "23" Then
            lbTel1.Text = "24" : t1.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28" : t2.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64" : t1.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "67" Then
            lbTel1.Text = "68" : t2.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22" : t1.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24" : t0.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62" : t1.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64" : t0.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17" : fac4.Text = "1" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "66" Then
            lbTel2.Text = "67" : fac4.Text = "1" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28" : t2.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30" : t3.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "67" Then
            ' With lbTel2 at "66", the fac4 branch above moves the counter to 67. A second press
            ' of 1 therefore lands here, fills t2 and reaches 68.
            lbTel2.Text = "68" : t2.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70" : t3.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4" : t1.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64" : t1.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "68" Then
            lbTel3.Text = "71" : e2.Text = "1" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "88" Then
            lbTel3.Text = "91" : e2.Text = "1" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3" : t1.Text = "1" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5" : t0.Text = "1" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "122" Then
            lbTel4.Text = "123" : t1.Text = "1" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "124" Then
            lbTel4.Text = "125" : t0.Text = "1" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "167" Then
            lbTel4.Text = "168" : fac4.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "171" Then
            ' The counter jumps ten places, from 171 to 181, while term is filled with goed3
            ' feedback. The next press is compared with "181", a value that does not appear in any
            ' of these three handlers.
            lbTel4.Text = "181" : term.Text = "1" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "128" Then
            lbTel4.Text = "129" : t2.Text = "1" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            ' lbTel5 steps write the same digit twice, into term1x and into the numbered term
            ' label for that step (term3 at counter 6, term5 at 10, term19 at 38).
            lbTel5.Text = "7" : term1x.Text = "1" : term3.Text = "1" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11" : term1x.Text = "1" : term5.Text = "1" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23" : term1x.Text = "1" : term11.Text = "1" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25" : term1x.Text = "1" : term12.Text = "1" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "38" Then
            lbTel5.Text = "39" : term1x.Text = "1" : term19.Text = "1" : picG2.Visible = True : goedx.Visible = True
        Else
            ' Same error handling as in Klik0_Click: counters stay where they are.
            fout1.Visible = True
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Digit 2 has the largest table. The counter advances by one except at lbTel3 18, 38 and 58,
    ''' which go to 21, 41 and 61, and at lbTel4 51 and 91, which go to 61 and 101.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4" : t1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8" : t2.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            ' Cross-handler example: lbTel1 "62" takes 2 into fac2 and moves to 63, where
            ' Klik1_Click expects a 1 for t1 and moves to 64.
            lbTel1.Text = "63" : fac2.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "66" Then
            lbTel1.Text = "67" : fac4.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54" : t1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25" : e1.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85" : e1.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2" : t1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4" : t0.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8" : t2.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10" : t3.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52" : t1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54" : t0.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23" : e1.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25" : e0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83" : e1.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85" : e0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27" : fac4.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "56" Then
            ' This branch and the next take two presses of 2 in a row: "56" fills fac4 and moves
            ' to 57, and "57" fills t2 and reaches 58. Only one branch runs per click, so the
            ' second press is needed to reach the "57" test.
            lbTel2.Text = "57" : fac4.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "58" : t2.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "59" Then
            lbTel2.Text = "60" : t3.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2" : fac1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62" : fac1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94" : t1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8" : t2.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68" : t2.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "97" Then
            lbTel3.Text = "98" : t2.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45" : e1.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "85" : e1.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            ' The e2 writes on lbTel3 skip three counter values, matching the 28 to 31 and 78 to
            ' 81 steps in Klik0_Click and the 68 to 71 and 88 to 91 steps in Klik1_Click.
            lbTel3.Text = "21" : e2.Text = "2" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "38" Then
            lbTel3.Text = "41" : e2.Text = "2" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "58" Then
            lbTel3.Text = "61" : e2.Text = "2" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2" : fac1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11" : fac5.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9" : t2.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "121" Then
            lbTel4.Text = "122" : fac1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "130" Then
            lbTel4.Text = "131" : fac5.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "182" Then
            ' This is the first link of the lbTel4 182 to 186 chain that alternates with the 0
            ' button in Klik0_Click.
            lbTel4.Text = "183" : t1.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "184" Then
            lbTel4.Text = "185" : t0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "83" Then
            lbTel4.Text = "84" : e1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "85" Then
            lbTel4.Text = "86" : e0.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "163" Then
            lbTel4.Text = "164" : e1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "165" Then
            lbTel4.Text = "166" : e0.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48" : fac4.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            ' The digit goes into term and the counter jumps ten places, as lbTel4 91 to 101 does
            ' below. The next press is compared with "61".
            lbTel4.Text = "61" : term.Text = "2" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "87" Then
            lbTel4.Text = "88" : fac4.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "101" : term.Text = "2" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "188" Then
            lbTel4.Text = "189" : t2.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            ' This is the only lbTel5 branch in these handlers that writes fac labels and shows
            ' picG1. The other lbTel5 branches fill term1x plus a numbered term label and show
            ' picG2.
            lbTel5.Text = "26" : fac1x.Text = "2" : fac13a.Text = "2" : picG1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5" : term1x.Text = "2" : term2.Text = "2" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "9" : term1x.Text = "2" : term4.Text = "2" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13" : term1x.Text = "2" : term6.Text = "2" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15" : term1x.Text = "2" : term7.Text = "2" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "30" Then
            lbTel5.Text = "31" : term1x.Text = "2" : term15.Text = "2" : picG2.Visible = True : goedx.Visible = True
        Else
            ' Unmatched counter values end here with the error controls shown. This includes
            ' values such as lbTel1 "23", which only Klik1_Click accepts.
            fout1.Visible = True
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub


End Class
