' These form event handlers drive the menus and panel buttons. The nine menu items mn1 to mn9 each
' pick one of nine counter labels lbTel1 to lbTel9. A name entry check either closes naampanel and
' marks the first counter, or shows Raad until btOK is pressed. The remaining handlers show and
' hide the author panel and the web panel, swap the aan/uit button pair, end the application, or
' start ProcessRapport. All shared state is the Text and Visible properties of the form's
' controls, so no call order is required beyond each panel being opened before it is closed.
Imports System.Data.SqlServerCe

Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    '============================================================================================== opties
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' mn1 through mn9 all follow one pattern: after the click exactly one of lbTel1 to lbTel9
        ' reads "1+" and the other eight read "0". For example, mn3 leaves only lbTel3 at "1+".
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"

    End Sub
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"

    End Sub
    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"

    End Sub
    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"

    End Sub
    ''' <summary>
    ''' Same pattern, with lbTel5 marked.
    ''' </summary>
    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"

    End Sub
    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"

    End Sub
    Private Sub mn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn7.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "1+"
        lbTel8.Text = "0"
        lbTel9.Text = "0"

    End Sub
    Private Sub mn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn8.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "1+"
        lbTel9.Text = "0"

    End Sub
    ''' <summary>
    ''' The last option marks lbTel9; every other label is reset, so no earlier choice survives.
    ''' </summary>
    Private Sub mn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn9.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "1+"

    End Sub
    ''' <summary>
    ''' End stops the application at once, without raising the form's closing events; btStop_Click
    ''' below does the same.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click 'sluiten
        End
    End Sub


    ''' <summary>
    ''' The author panel and its close button are shown together, and btSluiten_Click hides them
    ''' together.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The name is accepted only when tbNaam is not empty, does not exactly equal any word in
        ' this fixed list, and tbFam is not empty. Because And does not short-circuit, every
        ' comparison is evaluated even after one fails.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And _
            tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And _
            tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And _
            tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And _
            tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And _
            tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' Accepting a name marks lbTel1 like mn1 does, but the other eight counter labels are
            ' left as they were.
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' On rejection Raad and btOK are shown, and naampanel stays open so the user can try
            ' again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to tbFam only when a name was typed; with an empty tbNaam, focus is left
        ' where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both mnWebstek and webstek. It navigates Cyrono to whatever address
    ''' tbCyrono holds at the time of the click.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click, webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        ' Closing only hides the panel and its button; Cyrono's page is not changed.
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' btAan and btUit swap, so exactly one of the pair is visible, and the uit and aan
        ' controls follow the same swap.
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

    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ' Starts whatever program is configured on the ProcessRapport component.
        ProcessRapport.Start()
    End Sub

End Class
