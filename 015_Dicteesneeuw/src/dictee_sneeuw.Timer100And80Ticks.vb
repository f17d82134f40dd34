' Drives a dictation exercise from a polling timer, keeping its state in label texts and in which
' controls are visible. On each Timer100 tick it re-pins the panel layout. If any of nine step
' labels reads "1+", it resets the exercise widgets and scores, and the first such label (checked
' 1 to 9) loads that step's word, letter tiles, sound and feedback texts. The tick then reads
' result markers set elsewhere (goedx, foutx, goed1, goed2 and their "a" variants), updates the
' score labels through GoedScore, FoutScore, TotaalScore and OpScore, starts Timer2000 or
' Timer4000, and fills the help texts for the current step group. Timer80 is a one-shot that moves
' the focus to the word box whose back colour marks it as current or wrong.
Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Timer100 tick, so every block below is evaluated again each time. Work that
    ''' must happen once per step is guarded by changing a "1+" marker to "1", and one-tick result
    ''' markers are hidden again once they are handled.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' FUNCTIES : Invulling van de panelen die gebruikt worden in voortgang
        '------------------------------------------------------------------------

        '1. Panelen 
        '------------------------------------------------------------------------
        evaluatiepanel.Location = New Point(10, 30)
        ' The panel positions are set again on every tick, so any move made elsewhere is undone by
        ' the next tick.
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' Het onzichtbare deel
        lbEv1.Location = New Point(599, 2)
        ' lbEv2 starts at y 302, which is lbEv1's top (2) plus its height (300), so the first two
        ' labels stack without a gap. lbEv3 starts at 423.
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        ' Het zichtbare deel
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        ' 2. Klikruimte
        '------------------------------------------------------------------------
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' 3. Webpagina
        '------------------------------------------------------------------------
        ' Startwaarden 
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or _
            lbTel6.Text = "1+" Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" Or lbTel9.Text = "1+" Then
            ' This reset block runs while any marker is still "1+". The branch below turns only
            ' the first such marker into "1". If two markers were "1+" at once, the reset would
            ' run again on the next tick for the second one.
            tbx.Focus()

            ' Knoppen
            ' Menu
            btUitleg.Visible = True
            uitleg.Visible = False
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            mnAudio.Visible = True
            mnInfo.Visible = False

            ' Panels
            Panel1.Visible = True
            Panel2.Visible = False
            Panel2a.Visible = False
            klikX.Visible = False
            ' Knoppen 
            btOef.Visible = False
            btVerbeter.Visible = True
            btWissen.Visible = False
            ' Letters             
            puz1x.Visible = True
            puz1y.Visible = False
            ' Empty letter slots matter later: the hint and puz1y logic further down treat
            ' puz1a.Text <> "" as a sign that letters have been entered.
            puz1a.Text = "" : puz2a.Text = "" : puz3a.Text = "" : puz4a.Text = "" : puz5a.Text = ""
            puz6a.Text = "" : puz7a.Text = "" : puz8a.Text = "" : puz9a.Text = "" : puz10a.Text = ""
            ' Woorden
            woord1.Text = "" : woord2.Text = "" : woord3.Text = "" : woord4.Text = "" : woord5.Text = ""
            woord6.Text = "" : woord7.Text = "" : woord8.Text = "" : woord9.Text = "" : woord10.Text = ""
            woordx.Text = ""
            woord.Visible = False : woordx.Visible = False : woord1.Visible = False
            woord2.Visible = False : woord3.Visible = False : woord4.Visible = False
            woord5.Visible = False : woord6.Visible = False : woord7.Visible = False
            woord8.Visible = False : woord9.Visible = False : woord10.Visible = False
            nr1.Visible = False : nr2.Visible = False : nr3.Visible = False : nr4.Visible = False : nr5.Visible = False
            nr6.Visible = False : nr7.Visible = False : nr8.Visible = False : nr9.Visible = False : nr10.Visible = False
            ' woord1 alone gets LightYellow. Timer80 focuses the first box with that colour, so
            ' this makes woord1 the current box when a step starts.
            woord1.BackColor = Color.LightYellow
            woord2.BackColor = Color.LemonChiffon : woord3.BackColor = Color.LemonChiffon
            woord4.BackColor = Color.LemonChiffon : woord5.BackColor = Color.LemonChiffon
            woord6.BackColor = Color.LemonChiffon : woord7.BackColor = Color.LemonChiffon
            woord8.BackColor = Color.LemonChiffon : woord9.BackColor = Color.LemonChiffon
            woord10.BackColor = Color.LemonChiffon
            goed1a.Visible = False : goed2a.Visible = False : goed1.Visible = False
            goed2.Visible = False : fout1.Visible = False : fout1a.Visible = False
            ' Only the neutral hint raad0 starts out visible. raad1 to raad3 are shown later by
            ' the result handling.
            raad0.Visible = True : raad1.Visible = False : raad2.Visible = False : raad3.Visible = False
            lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
            ' The score labels and the Goed, Fout, Totaal and op fields are zeroed together, so
            ' each new step starts counting from zero.
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            ' verbergen van niet meer gebruikte panelen in evaluatiepaneel
            ' Evaluatiepaneel
            evaluatiepanel.Visible = False
            ' Panelen van punt 
            picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False

        End If

        ' 4. Intro
        ' Deel 1: Leeuw, druif, scheur
        If lbTel1.Text = "1+" Then  ' De Leeuw
            ' Setting the marker to "1" stops this branch, and the reset above, from running again
            ' on the next tick. The later "<> "0"" tests still treat "1" as an active step.
            lbTel1.Text = "1"
            btUitleg.Visible = False : btVerbeter.Visible = False
            ' informatiemiddelen
            mnInfo.Visible = True
            ' raadgevingen
            raad0.Text = tbNaam.Text & ", bekijk het woord goed en klik op de juiste letters."
            ' The learner's name is read from tbNaam only when the step starts, so the feedback
            ' texts keep the name as it was at that moment.
            raad1.Text = "Juist, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Goed, " & tbNaam.Text & " !   Doe zo voort."
            ' geluid
            audio.URL = "C:\Cyrono-cd\Geluiden\leeuw.mp3"
            ' woord uitspellen
            puz1x.Text = "leeuw"
            ' The tiles hold each distinct letter of the word once, shuffled. "leeuw" has the
            ' letters l, e, u, w (e repeats), so four tiles are used and puz5 to puz8 are cleared.
            puz1.Text = "u" : puz2.Text = "l" : puz3.Text = "w" : puz4.Text = "e"
            puz5.Text = "" : puz6.Text = "" : puz7.Text = "" : puz8.Text = ""
        ElseIf lbTel2.Text = "1+" Then  ' De Druiven
            lbTel2.Text = "1"
            btUitleg.Visible = False : btVerbeter.Visible = False
            ' raadgevingen
            raad0.Text = tbNaam.Text & ", bekijk het woord goed en klik op de juiste letters."
            raad1.Text = "Knap, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Mooi, " & tbNaam.Text & " !   Doe zo voort."
            ' geluid
            audio.URL = "C:\Cyrono-cd\Geluiden\druif.mp3"
            ' woord uitspellen
            puz1x.Text = "druif"
            ' "druif" has five distinct letters, i, f, d, u, r, so five tiles are filled and three
            ' are cleared.
            puz1.Text = "i" : puz2.Text = "f" : puz3.Text = "d" : puz4.Text = "u" : puz5.Text = "r"
            puz6.Text = "" : puz7.Text = "" : puz8.Text = ""
        ElseIf lbTel3.Text = "1+" Then  ' De Scheur
            lbTel3.Text = "1"
            btUitleg.Visible = False : btVerbeter.Visible = False
            ' raadgevingen
            raad0.Text = tbNaam.Text & ", bekijk het woord goed en klik op de juiste letters."
            raad1.Text = "Bravo, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Prima, " & tbNaam.Text & " !   Doe zo voort."
            ' woord uitspellen
            puz1x.Text = "scheur"
            ' geluid
            audio.URL = "C:\Cyrono-cd\Geluiden\scheur.mp3"
            ' "scheur" has six distinct letters, h, u, s, r, c, e, so only puz7 and puz8 stay
            ' empty.
            puz1.Text = "h" : puz2.Text = "u" : puz3.Text = "s" : puz4.Text = "r" : puz5.Text = "c"
            puz6.Text = "e" : puz7.Text = "" : puz8.Text = ""

            ' Deel 2: het eerste woord
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            ' Steps 4 to 6 hide the audio menu and show the TOON-WOORD button (btWoord) instead of
            ' the letter puzzle.
            mnAudio.Visible = False
            Panel2.Visible = True : btWoord.Visible = True
            raad0.Text = tbNaam.Text & ", klik op de TOON-WOORD-KNOP"
            raad1.Text = "Goed zo, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !   Doe zo voort."

            ' Deel 3: het tweede woord
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            mnAudio.Visible = False
            Panel2.Visible = True : btWoord.Visible = True
            raad0.Text = tbNaam.Text & ", klik op de TOON-WOORD-KNOP"
            raad1.Text = "Proficiat, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !   Doe zo voort."

            ' Deel 4: het derde woord
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            mnAudio.Visible = False
            Panel2.Visible = True : btWoord.Visible = True
            raad0.Text = tbNaam.Text & ", klik op de TOON-WOORD-KNOP"
            raad1.Text = "Flink zo, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Zeer goed, " & tbNaam.Text & " !   Doe zo voort."

            ' Deel 5: Eerste woord + volgend woord
        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            ' Steps 7 to 9 hide btWoord and open the typing panel. woord1 is shown and focused so
            ' the learner can type straight away.
            Panel2.Visible = True : Panel2a.Visible = True : btWoord.Visible = False
            nr1.Visible = True : woord1.Visible = True : woord1.Focus()
            raad0.Text = tbNaam.Text & ", luister aandachtig naar het woord en schrijf het zonder fouten."
            raad1.Text = "Uitstekend, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !   Doe zo voort."
            ' Steps 7 to 9 use the same three sound files as steps 1 to 3, in the same order.
            audio.URL = "C:\Cyrono-cd\Geluiden\leeuw.mp3"
        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "1"
            Panel2.Visible = True : Panel2a.Visible = True : btWoord.Visible = False
            nr1.Visible = True : woord1.Visible = True : woord1.Focus()
            raad0.Text = tbNaam.Text & ", luister aandachtig naar het woord en schrijf het zonder fouten."
            raad1.Text = "Goed gezien, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Knap gedaan, " & tbNaam.Text & " !   Doe zo voort."
            audio.URL = "C:\Cyrono-cd\Geluiden\druif.mp3"
        ElseIf lbTel9.Text = "1+" Then
            lbTel9.Text = "1"
            Panel2.Visible = True : Panel2a.Visible = True : btWoord.Visible = False
            nr1.Visible = True : woord1.Visible = True : woord1.Focus()
            raad0.Text = tbNaam.Text & ", luister aandachtig naar het woord en schrijf het zonder fouten."
            raad1.Text = "Fantastisch, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Formidabel, " & tbNaam.Text & " !   Doe zo voort."
            audio.URL = "C:\Cyrono-cd\Geluiden\scheur.mp3"
        End If

        ' 5. Evaluatie
        '------------------------------------------------------------------------
        'Geluiden bij foute en bij goede puzzels
        If goedx.Visible = True And aan.Visible = True Then
            ' A sound plays only while "aan" is visible. goedx and foutx are hidden again further
            ' down in this same tick, so each result sets the sound once.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If
        ' btWissen is shown for a wrong typed answer. If goedx is also visible in this tick, the
        ' result block below hides it again.
        If fout1a.Visible = True Then
            btWissen.Visible = True  'KnopWissen
        End If
        'Resultaat
        If goedx.Visible = True Then
            ' goedx and foutx act as one-tick signals. They are cleared here as soon as they are
            ' handled, so each result updates the score labels once rather than on every tick.
            goedx.Visible = False : fout1.Visible = False : fout1a.Visible = False : btWissen.Visible = False
            tbx.Focus()
            lbGoed.Text = GoedScore() : lbTot.Text = TotaalScore() : lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            ' A wrong result shows raad3 and woordx and hides every success marker and the typing
            ' panel, so the learner sees the feedback rather than the input box.
            foutx.Visible = False : raad3.Visible = True : goed1.Visible = False : goed2.Visible = False
            goed1a.Visible = False : goed2a.Visible = False : Panel2a.Visible = False : woordx.Visible = True
            lbFout.Text = FoutScore() : lbTot.Text = TotaalScore() : lbOp.Text = OpScore()
        End If

        '19. Knoppen
        If btWoord.Visible = True Then
            ' This runs after the step setup, so it overrides btVerbeter there. The correct button
            ' stays visible only while btWoord is hidden, and this is applied again on every tick.
            btVerbeter.Visible = False
        Else : btVerbeter.Visible = True
        End If

        '20. Puzzel met Lawaai, kieuwen en ruiker gaat niet naar evaluatie
        If goed2a.Visible = True And woord10.Text = "kieuwen" Or goed2a.Visible = True And woord10.Text = "lawaai" Or goed2a.Visible = True And woord10.Text = "ruiker" Then
            ' Reached when goed2a is visible and woord10 holds one of the three listed words. And
            ' binds tighter than Or, so each goed2a-and-word pair is tested as a unit. Timer2000
            ' is then started.
            btWoord.Visible = False
            raad2.Visible = True : raad3.Visible = False : woordx.Visible = False
            Timer2000.Enabled = True
        End If
        '21. Punten op tijd op 0 
        If goed1a.Visible = True Then  ' Puzzels 
            ' Only the first visible marker is handled, in the order goed1a, goed2a, goed1, goed2.
            ' The "a" variants also hide Panel2a and woordx, and the plain ones show klikX. Every
            ' branch starts Timer2000.
            raad1.Visible = True : raad3.Visible = False : woordx.Visible = False
            Panel2a.Visible = False : Timer2000.Enabled = True
        ElseIf goed2a.Visible = True Then   'Luistertraining
            raad2.Visible = True : raad3.Visible = False : woordx.Visible = False
            Panel2a.Visible = False : Timer2000.Enabled = True
        ElseIf goed1.Visible = True Then   ' Puzzels 
            klikX.Visible = True : raad1.Visible = True : raad3.Visible = False
            Timer2000.Enabled = True
        ElseIf goed2.Visible = True Then  'Luistertraining
            klikX.Visible = True : raad2.Visible = True : raad3.Visible = False
            Timer2000.Enabled = True
        End If

        'Meteen klaar
        If btOef.Visible = True Then
            ' raad0 can be set several times in one tick. The later assignments in the
            ' woord/btWoord block come after this one, so they win when they apply.
            raad0.Text = tbNaam.Text & ", klik op VOLGEND WOORD."
        ElseIf puz1a.Text <> "" Then
            raad0.Text = tbNaam.Text & ", klik op de juiste letters."
        End If
        'Fout en juist
        If fout1.Visible = True Then
            ' A wrong puzzle answer overrides the other cases and hides puz1y.
            raad3.Text = "Fout, " & tbNaam.Text & ", kijk goed naar het woord bovenaan."
            puz1y.Visible = False
        ElseIf fout1.Visible = False And goed1.Visible = False And puz1a.Text <> "" Or _
                fout1.Visible = False And goed2.Visible = False And puz1a.Text <> "" Then
            ' Because And binds tighter than Or, this reads: fout1 is hidden, letters have been
            ' entered, and goed1 or goed2 is hidden.
            puz1y.Visible = True
        ElseIf fout1a.Visible = True Then
            ' Reached only when fout1 is hidden and the puz1y condition above failed, for example
            ' when no letters have been entered.
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het woord in het geel en schrijf het nu juist."
        End If
        If woord.Visible = True Then
            ' While woord is visible, Timer4000 is started again on every tick.
            Timer4000.Enabled = True
        ElseIf btWoord.Visible = True Then
            ' The hint points to the Alt+W shortcut for btWoord while that button is available.
            raad0.Text = tbNaam.Text & ", houd de Alt-toets ingedrukt en tik dan op de letter w."
        ElseIf woord.Visible = False And lbTel4.Text <> "0" Or woord.Visible = False And lbTel5.Text <> "0" _
            Or woord.Visible = False And lbTel6.Text <> "0" Then
            ' lbTel4 to lbTel6 hold "0" until their step begins. Any other value ("1+" or "1")
            ' means a step from 4 to 6 has started, so the typing hint applies once woord is
            ' hidden.
            raad0.Text = tbNaam.Text & ", tik het woord zonder fouten in het vak."
        End If

        ' Info Menu
        If lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then   'TelWoord 
            ' Steps 4 to 6 are checked first. If any of their labels is not "0", these help texts
            ' win even when a label from 7 to 9 is also not "0".
            uit1.Text = "Klik    met    de    muis    op   TOON   WOORD   of   houd   de " & _
            "ALT-toets   ingedrukt terwijl   je   op   de   letter   W    drukt.  Het  woord   dat " & _
            " je  moet  schrijven  kun  je vier seconden  bekijken.  Daarna  verdwijnt  het  en  verschijnt  er  een  vak."
            uit2.Text = "Als   je   het   woord   in   dat   vak  ingetikt  hebt  en  nagekeken, " & _
            " druk  je  op  de ALT-toets   samen   met   de   letter    V   of   je   klikt   op   de   " & _
            "verbeterknop."
            uit3.Text = "Als    het    vakje    blauw   wordt,   is   het   woord   fout   geschreven " & _
            "  en   zie   je bovenaan  de  juiste  schrijfwijze. Dan  moet je eerst verbeteren " & _
            " en  controleren voor je verder kunt."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door op de Alt-toets te drukken samen " & _
            "met de letter   G   of   door   op   de  onderste  knop  te  klikken.  Je kunt ook verbeteren" & _
            " zonder het invulvak leeg te maken."
            uit5.Text = "Als het antwoord nu juist  is, verschijnt de TOON-WOORD- knop  en  kun  je " & _
            " het volgende woord bekijken en schrijven."
            uit6.Text = "Vul   zo   alle   vakjes  in.  Controleer  telkens  met  de  ALT-toets " & _
            " samen  met de  letter V  of  met  de  verbeterknop."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet " & _
             " meer  intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,  " & _
            " kun   je  weer  intikken."
        ElseIf lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Then   'TelVolgend 
            ' Steps 7 to 9 explain listening to the word again instead of viewing it. uit3, uit4,
            ' uit6 and uit7 say the same as in the branch above.
            uit1.Text = "Het   woord   dat   je   moet  schrijven  kun  je  telkens  opnieuw " & _
            " horen  als  je  op het  witte  driehoekje  links  van  ZEG  WOORD  klikt."
            uit2.Text = "Als   je   het   gehoorde   woord  in  het  lichte  vak  ingetikt  hebt " & _
            " en  nagekeken, druk je op de ALT-toets samen met de letter V  of  je klikt op " & _
            "de verbeterknop."
            uit3.Text = "Als    het    vakje    blauw   wordt,   is   het   woord   fout   geschreven " & _
            "  en   zie   je bovenaan  de  juiste  schrijfwijze. Dan  moet je eerst verbeteren " & _
            " en  controleren voor je verder kunt."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door op de Alt-toets te drukken samen " & _
            "met de letter   G   of   door   op   de  onderste  knop  te  klikken.  Je kunt ook verbeteren" & _
            " zonder het invulvak leeg te maken."
            uit5.Text = "Als   het   antwoord   juist   is,  hoor   je   het   volgende  woord.   Klik " & _
            "  op   het    witte   drie- hoekje van de ZEG-WOORD-knop als je het woord nog eens " & _
            "wil horen."
            uit6.Text = "Vul   zo   alle   vakjes  in.  Controleer  telkens  met  de  ALT-toets " & _
            " samen  met de  letter V  of  met  de  verbeterknop."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet " & _
             " meer  intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,  " & _
             " kun   je  weer  intikken."
        End If

    End Sub
    ''' <summary>
    ''' Acts once each time another part of the form enables Timer80, moving the focus back to the
    ''' current word box.
    ''' </summary>
    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick ' Focus puzzel
        ' Disabling the timer first makes this a one-shot, so the focus is not taken away from the
        ' user again on later ticks.
        Timer80.Enabled = False
        ' The LightYellow box that comes first, from woord1 to woord10, gets the focus. That is
        ' woord1 after a step reset.
        If woord1.BackColor = Color.LightYellow Then : woord1.Focus()
        ElseIf woord2.BackColor = Color.LightYellow Then : woord2.Focus()
        ElseIf woord3.BackColor = Color.LightYellow Then : woord3.Focus()
        ElseIf woord4.BackColor = Color.LightYellow Then : woord4.Focus()
        ElseIf woord5.BackColor = Color.LightYellow Then : woord5.Focus()
        ElseIf woord6.BackColor = Color.LightYellow Then : woord6.Focus()
        ElseIf woord7.BackColor = Color.LightYellow Then : woord7.Focus()
        ElseIf woord8.BackColor = Color.LightYellow Then : woord8.Focus()
        ElseIf woord9.BackColor = Color.LightYellow Then : woord9.Focus()
        ElseIf woord10.BackColor = Color.LightYellow Then : woord10.Focus()
        End If
        ' This second pass runs after the first. A LightSkyBlue box, the colour the help text
        ' gives to a wrongly written word, gets the focus last and so takes it from any yellow
        ' box.
        If woord1.BackColor = Color.LightSkyBlue Then : woord1.Focus()
        ElseIf woord2.BackColor = Color.LightSkyBlue Then : woord2.Focus()
        ElseIf woord3.BackColor = Color.LightSkyBlue Then : woord3.Focus()
        ElseIf woord4.BackColor = Color.LightSkyBlue Then : woord4.Focus()
        ElseIf woord5.BackColor = Color.LightSkyBlue Then : woord5.Focus()
        ElseIf woord6.BackColor = Color.LightSkyBlue Then : woord6.Focus()
        ElseIf woord7.BackColor = Color.LightSkyBlue Then : woord7.Focus()
        ElseIf woord8.BackColor = Color.LightSkyBlue Then : woord8.Focus()
        ElseIf woord9.BackColor = Color.LightSkyBlue Then : woord9.Focus()
        ElseIf woord10.BackColor = Color.LightSkyBlue Then : woord10.Focus()
        End If
    End Sub
End Class
