' Drives a Dutch verb-form exercise form by polling: on every Timer100 tick it re-applies fixed
' layout, runs a one-time reset and first-sentence setup when one of the marker labels lbTel1 to
' lbTel4 reads "1+", and then reacts to hidden flag controls (goedx, foutx, goed1 to goed3, fout0,
' fout1) that other handlers make visible. State passes between handlers mostly through control
' properties (Text, Visible, BackColor), plus the form-level counters Goed, Fout, Totaal and op.
' Each "1+" marker is rewritten to "1" after it is handled, so its setup runs once per start.
' Timer80 is a one-shot timer that puts keyboard focus back on an input box, picking it by that
' box's background colour.
Imports System.Data.SqlServerCE

Partial Public Class pv_tt_dansen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every tick, so everything here is re-applied continuously. Any layout or text that
    ''' another handler sets on these controls is overwritten on the next tick.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' The panel and evaluation list positions and sizes are forced on each tick, whatever the
        ' designer or other code set. The lbEv boxes are stacked at x 599: 2 + 300 = 302 for
        ' lbEv2, then 302 + 127 = 429, while lbEv3 starts at 423, so the last two overlap by 6
        ' pixels.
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

        ' While the name box is empty, focus is pulled back to it on every tick. This keeps the
        ' learner in that box until a name is typed.
        If tbNaam.Text = "" Then tbNaam.Focus()   ' om naam te laten invullen

        ' The shared reset runs when any marker reads "1+". The ElseIf chain below then handles
        ' only the first such marker, in the order lbTel1 to lbTel4, and rewrites it to "1". If
        ' two markers were "1+" together, the next tick would reset again and handle the second
        ' one. VB's Or evaluates all four comparisons.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then 'instellingen tot 1 keer na start
            mnInfo.Visible = False
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            ' Shows Panel0 and the explain/correct buttons and hides Panel1 to Panel3. The branch
            ' chosen below then reveals the panel for its own exercise.
            Panel0.Visible = True
            btUitleg.Visible = True
            btVerbeter.Visible = True
            btWissen.Visible = False

            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            auteurspanel.Visible = False
            uitleg.Visible = False
            ' Moves pv2 and pv3 back to their start positions in the same row (y 5). Another
            ' handler may have moved them.
            pv2.Location = New System.Drawing.Point(279, 5)   ' infinitief
            pv3.Location = New System.Drawing.Point(196, 5)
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

            ' tb1 is the only input box given PaleGoldenrod here; tb2 to tb10 get LemonChiffon.
            ' Timer80 focuses the first tb box with PaleGoldenrod, so this colour marks the active
            ' box.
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

            ' Every tb box is stacked at (5, 5) and every lbNa label at (3, 0), then all are
            ' shrunk to 1x1 pixels. This hides them without changing Visible. Branch 1 later
            ' resizes the lbNa labels and branch 4 resizes tb1, but the other tb boxes stay 1x1
            ' here.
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

            ' Clears the answer and sentence texts. lb1, lb1a and lb1b are not cleared here;
            ' branches 1 and 4 write their text themselves.
            pv1.Text = ""   ' wissen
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

            ' LightYellow marks the stem, ending and pv1a boxes as still to be filled. After this
            ' reset all five are LightYellow, so Timer80 focuses stam1a first until its colour
            ' changes.
            stam1a.BackColor = Color.LightYellow  ' invulvakkleuren
            stam2a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow   ' invulvakkleuren

            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True

            ' Hides every feedback flag and message so that the flag handling further down starts
            ' clean.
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

            ' Resets both the form-level counters and the labels that show them to 0. That way a
            ' new start shows no score from a previous round.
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
        ' Exercise 1 setup. It rewrites its marker from "1+" to "1" first, so the reset above does
        ' not run again for this start on the next tick.
        If lbTel1.Text = "1+" Then  '############################# instellingen na start 1

            lbTel1.Text = "1"
            mnInfo.Visible = True
            btUitleg.Visible = False
            btVerbeter.Visible = False
            ' The messages embed tbNaam.Text as it is at this tick. A name typed later does not
            ' appear in them until a new start.
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Flink zo, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !   Doe zo voort."
            raad4.Text = "Klik nu juist, " & tbNaam.Text & " !"

            Panel1.Visible = True
            titel.Visible = True
            ' Hides sentence labels 2 to 10 (and their lbNa companions), so only sentence 1 shows
            ' at first.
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

            ' Gives each lbNa label its own position and size. They are spaced about 45 pixels
            ' apart vertically (79, 124, 169, ...), one row per sentence.
            lb1a.Location = New System.Drawing.Point(151, 79)  ' instellingen voor zin 1
            lb1a.Size = New System.Drawing.Size(81, 28)
            lb2a.Location = New System.Drawing.Point(206, 124)
            lb2a.Size = New System.Drawing.Size(79, 28)
            lb3a.Location = New System.Drawing.Point(42, 169)
            lb3a.Size = New System.Drawing.Size(77, 28)
            lb4a.Location = New System.Drawing.Point(69, 214)
            lb4a.Size = New System.Drawing.Size(76, 28)
            lb5a.Location = New System.Drawing.Point(149, 259)
            lb5a.Size = New System.Drawing.Size(94, 28)
            lb6a.Location = New System.Drawing.Point(248, 304)
            lb6a.Size = New System.Drawing.Size(70, 28)
            lb7a.Location = New System.Drawing.Point(98, 349)
            lb7a.Size = New System.Drawing.Size(76, 28)
            lb8a.Location = New System.Drawing.Point(223, 394)
            lb8a.Size = New System.Drawing.Size(82, 28)
            lb9a.Location = New System.Drawing.Point(177, 438)
            lb9a.Size = New System.Drawing.Size(109, 28)
            lb10a.Location = New System.Drawing.Point(38, 484)
            lb10a.Size = New System.Drawing.Size(106, 28)

            lb1a.Text = "werkt"
            lb1.Text = "  1.  Vandaag  werkt  vader  in  de  tuin."

        ElseIf lbTel2.Text = "1+" Then 'Voer volgende instellingen uit  instellingen na start 2
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Knap, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."
            ' pv1a's width differs per exercise: 81 here and 110 in exercise 3.
            pv1a.Location = New System.Drawing.Point(151, 330)
            pv1a.Size = New System.Drawing.Size(81, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "werken"
            zin.Text = "  1.  Vandaag  werkt  vader  in  de  tuin."
        ElseIf lbTel3.Text = "1+" Then 'Voer volgende instellingen uit 'instellingen na start 3
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Goed gezien, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Zeer goed, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan naar de voorbeelden."
            pv1a.Location = New System.Drawing.Point(102, 330)
            pv1a.Size = New System.Drawing.Size(110, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "openen"
            zin.Text = "  11.  Blij   openen  we  de  deur  voor  de  sint."
        ElseIf lbTel4.Text = "1+" Then 'Voer volgende instellingen uit 'instellingen na start 4
            lbTel4.Text = "1"
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Prachtig, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Geweldig, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf de persoonsvorm nu juist."
            tb1.Location = New System.Drawing.Point(151, 89)
            tb1.Size = New System.Drawing.Size(81, 28)
            Panel3.Visible = True
            tb1.Focus()
            lb1b.Text = "  1.  Vandaag  werkt  vader  in  de  tuin."
            infinitief.Text = "werken"
            pv1.Text = ""
            pv2.Text = ""
        End If
        ' Chooses the feedback sound while goedx or foutx is still visible and aan (sound on) is
        ' shown. This must run before the block below hides those flags; placed after it, no sound
        ' would ever be picked.
        If goedx.Visible = True And aan.Visible = True Then
            ' Setting URL on audio1 is what selects the sound; a local .wav file is chosen for a
            ' correct answer.
            audio1.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
        ElseIf foutx.Visible = True And aan.Visible = True Then
            ' The other local .wav file is chosen for a wrong answer.
            audio1.URL = ("C:\Cyrono-cd\Geluiden\Media\fout3.wav")
        End If
        ' While fout1 is shown, the wipe button stays visible. A goedx flag handled in the same
        ' tick hides it again just below.
        If fout1.Visible = True Then btWissen.Visible = True
        ' goedx and foutx act as one-shot events: hiding them here means the score labels are
        ' refreshed exactly once per answer. The labels show whatever GoedScore, FoutScore,
        ' TotaalScore and OpScore return.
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
        ' Priority is goed2, then goed1, then goed3. Each shows one praise message and enables
        ' Timer2000. goed1 and goed2 clear the infinitive and pv fields; goed3 clears infini and
        ' infinitief instead. These flags are not hidden here, so this block repeats on each tick
        ' while one stays visible.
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
        ' fout0 adds the three raad4 hints on top of whatever the blocks above left visible.
        If fout0.Visible = True Then
            raad4.Visible = True
            raad4a.Visible = True
            raad4b.Visible = True
        End If
        ' After any correct answer, all tb boxes lose the PaleGoldenrod marker. Timer80 then finds
        ' no tb box to focus by that colour until another handler marks one again.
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
        ' Not binds looser than =, so this reads as lbTel2 or lbTel3 differing from "0". The
        ' stem-and-ending help texts are used whenever exercise 2 or 3 has started, and they win
        ' over exercise 4. If all three markers read "0", the help texts are left as they were.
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

    ''' <summary>
    ''' One-shot timer: it disables itself first, so each start gives a single focus attempt. The
    ''' four If groups below all run. A later group that finds a match overrides focus set by an
    ''' earlier one, so a LightSkyBlue box wins over a yellow or goldenrod one. For example, with
    ''' stam1a LightYellow and tb3 LightSkyBlue, focus ends on tb3.
    ''' </summary>
    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        Timer80.Enabled = False
        ' Within each group only the first matching box in the listed order gets focus. After a
        ' reset this is stam1a, since all five boxes are LightYellow then.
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
        ' The PaleGoldenrod tb box is the active one. Only tb1 gets this colour in the shown
        ' reset.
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
        ' LightSkyBlue boxes are checked after the yellow and goldenrod groups, so when one is
        ' present it receives the final focus.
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
        ' The last group: a LightSkyBlue tb box overrides every focus choice made above, and the
        ' first such box from tb1 to tb10 wins.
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
