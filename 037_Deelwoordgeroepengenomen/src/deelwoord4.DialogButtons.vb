' Click handlers for the deelwoord4 form: closing the info and author panels, checking the entered
' first and last names, showing and hiding a web page panel, swapping the aan/uit button pair and
' showing the explanation panel. Several handlers re-enable Timer80. The name check writes the
' lbTel labels, and btSluiten_Click later reads lbTel1.
Partial Public Class deelwoord4
    Inherits System.Windows.Forms.Form

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        ' This is a string comparison, so the "1+" set by btSluit_Click passes. Both branches hide
        ' the same items, and text that is neither "0" nor at least "1", such as an empty string,
        ' hides nothing.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        End If
    End Sub

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The first name is accepted only if it is non-empty and absent from this case-sensitive
        ' list, which holds lower-case and capitalised forms ("geit" only in lower case). The last
        ' name must also be non-empty.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = False
            infopanel.Location = New Point(213, 81)
            ' Resets the counter labels for a new run. Because lbTel1 becomes "1+",
            ' btSluiten_Click takes its first branch.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbEv2.Text = tbNaam.Text & " !"
        Else : btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The address comes from the text of tbCyrono, so changing that text changes the page
        ' opened.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        ' This does the same as mnWebstek_Click, and btCyronoStop_Click hides the panel again.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' btAan and btUit swap visibility so only one of them shows, and aan and uit are switched
        ' the same way.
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
        ' Nothing here sets a file name or arguments, so ProcessRapport runs with whatever the
        ' form configured.
        ProcessRapport.Start()
    End Sub
End Class
