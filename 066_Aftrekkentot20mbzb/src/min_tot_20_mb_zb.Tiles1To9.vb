' Each click on one of the tiles lb1 to lb9 is checked against step counters kept as label text:
' lbTel1, lbTel2, lbTel3, lbTel5 and lbTel6. When a counter sits on a step this tile answers, the
' handler moves that counter to its next value and shows a right mark together with goedx. A click
' that matches no step shows fout1 and foutx and leaves every counter as it was. lbTel1, lbTel2,
' lbTel3 and lbTel5 advance by one click per step, but each lbTel6 step takes a pair of tiles: the
' first click turns "N" into "N-" and empties that tile, and the partner, seeing "N-" and the
' first tile empty, sets the next number. All nine handlers read and write the same labels, so a
' step value changed in one handler must be matched in the handler that answers the following
' step.
Partial Public Class min_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The branch order is a rule of its own: counters are tested lbTel1, lbTel2, lbTel3, lbTel5,
    ''' then lbTel6, and the first matching branch wins. If two counters both sit on a step this
    ''' card answers, only the earlier one moves.
    ''' </summary>
    Private Sub lb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' Counters are compared as exact strings, so "10" matches only "10" and never "1" or
        ' "10-". The suffix "-" marks a half-finished lbTel6 pair as a separate state.
        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            ' In these handlers goed3 is shown only when a counter reaches 11 or 21. All other
            ' steps show goed1 or goed2.
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "9-"
            ' Emptying the tile is the first half of the pair. The partner's branch, for example
            ' in lb16's handler, then looks for lb1's empty text before it completes step 9.
            lb1.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9-" And lb16.Text = "" Then
            ' This is the second half, reached when lb16 was clicked first. Trace: lbTel6 "9",
            ' click lb16 (it empties itself, counter becomes "9-"), click lb1, lb16 is "" so the
            ' counter becomes "10". Clicking lb1 twice does not pass this test while lb16 still
            ' has text.
            lbTel6.Text = "10"
            lb1.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "14-"
            lb1.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14-" And lb5.Text = "" Then
            lbTel6.Text = "15"
            lb1.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "19-"
            lb1.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19-" And lb14.Text = "" Then
            lbTel6.Text = "20"
            lb1.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' A wrong tile only shows the wrong marks. Nothing in these handlers hides them again,
            ' and the counters stay put, so the pupil can simply try another tile.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Works like lb1_Click, with the same order of counter tests and the same two-stage handling
    ''' for lbTel6. Here lb2 is paired with lb9 for lbTel6 step 1, with lb14 for step 12 and with
    ''' lb5 for step 20.
    ''' </summary>
    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            ' This branch fires only while lbTel1 reads "11-", a value that the lb1 handler's step
            ' 10 does not produce, since that step sets "11".
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "1-"
            lb2.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1-" And lb9.Text = "" Then
            ' Second half of the step-1 pair. Trace: lbTel6 "1", click lb9 (counter "1-", lb9
            ' emptied), click lb2, lb9 is "" so the counter becomes "2" and goed2 shows. lb9_Click
            ' holds the mirror of this branch for the opposite order.
            lbTel6.Text = "2"
            lb2.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "12-"
            lb2.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12-" And lb14.Text = "" Then
            lbTel6.Text = "13"
            lb2.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "20-"
            lb2.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20-" And lb5.Text = "" Then
            ' Completing step 20 is one of the moves to 21, and goed3 shows instead of goed2.
            ' lb5_Click carries the same move for the order in which lb2 is clicked first.
            lbTel6.Text = "21"
            lb2.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lb3 answers lbTel5 as well as the other counters. Its lbTel6 pairs are lb12 at step 4, lb7
    ''' at step 8 and lb16 at step 16.
    ''' </summary>
    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            ' lbTel5 is tested after lbTel3 and before lbTel6, so a click that could move lbTel3
            ' never reaches these branches.
            lbTel5.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "4-"
            lb3.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4-" And lb12.Text = "" Then
            lbTel6.Text = "5"
            lb3.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "8-"
            lb3.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8-" And lb7.Text = "" Then
            lbTel6.Text = "9"
            lb3.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "16-"
            lb3.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16-" And lb16.Text = "" Then
            lbTel6.Text = "17"
            lb3.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lbTel1 steps 12 and 13 both belong to lb4. A right click at 12 sets 13, so a second click on
    ''' lb4 is also right and sets 14.
    ''' </summary>
    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        If lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            lbTel6.Text = "2-"
            lb4.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2-" And lb13.Text = "" Then
            ' The partner test only checks that lb13's text is empty. That empty text is the only
            ' evidence the code has that lb13 took the first half of step 2.
            lbTel6.Text = "3"
            lb4.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "6-"
            lb4.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "6-" And lb8.Text = "" Then
            ' Step 6 pairs lb4 with lb8. Either tile may come first, since lb8_Click has the
            ' matching "6" and "6-" branches with lb4 as partner.
            lbTel6.Text = "7"
            lb4.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "13-"
            lb4.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13-" And lb12.Text = "" Then
            lbTel6.Text = "14"
            lb4.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "18-"
            lb4.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18-" And lb6.Text = "" Then
            lbTel6.Text = "19"
            lb4.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lb5 is the partner of lb15 at lbTel6 step 5, lb11 at step 10, lb1 at step 14 and lb2 at step
    ''' 20.
    ''' </summary>
    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        If lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "5-"
            lb5.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5-" And lb15.Text = "" Then
            lbTel6.Text = "6"
            lb5.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "10-"
            lb5.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10-" And lb11.Text = "" Then
            ' The pair at step 10 ends on 11 and shows goed3. Note that it writes "11", not "11-"
            ' or "11--".
            lbTel6.Text = "11"
            lb5.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "14-"
            lb5.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14-" And lb1.Text = "" Then
            ' Second half of step 14. Trace: lbTel6 "14", click lb1 (counter "14-", lb1 emptied),
            ' click lb5, lb1 is "" so the counter becomes "15".
            lbTel6.Text = "15"
            lb5.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "20-"
            lb5.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20-" And lb2.Text = "" Then
            lbTel6.Text = "21"
            lb5.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lb6 pairs with lb11 at step 3, lb12 at step 7, lb8 at step 15 and lb4 at step 18. Both steps
    ''' 15 and 18 have matching branches in the partner's handler.
    ''' </summary>
    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "3-"
            lb6.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3-" And lb11.Text = "" Then
            lbTel6.Text = "4"
            lb6.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "7-"
            lb6.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7-" And lb12.Text = "" Then
            lbTel6.Text = "8"
            lb6.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "15-"
            lb6.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15-" And lb8.Text = "" Then
            lbTel6.Text = "16"
            lb6.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "18-"
            lb6.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18-" And lb4.Text = "" Then
            ' Step 18 is answered by lb4 and lb6 together. Whichever is clicked first empties
            ' itself and leaves "18-", and the other then sets "19".
            lbTel6.Text = "19"
            lb6.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lb7 handles the three-state step "11--", "11-", "12" together with lb9.
    ''' </summary>
    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "8-"
            lb7.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8-" And lb3.Text = "" Then
            lbTel6.Text = "9"
            lb7.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11--" Then
            ' The first tile of this pair turns "11--" into "11-". The branch below, and its twin
            ' in lb9_Click, then needs the other tile already empty to reach "12".
            lbTel6.Text = "11-"
            lb7.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11-" And lb9.Text = "" Then
            lbTel6.Text = "12"
            lb7.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "17-"
            lb7.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17-" And lb8.Text = "" Then
            ' Completes step 17 with lb8. Trace: lbTel6 "17", click lb8 (counter "17-", lb8
            ' emptied), click lb7, lb8 is "" so the counter becomes "18".
            lbTel6.Text = "18"
            lb7.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lb8 never tests lbTel3. It pairs with lb4 at step 6, lb6 at step 15 and lb7 at step 17.
    ''' </summary>
    Private Sub lb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            ' lbTel1 steps 6 and 7 both belong to lb8, so two clicks on lb8 in a row move it from
            ' 6 to 8.
            lbTel1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "6-"
            lb8.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6-" And lb4.Text = "" Then
            lbTel6.Text = "7"
            lb8.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "15-"
            lb8.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15-" And lb6.Text = "" Then
            lbTel6.Text = "16"
            lb8.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "17-"
            lb8.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17-" And lb7.Text = "" Then
            lbTel6.Text = "18"
            lb8.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lb9 never tests lbTel2. Its lbTel3 branch fires only on the string "11-".
    ''' </summary>
    Private Sub lb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "11-" Then
            lbTel3.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "1-"
            lb9.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1-" And lb2.Text = "" Then
            lbTel6.Text = "2"
            lb9.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11--" Then
            ' Same "11--" first half as in lb7_Click. Whichever of lb7 and lb9 is clicked first
            ' takes this branch.
            lbTel6.Text = "11-"
            lb9.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11-" And lb7.Text = "" Then
            lbTel6.Text = "12"
            lb9.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' As in every tile handler here, a miss shows fout1 and foutx and changes no counter
            ' or tile text.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
