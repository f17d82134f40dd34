' Handles the counting tiles and the side panels. Each tile handler compares lbTel1, lbTel3,
' lbTel5 and lbTel7, in that order, with the text that tile expects. It moves the first match to
' its next text and shows a goed mark with goedx, or shows fout1 and foutx when nothing matches.
' The tiles keep their state in the counter label texts, so a tile click advances a counter only
' when that tile belongs to the counter's current text. btSluit sets lbTel1 to its opening text
' once an acceptable name is entered. The other handlers show or hide panels and buttons, or start
' ProcessRapport.
Imports System.Data.SqlServerCe

Partial Public Class deeltafels_1
    Inherits System.Windows.Forms.Form

#Region "Telling"

    ''' <summary>
    ''' Every tile handler follows this pattern. The If/ElseIf chain stops at the first counter that
    ''' matches, so if lbTel1 and lbTel3 both read "2", only lbTel1 becomes "3". The counters are
    ''' plain label text compared exactly, and on a miss none of them changes.
    ''' </summary>
    Private Sub lb7b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7b.Click

        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "2" Then
            lbTel7.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        Else
            ' A wrong click only shows fout1 and foutx; nothing in this handler hides them or any
            ' goed mark again.
            fout1.Visible = True
            foutx.Visible = True

        End If


    End Sub
    ''' <summary>
    ''' Which of goed1, goed2 or goed3 appears on success is fixed per tile and branch; here every
    ''' branch shows goed2.
    ''' </summary>
    Private Sub lb8b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8b.Click

        If lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "19"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If



    End Sub
    ''' <summary>
    ''' The steps from "10" here and from "20" on lb11b are the only ones in these tiles that show
    ''' goed3.
    ''' </summary>
    Private Sub lb9b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9b.Click

        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "11"
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If


    End Sub
    ''' <summary>
    ''' All four counters expect the same text on this tile, so whichever of lbTel1, lbTel3, lbTel5
    ''' and lbTel7 reads "15" first moves on and goed1 appears.
    ''' </summary>
    Private Sub lb10b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10b.Click

        If lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "16"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If


    End Sub
    Private Sub lb11b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11b.Click
        If lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "20" Then
            lbTel7.Text = "21"
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Unlike most tiles, the expected text differs per counter here: lbTel1 and lbTel3 must read
    ''' "13", lbTel5 "6" and lbTel7 "5". As a result the four counters do not step through the tiles
    ''' in the same order.
    ''' </summary>
    Private Sub lb12b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12b.Click
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "5" Then
            lbTel7.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub
    ''' <summary>
    ''' lbTel1 and lbTel3 step from "3" on this tile, but lbTel5 and lbTel7 step from "13" here;
    ''' their "3" step is on lb14b.
    ''' </summary>
    Private Sub lb13b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13b.Click

        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If


    End Sub
    Private Sub lb14b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14b.Click

        ' "11-" is matched exactly, trailing dash included, and the counter becomes "12" without
        ' the dash; a counter reading "11" does not match.
        If lbTel1.Text = "11-" Then
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "11-" Then
            lbTel3.Text = "12"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "3" Then
            lbTel7.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If


    End Sub
    Private Sub lb15b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15b.Click

        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            ' For the same value "6", lbTel1 shows goed1 but lbTel3 shows goed2, so the success
            ' mark depends on which counter matched as well as on the tile.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "11-" Then
            lbTel5.Text = "12"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "11-" Then
            lbTel7.Text = "12"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If


    End Sub
    Private Sub lb16b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16b.Click

        If lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If


    End Sub
    Private Sub lb17b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb17b.Click

        ' Traced through these tiles, lbTel1 at "1" moves to "2" here, then to "3" on lb7b, "4" on
        ' lb13b and "5" on lb20b.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub
    Private Sub lb18b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb18b.Click

        If lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "1" Then
            lbTel7.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If


    End Sub
    Private Sub lb19b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb19b.Click

        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub
    Private Sub lb20b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb20b.Click

        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

#End Region

#Region "Auteur"
    ''' <summary>
    ''' Shows the author panel together with btSluiten, the button whose handler hides both again.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False

    End Sub

    ''' <summary>
    ''' The name is accepted only when tbNaam is filled, equals none of the listed words, and tbFam
    ''' is filled. And evaluates every comparison rather than stopping early. For example, tbNaam
    ''' "Jan" with an empty tbFam fails and shows Raad with btOK.
    ''' </summary>
    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click

        If tbNaam.Text <> "" And _
           tbNaam.Text <> "zot" And _
           tbNaam.Text <> "gek" And _
           tbNaam.Text <> "ezel" And _
           tbNaam.Text <> "x" And _
           tbNaam.Text <> "nar" And _
           tbNaam.Text <> "domoor" And _
           tbNaam.Text <> "dommerik" And _
           tbNaam.Text <> "Zot" And _
           tbNaam.Text <> "Gek" And _
           tbNaam.Text <> "Ezel" And _
           tbNaam.Text <> "Nar" And _
           tbNaam.Text <> "Domoor" And _
           tbNaam.Text <> "Dommerik" And _
           tbNaam.Text <> "xxx" And _
           tbNaam.Text <> "clown" And _
           tbNaam.Text <> "Clown" And _
           tbNaam.Text <> "kwibus" And _
           tbNaam.Text <> "Kwibus" And _
           tbNaam.Text <> "aap" And _
           tbNaam.Text <> "Aap" And _
           tbNaam.Text <> "kalf" And _
           tbNaam.Text <> "Kalf" And _
           tbNaam.Text <> "koe" And _
           tbNaam.Text <> "Koe" And _
           tbNaam.Text <> "geit" And _
           tbFam.Text <> "" Then
            ' On acceptance the name panel closes, lbTel1 gets its opening text "1+" and lbEv2
            ' greets with the first name, e.g. "Jan !".
            btSluit.Visible = False
            naampanel.Visible = False
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text + " !"

        Else
            btOK.Visible = True
            Raad.Visible = True

        End If

    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus goes to tbFam only when tbNaam holds text, even if that text was one of the
        ' rejected words.
        If tbNaam.Text <> "" Then tbFam.Focus()

    End Sub

#End Region

#Region "Cyrono"
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The address is whatever text tbCyrono holds at the moment of the click. Navigate
        ' returns before the page has loaded, so the panel appears while loading is still going
        ' on. webstek_Click repeats these same three steps, so the two handlers need to be kept in
        ' step.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True

    End Sub
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        ' This only hides the panel and the button. Cyrono is not told to stop or to leave its
        ' page.
        btCyronoStop.Visible = False
        webpanel.Visible = False

    End Sub
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

#End Region

    ''' <summary>
    ''' btAan and btUit work as a toggle: each click swaps which button of the pair is visible and
    ''' which of uit and aan is visible.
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

        ' Every click calls Start again; nothing here checks whether an earlier run is still
        ' going.
        ProcessRapport.Start()

    End Sub


End Class
