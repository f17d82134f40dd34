' Runs each exercise block as six answer boxes filled in a fixed order, with the text of lbTel4 as
' the shared step counter: a block starts at 10, 30, 50, 70 or 90 and moves up one per right
' answer, through tb2b3, tb3b3, tb1c1, tb1c2, tb1c3 and tb2c1, ending at X6. Each TextChanged
' handler acts only when the counter holds one of its own step values, so typing in a box out of
' turn is ignored. A right answer advances the counter, colours the box LemonChiffon and shows
' reward pictures. A wrong answer puts the expected answer in vb, clears the box, colours it
' LightSkyBlue and shows fout1a and foutx.
Imports System.IO.File
Imports System.Data.SqlClient
Partial Public Class min_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' First step of a block: the answer in tb2b3 moves the counter from X0 to X1, e.g. "10" to
    ''' "11". Comparisons are exact strings, so "06" or " 6" counts as wrong.
    ''' </summary>
    Private Sub tb2b3_TextChanged(sender As System.Object, e As System.EventArgs) Handles tb2b3.TextChanged
        ' Each right/wrong pair tests the same counter value, so the wrong branch only fires at
        ' this step and typing here at any other step changes nothing.
        If lbTel4.Text = "10" And tb2b3.Text = "6" Then ' 16-10
            ' Advancing the counter is what lets tb3b3 respond. After this, further edits in tb2b3
            ' match no branch and the box keeps its colour.
            lbTel4.Text = "11"
            ' LemonChiffon marks a box answered right and LightSkyBlue one answered wrong; every
            ' branch sets the colour, so a later right answer repaints a blue box.
            tb2b3.BackColor = Color.LemonChiffon
            ' Right answers alternate reward pictures by step: goed2a on tb2b3, tb1c1 and tb1c3,
            ' goed1a on the others. goedx is shown on every right answer.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And tb2b3.Text <> "6" Then
            ' vb gets the expected answer only on a wrong answer; a right answer leaves whatever
            ' vb last showed.
            vb.Text = "6"
            ' Clearing the box raises TextChanged again with empty text. The counter has not
            ' moved, so that pass takes this same branch and repeats the same assignments, leaving
            ' the box empty and the hint shown.
            tb2b3.Text = ""
            tb2b3.BackColor = Color.LightSkyBlue
            ' None of these handlers sets any picture's Visible to False, so after a right answer
            ' and then a wrong one, goed2a or goed1a can be visible together with fout1a and
            ' foutx.
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "30" And tb2b3.Text = "3" Then ' 13-10
            lbTel4.Text = "31"
            tb2b3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "30" And tb2b3.Text <> "3" Then
            vb.Text = "3"
            tb2b3.Text = ""
            tb2b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "50" And tb2b3.Text = "4" Then ' 14-10
            ' Blocks 50, 70 and 90 all expect 4 in tb2b3 and tb3b3 and differ only from tb1c1 on
            ' (16, 12, 13), so here the counter alone tells them apart.
            lbTel4.Text = "51"
            tb2b3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "50" And tb2b3.Text <> "4" Then
            vb.Text = "4"
            tb2b3.Text = ""
            tb2b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "70" And tb2b3.Text = "4" Then ' 14-10
            lbTel4.Text = "71"
            tb2b3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "70" And tb2b3.Text <> "4" Then
            vb.Text = "4"
            tb2b3.Text = ""
            tb2b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "90" And tb2b3.Text = "4" Then ' 14-10
            lbTel4.Text = "91"
            tb2b3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "90" And tb2b3.Text <> "4" Then
            vb.Text = "4"
            tb2b3.Text = ""
            tb2b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Second step, X1 to X2. tb3b3 expects the same digit tb2b3 expected in that block, e.g. 6 in
    ''' block 1 and 3 in block 3.
    ''' </summary>
    Private Sub tb3b3_TextChanged(sender As System.Object, e As System.EventArgs) Handles tb3b3.TextChanged
        ' Reachable only once tb2b3 has set the counter to an X1 value; before that, and after
        ' this step succeeds, typing in tb3b3 matches no branch and is left as typed.
        If lbTel4.Text = "11" And tb3b3.Text = "6" Then
            lbTel4.Text = "12"
            tb3b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" And tb3b3.Text <> "6" Then
            vb.Text = "6"
            tb3b3.Text = ""
            tb3b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "31" And tb3b3.Text = "3" Then
            lbTel4.Text = "32"
            tb3b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" And tb3b3.Text <> "3" Then
            vb.Text = "3"
            tb3b3.Text = ""
            tb3b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "51" And tb3b3.Text = "4" Then
            lbTel4.Text = "52"
            tb3b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" And tb3b3.Text <> "4" Then
            vb.Text = "4"
            tb3b3.Text = ""
            tb3b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "71" And tb3b3.Text = "4" Then
            lbTel4.Text = "72"
            tb3b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "71" And tb3b3.Text <> "4" Then
            vb.Text = "4"
            tb3b3.Text = ""
            tb3b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "91" And tb3b3.Text = "4" Then
            lbTel4.Text = "92"
            tb3b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "91" And tb3b3.Text <> "4" Then
            vb.Text = "4"
            tb3b3.Text = ""
            tb3b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Third step, X2 to X3. tb1c1 expects a two-digit number ten more than the tb1c2 answer of the
    ''' next step: 14 and 4, 11 and 1, 16 and 6, 12 and 2, 13 and 3.
    ''' </summary>
    Private Sub tb1c1_TextChanged(sender As System.Object, e As System.EventArgs) Handles tb1c1.TextChanged
        ' Two-digit answers arrive one key at a time, so the wrong branch spares partial entries.
        ' Block 1 trace: typing "1" gives Text "1", which fails "14" and is excluded below, so
        ' nothing happens; the next key gives "14", which matches and moves the counter to 13.
        ' Typing "5" first resets at once.
        If lbTel4.Text = "12" And tb1c1.Text = "14" Then
            lbTel4.Text = "13"
            tb1c1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And tb1c1.Text <> "1" And tb1c1.Text <> "4" Then
            ' Besides the leading "1", the lone second digit "4" is also spared, so a box holding
            ' "4" waits; the next key makes "4x", which is neither "14" nor spared, and resets.
            ' Clearing re-enters with "", which is neither "1" nor "4", so this branch runs twice
            ' with the same values.
            vb.Text = "14"
            tb1c1.Text = ""
            tb1c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "32" And tb1c1.Text = "11" Then
            lbTel4.Text = "33"
            tb1c1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" And tb1c1.Text <> "1" And tb1c1.Text <> "1" Then
            ' Both tests here name "1", so "1" is the only partial entry left standing; a second
            ' "1" makes "11", which the right branch above catches first.
            vb.Text = "11"
            tb1c1.Text = ""
            tb1c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "52" And tb1c1.Text = "16" Then
            lbTel4.Text = "53"
            tb1c1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "52" And tb1c1.Text <> "1" And tb1c1.Text <> "6" Then
            ' Spares "1" and "6", the two digits of 16, in the same way block 1 spares "1" and
            ' "4".
            vb.Text = "16"
            tb1c1.Text = ""
            tb1c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "72" And tb1c1.Text = "12" Then
            lbTel4.Text = "73"
            tb1c1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" And tb1c1.Text <> "1" And tb1c1.Text <> "2" Then
            vb.Text = "12"
            tb1c1.Text = ""
            tb1c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "92" And tb1c1.Text = "13" Then
            lbTel4.Text = "93"
            tb1c1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "92" And tb1c1.Text <> "1" And tb1c1.Text <> "3" Then
            vb.Text = "13"
            tb1c1.Text = ""
            tb1c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Fourth step, X3 to X4. The answer is a single digit, so any other key resets the box at
    ''' once.
    ''' </summary>
    Private Sub tb1c2_TextChanged(sender As System.Object, e As System.EventArgs) Handles tb1c2.TextChanged
        ' One-digit answer, so there is no partial-entry exception: any first key other than 4
        ' resets the box. After a right 4 the counter is 14, so a further key typed here matches
        ' nothing and the box keeps its text in LemonChiffon.
        If lbTel4.Text = "13" And tb1c2.Text = "4" Then
            lbTel4.Text = "14"
            tb1c2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And tb1c2.Text <> "4" Then
            vb.Text = "4"
            tb1c2.Text = ""
            tb1c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "33" And tb1c2.Text = "1" Then
            lbTel4.Text = "34"
            tb1c2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" And tb1c2.Text <> "1" Then
            vb.Text = "1"
            tb1c2.Text = ""
            tb1c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "53" And tb1c2.Text = "6" Then
            ' Block 5 expects 6, the digit that goes with 16 from tb1c1; the counter then moves to
            ' 54, which only tb1c3 tests.
            lbTel4.Text = "54"
            tb1c2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "53" And tb1c2.Text <> "6" Then
            vb.Text = "6"
            tb1c2.Text = ""
            tb1c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "73" And tb1c2.Text = "2" Then
            lbTel4.Text = "74"
            tb1c2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "73" And tb1c2.Text <> "2" Then
            vb.Text = "2"
            tb1c2.Text = ""
            tb1c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "93" And tb1c2.Text = "3" Then
            lbTel4.Text = "94"
            tb1c2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "93" And tb1c2.Text <> "3" Then
            vb.Text = "3"
            tb1c2.Text = ""
            tb1c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Fifth step, X4 to X5. Every block expects 10 here, matching the tb1c1 answer minus the tb1c2
    ''' answer, e.g. 14 - 4 = 10.
    ''' </summary>
    Private Sub tb1c3_TextChanged(sender As System.Object, e As System.EventArgs) Handles tb1c3.TextChanged
        ' Block 1 trace: with the counter at 14, "1" fails "10" but is spared below, so it stays;
        ' "10" then matches, the counter becomes 15 and tb2c1 starts responding.
        If lbTel4.Text = "14" And tb1c3.Text = "10" Then
            lbTel4.Text = "15"
            tb1c3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And tb1c3.Text <> "1" And tb1c3.Text <> "0" Then
            ' Spares "1" and "0". A lone "0" stays in the box, but a following "1" makes "01",
            ' which is neither "10" nor spared, and resets it.
            vb.Text = "10"
            tb1c3.Text = ""
            tb1c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "34" And tb1c3.Text = "10" Then
            lbTel4.Text = "35"
            tb1c3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "34" And tb1c3.Text <> "1" And tb1c3.Text <> "0" Then
            vb.Text = "10"
            tb1c3.Text = ""
            tb1c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "54" And tb1c3.Text = "10" Then
            lbTel4.Text = "55"
            tb1c3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54" And tb1c3.Text <> "1" And tb1c3.Text <> "0" Then
            vb.Text = "10"
            tb1c3.Text = ""
            tb1c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "74" And tb1c3.Text = "10" Then
            lbTel4.Text = "75"
            tb1c3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "74" And tb1c3.Text <> "1" And tb1c3.Text <> "0" Then
            vb.Text = "10"
            tb1c3.Text = ""
            tb1c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "94" And tb1c3.Text = "10" Then
            ' Every block takes the same text "10" here, so only the counter decides which branch
            ' fires, e.g. 94 to 95 in block 9.
            lbTel4.Text = "95"
            tb1c3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "94" And tb1c3.Text <> "1" And tb1c3.Text <> "0" Then
            vb.Text = "10"
            tb1c3.Text = ""
            tb1c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Last step of a block, X5 to X6, again 10 in every block. Nothing in these handlers moves the
    ''' counter from X6 to the next block's X0.
    ''' </summary>
    Private Sub tb2c1_TextChanged(sender As System.Object, e As System.EventArgs) Handles tb2c1.TextChanged
        ' Counter values ending in 6 (16, 36, 56, 76, 96) are tested by no handler in this file,
        ' so once this step succeeds all six boxes ignore further typing.
        If lbTel4.Text = "15" And tb2c1.Text = "10" Then
            lbTel4.Text = "16"
            tb2c1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" And tb2c1.Text <> "1" And tb2c1.Text <> "0" Then
            ' Same partial-entry rule as tb1c3: "1" and "0" are kept, any other entry that is not
            ' "10" resets, and vb shows 10 in every block.
            vb.Text = "10"
            tb2c1.Text = ""
            tb2c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "35" And tb2c1.Text = "10" Then
            lbTel4.Text = "36"
            tb2c1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" And tb2c1.Text <> "1" And tb2c1.Text <> "0" Then
            vb.Text = "10"
            tb2c1.Text = ""
            tb2c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "55" And tb2c1.Text = "10" Then
            lbTel4.Text = "56"
            tb2c1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "55" And tb2c1.Text <> "1" And tb2c1.Text <> "0" Then
            vb.Text = "10"
            tb2c1.Text = ""
            tb2c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "75" And tb2c1.Text = "10" Then
            lbTel4.Text = "76"
            tb2c1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "75" And tb2c1.Text <> "1" And tb2c1.Text <> "0" Then
            vb.Text = "10"
            tb2c1.Text = ""
            tb2c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "95" And tb2c1.Text = "10" Then
            lbTel4.Text = "96"
            tb2c1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "95" And tb2c1.Text <> "1" And tb2c1.Text <> "0" Then
            ' A wrong answer leaves the counter at 95, so the box keeps resetting until "10" is
            ' entered; these handlers put no limit on attempts.
            vb.Text = "10"
            tb2c1.Text = ""
            tb2c1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
