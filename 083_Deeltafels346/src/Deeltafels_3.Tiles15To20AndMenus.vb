' Handles the clicks on answer tiles 15 to 20 and on the form's menu and panel buttons. Each tile
' handler checks three counter labels, lbTel1, lbTel3 and lbTel5, in that fixed order against the
' one value that tile answers for each label. The first match advances that label by one and shows
' a goed marker with goedx. No match shows fout1 with foutx. The other handlers toggle panel and
' button visibility, check the entered name before hiding naampanel, point the Cyrono browser at
' tbCyrono's text, or start ProcessRapport.
Partial Public Class deeltafels_3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first matching label moves: with lbTel1 at "2" and lbTel5 at "2", a click turns
    ''' lbTel1 into "3" and leaves lbTel5 at "2" for a later click.
    ''' </summary>
    Private Sub lb15b_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb15b.Click
        ' Text is compared as a string, so "2" matches but "02" or "2 " falls through to the fout
        ' branch.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
       
        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
         Else
            ' The fout markers are only made visible here; nothing in this file hides them again,
            ' nor the goed markers.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The pattern is the same with other target values: lbTel3 at "8" becomes "9" and shows goed2,
    ''' unless lbTel1 already reads "6".
    ''' </summary>
    Private Sub lb16b_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb16b.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
          Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Labels hold text, so the next value is written as a literal rather than computed: "18"
    ''' becomes "19".
    ''' </summary>
    Private Sub lb17b_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb17b.Click
        If lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
           Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Tile 17 moves lbTel1 from "18" to "19", which makes this tile the next match for that
    ''' counter.
    ''' </summary>
    Private Sub lb18b_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb18b.Click
        If lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
            
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Tile 19's lbTel5 branch shows goed1, while its other two branches show goed2.
    ''' </summary>
    Private Sub lb19b_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb19b.Click
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb20b_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb20b.Click
        If lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Shows the author panel together with btSluiten, the button whose handler hides both again.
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

        ' The name is accepted only when tbNaam is not empty, tbFam is not empty, and tbNaam
        ' differs from every listed word. The comparison is exact and case-sensitive, so a
        ' spelling that is not listed, such as all capitals, passes.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' "1+" matches none of the six tiles in this file, so until other code changes lbTel1,
            ' clicks here are decided by lbTel3 and lbTel5 alone.
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text + " !"

        Else
            ' On rejection naampanel stays open, and the hint Raad appears with btOK to dismiss
            ' it.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to tbFam only when a first name exists, so a user rejected for an empty last
        ' name lands there; with an empty first name, focus stays where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The address is whatever text tbCyrono holds. webstek_Click does the same, so keep the
        ' two handlers alike.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub


    ''' <summary>
    ''' btAan/btUit and aan/uit are swapped as pairs, so if one of each pair starts visible, exactly
    ''' one stays visible after either click.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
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
        ProcessRapport.Start()
    End Sub
End Class
