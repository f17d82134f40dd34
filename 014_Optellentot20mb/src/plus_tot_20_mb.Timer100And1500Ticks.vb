Partial Public Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Timer100 tick and drives the screen by polling: it places the panels, opens the
    ''' series whose counter reads "1+", consumes the goedx/foutx signals for sound and score, and
    ''' answers the goed marks with praise and the timer that takes the next step.
    ''' </summary>
    Private Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick

        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        If tbNaam.Text = "" Then tbNaam.Focus()  'naampanel

        'nieuwe reeks: alles terugzetten
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or
           lbTel5.Text = "1+" Or lbTel6.Text = "1+" Then

            raad1.Text = "Bravo, " & tbNaam.Text & " !"
            raad2.Text = "Prachtig, " & tbNaam.Text & " !"
            raad3.Text = "Proficiat, " & tbNaam.Text & " !"
            raad4.Text = "Fout, " & tbNaam.Text & " !  Probeer opnieuw."
            raad1a.Text = raad1.Text
            raad2a.Text = raad2.Text
            raad3a.Text = raad3.Text
            raad4a.Text = raad4.Text

            Ev3.Text = "Heb  je  vlug  gewerkt ? ..."
            Ev4.Text = "Minder dan 220  seconden : Flink zo !   Je mag stoppen."
            Ev5.Text = "Minder dan 300 seconden : Nog goed!   Je mag stoppen."
            Ev6.Text = "Meer dan 300 seconden : Te traag.   Nog eens oefenen."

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

            Panel0.Visible = True
            Panel01.Visible = False
            Panel02.Visible = False
            Panel03.Visible = False
            raad0.Visible = True
            raad0b.Visible = True

            btOef.Visible = False
            btJa.Visible = False
            btNee.Visible = False
            btHulp.Visible = False
            KlikX.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False
            goed1c.Visible = False
            goed2c.Visible = False
            goed3c.Visible = False
            goed1x.Visible = False
            fout1a.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raad1a.Visible = False
            raad2a.Visible = False
            raad3a.Visible = False
            raad4a.Visible = False

            tChrono.Stop()
            lbTijd1.Visible = False
            lbSec.Visible = False

        End If

        ' Series 1 to 4 open their first sum through btOef, as every later sum is opened; the
        ' first sum itself is set here because btOef only knows the sums from "11" on.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Then 'veld 1 en 2: met getalbeelden
            Panel01.Visible = True
            panel1c.Visible = True
            Panel1d.Visible = True
            panel1a1.Visible = True
            Panel1b1.Visible = True
            stok1.Visible = True
            Panel1e.Visible = False

            If lbTel1.Text = "1+" Then
                lbTel1.Text = "1"
                btOef_Click(btOef, EventArgs.Empty)
                Rood9.Visible = False               '8 + 5
                Rood10.Visible = False
            Else
                lbTel2.Text = "1"
                btOef_Click(btOef, EventArgs.Empty)
                Rood5.Visible = False               '4 + 8
                Rood6.Visible = False
                Rood7.Visible = False
                Rood8.Visible = False
                Rood9.Visible = False
                Rood10.Visible = False
            End If

        ElseIf lbTel3.Text = "1+" Then 'veld 3: met schema
            lbTel3.Text = "1"
            Panel01.Visible = True
            Panel1e.Visible = True
            panel1c.Visible = False
            Panel1c1.Visible = False
            Panel1d.Visible = False
            panel1a1.Visible = False
            Panel1b1.Visible = False
            lbPlus1.Visible = False
            stok1.Visible = False
            stok2.Visible = False
            btOef_Click(btOef, EventArgs.Empty)
            Term1.Text = "8"
            Term2.Text = "7"

        ElseIf lbTel4.Text = "1+" Then 'veld 4: zonder getalbeelden
            lbTel4.Text = "1"
            Panel02.Visible = True
            btOef_Click(btOef, EventArgs.Empty)
            lbOef.Text = "7 + 5"
            lTerm1.Text = "7"

        ElseIf lbTel5.Text = "1+" Or lbTel6.Text = "1+" Then 'reeks van 40 oefeningen
            Panel03.Visible = True
            Panel3a.Visible = True
            raad0.Visible = False
            raad0b.Visible = False
            For Each p As Panel In {Panel3b1, Panel3b2, Panel3b3, Panel3b4, Panel3c1, Panel3c2, Panel3c3, Panel3c4}
                For Each vak As Control In p.Controls
                    vak.Text = ""
                Next
            Next

            If lbTel5.Text = "1+" Then 'met tussenstappen
                lbTel5.Text = "1"
                lbSom1.Text = "6 + 8 ="
                lbSom2.Text = ""
                lbSom3.Text = ""
                lbStap1.Text = "6   +"
                lbStap2.Text = "?"
                lbStap3.Text = ""
                lbStap4.Text = ""
                Panel3a1.Visible = True
                Panel3a2.Visible = True
                Panel3a3.Visible = True
                Panel3b.Visible = False
                lbSom4.Visible = False
                lbSom5.Visible = False
                info1.Visible = True
                info1a.Visible = False
                info2a.Visible = False
                Panel3b1.Visible = True
                Panel3b2.Visible = True
                Panel3b3.Visible = True
                Panel3b4.Visible = True
                Panel3c1.Visible = False
                Panel3c2.Visible = False
                Panel3c3.Visible = False
                Panel3c4.Visible = False
            Else 'zonder tussenstappen en met tijdopname
                lbTel6.Text = "1"
                lbSom4.Text = "6 + 8"
                lbSom6.Text = "?"
                Panel3a1.Visible = False
                Panel3a2.Visible = False
                Panel3a3.Visible = False
                Panel3b.Visible = True
                lbSom4.Visible = True
                lbSom5.Visible = False
                info1.Visible = False
                info1a.Visible = True
                info2a.Visible = True
                Panel3b1.Visible = False
                Panel3b2.Visible = False
                Panel3b3.Visible = False
                Panel3b4.Visible = False
                Panel3c1.Visible = True
                Panel3c2.Visible = True
                Panel3c3.Visible = True
                Panel3c4.Visible = True
                Chrono = 0
                tChrono.Start()
            End If
        End If

        ' The sound is loaded before the score step below hides goedx and foutx.
        If goedx.Visible = True And aan.Visible = True Then 'laadt een geluid
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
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

            If lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
                raad1a.Visible = False
                raad2a.Visible = False
                raad3a.Visible = False
                raad4a.Visible = True
                info1.Visible = False
            Else
                raad1.Visible = False
                raad2.Visible = False
                raad3.Visible = False
                raad4.Visible = True
            End If

            ' Veld 3: after the first mistake of a sum the help button and the number images come,
            ' neutral, so that btHulp can colour them.
            If lbTel3.Text <> "0" And btHulp.Visible = False Then
                btHulp.Visible = True
                panel1a1.Visible = True
                Panel1b1.Visible = True
                lbPlus1.Visible = True
                For i As Integer = 1 To 10
                    panel1a1.Controls("Rood" & i).Visible = True
                    panel1a1.Controls("Rood" & i).BackColor = Color.Red
                    Panel1b1.Controls("Geel" & i).Visible = True
                    Panel1b1.Controls("Geel" & i).BackColor = Color.SandyBrown
                    CType(Panel1b1.Controls("Geel" & i), Label).BorderStyle = BorderStyle.None
                Next
            End If
        End If

        ' Marks a and b (series 1 to 4) wait for Timer1500, which places the next "?". The end of
        ' a sum (goed3a, goed3b) offers btOef and lets Timer1000 close a finished series. Marks c
        ' (series 5 and 6) go to Timer1000, which loads the next step or sum.
        If goed1a.Visible Or goed2a.Visible Or goed3a.Visible Or goed1b.Visible Or goed2b.Visible Or goed3b.Visible Or
           goed1c.Visible Or goed2c.Visible Or goed3c.Visible Then
            fout1a.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            KlikX.Visible = True
        End If

        If goed1a.Visible Or goed1b.Visible Then
            raad1.Visible = True
            raad2.Visible = False
            Timer1500.Enabled = True
        ElseIf goed2a.Visible Or goed2b.Visible Then
            raad2.Visible = True
            raad1.Visible = False
            Timer1500.Enabled = True
        ElseIf goed3a.Visible Or goed3b.Visible Then
            raad3.Visible = True
            btOef.Visible = True
            Timer1000.Enabled = True
            If lbTel3.Text <> "0" Then
                btHulp.Visible = False
                panel1a1.Visible = False
                Panel1b1.Visible = False
                lbPlus1.Visible = False
            End If
        ElseIf goed1x.Visible Then
            Timer1500.Enabled = True
        ElseIf goed1c.Visible Or goed2c.Visible Or goed3c.Visible Then
            raad1a.Visible = goed1c.Visible
            raad2a.Visible = goed2c.Visible
            raad3a.Visible = goed3c.Visible
            info1.Visible = False
            info1a.Visible = False
            info2a.Visible = False
            ' The tens digit of the sum is answered in T (the list); it shows in lbSom2 as well.
            If Val(lbTel5.Text) Mod 5 = 4 Then lbSom2.Text = "1"
            Timer1000.Enabled = True
        End If

        If goed3a.Visible = False And goed3b.Visible = False Then raad3.Visible = False

        ' End of series 6: the clock stops at the time that Timer1000 stores.
        If lbTel6.Text = "41" Then tChrono.Stop()

    End Sub

    ''' <summary>
    ''' Runs once per start, 1.5 seconds after a mark a, b or x: it takes the mark and praise away
    ''' and places the "?" of the next step. The counter has already moved on to that step.
    ''' </summary>
    Private Sub Timer1500_Tick(sender As Object, e As EventArgs) Handles Timer1500.Tick
        Timer1500.Enabled = False

        goed1a.Visible = False
        goed2a.Visible = False
        goed1b.Visible = False
        goed2b.Visible = False
        goed1x.Visible = False
        raad1.Visible = False
        raad2.Visible = False
        KlikX.Visible = False

        'veld 1 en 2 (veld 2 heeft een stap meer: de verwisseling bij stap 3)
        Dim stap As Integer = 0
        If lbTel1.Text <> "0" Then stap = Val(lbTel1.Text) Mod 10
        If lbTel2.Text <> "0" Then stap = (Val(lbTel2.Text) - 1) Mod 10 + 1
        If lbTel2.Text <> "0" And stap = 3 Then
            btJa.Visible = True
            btNee.Visible = True
            KlikX.Visible = True
            raad0.Text = "Moeten de getallen van plaats wisselen?"
            raad0b.Text = "Klik  op  JA  of  NEEN ."
            stap = 0
        ElseIf lbTel2.Text <> "0" And stap > 3 Then
            If stap = 4 Then raad0b.Text = "Hoeveel doe je eerst bij ?"
            stap = stap - 1
        End If

        If stap = 2 Then
            lbPlus1.Visible = True
            stok2.Visible = True
            lbPlus2.Visible = True
            lbTerm2.Visible = True
            lbTerm2.Text = "?"
        ElseIf stap = 3 Then
            lbPlus4.Visible = True
            lbTot10.Visible = True
            lbTot10.Text = "?"
        ElseIf stap = 4 Then
            lijn0.Visible = True
            Panel1c1.Visible = True
            lbTiental.Text = "?"
        ElseIf stap = 5 Then
            lbTiental.Text = "1"
            lbEenh0.Text = "?"
        ElseIf stap = 6 Then
            lbEenh0.Text = "0"
            lbStok1.Visible = True
            lbStok2.Visible = True
            lbStok3.Visible = True
            lbStok4.Visible = True
            lbSpl.Visible = True
            lbSpl.Text = "?"
        ElseIf stap = 7 Then
            lbPlus3.Visible = True
            lbBij10.Visible = True
            lbBij10.Text = "?"
        ElseIf stap = 8 Then
            lbIs.Visible = True
            Panel1c2.Visible = True
            lbSomT.Text = "?"
        ElseIf stap = 9 Then
            lbSomT.Text = "1"
            lbSomE.Text = "?"
        End If

        'veld 3: het schema
        If lbTel3.Text <> "0" Then
            stap = Val(lbTel3.Text) Mod 10
            If stap = 2 Then
                Tiental.Text = "?"
            ElseIf stap = 3 Then
                Tiental.Text = "1"
                Eenh0.Text = "?"
            ElseIf stap = 4 Then
                Eenh0.Text = "0"
                Spl.Text = "?"
            ElseIf stap = 5 Then
                Bij10.Text = "?"
            ElseIf stap = 6 Then
                SomT.Text = "?"
            ElseIf stap = 7 Then
                SomT.Text = "1"
                SomE.Text = "?"
            End If
        End If

        'veld 4: eerste stap, tweede stap, dus
        If lbTel4.Text <> "0" Then
            stap = Val(lbTel4.Text) Mod 10
            If stap = 3 Then
                lTiental.Text = "?"
            ElseIf stap = 4 Then
                lTiental.Text = "1"
                lEenh0.Text = "0"
                lTiental2.Text = "?"
            ElseIf stap = 5 Then
                lTiental2.Text = "1"
                lEenh2.Text = "0"
                lBij10.Text = "?"
            ElseIf stap = 6 Then
                lSomT1.Text = "?"
            ElseIf stap = 7 Then
                lSomT1.Text = "1"
                lSomE1.Text = "?"
            ElseIf stap = 8 Then
                lTermA.Text = Trim(Split(lbOef.Text, "+")(0))
                lTermB.Text = Trim(Split(lbOef.Text, "+")(1))
                lSomT2.Text = "?"
            ElseIf stap = 9 Then
                lSomT2.Text = "1"
                lSomE2.Text = "?"
            End If
        End If
    End Sub

End Class
