' Drives the form's exercise screen by polling. A fast timer handler re-lays out panels and
' watches four lbTel labels for a "1+" marker; when it finds one, it resets the whole form and
' loads one of four exercise layouts. The same handler reacts to visibility flags (goedx, foutx,
' goed1–goed3, fout0, fout1), turning them into score updates, sound, hint labels and a Timer2000
' start. Control visibility and background colours act as the shared state between handlers, so
' the order of the checks inside the tick matters. A second, self-disabling timer handler moves
' keyboard focus to the input box whose colour marks it, with LightSkyBlue boxes winning over
' yellow ones.
Partial Public Class deelwoord7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Timer100 tick, so every step here must be safe to repeat. Layout lines simply
    ''' rerun. Each state change is guarded by a marker that the block itself clears (the lbTel "1+"
    ''' text, or the Visible of goedx or foutx); otherwise the reset or the score update would
    ''' repeat on each tick.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' These panels and evaluation labels are pinned to fixed coordinates on every tick, so a
        ' location or size set for them anywhere else is overwritten at the next tick.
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

        ' Because this runs each tick, focus is pulled back to tbNaam for as long as it is empty.
        ' The name typed here is spliced into the raad texts when a mode is set up below.
        If tbNaam.Text = "" Then
            tbNaam.Focus()
        End If
        ' Shared reset for all four exercise modes; it runs whenever any lbTel label reads "1+",
        ' before the mode block below turns that marker into "1". If two labels read "1+" at once,
        ' the reset runs on two consecutive ticks: the second run wipes the first mode's setup
        ' before the second mode is loaded.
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
            ' Only tb1 gets PaleGoldenrod while tb2–tb10 get LemonChiffon. Timer80 focuses the
            ' first PaleGoldenrod box, so this colour decides which tb box receives focus.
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
            ' Every tb and lb*a control is parked in a corner and shrunk to 1×1 rather than
            ' hidden. Only the mode setup below gives the ones it uses a real position and size:
            ' all ten lb*a boxes in mode 1, only tb1 in mode 4.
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
            ' Rows 2 to 10 are cleared, but lb1, lb1a and lb1b keep their text; each mode that
            ' uses row 1 rewrites the one it needs below.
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
            naamw1.Text = ""
            pv1a.Text = ""
            ' The four step fields start LightYellow. Timer80 focuses the first LightYellow one in
            ' the order stam1a, uitgang1a, naamw1, pv1a, so this colour steers focus through them.
            stam1a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            naamw1.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
            uitgang1x.Visible = True
            naamw1x.Visible = True
            pv1.Text = ""
            pv2.Text = ""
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
            ' The score labels and the Goed, Fout, Totaal and op fields are zeroed together. The
            ' labels are later refilled only from GoedScore, FoutScore, TotaalScore and OpScore.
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

        ' Only the first label reading "1+" in this order is handled per tick. Setting it to "1"
        ' stops both this branch and the reset above from firing again for this mode.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            mnInfo.Visible = True
            btUitleg.Visible = False
            btVerbeter.Visible = False
            ' The raad texts capture tbNaam's value at this moment; a name typed later appears
            ' only after a mode is set up again.
            raad0.Text = tbNaam.Text + ", zoek telkens eerst de naamwoorden."
            raad1.Text = "Flink zo, " + tbNaam.Text + " !   Doe zo voort."
            raad2.Text = "Fijn zo, " + tbNaam.Text + " !   Doe zo voort."
            raad4.Text = "Klik nu juist, " + tbNaam.Text + " !"
            Panel1.Visible = True
            titel.Visible = True
            ' Mode 1 starts with only row 1 shown; rows 2–10 and their lb*a boxes are hidden.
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
            ' Each lb*a box gets its own X position and width. The Y position steps by 45 from 10
            ' to 415, one row per sentence.
            lb1a.Location = New Point(140, 10)
            lb1a.Size = New Size(132, 25)
            lb2a.Location = New Point(88, 55)
            lb2a.Size = New Size(144, 25)
            lb3a.Location = New Point(363, 100)
            lb3a.Size = New Size(122, 25)
            lb4a.Location = New Point(139, 145)
            lb4a.Size = New Size(103, 25)
            lb5a.Location = New Point(142, 190)
            lb5a.Size = New Size(130, 25)
            lb6a.Location = New Point(227, 235)
            lb6a.Size = New Size(112, 25)
            lb7a.Location = New Point(177, 280)
            lb7a.Size = New Size(99, 25)
            lb8a.Location = New Point(248, 325)
            lb8a.Size = New Size(110, 25)
            lb9a.Location = New Point(230, 370)
            lb9a.Size = New Size(100, 25)
            lb10a.Location = New Point(87, 415)
            lb10a.Size = New Size(82, 25)
            lb1.Text = "   1. Wat  een  vermoeiende  reis  hebben  we  achter  de  rug !"
            lb1a.Text = "vermoeiende"
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text + ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Knap, " + tbNaam.Text + " !   Doe zo voort."
            raad2.Text = "Mooi, " + tbNaam.Text + " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " + tbNaam.Text + " !   Kijk bovenaan."
            pv1a.Location = New Point(150, 330)
            pv1a.Size = New Size(132, 25)
            Panel2.Visible = True
            ' Focus goes to stam1a, which is also first in Timer80's LightYellow order.
            stam1a.Focus()
            zin.Text = "   1. Wat  een  vermoeiende  reis  hebben  we  achter  de  rug !"
            infini.Text = "vermoeien"
            vandaag.Text = "de"
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text + ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " + tbNaam.Text + " !   Doe zo voort."
            raad2.Text = "Bravo, " + tbNaam.Text + " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " + tbNaam.Text + " !   Kijk bovenaan."
            pv1a.Location = New Point(83, 330)
            pv1a.Size = New Size(99, 25)
            Panel2.Visible = True
            stam1a.Focus()
            zin.Text = " 1. Die  blaffende  hond  blijft  achter  mij  aanlopen."
            infini.Text = "blaffen"
            vandaag.Text = "de"
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = tbNaam.Text + ", zoek telkens eerst de naamwoorden."
            raad1.Text = "Uitstekend, " + tbNaam.Text + " !   Doe zo voort."
            raad2.Text = "Schitterend, " + tbNaam.Text + " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " + tbNaam.Text + ", en schrijf het deelwoord nu juist."
            tb1.Location = New Point(140, 90)
            tb1.Size = New Size(132, 25)
            Panel3.Visible = True
            tb1.Focus()
            lb1b.Text = "   1. Wat  een  vermoeiende  reis  hebben  we  achter  de  rug !"
            infinitief.Text = "vermoeien"
            pv1.Text = ""
            pv2.Text = ""
        End If

        ' The sound is chosen before the goedx and foutx flags are cleared below; placed after
        ' that block, neither condition could still be true. The aan label's visibility acts as
        ' the sound switch, and goedx wins if both flags are visible.
        If goedx.Visible And aan.Visible Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible And aan.Visible Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If

        ' btWissen appears while fout1 is visible. If goedx is also visible in this tick, the next
        ' block hides btWissen again, so the correct-answer path wins.
        If fout1.Visible Then
            btWissen.Visible = True
        End If
        ' goedx and foutx are one-shot signals: each is hidden in the same tick that reacts to it,
        ' so each answer is counted once. goedx is checked first; if both are visible, only the
        ' correct answer is scored now, and foutx is scored on the next tick.
        If goedx.Visible Then
            goedx.Visible = False
            fout1.Visible = False
            fout0.Visible = False
            btWissen.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible Then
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

        ' Only one of goed2, goed1 and goed3 is acted on, in that order; each shows its own raad
        ' label, hides the others and enables Timer2000. These flags are not hidden here, so the
        ' branch repeats on every tick while its flag stays visible.
        If goed2.Visible Then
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
        ElseIf goed1.Visible Then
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
        ElseIf goed3.Visible Then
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
        ' fout0 can be visible together with a goed flag. The goed branch hides raad4 earlier in
        ' the same tick, and this later write shows it again, so fout0 wins for these labels.
        If fout0.Visible Then
            raad4.Visible = True
            raad4a.Visible = True
            raad4b.Visible = True
        End If

        ' Any visible goed flag resets every tb box to LemonChiffon, removing the PaleGoldenrod
        ' marker that Timer80 uses to choose a tb box.
        If goed1.Visible Or goed2.Visible Or goed3.Visible Then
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

        ' The help texts are rewritten on every tick for whichever mode has a non-"0" lbTel value.
        ' Modes 2 and 3 share one set, and either of them takes precedence over lbTel4. If all
        ' three read "0", the texts are left as they are.
        If lbTel2.Text <> "0" Or lbTel3.Text <> "0" Then
            uit1.Text = "De  cursor  knippert  in het vak naast  DE. Typ in dat vak de noemvorm of infinitief van het werkwoord dat je in het blauwe vak ziet."
            uit2.Text = "Als  je   het   woord   ingetikt  hebt  én  nagekeken, druk je op  de ALT-toets samen met de letter V  of  je  klikt  op  de  verbeterknop.  Als het vakje blauw wordt, is het woord verkeerd geschreven en moet je verbeteren en controleren voor je verder kunt."
            uit3.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter  G  of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit4.Text = "Als  het  woord  juist  is,  verschijnt  het  volgende  vakje. Vul zo alle vakjes in en als laatste  vakje   het   onvoltooid   deelwoord   in   de   zin.   Controleer   telkens   met  de  ALT-toets  samen  met  de  letter  V   of  klik op de verbeterknop."
            uit5.Text = "Als   je   het   onvoltooid   deelwoord   correct   in   de   zin   hebt ingevuld, verschijnt er een  nieuwe  zin."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets  te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        ElseIf lbTel4.Text <> "0" Then
            uit1.Text = "Rechts  bovenaan  zie je  de  infinitief  of  noemvorm  van   het  onvoltooid deelwoord  dat  je  moet  invullen  in  het  lege  vakje  in  de  zin."
            uit2.Text = "Als je het  woord  ingetikt  hebt  én  nagekeken,  druk  je  op  de  ALT-toets samen  met  de letter V  of  je klikt op de verbeterknop."
            uit3.Text = "Als    het    vakje    blauw    wordt,   is   het   woord    verkeerd    geschreven   en    moet    je verbeteren  en  controleren  voor  je  verder  kunt.   Links  bovenaan  zie  je  dan  het goede  antwoord."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter  G  of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit5.Text = "Als   het   antwoord  nu   juist   is,   verschijnt  de  volgende  zin  en  kun  je  verder werken."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets  te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        End If
    End Sub
    ''' <summary>
    ''' Runs once per enabling, because the timer is disabled first.
    ''' </summary>
    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        Timer80.Enabled = False
        ' Focus is chosen in four passes, and a later successful Focus call overrides an earlier
        ' one. The effective priority is a LightSkyBlue tb box, then a LightSkyBlue step field,
        ' then a PaleGoldenrod tb box, then a LightYellow step field; within a pass, the first
        ' match in the listed order wins. Example: if stam1a is LightYellow and tb3 is
        ' LightSkyBlue, both passes fire and tb3, focused last, keeps focus provided it can take
        ' it.
        If stam1a.BackColor = Color.LightYellow Then
            stam1a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightYellow Then
            uitgang1a.Focus()
        ElseIf naamw1.BackColor = Color.LightYellow Then
            naamw1.Focus()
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

        ' The LightSkyBlue passes come last, so a box in that colour takes focus over any
        ' LightYellow or PaleGoldenrod box found earlier.
        If stam1a.BackColor = Color.LightSkyBlue Then
            stam1a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightSkyBlue Then
            uitgang1a.Focus()
        ElseIf naamw1.BackColor = Color.LightSkyBlue Then
            naamw1.Focus()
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
End Class
