' Drives each exercise set of the form by timer. Timer100_Tick lays out the fixed panels, resets
' the form when a counter label reads "1+", sets up sentence 1 of the chosen set, plays the right
' or wrong sound, books the answer through GoedScore and FoutScore, and shows praise, which starts
' Timer2000. Timer2000_Tick clears that praise and moves one step. It loads the next sentence or
' box from the counter labels lbTel1–lbTel4 and the module's Goed, and when a counter reads 21 or
' 51 it shows the evaluation panel and stores a row through resultaat_invoegen. Timer80_Tick puts
' the cursor in the box that the background colours mark. The labels, the goedx/foutx flags and
' the module counters are the state these timers share.
Partial Public Class pv_vt_vragen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in stages that each test their own flags, so one tick can reset the form, book an
    ''' answer and show praise together. The order of the stages matters: the sound reads goedx and
    ''' foutx before the score step hides them, and praise starts Timer2000, which takes the next
    ''' step.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' These positions and sizes are set again on every tick, whatever the form's state, so
        ' panels moved elsewhere return here on the next tick.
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

        ' This runs on every tick, so while the first name is empty the cursor keeps going back to
        ' tbNaam.
        If tbNaam.Text = "" Then tbNaam.Focus()   ' om naam te laten invullen

        ' Runs only while a counter reads "1+". The set-up chain below renames it to "1" in the
        ' same tick, so this reset happens once for each menu choice or accepted name.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then 'instellingen 1 keer na start
            ' This is the start state: the sound is on (btAan and aan shown), and there is no wipe
            ' button until a wrong answer.
            mnInfo.Visible = False
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            Panel0.Visible = True
            btUitleg.Visible = True
            btVerbeter.Visible = True
            btWissen.Visible = False

            ' All three exercise panels are hidden, and the set-up below shows only the one for
            ' the chosen set.
            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            auteurspanel.Visible = False
            uitleg.Visible = False
            ' This is the default position of pv2 and pv3. Timer2000 returns to it at sentences 6,
            ' 12 and 17 of set 4.
            pv2.Location = New Point(294, 5)
            pv3.Location = New Point(208, 5)
            ' Blue verb text and LemonChiffon rows are the unanswered look of set 1. Timer2000
            ' restores the same look at sentence 11.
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
            ' tb1 alone starts PaleGoldenrod, so Timer80 finds it as the box to fill. The other
            ' nine are LemonChiffon.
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

            ' Every tb box and verb label is parked in the corner, and the 1 × 1 sizes below
            ' shrink them. They drop out of sight without a change to Visible, and the set-up code
            ' later moves each one over its verb.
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

            ' Row 1 texts (lb1, lb1a, lb1b) are not cleared here; sets 1 and 4 overwrite them in
            ' the set-up below.
            pv0.Text = ""   ' wissen
            pv1.Text = ""
            pv2.Text = ""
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
            ' LightYellow is the colour Timer80 looks for first, so all five build boxes count as
            ' open again.
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow

            ' The x controls start shown. Timer2000 hides uitgang1x at the second step, stam2x at
            ' the third and uitgang2x at the fourth.
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True

            ' Feedback from the last set must not carry over, or the praise and hint checks below
            ' would act on it in this same tick.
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

            ' The labels and the module counters are zeroed together. The labels only show the
            ' counters, while Timer2000 tests Goed, Totaal and op themselves.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' The evaluation panel and its three pictures are hidden, so a set started again after
            ' a finish begins without the previous result on screen.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        ' Sentence 1 of each set is set up here; Timer2000 loads the sentences after it. The verb
        ' labels and boxes lie over the verb in their row, at the x and width that the typing set
        ' gives the same sentence.
        If lbTel1.Text = "1+" Then
            ' Renaming "1+" to "1" stops the reset above and this set-up from running on the next
            ' tick.
            lbTel1.Text = "1"
            ' Set 1 shows mnInfo and hides the Uitleg and Verbeter buttons, which the other sets
            ' keep.
            mnInfo.Visible = True
            btUitleg.Visible = False
            btVerbeter.Visible = False
            ' The praise texts are rebuilt for each set with the first name, so with "Piet" raad1
            ' reads "Flink zo, Piet !   Doe zo voort." here and "Prima, Piet ! …" in set 2.
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Flink zo, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !   Doe zo voort."
            raad4.Text = "Klik nu juist, " & tbNaam.Text & " !"
            Panel1.Visible = True
            titel.Visible = True
            ' Rows 2–10 stay hidden until Timer2000 finds lbTel1 at 2–10.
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
            ' Set 4 puts the same verb at the same x and width, 80 px lower: lb5a at (220, 190)
            ' here and tb5 at (220, 270), both 103 wide.
            lb1a.Location = New Point(149, 10)
            lb1a.Size = New Size(70, 28)
            lb2a.Location = New Point(159, 55)
            lb2a.Size = New Size(85, 28)
            lb3a.Location = New Point(154, 100)
            lb3a.Size = New Size(85, 28)
            lb4a.Location = New Point(149, 145)
            lb4a.Size = New Size(106, 28)
            lb5a.Location = New Point(220, 190)
            lb5a.Size = New Size(103, 28)
            lb6a.Location = New Point(187, 235)
            lb6a.Size = New Size(93, 28)
            lb7a.Location = New Point(110, 280)
            lb7a.Size = New Size(56, 28)
            lb8a.Location = New Point(202, 325)
            lb8a.Size = New Size(78, 28)
            lb9a.Location = New Point(40, 370)
            lb9a.Size = New Size(66, 28)
            lb10a.Location = New Point(144, 415)
            lb10a.Size = New Size(88, 28)
            lb1a.Text = "zong"
            lb1.Text = "  1.  Gisteren  zong  die  nog  in  het  koor."

        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Knap, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."
            ' In set 2, pv1a sits 10 px right of where set 1 puts the same verb: x 159 here
            ' against 149 for lb1a, both 70 wide for "zong".
            pv1a.Location = New Point(159, 330)
            pv1a.Size = New Size(70, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "zingen"
            zin.Text = "  1.  Gisteren  zong  die  nog  in  het  koor."
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Goed gezien, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Zeer goed, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."
            pv1a.Location = New Point(60, 330)
            pv1a.Size = New Size(158, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "overwinnen"
            zin.Text = "  11.  Overwonnen  jullie  vanmorgen  jullie  watervrees ?"
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Prachtig, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Geweldig, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf de persoonsvorm nu juist."
            ' tb1 takes lb1a's x and width (149, 70), 80 px lower than the row label.
            tb1.Location = New Point(149, 90)
            tb1.Size = New Size(70, 28)
            Panel3.Visible = True
            tb1.Focus()
            lb1b.Text = "  1.  Gisteren  zong  die  nog  in  het  koor."
            infinitief.Text = "zingen"
        End If

        ' Sound goes by goedx and foutx, so it runs before the score step hides them.
        If goedx.Visible = True And aan.Visible = True Then
            ' The sound needs aan shown, which the btUit handler and the reset above set and the
            ' btAan handler clears. And evaluates both sides, and if goedx and foutx were both
            ' shown, the goed branch would win.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If
        ' fout1 is not hidden by the foutx branch below, so the wipe button stays until a right
        ' answer hides it in the goedx branch.
        If fout1.Visible = True Then btWissen.Visible = True

        'score aanpassingen
        If goedx.Visible = True Then
            ' goedx and foutx work as one-shot flags. Hiding them keeps the next tick from
            ' counting the same answer again.
            goedx.Visible = False
            fout1.Visible = False
            fout0.Visible = False
            btWissen.Visible = False
            ' GoedScore adds one to the module's Goed and returns it, and TotaalScore and OpScore
            ' read it. So with 3 right and 1 wrong, lbGoed shows 3, lbTot 3 and lbOp 4.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            ' A wrong answer hides every praise picture and text, so the praise step below finds
            ' nothing and Timer2000 is not started. The pupil must answer again.
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            ' FoutScore raises Fout, which OpScore adds to Goed, so every wrong answer raises lbOp
            ' but not lbTot.
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' A shown goed picture gives its praise and starts Timer2000, which hides it and takes the
        ' next step.
        If goed2.Visible = True Then
            ' goed2 is checked first, so when two goed pictures show at once, raad2 is the praise
            ' shown.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            ' Timer2000 switches itself off on its first tick, so each right answer gives it one
            ' step.
            Timer2000.Enabled = True
            ' The correction labels pv0–pv3 and the infinitive are emptied, so the next sentence
            ' starts without them.
            infinitief.Text = ""
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = ""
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
            pv2.Text = ""
            pv3.Text = ""
        ElseIf goed3.Visible = True Then
            raad2.Visible = True
            raad1.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            Timer2000.Enabled = True
            ' Only the goed3 branch empties infini. Timer2000's goed3 branch then gives the five
            ' build boxes their LightYellow back.
            infini.Text = ""
            infinitief.Text = ""
        End If
        If fout0.Visible = True Then
            ' This stands outside the chains above, so raad4, raad4a and raad4b show whenever
            ' fout0 is visible, alongside any other feedback. The goedx branch hides fout0 again.
            raad4.Visible = True
            raad4a.Visible = True
            raad4b.Visible = True
        End If
        If goed1.Visible = True Or goed2.Visible = True Or goed3.Visible = True Then
            ' After a right answer no tb box is PaleGoldenrod or LightSkyBlue, so Timer80 finds
            ' none until Timer2000 marks the next box.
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
            ' Not binds looser than =, so the test above reads Not (lbTel2.Text = "0"): these
            ' texts show while set 2 or 3 has a counter other than "0".
            uit1.Text = "De  cursor  knippert  in  het  vak  naast   NU.   Typ  in  dat  vak   de  ik-vorm  van het werkwoord dat je in het blauwe vak ziet."
            uit2.Text = "Als  je   het   woord   ingetikt  hebt  én  nagekeken, druk je op  de ALT-toets samen met de letter V  of  je  klikt  op  de  verbeterknop.  Als het vakje blauw wordt, is het woord verkeerd geschreven en moet je verbeteren en controleren voor je verder kunt."
            uit3.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter   G   of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit4.Text = "Als  het  woord juist  is,  verschijnt  het  volgende vakje.  Typ daarin de ik-vorm van TOEN, daarna die vorm nog eens en de uitgang van  de  persoonsvorm.   Kijk  voor  die  persoonsvorm  naar de zin.  Als er niets bij moet, kies je /.   Kijk bovenaan naar de voorbeelden. "
            uit5.Text = "Als  je  de persoonsvorm correct in de zin hebt ingevuld, verschijnt er na enkele seconden een nieuwe zin. Denk aan de hoofdletter als de zin begint met het in te vullen woord."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets  te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        ElseIf Not lbTel4.Text = "0" Then
            ' Reached only while lbTel2 and lbTel3 both read "0", so sets 2 and 3 win when
            ' counters disagree. In set 1 all three read "0" and neither help text is written.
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
        ' Timer80 is one-shot: the handlers that move focus away switch it on, and it switches
        ' itself off.
        Timer80.Enabled = False
        ' Each of the four chains may call Focus, and the last call in the method wins. This is
        ' why the LightYellow boxes come first and the blue tb boxes last.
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
        ' PaleGoldenrod is the colour Timer2000 gives the active box of set 4, and only one tb box
        ' holds it at a time after a right answer.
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
        ' A blue build box is checked after the tb boxes, so a wrong stem or ending keeps the
        ' cursor even when an open box is waiting.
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
        ' A blue tb box is checked last and so outranks every other box.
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
    ''' This advances every exercise one step after feedback. The labels lbTel1–lbTel4 hold the
    ''' position as text, and a "-" suffix marks a value whose set-up has already run. The timer is
    ''' switched off first, so each start gives one tick.
    ''' </summary>
    Private Sub Timer2000_Tick(sender As Object, e As EventArgs) Handles Timer2000.Tick
        Timer2000.Enabled = False
        ' goed2 is checked before goed1 and goed3, so each tick clears only one feedback pair.
        If goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed1.Visible = True Then
            ' goed1 and goed2 each clear their own praise text, so the raad label shown by
            ' Timer100 for that picture goes too.
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed3.Visible = True Then
            ' goed3 shares raad2 with goed2, so either picture hides the same text.
            goed3.Visible = False
            raad2.Visible = False

            ' After goed3, the five answer boxes get their LightYellow background back.
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If

        ' This runs before the sentence chain below, and the order matters. It renames "11" to
        ' "11-", so the same tick then matches the "11-" branch and puts sentence 11 into row 1.
        ' The suffix also keeps this reset from running a second time.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "11-"
            ' Timer100's reset runs only on "1+", so sentence 11 needs its own reset of the row
            ' look set 1 started with.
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

            ' Rows answered in sentences 1–10 lose their mark here, so the second half starts
            ' unmarked.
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

            ' Each verb label is moved onto the verb of sentences 11–20 and sized to that word.
            ' Rows are 45 px apart from y 10, so row n sits at 10 + 45 × (n − 1); row 10 lands at
            ' 415.
            lb1a.Location = New Point(50, 10)
            lb1a.Size = New Size(158, 28)
            lb2a.Location = New Point(164, 55)
            lb2a.Size = New Size(115, 28)
            lb3a.Location = New Point(187, 100)
            lb3a.Size = New Size(95, 28)
            lb4a.Location = New Point(200, 145)
            lb4a.Size = New Size(115, 28)
            lb5a.Location = New Point(145, 190)
            lb5a.Size = New Size(136, 28)
            lb6a.Location = New Point(193, 235)
            lb6a.Size = New Size(131, 28)
            lb7a.Location = New Point(122, 280)
            lb7a.Size = New Size(110, 28)
            lb8a.Location = New Point(238, 325)
            lb8a.Size = New Size(112, 28)
            lb9a.Location = New Point(195, 370)
            lb9a.Size = New Size(120, 28)
            lb10a.Location = New Point(54, 415)
            lb10a.Size = New Size(110, 28)


            ' Row 1 stays visible because sentence 11 reuses lb1 and lb1a. Rows 2–10 stay hidden
            ' and empty until their counter value comes up.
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
        ' Values 2–10 reveal row n. Values 12–20 reuse rows 2–10, with row = value − 10, so
        ' sentence 14 goes into lb4.
        If lbTel1.Text = "2" Then
            ' This branch has no "-" suffix, so each tick at the same value shows the row again,
            ' and the texts and visibility do not change.
            lb2a.Visible = True
            lb2.Visible = True

            lb2.Text = "  2.  Verbaasd  keken  de kinderen toen naar de goochelaar."
            lb2a.Text = "keken"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True

            lb3.Text = "  3.  Die  man  zwierf  vorige  week  door  de  stad."
            lb3a.Text = "zwierf"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True

            lb4.Text = "  4.  Gisteren  wierpen  de  vissers  hun  hengel  uit."
            lb4a.Text = "wierpen"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True

            lb5.Text = "  5.  Vorige  zondag  wonnen  wij  de voetbalwedstrijd."
            lb5a.Text = "wonnen"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True

            lb6.Text = "  6.  De  kleuters  bleven  eergisteren  lang  spelen."
            lb6a.Text = "bleven"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True

            lb7.Text = "  7.  Toen  gaf  de  gangster  de  bankdirecteur  een  fikse tik."
            lb7a.Text = "gaf"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True

            lb8.Text = "  8.  Verleden jaar  vroeg  Jan een goochelboek aan de sint."
            lb8a.Text = "vroeg"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True

            lb9.Text = "  9.  Trof  zijn  pijl  vorige  keer  doel ?"
            ' The verb opens the sentence, so the right answer is written with a capital.
            lb9a.Text = "Trof"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True

            lb10.Text = "10.  Plechtig  traden  Sint  en  Piet  toen  binnen."
            lb10a.Text = "traden"
        ElseIf lbTel1.Text = "11-" Then
            ' With lbTel1 at "11-", every later tick that reaches this chain writes sentence 11
            ' into row 1 again, which leaves the row as it was.
            lb1.Text = "  11.  Overwonnen  jullie  vanmorgen  jullie  watervrees ?"
            lb1a.Text = "Overwonnen"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Visible = True
            lb2.Visible = True

            lb2.Text = "  12.  Gisteren   versprak  ik  mij  voortdurend  in  de  klas."
            lb2a.Text = "versprak"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True

            lb3.Text = "  13.  Daarstraks  begoot  hij  de  bloemen  overvloedig."
            lb3a.Text = "begoot"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True

            lb4.Text = "  14.  De  kleuters  verkozen  gisteren  Wendy  als lentefee."
            lb4a.Text = "verkozen"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True

            lb5.Text = "  15.  Zojuist  verdwenen  twee  tennisballen  in  de  struiken."
            lb5a.Text = "verdwenen"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True

            lb6.Text = "  16.  Vanmorgen  vertrokken  de  zesdeklassers  naar  zee."
            lb6a.Text = "vertrokken"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True

            lb7.Text = "  17.  Toen  begreep  Els  er  niets  meer  van."
            lb7a.Text = "begreep"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True

            lb8.Text = "  18.  Hoeveel huizen  begaven  het bij de vorige aardbeving?"
            lb8a.Text = "begaven"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True

            lb9.Text = "  19.  Kleine  Dirk  verschool  zich  toen  achter  zijn  mama."
            lb9a.Text = "verschool"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True

            lb10.Text = "  20.  Bewoog  het  slachtoffer  zo-even  nog ?"
            lb10a.Text = "Bewoog"
        End If


        ' This compares text, not numbers. lbTel2.Text > "1" holds for any text that sorts after
        ' "1", such as "2", "10" or "6-". And binds tighter than Or, so each Text/Goed pair is
        ' tested as a unit. This test comes first, so while Goed is a multiple of 5 from 5 to 50
        ' it wins over the step branches below.
        If lbTel2.Text > "1" And Goed = "5" Or lbTel2.Text > "1" And Goed = "10" Or lbTel2.Text > "1" And _
            Goed = "15" Or lbTel2.Text > "1" And Goed = "20" Or lbTel2.Text > "1" And Goed = "25" Or _
            lbTel2.Text > "1" And Goed = "30" Or lbTel2.Text > "1" And Goed = "35" Or lbTel2.Text > "1" And _
            Goed = "40" Or lbTel2.Text > "1" And Goed = "45" Or lbTel2.Text > "1" And Goed = "50" Then
            ' This starts a new sentence. It empties the build boxes and the answer box and shows
            ' the three x controls again, which the step branches below hide one by one, leaving
            ' stam1a to fill first.
            stam1a.Focus()
            ' Goed = "5" is a numeric test: the text is turned into a number before comparing.
            ' stam1a is not emptied here; only the sentence loads below empty it.
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            ' All three x controls show again, so the step branches can hide them one per step for
            ' the new sentence.
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True

        ElseIf lbTel2.Text = "2" Or lbTel2.Text = "7" Or lbTel2.Text = "12" Or _
                lbTel2.Text = "17" Or lbTel2.Text = "22" Or lbTel2.Text = "27" Or _
                lbTel2.Text = "32" Or lbTel2.Text = "37" Or lbTel2.Text = "42" Or _
                lbTel2.Text = "47" Then
            ' Each sentence takes five counter steps. Values 2, 7, 12 … open uitgang1a; 3, 8 …
            ' open stam2a; 4, 9 … open uitgang2a; 5, 10 … open pv1a. Counter 7 is thus the second
            ' step of the second sentence.
            uitgang1x.Visible = False
            ' The second step of every sentence opens the first ending box, so "2", "7" … "47" all
            ' land here.
            uitgang1a.Focus()

        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "8" Or lbTel2.Text = "13" Or _
                lbTel2.Text = "18" Or lbTel2.Text = "23" Or lbTel2.Text = "28" Or _
                lbTel2.Text = "33" Or lbTel2.Text = "38" Or lbTel2.Text = "43" Or _
                lbTel2.Text = "48" Then
            stam2x.Visible = False
            stam2a.Focus()

        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "9" Or lbTel2.Text = "14" Or _
                lbTel2.Text = "19" Or lbTel2.Text = "24" Or lbTel2.Text = "29" Or _
                lbTel2.Text = "34" Or lbTel2.Text = "39" Or lbTel2.Text = "44" Or _
                lbTel2.Text = "49" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()

        ElseIf lbTel2.Text = "5" Or lbTel2.Text = "10" Or lbTel2.Text = "15" Or _
            lbTel2.Text = "20" Or lbTel2.Text = "25" Or lbTel2.Text = "30" Or _
            lbTel2.Text = "35" Or lbTel2.Text = "40" Or lbTel2.Text = "45" Or _
            lbTel2.Text = "50" Then
            ' On the fifth step the whole finite verb is typed, after both stems and endings.
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' Counter values 6, 11, … 46 load sentences 2–10 into zin. The rule is sentence = (value −
        ' 1) / 5 + 1, so 21 loads sentence 5. The "-" suffix stops later ticks from loading again
        ' and emptying stam1a a second time.
        If lbTel2.Text = "6" Then
            lbTel2.Text = "6-"
            ' pv1a is laid over the verb in zin at y 330 and sized to that word, for example 56 px
            ' wide for "gaf" and 131 px for "vertrokken".
            pv1a.Location = New Point(169, 330)
            pv1a.Size = New Size(85, 28)
            infini.Text = "kijken"
            zin.Text = "  2.  Verbaasd  keken  de kinderen toen naar de goochelaar."
            ' stam1a is emptied last. A new sentence starts with an empty stem box even though the
            ' Goed branch above left it filled.
            stam1a.Text = ""
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "11-"
            pv1a.Location = New Point(164, 330)
            pv1a.Size = New Size(85, 28)
            infini.Text = "zwerven"
            zin.Text = "  3.  Die  man  zwierf  vorige  week  door  de  stad."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "16-"
            pv1a.Location = New Point(159, 330)
            pv1a.Size = New Size(106, 28)
            infini.Text = "werpen"
            zin.Text = "  4.  Gisteren  wierpen  de  vissers  hun  hengel  uit."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "21-"
            pv1a.Location = New Point(230, 330)
            pv1a.Size = New Size(103, 28)
            infini.Text = "winnen"
            zin.Text = "  5.  Vorige  zondag  wonnen  wij  de voetbalwedstrijd."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "26-"
            pv1a.Location = New Point(197, 330)
            pv1a.Size = New Size(93, 28)
            infini.Text = "blijven"
            zin.Text = "  6.  De  kleuters  bleven  eergisteren  lang  spelen."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "31-"
            pv1a.Location = New Point(120, 330)
            pv1a.Size = New Size(56, 28)
            infini.Text = "geven"
            zin.Text = "  7.  Toen  gaf  de  gangster  de  bankdirecteur  een  fikse tik."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "36-"
            pv1a.Location = New Point(212, 330)
            pv1a.Size = New Size(78, 28)
            infini.Text = "vragen"
            zin.Text = "  8.  Verleden jaar  vroeg  Jan een goochelboek aan de sint."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "41-"
            pv1a.Location = New Point(50, 330)
            pv1a.Size = New Size(66, 28)
            infini.Text = "treffen"
            zin.Text = "  9.  Trof  zijn  pijl  vorige  keer  doel ?"
            stam1a.Text = ""
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "46-"
            pv1a.Location = New Point(154, 330)
            pv1a.Size = New Size(88, 28)
            infini.Text = "treden"
            zin.Text = "10.  Plechtig  traden  Sint  en  Piet  toen  binnen."
            stam1a.Text = ""
        End If


        ' This is the same five-step cycle as lbTel2, applied to sentences 11–20.
        If lbTel3.Text > "1" And Goed = "5" Or lbTel3.Text > "1" And Goed = "10" Or lbTel3.Text > "1" And _
            Goed = "15" Or lbTel3.Text > "1" And Goed = "20" Or lbTel3.Text > "1" And Goed = "25" Or _
            lbTel3.Text > "1" And Goed = "30" Or lbTel3.Text > "1" And Goed = "35" Or lbTel3.Text > "1" And _
            Goed = "40" Or lbTel3.Text > "1" And Goed = "45" Or lbTel3.Text > "1" And Goed = "50" Then
            ' Timer100 sets up sentence 11 itself, so the first load in set 3 is sentence 12, at
            ' counter 6.
            stam1a.Focus()
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True

        ElseIf lbTel3.Text = "2" Or lbTel3.Text = "7" Or lbTel3.Text = "12" Or _
                lbTel3.Text = "17" Or lbTel3.Text = "22" Or lbTel3.Text = "27" Or _
                lbTel3.Text = "32" Or lbTel3.Text = "37" Or lbTel3.Text = "42" Or _
                lbTel3.Text = "47" Then
            uitgang1x.Visible = False
            uitgang1a.Focus()

        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "8" Or lbTel3.Text = "13" Or _
                lbTel3.Text = "18" Or lbTel3.Text = "23" Or lbTel3.Text = "28" Or _
                lbTel3.Text = "33" Or lbTel3.Text = "38" Or lbTel3.Text = "43" Or _
                lbTel3.Text = "48" Then
            stam2x.Visible = False
            stam2a.Focus()

        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "9" Or lbTel3.Text = "14" Or _
                lbTel3.Text = "19" Or lbTel3.Text = "24" Or lbTel3.Text = "29" Or _
                lbTel3.Text = "34" Or lbTel3.Text = "39" Or lbTel3.Text = "44" Or _
                lbTel3.Text = "49" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()

        ElseIf lbTel3.Text = "5" Or lbTel3.Text = "10" Or lbTel3.Text = "15" Or _
            lbTel3.Text = "20" Or lbTel3.Text = "25" Or lbTel3.Text = "30" Or _
            lbTel3.Text = "35" Or lbTel3.Text = "40" Or lbTel3.Text = "45" Or _
            lbTel3.Text = "50" Then
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' Here 6 loads sentence 12 and 46 loads sentence 20, so sentence = (value − 1) / 5 + 11.
        ' Each load follows the five steps of the sentence before it.
        If lbTel3.Text = "6" Then
            lbTel3.Text = "6-"
            ' pv1a again sits 10 px right of the Panel1 verb: x 174 against 164 for lb2a, both 115
            ' wide.
            pv1a.Location = New Point(174, 330)
            pv1a.Size = New Size(115, 28)
            infini.Text = "verspreken"
            zin.Text = "  12.  Gisteren   versprak  ik  mij  voortdurend  in  de  klas."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "11-"
            pv1a.Location = New Point(197, 330)
            pv1a.Size = New Size(95, 28)
            infini.Text = "begieten"
            zin.Text = "  13.  Daarstraks  begoot  hij  de  bloemen  overvloedig."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "16-"
            pv1a.Location = New Point(210, 330)
            pv1a.Size = New Size(115, 28)
            infini.Text = "verkiezen"
            zin.Text = "  14.  De  kleuters  verkozen  gisteren  Wendy  als lentefee."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "21-"
            pv1a.Location = New Point(155, 330)
            pv1a.Size = New Size(136, 28)
            infini.Text = "verdwijnen"
            zin.Text = "  15.  Zojuist  verdwenen  twee  tennisballen  in  de  struiken."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "26-"
            pv1a.Location = New Point(203, 330)
            pv1a.Size = New Size(131, 28)
            infini.Text = "vertrekken"
            zin.Text = "  16.  Vanmorgen  vertrokken  de  zesdeklassers  naar  zee."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "31-"
            pv1a.Location = New Point(132, 330)
            pv1a.Size = New Size(110, 28)
            infini.Text = "begrijpen"
            zin.Text = "  17.  Toen  begreep  Els  er  niets  meer  van."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "36-"
            pv1a.Location = New Point(248, 330)
            pv1a.Size = New Size(112, 28)
            infini.Text = "begeven"
            zin.Text = "  18.  Hoeveel huizen  begaven  het bij de vorige aardbeving?"
            stam1a.Text = ""
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "41-"
            pv1a.Location = New Point(205, 330)
            pv1a.Size = New Size(120, 28)
            infini.Text = "verschuilen"
            zin.Text = "  19.  Kleine  Dirk  verschool  zich  toen  achter  zijn  mama."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "46-"
            pv1a.Location = New Point(64, 330)
            pv1a.Size = New Size(110, 28)
            infini.Text = "bewegen"
            zin.Text = "  20.  Bewoog  het  slachtoffer  zo-even  nog ?"
            stam1a.Text = ""
        End If

        ' Values 2–10 open box n for sentences 2–10. Values 12–20 reopen boxes 2–10 for sentences
        ' 12–20, with box = value − 10. Rows are 45 px apart from y 90, so box 10 sits at 90 + 45
        ' × 9 = 495.
        If lbTel4.Text = "2" Then
            ' Timer100 made every tb box LemonChiffon on the right answer, so tb2 becomes the only
            ' PaleGoldenrod box, and Timer80 focuses it.
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(159, 135)
            tb2.Size = New Size(85, 28)
            tb2.Focus()
            lb2b.Text = "  2.  Verbaasd  keken  de  kinderen  toen  naar  de  goochelaar."
            infinitief.Text = "kijken"

        ElseIf lbTel4.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(154, 180)
            tb3.Size = New Size(85, 28)
            tb3.Focus()
            lb3b.Text = "  3.  Die  man  zwierf  vorige  week  door  de  stad."
            infinitief.Text = "zwerven"

        ElseIf lbTel4.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(149, 225)
            tb4.Size = New Size(106, 28)
            tb4.Focus()
            lb4b.Text = "  4.  Gisteren  wierpen  de  vissers  hun  hengel  uit."
            infinitief.Text = "werpen"

        ElseIf lbTel4.Text = "5" Then
            ' pv2 and pv3 switch between two position pairs at sentences 5, 6, 11, 12, 16 and 17.
            ' The pair set here stays in place for the following sentences until the next switch.
            pv2.Location = New Point(208, 5)
            pv3.Location = New Point(232, 5)
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(220, 270)
            tb5.Size = New Size(103, 28)
            tb5.Focus()
            lb5b.Text = "  5.  Vorige  zondag  wonnen  wij  de voetbalwedstrijd."
            infinitief.Text = "winnen"

        ElseIf lbTel4.Text = "6" Then
            ' Back to the default pv2/pv3 pair that Timer100's reset uses.
            pv2.Location = New Point(294, 5)
            pv3.Location = New Point(208, 5)
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(187, 315)
            tb6.Size = New Size(93, 28)
            tb6.Focus()
            lb6b.Text = "  6.  De  kleuters  bleven  eergisteren  lang  spelen."
            infinitief.Text = "blijven"

        ElseIf lbTel4.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(110, 360)
            tb7.Size = New Size(56, 28)
            tb7.Focus()
            lb7b.Text = "  7.  Toen  gaf  de  gangster  de  bankdirecteur  een  fikse tik."
            infinitief.Text = "geven"

        ElseIf lbTel4.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(202, 405)
            tb8.Size = New Size(78, 28)
            tb8.Focus()
            lb8b.Text = "  8.  Verleden jaar  vroeg  Jan een goochelboek aan de sint."
            infinitief.Text = "vragen"

        ElseIf lbTel4.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(40, 450)
            tb9.Size = New Size(66, 28)
            tb9.Focus()
            lb9b.Text = "  9.  Trof  zijn  pijl  vorige  keer  doel ?"
            infinitief.Text = "Treffen"

        ElseIf lbTel4.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(144, 495)
            tb10.Size = New Size(88, 28)
            tb10.Focus()
            lb10b.Text = "10.  Plechtig  traden  Sint  en  Piet  toen  binnen."
            infinitief.Text = "treden"

        ElseIf lbTel4.Text = "11" Then
            pv2.Location = New Point(208, 5)
            pv3.Location = New Point(232, 5)
            ' tb1 is marked here for sentence 11 and again in the clear-out below. The same tick
            ' leaves it PaleGoldenrod and empty.
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(50, 90)
            tb1.Size = New Size(158, 28)
            tb1.Focus()
            lb1b.Text = "  11.  Overwonnen  jullie  vanmorgen  jullie  watervrees ?"
            infinitief.Text = "overwinnen"

        ElseIf lbTel4.Text = "12" Then
            pv2.Location = New Point(294, 5)
            pv3.Location = New Point(208, 5)
            tb2.BackColor = Color.PaleGoldenrod
            ' Sentence 12 reuses tb2 with a new x and width, 164 and 115, where sentence 2 had 159
            ' and 85.
            tb2.Location = New Point(164, 135)
            tb2.Size = New Size(115, 28)
            tb2.Focus()
            lb2b.Text = "  12.  Gisteren   versprak  ik  mij  voortdurend  in  de  klas."
            infinitief.Text = "verspreken"

        ElseIf lbTel4.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(187, 180)
            tb3.Size = New Size(95, 28)
            tb3.Focus()
            lb3b.Text = "  13.  Daarstraks  begoot  hij  de  bloemen  overvloedig."
            infinitief.Text = "begieten"

        ElseIf lbTel4.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(200, 225)
            tb4.Size = New Size(115, 28)
            tb4.Focus()
            lb4b.Text = "  14.  De  kleuters  verkozen  gisteren  Wendy  als lentefee."
            infinitief.Text = "verkiezen"

        ElseIf lbTel4.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(145, 270)
            tb5.Size = New Size(136, 28)
            tb5.Focus()
            lb5b.Text = "  15.  Zojuist  verdwenen  twee  tennisballen  in  de  struiken."
            infinitief.Text = "verdwijnen"

        ElseIf lbTel4.Text = "16" Then
            pv2.Location = New Point(208, 5)
            pv3.Location = New Point(232, 5)
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(193, 315)
            tb6.Size = New Size(131, 28)
            tb6.Focus()
            lb6b.Text = "  16.  Vanmorgen  vertrokken  de  zesdeklassers  naar  zee."
            infinitief.Text = "vertrekken"

        ElseIf lbTel4.Text = "17" Then
            pv2.Location = New Point(294, 5)
            pv3.Location = New Point(208, 5)
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(122, 360)
            tb7.Size = New Size(110, 28)
            tb7.Focus()
            lb7b.Text = "  17.  Toen  begreep  Els  er  niets  meer  van."
            infinitief.Text = "begrijpen"

        ElseIf lbTel4.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(243, 405)
            tb8.Size = New Size(112, 28)
            tb8.Focus()
            lb8b.Text = "  18.  Hoeveel  huizen  begaven  het bij de vorige aardbeving ?"
            infinitief.Text = "begeven"

        ElseIf lbTel4.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(195, 450)
            tb9.Size = New Size(120, 28)
            tb9.Focus()
            lb9b.Text = "  19.  Kleine  Dirk  verschool  zich  toen  achter  zijn  mama."
            infinitief.Text = "verschuilen"

        ElseIf lbTel4.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(54, 495)
            tb10.Size = New Size(110, 28)
            tb10.Focus()
            lb10b.Text = "  20.  Bewoog  het  slachtoffer  zo-even  nog ?"
            infinitief.Text = "bewegen"
        End If


        ' This runs after the chain above, which still needs the plain "11" to set up tb1 for
        ' sentence 11. Renaming to "11-" makes this clear-out run once. It empties every box, tb1
        ' included, and parks tb2–tb10 at 1 × 1 in the corner, so the second half starts with
        ' those nine boxes out of sight without touching Visible.
        If lbTel4.Text = "11" Then
            lbTel4.Text = "11-"
            ' tb1 keeps the active colour while the other nine drop back to LemonChiffon, so
            ' Timer80 has a single box to choose.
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
            ' The parked boxes sit at (3, 0), not at the (5, 5) used by Timer100's reset, and are
            ' 1 × 1 in both.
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
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
        End If

        'EVALUATIEPANEEL
        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or _
            lbTel2.Text = "51" And Totaal = "50" And op >= "55" Or _
            lbTel3.Text = "51" And Totaal = "50" And op >= "55" Or _
            lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then

            ' A set fails when op reaches Totaal + 3 for the 20-sentence sets, or Totaal + 5 for
            ' the 50-step sets. That means three or more errors, or five or more, as the messages
            ' below count them. A fail sets voldoende to "-".
            voldoende.Text = "-"
            ' op >= "23" is numeric as well: the text becomes 23, so op 100 passes the test, where
            ' a text comparison would not.
            evaluatiepanel.Visible = True
            ' On the Windows Media Player control, assigning URL starts playback when autoStart is
            ' on, which is its default.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or _
            lbTel2.Text = "51" Or _
            lbTel3.Text = "51" Or _
            lbTel4.Text = "21" Then
            ' Any finished set that misses the fail test counts as passed with "+", including a
            ' finish where Totaal differs from 20 or 50.
            voldoende.Text = "+"
            ' Clap.wav plays for a pass and logoff.wav for a fail.
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' This must follow the panel block, which sets voldoende.Text. The stored result takes
        ' that "+" or "-" along with Goed and Fout for the pupil named in tbFam and tbNaam.
        If lbTel1.Text = "21" Then
            ' The family name goes in as achternaam and the first name as voornaam, matching
            ' resultaat_invoegen's order. A row is written on each Timer2000 tick that finds the
            ' counter at its end value.
            resultaat_invoegen("1. PV VT VRAGEN -- op pv klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "51" Then
            resultaat_invoegen("2. PV VT VRAGEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "51" Then
            resultaat_invoegen("3. PV VT VRAGEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4. PV VT VRAGEN -- pv invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' The mood follows op − Totaal, the error count; for example, op 22 with Totaal 20 shows
        ' "Twee fouten". Sets 1 and 4 allow up to two errors, and sets 2 and 3 up to four. With
        ' one error, sets 2 and 3 still show picBlij, while sets 1 and 4 show picFier.
        If lbTel1.Text = "21" And Totaal = "20" And op = "20" Then
            ' Every branch of this chain needs Totaal at exactly 20 or 50. A finish with any other
            ' Totaal shows no picture and leaves lbEv1 and lbEv3 as they were.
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
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' After too many errors the pupil is sent back to the same menu number. A pass points
            ' to the next set, and set 4 ends with "Je mag stoppen."
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "50" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "51" Then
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
            ' Set 4 is the last set, so every outcome but a fail ends with "Je mag stoppen."
            ' instead of a menu number.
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
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        End If
    End Sub
End Class
