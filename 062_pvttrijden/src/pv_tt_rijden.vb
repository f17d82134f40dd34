' Runs a four-round exercise on the finite verb of Dutch sentences, driven by three form timers
' that keep most of their state in control texts, colours and visibility. Counter labels lbTel1 to
' lbTel4 hold each round's progress as text: "1+" makes Timer100 reset the screen and load the
' round's first sentence, later values make Timer2000 load the next sentence or open the next box,
' and the final value makes it grade the round and store the result. Verdict controls such as
' goedx, foutx and goed1 to goed3 serve as signals: Timer100 turns a visible one into sound,
' scores and advice and enables Timer2000, which hides it again before acting. Timer80 is a
' one-shot that returns keyboard focus to the box whose colour marks it as active or wrong.
Partial Public Class pv_tt_rijden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Timer100 tick and works in a fixed order: pin the layout, apply any pending
    ''' round start, turn the verdict signals into sound, scores and advice, then refresh the help
    ''' texts. The whole body repeats on each tick, so every assignment outside an If is reapplied
    ''' continuously and every If body runs again for as long as its condition holds. This is why
    ''' round starts and verdict signals each rewrite their own trigger.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' The panel and evaluation-label geometry is reapplied on each tick, so a change made to
        ' these values elsewhere lasts only until the next tick. The three evaluation labels stack
        ' in one column at x 599, and lbEv1 covers y 2 to 302, where lbEv2 begins.
        evaluatiepanel.Location = New System.Drawing.Point(10, 30)
        webpanel.Location = New System.Drawing.Point(10, 0)
        naampanel.Location = New System.Drawing.Point(0, 0)
        auteurspanel.Location = New System.Drawing.Point(0, 0)
        lbEv1.Location = New System.Drawing.Point(599, 2)
        lbEv2.Location = New System.Drawing.Point(599, 302)
        lbEv3.Location = New System.Drawing.Point(599, 423)
        lbEv1.Size = New System.Drawing.Size(379, 300)
        lbEv2.Size = New System.Drawing.Size(379, 127)
        lbEv3.Size = New System.Drawing.Size(379, 175)

        ' Focus is requested on every tick while tbNaam is empty, so the cursor keeps returning
        ' there until a name is typed. The advice texts set below insert tbNaam.Text, so an empty
        ' name gives texts such as "Flink zo,  !".
        If tbNaam.Text = "" Then tbNaam.Focus()   ' om naam te laten invullen

        ' A counter reading "1+" marks a round that has just been started. This shared reset must
        ' come before the per-round blocks below, because each of those rewrites its counter to
        ' "1"; with the order reversed the reset would never see the "1+". Or evaluates all four
        ' tests, and more than one counter at "1+" still runs this block only once.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then 'instellingen tot 1 keer na start
            mnInfo.Visible = False
            ' Sound is switched on at every round start. aan is the control the sound step below
            ' tests before it sets audio1.URL, and btAan and btUit are swapped to match it.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            Panel0.Visible = True
            btUitleg.Visible = True
            btVerbeter.Visible = True
            ' btWissen starts hidden. The verdict step below shows it while fout1 is visible and
            ' hides it again when a correct answer arrives.
            btWissen.Visible = False

            ' All three exercise panels are hidden, and each round block then shows only its own:
            ' Panel1 for round 1, Panel2 for rounds 2 and 3, Panel3 for round 4. auteurspanel and
            ' uitleg are closed as well.
            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            auteurspanel.Visible = False
            uitleg.Visible = False
            ' The ten answer labels get blue text. Timer2000's halfway switch sets the same colour
            ' again for sentences 11 to 20.
            lb1a.ForeColor = Color.Blue ' looplettertes
            lb2a.ForeColor = Color.Blue
            lb3a.ForeColor = Color.Blue
            lb4a.ForeColor = Color.Blue
            lb5a.ForeColor = Color.Blue
            lb6a.ForeColor = Color.Blue
            lb7a.ForeColor = Color.Blue
            lb8a.ForeColor = Color.Blue
            lb9a.ForeColor = Color.Blue
            lb10a.ForeColor = Color.Blue

            ' Rows and round 4 boxes return to LemonChiffon. tb1 alone gets PaleGoldenrod, the
            ' colour Timer80 looks for when it picks a tb box to focus, so tb1 counts as the
            ' active box from the start.
            lb1.BackColor = Color.LemonChiffon  ' zinslabkleuren
            lb2.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon
            lb5.BackColor = Color.LemonChiffon
            lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon
            lb8.BackColor = Color.LemonChiffon
            lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
            tb1.BackColor = Color.PaleGoldenrod ' invulvakkleuren
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LemonChiffon
            tb7.BackColor = Color.LemonChiffon
            tb8.BackColor = Color.LemonChiffon
            tb9.BackColor = Color.LemonChiffon
            tb10.BackColor = Color.LemonChiffon

            ' Every tb box and answer label is parked near the panel corner and shrunk to 1×1
            ' pixel instead of being hidden. The round blocks and Timer2000 later move and size
            ' them one at a time over their word, for example tb1 to (227, 90) and 64×28 in round
            ' 4.
            tb1.Location = New System.Drawing.Point(5, 5)
            tb2.Location = New System.Drawing.Point(5, 5)
            tb3.Location = New System.Drawing.Point(5, 5)
            tb4.Location = New System.Drawing.Point(5, 5)
            tb5.Location = New System.Drawing.Point(5, 5)
            tb6.Location = New System.Drawing.Point(5, 5)
            tb7.Location = New System.Drawing.Point(5, 5)
            tb8.Location = New System.Drawing.Point(5, 5)
            tb9.Location = New System.Drawing.Point(5, 5)
            tb10.Location = New System.Drawing.Point(5, 5)
            lb1a.Location = New System.Drawing.Point(3, 0)
            lb2a.Location = New System.Drawing.Point(3, 0)
            lb3a.Location = New System.Drawing.Point(3, 0)
            lb4a.Location = New System.Drawing.Point(3, 0)
            lb5a.Location = New System.Drawing.Point(3, 0)
            lb6a.Location = New System.Drawing.Point(3, 0)
            lb7a.Location = New System.Drawing.Point(3, 0)
            lb8a.Location = New System.Drawing.Point(3, 0)
            lb9a.Location = New System.Drawing.Point(3, 0)
            lb10a.Location = New System.Drawing.Point(3, 0)

            tb1.Size = New System.Drawing.Size(1, 1)
            tb2.Size = New System.Drawing.Size(1, 1)
            tb3.Size = New System.Drawing.Size(1, 1)
            tb4.Size = New System.Drawing.Size(1, 1)
            tb5.Size = New System.Drawing.Size(1, 1)
            tb6.Size = New System.Drawing.Size(1, 1)
            tb7.Size = New System.Drawing.Size(1, 1)
            tb8.Size = New System.Drawing.Size(1, 1)
            tb9.Size = New System.Drawing.Size(1, 1)
            tb10.Size = New System.Drawing.Size(1, 1)
            lb1a.Size = New System.Drawing.Size(1, 1)
            lb2a.Size = New System.Drawing.Size(1, 1)
            lb3a.Size = New System.Drawing.Size(1, 1)
            lb4a.Size = New System.Drawing.Size(1, 1)
            lb5a.Size = New System.Drawing.Size(1, 1)
            lb6a.Size = New System.Drawing.Size(1, 1)
            lb7a.Size = New System.Drawing.Size(1, 1)
            lb8a.Size = New System.Drawing.Size(1, 1)
            lb9a.Size = New System.Drawing.Size(1, 1)
            lb10a.Size = New System.Drawing.Size(1, 1)

            ' Texts from an earlier run are emptied. lb1, lb1a and lb1b are not in this list:
            ' rounds 1 and 4 overwrite them in their blocks below, and rounds 2 and 3 do not use
            ' them.
            pv1.Text = ""   ' wissen
            pv3.Text = ""
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""
            tb1.Text = ""
            tb2.Text = ""
            tb3.Text = ""
            tb4.Text = ""
            tb5.Text = ""
            tb6.Text = ""
            tb7.Text = ""
            tb8.Text = ""
            tb9.Text = ""
            tb10.Text = ""
            stam1a.Text = ""
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""

            ' The five build boxes go back to LightYellow, the neutral colour that Timer80
            ' searches first and that Timer2000's goed3 branch restores. In this state Timer80
            ' puts focus on stam1a.
            stam1a.BackColor = Color.LightYellow  ' invulvakkleuren
            stam2a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow   ' invulvakkleuren

            ' The three x labels are shown, the same state that Timer2000's reset branch restores
            ' at each new sentence in rounds 2 and 3.
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True

            ' Every advice and verdict control is hidden, so a goed or fout signal left over from
            ' the previous round is not processed by the verdict step below after the reset.
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            fout0.Visible = False
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False

            ' Scores start at zero in both the labels and the fields Goed, Fout, Totaal and op.
            ' Timer2000 compares these fields with the round's end values (Totaal 20 or 50, op
            ' thresholds such as 23 or 55) and compares Goed with multiples of 5 for the sentence
            ' reset, so they have to start from zero for each round.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' The evaluation panel and all three result pictures are hidden. Timer2000 shows the
            ' panel and one of the pictures when the round ends.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If
        ' Round 1 setup. The counter drops the "+" first, so this block runs on a single tick
        ' only.
        If lbTel1.Text = "1+" Then  '############################# instellingen na start 1

            lbTel1.Text = "1"
            ' For the whole of round 1, mnInfo is shown and btUitleg and btVerbeter are hidden.
            ' Rounds 2 to 4 keep the opposite settings from the reset.
            mnInfo.Visible = True
            btUitleg.Visible = False
            btVerbeter.Visible = False
            ' The advice texts copy tbNaam.Text at this moment, so a name changed later appears
            ' only after the next round start. Each round block sets its own subset of these
            ' labels: round 1 leaves raad3 as it was, and rounds 2 to 4 leave raad4.
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Flink zo, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !   Doe zo voort."
            raad4.Text = "Klik nu juist, " & tbNaam.Text & " !"

            ' Only row 1 is visible at the start of round 1. Rows 2 to 10 and their answer labels
            ' are hidden and appear one by one as Timer2000 fills them.
            Panel1.Visible = True
            titel.Visible = True
            lb2.Visible = False ' onzichtbaar maken
            lb3.Visible = False
            lb4.Visible = False
            lb5.Visible = False
            lb6.Visible = False
            lb7.Visible = False
            lb8.Visible = False
            lb9.Visible = False
            lb10.Visible = False
            lb2a.Visible = False ' onzichtbaar maken
            lb3a.Visible = False
            lb4a.Visible = False
            lb5a.Visible = False
            lb6a.Visible = False
            lb7a.Visible = False
            lb8a.Visible = False
            lb9a.Visible = False
            lb10a.Visible = False

            ' This is the first-group layout for sentences 1 to 10, set for all ten labels at once
            ' even though rows 2 to 10 are still hidden. Each label covers its sentence's verb,
            ' and lb5a and lb8a start at x 41 because "Brandt" and "Bied" open their sentences.
            ' Timer2000's halfway switch replaces these values for sentences 11 to 20.
            lb1a.Location = New System.Drawing.Point(227, 10)  ' instellingen voor zin 1
            lb1a.Size = New System.Drawing.Size(64, 28)
            lb2a.Location = New System.Drawing.Point(210, 55)
            lb2a.Size = New System.Drawing.Size(96, 28)
            lb3a.Location = New System.Drawing.Point(227, 100)
            lb3a.Size = New System.Drawing.Size(85, 28)
            lb4a.Location = New System.Drawing.Point(81, 145)
            lb4a.Size = New System.Drawing.Size(77, 28)
            lb5a.Location = New System.Drawing.Point(41, 190)
            lb5a.Size = New System.Drawing.Size(99, 28)
            lb6a.Location = New System.Drawing.Point(205, 235)
            lb6a.Size = New System.Drawing.Size(95, 28)
            lb7a.Location = New System.Drawing.Point(185, 280)
            lb7a.Size = New System.Drawing.Size(60, 28)
            lb8a.Location = New System.Drawing.Point(41, 325)
            lb8a.Size = New System.Drawing.Size(68, 28)
            lb9a.Location = New System.Drawing.Point(157, 370)
            lb9a.Size = New System.Drawing.Size(81, 28)
            lb10a.Location = New System.Drawing.Point(151, 415)
            lb10a.Size = New System.Drawing.Size(93, 28)

            ' Sentence 1 is loaded here because the Timer2000 chain for round 1 begins at "2".
            lb1a.Text = "vind"
            lb1.Text = "  1.  Volgende  week  vind  ik  vast  een  nieuwe  hobby."

        ElseIf lbTel2.Text = "1+" Then 'Voer volgende instellingen uit  instellingen na start 2
            ' Round 2 setup. Counter "1" is the first step of sentence 1, the stem, so focus goes
            ' to stam1a. pv1a is placed over the verb in zin at x 237 and 64 wide, which is lb1a's
            ' round 1 position (227, 64 wide) moved 10 pixels right. Timer2000 keeps the same
            ' 10-pixel offset for sentences 2 to 10.
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Knap, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."
            pv1a.Location = New System.Drawing.Point(237, 330)
            pv1a.Size = New System.Drawing.Size(64, 28)
            ' Panel2 is made visible before stam1a.Focus, because Control.Focus does nothing for a
            ' control whose container is hidden. Panel2 serves both rounds 2 and 3; only the
            ' advice texts, infini, zin and the pv1a geometry tell them apart.
            Panel2.Visible = True
            stam1a.Focus()
            ' infini shows the infinitive the pupil works from and zin shows the full sentence.
            ' Timer2000 replaces both for each later sentence.
            infini.Text = "vinden"
            zin.Text = "  1.  Volgende  week  vind  ik  vast  een  nieuwe  hobby."
        ElseIf lbTel3.Text = "1+" Then 'Voer volgende instellingen uit 'instellingen na start 3
            ' Round 3 setup, the same in shape as round 2 but starting with the sentence that
            ' round 1 numbers 11. Here pv1a takes lb1a's halfway-layout values (x 52, 93 wide)
            ' without the 10-pixel shift used in round 2, and Timer2000 keeps this for the rest of
            ' round 3.
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Goed gezien, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Zeer goed, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."
            pv1a.Location = New System.Drawing.Point(52, 330)
            pv1a.Size = New System.Drawing.Size(93, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "braden"
            zin.Text = "  1.  Braadt  je  zus  een  sappige  biefstuk ?"
        ElseIf lbTel4.Text = "1+" Then 'Voer volgende instellingen uit 'instellingen na start 4
            ' Round 4 setup. tb1, already PaleGoldenrod from the reset, is moved over the verb of
            ' sentence 1 at (227, 90) and sized 64×28. That is the x and width of lb1a in round 1,
            ' 80 pixels lower. lb1b holds the sentence and infinitief the verb to write.
            lbTel4.Text = "1"
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Prachtig, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Geweldig, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf de persoonsvorm nu juist."
            tb1.Location = New System.Drawing.Point(227, 90)
            tb1.Size = New System.Drawing.Size(64, 28)
            ' Panel3 is shown before tb1.Focus for the same reason as Panel2 above: focus cannot
            ' go to a box inside a hidden panel.
            Panel3.Visible = True
            tb1.Focus()
            lb1b.Text = "  1.  Volgende  week  vind  ik  vast  een  nieuwe  hobby."
            infinitief.Text = "vinden"
            ' pv1 is cleared here and again after each goed1 or goed2 verdict below.
            pv1.Text = ""
        End If
        ' The sound comes before the verdict step because that step hides goedx and foutx. A sound
        ' plays only while aan is visible, and goedx wins when both signals are visible.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = ("C:\Cyrono-cd\Geluiden\Media\fout3.wav")
        End If
        ' btWissen appears while fout1 is visible. The goedx branch below hides both, so the
        ' button goes away with the next correct answer.
        If fout1.Visible = True Then btWissen.Visible = True
        ' goedx and foutx are one-shot signals. Each branch hides its signal first, so the score
        ' functions are called once per signal rather than on every tick, and their results are
        ' written to the labels. lbTot and lbOp change for both kinds of answer. When both signals
        ' are visible, only goedx is handled now and foutx stays for the next tick.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            fout0.Visible = False
            btWissen.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If
        ' goed2 is tested before goed1 and goed3, matching Timer2000. Each branch shows one praise
        ' label, hides raad4 and its two companions, and enables Timer2000, which hides the flag
        ' on its own tick and so stops this step from repeating. goed1 and goed2 also clear
        ' infinitief, pv1 and pv3; goed3 clears infini and infinitief but leaves pv1 and pv3.
        If goed2.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            Timer2000.Enabled = True
            infinitief.Text = ""
            pv1.Text = ""
            pv3.Text = ""
        ElseIf goed1.Visible = True Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            Timer2000.Enabled = True
            infinitief.Text = ""
            pv1.Text = ""
            pv3.Text = ""
        ElseIf goed3.Visible = True Then
            raad2.Visible = True
            raad1.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            Timer2000.Enabled = True
            infini.Text = ""
            infinitief.Text = ""
        End If
        ' fout0 shows the three raad4 labels. Nothing in this block hides them; they stay until a
        ' later goed branch above hides them.
        If fout0.Visible = True Then
            raad4.Visible = True
            raad4a.Visible = True
            raad4b.Visible = True
        End If
        ' After any correct answer, all ten tb boxes go back to LemonChiffon. This removes both
        ' the PaleGoldenrod active mark and any LightSkyBlue mark, and Timer2000 then marks the
        ' next box PaleGoldenrod for Timer80 to find.
        If goed1.Visible = True Or goed2.Visible = True Or goed3.Visible = True Then
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LemonChiffon
            tb7.BackColor = Color.LemonChiffon
            tb8.BackColor = Color.LemonChiffon
            tb9.BackColor = Color.LemonChiffon
            tb10.BackColor = Color.LemonChiffon
        End If
        ' Not applies to the whole comparison, so the first branch runs whenever lbTel2 or lbTel3
        ' reads anything other than "0", for example "6-". The round 4 texts appear only when both
        ' read "0" and lbTel4 does not. No branch matches when all three read "0", so round 1
        ' keeps whatever help text uit1 to uit7 hold. The texts are rewritten on every tick.
        If Not lbTel2.Text = "0" Or Not lbTel3.Text = "0" Then
            uit1.Text = "De  cursor  knippert  in  het  vak  naast   STAM.   Typ  in  dat  vak   de  stam  van het werkwoord dat je in het blauwe vak ziet."
            uit2.Text = "Als  je   het   woord   ingetikt  hebt  én  nagekeken, druk je op  de ALT-toets samen met de letter V  of  je  klikt  op  de  verbeterknop.  Als het vakje blauw wordt, is het woord verkeerd geschreven en moet je verbeteren en controleren voor je verder kunt."
            uit3.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter   G   of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit4.Text = "Als  het  woord juist  is,  verschijnt  het  volgende vakje.  Hierin moet je de uitgang van  de  persoonsvorm  invullen.   Kijk  voor  die  persoonsvorm  naar de zin.  Als er niets bij moet, kies je /.   Kijk bovenaan naar de voorbeelden. "
            uit5.Text = "Als  je  de persoonsvorm correct in de zin hebt ingevuld, verschijnt er na enkele seconden een nieuwe zin. Denk aan de hoofdletter als de zin begint met het in te vullen woord."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets  te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        ElseIf Not lbTel4.Text = "0" Then
            ' The round 4 help describes one box per sentence. uit6 and uit7 repeat the round 2
            ' and 3 texts word for word.
            uit1.Text = "Rechts   bovenaan   zie   je   de   infinitief   of   noemvorm  van  de  persoonsvorm  die  je  moet  invullen  in  het  lege  vakje  in  de  zin."
            uit2.Text = "Als   je   het   woord   ingetikt  hebt  én nagekeken, druk je op de ALT-toets samen met de letter V  of  je klikt op de verbeterknop."
            uit3.Text = "Als    het    vakje    blauw    wordt,    is    het   woord   verkeerd   geschreven   en  moet   je verbeteren  en  controleren  voor je verder  kunt.  Links  bovenaan  zie  je  dan  het goede  antwoord."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter   G   of   door    op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren  zonder het invulvak leeg te maken."
            uit5.Text = "Als   het   antwoord  nu   juist   is,   verschijnt  de  volgende  zin  en  kun  je  verder werken."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets  te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        End If

    End Sub

    ''' <summary>
    ''' A one-shot focus restore: the timer disables itself, then runs four colour searches in turn.
    ''' Each search focuses the first matching control in its list, and a later successful Focus
    ''' call takes focus from an earlier one. So the effective priority is a LightSkyBlue tb box,
    ''' then a LightSkyBlue build box, then a PaleGoldenrod tb box, then a LightYellow build box.
    ''' Control.Focus returns False and does nothing for a control that cannot take focus, so a
    ''' hidden match leaves the earlier choice in place.
    ''' </summary>
    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        Timer80.Enabled = False
        ' LightYellow is the neutral colour of the five build boxes. After a reset or a goed3 step
        ' all five have it, so stam1a is chosen.
        If stam1a.BackColor = Color.LightYellow Then
            stam1a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightYellow Then
            uitgang1a.Focus()
        ElseIf stam2a.BackColor = Color.LightYellow Then
            stam2a.Focus()
        ElseIf uitgang2a.BackColor = Color.LightYellow Then
            uitgang2a.Focus()
        ElseIf pv1a.BackColor = Color.LightYellow Then
            pv1a.Focus()
        End If
        ' PaleGoldenrod marks the active round 4 box. The reset gives it to tb1, and Timer2000
        ' gives it to one box per sentence.
        If tb1.BackColor = Color.PaleGoldenrod Then
            tb1.Focus()
        ElseIf tb2.BackColor = Color.PaleGoldenrod Then
            tb2.Focus()
        ElseIf tb3.BackColor = Color.PaleGoldenrod Then
            tb3.Focus()
        ElseIf tb4.BackColor = Color.PaleGoldenrod Then
            tb4.Focus()
        ElseIf tb5.BackColor = Color.PaleGoldenrod Then
            tb5.Focus()
        ElseIf tb6.BackColor = Color.PaleGoldenrod Then
            tb6.Focus()
        ElseIf tb7.BackColor = Color.PaleGoldenrod Then
            tb7.Focus()
        ElseIf tb8.BackColor = Color.PaleGoldenrod Then
            tb8.Focus()
        ElseIf tb9.BackColor = Color.PaleGoldenrod Then
            tb9.Focus()
        ElseIf tb10.BackColor = Color.PaleGoldenrod Then
            tb10.Focus()
        End If
        ' LightSkyBlue is searched last, so a box in that colour keeps the focus over any box
        ' found above. The help texts tell the pupil that a box turning blue holds a wrong word.
        If stam1a.BackColor = Color.LightSkyBlue Then
            stam1a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightSkyBlue Then
            uitgang1a.Focus()
        ElseIf stam2a.BackColor = Color.LightSkyBlue Then
            stam2a.Focus()
        ElseIf uitgang2a.BackColor = Color.LightSkyBlue Then
            uitgang2a.Focus()
        ElseIf pv1a.BackColor = Color.LightSkyBlue Then
            pv1a.Focus()
        End If
        If tb1.BackColor = Color.LightSkyBlue Then
            tb1.Focus()
        ElseIf tb2.BackColor = Color.LightSkyBlue Then
            tb2.Focus()
        ElseIf tb3.BackColor = Color.LightSkyBlue Then
            tb3.Focus()
        ElseIf tb4.BackColor = Color.LightSkyBlue Then
            tb4.Focus()
        ElseIf tb5.BackColor = Color.LightSkyBlue Then
            tb5.Focus()
        ElseIf tb6.BackColor = Color.LightSkyBlue Then
            tb6.Focus()
        ElseIf tb7.BackColor = Color.LightSkyBlue Then
            tb7.Focus()
        ElseIf tb8.BackColor = Color.LightSkyBlue Then
            tb8.Focus()
        ElseIf tb9.BackColor = Color.LightSkyBlue Then
            tb9.Focus()
        ElseIf tb10.BackColor = Color.LightSkyBlue Then
            tb10.Focus()
        End If
    End Sub

#Region "Wisselen van zin"
    ''' <summary>
    ''' Moves the exercise on by one step after feedback. It first hides the last verdict, then lets
    ''' each round's counter label (lbTel1 to lbTel4) decide which sentence or box comes next. All
    ''' four rounds run through this one handler, so each block acts only on its own counter's text.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' The timer is stopped first, so each tick handles a single step. It has to be enabled
        ' again before the next step.
        Timer2000.Enabled = False
        ' Only the first visible verdict image is handled, in the order goed2, goed1, goed3.
        If goed2.Visible = True Then
            ' raad2 goes with both goed2 and goed3, since Timer100 shows raad2 for either flag.
            ' raad1 goes with goed1.
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
            ' The goed3 case also returns the five build boxes to their neutral colour, so
            ' highlighting from the last step does not carry over.
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If
        '********verbeterd naar wikiwoordenboek
        If lbTel1.Text = "11" Then '1ste zin voor keren
            ' The round 1 halfway switch. The "-" keeps this block from running again on later
            ' ticks. It must come before the sentence chain below, which fills sentence 11 only
            ' when the counter reads "11-".
            lbTel1.Text = "11-"
            ' Sentences 11 to 20 reuse the same ten rows. The answer labels go back to blue and
            ' the rows to the plain background.
            lb1a.ForeColor = Color.Blue
            lb2a.ForeColor = Color.Blue
            lb3a.ForeColor = Color.Blue
            lb4a.ForeColor = Color.Blue
            lb5a.ForeColor = Color.Blue
            lb6a.ForeColor = Color.Blue
            lb7a.ForeColor = Color.Blue
            lb8a.ForeColor = Color.Blue
            lb9a.ForeColor = Color.Blue
            lb10a.ForeColor = Color.Blue
            lb1.BackColor = Color.LemonChiffon
            lb2.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon
            lb5.BackColor = Color.LemonChiffon
            lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon
            lb8.BackColor = Color.LemonChiffon
            lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
            ' Each answer label sits over its sentence row, with y going 10, 55, … 415 in steps of
            ' 45. Its x and width cover the verb of sentences 11 to 20 in that row, for example
            ' lb2a at x 200, 76 wide, for "word".
            lb1a.Location = New Point(52, 10)
            lb1a.Size = New System.Drawing.Size(93, 28)
            lb2a.Location = New Point(200, 55)
            lb2a.Size = New System.Drawing.Size(76, 28)
            lb3a.Location = New Point(235, 100)
            lb3a.Size = New System.Drawing.Size(83, 28)
            ' lb1a, lb4a and lb8a share x 52 because sentences 11, 14 and 18 start with their verb
            ' ("Braadt", "Verbiedt", "Verzenden"). lb8a at 141 wide for "Verzenden", against lb1a
            ' at 93 for "Braadt", shows that the widths follow word length.
            lb4a.Location = New Point(52, 145)
            lb4a.Size = New System.Drawing.Size(108, 28)
            lb5a.Location = New Point(94, 190)
            lb5a.Size = New System.Drawing.Size(108, 28)
            lb6a.Location = New Point(273, 235)
            lb6a.Size = New System.Drawing.Size(112, 28)
            lb7a.Location = New Point(208, 280)
            lb7a.Size = New System.Drawing.Size(143, 28)
            lb8a.Location = New Point(52, 325)
            lb8a.Size = New System.Drawing.Size(141, 28)
            lb9a.Location = New Point(115, 370)
            lb9a.Size = New System.Drawing.Size(115, 28)
            lb10a.Location = New Point(199, 415)
            lb10a.Size = New System.Drawing.Size(120, 28)
            ' Row 1 stays visible because it takes sentence 11 in this same tick. Rows 2 to 10 are
            ' hidden and emptied until their sentence comes up.
            lb2.Visible = False
            lb3.Visible = False
            lb4.Visible = False
            lb5.Visible = False
            lb6.Visible = False
            lb7.Visible = False
            lb8.Visible = False
            lb9.Visible = False
            lb10.Visible = False
            lb2a.Visible = False
            lb3a.Visible = False
            lb4a.Visible = False
            lb5a.Visible = False
            lb6a.Visible = False
            lb7a.Visible = False
            lb8a.Visible = False
            lb9a.Visible = False
            lb10a.Visible = False
            ' lb1a and lb1 are not emptied here, because the "11-" branch of the sentence chain
            ' below rewrites both in this same tick.
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""

        End If
        '******************* de woordenblok doorlopen
        If lbTel1.Text = "2" Then
            ' In round 1 lbTel1 rises by one per sentence, and its value is the number of the
            ' sentence to show. The row is that number, or that number minus 10 from sentence 11
            ' on.
            lb2a.Visible = True
            ' Each branch shows one row and its answer label and fills both texts: the full
            ' sentence goes in the row label, and the verb exactly as it stands in the sentence
            ' goes in the answer label. A later tick at the same counter writes the same values
            ' again.
            lb2.Visible = True
            lb2.Text = "  2.  In  de  keuken  bereidt  papa  een  fijn  dessert."
            lb2a.Text = "bereidt"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  3.  Volgende  week  rijden  we  naar  de  Ardennen."
            lb3a.Text = "rijden"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  4.  Jij  raadt  nooit  de  naam  van  mijn  hamster ?"
            lb4a.Text = "raadt"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  5.  Brandt  bij  jullie  ook  al  het  haardvuur ?"
            ' The answer keeps the capital of a verb that opens its sentence. "Brandt" and "Bied"
            ' do this here, and "Braadt", "Verbiedt" and "Verzenden" do it in the second group.
            lb5a.Text = "Brandt"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  6.  Na  schooltijd  glijden  de  kinderen  in  de  sneeuw."
            lb6a.Text = "glijden"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  7.  Mijn  nichtje  lijdt  vreselijke  kiespijn."
            lb7a.Text = "lijdt"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  8.  Bied  jij  meer  voor  deze  foto ?"
            lb8a.Text = "Bied"

        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  9.  Oei, daar  snijdt  broertje  in  zijn  vinger."
            lb9a.Text = "snijdt"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "10.  Gelukkig  bloedt  zijn  vinger  niet  al  te  erg."
            lb10a.Text = "bloedt"
        ElseIf lbTel1.Text = "11-" Then 'omgekeerd
            ' Row 1 was left visible by the halfway switch, so only its texts change.
            lb1.Text = "  11.  Braadt  je  zus  een  sappige  biefstuk ?"
            lb1a.Text = "Braadt"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  12.  Overmorgen  word  ik  elf  jaar."
            lb2a.Text = "word"


        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  13.  Mijn  grote  zus  wordt  binnenkort  twintig  jaar."
            lb3a.Text = "wordt"

        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  14.  Verbiedt  je  vader  dat  ook ?"
            lb4a.Text = "Verbiedt"

        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  15.  Er  woeden  hevige  stormen  boven  Europa."
            lb5a.Text = "woeden"

        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  16.  Veerle,  deze  brief  vermeldt  geen  afzender."
            lb6a.Text = "vermeldt"

        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  17.  Al  enige  tijd  vermoeden  de  agenten  zijn  schuld."
            lb7a.Text = "vermoeden"

        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  18.  Verzenden  je  ouders  ook  nieuwjaarskaarten ?"
            lb8a.Text = "Verzenden"

        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  19.  Wat  antwoord  jij  op  die  moeilijke  vraag ?"
            lb9a.Text = "antwoord"

        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "  20.  In  de  bank  verwondt  de  gangster  de  directeur."
            lb10a.Text = "verwondt"


        End If
        '****************vervolg
        If lbTel2.Text = "6" Then
            ' In round 2 lbTel2 rises by five per sentence, one per box: first stem, first ending,
            ' second stem, second ending, finite verb. So 6, 11, … 46 start sentences 2 to 10. The
            ' "-" is added so that a later tick finding the same counter does not load the
            ' sentence again.
            lbTel2.Text = "6-"
            ' pv1a is moved over the finite verb in zin and sized to that word. y stays 330
            ' because zin is a single line.
            pv1a.Location = New Point(220, 330)
            ' The width is the round 1 label's width for the same verb, 96 here like lb2a. x is
            ' that label's x plus 10 (210 + 10 = 220).
            pv1a.Size = New System.Drawing.Size(96, 28)
            infini.Text = "bereiden"
            zin.Text = "  2.  In  de  keuken  bereidt  papa  een  fijn  dessert."
            ' Only stam1a is cleared here; the other four boxes are cleared in the reset branch
            ' below.
            stam1a.Text = ""
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "11-"
            pv1a.Location = New Point(237, 330)
            pv1a.Size = New System.Drawing.Size(85, 28)
            infini.Text = "rijden"
            zin.Text = "  3.  Volgende  week  rijden  we  naar  de  Ardennen."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "16-"
            pv1a.Location = New Point(91, 330)
            pv1a.Size = New System.Drawing.Size(77, 28)
            infini.Text = "raden"
            zin.Text = "  4.  Jij  raadt  nooit  de  naam  van  mijn  hamster ?"
            stam1a.Text = ""
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "21-"
            ' Sentences 5 and 8 open with their verb, so pv1a sits at x 51, the round 1 value of
            ' 41 plus 10.
            pv1a.Location = New Point(51, 330)
            pv1a.Size = New System.Drawing.Size(99, 28)
            infini.Text = "branden"
            zin.Text = "  5.  Brandt  bij  jullie  ook  al  het  haardvuur ?"
            stam1a.Text = ""
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "26-"
            pv1a.Location = New Point(215, 330)
            pv1a.Size = New System.Drawing.Size(95, 28)
            infini.Text = "glijden"
            zin.Text = "  6.  Na  schooltijd  glijden  de  kinderen  in  de  sneeuw."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "31-"
            pv1a.Location = New Point(195, 330)
            pv1a.Size = New System.Drawing.Size(60, 28)
            infini.Text = "lijden"
            zin.Text = "  7.  Mijn  nichtje  lijdt  vreselijke  kiespijn."
            stam1a.Text = ""
            '******************************************
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "36-"
            pv1a.Location = New Point(51, 330)
            pv1a.Size = New System.Drawing.Size(68, 28)
            infini.Text = "bieden"
            zin.Text = "  8.  Bied  jij  meer  voor  deze  foto ?"
            stam1a.Text = ""
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "41-"
            pv1a.Location = New Point(167, 330)
            pv1a.Size = New System.Drawing.Size(81, 28)
            infini.Text = "snijden"
            zin.Text = "  9.  Oei, daar  snijdt  broertje  in  zijn  vinger."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "46-"
            pv1a.Location = New Point(161, 330)
            pv1a.Size = New System.Drawing.Size(93, 28)
            infini.Text = "bloeden"
            zin.Text = "10.  Gelukkig  bloedt  zijn  vinger  niet  al  te  erg."
            stam1a.Text = ""
        End If
        '****vaste deel

        If lbTel2.Text > "1" And Goed = "5" Or lbTel2.Text > "1" And Goed = "10" Or
            lbTel2.Text > "1" And Goed = "15" Or lbTel2.Text > "1" And Goed = "20" Or
            lbTel2.Text > "1" And Goed = "25" Or lbTel2.Text > "1" And Goed = "30" Or
            lbTel2.Text > "1" And Goed = "35" Or lbTel2.Text > "1" And Goed = "40" Or
            lbTel2.Text > "1" And Goed = "45" Or lbTel2.Text > "1" And Goed = "50" Then
            ' And binds tighter than Or, so each pair reads "counter past its first text and Goed
            ' equals 5, 10, … 50". Goed reaching a multiple of 5 marks a finished sentence.
            ' Because this branch is tested first, it wins over the step branches below. The
            ' counter is compared as text, so "6-" and "11" also count as past "1".
            stam1a.Focus()
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            ' Showing the three x labels returns the sentence to its first step, the same state
            ' Timer100 sets at a round start.
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
        ElseIf lbTel2.Text = "2" Or lbTel2.Text = "7" Or lbTel2.Text = "12" Or
            lbTel2.Text = "17" Or lbTel2.Text = "22" Or lbTel2.Text = "27" Or
                lbTel2.Text = "32" Or lbTel2.Text = "37" Or lbTel2.Text = "42" Or
                lbTel2.Text = "47" Then
            ' The remaining branches follow the counter modulo 5. 2 opens the first ending, 3 the
            ' second stem, 4 the second ending, and 5 (or 0) the finite verb. Each branch hides
            ' the x label of the box it opens. A counter ending in "-" matches none of these
            ' lists, so a sentence start is handled only by the reset branch.
            uitgang1x.Visible = False
            uitgang1a.Focus() ' niet stam1a=zonder sneuvelen
        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "8" Or lbTel2.Text = "13" Or
            lbTel2.Text = "18" Or lbTel2.Text = "23" Or lbTel2.Text = "28" Or
                lbTel2.Text = "33" Or lbTel2.Text = "38" Or lbTel2.Text = "43" Or
                lbTel2.Text = "48" Then
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "9" Or lbTel2.Text = "14" Or
            lbTel2.Text = "19" Or lbTel2.Text = "24" Or lbTel2.Text = "29" Or
                lbTel2.Text = "34" Or lbTel2.Text = "39" Or lbTel2.Text = "44" Or
                lbTel2.Text = "49" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel2.Text = "5" Or lbTel2.Text = "10" Or lbTel2.Text = "15" Or
            lbTel2.Text = "20" Or lbTel2.Text = "25" Or lbTel2.Text = "30" Or
                lbTel2.Text = "35" Or lbTel2.Text = "40" Or lbTel2.Text = "45" Or
                lbTel2.Text = "50" Then
            ' Only the finite-verb step clears its own box before focusing it. The three middle
            ' steps leave their boxes' text as it is.
            pv1a.Text = ""
            pv1a.Focus() 'niet  pv1 = pas na sneuvelen
        End If
        '******************************************************
        If lbTel3.Text = "6" Then
            ' Round 3 follows the round 2 scheme for the second group of sentences (12 to 20 of
            ' round 1), numbered 2 to 10 here.
            lbTel3.Text = "6-"
            ' pv1a takes exactly the position and width of the round 1 halfway label for the same
            ' verb, 200 and 76 like lb2a, with no 10-pixel shift.
            pv1a.Location = New Point(200, 330)
            pv1a.Size = New System.Drawing.Size(76, 28)
            infini.Text = "worden"
            zin.Text = "  2.  Overmorgen  word  ik  elf  jaar."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "11-"
            pv1a.Location = New Point(235, 330)
            pv1a.Size = New System.Drawing.Size(83, 28)
            ' infini is "worden" for both sentence 2 ("word") and sentence 3 ("wordt"). The two
            ' verb forms differ only by the final t.
            infini.Text = "worden"
            zin.Text = "  3.  Mijn  grote  zus  wordt  binnenkort  twintig  jaar."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "16-"
            pv1a.Location = New Point(52, 330)
            pv1a.Size = New System.Drawing.Size(108, 28)
            infini.Text = "verbieden"
            zin.Text = "  4.  Verbiedt  je  vader  dat  ook ?"
            stam1a.Text = ""

        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "21-"
            pv1a.Location = New Point(94, 330)
            pv1a.Size = New System.Drawing.Size(108, 28)
            infini.Text = "woeden"
            zin.Text = "  5.  Er  woeden  hevige  stormen  boven  Europa."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "26-"
            pv1a.Location = New Point(273, 330)
            pv1a.Size = New System.Drawing.Size(112, 28)
            infini.Text = "vermelden"
            zin.Text = "  6.  Veerle,  deze  brief  vermeldt  geen  afzender."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "31-"
            pv1a.Location = New Point(208, 330)
            pv1a.Size = New System.Drawing.Size(143, 28)
            infini.Text = "vermoeden"
            zin.Text = "  7.  Al  enige  tijd  vermoeden  de  agenten  zijn  schuld."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "36-"
            pv1a.Location = New Point(52, 330)
            pv1a.Size = New System.Drawing.Size(141, 28)
            infini.Text = "verzenden"
            zin.Text = "  8.  Verzenden  je  ouders  ook  nieuwjaarskaarten ?"
            stam1a.Text = ""

        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "41-"
            pv1a.Location = New Point(115, 330)
            pv1a.Size = New System.Drawing.Size(115, 28)
            infini.Text = "antwoorden"
            zin.Text = "  9.  Wat  antwoord  jij  op  die  moeilijke  vraag ?"
            stam1a.Text = ""

        ElseIf lbTel3.Text = "46" Then 'regelmatig
            lbTel3.Text = "46-"
            pv1a.Location = New Point(199, 330)
            pv1a.Size = New System.Drawing.Size(120, 28)
            infini.Text = "verwonden"
            zin.Text = "10.  In  de  bank  verwondt  de  gangster  de  directeur."
            stam1a.Text = ""

        End If
        '************************************
        If lbTel3.Text > "1" And Goed = "5" Or lbTel3.Text > "1" And Goed = "10" Or
            lbTel3.Text > "1" And Goed = "15" Or lbTel3.Text > "1" And Goed = "20" Or
            lbTel3.Text > "1" And Goed = "25" Or lbTel3.Text > "1" And Goed = "30" Or
            lbTel3.Text > "1" And Goed = "35" Or lbTel3.Text > "1" And Goed = "40" Or
            lbTel3.Text > "1" And Goed = "45" Or lbTel3.Text > "1" And Goed = "50" Then
            ' Same reset and step cycle as round 2, driven by lbTel3 instead of lbTel2. A change
            ' to one cycle has to be made in the other as well.
            stam1a.Focus()
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
        ElseIf lbTel3.Text = "2" Or lbTel3.Text = "7" Or lbTel3.Text = "12" Or
            lbTel3.Text = "17" Or lbTel3.Text = "22" Or lbTel3.Text = "27" Or
                lbTel3.Text = "32" Or lbTel3.Text = "37" Or lbTel3.Text = "42" Or
                lbTel3.Text = "47" Then
            uitgang1x.Visible = False
            uitgang1a.Focus() ' niet stam1a=zonder sneuvelen
        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "8" Or lbTel3.Text = "13" Or
            lbTel3.Text = "18" Or lbTel3.Text = "23" Or lbTel3.Text = "28" Or
                lbTel3.Text = "33" Or lbTel3.Text = "38" Or lbTel3.Text = "43" Or
                lbTel3.Text = "48" Then
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "9" Or lbTel3.Text = "14" Or
            lbTel3.Text = "19" Or lbTel3.Text = "24" Or lbTel3.Text = "29" Or
                lbTel3.Text = "34" Or lbTel3.Text = "39" Or lbTel3.Text = "44" Or
                lbTel3.Text = "49" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel3.Text = "5" Or lbTel3.Text = "10" Or lbTel3.Text = "15" Or
            lbTel3.Text = "20" Or lbTel3.Text = "25" Or lbTel3.Text = "30" Or
                lbTel3.Text = "35" Or lbTel3.Text = "40" Or lbTel3.Text = "45" Or
                lbTel3.Text = "50" Then
            pv1a.Text = ""
            pv1a.Focus() 'niet  pv1 = pas na sneuvelen
        End If
        '******************************************************
        If lbTel4.Text = "2" Then
            ' Round 4 has one text box per row. The active box is highlighted, moved over its verb
            ' and focused. The row label gets the sentence and infinitief gets the verb to write.
            ' Rows sit at y 90, 135, … 495, in steps of 45.
            tb2.Focus()
            tb2.BackColor = Color.PaleGoldenrod
            ' tb2 takes lb2a's round 1 x and width (210, 96), and its y is lb2a's 55 plus 80. The
            ' same relation holds for tb3 to tb10 in the first group.
            tb2.Location = New Point(210, 135) 'naar voor komen
            tb2.Size = New System.Drawing.Size(96, 28)
            lb2b.Text = "  2.  In  de  keuken  bereidt  papa  een  fijn  dessert."
            infinitief.Text = "bereiden"

        ElseIf lbTel4.Text = "3" Then
            tb3.Focus()
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(227, 180)
            tb3.Size = New System.Drawing.Size(85, 28)
            lb3b.Text = "  3.  Volgende  week  rijden  we  naar  de  Ardennen."
            infinitief.Text = "rijden"

        ElseIf lbTel4.Text = "4" Then
            tb4.Focus()
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(81, 225)
            tb4.Size = New System.Drawing.Size(77, 28)
            lb4b.Text = "  4.  Jij  raadt  nooit  de  naam  van  mijn  hamster ?"
            infinitief.Text = "raden"

        ElseIf lbTel4.Text = "5" Then
            tb5.Focus()
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(41, 270)
            tb5.Size = New System.Drawing.Size(99, 28)
            lb5b.Text = "  5.  Brandt  bij  jullie  ook  al  het  haardvuur ?"
            infinitief.Text = "branden"

        ElseIf lbTel4.Text = "6" Then
            tb6.Focus()
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(205, 315)
            tb6.Size = New System.Drawing.Size(95, 28)
            lb6b.Text = "  6.  Na  schooltijd  glijden  de  kinderen  in  de  sneeuw."
            infinitief.Text = "glijden"

        ElseIf lbTel4.Text = "7" Then
            tb7.Focus()
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(185, 360)
            tb7.Size = New System.Drawing.Size(60, 28)
            lb7b.Text = "  7.  Mijn  nichtje  lijdt  vreselijke  kiespijn."
            infinitief.Text = "lijden"

        ElseIf lbTel4.Text = "8" Then
            tb8.Focus()
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(41, 405)
            tb8.Size = New System.Drawing.Size(68, 28)
            lb8b.Text = "  8.  Bied  jij  meer  voor  deze  foto ?"
            infinitief.Text = "bieden"

        ElseIf lbTel4.Text = "9" Then
            tb9.Focus()
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(157, 450)
            tb9.Size = New System.Drawing.Size(81, 28)
            lb9b.Text = "  9.  Oei, daar  snijdt  broertje  in  zijn  vinger."
            infinitief.Text = "snijden"


        ElseIf lbTel4.Text = "10" Then
            tb10.Focus()
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(151, 495)
            tb10.Size = New System.Drawing.Size(93, 28)
            lb10b.Text = "10.  Gelukkig  bloedt  zijn  vinger  niet  al  te  erg."
            infinitief.Text = "bloeden"

        ElseIf lbTel4.Text = "11" Then
            ' At "11" this chain runs before the block below renames the counter. So tb1 is set up
            ' for sentence 11 in the same tick that the other boxes are parked.
            tb1.Focus()
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(52, 90)
            tb1.Size = New System.Drawing.Size(93, 28)
            lb1b.Text = "  11.  Braadt  je  zus  een  sappige  biefstuk ?"
            infinitief.Text = "braden"

        ElseIf lbTel4.Text = "12" Then
            tb2.Focus()
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(200, 135)
            ' In the second group the same relation holds except for this width: tb2 is 78 wide,
            ' while lb2a in the halfway layout is 76.
            tb2.Size = New System.Drawing.Size(78, 28)
            lb2b.Text = "  12.  Overmorgen  word  ik  elf  jaar."
            infinitief.Text = "worden"

        ElseIf lbTel4.Text = "13" Then
            tb3.Focus()
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(235, 180)
            tb3.Size = New System.Drawing.Size(83, 28)
            lb3b.Text = "  13.  Mijn  grote  zus  wordt  binnenkort  twintig  jaar."
            infinitief.Text = "worden"

        ElseIf lbTel4.Text = "14" Then
            tb4.Focus()
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(52, 225)
            tb4.Size = New System.Drawing.Size(108, 28)
            lb4b.Text = "  14.  Verbiedt  je  vader  dat  ook ?"
            infinitief.Text = "verbieden"

        ElseIf lbTel4.Text = "15" Then
            tb5.Focus()
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(94, 270)
            tb5.Size = New System.Drawing.Size(108, 28)
            lb5b.Text = "  15.  Er  woeden  hevige  stormen  boven  Europa."
            infinitief.Text = "woeden"

        ElseIf lbTel4.Text = "16" Then
            tb6.Focus()
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(273, 315)
            tb6.Size = New System.Drawing.Size(112, 28)
            lb6b.Text = "  16.  Veerle,  deze  brief  vermeldt  geen  afzender."
            infinitief.Text = "vermelden"

        ElseIf lbTel4.Text = "17" Then
            tb7.Focus()
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(208, 360)
            tb7.Size = New System.Drawing.Size(143, 28)
            lb7b.Text = "  17.  Al  enige  tijd  vermoeden  de  agenten  zijn  schuld."
            infinitief.Text = "vermoeden"

        ElseIf lbTel4.Text = "18" Then
            tb8.Focus()
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(52, 405)
            tb8.Size = New System.Drawing.Size(141, 28)
            lb8b.Text = "  18.  Verzenden  je  ouders  ook  nieuwjaarskaarten ?"
            infinitief.Text = "verzenden"

        ElseIf lbTel4.Text = "19" Then
            tb9.Focus()
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(115, 450)
            tb9.Size = New System.Drawing.Size(115, 28)
            lb9b.Text = "  19.  Wat  antwoord  jij  op  die  moeilijke  vraag ?"
            infinitief.Text = "antwoorden"

        ElseIf lbTel4.Text = "20" Then
            tb10.Focus()
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(199, 495)
            tb10.Size = New System.Drawing.Size(120, 28)
            lb10b.Text = "  20.  In  de  bank  verwondt  de  gangster  de  directeur."
            infinitief.Text = "verwonden"

        End If
        '************************************
        If lbTel4.Text = "11" Then 'omgekeerd groepje
            ' Runs after the chain above; the "-" stops it from clearing the rows again. tb2 to
            ' tb10 are shrunk to 1×1 at (3, 0) instead of being hidden. All answers are emptied,
            ' tb1's included, for the second group of sentences.
            lbTel4.Text = "11-"
            ' tb1 keeps the PaleGoldenrod that the chain above gave it, and the other nine boxes
            ' return to LemonChiffon, so Timer80's PaleGoldenrod search finds tb1.
            tb1.BackColor = Color.PaleGoldenrod
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LemonChiffon
            tb7.BackColor = Color.LemonChiffon
            tb8.BackColor = Color.LemonChiffon
            tb9.BackColor = Color.LemonChiffon
            tb10.BackColor = Color.LemonChiffon
            tb2.Location = New Point(3, 0)
            tb3.Location = New Point(3, 0)
            tb4.Location = New Point(3, 0)
            tb5.Location = New Point(3, 0)
            tb6.Location = New Point(3, 0)
            tb7.Location = New Point(3, 0)
            tb8.Location = New Point(3, 0)
            tb9.Location = New Point(3, 0)
            tb10.Location = New Point(3, 0)
            tb2.Size = New System.Drawing.Size(1, 1)
            tb3.Size = New System.Drawing.Size(1, 1)
            tb4.Size = New System.Drawing.Size(1, 1)
            tb5.Size = New System.Drawing.Size(1, 1)
            tb6.Size = New System.Drawing.Size(1, 1)
            tb7.Size = New System.Drawing.Size(1, 1)
            tb8.Size = New System.Drawing.Size(1, 1)
            tb9.Size = New System.Drawing.Size(1, 1)
            tb10.Size = New System.Drawing.Size(1, 1)
            ' lb1b is not emptied, because the "11" branch above has just written sentence 11 into
            ' it.
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""
            tb1.Text = ""
            tb2.Text = ""
            tb3.Text = ""
            tb4.Text = ""
            tb5.Text = ""
            tb6.Text = ""
            tb7.Text = ""
            tb8.Text = ""
            tb9.Text = ""
            tb10.Text = ""
            ' pv1 and pv3 are cleared with the answers, as in Timer100's reset.
            pv1.Text = ""
            pv3.Text = ""
        End If
        '************************
        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" _
           Or lbTel2.Text = "51" And Totaal = "50" And op >= "55" _
           Or lbTel3.Text = "51" And Totaal = "50" And op >= "55" _
           Or lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then

            ' The difference op minus Totaal is the number of mistakes: op 20 of 20 is all correct
            ' and 21 is one mistake. Rounds 1 and 4 fail from 3 mistakes (op 23 or more of 20).
            ' Rounds 2 and 3 fail from 5 mistakes (op 55 or more of 50).
            voldoende.Text = "-"
            ' voldoende must be set here, before resultaat_invoegen below, because that call
            ' stores this mark with the result.
            evaluatiepanel.Visible = True
            ' Setting URL on the Media Player control starts playback when its autoStart setting
            ' is on.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "51" Or lbTel3.Text = "51" Or
            lbTel4.Text = "21" Then
            ' Reached for every finished round that did not fail the test above.
            voldoende.Text = "+"
            ' voldoende reads "+" here. The picture and texts below still tell apart no mistakes,
            ' a few mistakes and too many.
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        If lbTel1.Text = "21" And Totaal = "20" Then
            ' Each finished round is stored once under its own exercise label, together with
            ' tbFam, tbNaam, Goed, Fout and the mark.
            resultaat_invoegen("1-PV TT RIJDEN -- op pv klikken", tbFam.Text, tbNaam.Text, Goed, Fout, _
                              voldoende.Text)
        ElseIf lbTel2.Text = "51" And Totaal = "50" Then
            ' Rounds 2 and 3 need Totaal 50 and rounds 1 and 4 need Totaal 20. These totals follow
            ' from the counters: five steps per sentence over ten sentences, against one step per
            ' sentence over twenty.
            resultaat_invoegen("2-PV TT RIJDEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, _
                             voldoende.Text)
        ElseIf lbTel3.Text = "51" And Totaal = "50" Then
            resultaat_invoegen("3-PV TT BRADEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, _
                              voldoende.Text)
        ElseIf lbTel4.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("4-PV TT BRADEN -- pv invullen", tbFam.Text, tbNaam.Text, Goed, Fout, _
                            voldoende.Text)
        End If
        ' Verdict and advice. A pass points to the next round's menu number, a fail to the same
        ' round again, and the last round ends the exercise. For example, op 53 in round 2 means
        ' three mistakes, so picFier, "Drie fouten" and menu number 3.
        If lbTel1.Text = "21" And Totaal = "20" And op = "20" Then
            ' op 20 of 20 means no mistakes, so the happy picture shows and the pupil is pointed
            ' to round 2.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op >= "23" Then
            ' The threshold matches the fail test above, so picSip always comes with the "-" mark
            ' and with advice to repeat round 1.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
            '****************************************************************
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "50" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "51" Then
            ' In rounds 2 and 3 one mistake still shows picBlij, whereas rounds 1 and 4 show
            ' picFier for it.
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "53" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "54" Then
            picFier.Visible = True
            ' op 54 is the highest pass in rounds 2 and 3: four mistakes on 50 steps, against at
            ' most two on 20 in rounds 1 and 4.
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op >= "55" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

            '***************************************************
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "50" Then
            ' Round 3 grades exactly like round 2; only the menu numbers change, 4 on a pass and 3
            ' again on a fail.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "51" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "53" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "54" Then
            picFier.Visible = True ' toch na 3
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op >= "55" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
            '****************************************************************
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "20" Then
            ' Round 4 grades like round 1: picBlij only at op 20, and picFier for one or two
            ' mistakes.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' The last round's pass names no menu number, while its fail sends the pupil back to
            ' number 4.
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If
    End Sub
#End Region
End Class
