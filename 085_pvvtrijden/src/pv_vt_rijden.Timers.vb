' Drives the verb drill on a set of timers. Timer100 reapplies fixed panel positions; when a
' counter reads "1+" it resets every box, colour and score and lays out the first sentence of the
' chosen exercise, then turns the goedx and foutx flags into sound and score and starts Timer2000
' when a goed picture shows. Timer2000 runs one step per enable: it clears the feedback, loads the
' next sentence or part for whichever of lbTel1 to lbTel4 is active, and at a counter's end value
' grades the run and stores it with resultaat_invoegen. Timer80 moves the cursor by box colour.
' All three share the module counters Goed, Fout, Totaal and op.
Partial Public Class pv_vt_rijden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every tick. The reset below fires while a counter reads "1+", and the next block
    ''' changes that "1+" to "1" in the same tick, so the reset happens once per start. The sound
    ''' must be chosen before the score step hides goedx and foutx.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' These places and the lbEv sizes are written on every tick, so the panels and the three
        ' evaluation labels return here even if something moves them; lbEv1 to lbEv3 form one
        ' column at x 599.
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

        ' While the first name is empty, every tick takes the cursor back to tbNaam.
        If tbNaam.Text = "" Then tbNaam.Focus()   ' om naam te laten invullen

        ' btSluit and the menu items mn1 to mn4 write "1+" into one counter and "0" into the rest,
        ' so the first tick after any of them takes this branch.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then 'instellingen 1 keer na start
            mnInfo.Visible = False
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            Panel0.Visible = True
            btUitleg.Visible = True
            btVerbeter.Visible = True
            ' btWissen stays hidden until a tick finds fout1 shown.
            btWissen.Visible = False

            ' All three exercise panels close here; the first-sentence block below opens only the
            ' one for the active counter.
            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            auteurspanel.Visible = False
            uitleg.Visible = False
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
            ' Only tb1 gets PaleGoldenrod, so Timer80 treats tb1 as the active fill-in box; the
            ' fill-in steps in Timer2000 later colour each box in turn the same way.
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

            ' Each tb box and each lb a label is parked at the top left as a 1×1 control instead
            ' of being hidden; the sentence code gives each its real place and size when its turn
            ' comes.
            tb1.Location = New Point(5, 5)
            tb2.Location = New Point(5, 5)
            tb3.Location = New Point(5, 5)
            tb4.Location = New Point(5, 5)
            tb5.Location = New Point(5, 5)
            tb6.Location = New Point(5, 5)
            tb7.Location = New Point(5, 5)
            tb8.Location = New Point(5, 5)
            tb9.Location = New Point(5, 5)
            tb10.Location = New Point(5, 5)
            lb1a.Location = New Point(3, 0)
            lb2a.Location = New Point(3, 0)
            lb3a.Location = New Point(3, 0)
            lb4a.Location = New Point(3, 0)
            lb5a.Location = New Point(3, 0)
            lb6a.Location = New Point(3, 0)
            lb7a.Location = New Point(3, 0)
            lb8a.Location = New Point(3, 0)
            lb9a.Location = New Point(3, 0)
            lb10a.Location = New Point(3, 0)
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
            lb1a.Size = New Size(1, 1)
            lb2a.Size = New Size(1, 1)
            lb3a.Size = New Size(1, 1)
            lb4a.Size = New Size(1, 1)
            lb5a.Size = New Size(1, 1)
            lb6a.Size = New Size(1, 1)
            lb7a.Size = New Size(1, 1)
            lb8a.Size = New Size(1, 1)
            lb9a.Size = New Size(1, 1)
            lb10a.Size = New Size(1, 1)

            ' The slot-1 labels lb1, lb1a and lb1b are not in this list; the exercise 1 and 4
            ' branches below write them.
            pv0.Text = ""   ' wissen
            pv1.Text = ""
            pv3.Text = ""
            vb.Text = ""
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
            ' LightYellow marks the five build boxes as still to fill; Timer80 focuses the first
            ' LightYellow one, which is stam1a after this reset.
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow

            ' The three x controls start shown; the build steps in Timer2000 hide uitgang1x at
            ' step 2, stam2x at step 3 and uitgang2x at step 4, and the Goed branch there shows
            ' them again.
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True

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

            ' The labels and the module counters are zeroed together, so a new run starts its
            ' scores at 0 and carries nothing over from a run left unfinished.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        ' Sentence 1 of each set is set up here; Timer2000 loads the sentences after it. The verb
        ' labels and boxes lie over the verb in their row, at the x and width that the typing set
        ' gives the same sentence.
        If lbTel1.Text = "1+" Then
            ' Turning "1+" into "1" stops the reset above from firing on later ticks; the click
            ' exercise starts at sentence 1.
            lbTel1.Text = "1"
            ' The click exercise shows mnInfo and hides the help and correct buttons that the
            ' reset above showed.
            mnInfo.Visible = True
            btUitleg.Visible = False
            btVerbeter.Visible = False
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Flink zo, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !   Doe zo voort."
            raad4.Text = "Klik nu juist, " & tbNaam.Text & " !"
            Panel1.Visible = True
            titel.Visible = True
            ' Slots 2–10 stay hidden until Timer2000 reaches their step; only slot 1 shows now.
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
            lb1a.Location = New Point(41, 10)
            lb1a.Size = New Size(80, 28)
            ' Slot n of the click set sits at y = 10 + 45·(n − 1), and the same slot of the
            ' fill-in set at y = 90 + 45·(n − 1) with the same x and width; for example lb2a is at
            ' (203, 55) and tb2 at (203, 135).
            lb2a.Location = New Point(203, 55)
            lb2a.Size = New Size(78, 28)
            lb3a.Location = New Point(178, 100)
            lb3a.Size = New Size(108, 28)
            lb4a.Location = New Point(180, 145)
            lb4a.Size = New Size(104, 28)
            lb5a.Location = New Point(107, 190)
            lb5a.Size = New Size(44, 28)
            lb6a.Location = New Point(41, 235)
            lb6a.Size = New Size(78, 28)
            lb7a.Location = New Point(194, 280)
            lb7a.Size = New Size(103, 28)
            lb8a.Location = New Point(187, 325)
            lb8a.Size = New Size(85, 28)
            lb9a.Location = New Point(114, 370)
            lb9a.Size = New Size(79, 28)
            lb10a.Location = New Point(282, 415)
            lb10a.Size = New Size(79, 28)
            ' lb1a carries only the verb, placed over "Vond" in the sentence shown by lb1.
            lb1a.Text = "Vond"
            lb1.Text = "  1.  Vond    u  die toneelopvoering  gisteren  ook  zo  leuk ?"

        ElseIf lbTel2.Text = "1+" Then
            ' The build exercise keeps one sentence line, zin, and one verb box, pv1a, at y 330.
            ' pv1a's x is the click set's x plus 10, with the same width: here 41 + 10 = 51 and
            ' width 80.
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Knap, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."
            pv1a.Location = New Point(51, 330)
            pv1a.Size = New Size(80, 28)
            Panel2.Visible = True
            ' Focus starts at stam1a, the first of the five build boxes.
            stam1a.Focus()
            infini.Text = "vinden"
            zin.Text = "  1.  Vond    u  die toneelopvoering  gisteren  ook  zo  leuk ?"
        ElseIf lbTel3.Text = "1+" Then
            ' lbTel3 runs the same build exercise from sentence 11; its pv1a follows the same
            ' rule, 214 + 10 = 224, width 106.
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Goed gezien, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Zeer goed, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."
            pv1a.Location = New Point(224, 330)
            pv1a.Size = New Size(106, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "overtreden"
            zin.Text = "  11.  Die chauffeur  overtrad  zo-even veel verkeersregels."
        ElseIf lbTel4.Text = "1+" Then
            ' Fill-in starts at tb1, which the reset above made PaleGoldenrod, placed at (41, 90),
            ' the fill-in row for slot 1.
            lbTel4.Text = "1"
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Prachtig, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Geweldig, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf de persoonsvorm nu juist."
            tb1.Location = New Point(41, 90)
            tb1.Size = New Size(80, 28)
            Panel3.Visible = True
            tb1.Focus()
            lb1b.Text = "  1.  Vond    u  die toneelopvoering  gisteren  ook  zo  leuk ?"
            infinitief.Text = "vinden"
        End If

        ' Sound goes by goedx and foutx, so it runs before the score step hides them.
        If goedx.Visible = True And aan.Visible = True Then
            ' Correction sounds are chosen only while aan is shown, which btUit turns on and btAan
            ' turns off; goedx is tested first, so it wins if both flags show.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If
        ' The clear button appears once fout1 shows, and the next right answer hides it again in
        ' the score step below.
        If fout1.Visible = True Then btWissen.Visible = True

        'score aanpassingen
        If goedx.Visible = True Then
            ' Each shown flag is scored once and hidden in the same pass, so a later tick does not
            ' count it again; if goedx and foutx both show, only goedx is scored now and foutx
            ' waits for the next tick. For example, 7 right and 2 wrong give lbGoed 7, lbTot 7 and
            ' lbOp 9.
            goedx.Visible = False
            fout1.Visible = False
            fout0.Visible = False
            btWissen.Visible = False
            ' The Int16 results are turned into label text; TotaalScore and OpScore are worked out
            ' again from Goed and Fout on each call.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            ' A mistake hides every goed picture and shows raad3, so a praise step still waiting
            ' is dropped.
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

        ' A shown goed picture gives its praise and starts Timer2000, which hides it and takes the
        ' next step.
        If goed2.Visible = True Then
            ' Only the first shown picture, in the order goed2, goed1, goed3, is handled. The
            ' first two clear infinitief and the pv fields, while goed3 clears infini and
            ' infinitief instead.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            ' Timer2000 then fires as a single pass, and that pass hides this picture and its raad
            ' text.
            Timer2000.Enabled = True
            infinitief.Text = ""
            pv0.Text = ""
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
            pv0.Text = ""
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
        If fout0.Visible = True Then
            ' fout0 shows the raad4 group; the goed blocks above hide the group again on a later
            ' pass.
            raad4.Visible = True
            raad4a.Visible = True
            raad4b.Visible = True
        End If
        ' After any right answer all ten tb boxes turn LemonChiffon, so none stays PaleGoldenrod
        ' or LightSkyBlue; the next fill-in step in Timer2000 colours only its own box, so Timer80
        ' then finds just that one.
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

        ' Help texts of the sets that btUitleg shows.
        If Not lbTel2.Text = "0" Or Not lbTel3.Text = "0" Then
            ' Not applies to the whole comparison, so the test reads "lbTel2 or lbTel3 is not
            ' "0"". The fill-in help is used only when both are "0" and lbTel4 is not; when lbTel1
            ' is the active set, neither branch runs and uit1 to uit7 keep their last text.
            uit1.Text = "De  cursor  knippert  in  het  vak  naast   NU.   Typ  in  dat  vak   de  ik-vorm  van het werkwoord dat je in het blauwe vak ziet."
            uit2.Text = "Als  je   het   woord   ingetikt  hebt  én  nagekeken, druk je op  de ALT-toets samen met de letter V  of  je  klikt  op  de  verbeterknop.  Als het vakje blauw wordt, is het woord verkeerd geschreven en moet je verbeteren en controleren voor je verder kunt."
            uit3.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter   G   of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit4.Text = "Als  het  woord juist  is,  verschijnt  het  volgende vakje.  Typ daarin de ik-vorm van TOEN, daarna die vorm nog eens en de uitgang van  de  persoonsvorm.   Kijk  voor  die  persoonsvorm  naar de zin.  Als er niets bij moet, kies je /.   Kijk bovenaan naar de voorbeelden. "
            uit5.Text = "Als  je  de persoonsvorm correct in de zin hebt ingevuld, verschijnt er na enkele seconden een nieuwe zin. Denk aan de hoofdletter als de zin begint met het in te vullen woord."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets  te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        ElseIf Not lbTel4.Text = "0" Then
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
    ''' Puts the cursor in the box to fill: a wrong (LightSkyBlue) box before the active tb box
    ''' (PaleGoldenrod) before the first empty stem, ending or verb box (LightYellow).
    ''' </summary>
    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        ' Switching off first gives one pass per enable; the click handlers enable it again. The
        ' four chains run in turn and each Focus call replaces the one before, so the last chain
        ' that finds a box wins, and within a chain the earliest box in order wins. If no box has
        ' these colours, the cursor stays where it was.
        Timer80.Enabled = False
        ' For example, with stam1a LightYellow and tb3 LightSkyBlue, stam1a gets focus here and
        ' tb3 takes it in the last chain.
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


    ''' <summary>
    ''' This runs one step of the drill after feedback. It clears the feedback pictures, then lets
    ''' each exercise counter lay out its next sentence. lbTel1 is clicking the verb, lbTel2 and
    ''' lbTel3 are building it, and lbTel4 is filling it in. At a counter's end value it shows the
    ''' evaluation and stores the score. Counters hold their step as text, and a trailing "-" marks
    ''' a step that has already been handled.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick 'Timer2000 is de herhalingstimer !!

        ' The timer switches itself off first, so each enable gives exactly one pass. Whatever
        ' enables it again sets the pace of the drill.
        Timer2000.Enabled = False

        ' Only the first visible feedback pair, in this order, is cleared per tick. The goed3 case
        ' also turns the five build boxes back to LightYellow.
        If goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False

        ElseIf goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False

        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
            ' Back to LightYellow, so Timer80 will next focus stam1a.
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If


        ' This is the halfway point of the click exercise, and it must run before the sentence
        ' chain below. It turns "11" into "11-", so in the same tick the chain puts sentence 11
        ' into slot 1, and later ticks skip this reset. Slots 2–10 are emptied and hidden so
        ' sentences 12–20 can reuse slot n − 10. lb1 and lb1a are left visible because they take
        ' sentence 11.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "11-"
            ' The colours go back to the start colours of Timer100's reset, so no marking from the
            ' first half carries into the second.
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

            ' The verb boxes are laid out again for the second-half verbs. Rows stay 45 apart,
            ' with slot n at y = 10 + 45·(n − 1), so slot 10 sits at 415. Each x and width is set
            ' per sentence, so editing a sentence's text means revisiting its numbers.
            lb1a.Location = New Point(214, 10)
            lb1a.Size = New Size(106, 28)
            lb2a.Location = New Point(122, 55)
            lb2a.Size = New Size(110, 28)
            lb3a.Location = New Point(199, 100)
            lb3a.Size = New Size(106, 28)
            lb4a.Location = New Point(122, 145)
            lb4a.Size = New Size(108, 28)
            lb5a.Location = New Point(181, 190)
            lb5a.Size = New Size(130, 28)
            lb6a.Location = New Point(173, 235)
            lb6a.Size = New Size(110, 28)
            lb7a.Location = New Point(225, 280)
            lb7a.Size = New Size(112, 28)
            lb8a.Location = New Point(134, 325)
            lb8a.Size = New Size(94, 28)
            lb9a.Location = New Point(194, 370)
            lb9a.Size = New Size(104, 28)
            lb10a.Location = New Point(221, 415)
            lb10a.Size = New Size(108, 28)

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

        ' Sentence k goes into slot k for k from 2 to 10, and into slot k − 10 for k from 12 to
        ' 20. A slot and its verb box are shown only when their sentence comes up.
        If lbTel1.Text = "2" Then
            ' The label and its verb box are shown first and then given their text; the slot stays
            ' shown until the halfway reset hides slots 2–10.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  2.  Vorige  winter  leden  veel  mensen  van  de  koude."

            lb2a.Text = "leden"
        ElseIf lbTel1.Text = "3" Then
            ' The chain tests one counter value, so each tick writes at most one slot; "1" and
            ' "21" match none of these branches.
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  3.  In  dat  bos  schoten  de  jagers  gisteren  drie  hazen."
            lb3a.Text = "schoten"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  4.  Vanmorgen  sloot  ik  keurig  onze  tuinpoort."
            lb4a.Text = "sloot"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  5.  Joris  at  eergisteren  wel  drie  porties  frieten."
            lb5a.Text = "at"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  6.  Bood  oom  toen  nog  veel   meer voor die oude kast ?"
            lb6a.Text = "Bood"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  7.  Die  bengels  vochten  vorige  week  tegen  elkaar."
            lb7a.Text = "vochten"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  8.  Vorige  keer  sneed  kleine  Wim  in  zijn  duim."
            lb8a.Text = "sneed"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  9.  Jullie  zaten  er  toen  flink  naast  met  die  oplossing."
            lb9a.Text = "zaten"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "10.  Die  bange  kinderen  floten  gisteravond  in  het  donker."
            lb10a.Text = "floten"
        ElseIf lbTel1.Text = "11-" Then
            ' This is reached in the same tick as the reset at the top, which has just set "11-".
            ' Slot 1 was never hidden, so it only needs new text.
            lb1.Text = "  11.  Die chauffeur  overtrad  zo-even veel verkeersregels."
            lb1a.Text = "overtrad"
        ElseIf lbTel1.Text = "12" Then
            ' Sentence 12 goes back into slot 2, which the halfway reset emptied and hid.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  12.  Toen  besloten  de  buren  om  samen  te  werken."
            lb2a.Text = "besloten"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  13.  Vorige  keer  genoten  de  bejaarden  van  dat  bezoek."
            lb3a.Text = "genoten"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  14.  Toen  verbond  de  dokter  de  arm  van  Johan."
            lb4a.Text = "verbond"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  15.  Vorig  jaar  verzonden  mijn ouders dertig wenskaarten."
            lb5a.Text = "verzonden"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  16.  Vannacht  overleed  de  zieke  oma  van  mijn  vriend."
            lb6a.Text = "overleed"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  17.  Veel  kinderen  vergaten  toen  hun  leerboeken."
            lb7a.Text = "vergaten"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  18.  Pieter  begoot  eergisteren  de planten  te  overvloedig."
            lb8a.Text = "begoot"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  19.  Vanmorgen  ontsloot  de  directeur  de  gymzaal."
            lb9a.Text = "ontsloot"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "  20.  Mijn  vrienden  bereden  vorige  zaterdag  hun  paard."
            lb10a.Text = "bereden"
        End If

        '---------------------- een vrije toets is van samen stelling -------------------
        If lbTel2.Text > "1" And Goed = "5" Or _
               lbTel2.Text > "1" And Goed = "10" Or _
               lbTel2.Text > "1" And Goed = "15" Or _
               lbTel2.Text > "1" And Goed = "20" Or _
               lbTel2.Text > "1" And Goed = "25" Or _
               lbTel2.Text > "1" And Goed = "30" Or _
               lbTel2.Text > "1" And Goed = "35" Or _
               lbTel2.Text > "1" And Goed = "40" Or _
               lbTel2.Text > "1" And Goed = "45" Or _
               lbTel2.Text > "1" And Goed = "50" Then
            ' These tests compare text, not numbers: "10" > "1" and "2" > "1" hold, while "1" and
            ' "" do not. And binds tighter than Or, so each line pairs the counter test with one
            ' multiple of 5 for Goed. This branch is tested first. Whenever Goed matches, the
            ' boxes are reset and the masks shown again, even if lbTel2 sits on one of the step
            ' values below.
            stam1a.Focus()
            ' Goed is an Int16 compared with text, so VB turns "5" and the rest into numbers; the
            ' match is on the running count of right answers, so it comes again after each fifth
            ' right answer up to 50. stam1a is not cleared here but when the next sentence loads.
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True



        ElseIf lbTel2.Text = "2" Or _
               lbTel2.Text = "7" Or _
               lbTel2.Text = "12" Or _
               lbTel2.Text = "17" Or _
               lbTel2.Text = "22" Or _
               lbTel2.Text = "27" Or _
               lbTel2.Text = "32" Or _
               lbTel2.Text = "37" Or _
               lbTel2.Text = "42" Or _
               lbTel2.Text = "47" Then

            ' Each sentence takes five counter steps. stam1a is focused after the reset above,
            ' then step 2 goes to uitgang1a, step 3 to stam2a, step 4 to uitgang2a and step 5 to
            ' the whole verb in pv1a. The lists repeat every 5 up to 50. The matching x control,
            ' shown again on reset, is hidden at its step.
            uitgang1x.Visible = False
            ' Step 2 opens the first ending box; each later step branch moves the cursor on by one
            ' box.
            uitgang1a.Focus()

        ElseIf lbTel2.Text = "3" Or _
               lbTel2.Text = "8" Or _
               lbTel2.Text = "13" Or _
               lbTel2.Text = "18" Or _
               lbTel2.Text = "23" Or _
               lbTel2.Text = "28" Or _
               lbTel2.Text = "33" Or _
               lbTel2.Text = "38" Or _
               lbTel2.Text = "43" Or _
               lbTel2.Text = "48" Then

            ' Step 3 opens the second stem box.
            stam2x.Visible = False
            stam2a.Focus()

        ElseIf lbTel2.Text = "4" Or _
               lbTel2.Text = "9" Or _
               lbTel2.Text = "14" Or _
               lbTel2.Text = "19" Or _
               lbTel2.Text = "24" Or _
               lbTel2.Text = "29" Or _
               lbTel2.Text = "34" Or _
               lbTel2.Text = "39" Or _
               lbTel2.Text = "44" Or _
               lbTel2.Text = "49" Then

            ' Step 4 opens the second ending box.
            uitgang2x.Visible = False
            uitgang2a.Focus()

        ElseIf lbTel2.Text = "5" Or _
               lbTel2.Text = "10" Or _
               lbTel2.Text = "15" Or _
               lbTel2.Text = "20" Or _
               lbTel2.Text = "25" Or _
               lbTel2.Text = "30" Or _
               lbTel2.Text = "35" Or _
               lbTel2.Text = "40" Or _
               lbTel2.Text = "45" Or _
               lbTel2.Text = "50" Then

            ' pv1a is emptied before it gets focus, so the whole verb is typed from scratch.
            pv1a.Text = ""
            pv1a.Focus()
        End If


        ' A step that is one more than a multiple of 5 loads the next sentence. Step 5(k − 1) + 1
        ' loads sentence k; for example, 26 loads sentence 6. Adding "-" makes the value match no
        ' branch here, so a repeat tick with an unchanged counter does not reload. pv1a stays on
        ' row y 330, and only its x and width change with each sentence's verb.
        If lbTel2.Text = "6" Then
            lbTel2.Text = "6-"
            ' For example, at step 6 with Goed at 5, the Goed branch above clears stam2a, both
            ' endings and pv1a, and this block clears stam1a, so all five boxes start empty for
            ' sentence 2. No step list above holds 6, so the step chain itself matches nothing on
            ' this tick.
            pv1a.Location = New Point(213, 330)
            pv1a.Size = New Size(78, 28)
            infini.Text = "lijden"
            zin.Text = "  2.  Vorige  winter  leden  veel  mensen  van  de  koude."
            ' Only stam1a is cleared when a sentence loads. The other build boxes are cleared in
            ' the Goed branch above.
            stam1a.Text = ""

        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "11-"
            ' Sentence 3: pv1a at 178 + 10 = 188, with width 108 as lb3a.
            pv1a.Location = New Point(188, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "schieten"
            zin.Text = "  3.  In  dat  bos  schoten  de  jagers  gisteren  drie  hazen."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "16-"
            pv1a.Location = New Point(190, 330)
            pv1a.Size = New Size(72, 28)
            infini.Text = "sluiten"
            zin.Text = "  4.  Vanmorgen  sloot  ik  keurig  onze  tuinpoort."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "21-"
            pv1a.Location = New Point(117, 330)
            pv1a.Size = New Size(44, 28)
            infini.Text = "eten"
            zin.Text = "  5.  Joris  at  eergisteren  wel  drie  porties  frieten."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "26-"
            pv1a.Location = New Point(51, 330)
            pv1a.Size = New Size(78, 28)
            infini.Text = "bieden"
            zin.Text = "  6.  Bood  oom  toen  nog  veel   meer voor die oude kast ?"
            stam1a.Text = ""

        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "31-"
            pv1a.Location = New Point(204, 330)
            pv1a.Size = New Size(103, 28)
            infini.Text = "vechten"
            zin.Text = "  7.  Die  bengels  vochten  vorige  week  tegen  elkaar."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "36-"
            pv1a.Location = New Point(197, 330)
            pv1a.Size = New Size(85, 28)
            infini.Text = "snijden"
            zin.Text = "  8.  Vorige  keer  sneed  kleine  Wim  in  zijn  duim."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "41-"
            pv1a.Location = New Point(124, 330)
            pv1a.Size = New Size(79, 28)
            infini.Text = "zitten"
            zin.Text = "  9.  Jullie  zaten  er  toen  flink  naast  met  die  oplossing."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "46-"
            pv1a.Location = New Point(292, 330)
            pv1a.Size = New Size(79, 28)
            infini.Text = "fluiten"
            zin.Text = "10.  Die  bange  kinderen  floten  gisteravond  in  het  donker."
            stam1a.Text = ""
        End If
        '------------------------ een vrije toets is goed vanaf de stam -------------------------
        If lbTel3.Text > "1" And Goed = "5" Or _
                   lbTel3.Text > "1" And Goed = "10" Or _
                   lbTel3.Text > "1" And Goed = "15" Or _
                   lbTel3.Text > "1" And Goed = "20" Or _
                   lbTel3.Text > "1" And Goed = "25" Or _
                   lbTel3.Text > "1" And Goed = "30" Or _
                   lbTel3.Text > "1" And Goed = "35" Or _
                   lbTel3.Text > "1" And Goed = "40" Or _
                   lbTel3.Text > "1" And Goed = "45" Or _
                   lbTel3.Text > "1" And Goed = "50" Then

            ' This is the same five-step cycle as lbTel2, but for sentences 12–20. Changes to the
            ' step lists or the Goed values should be made in both.
            stam1a.Focus()
            ' lbTel3.Text > "1" is false for "0" and "1", so this clear stays off while lbTel3 is
            ' idle or at its first step.
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True

        ElseIf lbTel3.Text = "2" Or _
               lbTel3.Text = "7" Or _
               lbTel3.Text = "12" Or _
               lbTel3.Text = "17" Or _
               lbTel3.Text = "22" Or _
               lbTel3.Text = "27" Or _
               lbTel3.Text = "32" Or _
               lbTel3.Text = "37" Or _
               lbTel3.Text = "42" Or _
               lbTel3.Text = "47" Then

            uitgang1x.Visible = False
            uitgang1a.Focus()

        ElseIf lbTel3.Text = "3" Or _
               lbTel3.Text = "8" Or _
               lbTel3.Text = "13" Or _
               lbTel3.Text = "18" Or _
               lbTel3.Text = "23" Or _
               lbTel3.Text = "28" Or _
               lbTel3.Text = "33" Or _
               lbTel3.Text = "38" Or _
               lbTel3.Text = "43" Or _
               lbTel3.Text = "48" Then

            stam2x.Visible = False
            stam2a.Focus()

        ElseIf lbTel3.Text = "4" Or _
               lbTel3.Text = "9" Or _
               lbTel3.Text = "14" Or _
               lbTel3.Text = "19" Or _
               lbTel3.Text = "24" Or _
               lbTel3.Text = "29" Or _
               lbTel3.Text = "34" Or _
               lbTel3.Text = "39" Or _
               lbTel3.Text = "44" Or _
               lbTel3.Text = "49" Then

            uitgang2x.Visible = False
            uitgang2a.Focus()

        ElseIf lbTel3.Text = "5" Or _
               lbTel3.Text = "10" Or _
               lbTel3.Text = "15" Or _
               lbTel3.Text = "20" Or _
               lbTel3.Text = "25" Or _
               lbTel3.Text = "30" Or _
               lbTel3.Text = "35" Or _
               lbTel3.Text = "40" Or _
               lbTel3.Text = "45" Or _
               lbTel3.Text = "50" Then

            pv1a.Text = ""
            pv1a.Focus()
        End If


        ' Here step 5(k − 11) + 1 loads sentence k: step 6 loads sentence 12 and step 46 loads
        ' sentence 20.
        If lbTel3.Text = "6" Then
            lbTel3.Text = "6-"
            ' Sentence 12: 122 + 10 = 132 with width 110, as lb2a in the second-half click layout.
            pv1a.Location = New Point(132, 330)
            pv1a.Size = New Size(110, 28)
            infini.Text = "besluiten"
            zin.Text = "  12.  Toen  besloten  de  buren  om  samen  te  werken."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "11-"
            pv1a.Location = New Point(209, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "genieten"
            zin.Text = "  13.  Vorige  keer  genoten  de  bejaarden  van  dat  bezoek."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "16-"
            pv1a.Location = New Point(132, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "verbinden"
            zin.Text = "  14.  Toen  verbond  de  dokter  de  arm  van  Johan."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "21-"
            pv1a.Location = New Point(191, 330)
            pv1a.Size = New Size(130, 28)
            infini.Text = "verzenden"
            zin.Text = "  15.  Vorig  jaar  verzonden  mijn ouders dertig wenskaarten."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "26-"
            pv1a.Location = New Point(183, 330)
            pv1a.Size = New Size(110, 28)
            infini.Text = "overlijden"
            zin.Text = "  16.  Vannacht  overleed  de  zieke  oma  van  mijn  vriend."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "31-"
            pv1a.Location = New Point(235, 330)
            pv1a.Size = New Size(112, 28)
            infini.Text = "vergeten"
            zin.Text = "  17.  Veel  kinderen  vergaten  toen  hun  leerboeken."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "36-"
            pv1a.Location = New Point(144, 330)
            pv1a.Size = New Size(94, 28)
            infini.Text = "begieten"
            zin.Text = "  18.  Pieter  begoot  eergisteren  de planten  te  overvloedig."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "41-"
            pv1a.Location = New Point(204, 330)
            pv1a.Size = New Size(104, 28)
            infini.Text = "ontsluiten"
            zin.Text = "  19.  Vanmorgen  ontsloot  de  directeur  de  gymzaal."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "46-"
            pv1a.Location = New Point(231, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "berijden"
            zin.Text = "  20.  Mijn  vrienden  bereden  vorige  zaterdag  hun  paard."
            stam1a.Text = ""
        End If
        '----------------- de goede stam invullen -------------------
        If lbTel4.Text = "2" Then
            ' In the fill-in exercise, sentence k uses tb and lb b slot k for 2–10 and slot k − 10
            ' for 12–20. Rows are 45 apart, with slot n at y = 90 + 45·(n − 1), so tb10 is at 495.
            ' These steps get no "-" marker, so a repeat tick sets the same values again.
            tb2.BackColor = Color.PaleGoldenrod
            ' tb2 at (203, 135) has the x and width of lb2a in the first-half click layout, 80
            ' lower.
            tb2.Location = New Point(203, 135)
            tb2.Size = New Size(78, 28)
            ' After the goed step turned all tb boxes LemonChiffon, this is the only PaleGoldenrod
            ' box, so Timer80 also comes back to it.
            tb2.Focus()
            lb2b.Text = "  2.  Vorige  winter  leden  veel  mensen  van  de  koude."
            infinitief.Text = "lijden"

        ElseIf lbTel4.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(178, 180)
            tb3.Size = New Size(108, 28)
            tb3.Focus()
            lb3b.Text = "  3.  In  dat  bos  schoten  de  jagers  gisteren  drie  hazen."
            infinitief.Text = "schieten"

        ElseIf lbTel4.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(180, 225)
            tb4.Size = New Size(104, 28)
            tb4.Focus()
            lb4b.Text = "  4.  Vanmorgen  sloot  ik  keurig  onze  tuinpoort."
            infinitief.Text = "sluiten"

        ElseIf lbTel4.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(107, 270)
            tb5.Size = New Size(44, 28)
            tb5.Focus()
            lb5b.Text = "  5.  Joris  at  eergisteren  wel  drie  porties  frieten."
            infinitief.Text = "eten"

        ElseIf lbTel4.Text = "6" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(41, 315)
            tb6.Size = New Size(78, 28)
            tb6.Focus()
            lb6b.Text = "  6.  Bood  oom  toen  nog  veel   meer  voor  die  oude  kast ?"
            infinitief.Text = "bieden"

        ElseIf lbTel4.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(194, 360)
            tb7.Size = New Size(103, 28)
            tb7.Focus()
            lb7b.Text = "  7.  Die  bengels  vochten  vorige  week  tegen  elkaar."
            infinitief.Text = "vechten"

        ElseIf lbTel4.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(187, 405)
            tb8.Size = New Size(85, 28)
            tb8.Focus()
            lb8b.Text = "  8.  Vorige  keer  sneed  kleine  Wim  in  zijn  duim."
            infinitief.Text = "snijden"

        ElseIf lbTel4.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(114, 450)
            tb9.Size = New Size(79, 28)
            tb9.Focus()
            lb9b.Text = "  9.  Jullie  zaten  er  toen  flink  naast  met  die  oplossing."
            infinitief.Text = "zitten"

        ElseIf lbTel4.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(282, 495)
            tb10.Size = New Size(79, 28)
            tb10.Focus()
            lb10b.Text = "10.  Die  bange  kinderen  floten  gisteravond  in  het  donker."
            infinitief.Text = "fluiten"

        ElseIf lbTel4.Text = "11" Then
            ' Step 11 is laid out here before the reset block below runs in the same tick. That
            ' block clears tb1.Text but keeps this colour, place and size.
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(214, 90)
            tb1.Size = New Size(106, 28)
            tb1.Focus()
            lb1b.Text = "  11.  Die chauffeur  overtrad  zo-even meerdere verkeersregels."
            infinitief.Text = "overtreden"

        ElseIf lbTel4.Text = "12" Then
            ' Sentence 12 reuses tb2 at the second-half x 122 and width 110, after the halfway
            ' block at step 11 had parked it at 1×1.
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(122, 135)
            tb2.Size = New Size(110, 28)
            tb2.Focus()
            lb2b.Text = "  12.  Toen  besloten  de  buren  om  samen  te  werken."
            infinitief.Text = "besluiten"

        ElseIf lbTel4.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(199, 180)
            tb3.Size = New Size(106, 28)
            tb3.Focus()
            lb3b.Text = "  13.  Vorige  keer  genoten  de  bejaarden  van  dat  bezoek."
            infinitief.Text = "genieten"

        ElseIf lbTel4.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(122, 225)
            tb4.Size = New Size(108, 28)
            tb4.Focus()
            lb4b.Text = "  14.  Toen  verbond  de  dokter  de  arm  van  Johan."
            infinitief.Text = "verbinden"

        ElseIf lbTel4.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(181, 270)
            tb5.Size = New Size(130, 28)
            tb5.Focus()
            lb5b.Text = "  15.  Vorig  jaar  verzonden  mijn  ouders  dertig  wenskaarten."
            infinitief.Text = "verzenden"

        ElseIf lbTel4.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(173, 315)
            tb6.Size = New Size(110, 28)
            tb6.Focus()
            lb6b.Text = "  16.  Vannacht  overleed  de  zieke  oma  van  mijn  vriend."
            infinitief.Text = "overlijden"

        ElseIf lbTel4.Text = "17" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(225, 360)
            tb7.Size = New Size(112, 28)
            tb7.Focus()
            lb7b.Text = "  17.  Veel  kinderen  vergaten  toen  hun  leerboeken."
            infinitief.Text = "vergeten"


        ElseIf lbTel4.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(134, 405)
            tb8.Size = New Size(94, 28)
            tb8.Focus()
            lb8b.Text = "  18.  Pieter  begoot  eergisteren de klasplanten te overvloedig."
            infinitief.Text = "begieten"

        ElseIf lbTel4.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(194, 450)
            tb9.Size = New Size(104, 28)
            tb9.Focus()
            lb9b.Text = "  19.  Vanmorgen  ontsloot  de  directeur  de  gymzaal."
            infinitief.Text = "ontsluiten"

        ElseIf lbTel4.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(221, 495)
            tb10.Size = New Size(108, 28)
            tb10.Focus()
            lb10b.Text = "  20.  Mijn  vrienden  bereden  vorige  zaterdag  hun  paard."
            infinitief.Text = "berijden"
        End If


        ' This runs after the chain above, so tb1 keeps the place and size just given for sentence
        ' 11, though its text is cleared. The other boxes are shrunk to 1×1 at (3,0) instead of
        ' hidden. The chain above moves each one back when its sentence comes. The "11-" marker
        ' keeps this reset from running on a later tick.
        If lbTel4.Text = "11" Then
            lbTel4.Text = "11-"
            ' tb1 stays PaleGoldenrod, so Timer80 keeps the cursor in the sentence-11 box.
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

            ' The parked boxes also have their text cleared below, so no first-half answer shows
            ' when tb2 to tb10 return for sentences 12–20.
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
            ' pv1 and pv3 are emptied at the halfway point as well.
            pv1.Text = ""
            pv3.Text = ""
        End If

        '---------- hieronder worden alle mogelijkheden van de uitkomst van de toets weergegeven-------'

        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or _
           lbTel2.Text = "51" And Totaal = "50" And op >= "55" Or _
           lbTel3.Text = "51" And Totaal = "50" And op >= "55" Or _
           lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            ' A finished run fails when it has too many mistakes. op starts at Totaal and rises by
            ' one per mistake, so op − Totaal is the number of mistakes. With 20 items, op 23
            ' means three mistakes and fails. With 50 items the limit is op 55, which is five
            ' mistakes. The click and fill-in counters end at 21 after 20 sentences. The build
            ' counters end at 51 after 50 steps (10 sentences × 5 parts). These limits must stay
            ' equal to the picSip branches further down.
            voldoende.Text = "-"
            ' Totaal and op are Int16 values compared with text, which VB turns into numbers, so
            ' op >= "23" is a numeric test. The end sounds are set without checking aan, unlike
            ' the correction sounds in Timer100.
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"

        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "51" Or lbTel3.Text = "51" Or lbTel4.Text = "21" Then
            ' Any finished run not caught above counts as a pass. voldoende.Text is set here and
            ' not later, because the insert below reads it.
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"

        End If

        ' This must come after voldoende.Text is set, because that text is stored with the score.
        ' Nothing here moves a counter off its end value. Any tick that still finds 21 or 51
        ' reaches this call again.
        If lbTel1.Text = "21" Then
            ' tbFam goes in as the surname and tbNaam as the first name, and the Int16 Goed and
            ' Fout widen to Integer. Fout counts all wrong tries of the run, so Totaal 20 with op
            ' 22 stores 20 right and 2 wrong.
            resultaat_invoegen("1. PV VT RIJDEN EN FLUITEN -- op pv klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "51" Then
            resultaat_invoegen("2. PV VT RIJDEN EN FLUITEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "51" Then
            resultaat_invoegen("3. PV VT RIJDEN EN FLUITEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4. PV VT RIJDEN EN FLUITEN -- pv invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If


        '------------------ de resultaten van de toets ------------------
        If lbTel1.Text = "21" And Totaal = "20" And op = "20" Then
            ' For 20 sentences, no mistakes give picBlij, one or two give picFier, and three or
            ' more give picSip with the same exercise again. A pass sends the pupil to the next
            ' menu number.
            picBlij.Visible = True
            ' lbEv1 ends with a comma because lbEv2, placed under it by Timer100, shows the first
            ' name followed by " !".
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "21" Then
            ' op 21 with Totaal 20 is one mistake.
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "50" Then
            ' The 50-step sets allow more. Zero or one mistake gives picBlij, two to four give
            ' picFier, and five or more give picSip, in line with the limit of 55 above.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "51" Then
            ' In the 50-step sets one mistake still gets picBlij.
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
            ' lbTel3 is graded exactly like lbTel2; only the next menu number differs.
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
            ' This is the last exercise, so a pass ends the drill instead of naming a next menu
            ' number.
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
            ' The fail text sends the pupil back to number 4 itself.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        End If
    End Sub

End Class
