Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    ' De sommen van reeks 1, 2 en 3 (oefening 1 bij teller "1" tot oefening 10 bij "91"), zoals de
    ' cijferknoppen ze verbeteren. btOef toont het aftrektal (of de eerste term) vanaf oefening 2;
    ' de blauwe blokjes van de aftrekker en oefening 1 komen hieruit.
    Private ReadOnly sommen As String()() = {
        New String() {"15 - 8", "12 - 4", "17 - 9", "13 - 6", "16 - 8", "14 - 5", "18 - 9", "11 - 6", "15 - 6", "13 - 8"},
        New String() {"17 - 8", "9 + 8", "15 - 9", "6 + 9", "13 - 7", "6 + 7", "12 - 8", "4 + 8", "14 - 7", "7 + 7"},
        New String() {"13 - 5", "13 - 8", "11 - 7", "11 - 4", "16 - 7", "16 - 9", "14 - 8", "14 - 6", "12 - 9", "12 - 3"}}

    Private ReadOnly proeven() As String = {
        "1-AFTREKKEN TOT 20 MB -- met getalbeelden",
        "2-AFTREKKEN TOT 20 MB -- met getalbeelden en optelling als proef",
        "3-AFTREKKEN TOT 20 MB -- met getalbeelden en aftrekker en verschil omwisselen",
        "4-AFTREKKEN TOT 20 MB -- met schema en getalbeelden bij klik om hulp",
        "5-AFTREKKEN TOT 20 MB -- met tussenstappen zonder getalbeelden",
        "6-AFTREKKEN TOT 20 MB -- met reeks van 40 oefeningen met tussenstappen",
        "7-AFTREKKEN TOT 20 MB -- met reeks van 40 oefeningen met tijdopname"}

    ''' <summary>
    ''' Runs every 100 ms and drives the screen by polling: it places the panels, opens the series
    ''' whose counter reads "1+", turns the goedx/foutx signals of the number buttons into the score,
    ''' and answers the goed marks with praise and the timer that takes the next step.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(0, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        If tbNaam.Text = "" Then tbNaam.Focus()

        'nieuwe reeks: alles terugzetten
        Dim tellers() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7}
        Dim reeks As Integer = Array.FindIndex(tellers, Function(t) t.Text = "1+") + 1
        If reeks > 0 Then
            tellers(reeks - 1).Text = "1"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            raad1.Text = "Bravo, " & tbNaam.Text & " !"
            raad2.Text = "Prachtig, " & tbNaam.Text & " !"
            raad3.Text = "Proficiat, " & tbNaam.Text & " !"
            raad1a.Text = raad1.Text
            raad2a.Text = raad2.Text
            raad3a.Text = raad3.Text
            raadx.Text = ""
            Titel.Text = "Ik doe eerst af tot 10."
            For Each c As Control In New Control() {evaluatiepanel, picBlij, picFier, picSip, Panel01, Panel02, Panel03, btOef, btHulp, KlikX, lbTijd1, lbSec,
                    goed1a, goed2a, goed3a, goed1b, goed2b, goed3b, goed1c, goed2c, goed3c, fout1a, fout1b, fout1c,
                    raad1, raad2, raad3, raad4, raad1a, raad2a, raad3a, raad4a, raadx}
                c.Visible = False
            Next
            Panel0.Visible = True
            raad0.Visible = reeks < 6
            raad0b.Visible = reeks < 6
            tChrono.Stop()

            If reeks <= 4 Then 'met getalbeelden; reeks 4 met schema, de getalbeelden komen bij klik om hulp
                Panel01.Visible = True
                If reeks = 4 Then
                    For Each c As Control In Panel01.Controls
                        c.Visible = c Is Panel1d
                    Next
                    Panel1c4.Visible = True
                Else
                    Panel1d.Visible = False
                    panel1a1.Visible = True
                    Panel1a2.Visible = True
                    panel1b.Visible = True
                    Panel1c.Visible = True
                    For i As Integer = 1 To 10
                        panel1a1.Controls("Rood" & i).Visible = True
                    Next
                End If
                ' btOef opent elke oefening; die van oefening 1 komt hierna, btOef kent ze vanaf "11"
                btOef_Click(btOef, EventArgs.Empty)
                If reeks = 4 Then
                    aftrektal1d1.Text = "15"
                    aftrekker1d1.Text = "7"
                Else
                    For i As Integer = 1 To CInt(Split(sommen(reeks - 1)(0), " ")(0)) - 10
                        Panel1a2.Controls("Geel" & i).Visible = True
                    Next
                End If

            ElseIf reeks = 5 Then 'met tussenstappen zonder getalbeelden
                Panel02.Visible = True
                Panel2a1.Visible = True
                btOef_Click(btOef, EventArgs.Empty)
                oef.Text = "12 - 5"
                aftrektal1b.Text = "12"

            Else 'reeks van 40 oefeningen: 6 met tussenstappen, 7 met tijdopname
                Panel03.Visible = True
                For k As Integer = 1 To 40
                    Panel03.Controls.Find("v" & k, True)(0).Text = ""
                Next
                Panel3a1.Visible = reeks = 6
                Panel3a2.Visible = reeks = 6
                Panel3a3.Visible = reeks = 6
                info1.Visible = reeks = 6
                verschil1d.Visible = reeks = 7
                Panel3b1.Visible = reeks = 7
                info1a.Visible = reeks = 7
                info2a.Visible = reeks = 7
                hulp1.Visible = False
                hulp2.Visible = False
                hulp3.Visible = False
                hulp4.Visible = False
                Lijst(1)
                If reeks = 7 Then Chrono = 0 : tChrono.Start()
            End If
        End If

        ' Each signal is consumed by hiding it, so one answer counts once.
        If goedx.Visible Then 'score plus goede antwoord
            goedx.Visible = False
            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        ElseIf foutx.Visible Then 'score plus foute antwoord
            foutx.Visible = False
            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
            If raadx.Text <> "" Then raadx.Visible = True 'de tip van reeks 5

            ' Reeks 4: after a mistake the help button comes, with the number images put back to
            ' their starting colours for btHulp.
            If lbTel4.Text <> "0" And btHulp.Visible = False Then
                btHulp.Visible = True
                For i As Integer = 1 To 10
                    panel1a1.Controls("Rood" & i).BackColor = Color.Red
                    CType(panel1a1.Controls("Rood" & i), Label).BorderStyle = BorderStyle.None
                    Panel1a2.Controls("Geel" & i).BackColor = Color.SandyBrown
                    CType(Panel1a2.Controls("Geel" & i), Label).BorderStyle = BorderStyle.None
                    Panel1a2.Controls("Geel" & i).Visible = True
                    CType(Panel1b1.Controls("blauw" & i), Label).BorderStyle = BorderStyle.None
                    Panel1b1.Controls("blauw" & i).Visible = True
                Next
            End If
        End If

        ' Marks a and b wait for Timer1500, which places the next "?". The end of a sum (goed3a,
        ' goed3b) offers btOef and lets Timer1000 close a finished series. Marks c (series 6 and 7)
        ' go to Timer1000, which loads the next step or sum. KlikX covers the number buttons meanwhile.
        If goed1a.Visible Or goed2a.Visible Or goed3a.Visible Or goed1b.Visible Or goed2b.Visible Or goed3b.Visible Or
           goed1c.Visible Or goed2c.Visible Or goed3c.Visible Then
            fout1a.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False
            raadx.Visible = False
            raadx.Text = ""
            KlikX.Visible = True
        End If

        If goed1a.Visible Or goed1b.Visible Then
            raad1.Visible = True
            Timer1500.Enabled = True
        ElseIf goed2a.Visible Or goed2b.Visible Then
            raad2.Visible = True
            Timer1500.Enabled = True
        ElseIf goed3a.Visible Or goed3b.Visible Then
            btOef.Visible = True
            btHulp.Visible = False
            Timer1000.Enabled = True
            ' Reeks 3: after sums 1, 3, 5, 7 and 9 the next sum swaps aftrekker and verschil.
            If Val(lbTel3.Text) Mod 20 = 11 Then
                Dim som() As String = Split(sommen(2)(Val(lbTel3.Text) \ 10 - 1), " ")
                raad4.Text = "Proficiat ! ...  " & som(0) & " - " & som(2) & "  =  " & som(0) - som(2) & "  en  " & som(0) & " - " & som(0) - som(2) & "  =  ?"
                raad4.Visible = True
            Else
                raad3.Visible = True
            End If
            ' btOef hides red blocks for the sums with + of reeks 2 and shows none again.
            For i As Integer = 1 To 10
                panel1a1.Controls("Rood" & i).Visible = True
            Next
            If lbTel4.Text <> "0" Then
                panel1a1.Visible = False
                Panel1a2.Visible = False
                Panel1b1.Visible = False
            End If
        ElseIf goed1c.Visible Or goed2c.Visible Or goed3c.Visible Then
            raad1a.Visible = goed1c.Visible
            raad2a.Visible = goed2c.Visible
            raad3a.Visible = goed3c.Visible
            Timer1000.Enabled = True
        End If

        If goed3a.Visible = False And goed3b.Visible = False Then
            raad3.Visible = False
            raad4.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Runs once per start, 1.5 seconds after a mark a or b: it takes the mark and praise away and
    ''' places the "?" of the next step. The counter has already moved on to that step.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        Timer1500.Enabled = False
        goed1a.Visible = False
        goed2a.Visible = False
        goed1b.Visible = False
        goed2b.Visible = False
        raad1.Visible = False
        raad2.Visible = False
        KlikX.Visible = False

        Dim tellers() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5}
        Dim reeks As Integer = Array.FindIndex(tellers, Function(t) t.Text <> "0") + 1
        If reeks = 0 Then Exit Sub
        Dim stand As Integer = Val(tellers(reeks - 1).Text)
        Dim stap As Integer = stand Mod 10
        If stap = 1 Then Exit Sub 'de eerste stap van een oefening plaatst btOef

        If reeks <= 3 Then 'met getalbeelden; een som met + (reeks 2) begint bij de eerste term
            Dim som() As String = Split(sommen(reeks - 1)(stand \ 10), " ")
            Dim plus As Boolean = som(1) = "+"
            If plus Then stap = stap + 1
            If stap = 2 Then
                AT.Text = "1"
                AE.Text = "?"
            ElseIf stap = 3 Then
                min1.Visible = True
                plus1.Visible = plus
                Panel1b1.Visible = True
                For i As Integer = 1 To 10
                    Panel1b1.Controls("blauw" & i).Visible = i <= CInt(som(2))
                Next
                stok2.Visible = True
                min2.Visible = True
                plus2.Visible = plus
                aftrekker.Visible = True
                aftrekker.Text = "?"
            ElseIf stap = 4 Then
                stok3.Visible = True
                stok4.Visible = True
                min4.Visible = True
                plus4.Visible = plus
                tot10.Visible = True
                tot10.Text = "?"
            ElseIf stap = 5 Then
                lijn0.Visible = True
                panel1c3.Visible = True
                tienT.Text = "?"
            ElseIf stap = 6 Then
                tienT.Text = "1"
                tienE.Text = "?"
            ElseIf stap = 7 Then
                tienE.Text = "0"
                stok5.Visible = True
                stok6.Visible = True
                splits.Visible = True
                splits.Text = "?"
            ElseIf stap = 8 Then
                min3.Visible = True
                plus3.Visible = plus
                af10.Visible = True
                af10.Text = "?"
            ElseIf stap = 9 Then
                is1.Visible = True
                verschil.Visible = Not plus
                verschil.Text = "?"
                Panel1c2.Visible = plus
                somT.Text = "?"
            ElseIf stap = 10 Then
                somT.Text = "1"
                somE.Text = "?"
            End If

        ElseIf reeks = 4 Then 'met schema
            If stap = 2 Then
                tien1d1.Text = "?"
            ElseIf stap = 3 Then
                tien1d1.Text = "1"
                een1d1.Text = "?"
            ElseIf stap = 4 Then
                een1d1.Text = "0"
                splits1d2.Text = "?"
            ElseIf stap = 5 Then
                splits1d3.Text = "?"
            ElseIf stap = 6 Then
                verschil1d1.Text = "?"
            End If

        Else 'reeks 5: eerste stap, tweede stap, dus
            If stap = 2 Then
                tienT1b.Text = "1"
                tienE1b.Text = "?"
            ElseIf stap = 3 Then
                tienE1b.Text = "0"
                tienTx.Text = "1"
                tienEx.Text = "?"
            ElseIf stap = 4 Then
                tienEx.Text = "0"
                af10b.Text = "?"
            ElseIf stap = 5 Then
                verschil1b.Text = "?"
            ElseIf stap = 6 Then
                aftrektal2b.Text = Split(oef.Text, " ")(0)
                aftrekker2b.Text = Split(oef.Text, " ")(2)
                verschil2b.Text = "?"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs once per start, a second after a mark c or the end of a sum: it places the next step or
    ''' sum of the list (series 6 and 7) and, at the end of a series, shows the evaluation and writes
    ''' the result.
    ''' </summary>
    Private Sub Timer1000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1000.Tick
        Timer1000.Enabled = False

        'reeks 6: de tussenstappen, daarna de volgende oefening (de teller springt van 5 naar 6)
        If lbTel6.Text <> "0" Then
            If goed1c.Visible Then
                stap2a.Text = "10 - "
                stap2b.Text = "?"
            ElseIf goed2c.Visible Then
                verschil2c.Text = "?"
            ElseIf goed3c.Visible And lbTel6.Text <> "200" Then
                lbTel6.Text = CStr(Val(lbTel6.Text) + 1)
                Lijst(Val(lbTel6.Text) \ 5 + 1)
            End If
        End If
        'reeks 7: de volgende oefening; na de laatste blijft de teller op 40
        If lbTel7.Text <> "0" And v40.Text = "" And (goed1c.Visible Or goed2c.Visible) Then Lijst(Val(lbTel7.Text))

        If goed1c.Visible Or goed2c.Visible Or goed3c.Visible Then
            goed1c.Visible = False
            goed2c.Visible = False
            goed3c.Visible = False
            raad1a.Visible = False
            raad2a.Visible = False
            raad3a.Visible = False
            KlikX.Visible = False
        End If

        'einde van de reeks: evaluatie
        Dim einde() As Boolean = {lbTel1.Text = "101", lbTel2.Text = "101", lbTel3.Text = "101", lbTel4.Text = "101", lbTel5.Text = "101",
                                  lbTel6.Text = "200", lbTel7.Text = "40" And v40.Text <> ""}
        Dim reeks As Integer = Array.IndexOf(einde, True) + 1
        If reeks = 0 Then Exit Sub

        tChrono.Stop()
        btOef.Visible = False
        goed3a.Visible = False
        goed3b.Visible = False
        evaluatiepanel.Visible = True
        evaluatiepanel1a.Visible = reeks = 7
        tempo.Text = "0"
        tijd.Text = "0"
        If reeks = 7 Then 'tempobepaling
            lbTijd1.Text = CStr(Chrono)
            tijd.Text = lbTijd1.Text
            If Chrono > 300 Then tempo.Text = "-" Else tempo.Text = "+"
            Ev3.Text = "Je werkte  " & Chrono & "  seconden."
            Ev4.Text = "Minder dan 300 seconden : Flink zo !"
            Ev5.Text = "Meer dan 300 seconden : Te traag.   Nog eens oefenen."
        End If

        ' No or one mistake shows picBlij, two or three picFier, four or more picSip and a "-".
        Dim lof() As String = {"Alles   juist ! Bravo,", "Maar één fout ! Flink zo,", "Twee fouten ! Toch goed gewerkt,", "Drie   fouten ! Toch goed gewerkt,", "Te veel fouten ! Goed nadenken,"}
        lbEv1.Text = lof(Math.Min(Fout, 4))
        Ev1.Text = lbEv1.Text
        picBlij.Visible = Fout <= 1
        picFier.Visible = Fout = 2 Or Fout = 3
        picSip.Visible = Fout >= 4
        If Fout >= 4 Then
            voldoende.Text = "-"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer " & reeks & "."
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        Else
            voldoende.Text = "+"
            lbEv3.Text = "Kies nu in het menu  nummer " & reeks + 1 & "."
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        resultaat_invoegen(proeven(reeks - 1), tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
    End Sub

    ''' <summary>Places sum k (1 to 40) of the list for series 6 (with steps) and series 7.</summary>
    Private Sub Lijst(ByVal k As Integer)
        Dim som As String = Trim(Replace(Panel03.Controls.Find("oef" & k, True)(0).Text, "=", ""))
        verschil1c.Text = som & "  ="
        verschil2c.Text = ""
        stap1a.Text = Split(som, " ")(0) & " - "
        stap1b.Text = "?"
        stap2a.Text = ""
        stap2b.Text = ""
        verschil1d.Text = som
        verschil3d.Text = "?"
    End Sub

End Class
