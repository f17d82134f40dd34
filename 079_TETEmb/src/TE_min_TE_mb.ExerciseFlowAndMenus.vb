' Runs the subtraction series of the form: nine counter labels, lbTel1 to lbTel9, hold the current
' step of each series as text, and the key handlers move them on and set the goedx or foutx flag.
' Timer100_Tick is the central loop. It starts a series whose counter reads "1+", plays the sound,
' updates the scores and hands over to Timer1500 and Timer5000. When a counter reaches its value
' in einde, it calls Evaluatie, which grades the series and stores its result row. After the last
' step of a sum, Timer1500_Tick clears the marks and calls NieuweOefening, which picks the next
' sum from sommen by the counter value. btSluit starts series 1 once both names are given.
Partial Public Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

    ' The sums of series 1 to 4, one for each exercise, in the order of their counters (1, 21, 41,
    ' ...). Each follows from the digits that the Klik handlers take as right for that exercise.
    Private ReadOnly sommen()() As String = {
        New String() {"43 - 28", "51 - 23", "56 - 39", "63 - 47", "85 - 56", "72 - 27"},
        New String() {"78 - 39", "87 - 48", "93 - 39", "93 - 65", "64 - 27", "55 - 16", "72 - 35", "46 - 28"},
        New String() {"75 - 28", "57 - 39", "85 - 27", "54 - 18", "42 - 24", "95 - 56", "64 - 37", "73 - 45"},
        New String() {"95 - 37", "43 - 24", "67 - 19", "76 - 48", "84 - 56", "51 - 23", "32 - 15", "98 - 69", "61 - 32", "82 - 28"}}

    ' The counter value at which each series is done: the value its last right answer writes.
    Private ReadOnly einde() As String = {"121", "161", "161", "201", "101", "101", "30", "30", "100"}

    ''' <summary>
    ''' The order of this array gives the series index n that einde, sommen and the menu array in
    ''' Evaluatie all share.
    ''' </summary>
    Private Function Tellers() As Label()
        Return {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8, lbTel9}
    End Function

    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' Focus goes back to the name box on every tick as long as the first name is empty.
        If tbNaam.Text = "" Then tbNaam.Focus()

        Dim tel() As Label = Tellers()
        For n As Integer = 0 To 8
            'nieuwe reeks
            If tel(n).Text = "1+" Then
                tel(n).Text = "1"
                'thuiswerk begint bij stap 2, de eerste die lb1 tot lb4 aanvaarden; Timer5000 toont haar som
                If n = 7 Then tel(n).Text = "2"
                Goed = 0
                Fout = 0
                Totaal = 0
                op = 0
                lbGoed.Text = "0"
                lbFout.Text = "0"
                lbTot.Text = "0"
                lbOp.Text = "0"
                evaluatiepanel.Visible = False
                picBlij.Visible = False
                picFier.Visible = False
                picSip.Visible = False

                raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
                raad0b.Text = "Klik op het juiste cijfer of het passende vak."
                raad1.Text = "Bravo, " & tbNaam.Text & " !"
                raad2.Text = "Fout, " & tbNaam.Text & " !   Probeer opnieuw."
                raad3.Text = "Proficiat, " & tbNaam.Text & " !   Dat is de uitkomst."

                ' Panel visibility by series index: n 0–1 shows Panel01a, 2–3 Panel01b, 4–5
                ' Panel01c, 6–7 Panel02 and 8 Panel3. Panel1 covers n 0 to 5.
                Panel1.Visible = n <= 5
                Panel01a.Visible = n <= 1
                Panel01b.Visible = n = 2 Or n = 3
                Panel01c.Visible = n = 4 Or n = 5
                Panel02.Visible = n = 6 Or n = 7
                Panel3.Visible = n = 8
                oef.Visible = n <= 3
                'twee stappen: er is geen derde stap
                Panel2a3.Visible = n <> 3
                Panel2a6.Visible = n <> 3
                stap3.Visible = n <> 3
                is1c.Visible = n <> 3
                min1b.Visible = n = 2
                plus1b.Visible = n = 3
                spl1.Visible = True
                spl2.Visible = True
                spl3.Visible = True
                NieuweOefening(n)
                If n = 7 Then Timer5000_Tick(Timer5000, EventArgs.Empty)
            End If
        Next

        ' Sound plays only while aan is visible. goedx wins if both flags are set.
        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If

        If goedx.Visible = True Then
            ' Each flag is hidden as soon as it is read, so one answer is counted once even though
            ' the timer keeps ticking.
            goedx.Visible = False
            raad1.Visible = True
            raad2.Visible = False
            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = True
            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If

        'de nullen die Klik0 aanvaardt zonder ze in te vullen
        Dim s1 As Integer = Val(lbTel1.Text) Mod 20, s2 As Integer = Val(lbTel2.Text) Mod 20
        Dim s3 As Integer = Val(lbTel3.Text) Mod 20, s4 As Integer = Val(lbTel4.Text) Mod 20
        If s1 >= 7 Or s2 >= 7 Then stap0b.Text = "0"
        If s1 >= 13 Then som2b.Text = "0"
        If s3 >= 2 Or s4 >= 2 Then e2a.Text = "0"
        If s3 >= 9 Then e3b.Text = "0"
        If s3 >= 11 Then e1c.Text = "0"

        'einde van de reeks, na het tellen van het laatste antwoord
        For n As Integer = 0 To 8
            ' Evaluation waits until the evaluation panel is hidden, which keeps it to once per
            ' series. The panel only hides again when a series restarts.
            If tel(n).Text = einde(n) And evaluatiepanel.Visible = False Then Evaluatie(n)
        Next

        'het wisselen van een tiental
        If picx.Visible = True And bte.Visible = False Then btt.Visible = True

        'werkplek en thuiswerk: Timer5000 vult de volgende rij in
        If goed1.Visible = True Or goed2.Visible = True Or goed3.Visible = True Then
            Timer5000.Enabled = True
        End If

        ' Any right or wrong mark starts Timer1500, which clears the marks.
        If goed1a.Visible Or goed2a.Visible Or goed3a.Visible Or goed1b.Visible Or goed2b.Visible Or goed3b.Visible Or
           goed1c.Visible Or goed2c.Visible Or goed3c.Visible Or goed1d.Visible Or goed2d.Visible Or
           fout1a.Visible Or fout1b.Visible Or fout1c.Visible Or fout1d.Visible Then
            Timer1500.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clears the marks 1.5 seconds after an answer. After the last answer of an exercise the next
    ''' exercise of the running series is put in place.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' The timer switches itself off, so it fires once per mark.
        Timer1500.Enabled = False
        ' Worked out before the marks are hidden below, which would lose this value. These four
        ' marks belong to the last step of a sum.
        Dim klaar As Boolean = goed3a.Visible Or goed3b.Visible Or goed3c.Visible Or goed2d.Visible

        For Each pic As PictureBox In {goed1a, goed2a, goed3a, goed1b, goed2b, goed3b, goed1c, goed2c, goed3c,
                                       goed1d, goed2d, goed3d, fout1a, fout1b, fout1c, fout1d}
            pic.Visible = False
        Next
        raad1.Visible = False
        raad2.Visible = False

        If klaar Then
            Dim tel() As Label = Tellers()
            For n As Integer = 0 To 8
                ' A counter of "0" is an inactive series and einde is a finished one. Every other
                ' counter gets its next sum.
                If tel(n).Text <> "0" And tel(n).Text <> einde(n) Then NieuweOefening(n)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Empties the answer fields of series n (0 to 8) and, for series 1 to 4, shows the sum that
    ''' belongs to the counter value.
    ''' </summary>
    Private Sub NieuweOefening(ByVal n As Integer)
        Dim velden() As Label
        If n <= 1 Then
            velden = {t1, e1, t2, e2, stap1a, stap0b, som1a, som1b, spl1, spl2, spl3, som2a, som2b, som3a, som3b}
        ElseIf n <= 3 Then
            velden = {t2a, e2a, t3a, e3a, t1b, e1b, t2b, e2b, t3b, e3b, t1c, e1c, t2c, e2c, t3c, e3c, t3d, e3d}
        ElseIf n <= 5 Then
            velden = {fase1a, fase2a, fase1b, fase2b, fase1c, fase2c}
        ElseIf n = 8 Then
            velden = {tien, een}
        Else
            Return
        End If
        For Each veld As Label In velden
            veld.Text = ""
        Next
        btt.Visible = False
        bte.Visible = False
        raadx.Visible = False
        picx.Visible = False
        Panel1b.Visible = False
        ' Only series 1 to 4 have rows in sommen, so the others stop here.
        If n > 3 Then Return

        ' Counter 21 gives nr = 1. Counter 121 gives 6, which is past the 6 sums of series 1, so
        ' nothing is shown.
        Dim nr As Integer = (CInt(Tellers()(n).Text) - 1) \ 20
        If nr >= sommen(n).Length Then Return
        Dim som As String = sommen(n)(nr)
        ' "43 - 28".Split gives "43 ", which CInt reads as 43.
        Dim getal1 As Integer = CInt(som.Split("-"c)(0))
        oef.Text = som
        If n <= 1 Then
            'het eerste getal in tientallen en eenheden
            For i As Integer = 1 To 10
                ' For 43, tien1a to tien4a and een1a to een3a show.
                Panel1a.Controls("tien" & i & "a").Visible = i <= getal1 \ 10
                Panel1a.Controls("een" & i & "a").Visible = i <= getal1 Mod 10
            Next
        Else
            ' For "43 - 28", t1a and t1d get "4", e1a and e1d get "3", and t2d and e2d get "2" and
            ' "8". Both numbers are taken as two-digit.
            t1a.Text = CStr(getal1 \ 10)
            e1a.Text = CStr(getal1 Mod 10)
            t1d.Text = t1a.Text
            e1d.Text = e1a.Text
            t2d.Text = som.Split("-"c)(1).Trim().Substring(0, 1)
            e2d.Text = som.Split("-"c)(1).Trim().Substring(1, 1)
        End If
    End Sub

    ''' <summary>
    ''' Shows the score of the finished series n and writes its row into Resultaten. Up to four
    ''' mistakes is enough; five or more is not.
    ''' </summary>
    Private Sub Evaluatie(ByVal n As Integer)
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, mn7, mn8, mn9}
        Panel1.Visible = False
        Panel02.Visible = False
        Panel3.Visible = False
        oef.Visible = False

        ' 0 or 1 mistakes give picBlij, 2 to 4 give picFier, and 5 or more give picSip.
        If Fout = 0 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
        ElseIf Fout = 1 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
        ElseIf Fout <= 4 Then
            picFier.Visible = True
            lbEv1.Text = Fout & "  fouten ! Goed gewerkt,"
        Else
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
        End If
        lbEv2.Text = tbNaam.Text & " !"
        ' A passed series points to the next menu number, n + 2, so n = 0 gives "nummer 2". The
        ' last series, n = 8, says the pupil may stop. A failed series repeats n + 1.
        If Fout <= 4 And n < 8 Then
            voldoende.Text = "+"
            lbEv3.Text = "Kies nu in het menu  nummer " & (n + 2) & "."
        ElseIf Fout <= 4 Then
            voldoende.Text = "+"
            lbEv3.Text = "Je mag stoppen."
        Else
            voldoende.Text = "-"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer " & (n + 1) & "."
        End If
        ' Set to "0" before the call, so CInt(tijd.Text) always passes 0.
        tempo.Text = "0"
        tijd.Text = "0"
        evaluatiepanel.Visible = True

        ' The label is built as (n + 1) & "-TE MIN TE MB -- " & the menu text from its fifth
        ' character on. For n = 0 it starts with "1-TE MIN TE MB -- ".
        resultaat_invoegen((n + 1) & "-TE MIN TE MB -- " & menu(n).Text.Substring(4).Trim(), tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
    End Sub

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Both names are required. The "1+" makes the next Timer100 tick start series 1.
        If tbNaam.Text <> "" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text + " !"
        Else
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus only moves to the surname once the first name has been filled in.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' One ten of the first number is changed for ten ones: the ten goes from the red picture and
    ''' the ten ones show in the blue one.
    ''' </summary>
    Private Sub btt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btt.Click
        ' Hides the highest visible ten. For 43, tien4a goes. bte searches upward for the first
        ' hidden ten, finds that same tien4a and shows it again.
        For i As Integer = 10 To 1 Step -1
            If Panel1a.Controls("tien" & i & "a").Visible Then
                Panel1a.Controls("tien" & i & "a").Visible = False
                Exit For
            End If
        Next
        For i As Integer = 1 To 10
            Panel1b.Controls("tien" & i & "b").Visible = False
            Panel1b.Controls("een" & i & "b").Visible = True
        Next
        Panel1b.Visible = True
        raadx.Visible = True
        btt.Visible = False
        bte.Visible = True
    End Sub

    ''' <summary>
    ''' Undoes btt: the ten ones go back into one ten.
    ''' </summary>
    Private Sub bte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bte.Click
        For i As Integer = 1 To 10
            If Not Panel1a.Controls("tien" & i & "a").Visible Then
                Panel1a.Controls("tien" & i & "a").Visible = True
                Exit For
            End If
        Next
        Panel1b.Visible = False
        raadx.Visible = False
        bte.Visible = False
        btt.Visible = True
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click, webstek.Click
        ' The browser opens the address held in tbCyrono. The same handler serves both the menu
        ' item and webstek.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' Hiding aan switches off sound everywhere, because Timer100 and the key handlers all test
        ' aan.Visible before setting audio.URL.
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

    Private Sub Rapport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Rapport.Click
        ' Starts the report through the ProcessRapport component.
        ProcessRapport.Start()
    End Sub

End Class
