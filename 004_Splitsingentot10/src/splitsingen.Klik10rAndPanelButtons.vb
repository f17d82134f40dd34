' Event handlers of the splitsingen form: one checks the "10" answer, the others switch panels and
' buttons on and off. The answer check reads the position counters lbTel7 and lbTel8 and the other
' half in getal1. It shows right or wrong markers and, in one case, advances lbTel7. The name
' check resets all lbTel counters before Panel1 opens, so it has to run before any answer is
' checked. The menu and stop buttons swap Panel0 with the author, web or report views.
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    Private Sub Klik10r_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik10r.Click
        ' getal2 is set before any test. When no branch matches, e.g. getal1 is empty, "10" stays
        ' in the box with no marker shown.
        getal2.Text = "10"
        ' The exact "2" and "10" tests come before the numeric ">2" test, so lbTel7 "10" always
        ' takes the third branch and never the fourth.
        If lbTel7.Text = "2" And getal1.Text = "0" Then
            klik0.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "10    is    0  en  10"
            Blauw1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
            Blauw10.Visible = True
            'Geen tweede kolom meer
        ElseIf lbTel7.Text = "2" And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
            'Geen tweede kolom meer
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf CDbl(lbTel7.Text) > 2 And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
        ElseIf CDbl(lbTel8.Text) > 1 And getal1.Text <> "" Then
            'Noch eerste kolom noch enkel 10 mogelijk
            getal2.Text = ""
            ' This runs only after the lbTel7 tests fail. For example, lbTel7 "0", lbTel8 "2" and
            ' getal1 "4" reach it and count as wrong.
            fout2.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        Panel0.Visible = False
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Panel0.Visible = True
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Every word in the list is compared exactly as written. Both tbNaam and tbFam must be
        ' non-empty for the form to continue.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel1.Visible = True
            ' Puts every counter back to its start value, so the answer handlers begin from the
            ' first step.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbTel5.Text = "0"
            lbTel6.Text = "0"
            lbTel7.Text = "0"
            lbTel8.Text = "0"
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' A refused name leaves naampanel open and shows the Raad hint with btOK to dismiss
            ' it.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            ' Focus moves to tbFam only when a name was typed, since an empty tbFam is the other
            ' reason for refusal.
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        Panel0.Visible = False
        ' Navigates to whatever address tbCyrono holds, so changing that box changes the target.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Panel0.Visible = False
        ' This does the same as mnWebstek_Click, so a change to one should be made in both.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        Panel0.Visible = True
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' btAan and btUit each hide themselves and show the other, so exactly one is visible and
        ' the uit and aan pictures follow.
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        Panel0.Visible = True
        ' Panel0 is shown before the process component starts, so the form returns to its main
        ' panel.
        ProcessRapport.Start()
    End Sub

    Private Sub klik10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik10.Click

    End Sub
End Class
