' Drives the whole exercise screen from one repeating timer, treating control texts and visibility
' flags as shared state that other handlers set and this tick consumes. Each tick first re-applies
' a fixed panel and evaluation-list layout. A "1+" in any of lbTel1 to lbTel4 then triggers a full
' reset of fields, colours and counters, followed by setup of the matching exercise mode; the
' marker is rewritten to "1" so the setup runs only once. The visibility of goedx, foutx, goed1,
' goed2, goed3a, goed3b, fout0 and fout1 acts as a signal: the tick plays a sound, updates scores
' and feedback, then hides goedx or foutx so each answer is counted once. Finally the help texts
' are chosen from whichever mode counter is not "0".
Partial Public Class deelwoord5
    Inherits System.Windows.Forms.Form

    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' Positions and sizes are re-applied on every tick, so a move made elsewhere in the code
        ' is undone within one timer interval.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' The three evaluation lists share x=599 and stack vertically: lbEv1 spans y 2 to 302 (2 +
        ' 300), which is exactly where lbEv2 begins.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)
        ' While no name has been typed, focus is pulled back to tbNaam on every tick; the name is
        ' later spliced into the raad messages.
        If tbNaam.Text = "" Then tbNaam.Focus()
        ' Shared reset for all four modes, run whenever any marker reads "1+". Plain Or evaluates
        ' all four comparisons; the result is the same as OrElse here because the operands have no
        ' side effects.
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
            Panel4.Visible = False
            auteurspanel.Visible = False
            uitleg.Visible = False

            ' Restores the default look of the ten answer rows before a mode decides which of them
            ' to show.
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

            ' tb1 is the only box given PaleGoldenrod, so the first entry field starts out
            ' highlighted while the other nine stay LemonChiffon.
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

            ' All ten entry boxes and their lb*a labels are parked at a corner of their container.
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

            ' At 1 by 1 pixel these controls are effectively invisible until a mode branch gives
            ' them a real position and size.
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

            ' Row 1 is left out of this clearing. The first-mode branch rewrites lb1a and lb1, and
            ' the fourth-mode branch rewrites lb1b.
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
            hulp.Text = ""
            stam1a.Text = ""
            stam2a.Text = ""
            stam3a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            uitgang3a.Text = ""
            ge2.Text = ""
            ge3.Text = ""
            voor1.Text = ""
            voor2.Text = ""
            voor3.Text = ""
            naamw3.Text = ""
            pv1a.Text = ""
            ' This focus call has no lasting effect, because stam1b.Focus a few lines later takes
            ' focus within the same handler.
            stam1a.Focus()
            hulp.Text = ""
            hulp1b.Text = ""
            stam1b.Text = ""
            stam2b.Text = ""
            stam3b.Text = ""
            uitgang1b.Text = ""
            uitgang2b.Text = ""
            uitgang3b.Text = ""
            ge2b.Text = ""
            ge3b.Text = ""
            naamw3b.Text = ""
            pv1b.Text = ""
            stam1b.Focus()

            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            stam3a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            uitgang3a.BackColor = Color.LightYellow
            voor1.BackColor = Color.LightYellow
            voor2.BackColor = Color.LightYellow
            voor3.BackColor = Color.LightYellow
            ge2.BackColor = Color.LightYellow
            ge3.BackColor = Color.LightYellow
            naamw3.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
            stam1b.BackColor = Color.LightYellow
            stam2b.BackColor = Color.LightYellow
            stam3b.BackColor = Color.LightYellow
            uitgang1b.BackColor = Color.LightYellow
            uitgang2b.BackColor = Color.LightYellow
            uitgang3b.BackColor = Color.LightYellow
            ' ge2b and ge3b get LemonChiffon while every other field in this group gets
            ' LightYellow.
            ge2b.BackColor = Color.LemonChiffon
            ge3b.BackColor = Color.LemonChiffon
            naamw3b.BackColor = Color.LightYellow
            pv1b.BackColor = Color.LightYellow
            ' The x and y helper controls are all made visible again so that each mode starts with
            ' the full set of hints shown.
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            uitgang3x.Visible = True
            stam2x.Visible = True
            stam3x.Visible = True
            ge2x.Visible = True
            ge3x.Visible = True
            voor1x.Visible = True
            voor2x.Visible = True
            voor3x.Visible = True
            naamw3x.Visible = True

            stam2y.Visible = True
            stam3y.Visible = True
            uitgang1y.Visible = True
            uitgang2y.Visible = True
            uitgang3y.Visible = True
            ge2y.Visible = True
            ge3y.Visible = True
            naamw3y.Visible = True
            ' pv3 is returned to its base position (313, 5); the correct-answer branch below does
            ' the same after each hit.
            pv3.Location = New Point(313, 5)
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
            hulp1b.Text = ""
            ' All feedback messages and result flags are hidden. A flag left visible would
            ' otherwise be picked up by the checks further down in this same tick.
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
            goed3a.Visible = False
            goed3b.Visible = False
            ' The score labels and the Goed, Fout, Totaal and op fields are zeroed together so
            ' that displayed and internal counts start in step.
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

        ' ElseIf means at most one mode is set up per tick, tested in the order 1, 2, 3, 4.
        ' Writing "1" back keeps both the reset and this setup from repeating on later ticks while
        ' still marking the mode as active (not "0") for the help-text choice at the end.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            mnInfo.Visible = True
            btUitleg.Visible = False
            btVerbeter.Visible = False
            ' Messages are built from the name field. For example, with tbNaam "An", raad1 becomes
            ' "Flink zo, An !   Doe zo voort."
            raad0.Text = tbNaam.Text + ", zoek telkens eerst de naamwoorden."
            raad1.Text = "Flink zo, " + tbNaam.Text + " !   Doe zo voort."
            raad2.Text = "Fijn zo, " + tbNaam.Text + " !   Doe zo voort."
            raad4.Text = "Klik nu juist, " + tbNaam.Text + " !"

            Panel1.Visible = True
            titel.Visible = True
            ' Only row 1 is shown in this mode; rows 2 to 10 and their labels are hidden here.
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
            ' These sizes replace the 1x1 placeholders from the reset. Each row is spaced 45
            ' pixels lower (y = 10, 55, 100, ... 415), and x and width differ per row.
            lb1a.Location = New Point(283, 10)
            lb1a.Size = New Size(109, 25)
            lb2a.Location = New Point(147, 55)
            lb2a.Size = New Size(106, 25)
            lb3a.Location = New Point(292, 100)
            lb3a.Size = New Size(80, 25)
            lb4a.Location = New Point(298, 145)
            lb4a.Size = New Size(112, 25)
            lb5a.Location = New Point(170, 190)
            lb5a.Size = New Size(121, 25)
            lb6a.Location = New Point(356, 235)
            lb6a.Size = New Size(104, 25)
            lb7a.Location = New Point(249, 280)
            lb7a.Size = New Size(98, 25)
            lb8a.Location = New Point(303, 325)
            lb8a.Size = New Size(88, 25)
            lb9a.Location = New Point(80, 370)
            lb9a.Size = New Size(102, 25)
            lb10a.Location = New Point(290, 415)
            lb10a.Size = New Size(128, 25)
            ' lb1a receives "verwachte", a word that appears in the sentence placed in lb1 just
            ' below.
            lb1a.Text = "verwachte"

            lb1.Text = "   1. Eindelijk  breekt  de  lang  verwachte  dag  van  de  schoolreis  aan."


        ElseIf lbTel2.Text = "1+" Then
            ' In the second mode both Panel2 and Panel4 are shown and input starts in stam1b.
            lbTel2.Text = "1"

            raad0.Text = tbNaam.Text + ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Knap, " + tbNaam.Text + " !   Doe zo voort."
            raad2.Text = "Mooi, " + tbNaam.Text + " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " + tbNaam.Text + " !   Kijk bovenaan."
            ' pv1b gets its working size here instead of the 1x1-free default layout used by other
            ' modes.
            pv1b.Location = New Point(293, 330)
            pv1b.Size = New Size(109, 25)
            stam1b.BackColor = Color.LightYellow
            Panel2.Visible = True
            Panel4.Visible = True
            stam1b.Focus()

            gisteren1b.Text = "Gisteren"
            ik1b.Text = "ik"

            infini1b.Text = "verwachten"

            ' lidw1b is set to " de" here and to " het" in the third mode, so its value depends on
            ' which mode ran last.
            lidw1b.Text = " de"
            deelwoord1b.Text = "Ik  heb"
            zin1b.Text = "   1. Eindelijk  breekt  de  lang  verwachte  dag  van  de shoolreis aan."

        ElseIf lbTel3.Text = "1+" Then
            ' The third mode reuses Panel2 but hides Panel4, and it works with the a-side fields
            ' (stam1a, pv1a, infini1a) instead of the b-side ones.
            lbTel3.Text = "1"

            raad0.Text = tbNaam.Text + ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " + tbNaam.Text + " !   Doe zo voort."
            raad2.Text = "Bravo, " + tbNaam.Text + " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " + tbNaam.Text + " !   Kijk bovenaan."
            ' pv1a is placed at (122, 330) with a width of 130, left of where pv1b sits in the
            ' second mode (293, 330).
            pv1a.Location = New Point(122, 330)
            pv1a.Size = New Size(130, 25)
            stam1a.BackColor = Color.LightYellow
            Panel2.Visible = True
            Panel4.Visible = False
            stam1a.Focus()
            infini1a.Text = "neerstorten"
            gisteren.Text = "Gisteren"
            ik1.Text = "ik"
            lidw1b.Text = " het"
            deelwoord.Text = "Ik  ben"
            zin.Text = "   1. In  het  neergestorte  vliegtuig  vond  men  alleen  doden."
        ElseIf lbTel4.Text = "1+" Then
            ' The fourth mode uses tb1 as its entry box. It moves from the parked 1x1 at (5, 5) to
            ' (283, 90) at 109 by 25, and then receives focus.
            lbTel4.Text = "1"
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " + tbNaam.Text + " !"
            raad1.Text = "Uitstekend, " + tbNaam.Text + " !   Doe zo voort."
            raad2.Text = "Schitterend, " + tbNaam.Text + " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " + tbNaam.Text + ", en schrijf het deelwoord nu juist."

            tb1.Location = New Point(283, 90)
            tb1.Size = New Size(109, 25)
            Panel3.Visible = True
            tb1.Focus()

            lb1b.Text = "   1. Eindelijk  breekt  de  lang  verwachte  dag  van  de  schoolreis  aan."
            ' infinitief shows the base form of the word to enter. It is cleared again after each
            ' correct answer in the feedback block below.
            infinitief.Text = "verwachten"
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""

        End If

        ' The sound is chosen before goedx and foutx are hidden further down; in the reverse order
        ' neither condition would ever be true. Sound is skipped while aan is hidden.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If

        ' The clear button appears while fout1 is visible. A goedx signal handled in the same tick
        ' hides it again, because that block runs afterwards.
        If fout1.Visible = True Then
            btWissen.Visible = True

        End If

        ' goedx is a one-shot signal: hiding it right away means the good and total scores are
        ' refreshed only once per signal, even though the timer keeps firing.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            fout0.Visible = False
            btWissen.Visible = False

            hulp.Text = ""
            hulp1b.Text = ""
            pv3.Location = New Point(313, 5)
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
            goed3a.Visible = False
            goed3b.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' Only one praise message is chosen, with priority goed2, then goed1, then goed3a or
        ' goed3b. Each case enables Timer2000 and clears the word prompts; the goed3 case clears
        ' the infini fields instead of the pv fields.
        If goed2.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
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
        ElseIf goed3a.Visible = True Or goed3b.Visible = True Then
            raad2.Visible = True
            raad1.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            Timer2000.Enabled = True
            infini1a.Text = ""
            infini1b.Text = ""
            infinitief.Text = ""

        End If

        ' fout0 adds the three raad4 messages and does not hide any others.
        If fout0.Visible = True Then
            raad4.Visible = True
            raad4a.Visible = True
            raad4b.Visible = True

        End If


        ' Any success flag returns all ten entry boxes to LemonChiffon, which also drops the
        ' PaleGoldenrod highlight tb1 received at reset.
        If goed1.Visible = True Or goed2.Visible = True Or goed3a.Visible = True Or goed3b.Visible = True Then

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

        ' The help texts follow whichever mode counter is not "0", so both "1" and "1+" count as
        ' active. The second and third modes share one set of instructions, the fourth has its
        ' own, and when none of these three is active the uit texts keep their current values.
        If lbTel2.Text <> "0" Or lbTel3.Text <> "0" Then
            uit1.Text = "De   cursor   knippert   in   het   vak  naast  GISTEREN.  Typ  in  dat  vak  de  ik-vorm  van het  werkwoord  dat  je  in  het  blauwe  vak  ziet.  Als je het woord ingetikt hebt, druk je op de ALT-toets samen met de letter V of je klikt op de verbeterknop."
            uit2.Text = "Als  het  vakje  blauw  wordt,  is  het woord verkeerd geschreven en moet je verbeteren en controleren voor je verder kunt.  Het goede antwoord zie je dan in het zwarte vak."
            uit3.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter  G  of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit4.Text = "Vul  zo  alle  vakjes  in  en  als  laatste  vakje  het  voltooid  deelwoord  in de zin. Controleer telkens   met  de  ALT-toets  samen  met  de  letter  V  of   klik  op  de verbeterknop."
            uit5.Text = "Als   je   het  voltooid  deelwoord  correct  in   de   zin   hebt   ingevuld,  verschijnt   er  een  nieuwe  zin."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets  te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        ElseIf lbTel4.Text <> "0" Then
            uit1.Text = "Rechts   bovenaan  zie  je de infinitief  of  noemvorm  van  het   voltooid deelwoord  dat  je  moet  invullen  in  het  lege  vakje  in  de  zin."
            uit2.Text = "Als je het  woord  ingetikt  hebt  én  nagekeken,  druk  je  op  de  ALT-toets samen  met  de letter V  of  je klikt op de verbeterknop."
            uit3.Text = "Als    het    vakje    blauw    wordt,   is   het   woord    verkeerd    geschreven   en    moet    je verbeteren  en  controleren  voor  je  verder  kunt.   Links  bovenaan  zie  je  dan  het goede  antwoord."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter  G  of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit5.Text = "Als   het   antwoord  nu   juist   is,   verschijnt  de  volgende  zin  en  kun  je  verder werken."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets  te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        End If

    End Sub

End Class
