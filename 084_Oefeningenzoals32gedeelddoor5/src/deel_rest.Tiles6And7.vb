' Enforces a fixed click order on tiles lb6 and lb7: the text of lbTel4 acts as a step counter
' shared by both handlers, with lbTel5 taking that role only when lbTel4 holds none of the tested
' step values. A click on the tile that accepts the current step writes the next step number into
' that label and makes goedx and a second control visible. A click at any other step leaves the
' counter unchanged, paints the tile listed for that step LemonChiffon, and shows f1 and foutx.
' Here lb6 accepts steps 7 and 19 and lb7 accepts step 8, so a correct lb6 click at step 7 hands
' the sequence to lb7.
Partial Public Class deel_rest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles clicks on lb6. The If/ElseIf chain stops at its first match, and every lbTel4 test
    ''' comes before any lbTel5 test, so one click acts on lbTel4 or lbTel5, never both.
    ''' </summary>
    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        ' Step 7 is accepted here: the counter moves from "7" to "8", the value lb7_Click accepts
        ' next. g1 and goedx become visible, and neither handler ever hides them again.
        If lbTel4.Text = "7" Then

            lbTel4.Text = "8"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "19" Then

            ' Step 19 is also accepted here and moves the counter to "20". In this chain "20"
            ' points at lb2, so clicking lb6 again straight away would highlight lb2 instead of
            ' advancing.
            lbTel4.Text = "20"
            g1.Visible = True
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

            ' Several steps share a tile; 3 and 20 both lead to lb2, so one tile can be expected
            ' more than once in the sequence.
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

        ElseIf lbTel4.Text = "8" Then

            ' Step 8 belongs to lb7, so after a correct step-7 click here, a second lb6 click
            ' highlights lb7 instead of advancing.
            lb7.BackColor = Color.LemonChiffon

            f1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "11-" Then

            ' The comparison is on text and is exact, so this branch runs only when the counter
            ' reads "11-" with its hyphen; a plain "11" matches no lbTel4 test and falls through
            ' to the lbTel5 tests.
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

        ElseIf lbTel5.Text = "7" Then

            ' lbTel5 is consulted only when lbTel4 holds none of the values tested above. For
            ' example, with lbTel4 at "11" and lbTel5 at "7", this click writes "8" into lbTel5
            ' and leaves lbTel4 untouched.
            lbTel5.Text = "8"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "19" Then

            ' Step 19 for lbTel5 behaves as for lbTel4: the counter becomes "20" and the same two
            ' marks are shown.
            lbTel5.Text = "20"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "7" Then

            lb1.BackColor = Color.LemonChiffon

            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" Then

            ' Wrong clicks while lbTel5 drives the sequence paint the same tiles as the lbTel4
            ' branches and likewise leave the counter as it was.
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

        ElseIf lbTel5.Text = "8" Then

            lb7.BackColor = Color.LemonChiffon

            f1.Visible = True
            foutx.Visible = True


        ElseIf lbTel5.Text = "11-" Then

            ' As with lbTel4, only the exact text "11-" reaches this branch.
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

            ' Steps 5 and 18 both point at lb16. When neither label holds a value from this table,
            ' no branch runs and the click changes nothing on the form.
            lb16.BackColor = Color.LemonChiffon

            f1.Visible = True
            foutx.Visible = True


        End If

    End Sub

    ''' <summary>
    ''' Handles clicks on lb7 with the same ordering as lb6_Click: all lbTel4 tests first, then
    ''' lbTel5, with the first match ending the chain.
    ''' </summary>
    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel4.Text = "8" Then

            ' Step 8 is accepted: the counter becomes "9", which this chain maps to lb3, and g2
            ' (not g1) is shown alongside goedx.
            lbTel4.Text = "9"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "7" Then

            ' A click here at step 7 highlights lb1, and the counter stays at "7".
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

            ' At step 19 the highlight goes to lb6, the tile whose handler turns "19" into "20".
            lb6.BackColor = Color.LemonChiffon

            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "11-" Then

            ' Again only the exact text "11-" matches; "11" passes on to the lbTel5 tests.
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

        ElseIf lbTel5.Text = "8" Then

            ' Reached only when lbTel4 holds none of the tested values; lbTel5 then advances from
            ' "8" to "9" in the same way lbTel4 would.
            lbTel5.Text = "9"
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

            ' With lbTel5 at "19" the click is wrong for lb7, so lb6 is painted as the hint and
            ' lbTel5 keeps "19".
            lb6.BackColor = Color.LemonChiffon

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

            ' Last table entry for lbTel5; any other text in both counters leaves every tile and
            ' mark unchanged for this click.
            lb16.BackColor = Color.LemonChiffon

            f1.Visible = True
            foutx.Visible = True


        End If
    End Sub
End Class
