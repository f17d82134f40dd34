Partial Public Class maal_tot_20
    Inherits System.Windows.Forms.Form

    ' The sums that the Klik handlers accept, as (groups, per group). Series 1 shows clowns in
    ' Panel1a1..7, series 2 and 3 faces in the blij rows of Panel02.
    Private ReadOnly Groepen1(,) As Integer = {{7, 2}, {3, 5}, {4, 3}, {5, 2}, {6, 3}, {5, 4}}
    Private ReadOnly Groepen2(,) As Integer = {{3, 4}, {2, 5}, {3, 6}, {2, 7}, {6, 2}, {5, 3}, {4, 4}, {3, 3}}
    Private ReadOnly Groepen3(,) As Integer = {{3, 5}, {5, 2}, {4, 3}, {5, 4}, {3, 6}}
    ' Series 4: two sheets of twenty in lb1..lb20, each product beside the sum of the same numbers.
    Private ReadOnly Sommen4() As String = {"7 x 2 = 14", "7 + 2 = 9", "5 x 3 = 15", "5 + 3 = 8", "4 x 4 = 16", "4 + 4 = 8", "5 + 4 = 9", "5 x 4 = 20", "4 + 0 = 4", "4 x 0 = 0",
        "9 + 2 = 11", "9 x 2 = 18", "2 + 9 = 11", "2 x 9 = 18", "6 x 3 = 18", "6 + 3 = 9", "3 x 6 = 18", "3 + 6 = 9", "5 x 2 = 10", "5 + 2 = 7",
        "2 x 5 = 10", "2 + 5 = 7", "1 x 1 = 1", "1 + 1 = 2", "3 x 3 = 9", "3 + 3 = 6", "6 + 2 = 8", "6 x 2 = 12", "2 x 6 = 12", "2 + 6 = 8",
        "4 x 3 = 12", "4 + 3 = 7", "3 + 4 = 7", "3 x 4 = 12", "4 x 5 = 20", "4 + 5 = 9", "5 x 4 = 20", "5 + 4 = 9", "10 x 2 = 20", "8 x 2 = 16"}

    ''' <summary>
    ''' Menu item mnN marks series N: its counter lbTelN gets "1+" and the other four go back to "0".
    ''' Timer100 then opens the series.
    ''' </summary>
    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5}
        Dim teller() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5}
        For i As Integer = 0 To 4
            teller(i).Text = If(menu(i) Is sender, "1+", "0")
        Next
    End Sub

    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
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

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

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

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click, webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
        punten.Visible = False
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        punten.Visible = True
    End Sub

    ''' <summary>
    ''' btAan hides aan, which the Klik handlers read as the sound switch.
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
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' The x key: in series 2 the fourth step of each sum (4, 14, ... 74) puts the sign between the
    ''' factors; everywhere else it is wrong, like the plus key.
    ''' </summary>
    Private Sub maal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maal.Click
        If lbTel2.Text = "4" Or lbTel2.Text = "14" Or lbTel2.Text = "24" Or lbTel2.Text = "34" Or lbTel2.Text = "44" Or lbTel2.Text = "54" Or lbTel2.Text = "64" Or lbTel2.Text = "74" Then
            lbTel2.Text = CStr(Val(lbTel2.Text) + 1)
            maal1a.Text = "x"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    ''' <summary>
    ''' What a box shows at step s of a sum: "?" while it is asked (step stap), its value once
    ''' answered, nothing before.
    ''' </summary>
    Private Function Vak(ByVal s As Integer, ByVal stap As Integer, ByVal waarde As String) As String
        If s = stap Then Return "?"
        If s > stap Then Return waarde
        Return ""
    End Function

    ''' <summary>
    ''' Sets up the sum that the counter of the open series stands at (tens = sum, units = step).
    ''' </summary>
    Private Sub Toon()
        If lbTel1.Text <> "0" Then
            Dim t As Integer = Val(lbTel1.Text)
            Dim g As Integer = Groepen1(t \ 10, 0)
            Dim k As Integer = Groepen1(t \ 10, 1)
            For i As Integer = 1 To 7
                Panel01.Controls("Panel1a" & i).Visible = i <= g
                For j As Integer = 1 To 5
                    Controls.Find("clown" & (5 * (i - 1) + j), True)(0).Visible = j <= k
                Next
                Panel1b1.Controls("term" & i).Visible = i <= g
                Panel1b1.Controls("term" & i).Text = Vak(t Mod 10, 1, CStr(k))
                If i < 7 Then Panel1b1.Controls("plus" & i).Visible = i < g
            Next
            fac1.Text = Vak(t Mod 10, 2, CStr(g))
            fac2.Text = Vak(t Mod 10, 3, CStr(k))
            prod1t.Text = Vak(t Mod 10, 4, CStr(g * k \ 10))
            prod1e.Text = Vak(t Mod 10, 5, "")

        ElseIf lbTel2.Text <> "0" Or lbTel3.Text <> "0" Then
            Dim t As Integer = Val(lbTel2.Text) + Val(lbTel3.Text)
            Dim s As Integer = t Mod 10
            Dim g, k As Integer
            If lbTel2.Text <> "0" Then
                g = Groepen2(t \ 10, 0)
                k = Groepen2(t \ 10, 1)
            Else
                g = Groepen3(t \ 10, 0)
                k = Groepen3(t \ 10, 1)
            End If
            ' A group is a row of faces; six groups of two stand as columns.
            Dim rijen As Boolean = g <= 5
            For r As Integer = 1 To 5
                For c As Integer = 1 To 7
                    Panel02.Controls("blij" & (7 * (r - 1) + c)).Visible = If(rijen, r <= g And c <= k, c <= g And r <= k)
                Next
                Panel02.Controls("h" & r).Visible = rijen And r <= g
            Next
            For c As Integer = 1 To 7
                Panel02.Controls("v" & c).Visible = Not rijen And c <= g
            Next
            If lbTel2.Text <> "0" Then
                fac1a.Text = Vak(s, 1, CStr(g))
                fac2a.Text = Vak(s, 2, CStr(k))
                fac3a.Text = Vak(s, 3, CStr(g))
                maal1a.Text = Vak(s, 4, "x")
                fac4a.Text = Vak(s, 5, CStr(k))
                If g * k < 10 Then
                    prod1at.Text = ""
                    prod1ae.Text = Vak(s, 6, "")
                Else
                    prod1at.Text = Vak(s, 6, CStr(g * k \ 10))
                    prod1ae.Text = Vak(s, 7, "")
                End If
            Else
                fac1b.Text = Vak(s, 1, CStr(g))
                fac2b.Text = Vak(s, 2, CStr(k))
                fac3b.Text = Vak(s, 3, CStr(k))
                fac4b.Text = Vak(s, 4, CStr(g))
                prod1bt.Text = Vak(s, 5, CStr(g * k \ 10))
                prod1be.Text = Vak(s, 6, "")
            End If

        ElseIf lbTel4.Text <> "0" Then
            ' The counter passes 200 when the second sheet starts; Klik1 writes the tens digit of a
            ' product into its label, which is shown here after the sum.
            Dim t As Integer = Val(lbTel4.Text)
            Dim blad As Integer = If(t > 200, 20, 0)
            For k As Integer = 1 To 20
                Dim oef As String = Sommen4(blad + k - 1)
                Dim vraag As String = Microsoft.VisualBasic.Left(oef, InStr(oef, "=") + 1)
                If blad + k <= t \ 10 Then
                    Panel04.Controls("lb" & k).Text = oef
                ElseIf blad + k = t \ 10 + 1 And t Mod 10 = 2 Then
                    Panel04.Controls("lb" & k).Text = vraag & Mid(oef, InStr(oef, "=") + 2, 1) & "?"
                ElseIf blad + k = t \ 10 + 1 Then
                    Panel04.Controls("lb" & k).Text = vraag & "?"
                Else
                    Panel04.Controls("lb" & k).Text = vraag
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Drives the screen by polling: it places the panels, opens a series whose counter reads "1+",
    ''' scores the goedx/foutx signals and shows the praise for a goed mark, handing it to Timer1500
    ''' (series 1 to 4) or Timer1000 (series 5).
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        If tbNaam.Text = "" Then tbNaam.Focus()

        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Then
            punten.Visible = True
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            auteurspanel.Visible = False
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
            lbTijd1.Visible = False
            lbSec.Visible = False
            tChrono.Stop()
            Timer1000.Enabled = False
            Timer1500.Enabled = False

            raad1.Text = "Juist, " & tbNaam.Text & " !"
            raad2.Text = "Goed, " & tbNaam.Text & " !"
            raad3.Text = "Proficiat, " & tbNaam.Text & " !"
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            For Each c As Control In {raad1, raad2, raad3, raad3a, info1a, goed1, goed2, goed3, fout1, goedx, foutx, KlikX}
                c.Visible = False
            Next
            raad0.Visible = True

            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0

            Panel0.Visible = lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+"
            Panel01.Visible = lbTel1.Text = "1+"
            Panel02.Visible = lbTel2.Text = "1+" Or lbTel3.Text = "1+"
            Panel2a.Visible = lbTel2.Text = "1+"
            Panel2b.Visible = lbTel3.Text = "1+"
            Panel04.Visible = lbTel4.Text = "1+"
            Panel05.Visible = lbTel5.Text = "1+"

            If lbTel5.Text = "1+" Then
                ' The answers go into p1..p10 and v11..v40; tChrono counts once p1 holds the first.
                For i As Integer = 1 To 40
                    Panel05.Controls("oef" & i).Text = ""
                    Panel05.Controls(If(i <= 10, "p", "v") & i).Text = ""
                Next
                oef0.Text = "1 x 2"
                oefx.Text = ""
                Panel4a1.Visible = True
                verschil1c.Text = ""
                verschil2c.Text = "?"
                info1a.Visible = True
                Chrono = 0
                tChrono.Start()
            End If

            ' "1" is the first step; leaving "1+" stops this reset from repeating.
            For Each teller As Label In {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5}
                If teller.Text = "1+" Then teller.Text = "1"
            Next
            Toon()
        End If

        ' goedx and foutx are one-shot signals: hiding them scores each answer once.
        If goedx.Visible Then
            goedx.Visible = False
            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        ElseIf foutx.Visible Then
            foutx.Visible = False
            If aan.Visible = True Then
                audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
            End If
            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If

        ' Series 5: a finished sum goes into the list, "401" (the 40th) becomes the "402" that
        ' Timer1000 evaluates, with the time.
        If goed3.Visible And lbTel5.Text <> "0" Then
            Dim k As Integer = Val(lbTel5.Text) \ 10
            Panel05.Controls("oef" & k).Text = oef0.Text & oefx.Text & "  ="
            Panel05.Controls(If(k <= 10, "p", "v") & k).Text = verschil1c.Text & verschil2c.Text
            If lbTel5.Text = "401" Then
                lbTel5.Text = "402"
                tChrono.Stop()
            End If
        End If

        ' A goed mark shows its praise and blocks the keys (KlikX) until the timer that takes the
        ' step further hides the mark again; Timer1000 hides raad2 after a goed3 in series 5.
        If goed1.Visible Or goed2.Visible Or goed3.Visible Then
            KlikX.Visible = True
            fout1.Visible = False
            raad1.Visible = goed1.Visible
            raad2.Visible = goed2.Visible Or goed3.Visible And lbTel5.Text <> "0"
            raad3.Visible = goed3.Visible And lbTel5.Text = "0"
            If lbTel5.Text = "0" Then
                Timer1500.Enabled = True
            Else
                Timer1000.Enabled = True
            End If
        End If

        If lbTel4.Text <> "0" Then Toon()
    End Sub

    ''' <summary>
    ''' Series 1 to 4: after the praise the next step or sum is set up; at the end value of a series
    ''' Timer1000 evaluates it.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        Timer1500.Enabled = False
        For Each c As Control In {goed1, goed2, goed3, raad1, raad2, raad3, KlikX}
            c.Visible = False
        Next
        If lbTel1.Text = "61" Or lbTel2.Text = "81" Or lbTel3.Text = "51" Or lbTel4.Text = "401" Then
            Timer1000.Enabled = True
        Else
            Toon()
        End If
    End Sub

End Class
