' Runs a number-splitting exercise from a polling timer. Each tick repositions the panels, starts
' a fresh round when a progress label carries the "1+" marker, and turns the goedx/foutx
' visibility flags into sound, feedback text and score updates. Other code signals a right or
' wrong answer by showing goedx or foutx. This tick consumes that flag by hiding it again, so each
' answer is counted once. Round state is kept in the fields Goed, Fout, Totaal and op, mirrored in
' the score labels.
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    Private Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        If tbNaam.Text = "" Then tbNaam.Focus()

        'Een lbTel op (1+): de oefening begint opnieuw met het getal dat gesplitst wordt.
        Dim getal As Integer = 0
        ' Only the first label marked "1+" is handled per tick. It is set to "2" so the round is
        ' not restarted on the next tick. lbTel7 and lbTel8 both use 10 as the number to split.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "2" : getal = 4
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "2" : getal = 5
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "2" : getal = 6
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "2" : getal = 7
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "2" : getal = 8
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "2" : getal = 9
        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "2" : getal = 10
        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "2" : getal = 10
        End If

        ' getal stays 0 when no label is marked, which leaves the current round untouched.
        If getal > 0 Then
            Panel0.Visible = True : Panel2a.Visible = True : Panel2b.Visible = True
            btAan.Visible = True : aan.Visible = True : btUit.Visible = False : uit.Visible = False
            evaluatiepanel.Visible = False : picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False
            fout1.Visible = False : fout2.Visible = False : raad2.Visible = False
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
            raad0.Text = "" : raad1.Text = "" : getal1.Text = "" : getal2.Text = ""
            lbKlikL.Text = "klik op een pas-send ge-tal." : lbKlikR.Text = "klik op het juis-te ge-tal."
            KlikA.Visible = False : KlikB.Visible = False
            getal0.Text = getal
            'Alleen de getallen tot en met het getal zijn aan te klikken.
            Dim links() As Label = {klik0, klik1, klik2, klik3, klik4, klik5, klik6, klik7, klik8, klik9, klik10}
            Dim rechts() As Label = {klik05, klik06, klik07, klik08, klik09, klik010}
            ' A label is shown only when its value is above getal. For example, getal 6 shows
            ' klik7 to klik10 and hides klik0 to klik6; on the right, klik07 to klik010 are shown.
            For i As Integer = 0 To 10
                links(i).Visible = i > getal
            Next
            For i As Integer = 5 To 10
                rechts(i - 5).Visible = i > getal
            Next
            'Gemengde splitsingen: het eerste deel staat er al, het tweede deel aanklikken.
            If lbTel8.Text = "2" Then
                getal1.Text = "7" : KlikA.Visible = True : lbKlikL.Text = ""
            End If
        End If

        ' The sound is chosen before the flags are cleared below. A visible aan means sound is
        ' switched on.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If

        If goedx.Visible = True Then
            goedx.Visible = False : fout1.Visible = False : fout2.Visible = False : raad2.Visible = False
            raad1.Text = "juist, " & tbNaam.Text & " !"
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
            ' Timer4000 is started only after a right answer, never after a wrong one.
            Timer4000.Enabled = True
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad2.Text = "fout, " & tbNaam.Text & " ! pro-beer nog eens." : raad2.Visible = True
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If
    End Sub

End Class
