' Handles the answer labels and side panels of an exercise form. Each answer label in tabs 14 to
' 20 checks the two counter labels, lbTel1 and lbTel2, for one expected text that ends in a dash.
' A match replaces that text with the next number and shows the right-answer marks; otherwise the
' wrong-answer marks appear. The remaining handlers open and close the author, name and website
' panels and swap the aan/uit buttons, and several of them re-enable Timer80 when they finish.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents ProcessRapport As System.Diagnostics.Process

#Region "tab 14"

    ''' <summary>
    ''' lbTel1 is checked before lbTel2, so when both show "7-" only lbTel1 becomes "8" and lbTel2
    ''' keeps its text.
    ''' </summary>
    Private Sub lb14b_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles lb14b.Click
        If lbTel1.Text = "7-" Then
            lbTel1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7-" Then
            lbTel2.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            ' A wrong click swaps fout1b for fout1c and shows foutx but leaves both counter labels
            ' unchanged, so a later correct click still finds the dash text.
            fout1c.Visible = True
            fout1b.Visible = False
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "tab 15"

    Private Sub lb15b_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles lb15b.Click
        ' This follows the tab 14 pattern with "10-" turning into "11", but it shows goed3b rather
        ' than goed2b.
        If lbTel1.Text = "10-" Then
            lbTel1.Text = "11"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10-" Then
            lbTel2.Text = "11"
            goed3b.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            fout1b.Visible = False
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "tab 16"

    Private Sub lb16b_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles lb16b.Click
        ' Tabs 16 to 20 repeat the tab 14 logic and differ only in the expected text and its
        ' replacement; here "2-" becomes "3".
        If lbTel1.Text = "2-" Then
            lbTel1.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2-" Then
            lbTel2.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            fout1b.Visible = False
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "tab 17"

    Private Sub lb17b_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles lb17b.Click
        If lbTel1.Text = "5-" Then
            lbTel1.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5-" Then
            lbTel2.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            fout1b.Visible = False
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "tab 18"

    Private Sub lb18b_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles lb18b.Click
        If lbTel1.Text = "1-" Then
            lbTel1.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1-" Then
            lbTel2.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            fout1b.Visible = False
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "tab 19"

    Private Sub lb19b_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles lb19b.Click
        If lbTel1.Text = "8-" Then
            lbTel1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8-" Then
            lbTel2.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            fout1b.Visible = False
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "tab 20"

    Private Sub lb20b_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles lb20b.Click

        If lbTel1.Text = "4-" Then
            lbTel1.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4-" Then
            lbTel2.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            fout1b.Visible = False
            foutx.Visible = True

        End If
    End Sub
#End Region

#Region "naammenu-bladen"

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub
#End Region

#Region "auteur-events-bladen-webstek-aanuit"

    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        ' Closing the author panel re-enables Timer80, as the website stop button and the aan/uit
        ' buttons also do.
        Timer80.Enabled = True
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The entry is accepted only when tbNaam is not empty, tbFam is not empty, and tbNaam
        ' equals none of the listed words. Visual Basic's And evaluates every comparison instead
        ' of stopping at the first false one.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbNaam.Text <> "Geit" And tbFam.Text <> "" Then

            btSluit.Visible = False
            naampanel.Visible = False
            ' On acceptance, lbTel1 is reset to "1" followed by one character, and lbEv2 greets
            ' the user with the first name plus " !".
            lbTel1.Text = "1" & ChrW(&H2B)
            lbEv2.Text = tbNaam.Text & " !"

        Else
            ' A rejected entry only shows the Raad hint and its OK button, and the name panel
            ' stays open so the fields can be edited.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to tbFam only when tbNaam already holds text.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Navigates to whatever text is in tbCyrono, without any check on it.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        ' The webstek handler below performs the same navigation, so both entry points rely on
        ' btCyronoStop to close the panel.
        btCyronoStop.Visible = True
        webpanel.Visible = True

    End Sub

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
        ' btAan and btUit each hide themselves and show the other, while the uit and aan controls
        ' mirror the same switch.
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


    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ' Process.Start throws if no file name has been set in ProcessRapport's StartInfo.
        ProcessRapport.Start()
    End Sub
End Class
