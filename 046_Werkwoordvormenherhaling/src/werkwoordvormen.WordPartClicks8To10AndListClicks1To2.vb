' Handles clicks on the word-part labels of rows 8 to 10 and on the two list labels lb1y and lb2y,
' checking each click against progress counters stored as label text. lbTel1 and lbTel2 each hold
' a step code: values below 100 form one track and values above 100 another. Each correct click
' moves a code on to the next expected step, so the parts must be clicked in that order. A correct
' click turns the part red and shows goed1 or goed2 with goedx, while a click in the right track
' but out of turn shows picx and hides picy. lb1y and lb2y instead read lbTel3 and lbTel4 to
' choose a fixed sentence to write into themselves, or show fout2 and foutx when no listed value
' matches.
Partial Public Class werkwoordvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In every word-part handler here, the expected code's tens digit is one less than the row
    ''' number in the handler's name, and its units digit is the letter's position. Adding 100 gives
    ''' the same step in the upper track, so lb8b expects 72 or 172.
    ''' </summary>
    Private Sub lb8b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8b.Click
        ' Worked case: lbTel1 "72" becomes "73", so lb8c is the next part this counter accepts.
        If lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            lb8b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 72 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "172" Then
            ' The upper track of lbTel1 jumps from 172 straight to row 9, skipping lb8c and lb8d,
            ' whereas lbTel2 at 172 only moves on to 173.
            lbTel1.Text = "181"
            lb8b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 172 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        ' This block runs whatever the first block did, so one click can advance or flag both
        ' counters.
        If lbTel2.Text = "72" Then
            ' lbTel2 at 72 jumps to row 9, skipping lb8c and lb8d, unlike lbTel1, which moves on
            ' to 73.
            lbTel2.Text = "81"
            lb8b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 72 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "172" Then
            lbTel2.Text = "173"
            lb8b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 172 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        ' Red persists from any earlier correct click, and this check runs after both blocks, so
        ' clicking a part found earlier ends with picy shown. Worked case: lb8b is red and lbTel1
        ' is "81". The first block shows picx because 81 is not 72 and is below 100, and this
        ' check then shows picy and hides picx again.
        If lb8b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' lb8c has only a lower-track check for lbTel1 (73) and only an upper-track check for lbTel2
    ''' (173). Codes in the other track of each counter are ignored here.
    ''' </summary>
    Private Sub lb8c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8c.Click
        If lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            lb8c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 73 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "173" Then
            ' 173 leads straight to row 9 in lbTel2's upper track, so lb8d is skipped there.
            lbTel2.Text = "181"
            lb8c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 173 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lb8c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' lb8d accepts only lbTel1 at 74 and never reads lbTel2.
    ''' </summary>
    Private Sub lb8d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8d.Click
        If lbTel1.Text = "74" Then
            ' 74 moves lbTel1 on to row 9 (81), the value lb9a expects.
            lbTel1.Text = "81"
            lb8d.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 74 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lb8d.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' lb9a has no out-of-turn branches. Any code other than 81 or 181 leaves picx and picy
    ''' untouched, apart from the red check at the end.
    ''' </summary>
    Private Sub lb9a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9a.Click
        If lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            lb9a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "181" Then
            lbTel1.Text = "182"
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lbTel2.Text = "81" Then
            lbTel2.Text = "82"
            lb9a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "181" Then
            lbTel2.Text = "182"
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lb9a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' lb9b follows the same four-branch pattern as lb8b for both counters, moving x82 to x83 in
    ''' each track.
    ''' </summary>
    Private Sub lb9b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9b.Click
        If lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            lb9b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 82 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "182" Then
            lbTel1.Text = "183"
            lb9b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 182 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            lb9b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 82 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "182" Then
            lbTel2.Text = "183"
            lb9b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 182 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lb9b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' lb9c moves both tracks of both counters from x83, except that lbTel2's lower track jumps to
    ''' row 10.
    ''' </summary>
    Private Sub lb9c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9c.Click
        If lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            lb9c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 83 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "183" Then
            lbTel1.Text = "184"
            lb9c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 183 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "83" Then
            ' 83 goes straight to 91 here, so lbTel2's lower track skips lb9d.
            lbTel2.Text = "91"
            lb9c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 83 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "183" Then
            lbTel2.Text = "184"
            lb9c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 183 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lb9c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' lbTel2 has only an upper-track branch here, which matches lb9c moving lbTel2 from 83
    ''' directly to 91.
    ''' </summary>
    Private Sub lb9d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9d.Click
        If lbTel1.Text = "84" Then
            lbTel1.Text = "91"
            lb9d.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 84 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "184" Then
            lbTel1.Text = "185"
            lb9d.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 184 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "184" Then
            ' 184 jumps to 191 for lbTel2, skipping lb9e, which only lbTel1 uses.
            lbTel2.Text = "191"
            lb9d.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 184 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lb9d.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' lb9e belongs only to lbTel1's upper track (185 to 191). Lower-track codes and lbTel2 are not
    ''' examined.
    ''' </summary>
    Private Sub lb9e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9e.Click
        If lbTel1.Text = "185" Then
            lbTel1.Text = "191"
            lb9e.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 185 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lb9e.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Like lb9a, lb10a only acts on the exact codes 91 and 191 and has no out-of-turn branch.
    ''' </summary>
    Private Sub lb10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click
        If lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "191" Then
            lbTel1.Text = "192"
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
        If lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            lb10a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "191" Then
            lbTel2.Text = "192"
            lb10a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lb10a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' lb10b moves x92 to x93 in both tracks of both counters, using the same pattern as lb9b.
    ''' </summary>
    Private Sub lb10b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10b.Click
        If lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            lb10b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 92 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "192" Then
            lbTel1.Text = "193"
            lb10b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 192 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            lb10b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 92 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "192" Then
            lbTel2.Text = "193"
            lb10b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 192 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lb10b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' In lb10c, lbTel1's lower track ends here, while lbTel2's lower track continues to lb10d.
    ''' </summary>
    Private Sub lb10c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10c.Click
        If lbTel1.Text = "93" Then
            ' 100 closes lbTel1's lower track. It satisfies neither the below-100 nor the
            ' above-100 test, so later clicks leave this counter alone.
            lbTel1.Text = "100"
            lb10c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 93 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "193" Then
            lbTel1.Text = "194"
            lb10c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 193 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            lb10c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 93 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "193" Then
            lbTel2.Text = "194"
            lb10c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 193 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lb10c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' lb10d checks lbTel1 only in the upper track, because lbTel1's lower track already ended at
    ''' lb10c.
    ''' </summary>
    Private Sub lb10d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10d.Click
        If lbTel1.Text = "194" Then
            ' 200 is above 100, so any later click on an upper-track part sees it as out of turn
            ' and shows picx, unless that part is already red. Worked case: with lbTel1 at "200",
            ' a click on lb9b shows picx because 200 is not 182 and is above 100.
            lbTel1.Text = "200"
            lb10d.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 194 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "94" Then
            ' 94 becomes 100, which ends lbTel2's lower track just as 93 does for lbTel1.
            lbTel2.Text = "100"
            lb10d.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 94 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "194" Then
            lbTel2.Text = "200"
            lb10d.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 194 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lb10d.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The sentence is chosen by exact string matches on lbTel3 first and then lbTel4, so when both
    ''' match, lbTel3 decides. Worked case: lbTel3 "2" and lbTel4 "6" pass every lbTel3 test, so
    ''' lb1y becomes "Ik bots nu." and goed2 is shown.
    ''' </summary>
    Private Sub lb1y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1y.Click
        ' If the label already shows any of its seven possible sentences, the click changes
        ' nothing, so a filled label keeps its first answer.
        If lb1y.Text = "An tekende." Or lb1y.Text = "De mensen gieten." Or lb1y.Text = "Ik glimlach." Or lb1y.Text = "al glunderend" Or _
            lb1y.Text = "Zus bewondert nu." Or lb1y.Text = "Ik bots nu." Or lb1y.Text = "De jongens roepen nu." Then
            ' Only picx is shown, and picy is left as it was, unlike the word-part handlers.
            picx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lb1y.Text = "An tekende."
            lb1y.BackColor = Color.Bisque
            lb1y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lb1y.Text = "De mensen gieten."
            lb1y.BackColor = Color.Bisque
            lb1y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lb1y.Text = "Ik glimlach."
            lb1y.BackColor = Color.Bisque
            lb1y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lb1y.Text = "al glunderend"
            lb1y.BackColor = Color.Bisque
            lb1y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lb1y.Text = "Zus bewondert nu."
            lb1y.BackColor = Color.Bisque
            lb1y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lb1y.Text = "Ik bots nu."
            lb1y.BackColor = Color.Bisque
            lb1y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lb1y.Text = "De jongens roepen nu."
            lb1y.BackColor = Color.Bisque
            lb1y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout2.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lb2y uses the same scheme as lb1y, with lbTel3 values 1, 4, 6, 8 and lbTel4 values 4, 7, 11.
    ''' lbTel3 values 1 and 6 are accepted by both lb1y and lb2y.
    ''' </summary>
    Private Sub lb2y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2y.Click
        ' Any of these seven sentences means lb2y was already filled, so only picx is shown and
        ' the text stays.
        If lb2y.Text = "Jan verbrandt." Or lb2y.Text = "Was dat weer voorspeld ?" Or lb2y.Text = "De auto slipte." Or lb2y.Text = "De apen grepen." Or _
            lb2y.Text = "Piet heeft bewonderd." Or lb2y.Text = "Die auto is gebotst." Or lb2y.Text = "Wie heeft geroepen ?" Then
            picx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lb2y.Text = "Jan verbrandt."
            lb2y.BackColor = Color.Bisque
            lb2y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lb2y.Text = "Was dat weer voorspeld ?"
            lb2y.BackColor = Color.Bisque
            lb2y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lb2y.Text = "De auto slipte."
            lb2y.BackColor = Color.Bisque
            lb2y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lb2y.Text = "De apen grepen."
            lb2y.BackColor = Color.Bisque
            lb2y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb2y.Text = "Piet heeft bewonderd."
            lb2y.BackColor = Color.Bisque
            lb2y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lb2y.Text = "Die auto is gebotst."
            lb2y.BackColor = Color.Bisque
            lb2y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lb2y.Text = "Wie heeft geroepen ?"
            lb2y.BackColor = Color.Bisque
            lb2y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout2.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
