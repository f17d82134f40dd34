' Handles clicks on two tiles, lb4 and lb5, by reading a step counter held as text in lbTel4 or,
' when lbTel4 holds none of the listed values, in lbTel5. Each handler compares that counter
' string with fixed values. A value the clicked tile accepts advances the counter and shows a
' success mark. Any other listed value highlights a tile in LemonChiffon and shows the error marks
' f1 and foutx. The two counter labels are the only state read, and of the two handlers only lb5's
' writes them.
Option Explicit On

Partial Public Class deel_rest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking lb4 is never treated as correct here. Every listed counter value leads to an error
    ''' branch, and the value only decides which tile gets highlighted. lbTel4 is tested first, and
    ''' lbTel5 is reached only when lbTel4 matches none of its values. The counter is left
    ''' unchanged, so clicking lb4 again repeats the same highlight.
    ''' </summary>
    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click


        If lbTel4.Text = "7" Then
            ' Comparisons are exact string matches, so a counter reading " 7" or "07" falls
            ' through every branch. Counts 7 and 14 both highlight lb1, so two counter values can
            ' point at the same tile.
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            ' Counts 3 and 20 both point at lb2. The listed values run from 1 to 20, plus the
            ' literal "11-".
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            ' Counts 1 and 12 highlight lb5. These are the same values that lb5_Click accepts as
            ' correct and advances, so the highlight points at lb5 when lb5 was the tile to click.
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lb6.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lb7.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "11-" Then
            ' The text "11-" is matched literally, trailing dash included. A plain "11" in lbTel4
            ' matches no branch and falls through to the lbTel5 checks instead.
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lb10.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lb11.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lb12.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb13.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb15.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
            '-----------------------
        ElseIf lbTel5.Text = "7" Then
            ' Reached only when lbTel4 holds none of the values above, for example lbTel4 reading
            ' "0" while lbTel5 reads "7". The lbTel5 chain repeats the same value-to-tile mapping,
            ' so the highlighted tile depends on the count, not on which label supplied it.
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "1" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lb6.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lb7.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "11-" Then
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lb10.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lb11.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lb12.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lb13.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lb15.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            ' If lbTel5 also matches no listed value, the click ends without any visible change.
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Clicking lb5 counts as correct at counts 1 and 12: the active counter advances and a success
    ''' mark appears. Every other listed count highlights its tile and shows the error marks,
    ''' repeating lb4_Click's mapping minus the two values lb5 accepts. As in lb4_Click, lbTel4
    ''' takes precedence, and lbTel5 is consulted only when lbTel4 matches nothing.
    ''' </summary>
    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click

        If lbTel4.Text = "1" Then
            ' At count 1, "2" is written back into lbTel4 so the next click is judged against step
            ' 2, and g1 is shown. Count 12 uses g2 instead, so the two marks tell the first and
            ' the second correct use of lb5 apart.
            lbTel4.Text = "2"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12" Then
            ' The new count is set by a literal, not by arithmetic. For example, a click with
            ' lbTel4 = "12" leaves lbTel4 = "13" and g2 visible. A second click on lb5 then hits
            ' the count-13 branch and highlights lb12 as an error.
            lbTel4.Text = "13"
            g2.Visible = True
            goedx.Visible = True
            '-------------------
        ElseIf lbTel4.Text = "7" Then
            ' The error branches never write lbTel4. A wrong click therefore leaves the counter at
            ' the same step, and the user can retry from there.
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "19" Then
            ' Count 19 highlights lb6, as in lb4_Click. Counts 1 and 12 do not appear in this
            ' error list because the success branches above already claim them.
            lb6.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lb7.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "11-" Then
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lb10.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lb11.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lb12.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb13.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb15.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
            '-----------------------
        ElseIf lbTel5.Text = "1" Then
            ' Same advance as for lbTel4, applied to lbTel5 only when lbTel4 matched none of its
            ' values. For example, lbTel4 = "0" and lbTel5 = "1" gives lbTel5 = "2" and shows g1
            ' and goedx, while lbTel4 stays as it was.
            lbTel5.Text = "2"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "12" Then
            ' Count 12 in lbTel5 becomes "13" with g2 shown. The next lb5 click with lbTel4 still
            ' unmatched then lands in the lbTel5 count-13 branch and highlights lb12.
            lbTel5.Text = "13"
            g2.Visible = True
            goedx.Visible = True
            '-----------------
        ElseIf lbTel5.Text = "7" Then
            ' From here the lbTel5 chain repeats the error mapping of the lbTel4 part, so a given
            ' count highlights the same tile whichever counter supplied it.
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lb6.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lb7.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "11-" Then
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lb10.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lb11.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lb12.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lb13.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lb15.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lb16.BackColor = Color.LemonChiffon
            ' Counts 5 and 18 both point at lb16. Any lbTel5 value not listed leaves the form
            ' unchanged, just as in lb4_Click.
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
