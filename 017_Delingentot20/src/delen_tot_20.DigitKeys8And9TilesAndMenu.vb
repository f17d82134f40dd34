' Handles the keys of a step-by-step division exercise, plus the menu and panel buttons. Progress
' is kept in the text of the counter labels lbTel1 to lbTel8. Each key handler walks an ElseIf
' chain of counter values, and the first counter that sits at a step expecting this key is
' advanced, sometimes writing the digit into that step's field. A match shows goedx with one of
' goed1, goed2 or goed3, and plays a sound while aan is visible. No match shows fout1 and foutx
' and returns, leaving every counter unchanged so the same step waits for the right key.
Partial Public Class delen_tot_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The ElseIf order decides which exercise takes the press when several counters could match:
    ''' lbTel1 is tested first, then lbTel2, lbTel3, lbTel5, lbTel7 and lbTel8, and only the first
    ''' match advances.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        If lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            prod1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            deeltal1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            prod1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            deeltal1be.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            deeltal0ce.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            deeltal1ce.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            deeltal2ce.Text = "8"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            deeltal1ee.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "9"
            prod1ee.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            deeltal2ee.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "21"
            prod2ee.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            deeltal3ee.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "29"
            prod3ee.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "30" Then
            lbTel5.Text = "31"
            deeltal4ee.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "41"
            prod4ee.Text = "8"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "211" Then
            lbTel7.Text = "221"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "321" Then
            lbTel7.Text = "331"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "4" Then
            lbTel8.Text = "5"
            verschil1c.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "31" Then
            lbTel8.Text = "32"
            verschil1c.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' aan being visible is the sound-on flag that btAan and btUit toggle; a wrong press has
        ' left before this. The wav path is fixed, so the file must exist at that location.
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        ' The 9 key matches at "111" and again at "121", so two 9 presses in a row take lbTel7
        ' from "111" to "131".
        If lbTel7.Text = "111" Then
            lbTel7.Text = "121"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "121" Then
            lbTel7.Text = "131"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "311" Then
            lbTel7.Text = "321"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "13" Then
            lbTel8.Text = "14"
            verschil1c.Text = "9"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "26" Then
            lbTel8.Text = "27"
            verschil1c.Text = "9"
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub
    ''' <summary>
    ''' No step accepts the minus or division key, so every press only shows the wrong-answer marks.
    ''' No counter changes and no sound plays.
    ''' </summary>
    Private Sub min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles min.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub deel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deel.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Tiles l1 to l16 all drive lbTel6 forward by one, and each tile accepts only the values it
    ''' lists. Read together, the handlers fix the tile order: from "1", l4 gives "2", then l13
    ''' gives "3", l8 gives "4", l1 gives "5" and l6 gives "6". These tile handlers write no digit
    ''' into any field; progress shows only through the counter and the marks.
    ''' </summary>
    Private Sub l1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l1.Click
        If lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "24"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l2.Click
        If lbTel6.Text = "9" Then
            lbTel6.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "27"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l3.Click
        If lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "29"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l4.Click
        If lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "19"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l5.Click
        If lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l6.Click
        If lbTel6.Text = "5" Then
            lbTel6.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "30" Then
            lbTel6.Text = "31"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l7.Click
        If lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l8.Click
        If lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "20"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l9.Click
        If lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "25"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l10.Click
        If lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "21"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub
    Private Sub l11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l11.Click
        If lbTel6.Text = "10" Then
            lbTel6.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" Then
            lbTel6.Text = "26"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l12.Click
        If lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "28"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l13.Click
        If lbTel6.Text = "2" Then
            lbTel6.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16-" Then
            lbTel6.Text = "17"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    ''' <summary>
    ''' l14 and l15 each accept a single lbTel6 value, "13" and "17", while most other tiles list
    ''' two values, one from each half of the sequence.
    ''' </summary>
    Private Sub l14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l14.Click
        If lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l15.Click
        If lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub l16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l16.Click
        If lbTel6.Text = "8" Then
            lbTel6.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "29" Then
            lbTel6.Text = "30"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    ''' <summary>
    ''' The author panel and its close button are always shown and hidden together, here and in
    ''' btSluiten_Click.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The entry is accepted only when tbNaam is not empty and not one of the listed words, and
        ' tbFam is not empty. The comparisons are case-sensitive, so each word is listed in lower
        ' case and with a capital, and any other spelling passes.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbNaam.Text <> "Geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' lbTel1 is set to "1+" only here, after an accepted name. The greeting goes to both
            ' lbEv2 and Ev2 with " !" appended, so tbNaam "Tom" gives "Tom !".
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text & " !"
            Ev2.Text = tbNaam.Text & " !"

        Else
            ' A rejected entry leaves naampanel open and shows the Raad hint together with btOK.
            ' btOK_Click_1 hides both again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to tbFam only when tbNaam has text. With an empty tbNaam, focus stays where
        ' it is.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

    ''' <summary>
    ''' This does the same as webstek_Click, and the two handlers must stay alike. The address comes
    ''' from the text of tbCyrono, so the site is changed there.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Only hides the panel and its button; the next mnWebstek or webstek click calls Navigate
    ''' again with tbCyrono.Text.
    ''' </summary>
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
    ''' After either btAan_Click or btUit_Click, exactly one of aan and uit and exactly one of btAan
    ''' and btUit is visible. Hiding aan here turns the sound off for all key handlers, because they
    ''' play the wav only while aan.Visible is True.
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

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub


End Class
