' Four click handlers act as digit keys for 0 to 3, each checking a fixed, ordered chain of
' counter labels (lbTel1 to lbTel10) for exact text values. A match moves that label one step
' through a two-phase cycle. A bare number such as "9" gets a trailing "-", writes the digit to t0
' and shows goed1a. A number ending in "-" advances to the next number, writes the digit to e0 and
' shows goed2a, or goed3a on a few final steps. Any unmatched state shows fout1a and foutx
' instead. All handlers share these labels, so which keys are accepted depends on which earlier
' clicks produced the current texts.
Partial Public Class plus_tot_100_alles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Key 0 only finishes pending steps: every matching state ends in "-", and the result is the
    ''' next whole number with "0" written to e0. Only the first label in the If/ElseIf chain that
    ''' matches is changed, so lbTel1 takes priority over lbTel5, and lbTel5 over lbTel7. If none
    ''' matches, the final Else shows fout1a and foutx and leaves every label unchanged.
    ''' </summary>
    Private Sub Klik0_Click(sender As Object, e As EventArgs) Handles Klik0.Click
        ' lbTel1 accepts key 0 only from the states 1-, 4-, 7-, 10-, 13- and 16-, three apart. Any
        ' other lbTel1 value falls through to the lbTel5 and lbTel7 checks.
        If lbTel1.Text = "1-" Then
            lbTel1.Text = "2" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 1
        ElseIf lbTel1.Text = "4-" Then
            lbTel1.Text = "5" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 4
        ElseIf lbTel1.Text = "7-" Then
            lbTel1.Text = "8" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 7
        ElseIf lbTel1.Text = "10-" Then
            lbTel1.Text = "11" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 10
        ElseIf lbTel1.Text = "13-" Then
            lbTel1.Text = "14" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 13
        ElseIf lbTel1.Text = "16-" Then
            lbTel1.Text = "17" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 16

        ElseIf lbTel5.Text = "1-" Then
            lbTel5.Text = "2" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 1
        ElseIf lbTel5.Text = "2-" Then
            lbTel5.Text = "3" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 2
        ElseIf lbTel5.Text = "3-" Then
            lbTel5.Text = "4" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 3
        ElseIf lbTel5.Text = "4-" Then
            lbTel5.Text = "5" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 4
        ElseIf lbTel5.Text = "5-" Then
            lbTel5.Text = "6" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 5
        ElseIf lbTel5.Text = "6-" Then
            lbTel5.Text = "7" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 6
        ElseIf lbTel5.Text = "7-" Then
            lbTel5.Text = "8" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 7
        ElseIf lbTel5.Text = "8-" Then
            lbTel5.Text = "9" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 8
        ElseIf lbTel5.Text = "9-" Then
            lbTel5.Text = "10" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 9
        ElseIf lbTel5.Text = "10-" Then
            lbTel5.Text = "11" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 10
        ElseIf lbTel5.Text = "11-" Then
            lbTel5.Text = "12" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 11
        ElseIf lbTel5.Text = "12-" Then
            lbTel5.Text = "13" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 12
        ElseIf lbTel5.Text = "13-" Then
            lbTel5.Text = "14" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 13
        ElseIf lbTel5.Text = "14-" Then
            lbTel5.Text = "15" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 14
        ElseIf lbTel5.Text = "15-" Then
            lbTel5.Text = "16" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 15
        ElseIf lbTel5.Text = "16-" Then
            lbTel5.Text = "17" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 16
        ElseIf lbTel5.Text = "17-" Then
            lbTel5.Text = "18" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 17
        ElseIf lbTel5.Text = "18-" Then
            lbTel5.Text = "19" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 18
        ElseIf lbTel5.Text = "19-" Then
            lbTel5.Text = "20" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 19
        ElseIf lbTel5.Text = "20-" Then
            lbTel5.Text = "21" : e0.Text = "0" : goed3a.Visible = True : goedx.Visible = True ' 20

        ElseIf lbTel7.Text = "1-" Then
            lbTel7.Text = "2" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 1
        ElseIf lbTel7.Text = "2-" Then
            lbTel7.Text = "3" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 2
        ElseIf lbTel7.Text = "3-" Then
            lbTel7.Text = "4" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 3
        ElseIf lbTel7.Text = "4-" Then
            lbTel7.Text = "5" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 4
        ElseIf lbTel7.Text = "5-" Then
            lbTel7.Text = "6" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 5
        ElseIf lbTel7.Text = "6-" Then
            lbTel7.Text = "7" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 6
        ElseIf lbTel7.Text = "7-" Then
            lbTel7.Text = "8" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 7
        ElseIf lbTel7.Text = "8-" Then
            lbTel7.Text = "9" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 8
        ElseIf lbTel7.Text = "9-" Then
            lbTel7.Text = "10" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 9
        ElseIf lbTel7.Text = "10-" Then
            lbTel7.Text = "11" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 10
        ElseIf lbTel7.Text = "11-" Then
            lbTel7.Text = "12" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 11
        ElseIf lbTel7.Text = "12-" Then
            lbTel7.Text = "13" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 12
        ElseIf lbTel7.Text = "13-" Then
            lbTel7.Text = "14" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 13
        ElseIf lbTel7.Text = "14-" Then
            lbTel7.Text = "15" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 14
        ElseIf lbTel7.Text = "15-" Then
            lbTel7.Text = "16" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 15
        ElseIf lbTel7.Text = "16-" Then
            lbTel7.Text = "17" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 16
        ElseIf lbTel7.Text = "17-" Then
            lbTel7.Text = "18" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 17
        ElseIf lbTel7.Text = "18-" Then
            lbTel7.Text = "19" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 18
        ElseIf lbTel7.Text = "19-" Then
            lbTel7.Text = "20" : e0.Text = "0" : goed2a.Visible = True : goedx.Visible = True ' 19
        ElseIf lbTel7.Text = "20-" Then
            lbTel7.Text = "21" : e0.Text = "0" : goed3a.Visible = True : goedx.Visible = True ' 20
        Else : fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Key 1 also only completes dashed states, writing "1" to e0. lbTel3 is tested first, then
    ''' lbTel6, then lbTel8. A click that matches none of these leaves all labels unchanged and
    ''' shows the fout1a/foutx pair.
    ''' </summary>
    Private Sub Klik1_Click(sender As Object, e As EventArgs) Handles Klik1.Click
        ' lbTel3 has a single entry for key 1. If lbTel3 is "12-", that wins even when lbTel6 or
        ' lbTel8 also holds a matching value.
        If lbTel3.Text = "12-" Then
            lbTel3.Text = "13" : e0.Text = "1" : goed2a.Visible = True : goedx.Visible = True ' 12

        ElseIf lbTel6.Text = "1-" Then
            lbTel6.Text = "2" : e0.Text = "1" : goed2a.Visible = True : goedx.Visible = True ' 1
        ElseIf lbTel6.Text = "5-" Then
            lbTel6.Text = "6" : e0.Text = "1" : goed2a.Visible = True : goedx.Visible = True ' 5
        ElseIf lbTel6.Text = "6-" Then
            lbTel6.Text = "7" : e0.Text = "1" : goed2a.Visible = True : goedx.Visible = True ' 6
        ElseIf lbTel6.Text = "12-" Then
            lbTel6.Text = "13" : e0.Text = "1" : goed2a.Visible = True : goedx.Visible = True ' 12
        ElseIf lbTel6.Text = "16-" Then
            lbTel6.Text = "17" : e0.Text = "1" : goed2a.Visible = True : goedx.Visible = True ' 16

        ElseIf lbTel8.Text = "1-" Then
            lbTel8.Text = "2" : e0.Text = "1" : goed2a.Visible = True : goedx.Visible = True  ' 1
        ElseIf lbTel8.Text = "10-" Then
            lbTel8.Text = "11" : e0.Text = "1" : goed2a.Visible = True : goedx.Visible = True  ' 10
        ElseIf lbTel8.Text = "16-" Then
            lbTel8.Text = "17" : e0.Text = "1" : goed2a.Visible = True : goedx.Visible = True  ' 16
        ElseIf lbTel8.Text = "20-" Then
            lbTel8.Text = "21" : e0.Text = "1" : goed3a.Visible = True : goedx.Visible = True  ' 20
        Else : fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Key 2 handles both phases. A bare number gets "-" appended with "2" in t0 and goed1a shown.
    ''' A dashed number advances with "2" in e0 and goed2a shown. lbTel10 entries only increment and
    ''' show goed3a, touching neither e0 nor t0. Checks run lbTel1, lbTel2, lbTel3, lbTel6, lbTel8,
    ''' lbTel10 in that order, and the first hit ends the handler.
    ''' </summary>
    Private Sub Klik2_Click(sender As Object, e As EventArgs) Handles Klik2.Click
        ' Example: with lbTel1 at "8-", one key 2 click gives "9" and e0 = "2". A second key 2
        ' click matches the next branch, giving "9-" and t0 = "2".
        If lbTel1.Text = "8-" Then
            lbTel1.Text = "9" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True ' 8
        ElseIf lbTel1.Text = "9" Then
            lbTel1.Text = "9-" : t0.Text = "2" : goed1a.Visible = True : goedx.Visible = True ' 9
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "14-" : t0.Text = "2" : goed1a.Visible = True : goedx.Visible = True ' 14

        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "6-" : t0.Text = "2" : goed1a.Visible = True : goedx.Visible = True ' 6
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "7-" : t0.Text = "2" : goed1a.Visible = True : goedx.Visible = True ' 7
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "14-" : t0.Text = "2" : goed1a.Visible = True : goedx.Visible = True ' 14
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "15-" : t0.Text = "2" : goed1a.Visible = True : goedx.Visible = True ' 15

        ElseIf lbTel3.Text = "1-" Then
            lbTel3.Text = "2" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True ' 1
        ElseIf lbTel3.Text = "4-" Then
            lbTel3.Text = "5" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True ' 4
        ElseIf lbTel3.Text = "15-" Then
            lbTel3.Text = "16" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True ' 15

        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "6-" : t0.Text = "2" : goed1a.Visible = True : goedx.Visible = True ' 6
        ElseIf lbTel6.Text = "4-" Then
            lbTel6.Text = "5" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True ' 4
        ElseIf lbTel6.Text = "7-" Then
            lbTel6.Text = "8" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True   '7
        ElseIf lbTel6.Text = "11-" Then
            lbTel6.Text = "12" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True   '11
        ElseIf lbTel6.Text = "14-" Then
            lbTel6.Text = "15" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True   '14
        ElseIf lbTel6.Text = "15-" Then
            lbTel6.Text = "16" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True   '15
        ElseIf lbTel6.Text = "19-" Then
            lbTel6.Text = "20" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True   '19

        ElseIf lbTel8.Text = "2-" Then
            lbTel8.Text = "3" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True '2
        ElseIf lbTel8.Text = "3-" Then
            lbTel8.Text = "4" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True '3
        ElseIf lbTel8.Text = "5-" Then
            lbTel8.Text = "6" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True '5
        ElseIf lbTel8.Text = "6-" Then
            lbTel8.Text = "7" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True  '6
        ElseIf lbTel8.Text = "12-" Then
            lbTel8.Text = "13" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True  '12
        ElseIf lbTel8.Text = "19-" Then
            lbTel8.Text = "20" : e0.Text = "2" : goed2a.Visible = True : goedx.Visible = True  '19

        ElseIf lbTel10.Text = "1" Then
            lbTel10.Text = "2" : goed3a.Visible = True : goedx.Visible = True  '1
        ElseIf lbTel10.Text = "3" Then
            lbTel10.Text = "4" : goed3a.Visible = True : goedx.Visible = True  '3
        ElseIf lbTel10.Text = "5" Then
            lbTel10.Text = "6" : goed3a.Visible = True : goedx.Visible = True  '5
        ElseIf lbTel10.Text = "13" Then
            lbTel10.Text = "14" : goed3a.Visible = True : goedx.Visible = True  '13
        ElseIf lbTel10.Text = "15" Then
            lbTel10.Text = "16" : goed3a.Visible = True : goedx.Visible = True  '15
        ElseIf lbTel10.Text = "17" Then
            lbTel10.Text = "18" : goed3a.Visible = True : goedx.Visible = True  '17
        ElseIf lbTel10.Text = "25" Then
            lbTel10.Text = "26" : goed3a.Visible = True : goedx.Visible = True  '25
        ElseIf lbTel10.Text = "27" Then
            lbTel10.Text = "28" : goed3a.Visible = True : goedx.Visible = True  '27
        ElseIf lbTel10.Text = "29" Then
            lbTel10.Text = "30" : goed3a.Visible = True : goedx.Visible = True  '29
        ElseIf lbTel10.Text = "37" Then
            lbTel10.Text = "38" : goed3a.Visible = True : goedx.Visible = True  '37

        Else : fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Key 3 follows the same two-phase scheme as key 2 over a longer chain: lbTel1, lbTel2,
    ''' lbTel3, lbTel5, lbTel6, lbTel7, lbTel8, lbTel9, then lbTel10. Dashed states advance and
    ''' write "3" to e0. Bare numbers gain a dash and write "3" to t0, except on lbTel9 and lbTel10,
    ''' which only increment and show goed3a.
    ''' </summary>
    Private Sub Klik3_Click(sender As Object, e As EventArgs) Handles Klik3.Click
        ' Example: with lbTel1 at "5-", key 3 gives "6" and e0 = "3". Pressing key 3 again matches
        ' the next branch and gives "6-" with t0 = "3".
        If lbTel1.Text = "5-" Then
            lbTel1.Text = "6" : e0.Text = "3" : goed2a.Visible = True : goedx.Visible = True  ' 5
        ElseIf lbTel1.Text = "6" Then
            lbTel1.Text = "6-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True  ' 6
        ElseIf lbTel1.Text = "11+" Then
            lbTel1.Text = "11-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True ' 11
        ElseIf lbTel1.Text = "12-" Then
            lbTel1.Text = "13" : e0.Text = "3" : goed2a.Visible = True : goedx.Visible = True  ' 12

        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "4-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True  ' 4
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "9-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True  ' 9
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "16-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True  ' 16
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "20-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True ' 20

        ElseIf lbTel3.Text = "10-" Then
            lbTel3.Text = "11" : e0.Text = "3" : goed2a.Visible = True : goedx.Visible = True ' 10
        ElseIf lbTel3.Text = "14-" Then
            lbTel3.Text = "15" : e0.Text = "3" : goed2a.Visible = True : goedx.Visible = True ' 14
        ElseIf lbTel3.Text = "19-" Then
            lbTel3.Text = "20" : e0.Text = "3" : goed2a.Visible = True : goedx.Visible = True ' 19

        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "7-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True ' 7
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "18-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True ' 18

        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "4-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True ' 4
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "15-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True ' 15
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "17-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True ' 17
        ElseIf lbTel6.Text = "2-" Then
            lbTel6.Text = "3" : e0.Text = "3" : goed2a.Visible = True : goedx.Visible = True ' 2
        ElseIf lbTel6.Text = "13-" Then
            lbTel6.Text = "14" : e0.Text = "3" : goed2a.Visible = True : goedx.Visible = True '13

        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "14-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True ' 14

        ElseIf lbTel8.Text = "9" Then
            lbTel8.Text = "9-" : t0.Text = "3" : goed1a.Visible = True : goedx.Visible = True  ' 9
        ElseIf lbTel8.Text = "7-" Then
            lbTel8.Text = "8" : e0.Text = "3" : goed2a.Visible = True : goedx.Visible = True  ' 7
        ElseIf lbTel8.Text = "15-" Then
            lbTel8.Text = "16" : e0.Text = "3" : goed2a.Visible = True : goedx.Visible = True ' 15

        ElseIf lbTel9.Text = "37" Then
            lbTel9.Text = "38" : goed3a.Visible = True : goedx.Visible = True  '37

        ElseIf lbTel10.Text = "2" Then
            lbTel10.Text = "3" : goed3a.Visible = True : goedx.Visible = True  '2
        ElseIf lbTel10.Text = "4" Then
            lbTel10.Text = "5" : goed3a.Visible = True : goedx.Visible = True  '4
        ElseIf lbTel10.Text = "6" Then
            lbTel10.Text = "7" : goed3a.Visible = True : goedx.Visible = True  '6
        ElseIf lbTel10.Text = "14" Then
            lbTel10.Text = "15" : goed3a.Visible = True : goedx.Visible = True  '14
        ElseIf lbTel10.Text = "16" Then
            lbTel10.Text = "17" : goed3a.Visible = True : goedx.Visible = True  '16
        ElseIf lbTel10.Text = "18" Then
            lbTel10.Text = "19" : goed3a.Visible = True : goedx.Visible = True  '18
        ElseIf lbTel10.Text = "26" Then
            lbTel10.Text = "27" : goed3a.Visible = True : goedx.Visible = True  '26
        ElseIf lbTel10.Text = "28" Then
            lbTel10.Text = "29" : goed3a.Visible = True : goedx.Visible = True  '28
        ElseIf lbTel10.Text = "30" Then
            lbTel10.Text = "31" : goed3a.Visible = True : goedx.Visible = True  '30
        ElseIf lbTel10.Text = "38" Then
            lbTel10.Text = "39" : goed3a.Visible = True : goedx.Visible = True  '38
        ElseIf lbTel10.Text = "39" Then
            lbTel10.Text = "40" : goed3a.Visible = True : goedx.Visible = True  '39

        Else : fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub


End Class
