' Drives the exercise screen from a timer. Each Timer100 tick fixes panel and label positions,
' then reads four counter labels as requests and status. A counter set to "1+" (by mn1 to mn4, or
' lbTel1 by btSluit_Click) makes the next tick reset the screen and scores, build the first
' sentence of that exercise and turn the marker into "1", so the reset runs once. Hidden marker
' controls (goedx, foutx, goed1 to goed3, fout0, fout1) are read on the same tick to set a sound,
' copy scores into labels, show a hint and enable Timer2000. The menu handlers only write the
' counters, so nothing changes on screen until a Timer100 tick runs.
Partial Public Class deelwoord2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every tick, so each step either repeats harmlessly (the layout assignments) or
    ''' consumes its own marker ("1+" becomes "1", goedx and foutx are hidden once handled). The
    ''' steps run in a fixed order: reset, exercise setup, sound, score labels, hints, answer-box
    ''' colours and instructions.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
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

        ' Keeps the cursor in the first-name box on every tick until something is typed there.
        If tbNaam.Text = "" Then tbNaam.Focus()
        ' "1+" in a counter label asks for that exercise: everything is reset here and the
        ' chain below builds the exercise asked for.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
            ' The reset hides Panel1 to Panel3 and the author and instruction panels and shows
            ' Panel0. The chain below then shows the panel for the exercise asked for.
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
            ' tb1 alone gets the darker colour. The other boxes go back to the normal colour.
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
            ' All ten answer boxes are parked in one corner at 1 by 1 pixel, so none shows until
            ' an exercise moves it. Exercise 4 does this for tb1 below.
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
            ' Sentences 2 to 10 are wiped, but lb1, lb1a and lb1b are not. Exercises 1 and 4 write
            ' their first sentence again further down.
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
            stam3a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            ge2.Text = ""
            pv1a.Text = ""
            stam1a.Focus()
            deelwoord.Text = "Ik  heb"
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            stam3a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            ge2.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
            stam3x.Visible = True
            ge2x.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            ' Hiding goed1 to goed3, fout0 and fout1 here means the feedback steps further down
            ' find nothing to do on a reset tick. goedx and foutx are not reset.
            fout0.Visible = False
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            ' The counters Goed, Fout, Totaal and op go back to zero together with their labels.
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
        ' Sentence 1 is built here; Timer2000 brings the next ones. Exercise 3 has its own ten
        ' verbs, starting with slippen.
        If lbTel1.Text = "1+" Then
            ' Replacing "1+" by "1" consumes the request. Example: btSluit_Click sets "1+", this
            ' tick resets and builds exercise 1 and leaves "1", and the next tick skips both
            ' blocks. "1" still passes the "at or above 1" test in btSluiten_Click.
            lbTel1.Text = "1"
            mnInfo.Visible = True
            ' Exercise 1 shows the info menu but hides the instruction and correction buttons that
            ' the reset showed.
            btUitleg.Visible = False
            btVerbeter.Visible = False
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
            ' Positions of all ten participle labels are set now, though lb2a to lb10a stay hidden
            ' and empty for the moment.
            lb1a.Location = New Point(318, 10)
            lb1a.Size = New Size(84, 25)
            lb2a.Location = New Point(297, 55)
            lb2a.Size = New Size(69, 25)
            lb3a.Location = New Point(305, 100)
            lb3a.Size = New Size(100, 25)
            lb4a.Location = New Point(327, 145)
            lb4a.Size = New Size(82, 25)
            lb5a.Location = New Point(184, 190)
            lb5a.Size = New Size(90, 25)
            lb6a.Location = New Point(323, 235)
            lb6a.Size = New Size(95, 25)
            lb7a.Location = New Point(392, 280)
            lb7a.Size = New Size(72, 25)
            lb8a.Location = New Point(335, 325)
            lb8a.Size = New Size(118, 25)
            lb9a.Location = New Point(298, 370)
            lb9a.Size = New Size(118, 25)
            lb10a.Location = New Point(312, 415)
            lb10a.Size = New Size(118, 25)
            lb1a.Text = "getroost"
            lb1.Text = "   1.  Gisteren  heb  ik  mijn  zusje  getroost ."
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Knap, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Mooi, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan."
            ' pv1a is placed and sized for each exercise. Exercise 3 puts it further right and
            ' makes it narrower than exercise 2.
            pv1a.Location = New Point(328, 330)
            pv1a.Size = New Size(84, 25)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "troosten"
            deelwoord.Text = "Ik  heb"
            zin.Text = "   1.  Gisteren  heb  ik  mijn  zusje  getroost ."
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Bravo, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan."
            pv1a.Location = New Point(410, 330)
            pv1a.Size = New Size(74, 25)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "slippen"
            deelwoord.Text = "Ik  ben"
            zin.Text = " 1.  In  de  sneeuw  zijn  heel  wat  wagens  geslipt ."
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Uitstekend, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf het deelwoord nu juist."
            ' Exercise 4 brings tb1 back from its 1 by 1 parking spot to a usable size. tb2 to
            ' tb10 stay parked.
            tb1.Location = New Point(318, 90)
            tb1.Size = New Size(84, 25)
            Panel3.Visible = True
            tb1.Focus()
            lb1b.Text = "   1.  Gisteren  heb  ik  mijn  zusje  getroost ."
            infinitief.Text = "troosten"
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
        End If
        ' goedx and foutx flag the answer just judged: sound, then the counters.
        If goedx.Visible = True And aan.Visible = True Then
            ' The sound is set only while aan is visible. btAan_Click hides aan, and btUit_Click
            ' and the reset show it again.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If
        ' fout1 keeps the clear button visible. The goedx branch just below hides it again after a
        ' correct answer.
        If fout1.Visible = True Then btWissen.Visible = True

        ' goedx is tested before foutx, so if both are visible the correct answer is handled now
        ' and foutx waits for the next tick. Each marker is hidden once handled.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            fout0.Visible = False
            btWissen.Visible = False
            ' The labels show GoedScore, TotaalScore and OpScore, not the Goed, Totaal and op
            ' fields that the reset sets to zero.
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
        ' goed2 is tested before goed1 and goed3, so raad2 wins when several are visible. These
        ' markers are not hidden here, so the branch repeats on each tick and keeps Timer2000
        ' enabled until they are hidden.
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
            ' Only the goed3 branch clears infini, the verb box set by exercises 2 and 3. It
            ' leaves pv1 to pv3 as they are.
            infini.Text = ""
            infinitief.Text = ""
        End If
        ' A single-line If covers every statement after Then, so raad4, raad4a and raad4b appear
        ' together and only when fout0 is visible.
        If fout0.Visible = True Then raad4.Visible = True : raad4a.Visible = True : raad4b.Visible = True
        ' Any correct answer returns every answer box to the normal colour, including tb1's darker
        ' start colour from the reset.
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
        ' Exercises 2 and 3 share one set of instructions and exercise 4 has another. When only
        ' lbTel1 is not "0", neither branch runs and uit1 to uit7 keep whatever they held.
        If lbTel2.Text <> "0" Or lbTel3.Text <> "0" Then
            uit1.Text = "De   cursor   knippert  in  het  vak  naast   VANDAAG.  Typ  in  dat  vak  de  ik-vorm van het werkwoord dat je in het blauwe vak ziet."
            uit2.Text = "Als  je   het   woord   ingetikt  hebt  én  nagekeken, druk je op  de ALT-toets samen met de letter V  of  je  klikt  op  de  verbeterknop.  Als het vakje blauw wordt, is het woord verkeerd geschreven en moet je verbeteren en controleren voor je verder kunt."
            uit3.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter  G  of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit4.Text = "Als  het  woord  juist  is,  verschijnt het volgende vak. In het vak naast GISTEREN tik je weer de ik-vorm. In het vakje ernaast  moet  de  uitgang  van  de  verleden  tijd:  d e  of  t e."
            uit5.Text = "In  het  vak  naast  IK HEB  moet   g e.  In het vakje ernaast tik je weer de ik-vorm. In  het  laatste  kleine  vakje  moet  de uitgang van het voltooid deelwoord: d  of  t.  Als er niets bij moet, tik je  /  in."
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
    ''' Only the counters are written here. The next Timer100 tick sees "1+" and rebuilds the
    ''' screen. Setting the other three to "0" keeps a single request and selects the instruction
    ''' text.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        ' lbTel1 becomes "0", which btSluiten_Click still accepts for hiding its panels.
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
        lbTel4.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the whole program at once without raising the form's closing events. btStop_Click
    ''' does the same.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

End Class
