' Handles clicks for the enkel_dubbel_2 form. The clear button empties the single answer box
' picked by the counter labels. Menu items and buttons show or hide the author, info, explanation,
' web and name panels. A name gate must pass before Panel1 appears: btSluit checks both name boxes
' and either reveals the exercise or shows the Raad hint with btOK. The handlers keep their state
' only in control properties such as label texts and Visible flags. That makes each handler's
' effect depend on which panels and labels are currently set.
Imports WMPLib
Imports System.Data.SqlServerCe
Partial Public Class enkel_dubbel_2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Clears exactly one box, chosen by the first branch that matches. The values 1 to 20 are
    ''' tested across lbTel4, lbTel5 and lbTel6 before lbTel7 is consulted at all.
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click
        ' Setting Enabled to True on a WinForms Timer that is already running has no effect, so
        ' repeated clicks neither restart nor reset its interval.
        Timer80.Enabled = True
        ' Matches are exact string comparisons, so "03" or " 3" selects nothing and no box is
        ' cleared. Example: lbTel4 = "2" and lbTel6 = "1" clears tb1, because value 1 is tested
        ' before 2. Example: lbTel5 = "3" with lbTel7 = "5" clears only tb3.
        If lbTel4.Text = "1" Or lbTel5.Text = "1" Or lbTel6.Text = "1" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "2" Or lbTel5.Text = "2" Or lbTel6.Text = "2" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "3" Or lbTel5.Text = "3" Or lbTel6.Text = "3" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "4" Or lbTel5.Text = "4" Or lbTel6.Text = "4" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "5" Or lbTel5.Text = "5" Or lbTel6.Text = "5" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "6" Or lbTel5.Text = "6" Or lbTel6.Text = "6" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "7" Or lbTel5.Text = "7" Or lbTel6.Text = "7" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "8" Or lbTel5.Text = "8" Or lbTel6.Text = "8" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "9" Or lbTel5.Text = "9" Or lbTel6.Text = "9" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "10" Or lbTel5.Text = "10" Or lbTel6.Text = "10" Then
            tb10.Text = ""
        ElseIf lbTel4.Text = "11" Or lbTel5.Text = "11" Or lbTel6.Text = "11" Then
            tb11.Text = ""
        ElseIf lbTel4.Text = "12" Or lbTel5.Text = "12" Or lbTel6.Text = "12" Then
            tb12.Text = ""
        ElseIf lbTel4.Text = "13" Or lbTel5.Text = "13" Or lbTel6.Text = "13" Then
            tb13.Text = ""
        ElseIf lbTel4.Text = "14" Or lbTel5.Text = "14" Or lbTel6.Text = "14" Then
            tb14.Text = ""
        ElseIf lbTel4.Text = "15" Or lbTel5.Text = "15" Or lbTel6.Text = "15" Then
            tb15.Text = ""
        ElseIf lbTel4.Text = "16" Or lbTel5.Text = "16" Or lbTel6.Text = "16" Then
            tb16.Text = ""
        ElseIf lbTel4.Text = "17" Or lbTel5.Text = "17" Or lbTel6.Text = "17" Then
            tb17.Text = ""
        ElseIf lbTel4.Text = "18" Or lbTel5.Text = "18" Or lbTel6.Text = "18" Then
            tb18.Text = ""
        ElseIf lbTel4.Text = "19" Or lbTel5.Text = "19" Or lbTel6.Text = "19" Then
            tb19.Text = ""
        ElseIf lbTel4.Text = "20" Or lbTel5.Text = "20" Or lbTel6.Text = "20" Then
            tb20.Text = ""


        ElseIf lbTel7.Text = "1" Then
            tb1d.Text = ""
        ElseIf lbTel7.Text = "2" Then
            tb2d.Text = ""
        ElseIf lbTel7.Text = "3" Then
            tb3d.Text = ""
        ElseIf lbTel7.Text = "4" Then
            tb4d.Text = ""
        ElseIf lbTel7.Text = "5" Then
            tb5d.Text = ""
        ElseIf lbTel7.Text = "6" Then
            tb6d.Text = ""
        ElseIf lbTel7.Text = "7" Then
            tb7d.Text = ""
        ElseIf lbTel7.Text = "8" Then
            tb8d.Text = ""
        ElseIf lbTel7.Text = "9" Then
            tb9d.Text = ""
        ElseIf lbTel7.Text = "10" Then
            tb10d.Text = ""

        ElseIf lbTel7.Text = "11" Then
            tb11d.Text = ""
        ElseIf lbTel7.Text = "12" Then
            tb12d.Text = ""
        ElseIf lbTel7.Text = "13" Then
            tb13d.Text = ""
        ElseIf lbTel7.Text = "14" Then
            tb14d.Text = ""
        ElseIf lbTel7.Text = "15" Then
            tb15d.Text = ""
        ElseIf lbTel7.Text = "16" Then
            tb16d.Text = ""
        ElseIf lbTel7.Text = "17" Then
            tb17d.Text = ""
        ElseIf lbTel7.Text = "18" Then
            tb18d.Text = ""
        ElseIf lbTel7.Text = "19" Then
            tb19d.Text = ""
        ElseIf lbTel7.Text = "20" Then
            tb20d.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' This handler and the other 59 answer-box click handlers for the tb, tbd and tbe series do
    ''' nothing except re-enable Timer80.
    ''' </summary>
    Private Sub tb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb3.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb4.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb5.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb6.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb7.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb8.Click

        Timer80.Enabled = True
    End Sub

    Private Sub tb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb9.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb10.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb11.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb12.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb13.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb14.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb17.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb18.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb19.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb20.Click
        Timer80.Enabled = True
    End Sub
#Region "tbd"
    ''' <summary>
    ''' The d-series boxes are the ones btWissen clears through lbTel7.
    ''' </summary>
    Private Sub tb1d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb2d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb2d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb3d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb3d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb4d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb4d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb5d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb5d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb6d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb6d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb7d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb7d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb8d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb8d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb9d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb9d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb10d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb10d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb11d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb11d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb12d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb12d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb13d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb13d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb14d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb14d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb15d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb16d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb17d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb17d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb18d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb18d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb19d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb19d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb20d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb20d.Click
        Timer80.Enabled = True
    End Sub
#End Region

#Region "tbE"
    ''' <summary>
    ''' btWissen has no branch for any of these e-series boxes, so clicking them only re-enables
    ''' Timer80.
    ''' </summary>
    Private Sub tb1e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb2e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb2e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb3e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb3e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb4e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb4e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb5e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb5e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb6e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb6e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb7e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb7e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb8e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb8e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb9e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb9e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb10e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb10e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb11e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb11e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb12e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb12e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb13e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb13e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb14e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb14e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb15e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb16e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb17e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb17e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb18e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb18e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb19e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb19e.Click
        Timer80.Enabled = True
    End Sub

    Private Sub tb20e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb20e.Click
        Timer80.Enabled = True
    End Sub


#End Region

#Region "menu"

    ''' <summary>
    ''' Shows the close button together with both panels. Unlike the close handler, it leaves
    ''' Timer80 unchanged.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
        infopanel.Visible = True
    End Sub

    ''' <summary>
    ''' Hides exactly the three controls that mnAuteur_Click shows, then lets Timer80 run again.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        btSluiten.Visible = False
        auteurspanel.Visible = False
        infopanel.Visible = False
    End Sub

    ''' <summary>
    ''' Acts as the start gate: Panel1 becomes visible only if tbNaam is non-empty and not in the
    ''' rejected list, and tbFam is non-empty.
    ''' </summary>
    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Comparisons are exact and case-sensitive, and VB's And evaluates every term. Only the
        ' spellings written here are rejected, so "GEK" or "gek " with a trailing space passes.
        ' For tbFam, any non-empty text passes.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel1.Visible = True
            ' These labels are set only on success; lbEv2 shows the first name followed by " !".
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text & " !"

        Else
            ' On rejection naampanel stays visible, so the user can correct the entry and press
            ' btSluit again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Dismisses the hint shown by a rejected btSluit.
    ''' </summary>
    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False

        ' Focus moves to tbFam only when a first name exists, since a rejection with a filled
        ' tbNaam may stem from an empty family name. With an empty tbNaam, focus is left
        ' unchanged.
        If tbNaam.Text <> "" Then tbFam.Focus()


    End Sub

#Region "web"
    ''' <summary>
    ''' The address comes from the text of tbCyrono, so an empty or malformed value there goes
    ''' straight to Navigate.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True

    End Sub

    ''' <summary>
    ''' Only hides the web panel and its stop button; nothing is called on the browser control, so
    ''' whatever it loaded stays loaded.
    ''' </summary>
    Private Sub btCyronoStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True

    End Sub

    ''' <summary>
    ''' Serves both webstek and auteur2 and repeats mnWebstek_Click step for step, so a change to
    ''' one should be made in the other.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click, auteur2.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True

    End Sub
#End Region

#End Region
    ''' <summary>
    ''' btAan and btUit form a toggle pair. After either click, exactly one of btAan/btUit and one
    ''' of aan/uit is visible. Focus returns to tbx so typing can continue.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        tbx.Focus()
        Timer80.Enabled = True
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        tbx.Focus()
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the explanation together with auteurspanel but, unlike btgesloten, leaves Timer80
    ''' alone.
    ''' </summary>
    Private Sub btUitleg_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    ''' <summary>
    ''' auteurspanel is shared with the author view, so this hides it even if mnAuteur had opened
    ''' it.
    ''' </summary>
    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

    ''' <summary>
    ''' Start uses the StartInfo configured on the ProcessRapport component. An empty FileName there
    ''' makes Start throw InvalidOperationException.
    ''' </summary>
    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ProcessRapport.Start()
    End Sub


End Class
