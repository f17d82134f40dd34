' Handlers for the form's dialogs and side buttons: btSluit checks the entered names and either
' closes the name panel and resets the exercise counters or shows a refusal, which btOK dismisses.
' The author, website and explanation panels are opened and closed by button pairs. btAan and
' btUit swap each other's visibility together with the aan/uit pair. Most closing and toggling
' handlers end by enabling Timer80. The report menu starts ProcessRapport.
Partial Public Class deelwoord5
    Inherits System.Windows.Forms.Form

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The first name must be non-empty and must not match any listed word, and the family name
        ' must be non-empty. The comparisons are exact and case-sensitive, so only the spellings
        ' listed are refused.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = False
            infopanel.Location = New Point(213, 81)
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbEv2.Text = tbNaam.Text & " !"
        Else
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' With a first name present, the cursor moves to the family-name box; an empty first name
        ' leaves focus where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        ' The author panel opens only while the name panel or Panel1 is visible; otherwise the
        ' click does nothing.
        If naampanel.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        btSluiten.Visible = False
        infopanel.Visible = False
        auteurspanel.Visible = False
    End Sub

    ''' <summary>
    ''' The menu item and auteur2 share this handler, which navigates to whatever address tbCyrono
    ''' holds.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click, auteur2.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' Exactly one of btAan/btUit and one of aan/uit stay visible after each toggle.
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

    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Process.Start returns at once, so the form keeps running alongside the report.
        ProcessRapport.Start()
    End Sub
End Class
