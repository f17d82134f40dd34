' Runs the exercises of this form from state kept in the text of the counter labels lbTel1 to
' lbTel4 and in the visibility of flag controls. Menu items and the name panel only write the
' marker "1+" into one counter; the next Timer100 tick resets the shared fields and scores, builds
' the chosen exercise and turns "1+" into "1", so that setup runs once. Each tick also takes up
' pending goedx or foutx flags, plays the matching sound while aan is shown and refreshes the
' score labels. Timer80 restores focus once each time a button enables it, and btWissen clears the
' field of the current step.
Partial Public Class pv_tt_wuiven
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Timer100 tick and is the only code here that acts on the "1+" marker and on
    ''' the goedx, foutx, goed and fout markers. Its order matters, because later blocks read flags
    ''' that earlier blocks set or clear.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' Panels and evaluation labels are put back in place on every tick, whatever else has
        ' moved them.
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

        ' Keeps sending focus back to the first-name box while it is empty; btOK relies on this
        ' when no name was typed.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' This is the shared reset for exercises 1 to 4, run when any counter carries "1+". It
        ' hides every exercise panel, clears every answer field, and sets the scores, their labels
        ' and the evaluation back to zero or hidden, so a new run never inherits the last run's
        ' state.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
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
            pv2.Location = New System.Drawing.Point(279, 5)
            pv3.Location = New System.Drawing.Point(196, 5)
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

            ' tb1 alone gets PaleGoldenrod, which marks it as the box Timer80 should focus.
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

            ' All ten input boxes and answer labels are parked in one corner at 1 by 1 pixel; each
            ' exercise then places and sizes only the ones it uses.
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

            ' The labels and the counters behind them are reset together, so they agree when the
            ' run starts.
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
        ' Only one branch runs, chosen by the counter that carries "1+". Replacing "1+" with "1"
        ' stops the shared reset above from running again on the next tick. Each handler in this
        ' file that writes "1+" sets the other counters to "0", so the ElseIf order never has to
        ' choose between two markers.
        If lbTel1.Text = "1+" Then

            lbTel1.Text = "1"
            mnInfo.Visible = True
            btUitleg.Visible = False
            btVerbeter.Visible = False
            ' The hint and praise texts are rebuilt from tbNaam each time an exercise starts, so
            ' the name typed on the name panel appears in them.
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Flink zo, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !   Doe zo voort."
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

            ' Each of the ten answer labels gets its own spot in its sentence row, 45 pixels apart
            ' vertically (10, 55, 100 and so on up to 415), but only row 1 is shown for now.
            lb1a.Location = New System.Drawing.Point(185, 10)
            lb1a.Size = New System.Drawing.Size(77, 28)
            lb2a.Location = New System.Drawing.Point(198, 55)
            lb2a.Size = New System.Drawing.Size(94, 28)
            lb3a.Location = New System.Drawing.Point(219, 100)
            lb3a.Size = New System.Drawing.Size(72, 28)
            lb4a.Location = New System.Drawing.Point(110, 145)
            lb4a.Size = New System.Drawing.Size(72, 28)
            lb5a.Location = New System.Drawing.Point(268, 190)
            lb5a.Size = New System.Drawing.Size(65, 28)
            lb6a.Location = New System.Drawing.Point(142, 235)
            lb6a.Size = New System.Drawing.Size(110, 28)
            lb7a.Location = New System.Drawing.Point(242, 280)
            lb7a.Size = New System.Drawing.Size(107, 28)
            lb8a.Location = New System.Drawing.Point(43, 325)
            lb8a.Size = New System.Drawing.Size(95, 28)
            lb9a.Location = New System.Drawing.Point(43, 370)
            lb9a.Size = New System.Drawing.Size(110, 28)
            lb10a.Location = New System.Drawing.Point(247, 415)
            lb10a.Size = New System.Drawing.Size(101, 28)

            ' lb1a gets the word to find in sentence 1 and lb1 the sentence itself; rows 2 to 10
            ' stay empty and hidden.
            lb1a.Text = "blijft"
            lb1.Text = "  1.  Mijn  vriend  blijft  vandaag  thuis."

        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Knap, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."
            pv1a.Location = New System.Drawing.Point(195, 330)
            pv1a.Size = New System.Drawing.Size(77, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "blijven"
            zin.Text = "  1.  Mijn  vriend  blijft  vandaag  thuis."
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Goed gezien, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Zeer goed, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."
            pv1a.Location = New System.Drawing.Point(48, 330)
            pv1a.Size = New System.Drawing.Size(77, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "reizen"
            zin.Text = "  1.   Reis  jij  graag  naar  verre  landen ?"
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Prachtig, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Geweldig, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf de persoonsvorm nu juist."
            pv2.Location = New System.Drawing.Point(196, 5)
            pv3.Location = New System.Drawing.Point(215, 5)
            tb1.Location = New System.Drawing.Point(185, 90)
            tb1.Size = New System.Drawing.Size(77, 28)
            Panel3.Visible = True
            tb1.Focus()
            lb1b.Text = "  1.  Mijn  vriend  blijft  vandaag  thuis."
            infinitief.Text = "blijven"
            pv1.Text = ""
            pv2.Text = ""
        End If
        ' The sound is chosen before the flags are cleared below; in the reverse order, goedx and
        ' foutx would already be hidden and nothing would play. Sound plays only while aan is
        ' shown, which btUit sets and btAan clears.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = ("C:\Cyrono-cd\Geluiden\Media\fout3.wav")
        End If
        ' btWissen appears while a mistake is shown; a correct answer hides it again in the next
        ' block.
        If fout1.Visible = True Then btWissen.Visible = True
        ' goedx and foutx act as one-shot messages: each showing gives exactly one score update on
        ' the next tick, because the branch hides the flag. If both are shown, goedx wins.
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
        ' Only one praise path runs: goed2 wins over goed1, and goed1 wins over goed3. Each path
        ' enables Timer2000 and empties the verb fields, but goed3 clears infini instead of the pv
        ' fields.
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
        ' fout0 adds the three raad4 hints without hiding what the blocks above showed.
        If fout0.Visible = True Then
            raad4.Visible = True
            raad4a.Visible = True
            raad4b.Visible = True
        End If
        ' After any correct answer, no tb box keeps PaleGoldenrod or LightSkyBlue, so Timer80
        ' finds none of tb1 to tb10 to focus.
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
        ' The help texts depend on the exercise. Any lbTel2 or lbTel3 other than "0" gives the
        ' texts for exercises 2 and 3; otherwise an lbTel4 other than "0" gives those for exercise
        ' 4. In exercise 1 all three read "0", so the texts stay as they were.
        If Not lbTel2.Text = "0" Or Not lbTel3.Text = "0" Then
            uit1.Text = "De  cursor  knippert  in  het  vak  naast   IK-VORM.   Typ  in  dat  vak   de  ik-vorm  van het werkwoord dat je in het blauwe vak ziet."
            uit2.Text = "Als  je   het   woord   ingetikt  hebt  én  nagekeken, druk je op  de ALT-toets samen met de letter V  of  je  klikt  op  de  verbeterknop.  Als het vakje blauw wordt, is het woord verkeerd geschreven en moet je verbeteren en controleren voor je verder kunt."
            uit3.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter   G   of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit4.Text = "Als  het  woord juist  is,  verschijnt  het  volgende vakje.  Hierin moet je de uitgang van  de  persoonsvorm  invullen.   Kijk  voor  die  persoonsvorm  naar de zin.  Als er niets bij moet, kies je /.   Kijk bovenaan naar de voorbeelden. "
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

    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        ' Disabling itself first means each enabling gives exactly one run. The four groups run in
        ' order and each Focus call overrides the one before, so a LightSkyBlue box beats a
        ' PaleGoldenrod or LightYellow one, and a PaleGoldenrod tb box beats a LightYellow one.
        ' Inside a group, the first match in the listed order wins; if nothing matches, focus
        ' stays where it was.
        Timer80.Enabled = False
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

    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click
        ' Timer80 is enabled so focus returns to the cleared box.
        Timer80.Enabled = True
        ' lbTel4 is checked first. Steps 1 to 10 map to tb1 to tb10 and steps 11 to 20 use them
        ' again, so "13" clears tb3. The eleventh step is matched as "11-", so a plain "11" clears
        ' nothing.
        If lbTel4.Text = "1" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "2" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "3" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "4" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "5" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "6" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "7" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "8" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "9" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "10" Then
            tb10.Text = ""
        ElseIf lbTel4.Text = "11-" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "12" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "13" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "14" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "15" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "16" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "17" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "18" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "19" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "20" Then
            tb10.Text = ""

        ElseIf lbTel2.Text = "1" Or lbTel3.Text = "1" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "2" Or lbTel3.Text = "2" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "3" Or lbTel3.Text = "3" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "4" Or lbTel3.Text = "4" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "5" Or lbTel3.Text = "5" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "6-" Or lbTel3.Text = "6-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "7" Or lbTel3.Text = "7" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "8" Or lbTel3.Text = "8" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "9" Or lbTel3.Text = "9" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "10" Or lbTel3.Text = "10" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "11-" Or lbTel3.Text = "11-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "12" Or lbTel3.Text = "12" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "13" Or lbTel3.Text = "13" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "14" Or lbTel3.Text = "14" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "15" Or lbTel3.Text = "15" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "16-" Or lbTel3.Text = "16-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "17" Or lbTel3.Text = "17" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "18" Or lbTel3.Text = "18" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "19" Or lbTel3.Text = "19" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "20" Or lbTel3.Text = "20" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "21-" Or lbTel3.Text = "21-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "22" Or lbTel3.Text = "22" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "23" Or lbTel3.Text = "23" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "24" Or lbTel3.Text = "24" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "25" Or lbTel3.Text = "25" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "26-" Or lbTel3.Text = "26-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "27" Or lbTel3.Text = "27" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "28" Or lbTel3.Text = "28" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "29" Or lbTel3.Text = "29" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "30" Or lbTel3.Text = "30" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "31-" Or lbTel3.Text = "31-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "32" Or lbTel3.Text = "32" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "33" Or lbTel3.Text = "33" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "34" Or lbTel3.Text = "34" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "35" Or lbTel3.Text = "35" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "36-" Or lbTel3.Text = "36-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "37" Or lbTel3.Text = "37" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "38" Or lbTel3.Text = "38" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "39" Or lbTel3.Text = "39" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "40" Or lbTel3.Text = "40" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "41-" Or lbTel3.Text = "41-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "42" Or lbTel3.Text = "42" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "43" Or lbTel3.Text = "43" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "44" Or lbTel3.Text = "44" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "45" Or lbTel3.Text = "45" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "46-" Or lbTel3.Text = "46-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "47" Or lbTel3.Text = "47" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "48" Or lbTel3.Text = "48" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "49" Or lbTel3.Text = "49" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "50" Or lbTel3.Text = "50" Then
            pv1a.Text = ""
        End If

    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        ' The author panel opens only while the name panel or Panel1 is shown; the two branches do
        ' the same, and on any other panel the click does nothing.
        If naampanel.Visible = True Then

            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub
    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        ' Both branches hide the same three controls. The test compares strings, so "1+", "10" or
        ' "9" count as at least "1"; a text other than "0" that sorts before "1" hides nothing.
        Timer80.Enabled = True
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        End If

    End Sub
    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click

        ' The names are accepted only when the first name is filled and is none of the listed
        ' words, and the family name is filled. The comparisons are exact and case-sensitive, so
        ' only the listed spellings are refused. Acceptance starts exercise 1 through the "1+"
        ' marker and the next Timer100 tick; refusal shows the Raad hint with btOK.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then

            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = False

            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            ' lbEv2 keeps the first name for the evaluation panel at the end of a run.
            lbEv2.Text = tbNaam.Text & " !"
        Else
            btOK.Visible = True
            Raad.Visible = True

        End If
    End Sub
    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the family-name box only if a first name exists; otherwise Timer100 keeps
        ' focusing tbNaam.
        If tbNaam.Text <> "" Then
            tbFam.Focus()

        End If

    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click

        ' Loads the address typed into tbCyrono and shows the web panel; webstek below does the
        ' same from its own control.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        ' Closing the web panel enables Timer80 to give focus back to the current box.
        Timer80.Enabled = True

    End Sub

    Private Sub webstek_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click

        ' btAan and btUit swap with each other and with the indicators; Timer100 plays sounds only
        ' while aan is shown, so btAan turns the sound off.
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
    End Sub
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click

        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub

    Private Sub btUitleg_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        ' The explanation sits on the author panel, so both are shown together and btgesloten
        ' hides both.
        uitleg.Visible = True
        auteurspanel.Visible = True

    End Sub

    Private Sub btgesloten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False

    End Sub
    Private Sub RapportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RapportToolStripMenuItem.Click
        ProcessRapport.Start()

    End Sub
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' Menu handlers only write markers; nothing changes on screen until the next Timer100 tick
        ' runs the reset and the setup for the counter left at "1+".
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        ' Exercise 4 is built on the next tick, which also puts tb1 into its first sentence with
        ' focus.
        lbTel4.Text = "1+"
    End Sub
    ''' <summary>
    ''' The End statement stops the program at once, without raising the form's closing events;
    ''' btStop does the same.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

End Class
