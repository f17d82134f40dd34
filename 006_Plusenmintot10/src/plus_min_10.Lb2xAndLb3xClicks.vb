' Turns clicks on two answer labels into checks against four step counters held as label text,
' each counter acting as a position in a sequence of exercises. Each handler walks one fixed
' ElseIf chain: the first counter whose exact text is in that handler's list is advanced by one, a
' target label is filled with the answer (an operator sign for lb2x, a digit for lb3x), and one of
' goed1a, goed2a or goed3a is shown together with goedx. When no counter matches, fout1a and foutx
' are shown and no counter moves. The counters are the only state the two handlers share, and for
' each counter the values expected by lb2x and by lb3x do not overlap, so at a given step at most
' one of the two labels is accepted for that counter. Neither handler hides any marker, so markers
' only ever become visible here.
Partial Public Class plus_min_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts lb2x as the answer while lbTel1 or lbTel3 sits at 2, 7, 12, ... 37, or lbTel2 or
    ''' lbTel4 sits at 4, 9, 14, ... 39, so one step in every five. The first two counters get "+"
    ''' and the last two get "-". For example, lbTel1 at "7" becomes "8", lb12a shows "+", and
    ''' goed1a and goedx appear.
    ''' </summary>
    Private Sub lb2x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2x.Click
        ' Counters are compared as text, so only the exact digits match, and a value such as "07"
        ' or one with spaces falls through to the error branch. The chain order also sets
        ' priority: if two counters are both on an expected value, only the one tested first
        ' advances on this click.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            lb2a.Text = "+"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            lb12a.Text = "+"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            lb2a.Text = "+"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            lb12a.Text = "+"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            lb2a.Text = "+"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            lb12a.Text = "+"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            lb2a.Text = "+"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            lb12a.Text = "+"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            lb4a.Text = "+"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            lb14a.Text = "+"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            lb4a.Text = "+"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "20"
            lb14a.Text = "+"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            lb4a.Text = "+"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30"
            lb14a.Text = "+"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            lb4a.Text = "+"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "39" Then
            lbTel2.Text = "40"
            lb14a.Text = "+"
            goed1a.Visible = True
            goedx.Visible = True

            'aftrekken kolom 1
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            lb2a.Text = "-"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            lb12a.Text = "-"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            lb2a.Text = "-"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            lb12a.Text = "-"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            lb2a.Text = "-"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            lb12a.Text = "-"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            lb2a.Text = "-"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            lb12a.Text = "-"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            lb4a.Text = "-"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            lb14a.Text = "-"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            lb4a.Text = "-"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            lb14a.Text = "-"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            lb4a.Text = "-"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "30"
            lb14a.Text = "-"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35"
            lb4a.Text = "-"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "39" Then
            lbTel4.Text = "40"
            lb14a.Text = "-"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' Reached when no counter is on an expected value, e.g. lbTel1 at "3" with the others
            ' also off-list. Nothing is advanced, so the same step stays open for another try.
            fout1a.Visible = True
            foutx.Visible = True
        End If


    End Sub
    ''' <summary>
    ''' Accepts lb3x as the answer on a fixed, irregular set of steps per counter and writes a digit
    ''' into the target label. The marker follows the target: lb1a, lb3a and lb5a go with goed1a,
    ''' lb11a and lb13a with goed2a, and lb15a with goed3a.
    ''' </summary>
    Private Sub lb3x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3x.Click
        ' The lbTel1 values are not in ascending order, but each appears once in this group, so
        ' the order does not change which lbTel1 branch fires. Example: lbTel1 at "10" becomes
        ' "11", lb15a shows "9", and goed3a and goedx appear.
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            lb5a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            lb15a.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            lb1a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            lb3a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            lb5a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            lb15a.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            lb11a.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            lb13a.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            lb1a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            lb11a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            lb1a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            lb11a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            lb3a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            lb15a.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            lb5a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "38" Then
            lbTel2.Text = "39"
            lb13a.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            lb1a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            lb11a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            lb1a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            lb11a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            lb3a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            lb15a.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            lb5a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" Then
            lbTel3.Text = "39"
            lb13a.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            lb1a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "31"
            lb15a.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            lb3a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            lb13a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            lb3a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19"
            lb13a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            lb5a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
            lb11a.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True

        Else
            ' Any other state lands here: the error markers are shown and every counter keeps its
            ' value.
            fout1a.Visible = True
            foutx.Visible = True
        End If


    End Sub
End Class
