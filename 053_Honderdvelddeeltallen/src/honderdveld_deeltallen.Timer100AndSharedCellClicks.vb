' Runs the hundred-field division exercise: four sets, one per counter lbTel1 to lbTel4, each of
' four rounds, in which the pupil first clicks the ten numbers a round asks for and then clears
' the multiples of its divisor in order. The counters carry the state as text: "1+" asks Timer100
' to reset the board and scores and start round 1 through Ronde, "1" to "4" mark the running round
' that lbCel_Click reads, and "5" and "6" mark the set's end and its pending evaluation.
' lbCel_Click does not count answers itself; it shows goedx or foutx, and the next Timer100 tick
' plays the sound, reads the scores and hides the flag again. Deler and Rest are indexed by set,
' so one set of click rules serves all four sets.
Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    ' Per row of counters lbTel1 to lbTel4: round k divides by k + Deler(rij), and its ten numbers to click leave
    ' Rest(rij) after that division (0: the multiples).
    Private ReadOnly Deler As Integer() = {1, 5, 2, 6}
    ''' <summary>
    ''' Example: set 4 in round 2 divides by 2 + 6 = 8, and its targets are 3, 11, 19 and so on up
    ''' to 75.
    ''' </summary>
    Private ReadOnly Rest As Integer() = {0, 0, 1, 3}

    ''' <summary>
    ''' Polls the form. A counter holding "1+" (menu or name panel) starts its set, goedx and foutx count one answer,
    ''' the feedback of an answer is shown and Timer3000 clears it, and a finished set ("5") becomes "6", which
    ''' Timer3000 evaluates once.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' Focus is pulled back to the name box on every tick for as long as it is empty.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' The order of this array must match the indexes of Deler and Rest.
        Dim tellers = {lbTel1, lbTel2, lbTel3, lbTel4}
        For rij = 0 To 3
            If tellers(rij).Text = "1+" Then
                Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
                lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
                evaluatiepanel.Visible = False : picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False
                btAan.Visible = True : aan.Visible = True : btUit.Visible = False : uit.Visible = False
                lbRaad0.Text = "Fout, " & tbNaam.Text & " !  Probeer opnieuw."
                lbRaad1.Text = "Juist, " & tbNaam.Text & " !"
                lbRaad3.Text = "Goed, " & tbNaam.Text & " !"
                lbRaad6.Text = "Opgelet, " & tbNaam.Text & " !"
                goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : fout1.Visible = False : pic0.Visible = False
                lbRaad0.Visible = False : lbRaad1.Visible = False : lbRaad2.Visible = False : lbRaad3.Visible = False
                lbRaad4.Visible = False : lbRaad5.Visible = False : lbRaad6.Visible = False : btHulp.Visible = False
                lbInfo1.Visible = False : lbInfo2.Visible = False : lbKlik.Visible = True
                ' Wipes all 100 cells, because Ronde only writes the cells of the current round.
                ' The lb lookup expects lb1 to lb100 to exist, while pic lookups are checked
                ' because the indexer returns Nothing for a missing name.
                For i = 1 To 100
                    Panel2a.Controls("lb" & i).Text = ""
                    If Panel2a.Controls("pic" & i) IsNot Nothing Then Panel2a.Controls("pic" & i).Visible = False
                Next
                Ronde(rij, 1)
            ElseIf tellers(rij).Text = "5" Then
                tellers(rij).Text = "6"
                Timer3000.Enabled = True
            End If
        Next

        ' The sound is chosen before the flags below are hidden; once they are cleared, this tick
        ' can no longer see which answer came in. It plays only while aan is shown.
        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout4.wav"
        End If
        ' goedx and foutx work as one-shot signals from lbCel_Click. Hiding them here means each
        ' answer is counted on exactly one tick.
        If goedx.Visible = True Then
            goedx.Visible = False
            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            goed1.Visible = False : goed2.Visible = False
            lbRaad1.Visible = False : lbRaad2.Visible = False : lbRaad3.Visible = False : lbRaad4.Visible = False : lbRaad6.Visible = False
            lbRaad0.Visible = True : btHulp.Visible = True
            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If

        ' goed1 goes with lbRaad1 and lbRaad2, goed2 and goed3 with lbRaad3 and lbRaad4: Timer3000 clears them.
        If goed3.Visible = True Then
            goed1.Visible = False : goed2.Visible = False
            lbRaad0.Visible = False : lbRaad1.Visible = False : lbRaad2.Visible = False : lbRaad6.Visible = False
            lbRaad3.Visible = True : lbRaad4.Visible = True
            Timer3000.Enabled = True
        ElseIf goed1.Visible = True Then
            lbRaad0.Visible = False : lbRaad3.Visible = False : lbRaad4.Visible = False : lbRaad6.Visible = False
            lbRaad1.Visible = True : lbRaad2.Visible = True
            Timer3000.Enabled = True
        ElseIf goed2.Visible = True Then
            lbRaad0.Visible = False : lbRaad1.Visible = False : lbRaad2.Visible = False : lbRaad6.Visible = False
            lbRaad3.Visible = True : lbRaad4.Visible = True
            Timer3000.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Round k of row rij: its counter, its task in lbKlik and the numbers 1 to 10 x its divisor, red.
    ''' </summary>
    Private Sub Ronde(ByVal rij As Integer, ByVal k As Integer)
        ' Example: set 1 in round 3 gives d = 3 + 1 = 4, so cells 1 to 40 are filled.
        Dim d = k + Deler(rij)
        Dim tellers = {lbTel1, lbTel2, lbTel3, lbTel4}
        tellers(rij).Text = CStr(k)
        If Rest(rij) = 0 Then
            lbKlik.Text = tbNaam.Text & ", klik op de getallen die je precies door " & d & " kan delen.  Je moet op 10 getallen klikken."
        Else
            lbKlik.Text = tbNaam.Text & ", klik op de getallen die " & Rest(rij) & " als rest hebben als je ze door " & d & " deelt.  Je moet op 10 getallen klikken."
        End If
        ' Cells above 10 * d are not touched. This works because d grows by one each round, so
        ' every round covers the cells of the previous one.
        For i = 1 To 10 * d
            Panel2a.Controls("lb" & i).Text = CStr(i)
            Panel2a.Controls("lb" & i).ForeColor = Color.Red
        Next
    End Sub

    ''' <summary>
    ''' The cells 10 to 17, 40 to 44 and 50 to 65 by the rules of the other cells. In a round the pupil first clicks its
    ''' ten numbers (blue, marked, one point each; the tenth only when the other nine are in); once the round's points
    ''' are reached the multiples of its divisor are cleared in order, and the last multiple starts the next round,
    ''' or after round 4 ends the set ("5").
    ''' </summary>
    Private Sub lbCel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click, lb11.Click, lb12.Click,
        lb13.Click, lb14.Click, lb15.Click, lb16.Click, lb17.Click, lb40.Click, lb41.Click, lb42.Click, lb43.Click, lb44.Click,
        lb50.Click, lb51.Click, lb52.Click, lb53.Click, lb54.Click, lb55.Click, lb56.Click, lb57.Click, lb58.Click, lb59.Click,
        lb60.Click, lb61.Click, lb62.Click, lb63.Click, lb64.Click, lb65.Click
        Dim lb As Label = sender
        ' The cell number comes from the control name: "lb57" gives 57.
        Dim n = CInt(lb.Name.Substring(2))
        Dim tellers = {lbTel1, lbTel2, lbTel3, lbTel4}
        ' If more than one counter holds "1" to "4", the last one wins. rij stays -1 when no set
        ' is running, for example after "5" or "6".
        Dim rij = -1
        For i = 0 To 3
            If tellers(i).Text Like "[1-4]" Then rij = i
        Next
        ' An empty cell is outside the round's range or is a multiple that has already been
        ' cleared. Such a click is answered with a hint and is never counted as wrong.
        If lb.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        ElseIf rij = -1 Then
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        Dim k = CInt(tellers(rij).Text)
        Dim d = k + Deler(rij)
        ' The clearing phase of round k starts only when Totaal equals eind = 10 * k. The tests
        ' see lbTot reach 10, 20, 30 and 40 over one set.
        Dim eind = 10 * k
        Dim veelvoud = n Mod d = 0 And n <= 10 * d
        ' nr is the position of n among the round's targets. With d = 3 and Rest 1, n = 1 gives 0
        ' \ 3 + 1 = 1 and n = 28 gives 27 \ 3 + 1 = 10. With d = 2 and Rest 0, n = 2 gives 1 and n
        ' = 20 gives 10.
        Dim nr = (n - Rest(rij)) \ d + If(Rest(rij) = 0, 0, 1)
        ' Example: set 4 in round 1 (d = 7, Rest 3). Here 3 and 66 pass, 73 is refused with nr =
        ' 11, and 10 passes the Mod test with nr = 2.
        Dim doel = (n - Rest(rij)) Mod d = 0 And nr >= 1 And nr <= 10
        ' pic is looked up only for targets. Every later use goes through doel AndAlso, so it is
        ' never read as Nothing.
        Dim pic As PictureBox = If(doel, Panel2a.Controls("pic" & n), Nothing)

        If doel AndAlso pic.Visible Then
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf Totaal = eind And veelvoud And n > d AndAlso Panel2a.Controls("lb" & (n - d)).Text <> "" Then
            lbInfo2.Visible = True
            lbInfo2.Text = "Geen getallen overslaan !"
            pic0.Visible = False
            lbKlik.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
        ElseIf doel And nr = 10 And Totaal < eind - 1 Then
            lbInfo1.Visible = True
            lbInfo2.Visible = True
            fout1.Visible = False
            btHulp.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbKlik.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            If Rest(rij) = 0 Then
                lbInfo1.Text = tbNaam.Text & ", je hebt niet op alle getallen geklikt die je precies door " & d & " kan delen. "
            Else
                lbInfo1.Text = tbNaam.Text & ", je hebt niet op alle getallen geklikt die " & Rest(rij) & " als rest hebben als je ze door " & d & " deelt. "
            End If
            lbInfo2.Text = "Klik op de ontbrekende getallen tot je " & eind & " punten hebt."
        ElseIf Totaal = eind And veelvoud And n = 10 * d Then
            ' The last multiple: the next round, or after round 4 the end of the set.
            lb.ForeColor = Color.Red
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            ' Ronde rewrites cells 1 to 10 * (d + 1) in red, which brings back the cleared
            ' multiples. In set 1, clearing 20 starts round 2 with cells 1 to 30.
            If k < 4 Then
                lbKlik.Visible = True
                Ronde(rij, k + 1)
            Else
                ' Sets with a remainder get the round 4 numbers drawn again, while sets of
                ' multiples only clear the last cell.
                If Rest(rij) = 0 Then lb.Text = "" Else Ronde(rij, 4)
                ' The next Timer100 tick turns "5" into "6" and starts the evaluation.
                tellers(rij).Text = "5"
                titel.Visible = False
                lbKlik.Visible = False
            End If
        ElseIf Totaal = eind And veelvoud Then
            ' Once the text is cleared, a repeat click hits the empty-cell exit, and the no-skip
            ' test of the next multiple sees this cell as done.
            lb.Text = ""
            If Rest(rij) = 0 Then lb.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
            If Rest(rij) > 0 Then
                lbRaad5.Visible = False
                lbRaad0.Visible = False
                fout1.Visible = False
                btHulp.Visible = False
            End If
        ElseIf doel AndAlso Not pic.Visible And Totaal <> eind Then
            ' Odd places answer with goed1 and lbRaad2, even ones with goed2 and lbRaad4, the tenth with goed3.
            Dim deling = n & " : " & d & "    =    " & (n \ d) & If(Rest(rij) = 0, "", " en rest " & Rest(rij))
            ' The blue colour and the visible pic mark the target as taken, and the first branch
            ' uses this to refuse a second click on it.
            lb.ForeColor = Color.Blue
            pic.Visible = True
            pic0.Visible = False
            fout1.Visible = False
            lbKlik.Visible = nr < 10
            goed1.Visible = nr Mod 2 = 1
            goed2.Visible = nr Mod 2 = 0 And nr < 10
            goed3.Visible = nr = 10
            ' Example: n = 12 with d = 2 has nr = 6, which is even, so lbRaad4 becomes "12 : 2
            ' =    6".
            If nr Mod 2 = 1 Then lbRaad2.Text = deling Else lbRaad4.Text = deling
            goedx.Visible = True
        Else
            ' Any other click lands here. This includes a target that is not a multiple once the
            ' points are in, and a multiple clicked before the points are in.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
