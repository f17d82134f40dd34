' Runs four exercises on past-tense verb forms, holding stage progress in the label texts
' lbTel1–lbTel4 and answer feedback in control visibility. Timer100 polls: it pins the layout,
' resets the page and loads a stage's first sentence when its counter reads "1+", and turns the
' goedx, foutx, goed and fout markers into sound, scores and hints. When a goed marker shows, it
' arms Timer2000. Timer2000 fires once per arming, clears that marker and, from the counters,
' shows the next sentence or build step, or at a counter's end value shows the evaluation and
' saves the result. Timer80 refocuses a box chosen by colour priority.
Partial Public Class pv_vt_rusten
    Inherits Form

    ''' <summary>
    ''' Timer100 keeps firing while it is enabled, so every block below runs again on each tick.
    ''' Anything that must happen once is guarded by changing the text or visibility it tests, e.g.
    ''' "1+" becomes "1", and goedx is hidden right after it is counted.
    ''' </summary>
    Private Sub Timer100_Tick(sender As System.Object, e As System.EventArgs) Handles Timer100.Tick
        ' The panels and evaluation labels are put back in place on every tick, so a move made
        ' anywhere else is undone at the next tick. lbEv2 starts at y 302, just below lbEv1, which
        ' starts at y 2 and is 300 high.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        ' Because this runs on every tick, focus is pulled back to tbNaam for as long as it is
        ' empty, so no other box keeps focus until a name is typed. The name is then built into
        ' the raad feedback texts when a stage starts.
        If tbNaam.Text = "" Then tbNaam.Focus()

        'instellingen na de keuze van een oefening
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
            ' This shared reset and the stage If below test the same "1+" texts, so it must stay
            ' first: the stage branch turns "1+" into "1", and after that this reset would no
            ' longer match. Showing aan and hiding uit also turns sound on at every stage start,
            ' because aan's visibility gates the answer sounds further down.
            mnInfo.Visible = False
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            Panel0.Visible = True
            btUitleg.Visible = True
            btVerbeter.Visible = True
            btWissen.Visible = False
            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            auteurspanel.Visible = False
            uitleg.Visible = False

            ' Restores the base colours of all ten stage-1 rows: blue verb labels on LemonChiffon
            ' sentence rows.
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
            ' Only tb1 gets PaleGoldenrod, because in stage 4 it holds the first sentence. Timer80
            ' looks for that colour to find the box that is in turn.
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

            ' All ten tb boxes are parked as 1×1 boxes at (3,0) rather than hidden. The stage-4
            ' branch below places tb1, and Timer2000 places tb2–tb10 as lbTel4 reaches 2–10.
            tb1.Location = New Point(3, 0)
            tb2.Location = New Point(3, 0)
            tb3.Location = New Point(3, 0)
            tb4.Location = New Point(3, 0)
            tb5.Location = New Point(3, 0)
            tb6.Location = New Point(3, 0)
            tb7.Location = New Point(3, 0)
            tb8.Location = New Point(3, 0)
            tb9.Location = New Point(3, 0)
            tb10.Location = New Point(3, 0)
            tb1.Size = New Size(1, 1)
            tb2.Size = New Size(1, 1)
            tb3.Size = New Size(1, 1)
            tb4.Size = New Size(1, 1)
            tb5.Size = New Size(1, 1)
            tb6.Size = New Size(1, 1)
            tb7.Size = New Size(1, 1)
            tb8.Size = New Size(1, 1)
            tb9.Size = New Size(1, 1)
            tb10.Size = New Size(1, 1)

            ' Empties the sentence and answer texts of every stage's rows. lb1, lb1a and lb1b are
            ' not emptied here: the stage-1 and stage-4 branches below write their row-1 texts
            ' anew.
            pv1.Text = ""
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
            ' The stage-2/3 build fields are emptied and set to their LightYellow base. uitgang1x,
            ' uitgang2x and stam2x are shown again because, at the counter values 5k+2 to 5k+4,
            ' Timer2000 hides one of them before it moves focus to the matching field.
            stam1a.Text = ""
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True

            ' Every goed, fout and raad marker is hidden so that feedback left over from a
            ' previous stage cannot trigger scoring, sound or Timer2000 on the next ticks.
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

            ' Counts restart at 0 both as label text and in the Goed, Fout, Totaal and op fields.
            ' Timer2000 compares those fields with the stage's end values, e.g. Totaal 20 with op
            ' 20 gives stage 1's all-correct result.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' The evaluation panel and the three result pictures stay hidden until Timer2000
            ' reaches a counter's end value.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        ' ElseIf means only the first counter that reads "1+" is set up in this tick. Changing it
        ' to "1" keeps the setup from running again on the next tick.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            ' Stage 1 shows mnInfo and hides btUitleg and btVerbeter, which the shared reset has
            ' just shown. The other stages keep them visible.
            mnInfo.Visible = True
            btUitleg.Visible = False
            btVerbeter.Visible = False
            ' The raad texts embed tbNaam.Text as it stands at this moment, so a name changed
            ' later only shows after the next stage start.
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Flink zo, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !   Doe zo voort."
            raad4.Text = "Klik nu juist, " & tbNaam.Text & " !"
            Panel1.Visible = True
            titel.Visible = True
            ' Rows 2–10 start hidden. Timer2000 reveals row n when lbTel1 reaches n.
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
            ' zinnen 1-10: dezelfde x en breedte als de invulvakken van oefening 4
            lb1a.Location = New Point(172, 10)
            lb1a.Size = New Size(112, 28)
            ' These x values and widths equal those of tb1–tb10 in stage 4, where y is 80 lower:
            ' lb4a sits at (186,145) here and tb4 at (186,225) in Timer2000, both 93 wide.
            lb2a.Location = New Point(148, 55)
            lb2a.Size = New Size(112, 28)
            lb3a.Location = New Point(104, 100)
            lb3a.Size = New Size(116, 28)
            lb4a.Location = New Point(186, 145)
            lb4a.Size = New Size(93, 28)
            lb5a.Location = New Point(143, 190)
            lb5a.Size = New Size(95, 28)
            lb6a.Location = New Point(131, 235)
            lb6a.Size = New Size(108, 28)
            lb7a.Location = New Point(204, 280)
            lb7a.Size = New Size(117, 28)
            lb8a.Location = New Point(155, 325)
            lb8a.Size = New Size(119, 28)
            lb9a.Location = New Point(109, 370)
            lb9a.Size = New Size(110, 28)
            lb10a.Location = New Point(211, 415)
            lb10a.Size = New Size(126, 28)
            ' lb1a's text is the verb as written in lb1's sentence, and the numbers above put the
            ' label over that word.
            lb1a.Text = "haastten"
            lb1.Text = "  1.  Vanmiddag   haastten   de  broertjes  zich  naar  huis."

        ElseIf lbTel2.Text = "1+" Then
            ' Stage 2 starts at sentence 1. pv1a follows the same rule as in Timer2000: its x is
            ' 10 more than lb1a's x in stage 1 (182 against 172), with width 112.
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Knap, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."
            pv1a.Location = New Point(182, 330)
            pv1a.Size = New Size(112, 28)
            Panel2.Visible = True
            ' Focus starts at stam1a, the first build field. Timer2000 moves it on to the next
            ' field as the counter advances through the sentence.
            stam1a.Focus()
            ' infini shows the infinitive that the form is built from, and zin shows the sentence
            ' whose verb pv1a is placed over.
            infini.Text = "haasten"
            zin.Text = "  1.  Vanmiddag   haastten   de  broertjes  zich  naar  huis."

        ElseIf lbTel3.Text = "1+" Then
            ' Stage 3 uses the same Panel2 build fields as stage 2 but starts at sentence 11, so
            ' its counter values 1–5 belong to sentence 11. pv1a is 10 right of lb1a's page-two
            ' place (184 against 174) and is 145 wide.
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Goed gezien, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Zeer goed, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."
            pv1a.Location = New Point(184, 330)
            pv1a.Size = New Size(145, 28)
            Panel2.Visible = True
            stam1a.Focus()
            ' This is the same sentence 11 that lb1 shows on stage 1's second page.
            infini.Text = "verplichten"
            zin.Text = "  11.  De  leraar   verplichtte   me  toen  om  te  helpen."

        ElseIf lbTel4.Text = "1+" Then
            ' In stage 4 the verb is typed straight into a tb box inside the sentence. tb1 gets
            ' lb1a's stage-1 x and width (172, 112) but y 90, i.e. 80 lower.
            lbTel4.Text = "1"
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Prachtig, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Geweldig, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf de persoonsvorm nu juist."
            tb1.Location = New Point(172, 90)
            tb1.Size = New Size(112, 28)
            Panel3.Visible = True
            tb1.Focus()
            lb1b.Text = "  1.  Vanmiddag   haastten   de  broertjes  zich  naar  huis."
            infinitief.Text = "haasten"
        End If

        'geluid bij goed of fout, als het geluid aan staat
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If
        ' btWissen shows for as long as fout1 is visible. The goedx branch below hides both again.
        If fout1.Visible = True Then btWissen.Visible = True

        'score
        If goedx.Visible = True Then
            goedx.Visible = False
            ' A good answer also clears both fout markers and btWissen, which ends the hint shown
            ' after an earlier mistake.
            fout1.Visible = False
            fout0.Visible = False
            btWissen.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            ' A wrong answer hides raad1, raad2 and all goed markers before the goed block below
            ' runs, so a pending goed marker cannot arm Timer2000 in this tick.
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        'welke raad na een goed antwoord; Timer2000 zet daarna de volgende stap
        If goed2.Visible = True Then
            ' The goed markers are tested in the order goed2, goed1, goed3, which is the same
            ' order Timer2000 uses when it clears them.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            ' This line runs again on every tick while the marker shows. Setting Enabled to True
            ' on a Windows Forms timer that is already running does not restart its interval, so
            ' Timer2000 still fires once, turns itself off and hides the marker.
            Timer2000.Enabled = True
            ' goed1 and goed2 empty infinitief, pv1 and pv3. goed3, whose Timer2000 branch resets
            ' the build-field colours, empties infini and infinitief instead.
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
            ' goed3 shows the same raad2 text as goed2, which is why Timer2000 hides raad2 for
            ' goed3 as well.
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

        ' The fout hints stay visible until a goedx answer hides fout0 and fout1, so raad3 or the
        ' raad4 group keeps showing while the student corrects the answer.
        If fout0.Visible = True Then
            raad4.Visible = True
            raad4a.Visible = True
            raad4b.Visible = True
        ElseIf fout1.Visible = True Then
            raad3.Visible = True
        End If

        If goed1.Visible = True Or goed2.Visible = True Or goed3.Visible = True Then
            ' Every tb box goes back to LemonChiffon after any goed marker, which drops the
            ' PaleGoldenrod highlight and any other colour. Timer80 then finds no tb box to
            ' refocus until one is highlighted again.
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

        'uitleg
        If lbTel2.Text <> "0" Or lbTel3.Text <> "0" Then
            ' The help texts are chosen by which counters are not "0", so a stage not in use must
            ' read exactly "0". Stages 2 and 3 share one set and win when both groups are
            ' non-zero. lbTel1 is not tested, so in stage 1 the texts stay as they were last set.
            uit1.Text = "De  cursor  knippert  in  het  vak  naast   STAM.   Typ  in  dat  vak   de  stam  van het werkwoord dat je in het blauwe vak ziet."
            uit2.Text = "Als  je   het   woord   ingetikt  hebt  én  nagekeken, druk je op  de ALT-toets samen met de letter V  of  je  klikt  op  de  verbeterknop.  Als het vakje blauw wordt, is het woord verkeerd geschreven en moet je verbeteren en controleren voor je verder kunt."
            uit3.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter   G   of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit4.Text = "Als  het  woord juist  is,  verschijnt  het  volgende vakje.  Hierin moet je de uitgang   de,  den,  te  of  ten   invullen.   Kijk  voor  die  persoonsvorm  naar de zin.   Kijk bovenaan naar de voorbeelden."
            uit5.Text = "Als  je  de persoonsvorm correct in de zin hebt ingevuld, verschijnt er na enkele seconden een nieuwe zin. Denk aan de hoofdletter als de zin begint met het in te vullen woord."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets  te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        ElseIf lbTel4.Text <> "0" Then
            ' Stage-4 help texts. Like the set above, they are rewritten on every tick.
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
    ''' One-shot step after an answer. It clears the feedback marks, advances whichever of the four
    ''' stage counters (lbTel1–lbTel4) is active, and at the end of a stage shows, sounds and saves
    ''' the score. The counters are label texts compared as strings. A trailing "-" marks a value
    ''' whose one-time setup has already run.
    ''' </summary>
    Private Sub Timer2000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2000.Tick
        ' Disabling the timer first makes each start give exactly one step. Without it the same
        ' transition would repeat every interval.
        Timer2000.Enabled = False

        ' The branches are exclusive, so only the first visible goed marker and its raad partner
        ' are cleared in a tick.
        If goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
            ' Returns the build fields to their base color after the goed3 feedback.
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If

        'oefenzinnen
        If lbTel1.Text = "11" Then
            ' Renaming to "11-" makes this page reset run only once. It also lets the "11-" branch
            ' further down put sentence 11 into lb1 in this same tick, so this block must stay
            ' above that If.
            lbTel1.Text = "11-"
            ' Returns all ten rows to their starting colors before the second page of sentences
            ' begins.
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
            ' Moves the verb labels onto the verbs of sentences 11–20. Each x and width fits the
            ' spacing of its own sentence text, so changing a sentence means changing its numbers
            ' here too. Row n sits at y = 10 + 45·(n−1), e.g. row 4 at 145.
            lb1a.Location = New Point(174, 10)
            lb1a.Size = New Size(145, 28)
            lb2a.Location = New Point(179, 55)
            lb2a.Size = New Size(140, 28)
            lb3a.Location = New Point(184, 100)
            lb3a.Size = New Size(126, 28)
            lb4a.Location = New Point(207, 145)
            lb4a.Size = New Size(140, 28)
            lb5a.Location = New Point(189, 190)
            lb5a.Size = New Size(147, 28)
            lb6a.Location = New Point(199, 235)
            lb6a.Size = New Size(160, 28)
            lb7a.Location = New Point(55, 280)
            lb7a.Size = New Size(160, 28)
            lb8a.Location = New Point(114, 325)
            lb8a.Size = New Size(170, 28)
            lb9a.Location = New Point(55, 370)
            lb9a.Size = New Size(155, 28)
            lb10a.Location = New Point(203, 415)
            lb10a.Size = New Size(156, 28)
            ' Rows 2–10 are hidden and emptied so the second page fills row by row like the first.
            ' lb1 stays visible because it takes sentence 11 right away.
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

        ' In stage 1 the counter is the sentence number. Sentence n goes to row ((n−1) mod 10)+1,
        ' e.g. sentence 14 uses lb4 and lb4a. Each branch uncovers one more row.
        If lbTel1.Text = "2" Then
            ' Rows stay visible once shown, so after sentence 10 all ten rows are on screen until
            ' the "11" block above hides rows 2–10 again.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  2.  Gisteren   zuchtte   ik voortdurend tijdens de wiskundeles."
            lb2a.Text = "zuchtte"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  3.  Opa   wachtte   daarstraks  op  zijn  kleinzoon."
            lb3a.Text = "wachtte"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  4.  Vorige  keer  rustten  we  even  na  een  uur  wandelen."
            lb4a.Text = "rustten"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  5.  Hoeveel   kostte   dat  mooie  cadeau  vorig  jaar ?"
            lb5a.Text = "kostte"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  6.  Zojuist   landde   het  vliegtuig  uit  Rome."
            lb6a.Text = "landde"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  7.  Vorige  winter  kleedden  jullie  zich  erg  warm."
            lb7a.Text = "kleedden"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  8.  Die  keer   speldde   hij  mij  wat  op  de  mouw."
            lb8a.Text = "speldde"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  9.  Toen   raadde   mijn  vriend  de  titel  van  mijn  boek."
            lb9a.Text = "raadde"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "10.  Onze  kachels  brandden  toen  dag  en  nacht."
            lb10a.Text = "brandden"
        ElseIf lbTel1.Text = "11-" Then
            ' Row 1 stays visible from the first page, so only its texts change here. The counter
            ' reads "11-" until it is advanced, and any tick in between writes the same texts
            ' again.
            lb1.Text = "  11.  De  leraar   verplichtte   me  toen  om  te  helpen."
            lb1a.Text = "verplichtte"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  12.  Vorig  jaar  vergrootten  wij  onze  tuin  aanzienlijk."
            lb2a.Text = "vergrootten"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  13.  Die  vrouw   betichtte   haar  buur  van  diefstal."
            lb3a.Text = "betichtte"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  14.  Vorige  week  ontmoetten  die  tweelingen  elkaar."
            lb4a.Text = "ontmoetten"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  15.  De  kleuter   verwachtte   vorig jaar veel  van  de  sint."
            lb5a.Text = "verwachtte"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  16.  Vorige  keer   antwoordde   mijn  vriendin  niet."
            lb6a.Text = "antwoordde"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  17.  Aanvaardde    je  broer  toen  die  uitnodiging ?"
            ' The verb label copies the word exactly as it stands in the sentence, capital
            ' included, as "Vermoedden" does for sentence 19.
            lb7a.Text = "Aanvaardde"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  18.  Wie   ontvreemdde   vorige  week  mijn  passer ?"
            lb8a.Text = "ontvreemdde"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  19.  Vermoedden  jullie  toen  zijn  groot  geheim ?"
            lb9a.Text = "Vermoedden"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "  20.  Die  roddels  verspreidden  zich  toen  als  een  strovuur."
            lb10a.Text = "verspreidden"
        End If

        ' And binds tighter than Or, so each pair reads "counter past "1" and Goed = n". The >
        ' compares text, so "10" and "2" both pass and only "1" or lower text fails. Goed at a
        ' multiple of 5 clears the build fields and sends focus back to stam1a. This check comes
        ' before the step branches, so when it holds none of them runs in this tick.
        If lbTel2.Text > "1" And Goed = "5" Or lbTel2.Text > "1" And Goed = "10" Or lbTel2.Text > "1" And Goed = "15" Or lbTel2.Text > "1" And Goed = "20" Or lbTel2.Text > "1" And Goed = "25" Or lbTel2.Text > "1" And Goed = "30" Or lbTel2.Text > "1" And Goed = "35" Or lbTel2.Text > "1" And Goed = "40" Or lbTel2.Text > "1" And Goed = "45" Or lbTel2.Text > "1" And Goed = "50" Then
            ' Example: counter "6" with Goed 5 empties the fields here, and then the "6" block
            ' below loads sentence 2 and empties stam1a.
            stam1a.Focus()
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
        ElseIf lbTel2.Text = "2" Or lbTel2.Text = "7" Or lbTel2.Text = "12" Or lbTel2.Text = "17" Or lbTel2.Text = "22" Or lbTel2.Text = "27" Or lbTel2.Text = "32" Or lbTel2.Text = "37" Or lbTel2.Text = "42" Or lbTel2.Text = "47" Then
            ' Each sentence takes five counter values: 5k+2 uncovers uitgang1a, 5k+3 uncovers
            ' stam2a, 5k+4 uncovers uitgang2a, and 5k+5 focuses an empty pv1a. For sentence 3 in
            ' stage 2 these are 12, 13, 14 and 15.
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "8" Or lbTel2.Text = "13" Or lbTel2.Text = "18" Or lbTel2.Text = "23" Or lbTel2.Text = "28" Or lbTel2.Text = "33" Or lbTel2.Text = "38" Or lbTel2.Text = "43" Or lbTel2.Text = "48" Then
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "9" Or lbTel2.Text = "14" Or lbTel2.Text = "19" Or lbTel2.Text = "24" Or lbTel2.Text = "29" Or lbTel2.Text = "34" Or lbTel2.Text = "39" Or lbTel2.Text = "44" Or lbTel2.Text = "49" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel2.Text = "5" Or lbTel2.Text = "10" Or lbTel2.Text = "15" Or lbTel2.Text = "20" Or lbTel2.Text = "25" Or lbTel2.Text = "30" Or lbTel2.Text = "35" Or lbTel2.Text = "40" Or lbTel2.Text = "45" Or lbTel2.Text = "50" Then
            ' pv1a is emptied before it gets focus, so the full form is typed fresh after the
            ' parts before it.
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' Counter 5k+1 opens sentence k+1, e.g. 6 opens sentence 2 and 46 opens sentence 10.
        ' Counter values 1–5 belong to sentence 1, and 51 ends the stage. The "-" suffix keeps
        ' this setup from running again on a later tick at the same count.
        If lbTel2.Text = "6" Then
            lbTel2.Text = "6-"
            ' pv1a always stays at y 330. Its x and width follow the verb's place in the zin text,
            ' so they must change whenever that text does.
            pv1a.Location = New Point(158, 330)
            pv1a.Size = New Size(112, 28)
            infini.Text = "zuchten"
            zin.Text = "  2.  Gisteren   zuchtte   ik voortdurend tijdens de rekenles."
            ' Only stam1a is emptied here. The other build fields are emptied by the Goed check
            ' above when it holds.
            stam1a.Text = ""
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "11-"
            pv1a.Location = New Point(114, 330)
            pv1a.Size = New Size(116, 28)
            infini.Text = "wachten"
            zin.Text = "  3.  Opa   wachtte   daarstraks  op  zijn  kleinzoon."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "16-"
            pv1a.Location = New Point(196, 330)
            pv1a.Size = New Size(93, 28)
            infini.Text = "rusten"
            zin.Text = "  4.  Vorige  keer  rustten  we  even  na  een  uur  wandelen."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "21-"
            pv1a.Location = New Point(153, 330)
            pv1a.Size = New Size(95, 28)
            infini.Text = "kosten"
            zin.Text = "  5.  Hoeveel   kostte   dat  mooie  cadeau  vorig  jaar ?"
            stam1a.Text = ""
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "26-"
            pv1a.Location = New Point(141, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "landen"
            zin.Text = "  6.  Zojuist   landde   het  vliegtuig  uit  Rome."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "31-"
            pv1a.Location = New Point(214, 330)
            pv1a.Size = New Size(117, 28)
            infini.Text = "kleden"
            zin.Text = "  7.  Vorige  winter  kleedden  jullie  zich  erg  warm."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "36-"
            pv1a.Location = New Point(165, 330)
            pv1a.Size = New Size(119, 28)
            infini.Text = "spelden"
            zin.Text = "  8.  Die  keer   speldde   hij  mij  wat  op  de  mouw."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "41-"
            pv1a.Location = New Point(119, 330)
            pv1a.Size = New Size(110, 28)
            infini.Text = "raden"
            zin.Text = "  9.  Toen   raadde   mijn  vriend  de  titel  van  mijn  boek."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "46-"
            pv1a.Location = New Point(221, 330)
            pv1a.Size = New Size(126, 28)
            infini.Text = "branden"
            zin.Text = "10.  Onze  kachels  brandden  toen  dag  en  nacht."
            stam1a.Text = ""
        End If

        ' Same step rules as stage 2, applied to lbTel3.
        If lbTel3.Text > "1" And Goed = "5" Or lbTel3.Text > "1" And Goed = "10" Or lbTel3.Text > "1" And Goed = "15" Or lbTel3.Text > "1" And Goed = "20" Or lbTel3.Text > "1" And Goed = "25" Or lbTel3.Text > "1" And Goed = "30" Or lbTel3.Text > "1" And Goed = "35" Or lbTel3.Text > "1" And Goed = "40" Or lbTel3.Text > "1" And Goed = "45" Or lbTel3.Text > "1" And Goed = "50" Then
            ' This is the same clearing as for stage 2. Each block tests only its own counter, and
            ' a counter reading "0" matches none of these conditions, so only the active stage's
            ' block acts.
            stam1a.Focus()
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
        ElseIf lbTel3.Text = "2" Or lbTel3.Text = "7" Or lbTel3.Text = "12" Or lbTel3.Text = "17" Or lbTel3.Text = "22" Or lbTel3.Text = "27" Or lbTel3.Text = "32" Or lbTel3.Text = "37" Or lbTel3.Text = "42" Or lbTel3.Text = "47" Then
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "8" Or lbTel3.Text = "13" Or lbTel3.Text = "18" Or lbTel3.Text = "23" Or lbTel3.Text = "28" Or lbTel3.Text = "33" Or lbTel3.Text = "38" Or lbTel3.Text = "43" Or lbTel3.Text = "48" Then
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "9" Or lbTel3.Text = "14" Or lbTel3.Text = "19" Or lbTel3.Text = "24" Or lbTel3.Text = "29" Or lbTel3.Text = "34" Or lbTel3.Text = "39" Or lbTel3.Text = "44" Or lbTel3.Text = "49" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel3.Text = "5" Or lbTel3.Text = "10" Or lbTel3.Text = "15" Or lbTel3.Text = "20" Or lbTel3.Text = "25" Or lbTel3.Text = "30" Or lbTel3.Text = "35" Or lbTel3.Text = "40" Or lbTel3.Text = "45" Or lbTel3.Text = "50" Then
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' Stage 3 covers sentences 11–20: counter 6 opens sentence 12 and 46 opens sentence 20, so
        ' counter values 1–5 belong to sentence 11.
        If lbTel3.Text = "6" Then
            lbTel3.Text = "6-"
            ' pv1a's x is 10 more than the stage-1 verb label of the same sentence, e.g. for
            ' sentence 12 lb2a is at x 179 and pv1a at 189, both 140 wide.
            pv1a.Location = New Point(189, 330)
            pv1a.Size = New Size(140, 28)
            infini.Text = "vergroten"
            zin.Text = "  12.  Vorig  jaar  vergrootten  wij  onze  tuin  aanzienlijk."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "11-"
            pv1a.Location = New Point(194, 330)
            pv1a.Size = New Size(126, 28)
            infini.Text = "betichten"
            zin.Text = "  13.  Die  vrouw   betichtte   haar  buur  van  diefstal."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "16-"
            pv1a.Location = New Point(217, 330)
            pv1a.Size = New Size(140, 28)
            infini.Text = "ontmoeten"
            zin.Text = "  14.  Vorige  week  ontmoetten  die  tweelingen  elkaar."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "21-"
            pv1a.Location = New Point(199, 330)
            pv1a.Size = New Size(147, 28)
            infini.Text = "verwachten"
            zin.Text = "  15.  De  kleuter   verwachtte   vorig jaar veel  van  de  sint."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "26-"
            pv1a.Location = New Point(209, 330)
            pv1a.Size = New Size(160, 28)
            infini.Text = "antwoorden"
            zin.Text = "  16.  Vorige  keer   antwoordde   mijn  vriendin  niet."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "31-"
            pv1a.Location = New Point(65, 330)
            pv1a.Size = New Size(160, 28)
            infini.Text = "aanvaarden"
            zin.Text = "  17.  Aanvaardde    je  broer  toen  die  uitnodiging ?"
            stam1a.Text = ""
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "36-"
            pv1a.Location = New Point(124, 330)
            pv1a.Size = New Size(170, 28)
            infini.Text = "ontvreemden"
            zin.Text = "  18.  Wie   ontvreemdde   vorige  week  mijn  passer ?"
            stam1a.Text = ""
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "41-"
            pv1a.Location = New Point(65, 330)
            pv1a.Size = New Size(155, 28)
            infini.Text = "vermoeden"
            zin.Text = "  19.  Vermoedden  jullie  toen  zijn  groot  geheim ?"
            stam1a.Text = ""
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "46-"
            pv1a.Location = New Point(213, 330)
            pv1a.Size = New Size(155, 28)
            infini.Text = "verspreiden"
            zin.Text = "  20.  Die  roddels  verspreidden  zich  toen  als   strovuur."
            stam1a.Text = ""
        End If

        'werkwoorden(x)
        If lbTel4.Text = "2" Then
            ' In stage 4 the counter is the sentence number. The matching tb box is moved onto the
            ' verb, highlighted and focused. Row n sits at y = 90 + 45·(n−1), and sentences 11–20
            ' reuse tb1–tb10, e.g. sentence 13 uses tb3 at y 180.
            tb2.BackColor = Color.PaleGoldenrod
            ' tb2 keeps lb2a's stage-1 x and sits 80 lower: (148,135) here against (148,55).
            tb2.Location = New Point(148, 135)
            tb2.Size = New Size(112, 28)
            tb2.Focus()
            lb2b.Text = "  2.  Gisteren   zuchtte   ik voortdurend tijdens de wiskundeles."
            infinitief.Text = "zuchten"
        ElseIf lbTel4.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(104, 180)
            tb3.Size = New Size(116, 28)
            tb3.Focus()
            lb3b.Text = "  3.  Opa   wachtte   daarstraks  op  zijn  kleinzoon."
            infinitief.Text = "wachten"
        ElseIf lbTel4.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(186, 225)
            tb4.Size = New Size(93, 28)
            tb4.Focus()
            lb4b.Text = "  4.  Vorige  keer  rustten  we  even  na  een  uur  wandelen."
            infinitief.Text = "rusten"
        ElseIf lbTel4.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(143, 270)
            tb5.Size = New Size(95, 28)
            tb5.Focus()
            lb5b.Text = "  5.  Hoeveel   kostte   dat  mooie  cadeau  vorig  jaar ?"
            infinitief.Text = "kosten"
        ElseIf lbTel4.Text = "6" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(131, 315)
            tb6.Size = New Size(108, 28)
            tb6.Focus()
            lb6b.Text = "  6.  Zojuist   landde   het  vliegtuig  uit  Rome."
            infinitief.Text = "landen"
        ElseIf lbTel4.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(204, 360)
            tb7.Size = New Size(117, 28)
            tb7.Focus()
            lb7b.Text = "  7.  Vorige  winter  kleedden  jullie  zich  erg  warm."
            infinitief.Text = "kleden"
        ElseIf lbTel4.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(155, 405)
            tb8.Size = New Size(119, 28)
            tb8.Focus()
            lb8b.Text = "  8.  Die  keer   speldde   hij  mij  wat  op  de  mouw."
            infinitief.Text = "spelden"
        ElseIf lbTel4.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(109, 450)
            tb9.Size = New Size(110, 28)
            tb9.Focus()
            lb9b.Text = "  9.  Toen   raadde   mijn  vriend  de  titel  van  mijn  boek."
            infinitief.Text = "raden"
        ElseIf lbTel4.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(211, 495)
            tb10.Size = New Size(126, 28)
            tb10.Focus()
            lb10b.Text = "10.  Onze  kachels  brandden  toen  dag  en  nacht."
            infinitief.Text = "branden"
        ElseIf lbTel4.Text = "11" Then
            ' At "11" this branch runs before the reset below turns the counter into "11-", so tb1
            ' is already placed for sentence 11 when the page is cleared.
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(174, 90)
            tb1.Size = New Size(145, 28)
            tb1.Focus()
            lb1b.Text = "  11.  De  leraar   verplichtte   me  toen  om  te  helpen."
            infinitief.Text = "verplichten"
        ElseIf lbTel4.Text = "12" Then
            ' tb2 was parked by the "11" reset below and is placed again here for sentence 12.
            ' Each later branch does the same for its own box.
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(179, 135)
            tb2.Size = New Size(140, 28)
            tb2.Focus()
            lb2b.Text = "  12.  Vorig  jaar  vergrootten  wij  onze  tuin  aanzienlijk."
            infinitief.Text = "vergroten"
        ElseIf lbTel4.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(184, 180)
            tb3.Size = New Size(126, 28)
            tb3.Focus()
            lb3b.Text = "  13.  Die  vrouw   betichtte   haar  buur  van  diefstal."
            infinitief.Text = "betichten"
        ElseIf lbTel4.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(207, 225)
            tb4.Size = New Size(140, 28)
            tb4.Focus()
            lb4b.Text = "  14.  Vorige  week  ontmoetten  die  tweelingen  elkaar."
            infinitief.Text = "ontmoeten"
        ElseIf lbTel4.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(189, 270)
            tb5.Size = New Size(147, 28)
            tb5.Focus()
            lb5b.Text = "  15.  De  kleuter   verwachtte   vorig jaar veel  van  de  sint."
            infinitief.Text = "verwachten"
        ElseIf lbTel4.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(199, 315)
            tb6.Size = New Size(160, 28)
            tb6.Focus()
            lb6b.Text = "  16.  Vorige  keer   antwoordde   mijn  vriendin  niet."
            infinitief.Text = "antwoorden"
        ElseIf lbTel4.Text = "17" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(55, 360)
            tb7.Size = New Size(160, 28)
            tb7.Focus()
            lb7b.Text = "  17.  Aanvaardde    je  broer  toen  die  uitnodiging ?"
            infinitief.Text = "aanvaarden"
        ElseIf lbTel4.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(114, 405)
            tb8.Size = New Size(170, 28)
            tb8.Focus()
            lb8b.Text = "  18.  Wie   ontvreemdde   vorige  week  mijn  passer ?"
            infinitief.Text = "ontvreemden"
        ElseIf lbTel4.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(55, 450)
            tb9.Size = New Size(155, 28)
            tb9.Focus()
            lb9b.Text = "  19.  Vermoedden  jullie  toen  zijn  groot  geheim ?"
            infinitief.Text = "vermoeden"
        ElseIf lbTel4.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(203, 495)
            tb10.Size = New Size(155, 28)
            tb10.Focus()
            lb10b.Text = "  20.  Die  roddels  verspreidden  zich  toen  als  een  strovuur."
            infinitief.Text = "verspreiden"
        End If

        ' One-time reset of the typing page for sentences 11–20, guarded by the "11-" rename.
        If lbTel4.Text = "11" Then
            lbTel4.Text = "11-"
            ' tb1 keeps the highlight because it holds sentence 11. The other boxes go back to the
            ' base color.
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
            ' tb2–tb10 are parked as 1×1 boxes at (3,0) instead of being hidden. Each is placed
            ' and sized again when its sentence comes up at counter 12–20.
            tb2.Location = New Point(3, 0)
            tb3.Location = New Point(3, 0)
            tb4.Location = New Point(3, 0)
            tb5.Location = New Point(3, 0)
            tb6.Location = New Point(3, 0)
            tb7.Location = New Point(3, 0)
            tb8.Location = New Point(3, 0)
            tb9.Location = New Point(3, 0)
            tb10.Location = New Point(3, 0)
            tb2.Size = New Size(1, 1)
            tb3.Size = New Size(1, 1)
            tb4.Size = New Size(1, 1)
            tb5.Size = New Size(1, 1)
            tb6.Size = New Size(1, 1)
            tb7.Size = New Size(1, 1)
            tb8.Size = New Size(1, 1)
            tb9.Size = New Size(1, 1)
            tb10.Size = New Size(1, 1)

            ' Clears the sentence texts of rows 2–10 and every typed answer so nothing from
            ' sentences 1–10 shows on the second page.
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
            pv1.Text = ""
            pv3.Text = ""
        End If

        'evaluatie

        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or lbTel2.Text = "51" And Totaal = "50" And op >= "55" Or lbTel3.Text = "51" And Totaal = "50" And op >= "55" Or lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            ' voldoende must be set before the save below, because that call stores its text as
            ' the mark.
            voldoende.Text = "-"
            ' A "-" mark goes with an end value reached with op at or past the limit: 23 for the
            ' 20-sentence stages 1 and 4, and 55 for the 50-step stages 2 and 3.
            evaluatiepanel.Visible = True
            ' Assigning URL starts playback when the player's autoStart setting is on, which is
            ' its default.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "51" Or lbTel3.Text = "51" Or lbTel4.Text = "21" Then
            ' Every other arrival at an end value gets "+", e.g. stage 1 at "21" with Totaal 20
            ' and op 22. This includes an end value reached while Totaal is not at 20 or 50.
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            ' Both end sounds go through audio1, the same player that plays the answer sounds in
            ' Timer100.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' Only one result is saved per tick. If more than one counter were at its end value, stage
        ' order would decide which one.
        If lbTel1.Text = "21" Then
            ' Passes the stage title, the tbFam and tbNaam texts, the Goed and Fout counts and the
            ' mark that was just set in voldoende.
            resultaat_invoegen("1. PV VT RUSTEN EN RADEN -- op pv klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "51" Then
            resultaat_invoegen("2. PV VT RUSTEN EN RADEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "51" Then
            resultaat_invoegen("3. PV VT RUSTEN EN RADEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4. PV VT RUSTEN EN RADEN -- pv invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        'bravo
        If lbTel1.Text = "21" And Totaal = "20" And op = "20" Then
            ' With Totaal at its end value, the pictures grade by op. Stages 1 and 4 show picBlij
            ' at 20, picFier at 21–22 and picSip from 23. Stages 2 and 3 show picBlij at 50–51,
            ' picFier at 52–54 and picSip from 55.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' lbEv3 names the next menu choice: the following stage after a pass, or the same
            ' stage again after too many mistakes.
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
            ' In every stage, picSip uses the same condition as the "-" mark above, so it always
            ' comes with a "-" in the saved result.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "50" Then
            ' The message follows op minus Totaal, e.g. op 53 with Totaal 50 gives the
            ' three-mistake text.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "51" Then
            ' In stages 2 and 3 one mistake still shows picBlij. In stages 1 and 4 it shows
            ' picFier.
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
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op >= "55" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "50" Then
            ' Stage 3 uses the same grades as stage 2 and points on to menu number 4.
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
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op >= "55" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "20" Then
            ' Stage 4 is the last stage, so after a pass lbEv3 names no next menu number.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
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
            ' Too many mistakes in stage 4 point back to menu number 4, as the other stages do for
            ' their own number.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If

    End Sub

    ' zet de cursor terug in het vak dat aan de beurt is: eerst een fout (blauw) vak, dan het gele
    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        ' Disabling the timer first means each start gives exactly one focus attempt.
        Timer80.Enabled = False
        ' Array order sets the priority within a colour: tb1–tb10 come first, then the build
        ' fields in the order stam1a, uitgang1a, stam2a, uitgang2a, pv1a.
        Dim vakken() As TextBox = {tb1, tb2, tb3, tb4, tb5, tb6, tb7, tb8, tb9, tb10, stam1a, uitgang1a, stam2a, uitgang2a, pv1a}
        ' Colours are tried in priority order: LightSkyBlue for a box to correct, PaleGoldenrod
        ' for the highlighted stage-4 box, then LightYellow for the build fields. For example,
        ' with tb3 LightSkyBlue and tb4 PaleGoldenrod, tb3 gets focus.
        For Each kleur In {Color.LightSkyBlue, Color.PaleGoldenrod, Color.LightYellow}
            For Each vak In vakken
                ' AndAlso calls Focus only on a box of the current colour. Focus returns False
                ' when the box cannot take focus, for instance when it or its panel is hidden, and
                ' the search moves on. If no box succeeds, focus stays where it was.
                If vak.BackColor = kleur AndAlso vak.Focus() Then Exit Sub
            Next
        Next
    End Sub

End Class
