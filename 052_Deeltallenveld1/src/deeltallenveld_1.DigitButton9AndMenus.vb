' Handles the 9 digit key and the menus and buttons of a division-exercise form. Seven counter
' labels, lbTel1 to lbTel7, record progress through seven sections as text. The 9 handler compares
' these labels against fixed step values in order: a match writes 9 into an answer label, moves
' the counter on and shows check marks or a hint picture, and no match shows the wrong markers.
' Menu items pick a section by setting its counter to "1+" and zeroing the others, and the
' accepted name entry starts section 1. Other handlers show and hide the author, web and name
' panels, switch sound, end the application and start the report.
Imports System.Data.Sql
Imports System.Data.SqlTypes
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System
Imports System.Windows.Forms
Imports System.Data.SqlServerCe
Imports Microsoft.Win32
Imports AxWMPLib

Partial Public Class deeltallenveld_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each press of 9 walks an If/ElseIf chain over lbTel1 to lbTel7 in that order, and only the
    ''' first matching text runs. Comparisons are exact string matches, so a counter of "1+" or "0"
    ''' matches nothing and falls to Else. A value found in several labels, such as "34" in lbTel4,
    ''' lbTel5 and lbTel6, is resolved by label order.
    ''' </summary>
    Private Sub Klik9_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Klik9.Click
        ' Example: with lbTel1 at "49", a press writes 9 into Som1 and moves the counter to "50",
        ' so a second press of 9 no longer matches this step.
        If lbTel1.Text = "49" Then
            lbTel1.Text = "50"
            Som1.Text = "9"
            goed1.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            Som1.Text = "9"
            goed1.Visible = True

        ElseIf lbTel2.Text = "79" Then
            ' Some steps advance the counter by two, here from 79 to 81, so 80 is never reached
            ' through this handler.
            lbTel2.Text = "81"
            lb23.Text = "9"
            Som2.Text = "9"
            goed2.Visible = True
            raadx.Text = "9  :  3  =  3, want ik weet: 9  =  3  x  3"
            goedx.Visible = True

        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "57"
            lb81.Text = "9"
            Som2.Text = "9"
            goed2.Visible = True
            raadx.Text = "9  :  1  =  9, want ik weet: 9  =  1  x  9"
            goedx.Visible = True

        ElseIf lbTel3.Text = "58" Then
            lbTel3.Text = "60"
            lb9.Text = "9"
            Som2.Text = "9"
            goed2.Visible = True
            raadx.Text = "9  :  9  =  1, want ik weet: 9  =  9  x  1"
            goedx.Visible = True

        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35"
            fac2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38"
            fac3.Text = "9"
            goed1.Visible = True

        ElseIf lbTel4.Text = "33" Then
            ' Hint branches leave the counter unchanged: pic0 and the raad4 text appear, and
            ' pressing 9 again at the same step shows the same hint again.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 9 uit. Dus ... !"

        ElseIf lbTel5.Text = "92" Then
            lbTel5.Text = "93"
            deeltalE1.Text = "9"
            lb67.Text = "49"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "33" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 9 uit. Dus ... !"

        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            fac2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "37" Then
            lbTel5.Text = "38"
            fac3.Text = "9"
            goed1.Visible = True

        ElseIf lbTel5.Text = "83" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 9 uit. Dus ... !"

        ElseIf lbTel5.Text = "84" Then
            lbTel5.Text = "85"
            fac2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "87" Then
            lbTel5.Text = "88"
            fac3.Text = "9"
            goed1.Visible = True

        ElseIf lbTel6.Text = "33" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 9 uit. Dus ... !"

        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "35"
            fac2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "37" Then
            lbTel6.Text = "38"
            fac3.Text = "9"
            goed1.Visible = True

        ElseIf lbTel6.Text = "83" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 9 uit. Dus ... !"

        ElseIf lbTel6.Text = "84" Then
            lbTel6.Text = "85"
            fac2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "87" Then
            lbTel6.Text = "88"
            fac3.Text = "9"
            goed1.Visible = True

        ElseIf lbTel7.Text = "95" Then
            lbTel7.Text = "97"
            deeltalE2.Text = "9"
            lb9.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "3" Then
            ' In lbTel7 the steps repeat in blocks of ten. At x3 the 9 goes into fac1 and the
            ' counter moves to x4, and at x7 only a hint is shown. At x8 the 9 goes into fac4 and
            ' the counter jumps by three, for example from "8" to "11".
            lbTel7.Text = "4"
            fac1.Text = "9"
            goed1.Visible = True


        ElseIf lbTel7.Text = "7" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 3 keer 9 uit. Dus ... !"

        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "11"
            fac4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "14"
            fac1.Text = "9"
            goed1.Visible = True

        ElseIf lbTel7.Text = "17" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 9 uit. Dus ... !"

        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "21"
            fac4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "23" Then
            lbTel7.Text = "24"
            fac1.Text = "9"
            goed1.Visible = True

        ElseIf lbTel7.Text = "27" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 4 keer 9 uit. Dus ... !"

        ElseIf lbTel7.Text = "28" Then
            lbTel7.Text = "31"
            fac4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "33" Then
            lbTel7.Text = "34"
            fac1.Text = "9"
            goed1.Visible = True


        ElseIf lbTel7.Text = "37" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 9 uit. Dus ... !"

        ElseIf lbTel7.Text = "38" Then
            lbTel7.Text = "41"
            fac4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "43" Then
            lbTel7.Text = "44"
            fac1.Text = "9"
            goed1.Visible = True

        ElseIf lbTel7.Text = "47" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 5 keer 9 uit. Dus ... !"

        ElseIf lbTel7.Text = "48" Then
            lbTel7.Text = "51"
            fac4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "53" Then
            lbTel7.Text = "54"
            fac1.Text = "9"
            goed1.Visible = True

        ElseIf lbTel7.Text = "57" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 2 keer 9 uit. Dus ... !"

        ElseIf lbTel7.Text = "58" Then
            lbTel7.Text = "61"
            fac4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "63" Then
            lbTel7.Text = "64"
            fac1.Text = "9"
            goed1.Visible = True

        ElseIf lbTel7.Text = "67" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 9 uit. Dus ... !"

        ElseIf lbTel7.Text = "68" Then
            lbTel7.Text = "71"
            fac4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "73" Then
            lbTel7.Text = "74"
            fac1.Text = "9"
            goed1.Visible = True

        ElseIf lbTel7.Text = "77" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 9 uit. Dus ... !"

        ElseIf lbTel7.Text = "78" Then
            lbTel7.Text = "81"
            fac4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "83" Then
            lbTel7.Text = "84"
            fac1.Text = "9"
            goed1.Visible = True

        ElseIf lbTel7.Text = "87" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 9 uit. Dus ... !"

        ElseIf lbTel7.Text = "88" Then
            lbTel7.Text = "91"
            fac4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "93" Then
            lbTel7.Text = "94"
            fac1.Text = "9"
            goed1.Visible = True

        ElseIf lbTel7.Text = "94" Then
            ' Two presses in a row both match here: "93" becomes "94", which this branch accepts
            ' and turns into "95", filling fac1 and then fac2.
            lbTel7.Text = "95"
            fac2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "97" Then
            lbTel7.Text = "98"
            fac3.Text = "9"
            goed1.Visible = True


        Else
            ' A wrong press shows fout1 and foutx and leaves every counter as it was, so the same
            ' step can be tried again.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' This runs after every branch except the wrong-answer one. Only btUit shows
        ' aan and only btAan hides it, so its visibility works as the sound switch. The sound file
        ' is a fixed path on drive C.
        If aan.Visible = True Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed2.wav")
        End If

    End Sub

    'Einde van deeltal 9

    '****programmamenu****'

    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' Each menu item selects one section by setting its counter to "1+" and the six others to
        ' "0". The 9 handler needs exact step values, so none of these starting texts matches it.
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
    End Sub

    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
        lbTel7.Text = "0"
    End Sub

    Private Sub mn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn7.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "1+"
    End Sub

    ''' <summary>
    ''' End terminates the whole application at once; btStop_Click does the same.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub


    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        ' The author panel and its close button are shown and hidden together, here and in
        ' btSluiten_Click.
        btSluiten.Visible = True
        auteurspanel.Visible = True

    End Sub
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False

    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As EventArgs) Handles btSluit.Click
        ' The entry is accepted only if tbFam is not empty and tbNaam is neither empty nor one of
        ' the listed words. The test is exact and case-sensitive, so only these spellings are
        ' refused: "geit" is refused but "Geit" and "GEK" pass, and added spaces also let a word
        ' pass. And evaluates every comparison instead of stopping early, which changes nothing
        ' here because all are plain string tests.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And
            tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And
            tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And
            tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And
            tbNaam.Text <> "xxx" And
            tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And
            tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And
            tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And
            tbNaam.Text <> "geit" And
            tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' Accepting the name starts section 1 by setting only lbTel1 to "1+"; unlike the menu
            ' items, this does not zero the other counters. The greeting is the name followed by "
            ' !", so input Q shows "Q !".
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text & " !"

        Else
            ' On rejection the name panel stays open, and the Raad message appears with its OK
            ' button.
            btOK.Visible = True
            Raad.Visible = True

        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False

        ' Focus moves to tbFam only when tbNaam has text, and that includes a first name that was
        ' refused; with an empty first name, focus is not moved.
        If tbNaam.Text <> "" Then
            tbFam.Focus()

        End If

    End Sub

    'eind van naamvraag

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' This navigates to whatever address tbCyrono holds before the panel is shown.
        ' webstek_Click does exactly the same.
        Cyrono.Navigate(tbCyrono.Text)

        btCyronoStop.Visible = True
        webpanel.Visible = True

    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        ' This only hides the web panel and its button. Reopening through mnWebstek or webstek
        ' navigates again to the address in tbCyrono.
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub


    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)

        btCyronoStop.Visible = True
        webpanel.Visible = True

    End Sub
    'eind van programmamenu'

    ''eind van web en auteurs'

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' Each button of the pair hides itself and shows the other, and swaps uit and aan the same
        ' way. After any click, one button and one of uit and aan are visible.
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

    Private Sub Rapport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ' Calls Start on ProcessRapport and does nothing else on the form.
        ProcessRapport.Start()
    End Sub

End Class
