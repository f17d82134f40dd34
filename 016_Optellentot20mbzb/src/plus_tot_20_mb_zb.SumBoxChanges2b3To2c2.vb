' Checks typed answers, box by box, against fixed expected values for five rounds. The text of
' lbTel4 serves as a step counter shared by all six handlers. Each handler acts only when the
' counter equals one of its five step values (9, 29, 49, 69 or 89 for tb2b3, and one higher for
' each later box), so the boxes must be filled in the order tb2b3, tb3b3, tb1c2, tb1c3, tb2c1,
' tb2c2, and typing in a box out of turn does nothing. A correct answer moves the counter on by
' one, tints the box LemonChiffon and shows a goed marker. A wrong answer puts the expected value
' in vb, empties the box, tints it LightSkyBlue and shows fout1a and foutx.
Partial Public Class plus_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextChanged fires on every keystroke, so for a one-digit answer the first character typed
    ''' decides between the right and the wrong branch.
    ''' </summary>
    Private Sub tb2b3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb2b3.TextChanged
        ' The comparison is on exact text, so " 9" or "09" counts as wrong even though it reads as
        ' nine.
        If lbTel4.Text = "9" And tb2b3.Text = "9" Then
            ' Moving the counter to 10 hands control to tb3b3 and makes every branch of this
            ' handler stop matching, so later edits to this box are ignored until a later round.
            lbTel4.Text = "10"
            ' The box keeps the correct text; only the colour marks it as answered.
            tb2b3.BackColor = Color.LemonChiffon
            ' goed1a marks the first box of a pair; tb3b3, tb1c3 and tb2c2 show goed2a instead,
            ' while all six handlers show goedx.
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "9" And tb2b3.Text <> "9" Then
            ' The expected answer is written to vb before the box is cleared, so it is on screen
            ' when the learner retries.
            vb.Text = "9"
            ' Emptying the box raises TextChanged again with empty text; the counter is still 9
            ' and empty text is not 9, so the nested call runs this same branch and leaves the
            ' same end state.
            tb2b3.Text = ""
            ' The counter is left alone, so the learner stays on this step and can type again into
            ' the emptied box.
            tb2b3.BackColor = Color.LightSkyBlue
            ' Every handler shows fout1a on a wrong answer, including the ones that show goed2a on
            ' success.
            fout1a.Visible = True
            foutx.Visible = True


            'antwoord 2
        ElseIf lbTel4.Text = "29" And tb2b3.Text = "7" Then
            lbTel4.Text = "30"
            tb2b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "29" And tb2b3.Text <> "7" Then
            vb.Text = "7"
            tb2b3.Text = ""
            tb2b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 3
        ElseIf lbTel4.Text = "49" And tb2b3.Text = "7" Then
            lbTel4.Text = "50"
            tb2b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "49" And tb2b3.Text <> "7" Then
            vb.Text = "7"
            tb2b3.Text = ""
            tb2b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 4
        ElseIf lbTel4.Text = "69" And tb2b3.Text = "6" Then
            lbTel4.Text = "70"
            tb2b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "69" And tb2b3.Text <> "6" Then
            vb.Text = "6"
            tb2b3.Text = ""
            tb2b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 5
        ElseIf lbTel4.Text = "89" And tb2b3.Text = "10" Then
            lbTel4.Text = "90"
            tb2b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "89" And tb2b3.Text <> "1" And tb2b3.Text <> "0" Then
            vb.Text = "10"
            tb2b3.Text = ""
            tb2b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Second box of each round; it only reacts once tb2b3 has moved the counter to 10, 30, 50, 70
    ''' or 90.
    ''' </summary>
    Private Sub tb3b3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb3b3.TextChanged
        ' In every round this answer is ten more than the one accepted in tb2b3: 19 after 9, 17
        ' after 7, 16 after 6 and 20 after 10.
        If lbTel4.Text = "10" And tb3b3.Text = "19" Then
            lbTel4.Text = "11"

            tb3b3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "10" And tb3b3.Text <> "1" And tb3b3.Text <> "9" Then
            vb.Text = "19"
            ' Clearing re-enters the handler with empty text, which is neither 1 nor 9, so the
            ' wrong-answer steps run again with the same values.
            tb3b3.Text = ""
            tb3b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 2
        ElseIf lbTel4.Text = "30" And tb3b3.Text = "17" Then
            lbTel4.Text = "31"
            tb3b3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "30" And tb3b3.Text <> "1" And tb3b3.Text <> "7" Then
            vb.Text = "17"
            tb3b3.Text = ""
            tb3b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 3
        ElseIf lbTel4.Text = "50" And tb3b3.Text = "17" Then
            lbTel4.Text = "51"
            tb3b3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "50" And tb3b3.Text <> "1" And tb3b3.Text <> "7" Then
            vb.Text = "17"
            tb3b3.Text = ""
            tb3b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 4
        ElseIf lbTel4.Text = "70" And tb3b3.Text = "16" Then
            lbTel4.Text = "71"
            tb3b3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "70" And tb3b3.Text <> "1" And tb3b3.Text <> "6" Then
            vb.Text = "16"
            tb3b3.Text = ""
            tb3b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 5
        ElseIf lbTel4.Text = "90" And tb3b3.Text = "20" Then
            lbTel4.Text = "91"

            tb3b3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "90" And tb3b3.Text <> "2" And tb3b3.Text <> "0" Then
            vb.Text = "20"
            tb3b3.Text = ""
            tb3b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Third box of each round, reached once tb3b3 has moved the counter to 11, 31, 51, 71 or 91;
    ''' all answers here are one digit, so there is no partial-input allowance.
    ''' </summary>
    Private Sub tb1c2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1c2.TextChanged
        '12, 32, 52, 72 of 92
        If lbTel4.Text = "11" And tb1c2.Text = "2" Then
            ' Step 12 passes control to tb1c3.
            lbTel4.Text = "12"

            tb1c2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "11" And tb1c2.Text <> "2" Then
            vb.Text = "2"
            tb1c2.Text = ""
            tb1c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord2
        ElseIf lbTel4.Text = "31" And tb1c2.Text = "3" Then
            lbTel4.Text = "32"


            tb1c2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "31" And tb1c2.Text <> "3" Then
            vb.Text = "3"
            tb1c2.Text = ""
            tb1c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord3
        ElseIf lbTel4.Text = "51" And tb1c2.Text = "1" Then
            lbTel4.Text = "52"


            tb1c2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "51" And tb1c2.Text <> "1" Then
            vb.Text = "1"
            tb1c2.Text = ""
            tb1c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord4
        ElseIf lbTel4.Text = "71" And tb1c2.Text = "4" Then
            lbTel4.Text = "72"


            tb1c2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "71" And tb1c2.Text <> "4" Then
            vb.Text = "4"
            tb1c2.Text = ""
            tb1c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
            'antwoord 5
        ElseIf lbTel4.Text = "91" And tb1c2.Text = "1" Then
            lbTel4.Text = "92"


            tb1c2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "91" And tb1c2.Text <> "1" Then
            vb.Text = "1"
            tb1c2.Text = ""
            tb1c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True


        End If
    End Sub

    ''' <summary>
    ''' Fourth box; every round expects 10 here, so the rounds differ only in the counter value
    ''' checked.
    ''' </summary>
    Private Sub tb1c3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1c3.TextChanged
        'antwoord 1
        If lbTel4.Text = "12" And tb1c3.Text = "10" Then
            lbTel4.Text = "13"


            tb1c3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12" And tb1c3.Text <> "1" And tb1c3.Text <> "0" Then
            vb.Text = "10"
            tb1c3.Text = ""
            tb1c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 2
        ElseIf lbTel4.Text = "32" And tb1c3.Text = "10" Then
            lbTel4.Text = "33"
            tb1c3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "32" And tb1c3.Text <> "1" And tb1c3.Text <> "0" Then
            vb.Text = "10"
            tb1c3.Text = ""
            tb1c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 3
        ElseIf lbTel4.Text = "52" And tb1c3.Text = "10" Then
            lbTel4.Text = "53"


            tb1c3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "52" And tb1c3.Text <> "1" And tb1c3.Text <> "0" Then
            vb.Text = "10"
            tb1c3.Text = ""
            tb1c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 4
        ElseIf lbTel4.Text = "72" And tb1c3.Text = "10" Then
            lbTel4.Text = "73"


            tb1c3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "72" And tb1c3.Text <> "1" And tb1c3.Text <> "0" Then
            vb.Text = "10"
            tb1c3.Text = ""
            tb1c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 5
        ElseIf lbTel4.Text = "92" And tb1c3.Text = "10" Then
            ' Step 93 is round five's hand-off to tb2c1.
            lbTel4.Text = "93"


            tb1c3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "92" And tb1c3.Text <> "1" And tb1c3.Text <> "0" Then
            vb.Text = "10"
            tb1c3.Text = ""
            tb1c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Fifth box, active at 13, 33, 53, 73 or 93; like tb1c3 it expects 10 in every round and lets
    ''' 1 or 0 through as partial input.
    ''' </summary>
    Private Sub tb2c1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb2c1.TextChanged
        '13, 33, 53,73 of 93

        If lbTel4.Text = "13" And tb2c1.Text = "10" Then
            ' Step 14 opens tb2c2 for the last answer of round one.
            lbTel4.Text = "14"


            tb2c1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "13" And tb2c1.Text <> "1" And tb2c1.Text <> "0" Then
            vb.Text = "10"
            tb2c1.Text = ""
            tb2c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 2
        ElseIf lbTel4.Text = "33" And tb2c1.Text = "10" Then
            lbTel4.Text = "34"

            tb2c1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "33" And tb2c1.Text <> "1" And tb2c1.Text <> "0" Then
            vb.Text = "10"
            tb2c1.Text = ""
            tb2c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 3
        ElseIf lbTel4.Text = "53" And tb2c1.Text = "10" Then
            lbTel4.Text = "54"
            tb2c1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "53" And tb2c1.Text <> "1" And tb2c1.Text <> "0" Then
            vb.Text = "10"
            tb2c1.Text = ""
            tb2c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 4
        ElseIf lbTel4.Text = "73" And tb2c1.Text = "10" Then
            lbTel4.Text = "74"


            tb2c1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "73" And tb2c1.Text <> "1" And tb2c1.Text <> "0" Then
            vb.Text = "10"
            tb2c1.Text = ""
            tb2c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 5
        ElseIf lbTel4.Text = "93" And tb2c1.Text = "10" Then
            lbTel4.Text = "94"

            tb2c1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "93" And tb2c1.Text <> "1" And tb2c1.Text <> "0" Then
            vb.Text = "10"
            tb2c1.Text = ""
            tb2c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Last box of each round, active at 14, 34, 54, 74 or 94, with a one-digit answer that changes
    ''' per round: 4, 1, 6, 1, 3.
    ''' </summary>
    Private Sub tb2c2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb2c2.TextChanged
        'antwoord 1
        If lbTel4.Text = "14" And tb2c2.Text = "4" Then
            ' None of the six handlers acts on 15, 35, 55, 75 or 95, so once this box is right,
            ' every box here ignores typing until the counter holds the next round's start value.
            lbTel4.Text = "15"


            tb2c2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "14" And tb2c2.Text <> "4" Then
            vb.Text = "4"
            tb2c2.Text = ""
            tb2c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 2
        ElseIf lbTel4.Text = "34" And tb2c2.Text = "1" Then
            lbTel4.Text = "35"

            tb2c2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "34" And tb2c2.Text <> "1" Then
            vb.Text = "1"
            tb2c2.Text = ""
            tb2c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

            'antwoord 3

        ElseIf lbTel4.Text = "54" And tb2c2.Text = "6" Then
            lbTel4.Text = "55"

            tb2c2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "54" And tb2c2.Text <> "6" Then
            vb.Text = "6"
            tb2c2.Text = ""
            tb2c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
            'antwoord 4
        ElseIf lbTel4.Text = "74" And tb2c2.Text = "1" Then
            lbTel4.Text = "75"


            tb2c2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "74" And tb2c2.Text <> "1" Then
            vb.Text = "1"
            tb2c2.Text = ""
            tb2c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
            'antwoord 5

        ElseIf lbTel4.Text = "94" And tb2c2.Text = "3" Then
            ' After 95 no step value of any handler can follow from these handlers alone, since
            ' each only adds one within its own round.
            lbTel4.Text = "95"


            tb2c2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "94" And tb2c2.Text <> "3" Then
            vb.Text = "3"
            tb2c2.Text = ""
            tb2c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
