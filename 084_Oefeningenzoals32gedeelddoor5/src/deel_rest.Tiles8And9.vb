' Handles clicks on two tiles, lb8 and lb9, that are part of a fixed click route. The text of
' lbTel4 serves as the current step, and lbTel5 takes that role only when lbTel4 holds none of the
' listed step values. A click on the tile that belongs to the current step advances that label's
' text to the next step and shows a pair of controls: g1 with goedx for lb8, g2 with goedx for
' lb9. A click at any other listed step leaves the step unchanged, paints the tile belonging to
' that step LemonChiffon and shows f1 and foutx. Both handlers read and write the same labels, so
' a step written by one handler decides how the other reacts on the next click.
Partial Public Class deel_rest
    Inherits System.Windows.Forms.Form

#Region "Geprogrammeerde route"
    ''' <summary>
    ''' A click on lb8 counts as correct only at step "11-", which it moves to "12". At any other
    ''' listed step from 1 to 20 the click counts as a miss and marks the tile tied to that step.
    ''' When lbTel4 matches nothing, the same chain runs against lbTel5.
    ''' </summary>
    Private Sub lb8_Click(sender As System.Object, e As System.EventArgs) Handles lb8.Click
        ' Every lbTel4 value is tested before any lbTel5 value, so lbTel5 is consulted only when
        ' lbTel4 holds text outside the listed steps, such as "0".
        If lbTel4.Text = "11-" Then
            ' Worked example: lbTel4 reads "11-" and the user clicks lb8, so the text becomes
            ' "12". A second click on lb8 then matches the "12" branch below and highlights lb5
            ' instead of advancing again.
            lbTel4.Text = "12"
            ' Only visibility is switched on here. Nothing in these handlers hides g1, goedx, f1
            ' or foutx again, so they stay shown across later clicks.
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            ' A miss does not change lbTel4, so the user stays on step 7 and can retry. The
            ' highlighted tile keeps its LemonChiffon color, because neither handler restores
            ' BackColor.
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            ' Steps 7 and 14 both map to lb1, so the route passes through that tile twice. The
            ' same holds for lb2 (3, 20), lb3 (9, 16), lb5 (1, 12), lb14 (6, 15) and lb16 (5, 18).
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
            ' "12" is the value this handler writes on a correct click. After advancing, the next
            ' lb8 click therefore lands here and marks lb5 as the tile for step 12.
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
            ' Step "2" belongs to lb9, which is why an lb8 click at that step highlights lb9.
            ' lb9_Click below advances from this same value.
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

        ElseIf lbTel5.Text = "11-" Then
            ' Same rule as in the lbTel4 chain: with lbTel5 at "11-" the click on lb8 is correct
            ' and lbTel5 moves to "12", while lbTel4 is left untouched.
            lbTel5.Text = "12"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            ' The lbTel5 misses mirror the lbTel4 table entry for entry, highlighting the same
            ' tile for the same step. A change to the route therefore has to be made in both
            ' halves and in both handlers.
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
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            ' If lbTel5 also matches no listed step, no branch of the chain runs and the click
            ' leaves every control as it was.
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' lb9 is the correct tile at step "2", and a correct click advances the step to "3" and shows
    ''' g2 with goedx. The rest of the chain is the step-to-tile table from lb8_Click, minus the
    ''' entry that points lb9 at itself.
    ''' </summary>
    Private Sub lb9_Click(sender As System.Object, e As System.EventArgs) Handles lb9.Click
        If lbTel4.Text = "2" Then
            ' Example: lbTel4 reads "2" and the user clicks lb9, so the text becomes "3". A
            ' further click on lb9 then hits the "3" branch and highlights lb2, the tile listed
            ' for step 3.
            lbTel4.Text = "3"
            ' Here g2 is shown instead of g1, so the two handlers light different controls on
            ' success while sharing goedx.
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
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
            ' At step "11-" the expected tile is lb8, which matches the value that lb8_Click
            ' accepts as correct.
            lb8.BackColor = Color.LemonChiffon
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
        ElseIf lbTel5.Text = "2" Then
            ' This branch is reached only when lbTel4 matched none of the steps above. The advance
            ' from "2" to "3" then happens on lbTel5 instead.
            lbTel5.Text = "3"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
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
            ' Step 18, like step 5, points at lb16. When lbTel5 holds none of these values, the
            ' handler changes nothing.
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

#End Region

End Class
