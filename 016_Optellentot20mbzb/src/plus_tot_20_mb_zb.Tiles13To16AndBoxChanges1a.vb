' Grades clicks on four number tiles and typed answers in three boxes, using step counters kept as
' label texts rather than fields. Each tile handler walks an ordered chain of counter values and
' advances the first counter that waits for that tile, showing a correct picture with goedx. When
' no counter waits, it shows fout1 and foutx. Some lbTel6 steps need two tiles: one click moves
' the counter to a value ending in "-" and empties a tile, and the step closes only once the
' partner tile is also empty. The three TextChanged handlers move lbTel4 through the first three
' boxes of each exercise, colouring each box and writing the expected answer into vb when an entry
' is wrong.
Partial Public Class plus_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The branches are tested in order and only the first match advances, so at most one counter
    ''' moves per click. If two counters both wait for this tile, the one checked earlier wins.
    ''' Example: lbTel1 at "4" takes the click before lbTel3 at "3" is looked at.
    ''' </summary>
    Private Sub lb13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13.Click
        ' Counters are compared and written as text, so no arithmetic happens and each branch
        ' writes its next value literally; a counter holding any value not listed here never moves
        ' through this tile.
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            goed2.Visible = True
            ' Pictures are only made visible in this handler, never hidden again here.
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            ' lbTel3 at "14" is served by both lb13 and lb15; whichever tile is clicked first
            ' empties itself and moves the counter to "15", and the other tile then no longer
            ' matches that step.
            lb13.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            ' lbTel5 waits for lb13 at both "5" and "6", so lb13 must be clicked twice in a row:
            ' because only one branch runs per click, the first click gives "6" and the second
            ' gives "7".
            lbTel5.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            ' At "2" this tile opens the half-step "2-"; the step closes to "3" here only once lb8
            ' is empty, so a second click on lb13 while lb8 still shows text falls through to the
            ' wrong branch.
            lbTel6.Text = "2-"
            lb13.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2-" And lb8.Text = "" Then
            lbTel6.Text = "3"
            lb13.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "15-"
            lb13.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "15-" And lb15.Text = "" Then
            ' Example with lb15: clicking lb15 at "15" gives "15-" and empties lb15, and a later
            ' click on lb13 finds lb15 empty and gives "16"; the mirror branches in lb15_Click
            ' accept the other order.
            lbTel6.Text = "16"
            lb13.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            ' lbTel6 can run "15", "15-", "16", "16-", "17" through this handler, so lb13 can take
            ' part in two sums in a row, and the later one closes only when lb6 is empty.
            lbTel6.Text = "16-"
            lb13.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "16-" And lb6.Text = "" Then
            lbTel6.Text = "17"
            lb13.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' Reached when no counter waits for this tile, including a click on a tile already
            ' emptied; no counter changes, so the pupil stays at the same step and can try again.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This follows the same ordered scheme as lb13_Click: the first matching counter advances, and
    ''' anything else counts as wrong.
    ''' </summary>
    Private Sub lb14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14.Click
        If lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11-" Then
            lbTel5.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            ' As in lb13_Click, "3" opens a half-step and "3-" closes it to "4" only when lb7 is
            ' already empty.
            lbTel6.Text = "3-"
            lb14.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3-" And lb7.Text = "" Then
            lbTel6.Text = "4"
            lb14.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This follows the same ordered scheme: the first matching counter advances, and a click
    ''' matching nothing shows fout1.
    ''' </summary>
    Private Sub lb15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15.Click
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            ' Only the lbTel3 and lbTel6 branches empty the clicked tile; the lbTel1, lbTel2 and
            ' lbTel5 branches leave its text in place.
            lb15.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            lb15.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            ' lbTel5 moves from "1" to "2" through lb13 and from "2" to "3" here, so a single
            ' series hops between the tile handlers.
            lbTel5.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "8-"
            lb15.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8-" And lb8.Text = "" Then
            lbTel6.Text = "9"
            lb15.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "15-"
            lb15.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15-" And lb13.Text = "" Then
            lbTel6.Text = "16"
            lb15.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            ' "19" pairs lb15 with lb8 in the same way that "8" does, closing to "20" only when
            ' lb8 is empty.
            lbTel6.Text = "19-"
            lb15.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19-" And lb8.Text = "" Then
            lbTel6.Text = "20"
            lb15.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The checks are again ordered, so lbTel1 is served before lbTel3, lbTel5 and lbTel6.
    ''' </summary>
    Private Sub lb16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            ' This step and lbTel5 at "20" both move past 20 to "21" and show goed3 instead of
            ' goed1 or goed2.
            lbTel1.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11-" Then
            lbTel3.Text = "12"
            lb16.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "10-"
            lb16.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10-" And lb7.Text = "" Then
            ' Unlike the other half-step closings in these handlers, "10-" to "11" shows goed3
            ' rather than goed2.
            lbTel6.Text = "11"
            lb16.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "18-"
            lb16.Text = ""
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18-" And lb7.Text = "" Then
            ' "18-" closes to "19" only when lb7 is empty, the same partner that "10-" needs.
            lbTel6.Text = "19"
            lb16.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' lbTel4 encodes exercise and step together. The tens digit picks the exercise (0, 2, 4, 6, 8)
    ''' and the units digit the box: tb1a1 is expected at 1, tb1a2 at 2 and tb1a3 at 3, and the
    ''' exercise ends at 4. Example: the first exercise wants 5, then 3, then 8, moving lbTel4 from
    ''' 1 to 2 to 3 to 4.
    ''' </summary>
    Private Sub tb1a1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1a1.TextChanged
        ' TextChanged also fires when a wrong branch clears the box; the cleared text "" matches
        ' none of these branches, because every wrong test also requires a non-empty text.
        If lbTel4.Text = "1" And tb1a1.Text = "5" Then
            lbTel4.Text = "2"
            tb1a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1a1.Text <> "5" And tb1a1.Text <> "" Then
            ' vb receives the expected answer as a hint, and the box is emptied for a new try.
            ' LemonChiffon marks an accepted box and LightSkyBlue a rejected one.
            vb.Text = "5"
            tb1a1.Text = ""
            tb1a1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "21" And tb1a1.Text = "2" Or lbTel4.Text = "21" And tb1a1.Text = "7" Then
            ' At "21" the first box may hold either operand, 2 or 7, so both orders of the sum are
            ' accepted here; tb1a2_TextChanged then checks that the second box holds the other
            ' operand.
            lbTel4.Text = "22"
            tb1a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" And tb1a1.Text <> "2" And tb1a1.Text <> "" Or lbTel4.Text = "21" And tb1a1.Text <> "7" And tb1a1.Text <> "" Then
            vb.Text = "2  of  7"
            tb1a1.Text = ""
            tb1a1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "41" And tb1a1.Text = "6" Then
            lbTel4.Text = "42"
            tb1a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" And tb1a1.Text <> "6" And tb1a1.Text <> "" Then
            vb.Text = "6"
            tb1a1.Text = ""
            tb1a1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "61" And tb1a1.Text = "3" Or lbTel4.Text = "61" And tb1a1.Text = "5" Then
            ' At "61" either operand, 3 or 5, is accepted in the first box, in the same way as at
            ' "21".
            lbTel4.Text = "62"
            tb1a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" And tb1a1.Text <> "3" And tb1a1.Text <> "" Or lbTel4.Text = "61" And tb1a1.Text <> "5" And tb1a1.Text <> "" Then
            vb.Text = "5"
            tb1a1.Text = ""
            tb1a1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "81" And tb1a1.Text = "7" Then
            lbTel4.Text = "82"
            tb1a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" And tb1a1.Text <> "7" And tb1a1.Text <> "" Then
            vb.Text = "7"
            tb1a1.Text = ""
            tb1a1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Checks the second box when lbTel4 is at 2, 22, 42, 62 or 82. A correct entry moves lbTel4
    ''' one step on to the third-box step and shows goed2a rather than goed1a.
    ''' </summary>
    Private Sub tb1a2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1a2.TextChanged
        If lbTel4.Text = "2" And tb1a2.Text = "3" Then
            lbTel4.Text = "3"
            tb1a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb1a2.Text <> "3" Then
            vb.Text = "3"
            tb1a2.Text = ""
            tb1a2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "22" And tb1a1.Text = "2" And tb1a2.Text = "7" Or lbTel4.Text = "22" And tb1a1.Text = "7" And tb1a2.Text = "2" Then
            lbTel4.Text = "23"
            tb1a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" And tb1a1.Text = "2" And tb1a2.Text <> "7" Or lbTel4.Text = "22" And tb1a1.Text = "7" And tb1a2.Text <> "2" Then
            vb.Text = "2 + 7 of 7 + 2"
            tb1a2.Text = ""
            tb1a2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "42" And tb1a2.Text = "4" Then
            lbTel4.Text = "43"
            tb1a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" And tb1a2.Text <> "4" Then
            vb.Text = "4"
            tb1a2.Text = ""
            tb1a2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "62" And tb1a1.Text = "3" And tb1a2.Text = "5" Or lbTel4.Text = "62" And tb1a1.Text = "5" And tb1a2.Text = "3" Then
            ' At "62" tb1a1 and tb1a2 must hold 3 and 5 in either order, mirroring the pair check
            ' at "22".
            lbTel4.Text = "63"
            tb1a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "62" And tb1a1.Text = "3" And tb1a2.Text <> "5" Or lbTel4.Text = "62" And tb1a1.Text = "5" And tb1a2.Text <> "3" Then
            vb.Text = "3 + 5 of 5 + 3"
            tb1a2.Text = ""
            tb1a2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "82" And tb1a2.Text = "3" Then
            lbTel4.Text = "83"
            tb1a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "82" And tb1a2.Text <> "3" Then
            vb.Text = "3"
            tb1a2.Text = ""
            tb1a2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The third box holds the sum of the two operands. Examples: 5 + 3 gives the 8 tested at "3",
    ''' and 2 + 7 gives the 9 tested at "23".
    ''' </summary>
    Private Sub tb1a3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1a3.TextChanged
        If lbTel4.Text = "3" And tb1a3.Text = "8" Then
            lbTel4.Text = "4"
            tb1a3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb1a3.Text <> "8" Then
            vb.Text = "8"
            tb1a3.Text = ""
            tb1a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "23" And tb1a3.Text = "9" Then
            lbTel4.Text = "24"
            tb1a3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" And tb1a3.Text <> "9" Then
            vb.Text = "9"
            tb1a3.Text = ""
            tb1a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "43" And tb1a3.Text = "10" Then
            lbTel4.Text = "44"
            tb1a3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" And tb1a3.Text <> "1" And tb1a3.Text <> "0" Then
            vb.Text = "10"
            tb1a3.Text = ""
            tb1a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "63" And tb1a3.Text = "8" Then
            lbTel4.Text = "64"
            tb1a3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "63" And tb1a3.Text <> "8" Then
            vb.Text = "8"
            tb1a3.Text = ""
            tb1a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "83" And tb1a3.Text = "10" Then
            lbTel4.Text = "84"
            tb1a3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "83" And tb1a3.Text <> "1" And tb1a3.Text <> "0" Then
            vb.Text = "10"
            tb1a3.Text = ""
            tb1a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub


End Class
