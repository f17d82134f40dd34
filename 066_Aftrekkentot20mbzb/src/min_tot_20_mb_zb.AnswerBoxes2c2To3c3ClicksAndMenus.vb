' Checks the answers typed into three boxes of an exercise grid and handles the form's click, menu
' and panel events. The label lbTel4 holds the current step as text. Each answer box reacts only
' at its own steps, so answers must go in the order tb2c2, tb2c3, tb3c3, and a right answer moves
' the step on to the next box. Most clicks on grid boxes and signs do nothing but enable Timer80.
' The name panel must be filled in before the greeting is set, and Timer4000 and Timer2400 each
' switch themselves off on their first tick and start Timer1200.
Imports AxWMPLib.AxWindowsMediaPlayer
Imports System.Data.SqlServerCe
Partial Public Class min_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

#Region "tb2c2_TextChanged"

    ''' <summary>
    ''' This box is expected only at steps 16, 36, 56, 76 and 96, each with its own correct digit
    ''' (2, 3, 3, 5, 2). A right answer raises lbTel4 by one, e.g. at "36" typing "3" gives "37",
    ''' and that hands control to tb2c3. At any other step, text changes here match no branch and do
    ''' nothing.
    ''' </summary>
    Private Sub tb2c2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2c2.TextChanged
        If lbTel4.Text = "16" And tb2c2.Text = "2" Then
            ' Once the step has moved on, this box's branches no longer match, so further typing
            ' in it is ignored.
            lbTel4.Text = "17"
            tb2c2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And tb2c2.Text <> "2" Then
            vb.Text = "2"
            ' Clearing the text raises TextChanged again with an empty string. The step is still
            ' "16", so this branch runs once more with the same effects.
            tb2c2.Text = ""
            tb2c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "36" And tb2c2.Text = "3" Then
            lbTel4.Text = "37"
            tb2c2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "36" And tb2c2.Text <> "3" Then
            vb.Text = "3"
            tb2c2.Text = ""
            tb2c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "56" And tb2c2.Text = "3" Then
            lbTel4.Text = "57"
            tb2c2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "56" And tb2c2.Text <> "3" Then
            vb.Text = "3"
            tb2c2.Text = ""
            tb2c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "76" And tb2c2.Text = "5" Then
            lbTel4.Text = "77"
            tb2c2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "76" And tb2c2.Text <> "5" Then
            vb.Text = "5"
            tb2c2.Text = ""
            tb2c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "96" And tb2c2.Text = "2" Then
            lbTel4.Text = "97"
            tb2c2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "96" And tb2c2.Text <> "2" Then
            vb.Text = "2"
            tb2c2.Text = ""
            tb2c2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub
#End Region
#Region "tb2c3_TextChanged"
    ''' <summary>
    ''' This is the second box of each exercise. It acts at steps 17, 37, 57, 77 and 97 with correct
    ''' digits 8, 7, 7, 5 and 8, so it responds only after tb2c2 has been answered right. Example:
    ''' at "17", typing "8" gives "18" and shows goed1a; any other text puts "8" in vb and clears
    ''' the box.
    ''' </summary>
    Private Sub tb2c3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2c3.TextChanged
        If lbTel4.Text = "17" And tb2c3.Text = "8" Then
            lbTel4.Text = "18"
            tb2c3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And tb2c3.Text <> "8" Then
            vb.Text = "8"
            tb2c3.Text = ""
            tb2c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "37" And tb2c3.Text = "7" Then
            lbTel4.Text = "38"
            tb2c3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "37" And tb2c3.Text <> "7" Then
            vb.Text = "7"
            tb2c3.Text = ""
            tb2c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "57" And tb2c3.Text = "7" Then
            lbTel4.Text = "58"
            tb2c3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "57" And tb2c3.Text <> "7" Then
            vb.Text = "7"
            tb2c3.Text = ""
            tb2c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "77" And tb2c3.Text = "5" Then
            lbTel4.Text = "78"
            tb2c3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "77" And tb2c3.Text <> "5" Then
            vb.Text = "5"
            tb2c3.Text = ""
            tb2c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "97" And tb2c3.Text = "8" Then
            lbTel4.Text = "98"
            tb2c3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "97" And tb2c3.Text <> "8" Then
            vb.Text = "8"
            tb2c3.Text = ""
            tb2c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub
#End Region
#Region "tb3c3_TextChanged"
    ''' <summary>
    ''' This is the last box of each exercise, active at steps 18, 38, 58, 78 and 98. A right answer
    ''' here does not add one but jumps to the next multiple of twenty plus one. For example, "38"
    ''' with "7" becomes "41", and "98" with "8" becomes "101". None of the three answer handlers
    ''' here reacts to those new values, so all three boxes stay quiet at that point.
    ''' </summary>
    Private Sub tb3c3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3c3.TextChanged
        If lbTel4.Text = "18" And tb3c3.Text = "8" Then
            lbTel4.Text = "21"
            tb3c3.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" And tb3c3.Text <> "8" Then
            vb.Text = "8"
            tb3c3.Text = ""
            tb3c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "38" And tb3c3.Text = "7" Then
            lbTel4.Text = "41"
            tb3c3.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "38" And tb3c3.Text <> "7" Then
            vb.Text = "7"
            tb3c3.Text = ""
            tb3c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "58" And tb3c3.Text = "7" Then
            lbTel4.Text = "61"
            tb3c3.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "58" And tb3c3.Text <> "7" Then
            vb.Text = "7"
            tb3c3.Text = ""
            tb3c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "78" And tb3c3.Text = "5" Then
            lbTel4.Text = "81"
            tb3c3.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "78" And tb3c3.Text <> "5" Then
            vb.Text = "5"
            tb3c3.Text = ""
            tb3c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "98" And tb3c3.Text = "8" Then
            lbTel4.Text = "101"
            tb3c3.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "98" And tb3c3.Text <> "8" Then
            vb.Text = "8"
            tb3c3.Text = ""
            tb3c3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub
#End Region
#Region "Verwijderen naar onzichtbaar"
    ''' <summary>
    ''' Every grid-box click in this region only enables Timer80. Neither the box text nor lbTel4 is
    ''' touched, so a click has no effect on answer checking.
    ''' </summary>
    Private Sub tb2a1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2a1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb2a2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2a2.Click
        Timer80.Enabled = True
    End Sub


    Private Sub tb3b1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3b1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb3b2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3b2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb3c1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3c1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb3c2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3c2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb1a1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1a1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb1a2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1a2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb1a3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1a3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb2a3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2a3.Click
        Timer80.Enabled = True
    End Sub


    Private Sub tb1b1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1b1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb1b2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1b2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb1b3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1b3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb2b1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2b1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb2b2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2b2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb2b3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2b3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb3b3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3b3.Click
        Timer80.Enabled = True
    End Sub


    Private Sub tb1c1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1c1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb1c2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1c2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb1c3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1c3.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb2c1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2c1.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' tb2c2, tb2c3 and tb3c3 have both this Click handler and a TextChanged handler, so clicking
    ''' into them to type enables Timer80 before any answer is checked.
    ''' </summary>
    Private Sub tb2c2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2c2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb2c3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2c3.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb3c3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3c3.Click
        Timer80.Enabled = True
    End Sub
#End Region
#Region "Verwijderen naar onzichtbaar"
    'Verwijderen naar onzichtbaar
    Private Sub plus1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles plus1.Click
        ' The plus sign labels follow the same pattern as the grid boxes: a click only enables
        ' Timer80.
        Timer80.Enabled = True
    End Sub
    Private Sub plus2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles plus2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles plus3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles plus5.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles plus6.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles plus7.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles plus8.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles plus9.Click
        Timer80.Enabled = True
    End Sub
    'Verwijderen naar onzichtbaar
    Private Sub is1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles is1.Click
        ' The is labels behave the same way: a click changes nothing but Timer80.
        Timer80.Enabled = True
    End Sub
    Private Sub is2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles is2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles is3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles is4.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles is5.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles is6.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles is7.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles is8.Click
        Timer80.Enabled = True
    End Sub

#End Region

#Region "Auteurspanel sluiten met rapportage naar taakbalk"
    ''' <summary>
    ''' Shows the author panel together with its close button. This handler and btSluiten_Click show
    ''' and hide the two as a pair.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        ' Closing the panel also enables Timer80, as the other close and toggle actions in this
        ' file do.
        Timer80.Enabled = True
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

#End Region
#Region "nieuwspanel"
    ''' <summary>
    ''' Accepts the name panel only when tbNaam is non-empty, tbNaam is not one of a fixed list of
    ''' words, and tbFam is non-empty. Each comparison is an exact, case-sensitive match against the
    ''' listed spellings. On success the panel and its button are hidden, lbTel1 becomes "1+" and
    ''' the first name is echoed into lbEv2. Otherwise btOK and the Raad message appear and the
    ''' panel stays open.
    ''' </summary>
    Private Sub btSluit_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSluit.Click

        ' Example: tbNaam "Jan" with an empty tbFam fails only on the last test, so the Raad
        ' message is shown even though the first name passed every other check.
        If tbNaam.Text <> "" And
           tbNaam.Text <> "zot" And
           tbNaam.Text <> "gek" And
           tbNaam.Text <> "ezel" And
           tbNaam.Text <> "x" And
           tbNaam.Text <> "nar" And
           tbNaam.Text <> "domoor" And
           tbNaam.Text <> "dommerik" And
           tbNaam.Text <> "Zot" And
           tbNaam.Text <> "Gek" And
           tbNaam.Text <> "Ezel" And
           tbNaam.Text <> "Nar" And
           tbNaam.Text <> "Domoor" And
           tbNaam.Text <> "Dommerik" And
           tbNaam.Text <> "xxx" And
           tbNaam.Text <> "clown" And
           tbNaam.Text <> "Clown" And
           tbNaam.Text <> "kwibus" And
           tbNaam.Text <> "Kwibus" And
           tbNaam.Text <> "aap" And
           tbNaam.Text <> "Aap" And
           tbNaam.Text <> "kalf" And
           tbNaam.Text <> "Kalf" And
           tbNaam.Text <> "koe" And
           tbNaam.Text <> "Koe" And
           tbNaam.Text <> "geit" And
           tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            lbTel1.Text = "1+"
            ' The greeting is the first name followed by a space and an exclamation mark, e.g.
            ' "Jan !".
            lbEv2.Text = tbNaam.Text & " !"
        Else
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Dismisses the Raad message and its button. Focus moves to tbFam only when a first name has
    ''' been typed; otherwise this handler does not move focus.
    ''' </summary>
    Private Sub btOK_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btOK.Click

        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If

    End Sub
#End Region

#Region "CyronoWebstek"
    Private Sub mnWebstek_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The address is whatever tbCyrono holds. Navigation starts before the panel is shown.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    ''' <summary>
    ''' Hides the web panel and its stop button and enables Timer80, like the other close actions.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' Does the same work as mnWebstek_Click, so the web panel opens both from the menu and from
    ''' the webstek control.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
#End Region
#Region "Aan uit"
    ''' <summary>
    ''' btAan and btUit, and the controls aan and uit, are kept as opposite pairs. Each handler
    ''' hides the clicked button and shows the other, so one member of each pair is visible after
    ''' either runs. Both handlers also enable Timer80.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
    End Sub
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub

#End Region
#Region "Rapportage naar taakbalk"
    ''' <summary>
    ''' Starts the process configured on the ProcessRapport component.
    ''' </summary>
    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' The timer disables itself on its first tick and starts Timer1200, then hides the raad1 to
    ''' raad3 messages and the goed1 to goed3 marks. Timer2400_Tick does the same hiding, so the two
    ''' handlers differ only in which timer triggers them.
    ''' </summary>
    Private Sub Timer4000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4000.Tick
        Timer4000.Enabled = False
        Timer1200.Enabled = True
        raad1.Visible = False
        raad2.Visible = False
        raad3.Visible = False
        goed1.Visible = False
        goed2.Visible = False
        goed3.Visible = False
    End Sub

    ''' <summary>
    ''' This turns off Timer2400, then hides the same hints and marks as the 4000 tick.
    ''' </summary>
    Private Sub Timer2400_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2400.Tick
        Timer2400.Enabled = False
        ' Starting Timer1200 hands over to the next timer, as Timer4000_Tick does. Placing this
        ' before the hiding steps is harmless, because a Windows Forms timer tick cannot run until
        ' this handler returns.
        Timer1200.Enabled = True
        raad1.Visible = False
        raad2.Visible = False
        raad3.Visible = False
        goed1.Visible = False
        goed2.Visible = False
        goed3.Visible = False
    End Sub
#End Region
End Class
