' Click handlers for tiles lb2 to lb12 drive several step counters held as label text (lbTel1,
' lbTel2, lbTel3, lbTel5 and lbTel6), which are compared and set as strings, not numbers. Each
' handler tests the counters in a fixed order, and only the first step that accepts this tile
' moves on one step. That step shows goedx plus one of goed1, goed2 or goed3. A click that no
' branch accepts shows fout1 and foutx and changes nothing. lbTel6 needs two tiles per step: the
' first tile clicked turns "N" into "N-" and empties its own text, and its partner then moves "N-"
' to the next number only if the first tile's text is empty. All the handlers share these counters
' and tile texts, so emptying a tile in one handler changes what its partner's handler accepts
' later.
Partial Public Class plus_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Branches are tried in order and only the first match runs, so lbTel1 is tested before
    ''' lbTel6. If two counters are both at a step this tile answers, only the earlier one advances.
    ''' </summary>
    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click

        If lbTel1.Text = "6" Then
            ' lbTel1 moves from "6" to "7" and lb2 keeps its text, so lb2 can serve a later step
            ' again, such as lbTel1 "13" below.
            lbTel1.Text = "7"
            ' The goed label is fixed per step, not per tile: this step shows goed2, while lb2's
            ' lbTel1 "13" step shows goed1.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" Then
            ' This is the first half of the lb2/lb3 pair. The counter gets the "-" suffix, and lb2
            ' is emptied so that lb3's handler can see lb2 was taken.
            lbTel6.Text = "5-"
            lb2.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5-" And lb3.Text = "" Then
            ' Example: with lbTel6 at "5", clicking lb3 gives "5-" and empties lb3, and clicking
            ' lb2 then passes this test, sets "6" and shows goed2.
            lbTel6.Text = "6"
            lb2.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "6-"
            lb2.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6-" And lb4.Text = "" Then
            lbTel6.Text = "7"
            lb2.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "12-"
            lb2.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12-" And lb3.Text = "" Then
            lbTel6.Text = "13"
            lb2.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "20-"
            lb2.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20-" And lb3.Text = "" Then
            lbTel6.Text = "21"
            lb2.Text = ""
            goed2.Visible = True
            goedx.Visible = True

            'antwoord = (-) foute
        Else
            ' No branch accepted the click, so the error markers show and no counter or tile text
            ' changes.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This uses the same scheme as lb2_Click. lb3 pairs with lb2 at lbTel6 steps "5", "12" and
    ''' "20".
    ''' </summary>
    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click

        ' This lbTel1 test comes before the lbTel2 and lbTel3 tests, so while lbTel1 is "3" a
        ' click here never advances lbTel2 or lbTel3.
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "5-"
            lb3.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5-" And lb2.Text = "" Then
            lbTel6.Text = "6"
            lb3.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "12-"
            lb3.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12-" And lb2.Text = "" Then
            lbTel6.Text = "13"
            lb3.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "20-"
            lb3.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20-" And lb2.Text = "" Then
            lbTel6.Text = "21"
            lb3.Text = ""
            goed2.Visible = True
            goedx.Visible = True

            'antwoord = (-) foute
        Else
            ' The click fits no step of any counter, so only the error markers change.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' For lbTel6, lb4 pairs with lb9 at "4", lb2 at "6", lb5 at "17" and lb1 at "14".
    ''' </summary>
    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click

        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "4-"
            lb4.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4-" And lb9.Text = "" Then
            lbTel6.Text = "5"
            lb4.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "6-"
            lb4.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6-" And lb2.Text = "" Then
            lbTel6.Text = "7"
            lb4.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "17-"
            lb4.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17-" And lb5.Text = "" Then
            lbTel6.Text = "18"
            lb4.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "14-"
            lb4.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14-" And lb1.Text = "" Then
            lbTel6.Text = "15"
            lb4.Text = ""
            goed2.Visible = True
            goedx.Visible = True

            'antwoord = (-) foute
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' For lbTel6, lb5 pairs with lb11 at "9", lb7 at "11--" and lb4 at "17".
    ''' </summary>
    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click

        If lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "9-"
            lb5.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9-" And lb11.Text = "" Then
            lbTel6.Text = "10"
            lb5.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11--" Then
            lbTel6.Text = "11-"
            lb5.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11-" And lb7.Text = "" Then
            lbTel6.Text = "12"
            lb5.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "17-"
            lb5.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17-" And lb4.Text = "" Then
            lbTel6.Text = "18"
            lb5.Text = ""
            goed2.Visible = True
            goedx.Visible = True

            'antwoord = (-) foute
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' For lbTel6, lb6 pairs with lb12 at "1", lb10 at "7" and lb13 at "16".
    ''' </summary>
    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click

        ' lb6 serves no lbTel1 step, so lbTel2 is the first counter tested here.
        If lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            ' lbTel2 "20" to "21" is one of the steps that shows goed3 rather than goed1 or goed2.
            lbTel2.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "1-"
            lb6.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1-" And lb12.Text = "" Then
            lbTel6.Text = "2"
            lb6.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "7-"
            lb6.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7-" And lb10.Text = "" Then
            lbTel6.Text = "8"
            lb6.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "16-"
            lb6.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16-" And lb13.Text = "" Then
            lbTel6.Text = "17"
            lb6.Text = ""
            goed2.Visible = True
            goedx.Visible = True

            'antwoord = (-) foute
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lb7 is accepted by lbTel1, lbTel2, lbTel5 and lbTel6, so the branch order decides which
    ''' counter a click serves.
    ''' </summary>
    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click

        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "3-"
            lb7.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3-" And lb14.Text = "" Then
            lbTel6.Text = "4"
            lb7.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "10-"
            lb7.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10-" And lb16.Text = "" Then
            ' This sets "11", a different string from the "11--" that the next branch accepts.
            lbTel6.Text = "11"
            lb7.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11--" Then
            lbTel6.Text = "11-"
            lb7.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11-" And lb5.Text = "" Then
            lbTel6.Text = "12"
            lb7.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "18-"
            lb7.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18-" And lb16.Text = "" Then
            lbTel6.Text = "19"
            lb7.Text = ""
            goed2.Visible = True
            goedx.Visible = True

            'antwoord = (-) foute
        Else
            fout1.Visible = True
            ' All other counter states reject lb8, and the click only shows the error markers.
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other lbTel1 to lbTel5 steps in this handler, the lbTel3 "2" step also clears
    ''' lb8.
    ''' </summary>
    Private Sub lb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click

        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            ' lb12 also accepts lbTel3 "2". Whichever of lb8 and lb12 is clicked first moves
            ' lbTel3 to "3", and the other then no longer matches that step.
            lbTel3.Text = "3"
            lb8.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            lbTel6.Text = "2-"
            lb8.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2-" And lb13.Text = "" Then
            lbTel6.Text = "3"
            lb8.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "8-"
            lb8.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8-" And lb15.Text = "" Then
            lbTel6.Text = "9"
            lb8.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "13-"
            lb8.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13-" And lb10.Text = "" Then
            lbTel6.Text = "14"
            lb8.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "19-"
            lb8.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19-" And lb15.Text = "" Then
            lbTel6.Text = "20"
            lb8.Text = ""
            goed2.Visible = True
            goedx.Visible = True

            'antwoord = (-) foute
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' For lbTel6, lb9 pairs only with lb4, at step "4".
    ''' </summary>
    Private Sub lb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click

        If lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11-" Then
            lbTel3.Text = "12"
            lb9.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            ' With lbTel2 and lbTel3 at no step that lb9 answers, lbTel5 "3" is checked before the
            ' lbTel6 pair.
            lbTel5.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "4-"
            lb9.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4-" And lb4.Text = "" Then
            lbTel6.Text = "5"
            lb9.Text = ""
            goed2.Visible = True
            goedx.Visible = True

            'antwoord = (-) foute
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' For lbTel6, lb10 pairs with lb6 at "7" and lb8 at "13".
    ''' </summary>
    Private Sub lb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click

        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11-" Then
            lbTel2.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "7-"
            lb10.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7-" And lb6.Text = "" Then
            lbTel6.Text = "8"
            lb10.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "13-"
            lb10.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13-" And lb8.Text = "" Then
            lbTel6.Text = "14"
            lb10.Text = ""
            goed2.Visible = True
            goedx.Visible = True

            'antwoord = (-) foute
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lb11 clears itself on its lbTel3 steps as well as its lbTel6 steps, so each of those steps
    ''' takes it only once through its own text.
    ''' </summary>
    Private Sub lb11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11.Click

        If lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            ' lb11 is emptied at this lbTel3 step as well. The lb5 handler's "9-" test on lb11
            ' then already passes when lbTel6 later reaches "9".
            lbTel3.Text = "5"
            lb11.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            ' lbTel3 "18" is reached through lb5 from "17", so lb5 and then lb11 take lbTel3 from
            ' "17" to "19".
            lbTel3.Text = "19"
            lb11.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "9-"
            lb11.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9-" And lb5.Text = "" Then
            ' This is the second half of the lb5/lb11 pair at step "9". It is reached only if lb5
            ' was clicked first and emptied.
            lbTel6.Text = "10"
            lb11.Text = ""
            goed2.Visible = True
            goedx.Visible = True

            'antwoord = (-) foute
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lb12 is accepted for lbTel2 "7", lbTel3 "2", lbTel5 "8" and the lbTel6 pair with lb6 at "1".
    ''' </summary>
    Private Sub lb12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12.Click

        If lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            ' This mirrors lb8's lbTel3 "2" branch, and the tile that is clicked first decides
            ' which of them is emptied.
            lbTel3.Text = "3"
            lb12.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            ' lb12 moves lbTel5 to "9", and lb10 then answers the next step.
            lbTel5.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "1-"
            lb12.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1-" And lb6.Text = "" Then
            lbTel6.Text = "2"
            lb12.Text = ""
            goed2.Visible = True
            goedx.Visible = True

            'antwoord = (-) foute
        Else
            ' If no counter's step accepts lb12, the click only shows the error markers.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
