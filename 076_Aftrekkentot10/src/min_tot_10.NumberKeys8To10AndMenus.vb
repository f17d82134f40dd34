' Handles the answer keys 8, 9 and 10 and the form's menu, panel and sound buttons. Each answer
' key tests step counters kept as label text (lbTel1 to lbTel6) in a fixed order. The first
' counter holding an expected value is advanced, the digit is written into the matching answer box
' and the goed marks are shown. When nothing matches, the fout marks are shown and no counter
' moves. Accepting a name in the name panel resets all counters before the first exercise panel
' opens. The aan label's visibility decides whether a correct key plays a sound.
Partial Public Class min_tot_10
    Inherits System.Windows.Forms.Form

#Region "score"

    ''' <summary>
    ''' The ElseIf order matters: only the first matching counter advances, so lbTel1 is served
    ''' before lbTel2 and so on. For example, lbTel1 "41" becomes "43", skipping 42, and aftrektal1
    ''' shows "8".
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik8.Click
        If lbTel1.Text = "41" Then
            lbTel1.Text = "43"
            aftrektal1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            aftrektal2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            get1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            get3.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            get1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            get3.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            get2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            get4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            ' The counter jumps from 35 to 40 here, so values 36 to 39 never match any branch in
            ' this file.
            lbTel2.Text = "40"
            verschil.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            lbAftrektal1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            lbAftrektal2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            lbSom2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            lbAftrektal1.Text = "8"
            goed1.Visible = True
        ElseIf lbTel4.Text = "66" Then
            lbTel4.Text = "67"
            lbVerschil2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "67" Then
            lbTel4.Text = "68"
            aftrektal1b.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            ' The counter jumps from 72 to 80.
            lbTel4.Text = "80"
            som1b.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            term3.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "6"
            somy.Text = "8"
            E5.Text = "8"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            somy.Text = "8"
            E6.Text = "8"
            goed0.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' A wrong key has left the Sub above, so the sound plays for a matched key whenever aan is
        ' visible.
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
    End Sub

    ''' <summary>
    ''' Only lbTel2 and lbTel4 are tested, so pressing 9 while another counter is active always
    ''' lands in the wrong-answer branch.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            get1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            get3.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            get1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            get3.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            lbAftrektal1.Text = "9"
            goed1.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            lbVerschil2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            aftrektal1b.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            ' As with key 8 at step 72, the counter jumps from 12 to 20 after the last box of this
            ' exercise is filled.
            lbTel4.Text = "20"
            som1b.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
    End Sub

    ''' <summary>
    ''' lbTel1 "21" and "22" are consecutive matches, so two clicks of 10 in a row fill som1 and
    ''' then aftrektal1.
    ''' </summary>
    Private Sub Klik10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik10.Click
        If lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            som1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            aftrektal1.Text = "10"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            get1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            get3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            get1.Text = "10"
            goed1.Visible = True
            ' This is the only branch in the file that also hides goed2.
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            get3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            lbAftrektal1.Text = "10"
            goed1.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            lbAftrektal2.Text = "10"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "49"
            lbSom2.Text = "10"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            lbAftrektal1.Text = "10"
            goed1.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            lbVerschil2.Text = "10"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48"
            aftrektal1b.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "60"
            som1b.Text = "10"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "53" Then
            lbTel5.Text = "54"
            term3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            term3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
    End Sub

#End Region

#Region "Auteur"

    ''' <summary>
    ''' Opens the author panel together with its close button; btSluiten_Click_1 hides both again.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

#End Region

#Region "Naam"

    Private Sub btSluit_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' A name is accepted only when tbNaam is neither empty nor one of the listed words and
        ' tbFam is not empty. The comparisons are case-sensitive, so only the spellings written
        ' here are refused; for "geit" only the lower-case form is refused. Because And is used
        ' rather than AndAlso, every comparison is evaluated.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel01.Visible = True
            ' These counter values start the session: lbTel1 at "1" and every other counter at
            ' "0", so the answer keys first follow lbTel1's sequence.
            lbTel.Text = "0"
            lbTel1.Text = "1"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbTel5.Text = "0"
            lbTel6.Text = "0"

            lbEv2.Text = tbNaam.Text + " !"

        Else
            ' On a refused name, the naming panel stays open and the Raad message is shown with
            ' its OK button.
            btOK.Visible = True
            Raad.Visible = True

        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the family-name box only when a first name has already been typed.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

#End Region

#Region "Cyrono"

    Private Sub mnWebstek_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The address is read from tbCyrono at each click, so changing that box changes where
        ' both menu items go.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True

    End Sub

    Private Sub btCyronoStop_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' Does the same as mnWebstek_Click, so both menu entries open the web panel at the same
    ''' address.
    ''' </summary>
    Private Sub auteur2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles auteur2.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True

    End Sub

#End Region

#Region "Audiosysteem"
    ''' <summary>
    ''' Hiding aan turns the correct-answer sound off, because the key handlers play goed1.wav only
    ''' while aan is visible.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False

    End Sub

    ''' <summary>
    ''' Making aan visible again re-enables the sound on correct keys, and the button pair swaps
    ''' back.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True

    End Sub
#End Region

#Region "Rapport"
    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Starts the process component as it is configured on the form; no report data is passed
        ' from this handler.
        ProcessRapport.Start()

    End Sub
#End Region

End Class
