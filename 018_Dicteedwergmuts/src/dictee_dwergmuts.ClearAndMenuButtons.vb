' Handles the clear button, the name-entry dialog and the menu and panel buttons of the
' dictee_dwergmuts form, sharing state only through control properties. The lbTel labels act as
' counters held as text. btSluit resets lbTel2 through lbTel9 to "0" and marks lbTel1 "1+" once a
' name is accepted. btWissen reads lbTel4 through lbTel9 to pick which single woord box to clear.
' Panels open and close only by toggling Visible, and most closing handlers switch Timer80 on
' again.
Imports System.Math
Imports System.IO.Ports
Imports System.Data.SqlServerCe
Imports System.Data.OleDb
Partial Public Class dictee_dwergmuts
    ''' <summary>
    ''' Clears at most one woord text box, picked from the counter labels by a single If/ElseIf
    ''' chain, so the first matching test wins and later labels are ignored. The chain tests
    ''' lbTel4–lbTel7 for "1" to "20" first, then lbTel8–lbTel9 for the same values, then
    ''' lbTel4–lbTel7 for "21" to "30", and last lbTel8–lbTel9 for those. Comparisons are exact
    ''' string matches, so "0", blank or any other text clears nothing.
    ''' </summary>
    Private Sub btWissen_Click(sender As Object, e As EventArgs) Handles btWissen.Click
        ' Timer80 is switched on before any test, so it runs whether or not a box gets cleared.
        Timer80.Enabled = True
        If lbTel4.Text = "1" Or lbTel5.Text = "1" Or lbTel6.Text = "1" Or lbTel7.Text = "1" Then
            ' Values 1 to 20 map in pairs: an odd n clears woord((n+1)/2) and an even n clears
            ' woord(n/2)a, so "3" clears woord2 and "4" clears woord2a. Every value from 1 to 20
            ' is tried on lbTel4–lbTel7 before lbTel8 is looked at, so lbTel5 = "7" with lbTel8 =
            ' "1" clears woord4, not woord1.
            woord1.Text = ""
        ElseIf lbTel4.Text = "2" Or lbTel5.Text = "2" Or lbTel6.Text = "2" Or lbTel7.Text = "2" Then
            woord1a.Text = ""
        ElseIf lbTel4.Text = "3" Or lbTel5.Text = "3" Or lbTel6.Text = "3" Or lbTel7.Text = "3" Then
            woord2.Text = ""
        ElseIf lbTel4.Text = "4" Or lbTel5.Text = "4" Or lbTel6.Text = "4" Or lbTel7.Text = "4" Then
            woord2a.Text = ""
        ElseIf lbTel4.Text = "5" Or lbTel5.Text = "5" Or lbTel6.Text = "5" Or lbTel7.Text = "5" Then
            woord3.Text = ""
        ElseIf lbTel4.Text = "6" Or lbTel5.Text = "6" Or lbTel6.Text = "6" Or lbTel7.Text = "6" Then
            woord3a.Text = ""
        ElseIf lbTel4.Text = "7" Or lbTel5.Text = "7" Or lbTel6.Text = "7" Or lbTel7.Text = "7" Then
            woord4.Text = ""
        ElseIf lbTel4.Text = "8" Or lbTel5.Text = "8" Or lbTel6.Text = "8" Or lbTel7.Text = "8" Then
            woord4a.Text = ""
        ElseIf lbTel4.Text = "9" Or lbTel5.Text = "9" Or lbTel6.Text = "9" Or lbTel7.Text = "9" Then
            woord5.Text = ""
        ElseIf lbTel4.Text = "10" Or lbTel5.Text = "10" Or lbTel6.Text = "10" Or lbTel7.Text = "10" Then
            woord5a.Text = ""
        ElseIf lbTel4.Text = "11" Or lbTel5.Text = "11" Or lbTel6.Text = "11" Or lbTel7.Text = "11" Then
            woord6.Text = ""
        ElseIf lbTel4.Text = "12" Or lbTel5.Text = "12" Or lbTel6.Text = "12" Or lbTel7.Text = "12" Then
            woord6a.Text = ""
        ElseIf lbTel4.Text = "13" Or lbTel5.Text = "13" Or lbTel6.Text = "13" Or lbTel7.Text = "13" Then
            woord7.Text = ""
        ElseIf lbTel4.Text = "14" Or lbTel5.Text = "14" Or lbTel6.Text = "14" Or lbTel7.Text = "14" Then
            woord7a.Text = ""
        ElseIf lbTel4.Text = "15" Or lbTel5.Text = "15" Or lbTel6.Text = "15" Or lbTel7.Text = "15" Then
            woord8.Text = ""
        ElseIf lbTel4.Text = "16" Or lbTel5.Text = "16" Or lbTel6.Text = "16" Or lbTel7.Text = "16" Then
            woord8a.Text = ""
        ElseIf lbTel4.Text = "17" Or lbTel5.Text = "17" Or lbTel6.Text = "17" Or lbTel7.Text = "17" Then
            woord9.Text = ""
        ElseIf lbTel4.Text = "18" Or lbTel5.Text = "18" Or lbTel6.Text = "18" Or lbTel7.Text = "18" Then
            woord9a.Text = ""
        ElseIf lbTel4.Text = "19" Or lbTel5.Text = "19" Or lbTel6.Text = "19" Or lbTel7.Text = "19" Then
            woord10.Text = ""
        ElseIf lbTel4.Text = "20" Or lbTel5.Text = "20" Or lbTel6.Text = "20" Or lbTel7.Text = "20" Then
            woord10a.Text = ""

        ElseIf lbTel8.Text = "1" Or lbTel9.Text = "1" Then
            ' Uses the same odd/even mapping as the first group, and is reached only when none of
            ' lbTel4–lbTel7 holds a value from "1" to "20".
            woord1.Text = ""
        ElseIf lbTel8.Text = "2" Or lbTel9.Text = "2" Then
            woord1a.Text = ""
        ElseIf lbTel8.Text = "3" Or lbTel9.Text = "3" Then
            woord2.Text = ""
        ElseIf lbTel8.Text = "4" Or lbTel9.Text = "4" Then
            woord2a.Text = ""
        ElseIf lbTel8.Text = "5" Or lbTel9.Text = "5" Then
            woord3.Text = ""
        ElseIf lbTel8.Text = "6" Or lbTel9.Text = "6" Then
            woord3a.Text = ""
        ElseIf lbTel8.Text = "7" Or lbTel9.Text = "7" Then
            woord4.Text = ""
        ElseIf lbTel8.Text = "8" Or lbTel9.Text = "8" Then
            woord4a.Text = ""
        ElseIf lbTel8.Text = "9" Or lbTel9.Text = "9" Then
            woord5.Text = ""
        ElseIf lbTel8.Text = "10" Or lbTel9.Text = "10" Then
            woord5a.Text = ""
        ElseIf lbTel8.Text = "11" Or lbTel9.Text = "11" Then
            woord6.Text = ""
        ElseIf lbTel8.Text = "12" Or lbTel9.Text = "12" Then
            woord6a.Text = ""
        ElseIf lbTel8.Text = "13" Or lbTel9.Text = "13" Then
            woord7.Text = ""
        ElseIf lbTel8.Text = "14" Or lbTel9.Text = "14" Then
            woord7a.Text = ""
        ElseIf lbTel8.Text = "15" Or lbTel9.Text = "15" Then
            woord8.Text = ""
        ElseIf lbTel8.Text = "16" Or lbTel9.Text = "16" Then
            woord8a.Text = ""
        ElseIf lbTel8.Text = "17" Or lbTel9.Text = "17" Then
            woord9.Text = ""
        ElseIf lbTel8.Text = "18" Or lbTel9.Text = "18" Then
            woord9a.Text = ""
        ElseIf lbTel8.Text = "19" Or lbTel9.Text = "19" Then
            woord10.Text = ""
        ElseIf lbTel8.Text = "20" Or lbTel9.Text = "20" Then
            woord10a.Text = ""
        ElseIf lbTel4.Text = "21" Or lbTel5.Text = "21" Or lbTel6.Text = "21" Or lbTel7.Text = "21" Then
            ' Values 21 to 30 clear the b boxes, with n clearing woord(n−20)b, so "25" clears
            ' woord5b. This group is reached only when no label matched a value from 1 to 20.
            woord1b.Text = ""
        ElseIf lbTel4.Text = "22" Or lbTel5.Text = "22" Or lbTel6.Text = "22" Or lbTel7.Text = "22" Then
            woord2b.Text = ""
        ElseIf lbTel4.Text = "23" Or lbTel5.Text = "23" Or lbTel6.Text = "23" Or lbTel7.Text = "23" Then
            woord3b.Text = ""
        ElseIf lbTel4.Text = "24" Or lbTel5.Text = "24" Or lbTel6.Text = "24" Or lbTel7.Text = "24" Then
            woord4b.Text = ""
        ElseIf lbTel4.Text = "25" Or lbTel5.Text = "25" Or lbTel6.Text = "25" Or lbTel7.Text = "25" Then
            woord5b.Text = ""
        ElseIf lbTel4.Text = "26" Or lbTel5.Text = "26" Or lbTel6.Text = "26" Or lbTel7.Text = "26" Then
            woord6b.Text = ""
        ElseIf lbTel4.Text = "27" Or lbTel5.Text = "27" Or lbTel6.Text = "27" Or lbTel7.Text = "27" Then
            woord7b.Text = ""
        ElseIf lbTel4.Text = "28" Or lbTel5.Text = "28" Or lbTel6.Text = "28" Or lbTel7.Text = "28" Then
            woord8b.Text = ""
        ElseIf lbTel4.Text = "29" Or lbTel5.Text = "29" Or lbTel6.Text = "29" Or lbTel7.Text = "29" Then
            woord9b.Text = ""
        ElseIf lbTel4.Text = "30" Or lbTel5.Text = "30" Or lbTel6.Text = "30" Or lbTel7.Text = "30" Then
            woord10b.Text = ""

        ElseIf lbTel8.Text = "21" Or lbTel9.Text = "21" Then
            ' Last group: lbTel8 or lbTel9 holding "21" to "30" clears the matching b box by the
            ' same n−20 rule.
            woord1b.Text = ""
        ElseIf lbTel8.Text = "22" Or lbTel9.Text = "22" Then
            woord2b.Text = ""
        ElseIf lbTel8.Text = "23" Or lbTel9.Text = "23" Then
            woord3b.Text = ""
        ElseIf lbTel8.Text = "24" Or lbTel9.Text = "24" Then
            woord4b.Text = ""
        ElseIf lbTel8.Text = "25" Or lbTel9.Text = "25" Then
            woord5b.Text = ""
        ElseIf lbTel8.Text = "26" Or lbTel9.Text = "26" Then
            woord6b.Text = ""
        ElseIf lbTel8.Text = "27" Or lbTel9.Text = "27" Then
            woord7b.Text = ""
        ElseIf lbTel8.Text = "28" Or lbTel9.Text = "28" Then
            woord8b.Text = ""
        ElseIf lbTel8.Text = "29" Or lbTel9.Text = "29" Then
            woord9b.Text = ""
        ElseIf lbTel8.Text = "30" Or lbTel9.Text = "30" Then
            woord10b.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Opens the author information only while the name panel or Panel1 is showing; with both
    ''' hidden the click does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(sender As Object, e As EventArgs) Handles mnAuteur.Click
        If naampanel.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub

    Private Sub btSluiten_Click_1(sender As Object, e As EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        ' Text is compared as a string, so the "1+" set by btSluit sorts after "1" and takes this
        ' branch, and "0" falls to the next test. Both branches hide the same three controls; text
        ' matching neither, such as an empty string, leaves them shown.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Accepts the child's name only when tbNaam is not empty, is not one of the listed words, and
    ''' tbFam is not empty. Matching is exact and case-sensitive, so only the spellings written out
    ''' are refused; "GEK", for example, passes.
    ''' </summary>
    Private Sub btSluit_Click_1(sender As Object, e As EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' Starting a session resets the counters. lbTel1 becomes "1+" so btSluiten's first
            ' branch applies, and lbTel2–lbTel9 become "0", which matches no test in btWissen
            ' until other code changes them.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbTel5.Text = "0"
            lbTel6.Text = "0"
            lbTel7.Text = "0"
            lbTel8.Text = "0"
            lbTel9.Text = "0"
            ' The accepted name is copied into the prompt and lbEv2 here, so later edits to tbNaam
            ' do not change these texts.
            raad0.Text = tbNaam.Text & ", bekijk het woord goed en klik op de juiste letters."
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' A refused entry leaves the name panel open and shows the Raad message with its OK
            ' button over it.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(sender As Object, e As EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to tbFam only when a name was typed; with tbNaam empty, no control is given
        ' focus here.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(sender As Object, e As EventArgs) Handles mnWebstek.Click
        ' The address comes from the text of tbCyrono. The menu item and auteur2 both open the
        ' same page in the same panel.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub auteur2_Click(sender As Object, e As EventArgs) Handles auteur2.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the web panel and its stop button and restarts Timer80. Nothing here navigates Cyrono
    ''' away from the loaded page.
    ''' </summary>
    Private Sub btCyronoStop_Click(sender As Object, e As EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' btAan and btUit form a toggle pair: each hides itself, shows the other and swaps the aan and
    ''' uit labels, so the two pairs stay in step. Focus returns to tbx so typing continues there.
    ''' </summary>
    Private Sub btAan_Click(sender As Object, e As EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        tbx.Focus()
        Timer80.Enabled = True
    End Sub

    Private Sub btUit_Click(sender As Object, e As EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        tbx.Focus()
        Timer80.Enabled = True
    End Sub


    ''' <summary>
    ''' Starts ProcessRapport; the handler neither waits for it nor reads any result.
    ''' </summary>
    Private Sub mnRapport_Click(sender As Object, e As EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' The explanation is shown together with auteurspanel, and btgesloten hides both again and
    ''' restarts Timer80.
    ''' </summary>
    Private Sub btUitleg_Click(sender As Object, e As EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btgesloten_Click_1(sender As Object, e As EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

End Class
