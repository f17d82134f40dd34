' Runs eight division worksheets from one polled handler whose state lives in the text of the
' counter labels lbTel1 to lbTel8 and in the visibility of flag labels such as goedx, foutx, goed1
' and fout1. A counter reading "1+" triggers a shared reset and then the setup of its sheet. After
' that, the values "2" to "21" each reveal one worked result, and "21" closes the sheet by turning
' into "100". Odd counters run matching sheets on Panel1 and write into the row pairs lb1a1/lb1a2
' to lb10a1/lb10a2, while even counters run quotient sheets on Panel2 and fill and colour lb1 to
' lb20. Between setup and the worked results, the handler turns the answer flags into a sound,
' score label updates and the lines raad1 to raad3, and blocks lower down see what earlier blocks
' changed in the same tick.
Partial Public Class deeltafels_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polled state machine. Each tick reads the counter labels lbTel1 to lbTel8 by their exact
    ''' text and repaints the form from them. Every branch has to be safe to run again on the next
    ''' tick, so each one-off action rewrites its own trigger: "1+" becomes "1", goedx and foutx are
    ''' hidden, "11" becomes "11-", and "21" becomes "100".
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' Positions and sizes are reapplied on every tick, so any designer values for these
        ' controls are overridden. lbEv1 spans y 2 to 302, which is where lbEv2 starts.
        evaluatiepanel.Location = New Point((10), (30))
        webpanel.Location = New Point((10), (0))
        naampanel.Location = New Point((0), (0))
        auteurspanel.Location = New Point((0), (0))
        lbEv1.Location = New Point((599), (2))
        lbEv2.Location = New Point((599), (302))
        lbEv3.Location = New Point((599), (423))
        lbEv1.Size = New Size(379, 300)
        ' lbEv2 runs from y 302 to 429 (302 + 127), and lbEv3 runs from 423 to 598 (423 + 175).
        ' All three labels are 379 pixels wide at x 599.
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        ' roosterdruk 
        If tbNaam.Text = "" Then tbNaam.Focus()
        ' A "1+" on any counter means a sheet has just been chosen, so this block resets the
        ' shared labels and the scores. It must stay before the setup chain below, because that
        ' chain turns "1+" into "1" and the reset would then never see it.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" Or lbTel9.Text = "1+" Then
            ' info1 takes the name as it stands at this tick. While tbNaam is still empty, the
            ' line above keeps moving focus to it on every tick, and the instruction then begins
            ' with a bare comma.
            info1.Text = tbNaam.Text + ", klik op de passende oefening."
            info2.Text = "Voorbeeld :  bij 28 : 7  past  7 x 4, want   ik   deelde    7  keer  4  uit."
            vb.Text = "Voorbeeld: Bij 28 : 7 is 7 de deler, dus 7 x ..."
            ' The reset turns sound back on: aan and btAan become visible, uit and btUit are
            ' hidden. The sound block further down plays only while aan is visible.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            ' The author panel is closed as part of the reset, so choosing any sheet also closes
            ' it.
            auteurspanel.Visible = False
            ' Both sheet panels are hidden here. The setup branch below shows Panel1 for an odd
            ' counter or Panel2 for an even one later in the same tick.
            Panel1.Visible = False
            Panel2.Visible = False
            mnInfo.Visible = False
            ' KlikX comes back only through the praise block further down, after a right answer.
            KlikX.Visible = False
            vb.Visible = False
            hulp.Visible = False
            ' Klik and lbKlik are shown for every sheet. The odd-counter setups hide them again,
            ' and the even-counter setups leave them showing.
            Klik.Visible = True
            lbKlik.Visible = True

            ' Restores the unhighlighted colours. The quotient-sheet steps mark each finished
            ' label as red text on Aqua.
            lb1.BackColor = System.Drawing.Color.LemonChiffon
            lb2.BackColor = System.Drawing.Color.LemonChiffon
            lb3.BackColor = System.Drawing.Color.LemonChiffon
            lb4.BackColor = System.Drawing.Color.LemonChiffon
            lb5.BackColor = System.Drawing.Color.LemonChiffon
            lb6.BackColor = System.Drawing.Color.LemonChiffon
            lb7.BackColor = System.Drawing.Color.LemonChiffon
            lb8.BackColor = System.Drawing.Color.LemonChiffon
            lb9.BackColor = System.Drawing.Color.LemonChiffon
            lb10.BackColor = System.Drawing.Color.LemonChiffon
            lb11.BackColor = System.Drawing.Color.LemonChiffon
            lb12.BackColor = System.Drawing.Color.LemonChiffon
            lb13.BackColor = System.Drawing.Color.LemonChiffon
            lb14.BackColor = System.Drawing.Color.LemonChiffon
            lb15.BackColor = System.Drawing.Color.LemonChiffon
            lb16.BackColor = System.Drawing.Color.LemonChiffon
            lb17.BackColor = System.Drawing.Color.LemonChiffon
            lb18.BackColor = System.Drawing.Color.LemonChiffon
            lb19.BackColor = System.Drawing.Color.LemonChiffon
            lb20.BackColor = System.Drawing.Color.LemonChiffon
            ' lb1 is reset along with the others, so a task label that a previous quotient sheet
            ' recoloured at step "2" starts unmarked. The setup branch rewrites its text.
            lb1.ForeColor = System.Drawing.Color.Blue
            lb2.ForeColor = System.Drawing.Color.Blue
            lb3.ForeColor = System.Drawing.Color.Blue
            lb4.ForeColor = System.Drawing.Color.Blue
            lb5.ForeColor = System.Drawing.Color.Blue
            lb6.ForeColor = System.Drawing.Color.Blue
            lb7.ForeColor = System.Drawing.Color.Blue
            lb8.ForeColor = System.Drawing.Color.Blue
            lb9.ForeColor = System.Drawing.Color.Blue
            lb10.ForeColor = System.Drawing.Color.Blue
            lb11.ForeColor = System.Drawing.Color.Blue
            lb12.ForeColor = System.Drawing.Color.Blue
            lb13.ForeColor = System.Drawing.Color.Blue
            lb14.ForeColor = System.Drawing.Color.Blue
            lb15.ForeColor = System.Drawing.Color.Blue
            lb16.ForeColor = System.Drawing.Color.Blue
            lb17.ForeColor = System.Drawing.Color.Blue
            lb18.ForeColor = System.Drawing.Color.Blue
            lb19.ForeColor = System.Drawing.Color.Blue
            lb20.ForeColor = System.Drawing.Color.Blue

            ' The worked-pair rows are hidden and emptied so that the sums from a previous sheet
            ' do not show before their step is reached.
            lb1a1.Visible = False
            lb1a2.Visible = False
            lb2a1.Visible = False
            lb2a2.Visible = False
            lb3a1.Visible = False
            lb3a2.Visible = False
            lb4a1.Visible = False
            lb4a2.Visible = False
            lb5a1.Visible = False
            lb5a2.Visible = False
            lb6a1.Visible = False
            lb6a2.Visible = False
            lb7a1.Visible = False
            lb7a2.Visible = False
            lb8a1.Visible = False
            lb8a2.Visible = False
            lb9a1.Visible = False
            lb9a2.Visible = False
            lb10a1.Visible = False
            lb10a2.Visible = False

            ' lb1a and lb1 hold the task itself and are not cleared here. The setup branch of each
            ' sheet type writes one of them.
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""

            ' The row texts are emptied as well as hidden, because each step branch sets text and
            ' visibility together and a row whose step has not yet come must show nothing.
            lb1a1.Text = ""
            lb1a2.Text = ""
            lb2a1.Text = ""
            lb2a2.Text = ""
            lb3a1.Text = ""
            lb3a2.Text = ""
            lb4a1.Text = ""
            lb4a2.Text = ""
            lb5a1.Text = ""
            lb5a2.Text = ""
            lb6a1.Text = ""
            lb6a2.Text = ""
            lb7a1.Text = ""
            lb7a2.Text = ""
            lb8a1.Text = ""
            lb8a2.Text = ""
            lb9a1.Text = ""
            lb9a2.Text = ""
            lb10a1.Text = ""
            lb10a2.Text = ""

            ' lb2 to lb20 are emptied but lb1 is not. Every even-counter setup writes its task
            ' into lb1, and no odd-counter branch in this handler writes these labels.
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
            lb11.Text = ""
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
            lb17.Text = ""
            lb18.Text = ""
            lb19.Text = ""
            lb20.Text = ""

            ' Clearing the goed and fout marks matters in this same tick. Otherwise the praise
            ' block further down would show raad1 or raad2 and enable Timer2400 for the new sheet,
            ' and the fout blocks would show hulp or vb.
            fout1a.Visible = False
            fout1.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            ' raad0 is the opening question. raad1 to raad3 stay hidden until an answer is scored.
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False

            ' The score labels and the Goed, Fout, Totaal and op fields are zeroed together, so
            ' the display and the counters start from the same values.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' The evaluation panel and its three pictures are hidden so that a previous result
            ' does not carry over to the new sheet.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False

        End If



        ' werkblad1 1 x deler
        If lbTel1.Text = "1+" Then
            ' Rewriting "1+" to "1" makes the setup run once. If the counter stayed at "1+", every
            ' tick would run the reset above again and wipe the scores.
            lbTel1.Text = "1"
            Panel1.Visible = True
            ' The prompts include the pupil's name as it stands at this moment. A name typed
            ' afterwards appears only when a later branch rewrites the text.
            raad0.Text = "Welke oefeningen passen bij elkaar, " + tbNaam.Text + " ?"
            ' Each sheet has its own praise words in raad1 and raad2. The goed blocks further down
            ' decide which of the two shows.
            raad1.Text = "Juist, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad2.Text = "Goed, " + tbNaam.Text + " !  Lees wat je nu ziet."
            ' raad3 starts with the divisor hint. While fout1a is visible, a later block replaces
            ' it with the grid hint on every tick, and fout1 writes this text back.
            raad3.Text = "Fout, " + tbNaam.Text + " !   De passende oefening begint met de deler."
            ' The matching sheets hide the Klik controls that the reset has just made visible.
            lbKlik.Visible = False
            Klik.Visible = False

            ' A grid of twenty products in which each product appears once. lb1b to lb10b hold "n
            ' x 1", and lb11b to lb20b hold "1 x n". "1 x 1" is left out of the second half
            ' because lb1b already shows it. The fitting answer starts with the divisor, which is
            ' the hint raad3 gives.
            lb1a.Text = "7 : 1"
            lb1b.Text = "1 x 1"
            lb2b.Text = "2 x 1"
            lb3b.Text = "3 x 1"
            lb4b.Text = "4 x 1"
            lb5b.Text = "5 x 1"
            lb6b.Text = "6 x 1"
            lb7b.Text = "7 x 1"
            lb8b.Text = "8 x 1"
            lb9b.Text = "9 x 1"
            lb10b.Text = "10 x 1"
            lb11b.Text = "1 x 0"
            lb12b.Text = "1 x 2"
            lb13b.Text = "1 x 3"
            lb14b.Text = "1 x 4"
            lb15b.Text = "1 x 5"
            lb16b.Text = "1 x 6"
            lb17b.Text = "1 x 7"
            lb18b.Text = "1 x 8"
            lb19b.Text = "1 x 9"
            lb20b.Text = "1 x 10"
            ' mnInfo is shown only on the 1-divisor matching sheet. The reset hides it for every
            ' other sheet.
            mnInfo.Visible = True
        ElseIf lbTel2.Text = "1+" Then
            ' This ElseIf chain sets up only the first counter reading "1+" on a tick. A later
            ' counter still reading "1+" triggers the reset again on the next tick, which hides
            ' the panel just shown and sets up that counter's sheet instead. If several counters
            ' read "1+", the last one in the order lbTel1 to lbTel8 ends up on screen.
            lbTel2.Text = "1"
            ' Panel2 holds the quotient sheet, whose labels lb1 to lb20 fill one by one as lbTel2
            ' climbs.
            Panel2.Visible = True
            ' The even-counter setups write raad0 to raad2 but leave raad3 with the text it last
            ' had, until one of the fout blocks rewrites it.
            raad0.Text = tbNaam.Text + ", klik op het juiste quotiënt."
            raad1.Text = "Knap, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad2.Text = "Mooi, " + tbNaam.Text + " !  Lees wat je nu ziet."
            ' lb1 shows the task until lbTel2 reaches "2". That step overwrites it with the
            ' division and product for the same numbers, 7 : 1 = 7 and 7 = 1 x 7.
            lb1.Text = "7 : 1"

        ElseIf lbTel3.Text = "1+" Then
            ' Odd counters run the matching sheet on Panel1, with lb1a as the task and lb1b to
            ' lb20b as the choices.
            lbTel3.Text = "1"
            Panel1.Visible = True
            raad0.Text = "Welke oefeningen passen bij elkaar, " + tbNaam.Text + " ?"
            raad1.Text = "Bravo, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad2.Text = "Prima, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " + tbNaam.Text + " !   De passende oefening begint met de deler."
            lbKlik.Visible = False
            Klik.Visible = False

            ' Same layout as the 1-divisor grid. The second half skips "2 x 2" because lb2b
            ' already holds it.
            lb1a.Text = "14 : 2"
            lb1b.Text = "1 x 2"
            lb2b.Text = "2 x 2"
            lb3b.Text = "3 x 2"
            lb4b.Text = "4 x 2"
            lb5b.Text = "5 x 2"
            lb6b.Text = "6 x 2"
            lb7b.Text = "7 x 2"
            lb8b.Text = "8 x 2"
            lb9b.Text = "9 x 2"
            lb10b.Text = "10 x 2"
            lb11b.Text = "2 x 0"
            lb12b.Text = "2 x 1"
            lb13b.Text = "2 x 3"
            lb14b.Text = "2 x 4"
            lb15b.Text = "2 x 5"
            lb16b.Text = "2 x 6"
            lb17b.Text = "2 x 7"
            lb18b.Text = "2 x 8"
            lb19b.Text = "2 x 9"
            lb20b.Text = "2 x 10"
        ElseIf lbTel4.Text = "1+" Then
            ' Same pattern as the lbTel2 setup, for the 2-divisor quotient sheet.
            lbTel4.Text = "1"
            Panel2.Visible = True
            raad0.Text = tbNaam.Text + ", klik op het juiste quotiënt."
            raad1.Text = "Goed zo, " + tbNaam.Text + " !   Lees wat je nu ziet."
            raad2.Text = "Fijn zo, " + tbNaam.Text + " !  Lees wat je nu ziet."
            ' The task 14 : 2 matches the first step of the lbTel4 block, which writes "14 :  2 =
            ' 7" over it in lb1.
            lb1.Text = "14 : 2"
        ElseIf lbTel5.Text = "1+" Then
            ' The 5-divisor matching sheet. Its task 35 : 5 comes back at step "2" of the lbTel5
            ' block as 35 : 5 = 7 in row 1.
            lbTel5.Text = "1"
            Panel1.Visible = True
            ' info1 is written again here with the same text the reset already set.
            info1.Text = tbNaam.Text + ", klik op de passende oefening."
            raad0.Text = "Welke oefeningen passen bij elkaar, " + tbNaam.Text + " ?"
            raad1.Text = "Proficiat, , " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad2.Text = "Prachtig, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " + tbNaam.Text + " !   De passende oefening begint met de deler."
            ' This replaces the example line set by the reset, dropping its "Voorbeeld:" prefix.
            vb.Text = "Bij 28 : 7 is 7 de deler, dus 7 x ..."
            lbKlik.Visible = False
            Klik.Visible = False

            ' Same layout again. The second half skips "5 x 5" because lb5b already holds it.
            lb1a.Text = "35 : 5"
            lb1b.Text = "1 x 5"
            lb2b.Text = "2 x 5"
            lb3b.Text = "3 x 5"
            lb4b.Text = "4 x 5"
            lb5b.Text = "5 x 5"
            lb6b.Text = "6 x 5"
            lb7b.Text = "7 x 5"
            lb8b.Text = "8 x 5"
            lb9b.Text = "9 x 5"
            lb10b.Text = "10 x 5"
            lb11b.Text = "5 x 0"
            lb12b.Text = "5 x 1"
            lb13b.Text = "5 x 2"
            lb14b.Text = "5 x 3"
            lb15b.Text = "5 x 4"
            lb16b.Text = "5 x 6"
            lb17b.Text = "5 x 7"
            lb18b.Text = "5 x 8"
            lb19b.Text = "5 x 9"
            lb20b.Text = "5 x 10"
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            ' The 5-divisor quotient sheet. Step "2" of the lbTel6 block replaces the task 35 : 5
            ' with "35 :  5 = 7    35 = 5 x 7".
            Panel2.Visible = True
            raad0.Text = tbNaam.Text + ", klik op het juiste quotiënt."
            raad1.Text = "Flink zo, , " + tbNaam.Text + " ! Lees wat je nu ziet."
            raad2.Text = "Zeer goed, , " + tbNaam.Text + " !  Lees wat je nu ziet."
            lb1.Text = "35 : 5"
        ElseIf lbTel7.Text = "1+" Then
            ' The 10-divisor matching sheet, the last of the odd counters.
            lbTel7.Text = "1"
            Panel1.Visible = True
            raad0.Text = "Welke oefeningen passen bij elkaar, " + tbNaam.Text + " ?"
            raad1.Text = "Uitstekend, " + tbNaam.Text + " !     Lees wat je nu ziet."
            raad2.Text = "Schitterend, " + tbNaam.Text + " !     Lees wat je nu ziet."
            raad3.Text = "Fout, " + tbNaam.Text + " !   De passende oefening begint met de deler."
            lbKlik.Visible = False
            Klik.Visible = False

            ' Here the second half runs "10 x 0" to "10 x 9" and skips "10 x 10", which lb10b
            ' already holds.
            lb1a.Text = "70 : 10"
            lb1b.Text = "1 x 10"
            lb2b.Text = "2 x 10"
            lb3b.Text = "3 x 10"
            lb4b.Text = "4 x 10"
            lb5b.Text = "5 x 10"
            lb6b.Text = "6 x 10"
            lb7b.Text = "7 x 10"
            lb8b.Text = "8 x 10"
            lb9b.Text = "9 x 10"
            lb10b.Text = "10 x 10"
            lb11b.Text = "10 x 0"
            lb12b.Text = "10 x 1"
            lb13b.Text = "10 x 2"
            lb14b.Text = "10 x 3"
            lb15b.Text = "10 x 4"
            lb16b.Text = "10 x 5"
            lb17b.Text = "10 x 6"
            lb18b.Text = "10 x 7"
            lb19b.Text = "10 x 8"
            lb20b.Text = "10 x 9"
        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "1"
            ' The 10-divisor quotient sheet, the last of the even counters. Its task 70 : 10 is
            ' replaced at step "2" of the lbTel8 block.
            Panel2.Visible = True
            raad0.Text = tbNaam.Text + ", klik op het juiste quotiënt."
            raad1.Text = "Fantastisch, " + tbNaam.Text + " !     Lees wat je nu ziet."
            raad2.Text = "Formidabel, " + tbNaam.Text + " !     Lees wat je nu ziet."
            lb1.Text = "70 : 10"
        End If

        ' instructie ritmisch  goed/fout en voorbeeld 1 x deler 
        If goedx.Visible And aan.Visible = True Then
            ' Loads the matching sound file into the Windows Media Player control.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible And aan.Visible = True Then
            ' When aan is hidden, neither assignment runs, so audio.URL keeps whatever it held
            ' before. This block must stay above the next one: that block hides goedx and foutx,
            ' and the sound check would then find no flag to play for.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If
        ' goedx and foutx act as flags raised elsewhere. Hiding them here makes each answer count
        ' exactly once, even though this handler runs on every tick.
        If goedx.Visible = True Then
            ' A right answer also clears wrong-answer marks and help still on screen from an
            ' earlier try on the same task.
            goedx.Visible = False
            fout1a.Visible = False
            fout1.Visible = False
            hulp.Visible = False
            ' The new label texts come from GoedScore, TotaalScore and OpScore. The total and op
            ' labels are refreshed for both right and wrong answers.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            ' A wrong answer hides every praise label, so raad3 is the only feedback line left
            ' visible.
            raad3.Visible = True
            foutx.Visible = False
            ' The goed labels are hidden here, so the praise block right below finds nothing to
            ' show on this tick. raad3 is then left as the only line of feedback.
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            ' lbGoed is not changed on a wrong answer. Only the fout, total and op labels are
            ' refreshed.
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' The ElseIf order gives goed1/goed1a precedence over goed2 and goed3. goed3 shows the
        ' same raad2 praise as goed2.
        If goed1a.Visible = True Or goed1.Visible = True Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            ' After any right answer, KlikX is shown, the example line is hidden and Timer2400 is
            ' switched on.
            KlikX.Visible = True
            vb.Visible = False
            ' Timer2400 is enabled again on every tick for as long as a goed label stays visible.
            Timer2400.Enabled = True
        ElseIf goed2a.Visible = True Or goed2.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            KlikX.Visible = True
            vb.Visible = False
            Timer2400.Enabled = True
        ElseIf goed3a.Visible = True Or goed3.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            vb.Visible = False
            KlikX.Visible = True
            Timer2400.Enabled = True
        End If

        ' fout1a and fout1 are checked independently. If both are visible, raad3 keeps the fout1
        ' text written below, because that assignment runs last.
        If fout1a.Visible = True Then
            ' hulp stays visible until the goedx branch hides it on a right answer or the reset
            ' hides it for a new sheet.
            hulp.Visible = True
            ' While fout1a is visible, this text replaces the divisor hint and is written again on
            ' every tick.
            raad3.Text = "Fout, " + tbNaam.Text + " !  Zoek het in het rooster en probeer opnieuw."
        End If
        ' The praise block above hides vb and this block shows it again. So if a goed label and
        ' fout1 are both visible on one tick, vb ends that tick shown.
        If fout1.Visible = True Then
            ' The divisor example is shown again alongside the wrong-answer text.
            vb.Visible = True
            ' This is the same hint that the odd-counter setups write into raad3.
            raad3.Text = "Fout, " + tbNaam.Text + " !   De passende oefening begint met de deler."
        End If

        ' tussenprocessen 1 x deler
        If lbTel1.Text = "2" Then
            ' The pair at "2" uses the same numbers as the task "7 : 1" that the setup wrote into
            ' lb1a.
            lb1a1.Text = "  7  :   1  =  7"
            lb1a2.Text = "  7  =  1  x  7"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel1.Text = "3" Then
            lb2a1.Text = "  7  :   7  =  1"
            lb2a2.Text = "  7  =  7  x  1"
            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel1.Text = "4" Then
            lb3a1.Text = "  3  :   1  =  3"
            lb3a2.Text = "  3  =  1  x  3"
            lb3a1.Visible = True
            lb3a2.Visible = True

        ElseIf lbTel1.Text = "5" Then
            lb4a1.Text = "10 :    1  = 10"
            lb4a2.Text = "10  =  1  x 10"
            lb4a1.Visible = True
            lb4a2.Visible = True

        ElseIf lbTel1.Text = "6" Then
            lb5a1.Text = "  1  :   1  =  1"
            lb5a2.Text = "  1  =  1  x  1"
            lb5a1.Visible = True
            lb5a2.Visible = True

        ElseIf lbTel1.Text = "7" Then
            lb6a1.Text = "  5  :   1  =  5"
            lb6a2.Text = "  5  =  1  x  5"
            lb6a1.Visible = True
            lb6a2.Visible = True

        ElseIf lbTel1.Text = "8" Then
            lb7a1.Text = "  9  :   1  =  9"
            lb7a2.Text = "  9  =  1  x  9"
            lb7a1.Visible = True
            lb7a2.Visible = True

        ElseIf lbTel1.Text = "9" Then
            lb8a1.Text = "  6  :   6  =  1"
            lb8a2.Text = "  6  =  6  x  1"
            lb8a1.Visible = True
            lb8a2.Visible = True

        ElseIf lbTel1.Text = "10" Then
            lb9a1.Text = "  5  :   5  =  1"
            lb9a2.Text = "  5  =  5  x  1"
            lb9a1.Visible = True
            lb9a2.Visible = True

        ElseIf lbTel1.Text = "11" Then
            ' Renaming "11" to "11-" stops this step from matching again on later ticks. Only the
            ' exact text counts, so whatever advances the counter must handle "11-".
            lbTel1.Text = "11-"
            lb10a1.Text = "  9  :   9  =  1"
            lb10a2.Text = "  9  =  9  x  1"
            lb10a1.Visible = True
            lb10a2.Visible = True

        ElseIf lbTel1.Text = "12" Then
            lb1a1.Text = "  4  :   1  =  4"
            lb1a2.Text = "  4  =  1  x  4"
            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel1.Text = "13" Then
            lb2a1.Text = "  6  :   1  =  6"
            lb2a2.Text = "  6  =  1  x  6"
            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel1.Text = "14" Then
            lb3a1.Text = "  2  :   1  =  2"
            lb3a2.Text = "  2  =  1  x  2"
            lb3a1.Visible = True
            lb3a2.Visible = True

        ElseIf lbTel1.Text = "15" Then
            lb4a1.Text = "  4  :   4  =  1"
            lb4a2.Text = "  4  =  4  x  1"
            lb4a1.Visible = True
            lb4a2.Visible = True

        ElseIf lbTel1.Text = "16" Then
            lb5a1.Text = "10  : 10  =  1"
            lb5a2.Text = "10  = 10  x  1"
            lb5a1.Visible = True
            lb5a2.Visible = True

        ElseIf lbTel1.Text = "17" Then
            lb6a1.Text = "  3  :   3  =  1"
            lb6a2.Text = "  3  =  3  x  1"
            lb6a1.Visible = True
            lb6a2.Visible = True

        ElseIf lbTel1.Text = "18" Then
            lb7a1.Text = "  2  :   2  =  1"
            lb7a2.Text = "  2  =  2  x  1"
            lb7a1.Visible = True
            lb7a2.Visible = True

        ElseIf lbTel1.Text = "19" Then
            lb8a1.Text = "  8  :   8  =  1"
            lb8a2.Text = "  8  =  8  x  1"
            lb8a1.Visible = True
            lb8a2.Visible = True

        ElseIf lbTel1.Text = "20" Then
            lb9a1.Text = "  8  :   1  =  8"
            lb9a2.Text = "  8  =  1  x  8"
            lb9a1.Visible = True
            lb9a2.Visible = True

        ElseIf lbTel1.Text = "21" Then
            ' "100" matches no branch here and is not "1+". The sheet therefore stays as it is
            ' until a new exercise sets a counter to "1+".
            lbTel1.Text = "100"
            ' Row 10 closes the sheet with 0 : 1 = 0. The rename to "100" above means these texts
            ' are written on one tick only.
            lb10a1.Text = "  0  :   1  =  0"
            lb10a2.Text = "  0  =  1  x  0"
            lb10a1.Visible = True
            lb10a2.Visible = True
        End If

        ' werkblad 2 1 x deler
        If lbTel2.Text = "2" Then
            lb1.Text = "     7 :  1 = 7      7 = 1 x 7"
            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red
        ElseIf lbTel2.Text = "3" Then
            lb2.Text = "     7 :  7 = 1      7 = 7 x 1"
            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "4" Then
            lb3.Text = "     3 :  1 = 3      3 = 1 x 3"
            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "5" Then
            lb4.Text = "    10 :  1 = 10    10 = 1 x 10"
            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "6" Then
            lb5.Text = "     1 :  1 = 1      1 = 1 x 1"
            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "7" Then
            lb6.Text = "     5 :  1 = 5      5 = 1 x 5"
            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "8" Then
            lb7.Text = "     9 :  1 = 9      9 = 1 x 9"
            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "9" Then
            lb8.Text = "     6 :  6 = 1      6 = 6 x 1"
            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "10" Then
            lb9.Text = "     5 :  5 = 1      5 = 5 x 1"
            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "11" Then
            lb10.Text = "     9 :  9 = 1      9 = 9 x 1"
            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "12" Then
            lb11.Text = "     4 :  1 = 4      4 = 1 x 4"
            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "13" Then
            lb12.Text = "     6 :  1 = 6      6 = 1 x 6"
            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "14" Then
            lb13.Text = "     2 :  1 = 2      2 = 1 x 2"
            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "15" Then
            lb14.Text = "     4 :  4 = 1      4 = 4 x 1"
            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "16" Then
            lb15.Text = "    10 :  10 = 1     10 = 10 x 1"
            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "17" Then
            lb16.Text = "     3 :  3 = 1      3 = 3 x 1"
            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "18" Then
            lb17.Text = "     2 :  2 = 1      2 = 2 x 1"
            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "19" Then
            lb18.Text = "     8 :  8 = 1      8 = 8 x 1"
            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "20" Then
            lb19.Text = "     8 :  1 = 8      8 = 1 x 8"
            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "21" Then
            ' As on the matching sheets, "100" ends the sequence and matches no branch on later
            ' ticks.
            lbTel2.Text = "100"
            ' lb20 is the last label of the sheet and is filled on the same tick that "100" is
            ' written, so later ticks leave it alone.
            lb20.Text = "     0 :  1 = 0      0 = 1 x 0"
            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red

        End If
        ' tussenprocessen 2 x deler
        If lbTel3.Text = "2" Then
            ' The odd-counter sheets share the rows lb1a1 to lb10a2. The blocks run in the order
            ' lbTel1, lbTel3, lbTel5, lbTel7, so if two of those counters held step values on the
            ' same tick, the text from the later block would be what shows.
            lb1a1.Text = "14  :   2  =  7"
            lb1a2.Text = "14  =  2  x  7"
            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel3.Text = "3" Then
            lb2a1.Text = "14  :   7  =  2"
            lb2a2.Text = "14  =  7  x  2"
            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel3.Text = "4" Then
            lb3a1.Text = "  6  :   2  =  3"
            lb3a2.Text = "  6  =  2  x  3"
            lb3a1.Visible = True
            lb3a2.Visible = True

        ElseIf lbTel3.Text = "5" Then
            lb4a1.Text = "20 :   2  = 10"
            lb4a2.Text = "20  =  2  x 10"
            lb4a1.Visible = True
            lb4a2.Visible = True

        ElseIf lbTel3.Text = "6" Then
            lb5a1.Text = "  2  :   1  =  2"
            lb5a2.Text = "  2  =  1  x  2"
            lb5a1.Visible = True
            lb5a2.Visible = True

        ElseIf lbTel3.Text = "7" Then
            lb6a1.Text = "10  :   2  =  5"
            lb6a2.Text = "10  =  2  x  5"
            lb6a1.Visible = True
            lb6a2.Visible = True

        ElseIf lbTel3.Text = "8" Then
            lb7a1.Text = "18  :   2  =  9"
            lb7a2.Text = "18  =  2  x  9"
            lb7a1.Visible = True
            lb7a2.Visible = True

        ElseIf lbTel3.Text = "9" Then
            lb8a1.Text = "12  :   6  =  2"
            lb8a2.Text = "12  =  6  x  2"
            lb8a1.Visible = True
            lb8a2.Visible = True

        ElseIf lbTel3.Text = "10" Then
            lb9a1.Text = "10  :   5  =  2"
            lb9a2.Text = "10  =  5  x  2"
            lb9a1.Visible = True
            lb9a2.Visible = True

        ElseIf lbTel3.Text = "11" Then
            ' Same "11-" marker as on the 1-divisor sheet.
            lbTel3.Text = "11-"
            lb10a1.Text = "18  :   9  =  2"
            lb10a2.Text = "18  =  9  x  2"
            lb10a1.Visible = True
            lb10a2.Visible = True

        ElseIf lbTel3.Text = "12" Then
            lb1a1.Text = "  8  :   2  =  4"
            lb1a2.Text = "  8  =  2  x  4"
            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel3.Text = "13" Then
            lb2a1.Text = "12  :   2  =  6"
            lb2a2.Text = "12  =  2  x  6"
            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel3.Text = "14" Then
            lb3a1.Text = "  2  :   2  =  1"
            lb3a2.Text = "  2  =  2  x  1"
            lb3a1.Visible = True
            lb3a2.Visible = True

        ElseIf lbTel3.Text = "15" Then
            lb4a1.Text = "  8  :   4  =  2"
            lb4a2.Text = "  8  =  4  x  2"
            lb4a1.Visible = True
            lb4a2.Visible = True

        ElseIf lbTel3.Text = "16" Then
            lb5a1.Text = "20  : 10  =  2"
            lb5a2.Text = "20  = 10  x  2"
            lb5a1.Visible = True
            lb5a2.Visible = True

        ElseIf lbTel3.Text = "17" Then
            lb6a1.Text = "  6  :   3  =  2"
            lb6a2.Text = "  6  =  3  x  2"
            lb6a1.Visible = True
            lb6a2.Visible = True

        ElseIf lbTel3.Text = "18" Then
            lb7a1.Text = "  4  :   2  =  2"
            lb7a2.Text = "  4  =  2  x  2"
            lb7a1.Visible = True
            lb7a2.Visible = True

        ElseIf lbTel3.Text = "19" Then
            lb8a1.Text = "16  :   8  =  2"
            lb8a2.Text = "16  =  8  x  2"
            lb8a1.Visible = True
            lb8a2.Visible = True

        ElseIf lbTel3.Text = "20" Then
            lb9a1.Text = "16  :   2  =  8"
            lb9a2.Text = "16  =  2  x  8"
            lb9a1.Visible = True
            lb9a2.Visible = True

        ElseIf lbTel3.Text = "21" Then
            ' Same "100" end marker as on the 1-divisor sheet.
            lbTel3.Text = "100"
            ' 0 : 2 = 0 closes the 2-divisor sheet in row 10.
            lb10a1.Text = "  0  :   2  =  0"
            lb10a2.Text = "  0  =  2  x  0"
            lb10a1.Visible = True
            lb10a2.Visible = True
        End If
        ' werkblad 4 2 x deler
        If lbTel4.Text = "2" Then
            ' Same mapping for the 2-divisor quotient sheet: counter n writes lb(n - 1). Here lb1
            ' replaces the task 14 : 2 that the setup put there.
            lb1.Text = "   14 :  2 = 7    14 = 2 x 7"
            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "3" Then
            lb2.Text = "   14 :  7 = 2    14 = 7 x 2"
            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "4" Then
            lb3.Text = "     6 :  2 = 3      6 = 2 x 3"
            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "5" Then
            lb4.Text = "   20 :  2 = 10    20 = 2 x 10"
            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "6" Then
            lb5.Text = "     2 :  2 = 1      2 = 2 x 1"
            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "7" Then
            lb6.Text = "   10 :  2 = 5    10 = 2 x 5"
            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "8" Then
            lb7.Text = "   18 :  2 = 9    18 = 2 x 9"
            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "9" Then
            lb8.Text = "   12 :  6 = 2    12 = 6 x 2"
            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "10" Then
            lb9.Text = "   10 :  5 = 2    10 = 5 x 2"
            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "11" Then
            lb10.Text = "   18 :  9 = 2    18 = 9 x 2"
            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "12" Then
            lb11.Text = "     8 :  2 = 4      8 = 2 x 4"
            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "13" Then
            lb12.Text = "   12 :  2 = 6    12 = 2 x 6"
            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "14" Then
            lb13.Text = "     2 :  1 = 2      2 = 1 x 2"
            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "15" Then
            lb14.Text = "     4 :  2 = 2      4 = 2 x 2"
            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "16" Then
            lb15.Text = "   20 :  10 = 2    20 = 10 x 2"
            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "17" Then
            lb16.Text = "     8 :  4 = 2      8 = 4 x 2"
            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "18" Then
            lb17.Text = "     6 :  3 = 2      6 = 3 x 2"
            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "19" Then
            lb18.Text = "   16 :  8 = 2    16 = 8 x 2"
            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "20" Then
            lb19.Text = "   16 :  2 = 8    16 = 2 x 8"
            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "21" Then
            ' The even sheets end the same way as the odd ones: "100" matches no branch of this
            ' block on later ticks.
            lbTel4.Text = "100"
            lb20.Text = "     0 :  2 = 0      0 = 2 x 0"
            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red
        End If

        ' tussenprocessen 5 x deler
        If lbTel5.Text = "2" Then
            ' lbTel5 drives the 5-divisor matching sheet, whose task is "35 : 5". Step "2" repeats
            ' those numbers as 35 : 5 = 7 in row 1.
            lb1a1.Text = "35  :   5  =  7"
            lb1a2.Text = "35  =  5  x  7"
            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel5.Text = "3" Then
            lb2a1.Text = "35  :   7  =  5"
            lb2a2.Text = "35  =  7  x  5"
            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel5.Text = "4" Then
            lb3a1.Text = "15  :   5  =  3"
            lb3a2.Text = "15  =  5  x  3"
            lb3a1.Visible = True
            lb3a2.Visible = True

        ElseIf lbTel5.Text = "5" Then
            lb4a1.Text = "50 :    5  = 10"
            lb4a2.Text = "50  =  5  x 10"
            lb4a1.Visible = True
            lb4a2.Visible = True

        ElseIf lbTel5.Text = "6" Then
            lb5a1.Text = "  5  :   1  =  5"
            lb5a2.Text = "  5  =  1  x  5"
            lb5a1.Visible = True
            lb5a2.Visible = True

        ElseIf lbTel5.Text = "7" Then
            lb6a1.Text = "  5  :   5  =  1"
            lb6a2.Text = "  5  =  5  x  1"
            lb6a1.Visible = True
            lb6a2.Visible = True

        ElseIf lbTel5.Text = "8" Then
            lb7a1.Text = "45  :   5  =  9"
            lb7a2.Text = "45  =  5  x  9"
            lb7a1.Visible = True
            lb7a2.Visible = True

        ElseIf lbTel5.Text = "9" Then
            ' Step "9" goes to row 8, since ((9 - 2) mod 10) + 1 = 8.
            lb8a1.Text = "30  :   6  =  5"
            lb8a2.Text = "30  =  6  x  5"
            lb8a1.Visible = True
            lb8a2.Visible = True

        ElseIf lbTel5.Text = "10" Then
            lb9a1.Text = "25  :   5  =  5"
            lb9a2.Text = "25  =  5  x  5"
            lb9a1.Visible = True
            lb9a2.Visible = True

        ElseIf lbTel5.Text = "11" Then
            ' Same "11-" marker as on the 1-divisor sheet.
            lbTel5.Text = "11-"
            lb10a1.Text = "45  :   9  =  5"
            lb10a2.Text = "45  =  9  x  5"
            lb10a1.Visible = True
            lb10a2.Visible = True

        ElseIf lbTel5.Text = "12" Then
            lb1a1.Text = "20  :   5  =  4"
            lb1a2.Text = "20  =  5  x  4"
            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel5.Text = "13" Then
            lb2a1.Text = "30  :   5  =  6"
            lb2a2.Text = "30  =  5  x  6"
            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel5.Text = "14" Then
            lb3a1.Text = "10  :   5  =  2"
            lb3a2.Text = "10  =  5  x  2"
            lb3a1.Visible = True
            lb3a2.Visible = True

        ElseIf lbTel5.Text = "15" Then
            lb4a1.Text = "20  :   4  =  5"
            lb4a2.Text = "20  =  4  x  5"
            lb4a1.Visible = True
            lb4a2.Visible = True

        ElseIf lbTel5.Text = "16" Then
            lb5a1.Text = "50  : 10  =  5"
            lb5a2.Text = "50  = 10  x  5"
            lb5a1.Visible = True
            lb5a2.Visible = True

        ElseIf lbTel5.Text = "17" Then
            lb6a1.Text = "15  :   3  =  5"
            lb6a2.Text = "15  =  3  x  5"
            lb6a1.Visible = True
            lb6a2.Visible = True

        ElseIf lbTel5.Text = "18" Then
            lb7a1.Text = "10  :   2  =  5"
            lb7a2.Text = "10  =  2  x  5"
            lb7a1.Visible = True
            lb7a2.Visible = True

        ElseIf lbTel5.Text = "19" Then
            lb8a1.Text = "40  :   8  =  5"
            lb8a2.Text = "40  =  8  x  5"
            lb8a1.Visible = True
            lb8a2.Visible = True

        ElseIf lbTel5.Text = "20" Then
            lb9a1.Text = "40  :   5  =  8"
            lb9a2.Text = "40  =  5  x  8"
            lb9a1.Visible = True
            lb9a2.Visible = True

        ElseIf lbTel5.Text = "21" Then
            ' Same "100" end marker as on the 1-divisor sheet.
            lbTel5.Text = "100"
            lb10a1.Text = "  0  :   5  =  0"
            lb10a2.Text = "  0  =  5  x  0"
            lb10a1.Visible = True
            lb10a2.Visible = True
        End If
        ' werkblad 6 5 x deler 
        If lbTel6.Text = "2" Then
            ' lbTel6 drives the 5-divisor quotient sheet. For example, counter "13" gives lb12 the
            ' text for 30 : 5 = 6.
            lb1.Text = "   35 :  5 = 7    35 = 5 x 7"
            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "3" Then
            lb2.Text = "   35 :  7 = 5    35 = 7 x 5"
            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "4" Then
            lb3.Text = "   15 :  5 = 3    15 = 5 x 3"
            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "5" Then
            lb4.Text = "  50 :  5 = 10   50 = 5 x 10"
            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "6" Then
            lb5.Text = "     5 :  5 = 1      5 = 5 x 1"
            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "7" Then
            lb6.Text = "   25 :  5 = 5    25 = 5 x 5"
            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "8" Then
            lb7.Text = "   45 :  5 = 9    45 = 5 x 9"
            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "9" Then
            lb8.Text = "   30 :  6 = 5    30 = 6 x 5"
            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "10" Then
            lb9.Text = "     5 :  1 = 5      5 = 1 x 5"
            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "11" Then
            lb10.Text = "   45 :  9 = 5    45 = 9 x 5"
            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "12" Then
            lb11.Text = "   20 :  5 = 4    20 = 5 x 4"
            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "13" Then
            lb12.Text = "   30 :  5 = 6    30 = 5 x 6"
            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "14" Then
            lb13.Text = "   10 :  5 = 2    10 = 5 x 2"
            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "15" Then
            lb14.Text = "   20 :  4 = 5    20 = 4 x 5"
            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "16" Then
            lb15.Text = "   50 :  10 = 5    50 = 10 x 5"
            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "17" Then
            lb16.Text = "   15 :  3 = 5    15 = 3 x 5"
            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "18" Then
            lb17.Text = "   10 :  2 = 5    10 = 2 x 5"
            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "19" Then
            lb18.Text = "   40 :  8 = 5    40 = 8 x 5"
            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "20" Then
            lb19.Text = "   40 :  5 = 8    40 = 5 x 8"
            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "21" Then
            ' After a full run, lb1 to lb20 all show red on Aqua until the next reset restores
            ' LemonChiffon and Blue.
            lbTel6.Text = "100"
            lb20.Text = "     0 :  5 = 0      0 = 5 x 0"
            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red
        End If
        ' tussenprocessen 10 x deler
        If lbTel7.Text = "2" Then
            ' On the 10-divisor sheet, step "2" shows the numbers of the task "70 : 10" from lb1a.
            ' lbTel7's block is the last one that writes the shared rows.
            lb1a1.Text = "70  :   10  =  7"
            lb1a2.Text = "70  =  10  x  7"
            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel7.Text = "3" Then
            lb2a1.Text = "70  :   7  =  10"
            lb2a2.Text = "70  =  7  x  10"
            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel7.Text = "4" Then
            lb3a1.Text = "30  :   10  =  3"
            lb3a2.Text = "30  =  10  x  3"
            lb3a1.Visible = True
            lb3a2.Visible = True

        ElseIf lbTel7.Text = "5" Then
            lb4a1.Text = "10 :    1  = 10"
            lb4a2.Text = "10  =  1  x 10"
            lb4a1.Visible = True
            lb4a2.Visible = True

        ElseIf lbTel7.Text = "6" Then
            lb5a1.Text = "10  :   10  =  1"
            lb5a2.Text = "10  =  10  x  1"
            lb5a1.Visible = True
            lb5a2.Visible = True

        ElseIf lbTel7.Text = "7" Then
            lb6a1.Text = "50  :   10  =  5"
            lb6a2.Text = "50  =  10  x  5"
            lb6a1.Visible = True
            lb6a2.Visible = True

        ElseIf lbTel7.Text = "8" Then
            lb7a1.Text = "90  :   10  =  9"
            lb7a2.Text = "90  =  10  x  9"
            lb7a1.Visible = True
            lb7a2.Visible = True

        ElseIf lbTel7.Text = "9" Then
            lb8a1.Text = "60  :   6  =  10"
            lb8a2.Text = "60  =  6  x  10"
            lb8a1.Visible = True
            lb8a2.Visible = True

        ElseIf lbTel7.Text = "10" Then
            lb9a1.Text = "50  :   5  =  10"
            lb9a2.Text = "50  =  5  x  10"
            lb9a1.Visible = True
            lb9a2.Visible = True

        ElseIf lbTel7.Text = "11" Then
            ' Same "11-" marker as on the 1-divisor sheet.
            lbTel7.Text = "11-"
            lb10a1.Text = "90  :   9  =  10"
            lb10a2.Text = "90  =  9  x  10"
            lb10a1.Visible = True
            lb10a2.Visible = True

        ElseIf lbTel7.Text = "12" Then
            lb1a1.Text = "40  :   10  =  4"
            lb1a2.Text = "40  =  10  x  4"
            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel7.Text = "13" Then
            lb2a1.Text = "60  :   10  =  6"
            lb2a2.Text = "60  =  10  x  6"
            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel7.Text = "14" Then
            lb3a1.Text = "20  :   10  =  2"
            lb3a2.Text = "20  =  10  x  2"
            lb3a1.Visible = True
            lb3a2.Visible = True

        ElseIf lbTel7.Text = "15" Then
            lb4a1.Text = "40  :   4  =  10"
            lb4a2.Text = "40  =  4  x  10"
            lb4a1.Visible = True
            lb4a2.Visible = True

        ElseIf lbTel7.Text = "16" Then
            ' Step "16" goes to row 5, since ((16 - 2) mod 10) + 1 = 5, and it holds the only
            ' three-digit dividend on this sheet, 100 : 10 = 10.
            lb5a1.Text = "100  :  10  =  10"
            lb5a2.Text = "100  = 10  x  10"
            lb5a1.Visible = True
            lb5a2.Visible = True

        ElseIf lbTel7.Text = "17" Then
            lb6a1.Text = "30  :   3  =  10"
            lb6a2.Text = "30  =  3  x  10"
            lb6a1.Visible = True
            lb6a2.Visible = True

        ElseIf lbTel7.Text = "18" Then
            lb7a1.Text = "20  :   2  =  10"
            lb7a2.Text = "20  =  2  x  10"
            lb7a1.Visible = True
            lb7a2.Visible = True

        ElseIf lbTel7.Text = "19" Then
            lb8a1.Text = "80  :   8  =  10"
            lb8a2.Text = "80  =  8  x  10"
            lb8a1.Visible = True
            lb8a2.Visible = True


        ElseIf lbTel7.Text = "20" Then
            lb9a1.Text = "80  :   10  =  8"
            lb9a2.Text = "80  =  10  x  8"
            lb9a1.Visible = True
            lb9a2.Visible = True


        ElseIf lbTel7.Text = "21" Then
            ' Same "100" end marker as on the 1-divisor sheet.
            lbTel7.Text = "100"
            lb10a1.Text = "  0  :   10  =  0"
            lb10a2.Text = "  0  =  10  x  0"
            lb10a1.Visible = True
            lb10a2.Visible = True
        End If
        ' werkblad 8 10 x deler
        If lbTel8.Text = "2" Then
            ' lbTel8 drives the 10-divisor quotient sheet in the last block of the handler.
            ' Counter "2" replaces the task 70 : 10 in lb1.
            lb1.Text = "   70 :  10 = 7    70 = 10 x 7"
            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "3" Then
            lb2.Text = "  70 :  7 = 10   70 = 7 x 10"
            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "4" Then
            lb3.Text = "   30 :  10 = 3    30 = 10 x 3"
            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "5" Then
            lb4.Text = "  10 :  1 = 10   10 = 1 x 10"
            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "6" Then
            lb5.Text = "   10 :  10 = 1    10 = 10 x 1"
            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "7" Then
            lb6.Text = "   50 :  10 = 5     50 = 10 x 5"
            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "8" Then
            lb7.Text = "   90 :  10 = 9    90 = 10 x 9"
            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "9" Then
            lb8.Text = "  60 :  6 = 10   60 = 6 x 10"
            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "10" Then
            lb9.Text = "  50 :  5 = 10   50 = 5 x 10"
            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "11" Then
            lb10.Text = "  90 :  9 = 10   90 = 9 x 10"
            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "12" Then
            lb11.Text = "   40 :  10 = 4    40 = 10 x 4"
            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "13" Then
            lb12.Text = "   60 :  10 = 6    60 = 10 x 6"
            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "14" Then
            lb13.Text = "   20 :  10 = 2    20 = 10 x 2"
            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "15" Then
            lb14.Text = "  40 :  4 = 10   40 = 4 x 10"
            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "16" Then
            ' This text for 100 : 10 = 10 is written without the inner spaces that the other
            ' labels of this sheet use.
            lb15.Text = " 100: 10=10  100=10x10"
            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "17" Then
            lb16.Text = "  30 :  3 = 10   30 = 3 x 10"
            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "18" Then
            lb17.Text = "  20 :  2 = 10   20 = 2 x 10"
            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "19" Then
            lb18.Text = "  80 :  8 = 10   80 = 8 x 10"
            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "20" Then
            lb19.Text = "   80 :  10 = 8   80 = 10 x 8"
            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "21" Then
            ' The branch has already been chosen when "100" is written, so lb20 is still filled on
            ' this tick. On later ticks no branch of this block matches.
            lbTel8.Text = "100"
            lb20.Text = "     0 :  10 = 0      0 = 10 x 0"
            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red
        End If

    End Sub


End Class
