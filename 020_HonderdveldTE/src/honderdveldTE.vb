' Runs a hundred-field counting exercise form by polling on a timer. On each tick it first starts
' a requested exercise, then turns answer flags set elsewhere into scores and feedback. Control
' text and visibility hold the shared state: a label reading "1+" asks for a fresh exercise, and a
' visible goedx or foutx marks an answer waiting to be scored. Timer1000 and Timer2000 take over
' after a score, and the reset stops both before a new exercise begins.
Partial Public Class honderdveldTE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Timer100 tick, so each block must consume its own trigger (rewrite "1+" to
    ''' "1", hide goedx or foutx, show KlikY again), or it would fire again on the next tick.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        naampanel.Location = New Point(0, 0)
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        If tbNaam.Text = "" Then tbNaam.Focus()

        'nieuwe oefening: alles terug op beginwaarde
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Then
            ' Stopping both timers first keeps a pending next-question or evaluation step from
            ' firing into the cleared exercise.
            Timer1000.Enabled = False
            Timer2000.Enabled = False
            raad1.Text = "Fout, " + tbNaam.Text + " !"
            ' Clears both fields in one pass. For i = 35 the loop blanks lb35 in Panel2a and lb135
            ' in Panel1a, so each panel must contain every name in its range (1 to 99 and 101 to
            ' 199).
            For i As Integer = 1 To 99
                Panel2a.Controls("lb" & i).Text = ""
                Panel2a.Controls("lb" & i).BackColor = Color.LemonChiffon
                Panel1a.Controls("lb" & (i + 100)).Text = ""
                Panel1a.Controls("lb" & (i + 100)).BackColor = Color.LemonChiffon
            Next
            Som1.Text = "" : Som2.Text = "" : Getal1.Text = "" : Getal2.Text = "" : Getal3.Text = ""
            goedx.Visible = False : foutx.Visible = False
            goed1.Visible = False : goed2.Visible = False : fout1.Visible = False : pic0.Visible = False : zon.Visible = False
            raad1.Visible = False : raad2.Visible = False : btHulp.Visible = False : btOef.Visible = False
            vraagteken.Visible = False : lbInfo.Visible = False
            KlikX.Visible = True : KlikY.Visible = True
            'oefeningen 2 en 5 op het honderdveld met de vakjes, 1, 3 en 4 met de cijferknoppen
            Panel2a.Visible = lbTel2.Text = "1+" Or lbTel5.Text = "1+"
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
            evaluatiepanel.Visible = False : picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False
        End If

        ' ElseIf picks the lowest-numbered requested exercise. Rewriting its label to "1" ends the
        ' reset, while any other label still at "1+" triggers another full reset on the next tick.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            vraagteken.Location = New Point(7, 105) : vraagteken.Visible = True : lb121.BackColor = Color.Aqua
            Som1.Text = "2"
            KlikX.Visible = False
            raad0.Text = tbNaam.Text & ", klik op het juiste cijfer van de eenheden."
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            Som1.Text = "5" : Som2.Text = "2"
            raad0.Text = tbNaam.Text + ", klik in het juiste vakje van het honderdveld."
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            ' lb135 is cell 35 in Panel1a, since that panel's cells carry an offset of 100.
            lb135.Text = "35" : lb135.BackColor = Color.Aqua
            lbInfo.Text = "1 meer dan 35" : lbInfo.Visible = True
            KlikY.Visible = False
            raad0.Text = tbNaam.Text & ", klik op het juiste cijfer van de tientallen."
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            lb121.Text = "21" : lb121.BackColor = Color.Aqua
            lbInfo.Text = "Tel per 1 verder van 21 af." : lbInfo.Visible = True
            KlikY.Visible = False
            raad0.Text = tbNaam.Text & ", klik op het juiste cijfer van de tientallen."
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            lb32.Text = "32" : lb32.BackColor = Color.Aqua
            lbInfo.Text = "Tel per 1 verder van 32 af." : lbInfo.Visible = True
            raad0.Text = tbNaam.Text + ", klik in het juiste vakje van het honderdveld."
        End If

        'score; Timer2000 toont daarna de volgende opdracht of de evaluatie
        If goedx.Visible = True Then
            goedx.Visible = False
            If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
            fout1.Visible = False : pic0.Visible = False : raad1.Visible = False : raad2.Visible = False : btHulp.Visible = False
            Timer2000.Enabled = True
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout4.wav"
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
            raad1.Visible = True
            ' Both statements after Then belong to the single-line If, so the extra hint and help
            ' button appear only for the button exercises 1, 3 and 4.
            If Panel2a.Visible = False Then raad2.Visible = True : btHulp.Visible = True
        End If

        'een juist cijfer dekt de knoppen af; btOef of Timer1000 maakt de volgende kolom weer vrij
        If goed2.Visible = True Then KlikX.Visible = True
        ' Showing KlikY again makes this condition false on later ticks, so Timer1000 is started
        ' once each time goed1 appears while KlikY is hidden.
        If goed1.Visible = True And KlikY.Visible = False Then
            KlikY.Visible = True
            fout1.Visible = False
            Timer1000.Enabled = True
        End If
    End Sub

End Class
