' Reacts to the 8, 9 and 0 digit buttons and to several menu and panel buttons on the form. Each
' digit handler treats the step labels lbTel2, lbTel3, lbTel4, lbTel5 and lbTel7 as string-valued
' state: the first label in that fixed order whose text equals a listed step moves to its next
' step, the digit goes into one answer label, and goedx plus one tick marker are shown. A press
' that matches no step shows every fout marker and leaves all step labels unchanged, so the same
' step keeps waiting. The other handlers toggle panels, check the name entry, open the browser
' panel and start a report process.
Partial Class TEplusT
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The ElseIf chain turns the label order into a priority: lbTel3 is examined only when lbTel2
    ''' holds none of its listed steps, and so on down to lbTel7. If lbTel2 is "4" and lbTel5 is
    ''' also "4", only lbTel2 advances to "5" and somE2 gets the 8, while lbTel5 stays at "4".
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click


        ' Steps are compared as exact strings, so "2" matches but "02" does not. A match both
        ' records the digit and advances the step, and the tick marker shown (goed1b, goed2b or
        ' goed3b) varies per step.
        If lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            somE1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            somE2.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            somE3.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            somT1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            somT2.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "39" Then
            lbTel2.Text = "40"
            somT3.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            somE1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            somE2.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            somE3.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            somT1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            somT2.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "79" Then
            lbTel2.Text = "80"
            somT3.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            somT1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            somT2.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "99" Then
            lbTel2.Text = "100"
            somT3.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            somtien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            somtien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "96" Then
            lbTel3.Text = "100"
            someen1.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            somT3d.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            somT4d.Text = "8"
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            somE1d.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            somE2d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
            somT3d.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "40" Then
            lbTel4.Text = "41"
            somT4d.Text = "8"
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43"
            somE1d.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46"
            somE2d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            somE1d.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            somE2d.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            somT3d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            somT4d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            somE1d.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            somE2d.Text = "8"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            somT3d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "37" Then
            lbTel5.Text = "38"
            somT4d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            somT3d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "47" Then
            lbTel5.Text = "48"
            somT4d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "8-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "12-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22" Then
            lbTel7.Text = "22-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "32" Then
            lbTel7.Text = "32-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "38" Then
            lbTel7.Text = "38-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True


        ElseIf lbTel7.Text = "19-" Then
            lbTel7.Text = "20"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "21-" Then
            lbTel7.Text = "22"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "23-" Then
            lbTel7.Text = "24"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "33-" Then
            lbTel7.Text = "34"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "38-" Then
            lbTel7.Text = "39"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True

        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True


        End If
    End Sub
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click

        ' Uses the same priority order and the same two-phase lbTel7 scheme as Klik8_Click, with 9
        ' as the accepted digit and its own list of steps.
        If lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            somE1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            somE2.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            somE3.Text = "9"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "21"
            someen1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            somtien1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" Then
            lbTel3.Text = "61"
            someen1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            somE1d.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            somE2d.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            somT3d.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            somT4d.Text = "9"
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            somE1d.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            somE2d.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            somE1d.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            somE2d.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            somT3d.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "50" Then
            lbTel4.Text = "100"
            somT4d.Text = "9"
            goed3d.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            somE1d.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            somE2d.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "43"
            somE1d.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "45"
            somE2d.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True


        ElseIf lbTel7.Text = "4" Then
            lbTel7.Text = "4-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "16-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" Then
            lbTel7.Text = "20-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "30" Then
            lbTel7.Text = "30-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "34" Then
            lbTel7.Text = "34-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "40" Then
            lbTel7.Text = "40-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "3-" Then
            lbTel7.Text = "4"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11-" Then
            lbTel7.Text = "12"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "27-" Then
            lbTel7.Text = "28"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "29-" Then
            lbTel7.Text = "30"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "31-" Then
            lbTel7.Text = "32"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "35-" Then
            lbTel7.Text = "36"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "37-" Then
            lbTel7.Text = "38"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "39-" Then
            lbTel7.Text = "40"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True


        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True


        End If
    End Sub
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click

        ' Only lbTel2 and lbTel3 are tested here. Whenever both hold none of their listed steps, a
        ' press of 0 reaches the Else branch regardless of lbTel4, lbTel5 and lbTel7. The 0 goes
        ' into E3 or een2, labels the 8 and 9 handlers never write.
        If lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            E3.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "37"
            E3.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "57"
            E3.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "76" Then
            lbTel2.Text = "77"
            E3.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "96" Then
            lbTel2.Text = "97"
            E3.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            een2.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            een2.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            een2.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            een2.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "85"
            een2.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True


        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Shows auteurspanel together with btSluiten, whose handler hides both again.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True

    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    ''' <summary>
    ''' The entry is accepted only when tbNaam is filled, is none of the listed words, and tbFam is
    ''' filled. On success the name panel closes, and any refusal shows Raad and btOK instead,
    ''' leaving the panel open.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Lower-case and capitalised forms are listed as separate comparisons, such as "zot" and
        ' "Zot". A blank tbFam fails the whole condition even when the first name is valid.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            lbTel1.Text = "1+"
            ' The greeting is the first name followed by a space and "!".
            lbEv2.Text = tbNaam.Text + " !"
        Else : btOK.Visible = True
            Raad.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Dismisses Raad and btOK. Focus moves to tbFam only when tbNaam holds text; otherwise it
    ''' stays where it was.
    ''' </summary>
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The browser control loads whatever address is currently in tbCyrono. webstek_Click does
        ' the same thing, so a change here belongs in both.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True

    End Sub

    ''' <summary>
    ''' Only the panel and this button are hidden, and nothing is called on Cyrono.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit swap visibility along with the uit/aan pair. If exactly one of each pair
    ''' starts visible, that stays true after every click of either button.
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

    ''' <summary>
    ''' Starts the ProcessRapport component with whatever StartInfo it carries. Process.Start throws
    ''' InvalidOperationException when no file name is set, and that exception is not caught here.
    ''' </summary>
    Private Sub Rapport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Rapport.Click
        ProcessRapport.Start()


    End Sub
End Class
