' Clears one answer box of the exercise in progress, picking the box from the step counter that
' exercise shows. Exercises 6 and 7 keep their counter in lbTel6/lbTel7 and cycle through the ten
' typing boxes tb1 to tb10. Exercises 3 to 5 keep theirs in lbTel3/lbTel4/lbTel5 and cycle through
' the three building boxes stam1a, uitgang1a and pv1a. Counters of exercises that are not running
' read "0", which no branch lists, so only the active counter can pick a box.
Partial Public Class pv_vt_herhaling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads only the counter labels and writes only one box's Text and Timer80.Enabled. No counter
    ''' is changed, so a second click with the same counter clears the same box again. The Or
    ''' operators evaluate every comparison in a condition, but each is a plain string test with no
    ''' side effect.
    ''' </summary>
    Private Sub btWissen_Click(sender As Object, e As EventArgs) Handles btWissen.Click
        ' Timer80 is enabled before any test, so it is switched on even when no counter matches
        ' and nothing is cleared.
        Timer80.Enabled = True
        ' The first true branch wins and at most one box is cleared per click. Every lbTel6/lbTel7
        ' test comes before any lbTel3/lbTel4/lbTel5 test, so while lbTel6 or lbTel7 holds a
        ' listed value, the part-of-term boxes are never cleared. Values must match exactly: an
        ' empty label, spaces or any other text match nothing.
        If lbTel6.Text = "1" Or lbTel7.Text = "1" Then
            ' Counter values 1 to 10 select tb1 to tb10 by number: lbTel6 = "4" clears tb4.
            tb1.Text = ""
        ElseIf lbTel6.Text = "2" Or lbTel7.Text = "2" Then
            tb2.Text = ""
        ElseIf lbTel6.Text = "3" Or lbTel7.Text = "3" Then
            tb3.Text = ""
        ElseIf lbTel6.Text = "4" Or lbTel7.Text = "4" Then
            tb4.Text = ""
        ElseIf lbTel6.Text = "5" Or lbTel7.Text = "5" Then
            tb5.Text = ""
        ElseIf lbTel6.Text = "6" Or lbTel7.Text = "6" Then
            tb6.Text = ""
        ElseIf lbTel6.Text = "7" Or lbTel7.Text = "7" Then
            tb7.Text = ""
        ElseIf lbTel6.Text = "8" Or lbTel7.Text = "8" Then
            tb8.Text = ""
        ElseIf lbTel6.Text = "9" Or lbTel7.Text = "9" Then
            tb9.Text = ""
        ElseIf lbTel6.Text = "10" Or lbTel7.Text = "10" Then
            tb10.Text = ""
        ElseIf lbTel6.Text = "11-" Or lbTel7.Text = "11-" Then
            tb1.Text = ""
        ElseIf lbTel6.Text = "12" Or lbTel7.Text = "12" Then
            tb2.Text = ""
        ElseIf lbTel6.Text = "13" Or lbTel7.Text = "13" Then
            tb3.Text = ""
        ElseIf lbTel6.Text = "14" Or lbTel7.Text = "14" Then
            tb4.Text = ""
        ElseIf lbTel6.Text = "15" Or lbTel7.Text = "15" Then
            tb5.Text = ""
        ElseIf lbTel6.Text = "16" Or lbTel7.Text = "16" Then
            tb6.Text = ""
        ElseIf lbTel6.Text = "17" Or lbTel7.Text = "17" Then
            tb7.Text = ""
        ElseIf lbTel6.Text = "18" Or lbTel7.Text = "18" Then
            tb8.Text = ""
        ElseIf lbTel6.Text = "19" Or lbTel7.Text = "19" Then
            tb9.Text = ""
        ElseIf lbTel6.Text = "20" Or lbTel7.Text = "20" Then
            tb10.Text = ""
        ElseIf lbTel6.Text = "21-" Or lbTel7.Text = "21-" Then
            tb1.Text = ""
        ElseIf lbTel6.Text = "22" Or lbTel7.Text = "22" Then
            tb2.Text = ""
        ElseIf lbTel6.Text = "23" Or lbTel7.Text = "23" Then
            tb3.Text = ""
        ElseIf lbTel6.Text = "24" Or lbTel7.Text = "24" Then
            tb4.Text = ""
        ElseIf lbTel6.Text = "25" Or lbTel7.Text = "25" Then
            tb5.Text = ""
        ElseIf lbTel6.Text = "26" Or lbTel7.Text = "26" Then
            tb6.Text = ""
        ElseIf lbTel6.Text = "27" Or lbTel7.Text = "27" Then
            tb7.Text = ""
        ElseIf lbTel6.Text = "28" Or lbTel7.Text = "28" Then
            tb8.Text = ""
        ElseIf lbTel6.Text = "29" Or lbTel7.Text = "29" Then
            tb9.Text = ""
        ElseIf lbTel6.Text = "30" Or lbTel7.Text = "30" Then
            tb10.Text = ""
        ElseIf lbTel3.Text = "1" Or lbTel4.Text = "1" Or lbTel5.Text = "1" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "1-" Or lbTel4.Text = "1-" Or lbTel5.Text = "1-" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "2" Or lbTel4.Text = "2" Or lbTel5.Text = "2" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "3-" Or lbTel4.Text = "3-" Or lbTel5.Text = "3-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "4" Or lbTel4.Text = "4" Or lbTel5.Text = "4" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "5" Or lbTel4.Text = "5" Or lbTel5.Text = "5" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "6-" Or lbTel4.Text = "6-" Or lbTel5.Text = "6-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "7" Or lbTel4.Text = "7" Or lbTel5.Text = "7" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "8" Or lbTel4.Text = "8" Or lbTel5.Text = "8" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "9-" Or lbTel4.Text = "9-" Or lbTel5.Text = "9-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "10" Or lbTel4.Text = "10" Or lbTel5.Text = "10" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "11" Or lbTel4.Text = "11" Or lbTel5.Text = "11" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "12-" Or lbTel4.Text = "12-" Or lbTel5.Text = "12-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "13" Or lbTel4.Text = "13" Or lbTel5.Text = "13" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "14" Or lbTel4.Text = "14" Or lbTel5.Text = "14" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "15-" Or lbTel4.Text = "15-" Or lbTel5.Text = "15-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "16" Or lbTel4.Text = "16" Or lbTel5.Text = "16" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "17" Or lbTel4.Text = "17" Or lbTel5.Text = "17" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "18-" Or lbTel4.Text = "18-" Or lbTel5.Text = "18-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "19" Or lbTel4.Text = "19" Or lbTel5.Text = "19" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "20" Or lbTel4.Text = "20" Or lbTel5.Text = "20" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "21-" Or lbTel4.Text = "21-" Or lbTel5.Text = "21-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "22" Or lbTel4.Text = "22" Or lbTel5.Text = "22" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "23" Or lbTel4.Text = "23" Or lbTel5.Text = "23" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "24-" Or lbTel4.Text = "24-" Or lbTel5.Text = "24-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "25" Or lbTel4.Text = "25" Or lbTel5.Text = "25" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "26" Or lbTel4.Text = "26" Or lbTel5.Text = "26" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "27-" Or lbTel4.Text = "27-" Or lbTel5.Text = "27-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "28" Or lbTel4.Text = "28" Or lbTel5.Text = "28" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "29" Or lbTel4.Text = "29" Or lbTel5.Text = "29" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "30-" Or lbTel4.Text = "30-" Or lbTel5.Text = "30-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "31" Or lbTel4.Text = "31" Or lbTel5.Text = "31" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "32" Or lbTel4.Text = "32" Or lbTel5.Text = "32" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "33-" Or lbTel4.Text = "33-" Or lbTel5.Text = "33-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "34" Or lbTel4.Text = "34" Or lbTel5.Text = "34" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "35" Or lbTel4.Text = "35" Or lbTel5.Text = "35" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "36-" Or lbTel4.Text = "36-" Or lbTel5.Text = "36-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "37" Or lbTel4.Text = "37" Or lbTel5.Text = "37" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "38" Or lbTel4.Text = "38" Or lbTel5.Text = "38" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "39-" Or lbTel4.Text = "39-" Or lbTel5.Text = "39-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "40" Or lbTel4.Text = "40" Or lbTel5.Text = "40" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "41" Or lbTel4.Text = "41" Or lbTel5.Text = "41" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "42-" Or lbTel4.Text = "42-" Or lbTel5.Text = "42-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "43" Or lbTel4.Text = "43" Or lbTel5.Text = "43" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "44" Or lbTel4.Text = "44" Or lbTel5.Text = "44" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "45-" Or lbTel4.Text = "45-" Or lbTel5.Text = "45-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "46" Or lbTel4.Text = "46" Or lbTel5.Text = "46" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "47" Or lbTel4.Text = "47" Or lbTel5.Text = "47" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "48-" Or lbTel4.Text = "48-" Or lbTel5.Text = "48-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "49" Or lbTel4.Text = "49" Or lbTel5.Text = "49" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "50" Or lbTel4.Text = "50" Or lbTel5.Text = "50" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "51-" Or lbTel4.Text = "51-" Or lbTel5.Text = "51-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "52" Or lbTel4.Text = "52" Or lbTel5.Text = "52" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "53" Or lbTel4.Text = "53" Or lbTel5.Text = "53" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "54-" Or lbTel4.Text = "54-" Or lbTel5.Text = "54-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "55" Or lbTel4.Text = "55" Or lbTel5.Text = "55" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "56" Or lbTel4.Text = "56" Or lbTel5.Text = "56" Then
            pv1a.Text = ""
        ElseIf lbTel3.Text = "57-" Or lbTel4.Text = "57-" Or lbTel5.Text = "57-" Then
            stam1a.Text = ""
        ElseIf lbTel3.Text = "58" Or lbTel4.Text = "58" Or lbTel5.Text = "58" Then
            uitgang1a.Text = ""
        ElseIf lbTel3.Text = "59" Or lbTel4.Text = "59" Or lbTel5.Text = "59" Then
            ' Counter values above 59 in lbTel3/lbTel4/lbTel5 match nothing, so only the timer is
            ' affected.
            pv1a.Text = ""
        End If
    End Sub

End Class
