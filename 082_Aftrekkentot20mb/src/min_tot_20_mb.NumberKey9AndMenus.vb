' Handles a press of the 9 key in a subtraction exercise, together with the form's menus and small
' panels. The key handler reads the step counters lbTel1 to lbTel7 in that order, and the first
' one that holds a listed value decides the outcome. In that case the digit is written into an
' answer field, the counter moves on and check marks appear, or, for some lbTel5 states, a hint is
' shown. Otherwise all error marks appear. The sound toggle buttons and the name check on btSluit
' set the state that the key handler later reads.
Imports System.Data.SqlServerCe
Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is one ElseIf chain, so at most one branch runs per press. If lbTel1 is 23 and lbTel2
    ''' is also 23, only lbTel1 moves to 24. tellersVoor records the counters so that a right answer
    ''' can be detected afterwards.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        Dim tellersVoor As String = Tellerstand()
        If lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            aftrekker.Text = "9"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            aftrekker.Text = "9"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "59" Then
            lbTel1.Text = "61"
            verschil.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "69" Then
            lbTel1.Text = "71"
            verschil.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "89" Then
            lbTel1.Text = "91"
            verschil.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True



        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "11"
            verschil.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            term1.Text = "9"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            aftrekker.Text = "9"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            aftrekker.Text = "9"
            goed2a.Visible = True


        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            aftrekker.Text = "9"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            aftrekker.Text = "9"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "49" Then
            lbTel3.Text = "51"
            verschil.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "99" Then
            lbTel3.Text = "101"
            verschil.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "21"
            verschil1d1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "86" Then
            lbTel4.Text = "91"
            verschil1d1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            verschil1b.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" Then
            lbTel5.Text = "31"
            verschil2b.Text = "9"
            goed3b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "1" And tot10b.Text = "?" Or _
       lbTel5.Text = "11" And tot10b.Text = "?" Or _
       lbTel5.Text = "21" And tot10b.Text = "?" Or _
       lbTel5.Text = "31" And tot10b.Text = "?" Or _
       lbTel5.Text = "41" And tot10b.Text = "?" Or _
       lbTel5.Text = "51" And tot10b.Text = "?" Or _
       lbTel5.Text = "61" And tot10b.Text = "?" Or _
       lbTel5.Text = "71" And tot10b.Text = "?" Or _
       lbTel5.Text = "81" And tot10b.Text = "?" Or _
       lbTel5.Text = "91" And tot10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "Ik doe af tot 10 !"
            foutx.Visible = True

        ElseIf lbTel5.Text = "3" And tienTx.Text = "?" Or _
    lbTel5.Text = "13" And tienTx.Text = "?" Or _
    lbTel5.Text = "23" And tienTx.Text = "?" Or _
    lbTel5.Text = "33" And tienTx.Text = "?" Or _
    lbTel5.Text = "43" And tienTx.Text = "?" Or _
    lbTel5.Text = "53" And tienTx.Text = "?" Or _
    lbTel5.Text = "63" And tienTx.Text = "?" Or _
    lbTel5.Text = "73" And tienTx.Text = "?" Or _
    lbTel5.Text = "83" And tienTx.Text = "?" Or _
    lbTel5.Text = "93" And tienTx.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "Ga verder met  10 !"
            foutx.Visible = True


        ElseIf lbTel5.Text = "4" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "5  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "9  is  5  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "24" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "8  is  7  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "34" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "7  is  1  en  ?"
            foutx.Visible = True

        ElseIf lbTel5.Text = "44" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "8  is  6  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "54" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "7  is  3  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "64" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "5  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "74" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "6  is  4  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "84" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "8  is  2  en  ?"
            foutx.Visible = True

        ElseIf lbTel5.Text = "94" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "9  is  1  en  ?"
            foutx.Visible = True


        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "5"
            verschil2c.Text = "9"
            v1.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "78" Then
            lbTel6.Text = "80"
            verschil2c.Text = "9"
            v16.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "93" Then
            lbTel6.Text = "95"
            verschil2c.Text = "9"
            v19.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "98" Then
            lbTel6.Text = "100"
            verschil2c.Text = "9"
            v20.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "103" Then
            lbTel6.Text = "105"
            verschil2c.Text = "9"
            v21.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "108" Then
            lbTel6.Text = "110"
            verschil2c.Text = "9"
            v22.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "138" Then
            lbTel6.Text = "140"
            verschil2c.Text = "9"
            v28.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "183" Then
            lbTel6.Text = "185"
            verschil2c.Text = "9"
            v37.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "188" Then
            lbTel6.Text = "190"
            verschil2c.Text = "9"
            v38.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True


        ElseIf lbTel7.Text = "1" Then
            lbTel7.Text = "2"
            verschil3d.Text = "9"
            v1.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "17"
            verschil3d.Text = "9"
            v16.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "20"
            verschil3d.Text = "9"
            v19.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" Then
            lbTel7.Text = "21"
            verschil3d.Text = "9"
            v20.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "21" Then
            lbTel7.Text = "22"
            verschil3d.Text = "9"
            v21.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22" Then
            lbTel7.Text = "23"
            verschil3d.Text = "9"
            v22.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "28" Then
            lbTel7.Text = "29"
            verschil3d.Text = "9"
            v28.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "37" Then
            lbTel7.Text = "38"
            verschil3d.Text = "9"
            v37.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "38" Then
            lbTel7.Text = "39"
            verschil3d.Text = "9"
            v38.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            'fout ingave
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
        ' aan.Visible is the only sound flag; btAan and btUit toggle it. The file is played only
        ' after a right answer, which moves a counter on.
        If aan.Visible = True And Tellerstand() <> tellersVoor Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub
   
    ''' <summary>
    ''' Opens the author panel together with its close button; btSluiten_Click hides both again.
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
    ''' The name is accepted only when tbNaam is non-empty and differs from each listed word, and
    ''' tbFam is non-empty. On success the name panel goes away and the score panel appears. lbTel1
    ''' is set to 1+, which none of the lbTel1 tests in Klik9_Click match, and the name is shown
    ''' with an exclamation mark in two labels.
    ''' </summary>
    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            punten.Visible = True
            btSluit.Visible = False
            naampanel.Visible = False
            lbTel1.Text = "1+"

            lbEv2.Text = tbNaam.Text & " !"
            Ev2.Text = tbNaam.Text & " !"
        Else
            btOK.Visible = True
            Raad.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Dismisses the message. Focus moves to tbFam whenever tbNaam has any text, even a rejected
    ''' word.
    ''' </summary>
    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click

        ' The address comes from tbCyrono's text, and the menu item and webstek button do the
        ' same thing. Closing the panel only hides it; the browser is not stopped or cleared.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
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
    ''' btAan hides aan, which turns sound off for Klik9_Click, and swaps the visible button so that
    ''' btUit can turn it back on.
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
    ''' Starts the ProcessRapport component with its configured start settings; no arguments are
    ''' passed here.
    ''' </summary>
    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub

End Class
