' The digit-9 key and the form's menu and panel buttons. Klik9 reads step counters kept as text in
' labels lbTel1 to lbTel6. When a counter is at a step that expects a 9, it advances the counter,
' writes "9" into that step's answer field and shows the matching check marks and coloured
' counters. Any other state is treated as a wrong answer. The remaining handlers swap panels in
' and out of view: the author panel, the name check that starts the exercise by setting lbTel1 to
' "1+", the web panel, and the sound switch. The sound switch works only through the visibility of
' the aan label, which Klik9 reads before it plays a sound.
Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The ElseIf chain tests lbTel1 first and lbTel6 last, and only the first matching branch
    ''' runs. If two labels both hold a listed value, the earlier label wins. For example, when
    ''' lbTel1 is "52" it becomes "53", AE shows "9" and six purple blocks appear.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            AE.Text = "9"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True
            paars6.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            aftrektal.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            AE.Text = "9"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True
            paars6.Visible = True
            paars7.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85"
            aftrektal.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            AE.Text = "9"
            goed2a.Visible = True
            blauw1.Visible = True
            blauw2.Visible = True
            blauw3.Visible = True
            blauw4.Visible = True
            blauw5.Visible = True
            blauw6.Visible = True
            blauw7.Visible = True
            blauw8.Visible = True
            blauw9.Visible = True
            blauw10.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True
            paars6.Visible = True
        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "58"
            aftrektal.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            AE.Text = "9"
            goed2a.Visible = True
            blauw1.Visible = True
            blauw2.Visible = True
            blauw3.Visible = True
            blauw4.Visible = True
            blauw5.Visible = True
            blauw6.Visible = True
            blauw7.Visible = True
            blauw8.Visible = True
            blauw9.Visible = True
            blauw10.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True
            paars6.Visible = True
            paars7.Visible = True
        ElseIf lbTel2.Text = "87" Then
            lbTel2.Text = "88"
            aftrektal.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            AE.Text = "9"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True
            paars6.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            aftrektal.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            AE.Text = "9"
            goed2a.Visible = True
            blauw1.Visible = True
            blauw2.Visible = True
            blauw3.Visible = True
            blauw4.Visible = True
            blauw5.Visible = True
            blauw6.Visible = True
            blauw7.Visible = True
            blauw8.Visible = True
            blauw9.Visible = True
            blauw10.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "58"
            aftrektal.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "58"
            aftrektal.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            spl72.Visible = False
            splits0a.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            aftrektal2a.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            verschil2b1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            aftrektal2a.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "141" Then
            lbTel6.Text = "142"
            aftrektal1b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "145" Then
            lbTel6.Text = "146"
            aftrektalE2b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "151" Then
            lbTel6.Text = "152"
            aftrektal1b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "155" Then
            lbTel6.Text = "156"
            aftrektalE2b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "211" Then
            lbTel6.Text = "212"
            aftrektal1b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "215" Then
            lbTel6.Text = "216"
            aftrektalE2b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "221" Then
            lbTel6.Text = "222"
            aftrektal1b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "225" Then
            lbTel6.Text = "226"
            aftrektalE2b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "251" Then
            lbTel6.Text = "252"
            aftrektal1b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "255" Then
            lbTel6.Text = "256"
            aftrektalE2b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "261" Then
            lbTel6.Text = "262"
            aftrektal1b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "265" Then
            lbTel6.Text = "266"
            aftrektalE2b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "271" Then
            lbTel6.Text = "272"
            aftrektal1b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "275" Then
            lbTel6.Text = "276"
            aftrektalE2b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "281" Then
            lbTel6.Text = "282"
            aftrektal1b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "285" Then
            lbTel6.Text = "286"
            aftrektalE2b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "351" Then
            lbTel6.Text = "352"
            aftrektal1b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "355" Then
            lbTel6.Text = "356"
            aftrektalE2b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "381" Then
            lbTel6.Text = "382"
            aftrektal1b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "385" Then
            lbTel6.Text = "386"
            aftrektalE2b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "391" Then
            lbTel6.Text = "392"
            aftrektal1b.Text = "9"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "395" Then
            lbTel6.Text = "396"
            aftrektalE2b.Text = "9"
            goed1c.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The aan label acts as the sound switch: btUit makes it visible (sound on) and btAan
        ' hides it (sound off). Setting URL on the player starts the file playing.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

    ''' <summary>
    ''' The author panel and punten are never shown together. btSluiten reverses exactly these three
    ''' settings.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
        punten.Visible = False
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
        punten.Visible = True
    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The rejected names are compared exactly and with case, so only the spellings listed here
        ' are refused; "GEK" or "gek " would pass. A surname in tbFam is also required. VB's And
        ' evaluates every comparison, which costs nothing here because none of them has side
        ' effects.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" _
            And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" _
            And tbNaam.Text <> "xxx" _
            And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" _
            And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" _
            And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" _
            And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel01.Visible = True
            ' Setting lbTel1 to "1+" starts the step sequence that the digit-key handlers advance.
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text + " !"
            Ev2.Text = tbNaam.Text + " !"
        Else
            ' A refused or empty name leaves the name panel open and shows the Raad message with
            ' btOK to dismiss it.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the surname box only if a first name is already there. Otherwise it stays
        ' where it was, so the user fills in tbNaam first.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Loads whatever address tbCyrono holds into the browser and hides punten while the web panel
    ''' is shown. webstek_Click does exactly the same.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
        punten.Visible = False
    End Sub

    ''' <summary>
    ''' Closes the web panel and brings punten back. Nothing here navigates Cyrono away from the
    ''' loaded page.
    ''' </summary>
    Private Sub btCyronoStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        punten.Visible = True
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
        punten.Visible = False
    End Sub

    ''' <summary>
    ''' Hiding aan turns the sound off for Klik9; btAan and btUit swap places so only the opposite
    ''' action is on offer.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    ''' <summary>
    ''' Showing aan again lets Klik9 play the correct-answer sound.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    ''' <summary>
    ''' Starts ProcessRapport and returns at once. Nothing here waits for the process to finish or
    ''' checks how it went.
    ''' </summary>
    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub
End Class
