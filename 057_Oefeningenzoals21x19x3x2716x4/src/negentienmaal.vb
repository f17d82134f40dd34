' Runs a six-set multiplication drill on a form, using label texts as its state and two timer
' handlers as its engine. Timer100 fires repeatedly: it starts a set when one of the counters
' lbTel1–lbTel6 reads "1+", turns the goedx and foutx flags into sound and score updates, and
' enables Timer1500 or Timer4000 once a right-answer mark appears. Timer1500 fires once per enable
' and clears that mark. It then reads the active counter to write the next step of the current
' exercise. At the set's end value ("101" or "201") it shows the evaluation, stores the result and
' picks a message from Totaal and op.
Partial Public Class negentienmaal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polls the form on each tick. A counter reading "1+" sets up its set once; the goedx and
    ''' foutx flags become sound and scores; a right-answer mark starts the timer that moves on.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' Panels are put back at fixed positions on every tick, so anything else that moves them
        ' is undone within one interval.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' While the name box is empty it takes focus back on every tick; the prompts built below
        ' include this name.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' A new choice clears the sheet and the scores before the chosen set is built below.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Then
            ' Sound starts switched on with aan shown and uit hidden; aan.Visible is what gates
            ' the answer sounds further down.
            btAan.Visible = True : aan.Visible = True : btUit.Visible = False : uit.Visible = False
            auteurspanel.Visible = False : Panel1.Visible = False : Panel2.Visible = False
            ' Only the raad0 prompt shows at the start; raad1 to raad3 take turns later as answers
            ' are judged.
            raad0.Visible = True : raad1.Visible = False : raad2.Visible = False : raad3.Visible = False : hulp.Visible = False
            fout1.Visible = False : f1.Visible = False : goed1.Visible = False : goed2.Visible = False : goed3.Visible = False
            g1.Visible = False : g2.Visible = False : g3.Visible = False : KlikX.Visible = False
            ' Digit keys get their default captions back, because later steps of sets 2, 4 and 5
            ' blank some of them.
            Klik0.Text = "0" : Klik1.Text = "1" : Klik10.Text = "10"
            lb1a.Text = "" : lb2a.Text = "" : lb3a.Text = "" : lb4a.Text = "" : lb5a.Text = "" : lb6a.Text = "" : lb7a.Text = "" : lb8a.Text = "" : lb9a.Text = "" : lb10a.Text = ""
            ' fac2t and t0 start at "?" to mark the first box to fill on Panel1 and Panel2.
            fac2t.Text = "?" : fac2e.Text = "" : fac3.Text = "" : fac4.Text = "" : oef0.Text = ""
            prod1t.Text = "" : prod1e.Text = "" : prod2t.Text = "" : prod2e.Text = "" : prod3t.Text = "" : prod3e.Text = ""
            t0.Text = "?" : e0.Text = ""
            ' Scores are reset both as label texts and in the fields Goed, Fout, Totaal and op
            ' that the end-of-set evaluation in Timer1500 reads.
            lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0" : Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            evaluatiepanel.Visible = False : picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False
            ' raad1 to raad3 keep the name as typed at the start of the set; only raad0 is rebuilt
            ' with the name by Timer1500 on each new step.
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1.Text = "Goed zo, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !  Je bent goed bezig."
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het voorbeeld en probeer opnieuw."
        End If

        ' Sets 1, 2, 4 and 5 work in steps on Panel1; sets 3 and 6 answer a list on Panel2. The
        ' first exercise is set here, the next ones by Timer1500 and Timer4000.
        If lbTel1.Text = "1+" Then
            ' Rewriting the counter from "1+" to "1" makes this setup run once; from here on the
            ' same counter drives every step in Timer1500.
            lbTel1.Text = "1"
            Panel1.Visible = True
            titel.Text = "Zoek in twee stappen  en  tel op."
            ' fac1e holds the one-digit factor, written ahead for the first step: "2" for "2 x
            ' 21", and "6" for "14 x 6" in set 5, where that factor comes second.
            oef.Text = "2 x 21" : fac1e.Text = "2"
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            Panel1.Visible = True
            titel.Text = "Zoek in twee stappen  en  trek af."
            oef.Text = "3 x 19" : fac1e.Text = "3"
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            Panel2.Visible = True
            ' Sets 3 and 6 get no title or step fields; their first list line goes in lb1a, while
            ' lb2a to lb10a were cleared above.
            lb1a.Text = "2 x 21"
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            Panel1.Visible = True
            titel.Text = "Zoek in twee stappen  en  tel op."
            oef.Text = "3 x 25" : fac1e.Text = "3"
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            Panel1.Visible = True
            titel.Text = "Zoek in twee stappen  en  tel op."
            ' Set 5 starts with Klik10 blank; Timer1500 puts "10" back once lbTel5 reaches "2".
            oef.Text = "14 x 6" : fac1e.Text = "6" : Klik10.Text = ""
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            Panel2.Visible = True
            lb1a.Text = "5 x 12"
        End If

        ' The sound is chosen before the flags are hidden below.
        If goedx.Visible And aan.Visible Then
            ' A sound is chosen only while aan is visible; with aan hidden, answers stay silent.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        ElseIf foutx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout4.wav"
        End If

        ' goedx and foutx are one-shot flags, hidden as soon as the score is counted.
        If goedx.Visible Then
            ' When both flags are up, goedx is handled first and foutx stays visible until the
            ' next tick handles it.
            goedx.Visible = False : fout1.Visible = False : f1.Visible = False : hulp.Visible = False
            ' Each score is counted once per answer, because the flag is hidden in this same step.
            lbGoed.Text = GoedScore() : lbTot.Text = TotaalScore() : lbOp.Text = OpScore()
        ElseIf foutx.Visible Then
            ' A wrong answer shows the raad3 retry prompt and hulp, and removes all right-answer
            ' marks so the block below starts no timer on this tick.
            foutx.Visible = False : raad3.Visible = True : hulp.Visible = True
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : g1.Visible = False : g2.Visible = False : g3.Visible = False
            lbFout.Text = FoutScore() : lbTot.Text = TotaalScore() : lbOp.Text = OpScore()
        End If

        ' A finished line of the list (g2, g3) waits for Timer4000, every other right answer for
        ' Timer1500. KlikX covers the digits meanwhile.
        If g2.Visible Or g3.Visible Then
            ' g2 and g3 are tested first, so a finished list line goes to Timer4000 with raad2
            ' even if g1 is still shown.
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False : Timer4000.Enabled = True : KlikX.Visible = True
        ElseIf goed1.Visible Or g1.Visible Then
            ' goed1 and g1 get raad1, while goed2 and goed3 get raad2; all four wait for
            ' Timer1500, which hides the mark again.
            raad1.Visible = True : raad2.Visible = False : raad3.Visible = False : Timer1500.Enabled = True : KlikX.Visible = True
        ElseIf goed2.Visible Or goed3.Visible Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False : Timer1500.Enabled = True : KlikX.Visible = True
        End If

        ' The 0 of the tens in the first step (2 x 20) is taken by Klik0, which writes no box.
        If goed2.Visible And fac2e.Text = "" Then fac2e.Text = "0"

        ' After the tenth line the list starts again from the top: Timer4000 clears it on "101-".
        If lbTel3.Text = "101" Then lbTel3.Text = "101-"
        If lbTel6.Text = "101" Then lbTel6.Text = "101-"

        ' The example after a mistake comes from the first counter not reading "0", checked in the
        ' order lbTel1, lbTel4, lbTel2, lbTel5; sets 3 and 6 get no example here. The vb lines
        ' show both partial products and the result, e.g. 4 x 20 = 80 and 4 x 1 = 4 give 4 x 21 =
        ' 84.
        If fout1.Visible And lbTel1.Text <> "0" Then
            vb1.Text = "VOORBEELD :   4 x 21" : vb2.Text = "4 x 20  =  80" : vb3.Text = "4 x 1  =  4" : vb4.Text = "4 x 21  =  84"
        ElseIf fout1.Visible And lbTel4.Text <> "0" Then
            vb1.Text = "VOORBEELD :   3 x 27" : vb2.Text = "3 x 20  =  60" : vb3.Text = "3 x 7  =  21" : vb4.Text = "3 x 27  =  81"
        ElseIf fout1.Visible And lbTel2.Text <> "0" Then
            ' Set 2's example takes the second product away: 80 - 4 = 76 for 4 x 19.
            vb1.Text = "VOORBEELD :   4 x 19" : vb2.Text = "4 x 20  =  80" : vb3.Text = "4 x 1  =  4" : vb4.Text = "4 x 19  =  76"
        ElseIf fout1.Visible And lbTel5.Text <> "0" Then
            ' Set 5 splits the two-digit factor instead: 4 x 10 = 40 and 4 x 6 = 24 give 16 x 4 =
            ' 64.
            vb1.Text = "VOORBEELD :   16 x 4" : vb2.Text = "4 x 10  =  40" : vb3.Text = "4 x 6  =  24" : vb4.Text = "16 x 4  =  64"
        End If
    End Sub

    ''' <summary>
    ''' Turns itself off first, so each enable from Timer100 leads to exactly one step here. It then
    ''' clears the mark, writes whatever the active counter's value calls for, and at a set's end
    ''' shows and records the evaluation.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        Timer1500.Enabled = False
        ' Only one mark is cleared per tick, tested in the order goed1, goed2, g1, goed3; after
        ' goed1 or goed2 raad0 asks for the next box of the same exercise.
        If goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."
        ElseIf g1.Visible = True Then
            g1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed3.Visible = True Then
            ' goed3 ends an exercise: every step field is cleared and fac2t returns to "?", so the
            ' next exercise starts at its first question.
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            fac2t.Text = "?"
            fac2e.Text = ""
            fac3.Text = ""
            fac4.Text = ""
            prod1e.Text = ""
            prod1t.Text = ""
            prod2t.Text = ""
            prod2e.Text = ""
            prod3t.Text = ""
            prod3e.Text = ""
            oef0.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
        End If

        ' In set 1 each exercise spans ten counter values (1–10, 11–20 and so on). At x7 oef0 gets
        ' the whole exercise for the final line; for example, "17" writes "4 x 21", the exercise
        ' that "11" put in oef.
        If lbTel1.Text = "7" Then
            oef0.Text = "2 x 21"
        ElseIf lbTel1.Text = "17" Then
            oef0.Text = "4 x 21"
        ElseIf lbTel1.Text = "27" Then
            oef0.Text = "2 x 31"
        ElseIf lbTel1.Text = "37" Then
            oef0.Text = "3 x 21"
        ElseIf lbTel1.Text = "47" Then
            oef0.Text = "3 x 31"
        ElseIf lbTel1.Text = "57" Then
            oef0.Text = "2 x 41"
        ElseIf lbTel1.Text = "67" Then
            oef0.Text = "21 x 2"
        ElseIf lbTel1.Text = "77" Then
            oef0.Text = "21 x 4"
        ElseIf lbTel1.Text = "87" Then
            oef0.Text = "41 x 2"
        ElseIf lbTel1.Text = "97" Then
            oef0.Text = "31 x 3"


        ElseIf lbTel1.Text = "5" Then
            fac3.Text = "2"

        ElseIf lbTel1.Text = "11" Then
            oef.Text = "4 x 21"
            fac1e.Text = "4"
        ElseIf lbTel1.Text = "15" Then
            fac3.Text = "4"
        ElseIf lbTel1.Text = "21" Then
            oef.Text = "2 x 31"
            fac1e.Text = "2"
        ElseIf lbTel1.Text = "25" Then
            fac3.Text = "2"
        ElseIf lbTel1.Text = "31" Then
            oef.Text = "3 x 21"
            fac1e.Text = "3"
        ElseIf lbTel1.Text = "35" Then
            fac3.Text = "3"
        ElseIf lbTel1.Text = "41" Then
            oef.Text = "3 x 31"
            fac1e.Text = "3"
        ElseIf lbTel1.Text = "45" Then
            fac3.Text = "3"
        ElseIf lbTel1.Text = "51" Then
            oef.Text = "2 x 41"
            fac1e.Text = "2"
        ElseIf lbTel1.Text = "55" Then
            fac3.Text = "2"
        ElseIf lbTel1.Text = "61" Then
            oef.Text = "21 x 2"
            fac1e.Text = "2"
        ElseIf lbTel1.Text = "65" Then
            fac3.Text = "2"
        ElseIf lbTel1.Text = "71" Then
            oef.Text = "21 x 4"
            fac1e.Text = "4"
        ElseIf lbTel1.Text = "75" Then
            fac3.Text = "4"
        ElseIf lbTel1.Text = "81" Then
            oef.Text = "41 x 2"
            fac1e.Text = "2"
        ElseIf lbTel1.Text = "85" Then
            fac3.Text = "2"
        ElseIf lbTel1.Text = "91" Then
            oef.Text = "31 x 3"
            fac1e.Text = "3"
        ElseIf lbTel1.Text = "95" Then
            fac3.Text = "3"
        End If

        ' Set 2 uses the same x1, x5 and x7 values as set 1, with exercises one below a round ten,
        ' such as 5 x 19 at 11–20 and 19 x 5 at 81–90.
        If lbTel2.Text = "7" Then
            oef0.Text = "3 x 19"
        ElseIf lbTel2.Text = "13" Then
            ' At "13" and "83" only the 10 key keeps its caption; Klik0 and Klik1 go blank for
            ' that one step and come back at "14" and "84".
            Klik10.Text = "10"
            Klik0.Text = ""
            Klik1.Text = ""
        ElseIf lbTel2.Text = "14" Then
            Klik10.Text = "10"
            Klik0.Text = "0"
            Klik1.Text = "1"
        ElseIf lbTel2.Text = "17" Then
            oef0.Text = "5 x 19"

        ElseIf lbTel2.Text = "27" Then
            oef0.Text = "2 x 29"
        ElseIf lbTel2.Text = "37" Then
            oef0.Text = "2 x 39"
        ElseIf lbTel2.Text = "47" Then
            oef0.Text = "4 x 19"
        ElseIf lbTel2.Text = "57" Then
            oef0.Text = "2 x 19"
        ElseIf lbTel2.Text = "67" Then
            oef0.Text = "39 x 2"
        ElseIf lbTel2.Text = "77" Then
            oef0.Text = "19 x 3"

        ElseIf lbTel2.Text = "83" Then
            Klik10.Text = "10"
            Klik0.Text = ""
            Klik1.Text = ""
        ElseIf lbTel2.Text = "84" Then
            Klik10.Text = "10"
            Klik0.Text = "0"
            Klik1.Text = "1"
        ElseIf lbTel2.Text = "87" Then
            oef0.Text = "19 x 5"

        ElseIf lbTel2.Text = "97" Then
            oef0.Text = "29 x 3"


        ElseIf lbTel2.Text = "5" Then
            fac3.Text = "3"

        ElseIf lbTel2.Text = "11" Then
            oef.Text = "5 x 19"
            fac1e.Text = "5"
        ElseIf lbTel2.Text = "15" Then
            fac3.Text = "5"
        ElseIf lbTel2.Text = "21" Then
            oef.Text = "2 x 29"
            fac1e.Text = "2"
        ElseIf lbTel2.Text = "25" Then
            fac3.Text = "2"
        ElseIf lbTel2.Text = "31" Then
            oef.Text = "2 x 39"
            fac1e.Text = "2"
        ElseIf lbTel2.Text = "35" Then
            fac3.Text = "2"
        ElseIf lbTel2.Text = "41" Then
            oef.Text = "4 x 19"
            fac1e.Text = "4"
        ElseIf lbTel2.Text = "45" Then
            fac3.Text = "4"
        ElseIf lbTel2.Text = "51" Then
            oef.Text = "2 x 19"
            fac1e.Text = "2"
        ElseIf lbTel2.Text = "55" Then
            fac3.Text = "2"
        ElseIf lbTel2.Text = "61" Then
            oef.Text = "39 x 2"
            fac1e.Text = "2"
        ElseIf lbTel2.Text = "65" Then
            fac3.Text = "2"
        ElseIf lbTel2.Text = "71" Then
            oef.Text = "19 x 3"
            fac1e.Text = "3"
        ElseIf lbTel2.Text = "75" Then
            fac3.Text = "3"

        ElseIf lbTel2.Text = "81" Then
            oef.Text = "19 x 5"
            fac1e.Text = "5"
        ElseIf lbTel2.Text = "85" Then
            fac3.Text = "5"

        ElseIf lbTel2.Text = "91" Then
            oef.Text = "29 x 3"
            fac1e.Text = "3"
        ElseIf lbTel2.Text = "95" Then
            fac3.Text = "3"
        End If

        ' This If stands apart, so "11", "41", "61" and "91" also reach the exercise setup in the
        ' chain below. Klik10 stays blank until "18", "42", "62" and "92" give it back.
        If lbTel4.Text = "11" Then
            Klik10.Text = ""
        ElseIf lbTel4.Text = "41" Then
            Klik10.Text = ""
        ElseIf lbTel4.Text = "61" Then
            Klik10.Text = ""
        ElseIf lbTel4.Text = "91" Then
            Klik10.Text = ""
        End If

        ' Sets 4 and 5 write oef0 at x8, one value later than sets 1 and 2, while fac3 and the new
        ' exercise stay at x5 and x1.
        If lbTel4.Text = "8" Then
            oef0.Text = "3 x 25"
        ElseIf lbTel4.Text = "18" Then
            oef0.Text = "5 x 12"
            Klik10.Text = "10"
        ElseIf lbTel4.Text = "28" Then
            oef0.Text = "4 x 24"
        ElseIf lbTel4.Text = "38" Then
            oef0.Text = "3 x 28"
        ElseIf lbTel4.Text = "42" Then
            Klik10.Text = "10"
        ElseIf lbTel4.Text = "48" Then
            oef0.Text = "6 x 15"


        ElseIf lbTel4.Text = "58" Then
            ' Inside the 4 x 25 exercise, Klik0 and Klik1 are blank only at "58"; "59" restores
            ' them.
            Klik0.Text = ""
            Klik1.Text = ""
            oef0.Text = "4 x 25"
        ElseIf lbTel4.Text = "59" Then
            Klik0.Text = "0"
            Klik1.Text = "1"
        ElseIf lbTel4.Text = "62" Then
            Klik10.Text = "10"
        ElseIf lbTel4.Text = "68" Then
            oef0.Text = "7 x 14"

        ElseIf lbTel4.Text = "78" Then
            oef0.Text = "3 x 24"
        ElseIf lbTel4.Text = "88" Then
            oef0.Text = "3 x 27"
        ElseIf lbTel4.Text = "92" Then
            Klik10.Text = "10"
        ElseIf lbTel4.Text = "98" Then
            oef0.Text = "8 x 12"

        ElseIf lbTel4.Text = "5" Then
            fac3.Text = "3"

        ElseIf lbTel4.Text = "11" Then
            oef.Text = "5 x 12"
            fac1e.Text = "5"
        ElseIf lbTel4.Text = "15" Then
            fac3.Text = "5"
        ElseIf lbTel4.Text = "21" Then
            oef.Text = "4 x 24"
            fac1e.Text = "4"
        ElseIf lbTel4.Text = "25" Then
            fac3.Text = "4"
        ElseIf lbTel4.Text = "31" Then
            oef.Text = "3 x 28"
            fac1e.Text = "3"
        ElseIf lbTel4.Text = "35" Then
            fac3.Text = "3"
        ElseIf lbTel4.Text = "41" Then
            oef.Text = "6 x 15"
            fac1e.Text = "6"
        ElseIf lbTel4.Text = "45" Then
            fac3.Text = "6"
        ElseIf lbTel4.Text = "51" Then
            oef.Text = "4 x 25"
            fac1e.Text = "4"
        ElseIf lbTel4.Text = "55" Then
            fac3.Text = "4"
        ElseIf lbTel4.Text = "61" Then
            oef.Text = "7 x 14"
            fac1e.Text = "7"
        ElseIf lbTel4.Text = "65" Then
            fac3.Text = "7"
        ElseIf lbTel4.Text = "71" Then
            oef.Text = "3 x 24"
            fac1e.Text = "3"
        ElseIf lbTel4.Text = "75" Then
            fac3.Text = "3"
        ElseIf lbTel4.Text = "81" Then
            oef.Text = "3 x 27"
            fac1e.Text = "3"
        ElseIf lbTel4.Text = "85" Then
            fac3.Text = "3"
        ElseIf lbTel4.Text = "91" Then
            oef.Text = "8 x 12"
            fac1e.Text = "8"
        ElseIf lbTel4.Text = "95" Then
            fac3.Text = "8"
        End If

        ' As in set 4, this If stands apart so "31" and "51" still set up 16 x 6 and 17 x 5 below.
        ' "32" and "52" restore Klik10, just as "2" does after Timer100 blanked it.
        If lbTel5.Text = "31" Then
            Klik10.Text = ""
        ElseIf lbTel5.Text = "51" Then
            Klik10.Text = ""
        End If

        If lbTel5.Text = "2" Then
            Klik10.Text = "10"
        ElseIf lbTel5.Text = "8" Then
            oef0.Text = "14 x 6"
        ElseIf lbTel5.Text = "18" Then
            oef0.Text = "26 x 3"
        ElseIf lbTel5.Text = "28" Then
            oef0.Text = "23 x 4"
        ElseIf lbTel5.Text = "32" Then
            Klik10.Text = "10"
        ElseIf lbTel5.Text = "38" Then
            oef0.Text = "16 x 6"
        ElseIf lbTel5.Text = "48" Then
            oef0.Text = "24 x 4"
        ElseIf lbTel5.Text = "52" Then
            Klik10.Text = "10"
        ElseIf lbTel5.Text = "58" Then
            oef0.Text = "17 x 5"
        ElseIf lbTel5.Text = "68" Then
            oef0.Text = "48 x 2"
        ElseIf lbTel5.Text = "78" Then
            oef0.Text = "24 x 3"
        ElseIf lbTel5.Text = "88" Then
            oef0.Text = "27 x 3"
        ElseIf lbTel5.Text = "98" Then
            oef0.Text = "37 x 2"


        ElseIf lbTel5.Text = "5" Then
            fac3.Text = "6"
        ElseIf lbTel5.Text = "11" Then
            oef.Text = "26 x 3"
            fac1e.Text = "3"
        ElseIf lbTel5.Text = "15" Then
            fac3.Text = "3"
        ElseIf lbTel5.Text = "21" Then
            oef.Text = "23 x 4"
            fac1e.Text = "4"
        ElseIf lbTel5.Text = "25" Then
            fac3.Text = "4"
        ElseIf lbTel5.Text = "31" Then
            oef.Text = "16 x 6"
            fac1e.Text = "6"
        ElseIf lbTel5.Text = "35" Then
            fac3.Text = "6"
        ElseIf lbTel5.Text = "41" Then
            oef.Text = "24 x 4"
            fac1e.Text = "4"
        ElseIf lbTel5.Text = "45" Then
            fac3.Text = "4"
        ElseIf lbTel5.Text = "51" Then
            oef.Text = "17 x 5"
            fac1e.Text = "5"
        ElseIf lbTel5.Text = "55" Then
            fac3.Text = "5"
        ElseIf lbTel5.Text = "61" Then
            oef.Text = "48 x 2"
            fac1e.Text = "2"
        ElseIf lbTel5.Text = "65" Then
            fac3.Text = "2"
        ElseIf lbTel5.Text = "71" Then
            oef.Text = "24 x 3"
            fac1e.Text = "3"
        ElseIf lbTel5.Text = "75" Then
            fac3.Text = "3"
        ElseIf lbTel5.Text = "81" Then
            oef.Text = "27 x 3"
            fac1e.Text = "3"
        ElseIf lbTel5.Text = "85" Then
            fac3.Text = "3"
        ElseIf lbTel5.Text = "91" Then
            oef.Text = "37 x 2"
            fac1e.Text = "2"
        ElseIf lbTel5.Text = "95" Then
            fac3.Text = "2"

        End If

        ' Sets 1, 2, 4 and 5 end at "101", sets 3 and 6 at "201"; Panel2 is hidden here, while
        ' Panel1 is left as it is.
        If lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "201" Or lbTel4.Text = "101" Or lbTel5.Text = "101" Or lbTel6.Text = "201" Then
            evaluatiepanel.Visible = True
            Panel2.Visible = False
        End If

        ' voldoende becomes "-" only when Totaal equals the set's full count (80, 40 or 90) and op
        ' is at least five above it; every other ending gives "+". In set 1, Totaal 80 with op 83
        ' gives "+" and the clap sound, while op 86 gives "-". aan is not checked for these
        ' sounds.
        If lbTel1.Text = "101" And Totaal = "80" And op >= "85" Or lbTel2.Text = "101" And Totaal = "80" And op >= "85" Or lbTel3.Text = "201" And Totaal = "40" And op >= "45" Or lbTel4.Text = "101" And Totaal = "90" And op >= "95" Or lbTel5.Text = "101" And Totaal = "90" And op >= "95" Or lbTel6.Text = "201" And Totaal = "40" And op >= "45" Then
            voldoende.Text = "-"
            ' tijd and tempo are both set to "0" before the record call below passes them on.
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "201" Or lbTel4.Text = "101" Or lbTel5.Text = "101" Or lbTel6.Text = "201" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' This call comes after voldoende is set, so the stored result carries this tick's "+" or
        ' "-". The first text names the set, and Goed and Fout are passed as fields, not label
        ' texts.
        If lbTel1.Text = "101" Then
            resultaat_invoegen("1-OEFN ZOALS 21x 19x 3x27 16x4 -- oefeningen zoals 4x21 en 31x3 oplossen met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "101" Then
            resultaat_invoegen("2-OEFN ZOALS 21x 19x 3x27 16x4 -- oefeningen zoals 5x19 en 29x3 oplossen met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "201" Then
            resultaat_invoegen("3-OEFN ZOALS 21x 19x 3x27 16x4 -- oefn zoals 4x21, 5x19, 31x3, 29x3 in reeksen oplossen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "101" Then
            resultaat_invoegen("4-OEFN ZOALS 21x 19x 3x27 16x4 -- oefeningen zoals  3 x 27  oplossen met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "101" Then
            resultaat_invoegen("5-OEFN ZOALS 21x 19x 3x27 16x4 -- oefeningen zoals  16 x 4  oplossen met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "201" Then
            resultaat_invoegen("6-OEFN ZOALS 21x 19x 3x27 16x4 -- oefeningen zoals 3x27 en 16x4 in reeksen oplossen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If

        ' The message follows op minus Totaal: 0 or 1 shows picBlij, 2 to 4 picFier, and 5 or more
        ' picSip with advice to redo the same set; otherwise it names the next set. If Totaal
        ' differs from the full count, no branch matches and no picture or message appears.
        If lbTel1.Text = "101" And Totaal = "80" And op = "80" Then
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "80" And op = "81" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "80" And op = "82" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "80" And op = "83" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "80" And op = "84" Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "101" And Totaal = "80" And op >= "85" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."


        ElseIf lbTel2.Text = "101" And Totaal = "80" And op = "80" Then
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "80" And op = "81" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "80" And op = "82" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "80" And op = "83" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "80" And op = "84" Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "101" And Totaal = "80" And op >= "85" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "201" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "201" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "201" And Totaal = "40" And op = "42" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "201" And Totaal = "40" And op = "43" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "201" And Totaal = "40" And op = "44" Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "201" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."


        ElseIf lbTel4.Text = "101" And Totaal = "90" And op = "90" Then
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "90" And op = "91" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "90" And op = "92" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "90" And op = "93" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "90" And op = "94" Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 5."

        ElseIf lbTel4.Text = "101" And Totaal = "90" And op >= "95" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."


        ElseIf lbTel5.Text = "101" And Totaal = "90" And op = "90" Then
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "101" And Totaal = "90" And op = "91" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "101" And Totaal = "90" And op = "92" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "101" And Totaal = "90" And op = "93" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "101" And Totaal = "90" And op = "94" Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 6."

        ElseIf lbTel5.Text = "101" And Totaal = "90" And op >= "95" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."


        ElseIf lbTel6.Text = "201" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "201" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "201" And Totaal = "40" And op = "42" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "201" And Totaal = "40" And op = "43" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "201" And Totaal = "40" And op = "44" Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel6.Text = "201" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
        End If

    End Sub

End Class
