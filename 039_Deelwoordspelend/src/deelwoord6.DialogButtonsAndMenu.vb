' Runs the form's name check, its explanation and web panels, the on/off toggle and the choice
' among four exercises. Accepting a name hides the name panel and selects exercise 1. Rejecting
' one shows Raad and btOK, and btOK hides them again. Several handlers re-enable Timer80 when a
' panel closes or the toggle flips. The menu items and btSluit all write the four lbTel labels,
' where "1+" marks the chosen exercise.
Partial Class deelwoord6
    Inherits System.Windows.Forms.Form

#Region "     Besluiten"
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click

        ' The name is accepted only if tbNaam is not empty, matches none of the listed words and
        ' tbFam is not empty. The comparisons are exact and case-sensitive, so "zot" and "Zot"
        ' each need their own entry. VB's And evaluates every test. Example: tbNaam "Jan" with an
        ' empty tbFam fails, so Raad is shown.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = False
            infopanel.Location = New Point(213, 81)
            ' The counters are set exactly as mn1 sets them, so an accepted name starts on
            ' exercise 1; lbEv2 then greets the user by first name.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' A rejected name leaves the name panel open so it can be corrected.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the family-name box only when a first name was given; with an empty first
        ' name, focus stays where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub
#End Region
#Region "     WEBSTEK"
    Private Sub mnWebstek_Click(sender As System.Object, e As System.EventArgs) Handles mnWebstek.Click
        ' The browser opens whatever address tbCyrono holds. mnWebstek and webstek run the same
        ' three steps.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    ''' <summary>
    ''' Closing the web panel hides its stop button and turns Timer80 back on, as the toggle buttons
    ''' and btgesloten also do.
    ''' </summary>
    Private Sub btCyronoStop_Click(sender As System.Object, e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub
    Private Sub webstek_Click(sender As System.Object, e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
#End Region
#Region "     Button aan uit"
    ''' <summary>
    ''' btAan and btUit swap visibility together with aan and uit, so each click shows the opposite
    ''' button and label.
    ''' </summary>
    Private Sub btAan_Click(sender As System.Object, e As System.EventArgs) Handles btAan.Click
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
#Region "          Uitleg"
    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub
    Private Sub btgesloten_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub
#End Region
#Region "    Rapport van misdaden"
    ''' <summary>
    ''' Starts whatever process the ProcessRapport component is configured with; the call returns
    ''' without waiting for it.
    ''' </summary>
    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub
#End Region
#Region "     Menu"
    ' Each menu item marks its own counter "1+" and the others "0"; Timer100 then starts that exercise.
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
    End Sub
    ''' <summary>
    ''' End stops the whole application at once, without raising the form's closing events; btStop
    ''' does the same.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub
#End Region
End Class
