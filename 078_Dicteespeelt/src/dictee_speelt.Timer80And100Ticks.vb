' Runs the timed behaviour of a dictation-practice form through two tick handlers. The form's
' state lives in its controls: lbTel1 to lbTel6 read "1+" for an exercise just chosen, "1" while
' it is active and "0" otherwise, and the visibility of flags such as goedx, foutx, goed1 and
' goed2 reports results set elsewhere. Timer80 is one-shot and moves focus to the current answer
' box, which is marked by its background colour. Timer100 reapplies the layout on every tick and
' starts a chosen exercise. It then consumes the result flags into the score labels and sets the
' hint and instruction texts, enabling Timer2000 or Timer3000 when a step is finished.
Partial Public Class dictee_speelt
    Inherits System.Windows.Forms.Form

    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        ' Disabling the timer first makes this handler run once per enable, so Timer80 fires again
        ' only when other code switches it back on.
        Me.Timer80.Enabled = False
        ' Only the lowest-numbered box with a LightYellow background gets focus, because the
        ' ElseIf chain stops at the first match; if no box has this colour, this chain does
        ' nothing.
        If woord1.BackColor = Color.LightYellow Then
            woord1.Focus()
        ElseIf woord2.BackColor = Color.LightYellow Then
            woord2.Focus()
        ElseIf woord3.BackColor = Color.LightYellow Then
            woord3.Focus()
        ElseIf woord4.BackColor = Color.LightYellow Then
            woord4.Focus()
        ElseIf woord5.BackColor = Color.LightYellow Then
            woord5.Focus()
        ElseIf woord6.BackColor = Color.LightYellow Then
            woord6.Focus()
        ElseIf woord7.BackColor = Color.LightYellow Then
            woord7.Focus()
        ElseIf woord8.BackColor = Color.LightYellow Then
            woord8.Focus()
        ElseIf woord9.BackColor = Color.LightYellow Then
            woord9.Focus()
        ElseIf woord10.BackColor = Color.LightYellow Then
            woord10.Focus()
        End If
        ' This chain runs after the yellow one, so a LightSkyBlue box overrides it. For example,
        ' with woord3 yellow and woord5 blue, focus ends on woord5; with neither colour present,
        ' focus is left where it was.
        If woord1.BackColor = Color.LightSkyBlue Then
            woord1.Focus()
        ElseIf woord2.BackColor = Color.LightSkyBlue Then
            woord2.Focus()
        ElseIf woord3.BackColor = Color.LightSkyBlue Then
            woord3.Focus()
        ElseIf woord4.BackColor = Color.LightSkyBlue Then
            woord4.Focus()
        ElseIf woord5.BackColor = Color.LightSkyBlue Then
            woord5.Focus()
        ElseIf woord6.BackColor = Color.LightSkyBlue Then
            woord6.Focus()
        ElseIf woord7.BackColor = Color.LightSkyBlue Then
            woord7.Focus()
        ElseIf woord8.BackColor = Color.LightSkyBlue Then
            woord8.Focus()
        ElseIf woord9.BackColor = Color.LightSkyBlue Then
            woord9.Focus()
        ElseIf woord10.BackColor = Color.LightSkyBlue Then
            woord10.Focus()
        End If
    End Sub

    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' Positions and sizes are set again on every tick, so while Timer100 is enabled any other
        ' change to these controls' layout is overwritten.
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
        ' An empty name box takes focus, but later Focus calls in the same tick, such as tbx or
        ' woord1, can move it away again.
        If tbNaam.Text = "" Then
            tbNaam.Focus()
        End If
        ' Because the test uses Or across all six labels, any freshly chosen exercise triggers
        ' this reset: scores go to zero, all answer boxes are cleared and hidden, and the feedback
        ' pictures and evaluation panel are hidden.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Then
            tbx.Focus()
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            btUitleg.Visible = True
            uitleg.Visible = False
            mnAudio.Visible = True
            Panel1.Visible = True
            Panel1b.Visible = True
            Panel1a.Visible = True
            Panel2.Visible = False
            Panel2a.Visible = False
            mnInfo.Visible = False
            klikX.Visible = False
            btOef.Visible = False
            btWoord.Visible = False
            btVerbeter.Visible = True
            btWissen.Visible = False
            puz1x.Visible = True
            puz1y.Visible = False
            puz1a.Text = ""
            puz2a.Text = ""
            puz3a.Text = ""
            puz4a.Text = ""
            puz5a.Text = ""
            puz6a.Text = ""
            woord1.Text = ""
            woord2.Text = ""
            woord3.Text = ""
            woord4.Text = ""
            woord5.Text = ""
            woord6.Text = ""
            woord7.Text = ""
            woord8.Text = ""
            woord9.Text = ""
            woord10.Text = ""
            woordx.Text = ""
            woord.Visible = False
            woordx.Visible = False
            woord1.Visible = False
            woord2.Visible = False
            woord3.Visible = False
            woord4.Visible = False
            woord5.Visible = False
            woord6.Visible = False
            woord7.Visible = False
            woord8.Visible = False
            woord9.Visible = False
            woord10.Visible = False
            ' woord1 becomes the only LightYellow box, which makes it the box Timer80 focuses; the
            ' other nine get LemonChiffon so that they fail both of Timer80's colour tests.
            woord1.BackColor = Color.LightYellow
            woord2.BackColor = Color.LemonChiffon
            woord3.BackColor = Color.LemonChiffon
            woord4.BackColor = Color.LemonChiffon
            woord5.BackColor = Color.LemonChiffon
            woord6.BackColor = Color.LemonChiffon
            woord7.BackColor = Color.LemonChiffon
            woord8.BackColor = Color.LemonChiffon
            woord9.BackColor = Color.LemonChiffon
            woord10.BackColor = Color.LemonChiffon
            nr1.Visible = False
            nr2.Visible = False
            nr3.Visible = False
            nr4.Visible = False
            nr5.Visible = False
            nr6.Visible = False
            nr7.Visible = False
            nr8.Visible = False
            nr9.Visible = False
            nr10.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' The displayed labels and the Goed, Fout, Totaal and op fields are reset together, so
            ' the screen and the counters both start from zero.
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
        ' Only the first label reading "1+", checked in order 1 to 6, is handled. Replacing "1+"
        ' with "1" keeps the reset block from running again on the next tick, while the label
        ' stays non-"0" for the later checks. Example: with lbTel3 at "1+", this tick resets and
        ' sets "1"; on later ticks only the lbTel3 <> "0" branches apply.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            btUitleg.Visible = False
            btVerbeter.Visible = False
            raad0.Text = tbNaam.Text + ", bekijk het woord goed en klik op de juiste letters."
            raad1.Text = "Goed zo, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Fijn zo, " + tbNaam.Text + " !  Je bent goed bezig."
            ' Exercises 1 and 5 load klas.mp3, and exercises 2 and 6 load past.mp3, which matches
            ' the word shown in puz1x for exercises 1 and 2.
            audio.URL = "C:\Cyrono-cd\Geluiden\klas.mp3"
            ' puz1 to puz4 hold the four letters of puz1x in a mixed order, and puz5 and puz6 are
            ' blanked because the word has only four letters.
            puz1x.Text = "klas"
            puz1.Text = "a"
            puz2.Text = "k"
            puz3.Text = "s"
            puz4.Text = "l"
            puz5.Text = ""
            puz6.Text = ""
            mnInfo.Visible = True
        ElseIf lbTel2.Text = "1+" Then
            btUitleg.Visible = False
            btVerbeter.Visible = False
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text + ", bekijk het woord goed en klik op de juiste letters."
            raad1.Text = "Bravo, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Prima, " + tbNaam.Text + " !  Je bent goed bezig."
            audio.URL = "C:\Cyrono-cd\Geluiden\past.mp3"
            puz1x.Text = "past"
            puz1.Text = "t"
            puz2.Text = "p"
            puz3.Text = "s"
            puz4.Text = "a"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            mnAudio.Visible = False
            raad0.Text = tbNaam.Text + ", klik op de TOON-WOORD-KNOP"
            raad1.Text = "Knap, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Mooi, " + tbNaam.Text + " !  Je bent goed bezig."
            Panel2.Visible = True
            btWoord.Visible = True
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            mnAudio.Visible = False
            raad0.Text = tbNaam.Text + ", klik op de TOON-WOORD-KNOP"
            raad1.Text = "Proficiat, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Prachtig, " + tbNaam.Text + " !  Je bent goed bezig."
            Panel2.Visible = True
            btWoord.Visible = True
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            raad0.Text = tbNaam.Text + ", luister aandachtig naar het woord en schrijf het zonder fouten."
            raad1.Text = "Schitterend, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Uitstekend, " + tbNaam.Text + " !  Je bent goed bezig."
            audio.URL = "C:\Cyrono-cd\Geluiden\klas.mp3"
            Panel2.Visible = True
            Panel2a.Visible = True
            nr1.Visible = True
            woord1.Visible = True
            woord1.Focus()
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            raad0.Text = tbNaam.Text + ", luister aandachtig naar het woord en schrijf het zonder fouten."
            raad1.Text = "Fantastisch, " + tbNaam.Text + " !   Je bent goed bezig."
            raad2.Text = "Formidabel, " + tbNaam.Text + " !   Doe zo voort."
            audio.URL = "C:\Cyrono-cd\Geluiden\past.mp3"
            Panel2.Visible = True
            Panel2a.Visible = True
            nr1.Visible = True
            woord1.Visible = True
            woord1.Focus()
        End If
        ' Sound plays only while aan is visible. goedx is tested first, so if both goedx and foutx
        ' are visible, only the goed sound is loaded.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If
        If fout1a.Visible = True Then
            btWissen.Visible = True
        End If
        ' Hiding goedx here consumes the flag, so each correct answer is counted once; the score
        ' labels take their values from GoedScore, TotaalScore and OpScore.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            btWissen.Visible = False
            tbx.Focus()
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad3.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            woordx.Visible = True
            Panel2a.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If
        ' btVerbeter stays visible only while btWoord is hidden and both lbTel1 and lbTel2 read
        ' "0". For example, during exercise 5 with btWoord hidden it is shown, but during exercise
        ' 1 it is always hidden.
        If btWoord.Visible = True Then
            btVerbeter.Visible = False
        ElseIf lbTel1.Text <> "0" Or lbTel2.Text <> "0" Then
            btVerbeter.Visible = False
        Else : btVerbeter.Visible = True
        End If
        ' And binds tighter than Or, so this reads (goed2 and woord10 = "lamp") Or (goed2 and
        ' woord10 = "morst"). The second praise with either of these words in the tenth box hides
        ' the toon-woord button and starts Timer2000.
        If goed2.Visible = True And woord10.Text = "lamp" Or goed2.Visible = True And woord10.Text = "morst" Then
            btWoord.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            woordx.Visible = False
            Timer2000.Enabled = True
        End If
        ' Each condition groups the same way, as goed1 or goed2 combined with exercise 3 or 4
        ' being active. Exercises 3 and 4 show the praise while keeping Panel2a, and any other
        ' exercise also shows klikX and hides Panel2a; goed1 is checked before goed2, and every
        ' branch enables Timer2000.
        If goed1.Visible = True And lbTel3.Text <> "0" Or goed1.Visible = True And lbTel4.Text <> "0" Then
            raad1.Visible = True
            raad3.Visible = False
            woordx.Visible = False
            Timer2000.Enabled = True
        ElseIf goed2.Visible = True And lbTel3.Text <> "0" Or goed2.Visible = True And lbTel4.Text <> "0" Then
            raad2.Visible = True
            raad3.Visible = False
            woordx.Visible = False
            Timer2000.Enabled = True
        ElseIf goed1.Visible = True Then
            klikX.Visible = True
            raad1.Visible = True
            raad3.Visible = False
            woordx.Visible = False
            Panel2a.Visible = False
            Timer2000.Enabled = True
        ElseIf goed2.Visible = True Then
            klikX.Visible = True
            raad2.Visible = True
            raad3.Visible = False
            woordx.Visible = False
            Panel2a.Visible = False
            Timer2000.Enabled = True
        End If
        ' A visible btOef takes precedence over the letter-puzzle hint; when neither applies,
        ' raad0 keeps the text set earlier.
        If btOef.Visible = True Then
            raad0.Text = tbNaam.Text + ", klik op VOLGEND WOORD."
        ElseIf puz1a.Text <> "" Then
            raad0.Text = tbNaam.Text + ", klik op de juiste letters."
        End If
        ' fout1 is checked first. The second condition groups as (fout1 hidden, goed1 hidden,
        ' puz1a not empty) Or (fout1 hidden, goed2 hidden, puz1a not empty), so puz1y appears once
        ' letters are entered and at least one of goed1 or goed2 is hidden.
        If fout1.Visible = True Then
            raad3.Text = "Fout, " + tbNaam.Text + ", kijk goed naar het woord bovenaan."
            puz1y.Visible = False
        ElseIf fout1.Visible = False And goed1.Visible = False And puz1a.Text <> "" Or fout1.Visible = False And goed2.Visible = False And puz1a.Text <> "" Then
            puz1y.Visible = True
        ElseIf fout1a.Visible = True Then
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het woord in het geel en schrijf het nu juist."
        End If
        ' During exercises 3 and 4, a visible woord enables Timer3000. Otherwise the hint depends
        ' on btWoord: with btWoord visible it explains the Alt+W shortcut, and with it hidden it
        ' asks the user to type the word.
        If woord.Visible = True And lbTel3.Text <> "0" Or woord.Visible = True And lbTel4.Text <> "0" Then
            Timer3000.Enabled = True
        ElseIf btWoord.Visible = True And lbTel3.Text <> "0" Or btWoord.Visible = True And lbTel4.Text <> "0" Then
            raad0.Text = tbNaam.Text + ", houd de Alt-toets ingedrukt en tik dan op de letter w."
        ElseIf woord.Visible = False And lbTel3.Text <> "0" Or woord.Visible = False And lbTel4.Text <> "0" Then
            raad0.Text = tbNaam.Text + ", tik het woord zonder fouten in het vak."
        End If
        'intikinfo
        'intikinfo
        If lbTel3.Text <> "0" Or lbTel4.Text <> "0" Then
            uit1.Text = "Klik    met    de    muis    op   TOON   WOORD   of   houd   de ALT-toets   ingedrukt terwijl   je   op   de   letter   W    drukt.  Het  woord   dat  je  moet  schrijven  kun  je drie  seconden  bekijken.  Daarna  verdwijnt  het  en  verschijnt  er  een  vak."
            uit2.Text = "Als   je   het   woord   in   dat   vak  ingetikt  hebt  en  nagekeken,  druk  je  op  de ALT-toets   samen   met   de   letter    V   of   je   klikt   op   de   verbeterknop."
            uit3.Text = "Als    het    vakje    blauw   wordt,   is   het   woord   fout   geschreven   en   zie   je bovenaan  de  juiste  schrijfwijze. Dan  moet je eerst verbeteren  en  controleren voor je verder kunt."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door op de Alt-toets te drukken samen met de letter   G   of   door   op   de  onderste  knop  te  klikken.  Je kunt ook verbeteren zonder het invulvak leeg te maken."
            uit5.Text = "Als het antwoord nu juist  is, verschijnt de TOON-WOORD- knop  en  kun  je  het volgende woord bekijken en schrijven."
            uit6.Text = "Vul   zo   alle   vakjes  in.  Controleer  telkens  met  de  ALT-toets  samen  met de  letter V  of  met  de  verbeterknop."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet  meer  intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        ElseIf lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
            uit1.Text = "Het   woord   dat   je   moet  schrijven  kun  je  telkens  opnieuw  horen  als  je  op het  witte  driehoekje  links  van  ZEG  WOORD  klikt."
            uit2.Text = "Als   je   het   gehoorde   woord  in  het  lichte  vak  ingetikt  hebt  en  nagekeken, druk je op de ALT-toets samen met de letter V  of  je klikt op de verbeterknop."
            uit3.Text = "Als    het    vakje    blauw   wordt,   is   het   woord   fout   geschreven   en   zie   je bovenaan  de  juiste  schrijfwijze. Dan  moet je eerst verbeteren  en  controleren voor je verder kunt."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door op de Alt-toets te drukken samen met de letter   G   of   door   op   de  onderste  knop  te  klikken.  Je kunt ook verbeteren zonder het invulvak leeg te maken."
            uit5.Text = "Als   het   antwoord   juist   is,  hoor   je   het   volgende  woord.   Klik   op   het    witte   drie- hoekje van de ZEG-WOORD-knop als je het woord nog eens wil horen."
            uit6.Text = "Vul   zo   alle   vakjes  in.  Controleer  telkens  met  de  ALT-toets  samen  met de  letter V  of  met  de  verbeterknop."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet  meer  intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        End If
    End Sub
End Class
