' Handles answer buttons 9 to 12, the menus that start a series, name entry, the author and web
' panels, the sound toggle and exiting. An answer button never redraws anything itself: on a right
' answer it moves the active series counter (lbTel1, lbTel3, lbTel4 or lbTel5) one step and makes
' a goed flag and goedx visible. On a wrong answer it shows the fout flags and foutx instead.
' Timer100_Tick reads those flags and counters on its next tick to update the rows, factors,
' messages, sound and score. The menus only write "1+" into one counter; the tick then performs
' the reset and the start.
Partial Public Class gelijke_producten
    Inherits System.Windows.Forms.Form

    ' The answer buttons 9, 10, 11 and 12 follow the scheme of Klik0 to Klik8.
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        ' The order of the checks matters only between counters. Starting a series from a menu
        ' sets every other counter to "0", and no branch here matches "0", so only the active
        ' series can match. For example, series 1 labels this button "24", so the step goes from 9
        ' to 10, and the tick then reveals lb9 "4 x 6 = 24".
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            ' goed1 and goed2 alternate between steps. The tick shows raad1 for level 1 and raad2
            ' for levels 2 and 3.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            ' Series 3 example: the step goes from 51 to 52, and on the next tick fac2c becomes
            ' "9", the label this button carries outside series 1.
            lbTel3.Text = "52"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "83" Then
            lbTel4.Text = "84"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            ' Series 5 keeps the reset labels, so this button reads "9". Step 24 reveals "2 x 9 =
            ' 18" in lb5.
            lbTel5.Text = "24"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' A wrong answer leaves the counter unchanged, so the same question stays on screen.
            ' All three fout flags are raised; the tick then hides fout1 whenever fout1a or fout1b
            ' is visible, so their messages take precedence, while foutx makes the wrong answer
            ' count once.
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub klik10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik10.Click
        ' In series 1 this button reads "30". Step 29 to 30 reveals "3 x 10 = 30" in lb9.
        If lbTel1.Text = "29" Then
            lbTel1.Text = "30"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "30" Then
            lbTel1.Text = "31"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            ' Series 3 starts at step 1 with "?" in fac2c. Answering 10 moves to step 2, and the
            ' tick writes "10" into that slot.
            lbTel3.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "29"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "37-" Then
            lbTel5.Text = "38"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "43"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub klik11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik11.Click
        If lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "39"
            ' goed3 gets the same raad2 text as goed2 in the tick.
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub klik12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik12.Click
        If lbTel1.Text = "49" Then
            lbTel1.Text = "50"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "50" Then
            lbTel1.Text = "51"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            ' Jumping from 52 to 61 skips steps 53 to 60, which match no row in the tick. Step 61
            ' reveals "8 x 5 = 40" in lb12, matching this button's series 1 label "40".
            lbTel1.Text = "61"
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' "1+" is consumed on the next Timer100 tick, which runs the common reset and then the
        ' series 1 start. Setting the other counters to "0" keeps their answer branches inert.
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
    End Sub

    ''' <summary>
    ''' End terminates the application at once, without raising the form's closing events.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Every comparison is an exact, case-sensitive string match. Entry succeeds only when the
        ' first name is non-empty and not one of the listed words, and tbFam is non-empty. Success
        ' hides the name panel and writes "1+" so series 1 starts on the next tick. Otherwise btOK
        ' and Raad are shown.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text + " " + "!"
        Else
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' When the first name is still empty, focus is left alone, because each Timer100 tick
        ' pulls focus back to tbNaam anyway.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click, auteur2.Click
        ' Both the menu item and auteur2 open the web panel, which navigates to whatever address
        ' tbCyrono holds.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' aan being visible is the sound-on state checked by the tick before it plays a wav, so
        ' this button switches sound off. Any series start switches it back on.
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
