' Runs the letter boxes tb5 and tb6 of the picture dictation and the form's side panels for name
' entry, author info, the web page and the on/off toggles. The text of lbTel4 serves as a step
' counter shared by both letter handlers: each handler acts only when the counter holds one of its
' expected values and advances it on a correct letter, so the boxes must be answered in the order
' the counter dictates. A wrong letter clears the box and shows the expected letter in woord1. Box
' clicks and toggles re-enable Timer80, and btSluit sets lbTel1 to "1+", which btSluiten then
' reads.
Partial Public Class plaatjesdictee_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each pair of branches checks one step of lbTel4. At 5, 35, 45, 65, 95, 125, 135 and 185 the
    ''' right letter advances the counter by 5 and marks the item correct with goed3 or goed4 plus
    ''' goedx. At 105 and 195 it advances by only 1 and hands focus to tb6, whose handler finishes
    ''' the word; for example "105" plus "a" gives "106", then "r" in tb6 gives "110".
    ''' </summary>
    Private Sub tb5TextChanged(sender As Object, e As System.EventArgs) Handles tb5.TextChanged
        Timer80.Enabled = True
        If lbTel4.Text = "5" And tb5.Text = "n" Then
            lbTel4.Text = "10"
            tb5.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text <> "n" And tb5.Text <> "" Then
            fout5.Visible = True
            tb5.Text = ""
            woord1.Text = "n"
            foutx.Visible = True
        ElseIf lbTel4.Text = "35" And tb5.Text = "s" Then
            lbTel4.Text = "40"
            tb5.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "35" And tb5.Text <> "s" And tb5.Text <> "") Then
            fout5.Visible = True
            tb5.Text = ""
            woord1.Text = "s"
            foutx.Visible = True
        ElseIf lbTel4.Text = "45" And tb5.Text = "n" Then
            lbTel4.Text = "50"
            tb5.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "45" And tb5.Text <> "n" And tb5.Text <> "" Then
            fout5.Visible = True
            tb5.Text = ""
            woord1.Text = "n"
            foutx.Visible = True
        ElseIf lbTel4.Text = "65" And tb5.Text = "d" Then
            lbTel4.Text = "70"
            tb5.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "65" And tb5.Text <> "d" And tb5.Text <> "" Then
            fout5.Visible = True
            tb5.Text = ""
            woord1.Text = "d"
            foutx.Visible = True
        ElseIf lbTel4.Text = "95" And tb5.Text = "k" Then
            lbTel4.Text = "100"
            tb5.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "95" And tb5.Text <> "k" And tb5.Text <> "" Then
            fout5.Visible = True
            tb5.Text = ""
            woord1.Text = "k"
            foutx.Visible = True

        ElseIf lbTel4.Text = "105" And tb5.Text = "a" Then
            lbTel4.Text = "106"
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LightYellow
            tb6.Focus()
            woord1.Text = ""
            fout5.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "105" And tb5.Text <> "a" And tb5.Text <> "" Then
            fout5.Visible = True
            tb5.Text = ""
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel4.Text = "125" And tb5.Text = "f" Then
            lbTel4.Text = "130"
            tb5.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "125" And tb5.Text <> "f" And tb5.Text <> "" Then
            fout5.Visible = True
            tb5.Text = ""
            woord1.Text = "f"
            foutx.Visible = True
        ElseIf lbTel4.Text = "135" And tb5.Text = "s" Then
            lbTel4.Text = "140"
            tb5.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "135" And tb5.Text <> "s" And tb5.Text <> "" Then
            fout5.Visible = True
            tb5.Text = ""
            woord1.Text = "s"
            foutx.Visible = True
        ElseIf lbTel4.Text = "185" And tb5.Text = "t" Then
            lbTel4.Text = "190"
            tb5.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "185" And tb5.Text <> "t" And tb5.Text <> "" Then
            fout5.Visible = True
            tb5.Text = ""
            woord1.Text = "t"
            foutx.Visible = True

        ElseIf lbTel4.Text = "195" And tb5.Text = "e" Then
            lbTel4.Text = "196"
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LightYellow
            tb6.Focus()
            woord1.Text = ""
            fout5.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "195" And tb5.Text <> "e" And tb5.Text <> "" Then
            fout5.Visible = True
            tb5.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Acts only at the steps tb5 leaves behind (106 and 196); at any other counter value typing
    ''' here changes nothing. The right letter takes the counter up to the next multiple of 5, for
    ''' example 196 plus "n" gives 200.
    ''' </summary>
    Private Sub tb6TextChanged(sender As Object, e As System.EventArgs) Handles tb6.TextChanged
        Timer80.Enabled = True
        If lbTel4.Text = "106" And tb6.Text = "r" Then
            lbTel4.Text = "110"
            tb6.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "106" And tb6.Text <> "r" And tb6.Text <> "" Then
            fout6.Visible = True
            tb6.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel4.Text = "196" And tb6.Text = "n" Then
            lbTel4.Text = "200"
            tb6.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "196" And tb6.Text <> "n" And tb6.Text <> "" Then
            fout6.Visible = True
            tb6.Text = ""
            woord1.Text = "n"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Clicking any of the six letter boxes does the same thing: it re-enables Timer80.
    ''' </summary>
    Private Sub tb1_Click(sender As Object, e As System.EventArgs) Handles tb1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb2_Click(sender As Object, e As System.EventArgs) Handles tb2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb3_Click(sender As Object, e As System.EventArgs) Handles tb3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb4_Click(sender As Object, e As System.EventArgs) Handles tb4.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb5_Click(sender As Object, e As System.EventArgs) Handles tb5.Click
        Timer80.Enabled = True
    End Sub
    Private Sub tb6_Click(sender As Object, e As System.EventArgs) Handles tb6.Click
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' The author panels open only while the name panel or Panel1 is showing; otherwise the click
    ''' does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(sender As Object, e As System.EventArgs) Handles mnAuteur.Click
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
    Private Sub btSluiten_Click(sender As Object, e As System.EventArgs) Handles btSluiten.Click
        ' Compares strings, not numbers: "1+" as set by btSluit sorts at or above "1", and "0"
        ' matches the second branch. Both branches hide the same panels; text below "1" other than
        ' "0", such as an empty label, leaves them open.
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
    Private Sub btSluit_Click_1(sender As Object, e As System.EventArgs) Handles btSluit.Click
        ' Accepts the entry only if the first name is filled in, is not one of the listed rejected
        ' words, and a family name is given. The words are matched exactly as written, so a
        ' spelling or capitalisation that is not listed passes.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And
           tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And
           tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And
           tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And
           tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbNaam.Text <> "Geit" And
           tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel1.Visible = False
            raad0.Text = "Bekijk het plaatje, " & tbNaam.Text & ", en klik dan op de juiste letters."
            ' Marks that a name has been entered; btSluiten reads this label.
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' On a rejected entry the name panel stays open and Raad and btOK are shown;
            ' btOK_Click hides them again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(sender As Object, e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus goes to the family-name box only when a first name exists, so with an empty first
        ' name focus stays where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub
    Private Sub mnWebstek_Click(sender As Object, e As System.EventArgs) Handles mnWebstek.Click
        ' The address is read from the text of tbCyrono, so the page opened follows whatever that
        ' box holds.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    Private Sub btCyronoStop_Click_1(sender As Object, e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub
    Private Sub webstek_Click(sender As Object, e As System.EventArgs) Handles webstek.Click
        ' Repeats mnWebstek_Click, so the menu item and this control open the page and panel in
        ' the same way.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    ''' <summary>
    ''' btAan and btUit swap visibility with each other and with the uit and aan controls, so after
    ''' either click one of each pair is shown and the other hidden.
    ''' </summary>
    Private Sub btAan_Click(sender As Object, e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False

        Timer80.Enabled = True
    End Sub
    Private Sub btUit_Click(sender As Object, e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True

        Timer80.Enabled = True
    End Sub
    Private Sub mnRapport_Click(sender As Object, e As System.EventArgs) Handles mnRapport.Click
        ' Launches the ProcessRapport component with its configured start settings; Start returns
        ' at once and the form does not wait for the process to finish.
        ProcessRapport.Start()
    End Sub

End Class
