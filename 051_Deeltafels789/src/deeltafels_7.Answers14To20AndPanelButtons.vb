' Reacts to clicks on seven answer labels and on several menu and panel buttons of the
' deeltafels_7 form. Each answer click tests the counter labels lbTel1, lbTel3 and lbTel5, in that
' order. The first counter whose text equals the value tied to that answer moves on by one, and a
' goed marker plus goedx appear; if none matches, fout1 and foutx appear. The counters hold the
' progress between clicks, so one label can be right for one counter and wrong for the others. The
' remaining handlers show or hide the author, name-entry and web panels and the on/off buttons in
' pairs, and start a report process.
Imports System.Drawing.Text

Imports System.Data.SqlClient

Imports System.Diagnostics

Imports Microsoft.Win32
Imports System.Security.Permissions
Imports System.Windows.Forms

Imports System.Data.SqlServerCe


Partial Public Class deeltafels_7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This answer is right while lbTel1 shows 1, lbTel3 shows 20 or lbTel5 shows 5. For example,
    ''' with lbTel1 at 1 it sets 2 and shows goed1 and goedx, and the other counters are not
    ''' checked.
    ''' </summary>
    Private Sub lb14b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14b.Click
        ' Only the first matching counter advances; if two counters both match, the later one
        ' stays where it is.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        Else
            If lbTel3.Text = "20" Then
                lbTel3.Text = "21"
                goed3.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "5" Then
                    lbTel5.Text = "6"
                    goed1.Visible = True
                    goedx.Visible = True
                Else
                    ' Any other state counts as wrong: the fout markers become visible and no
                    ' counter moves, so the same question stays open.
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This answer matches lbTel1 at 20, lbTel3 at 7 or lbTel5 at 8; moving lbTel1 to 21 shows
    ''' goed3 rather than goed1.
    ''' </summary>
    Private Sub lb15b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15b.Click
        If lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        Else
            If lbTel3.Text = "7" Then
                lbTel3.Text = "8"
                goed1.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "8" Then
                    lbTel5.Text = "9"
                    goed2.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This answer matches lbTel1 at 14, lbTel3 at the text 11- or lbTel5 at 12, each compared as
    ''' an exact string.
    ''' </summary>
    Private Sub lb16b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16b.Click
        If lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        Else
            If lbTel3.Text = "11-" Then
                lbTel3.Text = "12"
                goed1.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "12" Then
                    lbTel5.Text = "13"
                    goed2.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This answer matches lbTel1 at 17, lbTel3 at 18 or lbTel5 at 13.
    ''' </summary>
    Private Sub lb17b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb17b.Click
        If lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        Else
            If lbTel3.Text = "18" Then
                lbTel3.Text = "19"
                goed2.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "13" Then
                    lbTel5.Text = "14"
                    goed1.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' lbTel5 at 20 moves to 21 and shows goed3, just as lbTel3 at 20 does in lb14b_Click_1.
    ''' </summary>
    Private Sub lb18b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb18b.Click
        If lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        Else
            If lbTel3.Text = "4" Then
                lbTel3.Text = "5"
                goed2.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "20" Then
                    lbTel5.Text = "21"
                    goed3.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This answer matches lbTel1 at 13, lbTel3 at 14 or lbTel5 at 6; both later branches show
    ''' goed2.
    ''' </summary>
    Private Sub lb19b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb19b.Click
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        Else
            If lbTel3.Text = "14" Then
                lbTel3.Text = "15"
                goed2.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "6" Then
                    lbTel5.Text = "7"
                    goed2.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This answer matches lbTel1 at 18, lbTel3 at 17 or lbTel5 at 19.
    ''' </summary>
    Private Sub lb20b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb20b.Click
        If lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        Else
            If lbTel3.Text = "17" Then
                lbTel3.Text = "18"
                goed1.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "19" Then
                    lbTel5.Text = "20"
                    goed1.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the author panel together with its close button; btSluiten_Click_1 hides both again.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The name is accepted only when tbNaam is not empty and not one of a fixed list of words,
        ' and tbFam is not empty. The words are compared case-sensitively, so spellings not in the
        ' list pass. And does not short-circuit, so every comparison runs.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' On acceptance, lbTel1 gets the text 1+ and lbEv2 greets with the first name; a
            ' rejected entry keeps the name panel open.
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text & " !"

        Else
            ' On rejection, the Raad message and btOK appear; btOK_Click_1 hides them again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' With a first name present, focus moves to tbFam; with an empty first name, focus stays
        ' where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' This opens whatever address is in tbCyrono each time. webstek_Click does the same, so
        ' the two entries behave alike.
        Cyrono.Navigate(tbCyrono.Text)
        ' The stop button and the web panel are shown together, so btCyronoStop_Click can hide
        ' them as a pair.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        ' This only hides the panel and leaves the page loaded in Cyrono. Opening the panel again
        ' navigates afresh.
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click

        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' btAan and btUit swap visibility, and aan and uit switch with them, so after either click
        ' exactly one of each pair is visible.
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
        ' ProcessRapport is a Process component, and Start launches whatever its StartInfo already
        ' holds.
        ProcessRapport.Start()
    End Sub

End Class
