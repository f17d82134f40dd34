' Handles the digit key 9 and the menu and panel buttons of a form whose state lives in its label
' texts. Klik9_Click reads the step labels lbTel1, lbTel2 and lbTel4, plus the "?" placeholders,
' to decide what a press of 9 means at the current step. A press can advance a step code and write
' 9 into a term label with a right mark, show a hint in lbRaad5 with wrong marks, or show only
' wrong marks. The success sound depends on the aan picture that btAan and btUit toggle. The other
' handlers show and hide the author, name and web panels and start the report process.
Partial Public Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        ' Captured before any branch runs, so the check after the chain can tell whether this
        ' click changed what TellersStand reports.
        Dim oudeTellers As String = TellersStand()

        ' Branches are tested top to bottom and only the first match runs, so one click moves one
        ' step. With lbTel1 at "51", a click sets "52" and fills lbTerm1; only a second click
        ' reaches the "52" branch, which sets "53" and fills lbTerm2.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            lbTerm1.Text = "9"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True

        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            lbTerm1.Text = "9"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True
            Geel8.Visible = True
            Geel9.Visible = True
        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            lbTerm1.Text = "9"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True

        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            lbTerm2.Text = "9"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            lbTerm2.Text = "9"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            lbTerm2.Text = "9"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            lbTerm2.Text = "9"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            lbTerm2.Text = "9"
            goed2a.Visible = True

        ElseIf lbTel4.Text = "2" And lTot10.Text = "?" Or
            lbTel4.Text = "12" And lTot10.Text = "?" Or
            lbTel4.Text = "22" And lTot10.Text = "?" Or
            lbTel4.Text = "32" And lTot10.Text = "?" Or
            lbTel4.Text = "42" And lTot10.Text = "?" Or
            lbTel4.Text = "52" And lTot10.Text = "?" Or
            lbTel4.Text = "62" And lTot10.Text = "?" Or
            lbTel4.Text = "72" And lTot10.Text = "?" Or
            lbTel4.Text = "82" And lTot10.Text = "?" Or
            lbTel4.Text = "92" And lTot10.Text = "?" Then
            ' Because And binds tighter than Or, each line of the condition pairs one lbTel4 value
            ' with its "?" test. Hint branches change no step label, so the success sound after
            ' the chain stays silent.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ik doe bij tot 10 !"
            foutx.Visible = True

        ElseIf lbTel4.Text = "4" And lTiental2.Text = "?" Or
            lbTel4.Text = "14" And lTiental2.Text = "?" Or
            lbTel4.Text = "24" And lTiental2.Text = "?" Or
            lbTel4.Text = "34" And lTiental2.Text = "?" Or
            lbTel4.Text = "44" And lTiental2.Text = "?" Or
            lbTel4.Text = "54" And lTiental2.Text = "?" Or
            lbTel4.Text = "64" And lTiental2.Text = "?" Or
            lbTel4.Text = "74" And lTiental2.Text = "?" Or
            lbTel4.Text = "84" And lTiental2.Text = "?" Or
            lbTel4.Text = "94" And lTiental2.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ga verder met  10 !"
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" And lBij10.Text = "?" Then
            ' Each lbTel4 value ending in 5 has its own hint text, shown only while lBij10 still
            ' holds "?".
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  3  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "25" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "35" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  3  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "45" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "55" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "9  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "65" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "3  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "75" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  3  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "85" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  5  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "95" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  1  en  ?"
            foutx.Visible = True
        Else
            ' Any state not matched above counts 9 as a wrong key: all three fout marks and foutx
            ' show, with no hint.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
        ' This runs only when a step code moved on, so never after hints and wrong answers. Sound
        ' is on while the picture aan is visible: btUit shows it and btAan hides it.
        If aan.Visible = True AndAlso TellersStand() <> oudeTellers Then
            ' Only the success sound is set in this method; wrong answers and hints set no URL.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"

        End If
    End Sub

    ''' <summary>
    ''' Shows the author panel with its close button; btSluiten_Click_1 hides both again.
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

        ' Both fields must be filled, and the first name must not exactly match any listed word.
        ' Matching is exact, so only the spellings listed are refused, e.g. "ZOT" passes.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbNaam.Text <> "Geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' A valid name moves lbTel1 to "1+", and the first name with " !" appended is copied
            ' into both lbEv2 and Ev2.
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text & " !"
            Ev2.Text = tbNaam.Text & " !"
        Else
            ' Refused input shows Raad and btOK, and btOK_Click_1 hides them again.
            btOK.Visible = True
            Raad.Visible = True

        End If

    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' With a first name typed, a refusal can come from the empty family name, so focus moves
        ' there.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' tbCyrono holds the address to open. webstek_Click runs the same steps, so both handlers
        ' change together.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Hides webpanel and this button without calling anything on Cyrono.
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
    ''' btAan and btUit swap visibility with each other and with the aan and uit pictures, so one
    ''' button of the pair is shown after each click.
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
        ' The value returned by Start is ignored, and nothing here waits for the started process.
        ProcessRapport.Start()
    End Sub
End Class
