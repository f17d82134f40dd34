' Handles the clear button and the menu and info buttons of the deelwoord2 form, working only
' through control visibility and label text. btWissen picks one answer box to empty, based on the
' counter labels lbTel4, lbTel2 and lbTel3. btSluit checks the entered name before it hides the
' name panel and resets those counters. The info, author, web and explanation panels are each
' opened by one handler and closed by another. Most of these handlers also set Timer80.Enabled.
Partial Public Class deelwoord2
    Inherits System.Windows.Forms.Form

    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click
        ' This is set before the checks, so the timer is enabled even when no field matches.
        Timer80.Enabled = True
        ' lbTel4 is tested first, so while it holds any value listed here the lbTel2 and lbTel3
        ' tests are never reached. Each value picks one of ten boxes by its last digit: "15"
        ' clears tb5 and "20" clears tb10.
        If lbTel4.Text = "1" Then
            tb1.Text = ""

        ElseIf lbTel4.Text = "2" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "3" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "4" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "5" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "6" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "7" Then
            tb7.Text = ""

        ElseIf lbTel4.Text = "8" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "9" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "10" Then
            tb10.Text = ""
        ElseIf lbTel4.Text = "11-" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "12" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "13" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "14" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "15" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "16" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "17" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "18" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "19" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "20" Then
            tb10.Text = ""
        ElseIf lbTel2.Text = "1" Or lbTel3.Text = "1" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "2" Or lbTel3.Text = "2" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "3" Or lbTel3.Text = "3" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "4" Or lbTel3.Text = "4" Then
            ge2.Text = ""

        ElseIf lbTel2.Text = "5" Or lbTel3.Text = "5" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "6" Or lbTel3.Text = "6" Then
            uitgang2a.Text = ""

        ElseIf lbTel2.Text = "7" Or lbTel3.Text = "7" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "11" Or lbTel3.Text = "11" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "12" Or lbTel3.Text = "12" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "13" Or lbTel3.Text = "13" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "14" Or lbTel3.Text = "14" Then
            ge2.Text = ""

        ElseIf lbTel2.Text = "15" Or lbTel3.Text = "15" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "16" Or lbTel3.Text = "16" Then
            uitgang2a.Text = ""

        ElseIf lbTel2.Text = "17" Or lbTel3.Text = "17" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "21" Or lbTel3.Text = "21" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "22" Or lbTel3.Text = "22" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "23" Or lbTel3.Text = "23" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "24" Or lbTel3.Text = "24" Then
            ge2.Text = ""

        ElseIf lbTel2.Text = "25" Or lbTel3.Text = "25" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "26" Or lbTel3.Text = "26" Then
            uitgang2a.Text = ""

        ElseIf lbTel2.Text = "27" Or lbTel3.Text = "27" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "31" Or lbTel3.Text = "31" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "32" Or lbTel3.Text = "32" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "33" Or lbTel3.Text = "33" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "34" Or lbTel3.Text = "34" Then
            ge2.Text = ""

        ElseIf lbTel2.Text = "35" Or lbTel3.Text = "35" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "36" Or lbTel3.Text = "36" Then
            uitgang2a.Text = ""

        ElseIf lbTel2.Text = "37" Or lbTel3.Text = "37" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "41" Or lbTel3.Text = "41" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "42" Or lbTel3.Text = "42" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "43" Or lbTel3.Text = "43" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "44" Or lbTel3.Text = "44" Then
            ge2.Text = ""

        ElseIf lbTel2.Text = "45" Or lbTel3.Text = "45" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "46" Or lbTel3.Text = "46" Then
            uitgang2a.Text = ""

        ElseIf lbTel2.Text = "47" Or lbTel3.Text = "47" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "51" Or lbTel3.Text = "51" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "52" Or lbTel3.Text = "52" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "53" Or lbTel3.Text = "53" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "54" Or lbTel3.Text = "54" Then
            ge2.Text = ""

        ElseIf lbTel2.Text = "55" Or lbTel3.Text = "55" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "56" Or lbTel3.Text = "56" Then
            uitgang2a.Text = ""

        ElseIf lbTel2.Text = "57" Or lbTel3.Text = "57" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "61" Or lbTel3.Text = "61" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "62" Or lbTel3.Text = "62" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "63" Or lbTel3.Text = "63" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "64" Or lbTel3.Text = "64" Then
            ge2.Text = ""

        ElseIf lbTel2.Text = "65" Or lbTel3.Text = "65" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "66" Or lbTel3.Text = "66" Then
            uitgang2a.Text = ""

        ElseIf lbTel2.Text = "67" Or lbTel3.Text = "67" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "71" Or lbTel3.Text = "71" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "72" Or lbTel3.Text = "72" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "73" Or lbTel3.Text = "73" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "74" Or lbTel3.Text = "74" Then
            ge2.Text = ""

        ElseIf lbTel2.Text = "75" Or lbTel3.Text = "75" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "76" Or lbTel3.Text = "76" Then
            uitgang2a.Text = ""

        ElseIf lbTel2.Text = "77" Or lbTel3.Text = "77" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "81" Or lbTel3.Text = "81" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "82" Or lbTel3.Text = "82" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "83" Or lbTel3.Text = "83" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "84" Or lbTel3.Text = "84" Then
            ge2.Text = ""

        ElseIf lbTel2.Text = "85" Or lbTel3.Text = "85" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "86" Or lbTel3.Text = "86" Then
            uitgang2a.Text = ""

        ElseIf lbTel2.Text = "87" Or lbTel3.Text = "87" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "91" Or lbTel3.Text = "91" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "92" Or lbTel3.Text = "92" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "93" Or lbTel3.Text = "93" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "94" Or lbTel3.Text = "94" Then
            ge2.Text = ""

        ElseIf lbTel2.Text = "95" Or lbTel3.Text = "95" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "96" Or lbTel3.Text = "96" Then
            uitgang2a.Text = ""

        ElseIf lbTel2.Text = "97" Or lbTel3.Text = "97" Then
            pv1a.Text = ""
        End If


    End Sub


    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        ' The author panel opens only while the name panel or Panel1 is showing; otherwise the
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

    ''' <summary>
    ''' Closes the info and author panels that mnAuteur_Click opened, after enabling Timer80.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        ' This is a string comparison, not a numeric one: the "1+" set by btSluit sorts after "1"
        ' and takes this branch.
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
        ' A name is accepted only when tbNaam is not empty and is none of the listed words, and
        ' tbFam is not empty. Each word is matched against the whole text, so a name that merely
        ' contains one is accepted. A refusal shows the Raad hint and the btOK button instead.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" _
        And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" _
        And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" _
        And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" _
        And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" _
        And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" _
        And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" And tbFam.Text <> "" Then

            ' Hiding btSluit, naampanel and Panel0 ends the name step. After that, mnAuteur_Click
            ' opens the author panel only while Panel1 is visible.
            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = False
            ' Moves the info panel to a fixed position now that the name panel is hidden.
            infopanel.Location = New Point(213, 81)
            ' Resets the counters that btWissen and btSluiten read. With lbTel2 to lbTel4 at "0",
            ' btWissen clears nothing until other code changes them, and "1+" sends btSluiten
            ' through its first branch.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"


            ' The greeting uses the first name only; the family name is checked but not shown.
            lbEv2.Text = tbNaam.Text + " !"

        Else
            btOK.Visible = True
            Raad.Visible = True
        End If


    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        ' Hides the hint that a refused name brought up.
        Raad.Visible = False
        btOK.Visible = False
        ' Moves focus to the family name box only when a first name was typed; otherwise focus
        ' stays where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()

        End If

    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The address is read from tbCyrono each time, so editing that box changes the page
        ' opened. webstek_Click does the same.
        Cyrono.Navigate(tbCyrono.Text)

        ' The stop button and web panel are shown together here, and btCyronoStop_Click hides them
        ' together.
        btCyronoStop.Visible = True
        webpanel.Visible = True

    End Sub

    ''' <summary>
    ''' Closes the web panel opened by either web handler; nothing here navigates Cyrono away from
    ''' its page.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True

    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True

    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' btAan and btUit swap places, and the aan and uit controls swap with them. btUit_Click
        ' reverses exactly these four changes.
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
        ' uitleg is shown together with auteurspanel, and btgesloten_Click hides both again.
        uitleg.Visible = True
        auteurspanel.Visible = True

    End Sub

    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False

    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Starts ProcessRapport and returns at once, without waiting for it to exit.
        ProcessRapport.Start()

    End Sub

End Class
