' Runs a step-by-step quiz over the answer boxes tb6a to tb10a and drives the form's side panels.
' The text of lbTel8 is the step counter. Each TextChanged handler accepts only the answer that
' belongs to the current step, moves lbTel8 on and shows goed markers. A wrong entry is wiped, the
' expected answer goes into getal, and fout markers appear. Steps chain across the boxes: for
' example, step 5 in tb6a leads to 6 in tb7a, 7 in tb8a, 8 in tb9a and 9 in tb10a, which jumps to
' 11. A click on any answer box, and closing most panels, turns Timer80 back on, while the other
' handlers check the entered name, open and close the author and web panels, swap the aan/uit
' buttons and start ProcessRapport.
Partial Public Class twintigreeks
    Inherits System.Windows.Forms.Form

#Region "20x2"

    ''' <summary>
    ''' Answers steps "5", "16", "24" and "34" of lbTel8. Every wrong-answer branch leaves alone any
    ''' text that is empty or equals a single digit of the expected answer. This lets a two-digit
    ''' answer be typed one key at a time: the first keystroke raises TextChanged before the second
    ''' is typed.
    ''' </summary>
    Private Sub tb6a_TextChanged(sender As Object, e As EventArgs) Handles tb6a.TextChanged
        ' Any non-empty text turns the box yellow first. A correct answer then overrides this with
        ' LemonChiffon. The colour change is skipped for empty text, so a box just cleared by a
        ' wrong-answer branch keeps its SkyBlue.
        If tb6a.Text <> "" Then tb6a.BackColor = Color.LightYellow
        ' String comparison, so only the exact text counts: " 11" or "011" falls through to the
        ' wrong-answer branch below and is wiped.
        If lbTel8.Text = "5" And tb6a.Text = "11" Then
            ' Moves the shared counter on, so from now on this handler ignores further edits for
            ' step 5 and tb7a_TextChanged takes over at step "6".
            lbTel8.Text = "6"
            tb6a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" And tb6a.Text <> "1" And tb6a.Text <> "1" And tb6a.Text <> "" Then
            tb6a.BackColor = Color.SkyBlue
            ' Clearing the text raises TextChanged again. With empty text, every branch fails and
            ' the yellow line is skipped, so the nested call changes nothing.
            tb6a.Text = ""
            ' After a miss, getal shows the answer that was expected at this step.
            getal.Text = "11"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "16" And tb6a.Text = "18" Then
            lbTel8.Text = "17"
            tb6a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            fout1.Visible = False
            goedx.Visible = True
        ElseIf lbTel8.Text = "16" And tb6a.Text <> "8" And tb6a.Text <> "1" And tb6a.Text <> "" Then
            tb6a.BackColor = Color.SkyBlue
            tb6a.Text = ""
            getal.Text = "18"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "24" And tb6a.Text = "20" Then
            ' Step "24" moves to "25", which tb7a_TextChanged answers next with 15.
            lbTel8.Text = "25"
            tb6a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "24" And tb6a.Text <> "2" And tb6a.Text <> "0" And tb6a.Text <> "" Then
            tb6a.BackColor = Color.SkyBlue
            tb6a.Text = ""
            getal.Text = "20"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "34" And tb6a.Text = "13" Then
            ' Step "34" moves to "35", which tb7a_TextChanged answers next with 16.
            lbTel8.Text = "35"
            tb6a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "34" And tb6a.Text <> "3" And tb6a.Text <> "1" And tb6a.Text <> "" Then
            tb6a.BackColor = Color.SkyBlue
            tb6a.Text = ""
            getal.Text = "13"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Answers steps "6", "17", "25" and "35", using the same accept, spare-a-digit and wipe
    ''' pattern as tb6a_TextChanged.
    ''' </summary>
    Private Sub tb7a_TextChanged(sender As Object, e As EventArgs) Handles tb7a.TextChanged
        If tb7a.Text <> "" Then tb7a.BackColor = Color.LightYellow
        ' At step "6" the answer 13 moves lbTel8 to "7" for tb8a_TextChanged.
        If lbTel8.Text = "6" And tb7a.Text = "13" Then
            lbTel8.Text = "7"
            tb7a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6" And tb7a.Text <> "3" And tb7a.Text <> "1" And tb7a.Text <> "" Then
            tb7a.BackColor = Color.SkyBlue
            tb7a.Text = ""
            getal.Text = "13"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "17" And tb7a.Text = "16" Then
            ' At step "17" the answer 16 moves lbTel8 to "18" for tb8a_TextChanged.
            lbTel8.Text = "18"
            tb7a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "17" And tb7a.Text <> "6" And tb7a.Text <> "1" And tb7a.Text <> "" Then
            tb7a.BackColor = Color.SkyBlue
            tb7a.Text = ""
            getal.Text = "16"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "25" And tb7a.Text = "15" Then
            ' Jumps lbTel8 from "25" straight to "31". None of these five TextChanged handlers
            ' test any value from 26 to 30, or 31 itself.
            lbTel8.Text = "31"
            tb7a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "25" And tb7a.Text <> "5" And tb7a.Text <> "1" And tb7a.Text <> "" Then
            tb7a.BackColor = Color.SkyBlue
            tb7a.Text = ""
            getal.Text = "15"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "35" And tb7a.Text = "16" Then
            ' At step "35" the answer 16 moves lbTel8 to "36" for tb8a_TextChanged.
            lbTel8.Text = "36"
            tb7a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "35" And tb7a.Text <> "6" And tb7a.Text <> "1" And tb7a.Text <> "" Then
            tb7a.BackColor = Color.SkyBlue
            tb7a.Text = ""
            getal.Text = "16"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Answers steps "7", "18" and "36"; edits at any other step only recolour the box.
    ''' </summary>
    Private Sub tb8a_TextChanged(sender As Object, e As EventArgs) Handles tb8a.TextChanged
        If tb8a.Text <> "" Then tb8a.BackColor = Color.LightYellow
        If lbTel8.Text = "7" And tb8a.Text = "15" Then
            ' At step "7" the answer 15 moves lbTel8 to "8" for tb9a_TextChanged.
            lbTel8.Text = "8"
            tb8a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "7" And tb8a.Text <> "5" And tb8a.Text <> "1" And tb8a.Text <> "" Then
            tb8a.BackColor = Color.SkyBlue
            tb8a.Text = ""
            getal.Text = "15"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "18" And tb8a.Text = "14" Then
            ' At step "18" the answer 14 moves lbTel8 to "19" for tb9a_TextChanged.
            lbTel8.Text = "19"
            tb8a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "18" And tb8a.Text <> "4" And tb8a.Text <> "1" And tb8a.Text <> "" Then
            tb8a.BackColor = Color.SkyBlue
            tb8a.Text = ""
            getal.Text = "14"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "36" And tb8a.Text = "19" Then
            ' Sets lbTel8 to "100". No TextChanged handler here tests that value, so afterwards
            ' input in tb6a to tb10a only changes colour.
            lbTel8.Text = "100"
            tb8a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "36" And tb8a.Text <> "9" And tb8a.Text <> "1" And tb8a.Text <> "" Then
            tb8a.BackColor = Color.SkyBlue
            tb8a.Text = ""
            getal.Text = "19"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Answers steps "8" and "19" only, the shortest chains in this set.
    ''' </summary>
    Private Sub tb9a_TextChanged(sender As Object, e As EventArgs) Handles tb9a.TextChanged
        If tb9a.Text <> "" Then tb9a.BackColor = Color.LightYellow
        If lbTel8.Text = "8" And tb9a.Text = "17" Then
            ' At step "8" the answer 17 moves lbTel8 to "9" for tb10a_TextChanged.
            lbTel8.Text = "9"
            tb9a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" And tb9a.Text <> "7" And tb9a.Text <> "1" And tb9a.Text <> "" Then
            tb9a.BackColor = Color.SkyBlue
            tb9a.Text = ""
            getal.Text = "17"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "19" And tb9a.Text = "12" Then
            ' At step "19" the answer 12 moves lbTel8 to "20" for tb10a_TextChanged.
            lbTel8.Text = "20"
            tb9a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "19" And tb9a.Text <> "2" And tb9a.Text <> "1" And tb9a.Text <> "" Then
            tb9a.BackColor = Color.SkyBlue
            tb9a.Text = ""
            getal.Text = "12"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Answers steps "9" and "20", the last box in the first two chains.
    ''' </summary>
    Private Sub tb10a_TextChanged(sender As Object, e As EventArgs) Handles tb10a.TextChanged
        If tb10a.Text <> "" Then tb10a.BackColor = Color.LightYellow
        If lbTel8.Text = "9" And tb10a.Text = "19" Then
            ' Step "9" goes to "11", skipping "10". No handler here tests "11", so this chain ends
            ' at tb10a.
            lbTel8.Text = "11"
            tb10a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "9" And tb10a.Text <> "9" And tb10a.Text <> "1" And tb10a.Text <> "" Then
            tb10a.BackColor = Color.SkyBlue
            tb10a.Text = ""
            getal.Text = "19"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "20" And tb10a.Text = "10" Then
            ' Step "20" goes to "21", which no handler here tests, ending the second chain.
            lbTel8.Text = "21"
            tb10a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "20" And tb10a.Text <> "0" And tb10a.Text <> "1" And tb10a.Text <> "" Then
            tb10a.BackColor = Color.SkyBlue
            tb10a.Text = ""
            getal.Text = "10"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Every click handler in this region does only this one thing. A click in any tb, tb-a, tb-b
    ''' or tb-x box sets Timer80.Enabled back to True, whatever else has turned it off.
    ''' </summary>
    Private Sub tb1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb4.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb5.Click
        Timer80.Enabled = True
    End Sub


    Private Sub tb6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb6.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb7.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb8.Click
        Timer80.Enabled = True
    End Sub


    Private Sub tb9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb9.Click
        Timer80.Enabled = True
    End Sub


    Private Sub tb10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb10.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb11.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb12.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb13.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb14.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb15.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb16.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb17.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb18.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb19.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb20.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb21.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb22.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb23.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb24.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb25.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb26.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb27.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb28.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb29.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb30.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb1a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb2a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb3a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb4a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb4a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb5a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb5a.Click
        Timer80.Enabled = True
    End Sub


    ''' <summary>
    ''' tb6a to tb10a have both a Click and a TextChanged handler. Clicking them re-enables Timer80
    ''' whether or not the answer check accepts anything.
    ''' </summary>
    Private Sub tb6a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb6a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb7a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb7a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb8a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb8a.Click
        Timer80.Enabled = True
    End Sub


    Private Sub tb9a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb9a.Click
        Timer80.Enabled = True
    End Sub


    Private Sub tb10a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb10a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb1b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb2b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb3b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb4b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb4b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb5b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb5b.Click
        Timer80.Enabled = True
    End Sub


    Private Sub tb6b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb6b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb7b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb7b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb8b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb8b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb9b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb9b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb10b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb10b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb1x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb2x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb3x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb4x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb4x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb5x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb5x.Click
        Timer80.Enabled = True
    End Sub


    Private Sub tb6x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb6x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb7x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb7x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb8x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb8x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb9x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb9x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb10x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb10x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb11x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb11x.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb12x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb12x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb13x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb13x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb14x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb14x.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb15x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb15x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb16x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb16x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb17x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb17x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb18x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb18x.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb19x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb19x.Click
        Timer80.Enabled = True
    End Sub
#End Region



    ''' <summary>
    ''' Opens the author panel and its close button together, so btSluiten_Click can hide both.
    ''' Timer80 is not touched here, only on closing.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        ' Closing the author panel is one of the handlers that turns Timer80 back on.
        Timer80.Enabled = True
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Accepts the entry only if tbNaam is non-empty, matches none of the fixed words listed,
        ' and tbFam is also non-empty. The words are tested as exact strings, several in both a
        ' lowercase and a capitalised form. An empty surname fails the test even with an accepted
        ' first name.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And _
            tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And _
            tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And _
            tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And _
            tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            ' The name panel and its close button are hidden together, and Panel1 is shown in
            ' their place.
            naampanel.Visible = False ' weg
            Panel1.Visible = True
            ' lbTel1 is set to "1+" only on this successful path.
            lbTel1.Text = "1+"
            ' The greeting label takes the first name from tbNaam, with " !" appended; tbFam is
            ' checked but not shown.
            lbEv2.Text = tbNaam.Text & " !" 'in het beginmenu de beginnsymbolen
        Else
            ' On any rejection the Raad message and btOK appear, and btOK_Click hides them again.
            ' The name boxes keep their text for another try.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Dismisses the rejection message shown by btSluit_Click, then decides where the typing
    ''' continues.
    ''' </summary>
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' With an empty first name, focus stays where it is. Otherwise it moves to the surname
        ' box, since a missing tbFam is the other way btSluit_Click fails.
        If tbNaam.Text = "" Then
        Else
            tbFam.Focus()
        End If


    End Sub

    ''' <summary>
    ''' The address comes from the text of tbCyrono, so changing the site means changing that box.
    ''' The menu item and the webstek control do the same thing.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        ' The stop button is shown together with the web panel, so btCyronoStop_Click_1 can hide
        ' both at once.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub


    ''' <summary>
    ''' Closes the web panel and re-enables Timer80. The page stays loaded in Cyrono.
    ''' </summary>
    Private Sub btCyronoStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Carries the same three steps as mnWebstek_Click, so a change to the address source or the
    ''' panel handling belongs in both.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Swaps to the "off" state: btAan hides itself and shows btUit, and the labels aan and uit
    ''' trade visibility. Timer80 is re-enabled here.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Mirror of btAan_Click, back to the "on" state; exactly one button of each pair is visible at
    ''' a time. Timer80 is re-enabled here too.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Starts ProcessRapport as it is set up elsewhere on the form. No arguments or file name
        ' are supplied here.
        ProcessRapport.Start()
    End Sub
End Class
