' Handles what the pupil types into the two answer boxes of the sums, and the form's clicks and
' menu choices. The text of lbTel4 acts as a step counter shared by both answer handlers. tb2c3
' accepts an answer only at steps 15, 35, 55, 75 and 95 and moves the step on by one. tb3c3 then
' accepts its answer at 16, 36, 56, 76 and 96 and jumps the step to the next round (21, 41, …,
' 101), so tb2c3 must be answered first. Almost every click on a box, sign or closing button only
' switches Timer80 on, and the other handlers show or hide the author, name and web panels.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlServerCe
Partial Public Class plus_tot_20_mb_zb
    Inherits System.Windows.Forms.Form
#Region "3 cijfer + 1 cijfer antwoord op 10"
    ''' <summary>
    ''' TextChanged fires on every keystroke, so this runs once per typed character and again when
    ''' the code empties the box.
    ''' </summary>
    Private Sub tb2c3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb2c3.TextChanged
        ' A right answer moves lbTel4 on, e.g. from 15 to 16. After that, no branch here matches,
        ' so further edits to tb2c3 are ignored until the step comes back round.
        If lbTel4.Text = "15" And tb2c3.Text = "14" Then
            lbTel4.Text = "16"
            tb2c3.BackColor = System.Drawing.Color.LemonChiffon 'goede antwoord
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "15" And tb2c3.Text <> "1" And tb2c3.Text <> "4" Then
            ' vb shows the expected answer after a mistake.
            vb.Text = "14"
            ' Emptying the box raises TextChanged again with "". That re-enters this branch, sets
            ' the same values, and stops there, because giving an empty box empty text raises no
            ' further event.
            tb2c3.Text = ""
            tb2c3.BackColor = System.Drawing.Color.LightSkyBlue 'foute antwoord
            fout1a.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "35" And tb2c3.Text = "11" Then
            lbTel4.Text = "36"
            tb2c3.BackColor = System.Drawing.Color.LemonChiffon 'goede antwoord
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "35" And tb2c3.Text <> "1" And tb2c3.Text <> "1" Then
            vb.Text = "11"
            tb2c3.Text = ""
            tb2c3.BackColor = System.Drawing.Color.LightSkyBlue 'foute antwoord
            fout1a.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "55" And tb2c3.Text = "16" Then
            lbTel4.Text = "56"
            tb2c3.BackColor = System.Drawing.Color.LemonChiffon 'goede antwoord
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "55" And tb2c3.Text <> "1" And tb2c3.Text <> "6" Then
            vb.Text = "16"
            tb2c3.Text = ""
            tb2c3.BackColor = System.Drawing.Color.LightSkyBlue 'foute antwoord
            fout1a.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "75" And tb2c3.Text = "11" Then
            lbTel4.Text = "76"
            tb2c3.BackColor = System.Drawing.Color.LemonChiffon 'goede antwoord
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "75" And tb2c3.Text <> "1" And tb2c3.Text <> "1" Then
            vb.Text = "11"
            tb2c3.Text = ""
            tb2c3.BackColor = System.Drawing.Color.LightSkyBlue 'foute antwoord
            fout1a.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "95" And tb2c3.Text = "13" Then
            lbTel4.Text = "96"
            tb2c3.BackColor = System.Drawing.Color.LemonChiffon 'goede antwoord
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "95" And tb2c3.Text <> "1" And tb2c3.Text <> "3" Then
            vb.Text = "13"
            tb2c3.Text = ""
            tb2c3.BackColor = System.Drawing.Color.LightSkyBlue 'foute antwoord
            fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Works the same way as tb2c3's handler, one step later. It only reacts once tb2c3 has been
    ''' answered correctly and the step ends in 6.
    ''' </summary>
    Private Sub tb3c3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb3c3.TextChanged
        If lbTel4.Text = "16" And tb3c3.Text = "14" Then
            ' A right answer here closes the round: the step goes from 16 to 21, skipping 17–20.
            ' The next tb2c3 question therefore waits for 35.
            lbTel4.Text = "21"
            tb3c3.BackColor = System.Drawing.Color.LemonChiffon 'goede antwoord
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "16" And tb3c3.Text <> "1" And tb3c3.Text <> "4" Then
            vb.Text = "14"
            tb3c3.Text = ""
            tb3c3.BackColor = System.Drawing.Color.LightSkyBlue 'foute antwoord
            fout1a.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "36" And tb3c3.Text = "11" Then
            lbTel4.Text = "41"
            tb3c3.BackColor = System.Drawing.Color.LemonChiffon 'goede antwoord
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "36" And tb3c3.Text <> "1" And tb3c3.Text <> "1" Then
            vb.Text = "11"
            tb3c3.Text = ""
            tb3c3.BackColor = System.Drawing.Color.LightSkyBlue 'foute antwoord
            fout1a.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "56" And tb3c3.Text = "16" Then
            lbTel4.Text = "61"
            tb3c3.BackColor = System.Drawing.Color.LemonChiffon 'goede antwoord
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "56" And tb3c3.Text <> "1" And tb3c3.Text <> "6" Then
            vb.Text = "16"
            tb3c3.Text = ""
            tb3c3.BackColor = System.Drawing.Color.LightSkyBlue 'foute antwoord
            fout1a.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "76" And tb3c3.Text = "11" Then
            lbTel4.Text = "81"
            tb3c3.BackColor = System.Drawing.Color.LemonChiffon 'goede antwoord
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "76" And tb3c3.Text <> "1" And tb3c3.Text <> "1" Then
            vb.Text = "11"
            tb3c3.Text = ""
            tb3c3.BackColor = System.Drawing.Color.LightSkyBlue 'foute antwoord
            fout1a.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "96" And tb3c3.Text = "13" Then
            ' The last round ends with lbTel4 at "101". No branch in either answer handler matches
            ' that value.
            lbTel4.Text = "101"
            tb3c3.BackColor = System.Drawing.Color.LemonChiffon 'goede antwoord
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "96" And tb3c3.Text <> "1" And tb3c3.Text <> "3" Then
            vb.Text = "13"
            tb3c3.Text = ""
            tb3c3.BackColor = System.Drawing.Color.LightSkyBlue 'foute antwoord
            fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub
#End Region
#Region "klikken beide + en = teken carouselrandom"
    ''' <summary>
    ''' Each click handler in this region does nothing but set Timer80.Enabled, so clicking any box,
    ''' plus sign or equals sign gets the same reaction.
    ''' </summary>
    Private Sub tb2a1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb2a1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb2a2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb2a2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb1b1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb1b1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb1b2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb1b2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb3b1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb3b1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb3b2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb3b2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb1c1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb1c1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb3c1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb3c1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb3c2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb3c2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb1a1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb1a1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb1a2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb1a2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb1a3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb1a3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb2a3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb2a3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb1b3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb1b3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb1b4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb1b4.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb2b1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb2b1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb2b2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb2b2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb2b3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb2b3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb3b3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb3b3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb1c2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb1c2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb1c3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb1c3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb2c1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb2c1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb2c2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb2c2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb2c3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb2c3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb3c3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb3c3.Click
        Timer80.Enabled = True
    End Sub


    ''' <summary>
    ''' The plus and is handlers follow the same single-line pattern as the box handlers above.
    ''' </summary>
    Private Sub plus1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plus1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles is1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plus2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles is2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plus3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles is3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plus4.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plus5.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles is4.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plus6.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles is5.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plus7.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles is6.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plus8.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles is7.Click
        Timer80.Enabled = True
    End Sub
    Private Sub plus9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles plus9.Click
        Timer80.Enabled = True
    End Sub
    Private Sub is8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles is8.Click
        Timer80.Enabled = True
    End Sub


    ''' <summary>
    ''' Shows the author panel together with its close button. Unlike most handlers here, it leaves
    ''' Timer80 alone.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub
    ''' <summary>
    ''' Hides the author panel and its button again and switches Timer80 on.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub
    ''' <summary>
    ''' Accepts the name entry only when the first name is not empty, is not one of the listed
    ''' words, and the family name (tbFam) is not empty.
    ''' </summary>
    Private Sub btSluit_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btSluit.Click
        ' The comparisons are exact and case-sensitive, so only the spellings listed are refused.
        ' For example, "Geit" and "ZOT" pass, while "geit" and "Zot" are refused.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" _
            And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" _
            And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" _
            And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" _
            And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" _
            And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            ' On acceptance the name panel and its button disappear, so the name cannot be changed
            ' again from here.
            btSluit.Visible = False
            naampanel.Visible = False
            ' lbTel1 and lbEv2 are set only when the name is accepted. lbEv2 greets with the first
            ' name, e.g. "Jan" becomes "Jan !".
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text & " !"
        Else : btOK.Visible = True : Raad.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Closes the hint (Raad) and its OK button.
    ''' </summary>
    Private Sub btOK_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btOK.Click
        Raad.Visible = False : btOK.Visible = False
        ' If the first name is filled in, the rejection must have come from the word list or an
        ' empty family name, so focus moves to tbFam. Otherwise the focus stays where it was.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

    ''' <summary>
    ''' The address is read from tbCyrono's text each time, so the target page is set by that box,
    ''' not in code. webstek_Click does the same for the second entry point.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    ''' <summary>
    ''' Closes the web panel opened by either mnWebstek or webstek, and switches Timer80 on. Neither
    ''' opening handler touches the timer.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' Does the same as mnWebstek_Click for a second control.
    ''' </summary>
    Private Sub webstek_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit swap places, and so do uit and aan, so exactly one of each pair is visible
    ''' after either click. Both clicks also switch Timer80 on.
    ''' </summary>
    Private Sub btAan_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btAan.Click
        btUit.Visible = True : btAan.Visible = False : uit.Visible = True : aan.Visible = False : Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' Mirror of btAan_Click: restores btAan and aan and hides btUit and uit.
    ''' </summary>
    Private Sub btUit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btUit.Click
        btAan.Visible = True : btUit.Visible = False : uit.Visible = False : aan.Visible = True : Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Process.Start returns without waiting, so the form stays usable while the started program
    ''' runs. Start uses whatever start settings the ProcessRapport component holds and throws if
    ''' they cannot be used.
    ''' </summary>
    Private Sub mnRapport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub

#End Region

End Class
