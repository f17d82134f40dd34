' Drives a multi-step exercise form by polling its own controls on timer ticks instead of reacting
' to each input directly. Timer100_Tick treats a "1+" in one of the lbTel labels as a one-shot
' request. It resets every field, counter and feedback control, lays out the one exercise that was
' asked for, and writes "1" back to that label. On later ticks it turns flag controls such as
' goedx, foutx, goed1 to goed3 and fout0 into score updates, feedback messages and a restart of
' Timer2000. Background colours are shared state: LightYellow, PaleGoldenrod and LightSkyBlue mark
' which input field Timer80_Tick gives the focus to.
Partial Public Class deelwoord3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Timer100 tick, so each block either repeats harmlessly or is guarded by a flag
    ''' that the block clears itself. The blocks run in a fixed order, and later blocks read
    ''' controls that earlier blocks have just changed in the same tick.
    ''' </summary>
    Private Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick
        ' These positions and sizes are set again on every tick, so moving these panels or lists
        ' anywhere else is undone within one timer interval.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        lbEv1.Size = New Drawing.Size(379, 300)
        lbEv2.Size = New Drawing.Size(379, 127)
        lbEv3.Size = New Drawing.Size(379, 175)

        ' Because this check repeats each tick, focus is pulled back to tbNaam for as long as its
        ' text stays empty.
        If tbNaam.Text = "" Then tbNaam.Focus()
        ' This reset is shared by all four exercises, and VB's Or evaluates all four comparisons.
        ' It must come before the exercise-specific branch below, which shows again the panels and
        ' texts that this block hides or clears.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
            ' mnInfo is hidden here and shown again only in the lbTel1 branch, so it ends up
            ' visible for that exercise alone.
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
            ' All ten lb*a labels get the same blue text before any exercise-specific layout is
            ' applied.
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

            ' Every row label and input box goes back to LemonChiffon, which carries no meaning
            ' for Timer80_Tick.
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
            ' Only tb1 gets PaleGoldenrod. Timer80_Tick focuses the first tb box with that colour,
            ' so this makes tb1 the starting box.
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
            ' Every tb box and lb*a label is parked at a corner and shrunk to 1 by 1 pixel
            ' (below), which keeps it out of view. The lbTel1 and lbTel4 branches then give a real
            ' position and size to the ones they need.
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
            tb1.Size = New Drawing.Size(1, 1)
            tb2.Size = New Drawing.Size(1, 1)
            tb3.Size = New Drawing.Size(1, 1)
            tb4.Size = New Drawing.Size(1, 1)
            tb5.Size = New Drawing.Size(1, 1)
            tb6.Size = New Drawing.Size(1, 1)
            tb7.Size = New Drawing.Size(1, 1)
            tb8.Size = New Drawing.Size(1, 1)
            tb9.Size = New Drawing.Size(1, 1)
            tb10.Size = New Drawing.Size(1, 1)
            lb1a.Size = New Drawing.Size(1, 1)
            lb2a.Size = New Drawing.Size(1, 1)
            lb3a.Size = New Drawing.Size(1, 1)
            lb4a.Size = New Drawing.Size(1, 1)
            lb5a.Size = New Drawing.Size(1, 1)
            lb6a.Size = New Drawing.Size(1, 1)
            lb7a.Size = New Drawing.Size(1, 1)
            lb8a.Size = New Drawing.Size(1, 1)
            lb9a.Size = New Drawing.Size(1, 1)
            lb10a.Size = New Drawing.Size(1, 1)
            ' Index 1 is left out of these clears. lb1a and lb1 receive new text in the lbTel1
            ' branch, and lb1b receives new text in the lbTel4 branch.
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
            pv1a.Text = ""
            voor1.Text = ""
            voor2.Text = ""
            voor3.Text = ""
            ge2.Text = ""
            ' Focus goes to stam1a right away. The colour set next also makes stam1a the first
            ' match in Timer80_Tick's LightYellow chain, which starts with stam1a.
            stam1a.Focus()
            deelwoord.Text = "Ik  heb"
            ' LightYellow is the mark Timer80_Tick looks for. The first LightYellow field in the
            ' order stam1a, voor1, stam2a, uitgang1a, voor2, voor3, ge2, stam3a, uitgang2a, pv1a
            ' receives focus.
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            stam3a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            voor1.BackColor = Color.LightYellow
            voor2.BackColor = Color.LightYellow
            voor3.BackColor = Color.LightYellow
            ge2.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
            stam3x.Visible = True
            ge2x.Visible = True
            voor1x.Visible = True
            voor2x.Visible = True
            voor3x.Visible = True
            pv3.Location = New Point(238, 5)
            ' All feedback messages and result flags are hidden, so the goed/fout branches further
            ' down do nothing on the reset tick.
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
            ' The visible counters and the fields Goed, Fout, Totaal and op all go back to 0, so a
            ' new exercise starts with clean scores. Reset labels and fields together so that they
            ' stay in agreement.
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
        ' Only one exercise is set up per tick, because ElseIf picks the first label reading "1+"
        ' in the order lbTel1 to lbTel4. Writing "1" back clears the request, so neither the reset
        ' nor this setup runs again on the next tick. The value "1" still differs from "0", so the
        ' help-text check at the end keeps matching.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            mnInfo.Visible = True
            btUitleg.Visible = False
            btVerbeter.Visible = False
            ' The messages include tbNaam.Text as it is at setup time. A name typed later appears
            ' only after the next setup.
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Flink zo, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !   Doe zo voort."
            raad4.Text = "Klik nu juist, " & tbNaam.Text & " !"
            Panel1.Visible = True
            titel.Visible = True
            ' In this exercise only row 1 is shown at first. Rows 2 to 10 stay hidden, but their
            ' lb*a labels already get their final position and size here.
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
            ' Each lb*a label sits 45 pixels below the previous one (y = 10, 55, 100, … 415), one
            ' per sentence row. The x positions and widths differ per row.
            lb1a.Location = New Point(252, 10)
            lb1a.Size = New Drawing.Size(83, 25)
            lb2a.Location = New Point(264, 55)
            lb2a.Size = New Drawing.Size(100, 25)
            lb3a.Location = New Point(293, 100)
            lb3a.Size = New Drawing.Size(110, 25)
            lb4a.Location = New Point(460, 145)
            lb4a.Size = New Drawing.Size(110, 25)
            lb5a.Location = New Point(466, 190)
            lb5a.Size = New Drawing.Size(114, 25)
            lb6a.Location = New Point(389, 235)
            lb6a.Size = New Drawing.Size(106, 25)
            lb7a.Location = New Point(335, 280)
            lb7a.Size = New Drawing.Size(107, 25)
            lb8a.Location = New Point(322, 325)
            lb8a.Size = New Drawing.Size(116, 25)
            lb9a.Location = New Point(360, 370)
            lb9a.Size = New Drawing.Size(103, 25)
            lb10a.Location = New Point(227, 415)
            lb10a.Size = New Drawing.Size(137, 25)
            ' Row 1 is filled in here. The text of the other rows is left empty, as the reset made
            ' it.
            lb1a.Text = "afgezet"
            lb1.Text = "   1.  De  hele  straat  was  afgezet  omwille  van  het  gaslek."
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Knap, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Mooi, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan."
            pv1a.Location = New Point(262, 330)
            pv1a.Size = New Drawing.Size(83, 25)
            Panel2.Visible = True
            stam1a.Focus()
            ' infini holds the verb and zin the sentence. The verb is cleared again when goed3 is
            ' handled below.
            infini.Text = "afzetten"
            deelwoord.Text = "Ik  heb"
            zin.Text = "   1.  De  hele  straat  was  afgezet  omwille  van  het  gaslek."
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Bravo, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan."
            pv1a.Location = New Point(474, 330)
            pv1a.Size = New Drawing.Size(123, 25)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "doorstappen"
            deelwoord.Text = "Ik  heb"
            zin.Text = " 1.  Tijdens  die  tocht  hebben  de  kinderen  flink  doorgestapt ."
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Uitstekend, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf het deelwoord nu juist."
            ' tb1 is the only box given a usable size here. tb2 to tb10 stay at 1 by 1 pixel from
            ' the reset.
            tb1.Location = New Point(252, 90)
            tb1.Size = New Drawing.Size(83, 25)
            Panel3.Visible = True
            tb1.Focus()
            lb1b.Text = "   1.  De  hele  straat  was  afgezet  omwille  van  het  gaslek."
            infinitief.Text = "afzetten"
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
        End If
        ' The sound must be chosen before the next block hides goedx and foutx. aan being visible
        ' works as the sound switch, and the reset turns it on.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If
        ' btWissen can be shown here and then hidden again in the same tick by the goedx branch
        ' below.
        If fout1.Visible = True Then btWissen.Visible = True

        ' goedx and foutx act as one-shot signals. Each is hidden as soon as it is handled, so one
        ' result updates the labels only once. If both are visible, goedx is handled first and
        ' foutx waits for the next tick.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            fout0.Visible = False
            btWissen.Visible = False
            hulp.Text = ""
            pv3.Location = New Point(237, 5)
            ' GoedScore, TotaalScore and OpScore are only copied into the labels through CStr;
            ' this block doesn't change them.
            lbGoed.Text = CStr(GoedScore)
            lbTot.Text = CStr(TotaalScore)
            lbOp.Text = CStr(OpScore)
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            lbFout.Text = CStr(FoutScore)
            lbTot.Text = CStr(TotaalScore)
            lbOp.Text = CStr(OpScore)
        End If
        ' The goed flags are tested in the order goed2, goed1, goed3, so if several are visible
        ' only the first one picks the message. These flags aren't hidden here, so the branch
        ' repeats, and re-enables Timer2000, on every tick while its flag stays visible.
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
            hulp.Text = ""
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
            hulp.Text = ""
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
        ' In a single-line If, every statement after Then depends on the condition, including
        ' those after colons. So all three raad4 labels appear only while fout0 is visible.
        If fout0.Visible = True Then raad4.Visible = True : raad4a.Visible = True : raad4b.Visible = True
        ' Setting every tb box to LemonChiffon removes the PaleGoldenrod mark. Timer80_Tick then
        ' finds no PaleGoldenrod tb box until one is coloured again.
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
        ' The help texts are rewritten on every tick. After setup the chosen lbTel label reads
        ' "1", not "0", so that exercise's texts stay in place. If more than one label is nonzero,
        ' lbTel2 or lbTel3 wins over lbTel4.
        If lbTel2.Text <> "0" Or lbTel3.Text <> "0" Then
            uit1.Text = "De   cursor   knippert  in  het  vak  naast   VANDAAG.  Typ  in  dat  vak  de  ik-vorm van het werkwoord dat je in het blauwe vak ziet."
            uit2.Text = "Als  je   het   woord   ingetikt  hebt  én  nagekeken, druk je op  de ALT-toets samen met de letter V  of  je  klikt  op  de  verbeterknop.  Als het vakje blauw wordt, is het woord verkeerd geschreven en moet je verbeteren en controleren voor je verder kunt."
            uit3.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter  G  of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit4.Text = "Als  het  woord  juist  is,  verschijnt het volgende vak. Daarin tik je het tweede deel van  de  ik-vorm. In het vak naast GISTEREN moet je weer het eerste deel van de ik-vorm invullen."
            uit5.Text = "In  het  vak  naast  IK HEB  tik je eerst het tweede deel van de ik-vorm. In het vakje ernaast  moet   g e.  In  het  laatste  kleine  vakje  moet  de uitgang van het voltooid deelwoord: d  of  t.  Als er niets bij moet, tik je  /  in."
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

    ''' <summary>
    ''' Chooses which input field gets focus by looking only at background colours. It runs once
    ''' each time Timer80 is enabled, because it switches the timer off first.
    ''' </summary>
    Private Sub Timer80_Tick(sender As Object, e As EventArgs) Handles Timer80.Tick
        Timer80.Enabled = False
        ' Each of the four chains gives focus to the first field that matches in its own order.
        ' The chains run one after another and the last Focus call wins. A LightSkyBlue match
        ' therefore overrides LightYellow and PaleGoldenrod, and a tb box overrides a stam/voor
        ' field of the same colour. Example: if stam2a is LightYellow and tb3 is LightSkyBlue,
        ' focus goes to stam2a, then tb3, and stays on tb3.
        If stam1a.BackColor = Color.LightYellow Then
            stam1a.Focus()
        ElseIf voor1.BackColor = Color.LightYellow Then
            voor1.Focus()
        ElseIf stam2a.BackColor = Color.LightYellow Then
            stam2a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightYellow Then
            uitgang1a.Focus()
        ElseIf voor2.BackColor = Color.LightYellow Then
            voor2.Focus()
        ElseIf voor3.BackColor = Color.LightYellow Then
            voor3.Focus()
        ElseIf ge2.BackColor = Color.LightYellow Then
            ge2.Focus()
        ElseIf stam3a.BackColor = Color.LightYellow Then
            stam3a.Focus()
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

        ' LightSkyBlue fields are checked in the same field order as the LightYellow chain. Coming
        ' later, a match here replaces any focus set above.
        If stam1a.BackColor = Color.LightSkyBlue Then
            stam1a.Focus()
        ElseIf voor1.BackColor = Color.LightSkyBlue Then
            voor1.Focus()
        ElseIf stam2a.BackColor = Color.LightSkyBlue Then
            stam2a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightSkyBlue Then
            uitgang1a.Focus()
        ElseIf voor2.BackColor = Color.LightSkyBlue Then
            voor2.Focus()
        ElseIf voor3.BackColor = Color.LightSkyBlue Then
            voor3.Focus()
        ElseIf ge2.BackColor = Color.LightSkyBlue Then
            ge2.Focus()
        ElseIf stam3a.BackColor = Color.LightSkyBlue Then
            stam3a.Focus()
        ElseIf uitgang2a.BackColor = Color.LightSkyBlue Then
            uitgang2a.Focus()
        ElseIf pv1a.BackColor = Color.LightSkyBlue Then
            pv1a.Focus()
        End If
        ' This chain runs last, so a LightSkyBlue tb box takes the focus over every other match.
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
