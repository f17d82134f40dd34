' Handles the 7, 8, 9 and 0 keys of an arithmetic exercise, together with the menu and panel
' buttons of the same form. The exercise's progress lives only in the text of the step labels
' lbTel1, lbTel2, lbTel3 and lbTel6. Each key handler looks for a step where its digit is the
' expected answer. On a match it writes the digit into the matching answer label, moves that step
' label on and shows a correct marker. If no step matches, error markers appear and the step stays
' put, so the student retries the same step. The remaining handlers show or hide panels, check the
' entered name, open a web page and start the report process.
Imports System.Data.SqlServerCe

Partial Public Class TEplusEmb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The 7 key is the expected answer at the steps listed below; the handlers for the other digit
    ''' keys test other step values.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        ' The ElseIf chain tests lbTel1, then lbTel2, then lbTel3, then lbTel6, and only the first
        ' matching branch runs, so one key press advances at most one step label.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            een1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            een2.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            een3.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            een1.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            een2.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            een3.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86"
            tien2.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90"
            tien3.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            somtien1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            T4b.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            somT1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            T2a.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            somT2.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "69" Then
            lbTel3.Text = "70"
            somT3.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            somT4.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            E4b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            E4a.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "3-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "5-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "6-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "10-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "15-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "40" Then
            lbTel6.Text = "40-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7-" Then
            lbTel6.Text = "8"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "39-" Then
            lbTel6.Text = "40"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as Klik7, with 8 as the expected digit at these steps.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        If lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            een2.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            een2.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            een2.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            een2.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            T4b.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            somT1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            T2a.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            somT2.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            somT3.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            somT4.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            E4b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "8-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "14-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "17-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "20-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" Then
            lbTel6.Text = "25-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "37" Then
            lbTel6.Text = "37-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20-" Then
            lbTel6.Text = "21"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "40-" Then
            lbTel6.Text = "100"
            een.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme, with 9 as the expected digit; in lbTel6 it only ever fills the tens place.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            een2.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            een2.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            somT1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            T2a.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            somT2.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            somT3.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            somT4.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            E4b.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "7-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "12-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "22-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "28-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "35" Then
            lbTel6.Text = "35-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "38" Then
            lbTel6.Text = "38-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' 0 is always a units or single digit here. lbTel1 expects it every 20 steps from "5" and
    ''' lbTel2 every 20 steps from "6", each time filling een2x. lbTel3 alternates between somE1 and
    ''' E2a.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            een2x.Text = "0"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            een2x.Text = "0"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            een2x.Text = "0"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "66"
            een2x.Text = "0"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "85" Then
            lbTel1.Text = "86"
            een2x.Text = "0"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            een2x.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            een2x.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            een2x.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "66" Then
            lbTel2.Text = "67"
            een2x.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "86" Then
            lbTel2.Text = "87"
            een2x.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            somE1.Text = "0"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            E2a.Text = "0"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            somE1.Text = "0"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            E2a.Text = "0"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            somE1.Text = "0"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            E2a.Text = "0"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            somE1.Text = "0"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            E2a.Text = "0"
            goed1b.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The author panel and its close button are shown together, and btSluiten_Click hides them
    ''' together.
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
        ' The name is accepted only if both name boxes are filled and the first name is none of
        ' the listed words. The comparison is exact and case-sensitive, so each listed word blocks
        ' only the spellings written out here. Because the operator is And, every comparison is
        ' evaluated even after one fails.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' The exercise starts with lbTel1 at "1+", a value no branch in these four digit
            ' handlers tests.
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' A rejected name leaves the name panel open and shows the Raad message with its OK
            ' button.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the family-name box only when a first name is present; with an empty
        ' first name, focus stays where it was so that name can be filled in first.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This only hides the web panel and its button; the browser control gets no call, and the next
    ''' Navigate reloads the address.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' Both this menu item and the webstek button navigate to whatever address tbCyrono holds
        ' at click time, so changing that text changes both targets.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Does the same as mnWebstek_Click, so the menu item and this button give identical results.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit swap places together with the aan and uit labels, so exactly one of each
    ''' pair is visible as long as the form starts that way.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    ''' <summary>
    ''' Reverses btAan_Click and restores the opposite visible pair.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    ''' <summary>
    ''' Starts whatever program the ProcessRapport component is set up with and returns at once
    ''' without waiting for it to end.
    ''' </summary>
    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ProcessRapport.Start()
    End Sub
End Class
