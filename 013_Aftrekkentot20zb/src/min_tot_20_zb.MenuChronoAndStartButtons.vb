Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Menu item mnN marks series N: its counter lbTelN gets "1+" and the other six go back to "0".
    ''' Timer100 then opens the series.
    ''' </summary>
    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click, mn7.Click
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, mn7}
        Dim teller() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7}
        For i As Integer = 0 To 6
            teller(i).Text = If(menu(i) Is sender, "1+", "0")
        Next
    End Sub

    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    ''' <summary>
    ''' Series 7 only: the seconds count once the first sum is answered (v1 filled), as info1a tells.
    ''' Timer1000 reads lbTijd1 for the tempo.
    ''' </summary>
    Private Sub tChrono_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tChrono.Tick
        If lbTel7.Text > "0" And v1.Text <> "" Then
            lbTijd1.Visible = True
            lbSec.Visible = True
            Chrono = Chrono + 1
            lbTijd1.Text = Chrono
            info1a.Visible = False
            info2a.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Series 6: "500" starts the worked example that Timer1500 plays, the first time (btHier) or
    ''' again (btHier2). btHier1 skips it: the "511" step hands over to the pupil at once.
    ''' </summary>
    Private Sub btHier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHier.Click, btHier2.Click
        lbTel6.Text = "500"
    End Sub

    Private Sub btHier1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHier1.Click
        lbTel6.Text = "511"
        Timer1500_Tick(sender, e)
    End Sub

    ''' <summary>
    ''' The 0 key, for the steps whose answer is 0: 14 - 4 in series 1, the 0 of the 10 taken first
    ''' in series 2, 3 and 5, and 14 - 14 in series 2.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        If lbTel1.Text = "66" Then
            lbTel1.Text = "67"
            verschil.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "68" Then
            lbTel1.Text = "71"
            verschilE.Text = "0"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            verschil0.Text = "0"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Or lbTel2.Text = "16" Or lbTel2.Text = "26" Or lbTel2.Text = "36" Or lbTel2.Text = "46" Or lbTel2.Text = "56" Or lbTel2.Text = "66" Or lbTel2.Text = "76" Or lbTel2.Text = "86" Or lbTel2.Text = "96" Then
            lbTel2.Text = CStr(Val(lbTel2.Text) + 1)
            tienE.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Or lbTel3.Text = "36" Or lbTel3.Text = "56" Or lbTel3.Text = "76" Or lbTel3.Text = "96" Then
            lbTel3.Text = CStr(Val(lbTel3.Text) + 1)
            tienE.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Or lbTel5.Text = "11" Or lbTel5.Text = "21" Or lbTel5.Text = "31" Or lbTel5.Text = "41" Then
            lbTel5.Text = CStr(Val(lbTel5.Text) + 1)
            aftrekker2b.Text = "10"
            goed1b.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

    ''' <summary>
    ''' VOLGENDE OEFENING in series 1 to 5 (and the first sum when a series opens): clears the sum
    ''' just made and sets up the one the counter now stands at (1, 11, 21, ...), with its "?"
    ''' where the Klik handlers expect the first answer.
    ''' </summary>
    Private Sub btOef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOef.Click
        btOef.Visible = False
        Streep1.Visible = False
        Streep2.Visible = False
        raad3.Visible = False
        KlikX.Visible = False
        raad0.Text = "Vul op de plaats van het vraagteken"
        raad0b.Text = "het juiste getal in door op het juiste cijfer te klikken."

        If Panel01.Visible Then
            ' geel is the units digit of the number taken from, one yellow block each.
            Dim geel As Integer
            If lbTel3.Text = "0" Then
                geel = Val(Mid("8577694398", (Val(lbTel1.Text) + Val(lbTel2.Text)) \ 10 + 1, 1))
            Else
                geel = Val(Mid("7744995588", Val(lbTel3.Text) \ 10 + 1, 1))
            End If
            AT.Text = "?"
            For Each lb As Label In {AE, af, afT, afE, tienT, tienE, aftrektal, aftrekker, verschil, verschilT, verschilE, E1, E2, verschil0}
                lb.Text = ""
            Next
            For Each c As Control In {Panel1b1, Panel1b2, af, stok2, min1, min2, min3, min4, aftrektal, aftrekker, is1, is2, verschil, E1, E2, Panel1c2, panel2c2, panel2c3, panel2c4,
                                      raam1, raam2, raam3, raam4, raam5, raam6, raam7, raam8, stok3, stok4, stok5, stok6}
                c.Visible = False
            Next
            For Each lb As Label In panel1a1.Controls
                lb.BackColor = Color.Red
                lb.BorderStyle = BorderStyle.None
            Next
            For Each lb As Label In Panel1a2.Controls
                lb.BackColor = Color.SandyBrown
                lb.BorderStyle = BorderStyle.None
                lb.Visible = Val(Mid(lb.Name, 5)) <= geel
            Next
            For Each lb As Label In Panel1b1.Controls
                lb.BorderStyle = BorderStyle.None
                lb.Visible = False
            Next
            For Each lb As Label In Panel1b2.Controls
                lb.BorderStyle = BorderStyle.None
                lb.Visible = False
            Next

        ElseIf Panel02.Visible Then
            splits0a.Text = "?"
            For Each lb As Label In {splits2a1, splits2a2, aftrektal2a, aftrekker2a, verschil2a1, verschilT2a, verschilE2a, aftrekkerT2a, aftrekkerE2a, verschil2a3,
                                     aftrektal3a, aftrekker3a, aftrektal4a, verschil2b1, verschil2b2, aftrekker2b1, verschilT2b1, verschilE2b1}
                lb.Text = ""
            Next
            For Each c As Control In {spl53, spl24, spl72, spl32, spl43}
                c.Visible = False
            Next
            ' The sums are those that Timer1600 completes for each round.
            Select Case lbTel4.Text
                Case "1" : oef.Text = "18 - 5" : spl53.Visible = True
                Case "11" : oef.Text = "16 - 2" : spl24.Visible = True
                Case "21" : oef.Text = "19 - 7" : spl72.Visible = True
                Case "31" : oef.Text = "15 - 3" : spl32.Visible = True
                Case "41" : oef.Text = "17 - 4" : spl43.Visible = True
            End Select
            Select Case lbTel5.Text
                Case "1" : oef.Text = "14 - 13"
                Case "11" : oef.Text = "19 - 16"
                Case "21" : oef.Text = "17 - 15"
                Case "31" : oef.Text = "18 - 12"
                Case "41" : oef.Text = "16 - 13"
            End Select
            ' Series 5 first takes the ten away: the pupil completes the 0 of 10.
            aftrektal2b1.Text = Mid(oef.Text, 1, 2)
            aftrekker2b.Text = "1?"
        End If
    End Sub

    ''' <summary>
    ''' Drives the screen by polling: it places the panels, opens a series whose counter reads "1+",
    ''' plays and scores the goedx/foutx signals, shows the praise for a goed mark and hands it to
    ''' Timer1600 (a and b marks) or Timer1000 (c marks), and writes the 1 that Klik1 accepts
    ''' without writing it.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        If tbNaam.Text = "" Then tbNaam.Focus()

        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Then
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
            lbTijd2.Visible = False
            lbSec.Visible = False
            tChrono.Stop()

            raad1.Text = "Juist, " & tbNaam.Text & " !"
            raad2.Text = "Goed, " & tbNaam.Text & " !"
            raad3.Text = "Proficiat, " & tbNaam.Text & " !"
            raad4.Text = "Fout, " & tbNaam.Text & " !  Probeer opnieuw."
            raad1a.Text = "Bravo, " & tbNaam.Text & " !"
            raad2a.Text = "Prachtig, " & tbNaam.Text & " !"
            raad3a.Text = "Proficiat, " & tbNaam.Text & " !"
            raad4a.Text = "Fout, " & tbNaam.Text & " !  Probeer opnieuw."
            For Each c As Control In {raad1, raad2, raad3, raad4, raad1a, raad2a, raad3a, raad4a, info1, info1a, info2a, btHier, btHier1, btHier2, hulp1, hulp2, hulp3, hulp4,
                                      goed1a, goed2a, goed3a, goed1b, goed2b, goed3b, goed1c, goed2c, goed3c, fout1a, fout1b, fout1c, goedx, foutx,
                                      KlikX, Streep1, Streep2, btOef, Panel01, Panel02, Panel03}
                c.Visible = False
            Next
            raad0.Visible = True
            raad0b.Visible = True
            Panel0.Visible = True
            For i As Integer = 1 To 40
                Panel03.Controls("v" & i).Text = ""
            Next

            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0

            If lbTel4.Text = "1+" Or lbTel5.Text = "1+" Then
                ' Series 4 splits the units with a split card, series 5 takes the ten away first.
                Panel02.Visible = True
                Panel2a1.Visible = lbTel4.Text = "1+"
                Panel2a2.Visible = lbTel4.Text = "1+"
                is1a.Visible = lbTel4.Text = "1+"
                Panel2b1.Visible = lbTel5.Text = "1+"
                Panel2b2.Visible = lbTel5.Text = "1+"
                is1ax.Visible = lbTel5.Text = "1+"
                aftrekker2b1.Visible = lbTel5.Text = "1+"
            ElseIf lbTel6.Text = "1+" Or lbTel7.Text = "1+" Then
                ' Series 6 fills in the worked sheet (Panel3a1, Panel3a2), series 7 only the
                ' answer (Panel3b1), against the clock.
                Panel03.Location = New Point(3, 3)
                Panel03.Visible = True
                Panel3a1.Visible = lbTel6.Text = "1+"
                Panel3a2.Visible = lbTel6.Text = "1+"
                Panel3b1.Visible = lbTel7.Text = "1+"
                oef0.Text = "17 - 5"
                oef0.Visible = True
                oefx.Visible = False
                aftrektal1b.Text = "?"
                For Each lb As Label In {aftrektalT2b, aftrektalE2b, aftrekker1b, aftrekkerT2b, aftrekkerE2b, verschil1b, verschilT2b, verschilE2b, verschil1c, verschil2c}
                    lb.Text = ""
                Next
            Else
                Panel01.Visible = True
            End If

            If lbTel6.Text = "1+" Then
                raad0.Text = "Klik         om te zien hoe het moet."
                raad0b.Text = "Als je al weet hoe het moet, klik dan          ."
                btHier.Visible = True
                btHier1.Visible = True
            ElseIf lbTel7.Text = "1+" Then
                raad0.Visible = False
                raad0b.Visible = False
                info1a.Visible = True
                info2a.Visible = True
                Chrono = 0
                tChrono.Start()
            End If

            ' "1" is the first step; leaving "1+" stops this reset from repeating.
            For Each teller As Label In {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7}
                If teller.Text = "1+" Then teller.Text = "1"
            Next
            If Panel01.Visible Or Panel02.Visible Then btOef_Click(sender, e)
        End If

        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If

        ' goedx and foutx are one-shot signals: hiding them scores each answer once. The example
        ' of series 6 (lbTel6 from 500) shows goedx only for its sound.
        If Val(lbTel6.Text) >= 500 And goedx.Visible Then
            goedx.Visible = False
        ElseIf goedx.Visible Then
            goedx.Visible = False
            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        ElseIf foutx.Visible Then
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = Not Panel03.Visible
            raad4a.Visible = Panel03.Visible
            info1.Visible = False
            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If

        ' A goed mark shows its praise and blocks the keys (KlikX) until the timer that takes the
        ' step further hides the mark again.
        If goed1a.Visible Or goed1b.Visible Or goed2a.Visible Or goed2b.Visible Or goed3a.Visible Or goed3b.Visible Then
            KlikX.Visible = True
            fout1a.Visible = False
            fout1b.Visible = False
            raad4.Visible = False
            raad1.Visible = goed1a.Visible Or goed1b.Visible
            raad2.Visible = goed2a.Visible Or goed2b.Visible
            raad3.Visible = goed3a.Visible Or goed3b.Visible
            Timer1600.Enabled = True
        ElseIf goed1c.Visible Or goed2c.Visible Or goed3c.Visible Then
            KlikX.Visible = True
            fout1c.Visible = False
            raad4a.Visible = False
            info1.Visible = False
            raad1a.Visible = goed1c.Visible
            raad2a.Visible = goed2c.Visible
            raad3a.Visible = goed3c.Visible
            Timer1000.Enabled = True
        End If

        ' The tens digit 1 is accepted by Klik1 without being written: it goes into the field
        ' still showing "?" (or, where no "?" was put, the field that step fills).
        If goed1a.Visible Or goed1b.Visible Or goed2b.Visible Then
            For Each lb As Label In {AT, afT, tienT, verschilT, aftrekkerT2a, verschilT2b1}
                If lb.Text = "?" Then lb.Text = "1"
            Next
        End If
        If goed1b.Visible And Val(lbTel4.Text) Mod 10 = 8 Then verschilT2a.Text = "1"
        If goed2c.Visible And Val(lbTel6.Text) Mod 10 = 5 Then aftrektalT2b.Text = "1"
        If goed2c.Visible And Val(lbTel6.Text) Mod 10 = 7 And aftrekkerE2b.Text = "" Then aftrekkerT2b.Text = "1"
        If goed1c.Visible And Val(lbTel6.Text) Mod 10 = 8 And aftrekkerT2b.Text = "" Then verschilT2b.Text = "1"
        If goed1c.Visible And lbTel7.Text Like "*[+-]" Then verschil1c.Text = "1"

        ' Series 7 ends after its 40th sum: "42" is the value Timer1000 evaluates, with the time.
        If lbTel7.Text = "41" Then
            lbTel7.Text = "42"
            tChrono.Stop()
        End If
    End Sub

End Class
