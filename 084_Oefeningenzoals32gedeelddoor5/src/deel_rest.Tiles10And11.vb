' Handles clicks on two tiles of the form, lb10 and lb11, by judging each click against a value
' held as text in lbTel4 and, failing that, in lbTel5. A click on the tile that fits the current
' value advances that label's number by one and shows a success pair of controls. Any other listed
' value instead tints another tile LemonChiffon and shows f1 and foutx. The two counter labels are
' state shared with every handler that reads them, since a correct click changes the value the
' next click is judged against. The lbTel4 chain is tested first, so lbTel5 only decides when
' lbTel4's text matches none of the values listed for it.
Partial Public Class deel_rest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Judges a click on tile lb10 by exact string comparison of the counter labels' Text, so "10"
    ''' matches but " 10" or "010" would not. Only the first matching branch of the single If/ElseIf
    ''' chain runs, and if neither label holds a listed value the click does nothing at all.
    ''' </summary>
    Private Sub lb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        ' "10" is the only value for which lb10 counts as the right tile; every other value listed
        ' below leads to the wrong-answer path.
        If lbTel4.Text = "10" Then
            ' Advancing the counter from "10" to "11" means a second click on lb10 is no longer
            ' accepted by lbTel4. "11" is also not in this chain's list, so that second click
            ' falls through to the lbTel5 checks.
            lbTel4.Text = "11"
            ' lb10's success indicator is g3, while lb11_Click shows g1. goedx is shown by both
            ' handlers on any correct click.
            g3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            ' Wrong answer for value "7": lb1 is tinted LemonChiffon, and f1 and foutx are shown.
            ' lbTel4 is left unchanged, so repeated wrong clicks keep landing in this same branch
            ' and re-apply the same tint without changing anything further.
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
        ElseIf lbTel4.Text = "1" Then
            ' Each wrong branch follows one pattern: pick a tile from the counter's value, tint
            ' it, show f1 and foutx. Several values share a tile; for example "1" and "12" both
            ' tint lb5.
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
            ' "11-" is matched literally, trailing dash included, and is a different value from
            ' the "11" written by the success branch above, which this chain does not list.
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            ' For "17" this handler tints lb11, and lb11_Click is the handler that treats "17" as
            ' correct. A wrong click on lb10 therefore marks the tile that would have been right
            ' for that value.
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


        ElseIf lbTel5.Text = "10" Then
            ' Reached only when lbTel4's text matches none of the values above, for instance after
            ' lbTel4 has been advanced to "11". The same value list is then applied to lbTel5,
            ' with lbTel5 alone being advanced on success.
            lbTel5.Text = "11"
            g3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            ' Same wrong-answer handling as the lbTel4 chain: the tile chosen for "7" is lb1, and
            ' lbTel5 itself is not modified.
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
            ' The literal "11-" again tints lb8, separate from "11", which is the text the success
            ' branch writes into lbTel5.
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            ' As in the lbTel4 chain, "17" tints lb11, the tile whose own handler accepts that
            ' value.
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
            ' Last listed value; any lbTel5 text outside this list, including "11" and an empty
            ' string, leaves the form untouched.
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        End If

    End Sub
    ''' <summary>
    ''' Mirror of lb10_Click for tile lb11, with "17" as the accepted value and g1 as the success
    ''' indicator. Its value list swaps "17" for "10", so each handler names the other's accepted
    ''' value among its wrong answers.
    ''' </summary>
    Private Sub lb11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11.Click
        ' "17" is the value for which lb11 is the right tile; as in lb10_Click, lbTel4 takes
        ' priority over lbTel5.
        If lbTel4.Text = "17" Then
            ' Advances "17" to "18". Because "18" is itself listed below as a wrong value tinting
            ' lb16, a second click on lb11 now lands in that wrong branch instead of falling
            ' through to lbTel5.
            lbTel4.Text = "18"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            ' Wrong answer when lbTel4 holds "7": lb1 is tinted, f1 and foutx are shown, and the
            ' counter stays as it was.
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
        ElseIf lbTel4.Text = "1" Then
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
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            ' "10" is lb10's accepted value, so a click here on lb11 tints lb10 to mark the tile
            ' that fit that value.
            lb10.BackColor = Color.LemonChiffon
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
            ' Reached for "18", including right after a correct click set lbTel4 to "18". lbTel4's
            ' chain ends here, so only texts outside its list reach the lbTel5 checks below.
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            ' Accepted value for lbTel5: advances "17" to "18" and shows g1 and goedx, mirroring
            ' the lbTel4 success branch.
            lbTel5.Text = "18"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            ' Wrong answers for lbTel5 use the same value-to-tile choices as the lbTel4 chain,
            ' e.g. "7" tints lb1.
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
            ' For lbTel5 holding "10", lb10 is tinted, the tile whose handler would accept that
            ' value.
            lb10.BackColor = Color.LemonChiffon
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
            ' Final branch; lbTel5 text that matches nothing here, such as "11" or an empty
            ' string, makes the click have no effect.
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        End If

    End Sub
End Class
