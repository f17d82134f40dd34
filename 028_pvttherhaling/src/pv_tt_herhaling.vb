' Runs an exercise on the persoonsvorm (finite verb) of Dutch sentences as a polling loop in
' Timer100's tick handler: other code signals by changing label texts and control visibility, and
' each tick reads those signals and updates layout, messages and scores. A counter lbTel1–lbTel7
' reading "1+" requests a new exercise; the tick resets the shared controls and the fields Goed,
' Fout, Totaal and op, sets up one of seven variants, and marks the counter "1" so setup runs
' once. The hidden flags goedx and foutx report a right or wrong answer: the tick picks a sound,
' clears the flag and refreshes the score labels. goed1–goed3 and fout0 then decide which feedback
' messages show, and the help texts uit1–uit7 follow which counters are not "0".
Partial Public Class pv_tt_herhaling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every tick re-applies fixed positions and sizes, so a move or resize of these panels and
    ''' labels made elsewhere lasts only until the next tick. The rest of the handler reads signal
    ''' controls in a fixed order, and that order decides which of several simultaneous signals
    ''' wins.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)

        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' The three lbEv labels share one column at X 599; lbEv2 starts at Y 302, exactly where
        ' lbEv1 (Y 2, height 300) ends.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)

        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        ' Focus is pulled back to tbNaam on each tick while it is empty. The name is spliced into
        ' the raad messages, so an empty name would leave them reading e.g. "Flink zo,  !".
        If tbNaam.Text = "" Then
            tbNaam.Focus()
        End If

        ' A counter reading "1+" is the request for a new exercise. This block first returns every
        ' shared control to a neutral state (panels and messages hidden, texts blank, scores
        ' zero), so the setup branches below start from the same baseline whichever exercise ran
        ' before.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Then
            mnInfo.Visible = False

            ' Shows btAan and aan and hides btUit and uit; the sound check further down only sets
            ' a file while aan is visible, so each new exercise starts with sound selection
            ' active.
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

            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)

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

            ' tb1 gets PaleGoldenrod while tb2–tb10 get LemonChiffon; the goed1/goed2 handling
            ' below sets all ten back to LemonChiffon.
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

            ' All input boxes and answer labels are stacked in one corner and shrunk to 1×1 pixel,
            ' so they are effectively hidden until a setup branch gives specific ones a real
            ' position and size.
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

            pv1.Text = ""
            pv2.Text = ""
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
            uitgang1a.Text = ""
            pv1a.Text = ""
            stam1a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow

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
            ' Both the score labels and the fields Goed, Fout, Totaal and op are zeroed, so label
            ' text and fields agree at the start of each exercise.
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

        ' Only the first counter in order 1..7 that reads "1+" is handled, and it is set to "1" so
        ' its setup runs once. If two counters read "1+" together, the later one keeps "1+" and is
        ' handled on a following tick, after the reset block has run again. Variants 1 and 2 use
        ' Panel1 with ten sentence rows, 3–5 use Panel2, and 6 and 7 use Panel3.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            mnInfo.Visible = True
            btUitleg.Visible = False
            btVerbeter.Visible = False
            ' The raad texts embed tbNaam.Text as it is on this tick; a name changed later only
            ' appears after the next setup.
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Flink zo, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !   Doe zo voort."
            raad4.Text = "Klik nu juist, " & tbNaam.Text & " !"

            Panel1.Visible = True
            titel.Visible = True
            ' Only row 1 is visible at start; rows 2–10 and their answer labels stay hidden here.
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

            ' Each row's answer label sits 45 pixels below the previous one, Y = 10 + 45 × (row −
            ' 1), so row 10 lands at 415; X and width differ per row. For sentence 1 the label
            ' holding "werkt" is placed at X 148 with width 81.
            lb1a.Location = New Point(148, 10)
            lb1a.Size = New Size(81, 28)
            lb2a.Location = New Point(110, 55)
            lb2a.Size = New Size(72, 28)
            lb3a.Location = New Point(227, 100)
            lb3a.Size = New Size(80, 28)
            lb4a.Location = New Point(204, 145)
            lb4a.Size = New Size(79, 28)
            lb5a.Location = New Point(185, 190)
            lb5a.Size = New Size(60, 28)
            lb6a.Location = New Point(111, 235)
            lb6a.Size = New Size(70, 28)
            lb7a.Location = New Point(41, 280)
            lb7a.Size = New Size(72, 28)
            lb8a.Location = New Point(266, 325)
            lb8a.Size = New Size(65, 28)
            lb9a.Location = New Point(155, 370)
            lb9a.Size = New Size(81, 28)
            lb10a.Location = New Point(151, 415)
            lb10a.Size = New Size(93, 28)

            lb1a.Text = "werkt"
            lb1.Text = "  1.  Vandaag  werkt  vader  in  de  tuin."

        ElseIf lbTel2.Text = "1+" Then
            ' Same row layout as variant 1 with other X positions and widths for the answer
            ' labels; sentence 1 here uses "openen".
            lbTel2.Text = "1"
            btUitleg.Visible = False
            btVerbeter.Visible = False
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Knap, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Mooi, " & tbNaam.Text & " !   Doe zo voort."
            raad4.Text = "Klik nu juist, " & tbNaam.Text & " !"

            Panel1.Visible = True
            titel.Visible = True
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

            lb1a.Location = New Point(87, 10)
            lb1a.Size = New Size(105, 28)
            lb2a.Location = New Point(142, 55)
            lb2a.Size = New Size(110, 28)
            lb3a.Location = New Point(43, 100)
            lb3a.Size = New Size(110, 28)
            lb4a.Location = New Point(43, 145)
            lb4a.Size = New Size(115, 28)
            lb5a.Location = New Point(37, 190)
            lb5a.Size = New Size(72, 28)
            lb6a.Location = New Point(202, 235)
            lb6a.Size = New Size(95, 28)
            lb7a.Location = New Point(97, 280)
            lb7a.Size = New Size(105, 28)
            lb8a.Location = New Point(265, 325)
            lb8a.Size = New Size(70, 28)
            lb9a.Location = New Point(43, 370)
            lb9a.Size = New Size(68, 28)
            lb10a.Location = New Point(167, 415)
            lb10a.Size = New Size(100, 28)

            lb1a.Text = "openen"
            lb1.Text = "  1.  Blij  openen  we  de  deur  voor  de  sint."

        ElseIf lbTel3.Text = "1+" Then
            ' Variants 3–5 show Panel2 and put the cursor in stam1a; they differ only in the verb
            ' in infini, the sentence in zin, and where pv1a sits. The reset above already blanked
            ' stam1a, uitgang1a and pv1a.
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Bravo, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."

            ' pv1a is placed and sized per sentence, e.g. X 161 width 81 here for "werkt" versus X
            ' 51 width 95 for "Bederf" in variant 4.
            pv1a.Location = New Point(161, 330)
            pv1a.Size = New Size(81, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "werken"
            zin.Text = "  1.  Vandaag  werkt  vader  in  de  tuin."

        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Proficiat, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."

            pv1a.Location = New Point(51, 330)
            pv1a.Size = New Size(95, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "bederven"
            zin.Text = "  1.  Bederf  je  zo  zijn  eetlust  niet ?"

        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Goed gezien, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Zeer goed, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."

            pv1a.Location = New Point(48, 330)
            pv1a.Size = New Size(120, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "omhelzen"
            zin.Text = "  1.  Omhelst  de  kleuter  zijn  lieve  oma ?"

        ElseIf lbTel6.Text = "1+" Then
            ' Variants 6 and 7 show Panel3 with the single input box tb1 placed over the sentence
            ' in lb1b and the infinitive in infinitief; tb1 gets focus for typing.
            lbTel6.Text = "1"
            Panel3.Visible = True
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Uitstekend, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf de persoonsvorm nu juist."

            tb1.Location = New Point(151, 90)
            tb1.Size = New Size(81, 28)
            tb1.Focus()
            lb1b.Text = "  1.  Vandaag  werkt  vader  in  de  tuin."
            infinitief.Text = "werken"
            pv1.Text = ""
            pv2.Text = ""

        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            Panel3.Visible = True
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Fantastisch, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Formidabel, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf de persoonsvorm nu juist."

            tb1.Location = New Point(90, 90)
            tb1.Size = New Size(105, 28)
            tb1.Focus()
            lb1b.Text = "  1.  Blij  openen  we  de  deur  voor  de  sint."
            infinitief.Text = "openen"
            pv1.Text = ""
            pv2.Text = ""
        End If

        ' The sound is chosen before the goedx/foutx flags are cleared below; moving this after
        ' that block would find both flags hidden and never set a file. goedx takes precedence if
        ' both are visible.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If

        ' Runs before the goedx block, so on a tick where a correct answer arrives btWissen is
        ' hidden again even while fout1 is visible.
        If fout1.Visible = True Then
            btWissen.Visible = True
        End If

        ' goedx and foutx act as one-shot signals: hiding them here means each signal updates the
        ' score labels on one tick only. The labels take the return values of GoedScore or
        ' FoutScore together with TotaalScore and OpScore, converted with CStr.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            fout0.Visible = False
            btWissen.Visible = False

            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False

            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If

        ' goed2 is tested before goed1, so if both are visible raad2 is the message shown. Each
        ' praise case starts Timer2000 and clears infinitief; goed1 and goed2 also blank pv1–pv3,
        ' while goed3 blanks infini instead and leaves the pv texts alone.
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
            infini.Text = ""
            infinitief.Text = ""
        End If

        ' raad4, raad4a and raad4b are shown here but not hidden by this block; they disappear
        ' through the praise branches above or the reset.
        If fout0.Visible = True Then
            raad4.Visible = True
            raad4a.Visible = True
            raad4b.Visible = True
        End If

        ' Restores LemonChiffon on all ten input boxes, undoing the PaleGoldenrod that tb1 gets at
        ' reset; goed3 alone does not trigger this.
        If goed1.Visible = True Or goed2.Visible = True Then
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

        ' Help texts follow whichever counters are not "0": any of lbTel3–lbTel5 selects the first
        ' set, otherwise lbTel6 or lbTel7 selects the second. When both groups are non-zero the
        ' first set wins, and when all read "0" the texts keep whatever they held. The chosen set
        ' is rewritten on every tick while its condition holds.
        If lbTel3.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Then
            uit1.Text = "De  cursor  knippert  in  het  vak  naast   IK-VORM.   Typ  in  dat  vak   de  ik-vorm  van het werkwoord dat je in het blauwe vak ziet."
            uit2.Text = "Als  je   het   woord   ingetikt  hebt  én  nagekeken, druk je op  de ALT-toets samen met de letter V  of  je  klikt  op  de  verbeterknop.  Als het vakje blauw wordt, is het woord verkeerd geschreven en moet je verbeteren en controleren voor je verder kunt."
            uit3.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter   G   of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit4.Text = "Als  het  woord juist  is,  verschijnt  het  volgende vakje.  Hierin moet je de uitgang van  de  persoonsvorm  invullen.   Kijk  voor  die  persoonsvorm  naar de zin.  Als er niets bij moet, kies je /.   Kijk bovenaan naar de voorbeelden. "
            uit5.Text = "Als  je  de persoonsvorm correct in de zin hebt ingevuld, verschijnt er na enkele seconden een nieuwe zin. Denk aan de hoofdletter als de zin begint met het in te vullen woord."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets  te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."

        ElseIf lbTel6.Text <> "0" Or lbTel7.Text <> "0" Then
            uit1.Text = "Rechts   bovenaan   zie   je   de   infinitief   of   noemvorm  van  de  persoonsvorm  die  je  moet  invullen  in  het  lege  vakje  in  de  zin."
            uit2.Text = "Als   je   het   woord   ingetikt  hebt  én nagekeken, druk je op de ALT-toets samen met de letter V  of  je klikt op de verbeterknop."
            uit3.Text = "Als    het    vakje    blauw    wordt,    is    het   woord   verkeerd   geschreven   en  moet   je verbeteren  en  controleren  voor je verder  kunt.  Links  bovenaan  zie  je  dan  het goede  antwoord."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter   G   of   door   op   de  onderste  knop  te  klikken.  Je  kunt  ook  verbeteren zonder het invulvak leeg te maken."
            uit5.Text = "Als  je  de persoonsvorm correct in de zin hebt ingevuld, verschijnt er na enkele seconden een nieuwe zin. Denk aan de hoofdletter als de zin begint met het in te vullen woord."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets  te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."

        End If
    End Sub

End Class
