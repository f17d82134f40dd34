' Runs the exercise screen from timers and the menu. A menu item writes "1+" into one of four
' counter labels and "0" into the rest; the next Timer100 tick resets all boxes, marks and scores,
' lays out sentence 1 and the messages of that exercise, and turns "1+" into "1". Timer100 also
' turns the answer marks goedx and foutx into a sound and updated score labels, and it turns the
' marks goed1-goed3, fout0 and fout1 into praise or hints, enabling Timer2000 after praise.
' Timer80 runs once per enabling and gives the cursor to a box chosen by its back colour, so those
' colours are the state it shares with the reset and answer code.
Partial Public Class deelwoord4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick re-applies the positions and sizes of the panels and evaluation labels, so a move
    ''' made elsewhere lasts only until the next tick. The other blocks act once per trigger: the
    ''' reset and layout blocks end their own trigger by turning "1+" into "1", and the answer
    ''' blocks hide goedx or foutx after use.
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
        ' While the first name is empty, each tick pulls the cursor back into tbNaam.
        If tbNaam.Text = "" Then tbNaam.Focus()
        ' A "1+" set by btSluit or a menu item starts that exercise: first everything is reset.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
            ' mnInfo is hidden for every exercise and shown again below only for exercise 1.
            mnInfo.Visible = False
            ' The sound setting goes back to the aan side, under which answer sounds play.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            Panel0.Visible = True
            btUitleg.Visible = True
            btVerbeter.Visible = True
            btWissen.Visible = False
            ' All exercise panels are hidden, and the branch below shows only the chosen one;
            ' exercises 2 and 3 both use Panel2.
            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            auteurspanel.Visible = False
            uitleg.Visible = False
            ' The ten clickable participles of exercise 1 get blue text again, and their sentences
            ' get the LemonChiffon background.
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
            ' tb1 alone is PaleGoldenrod, the colour Timer80 looks for first among the typing
            ' boxes, so the cursor lands in it; tb2-tb10 stay LemonChiffon.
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
            ' All boxes and participle labels are parked at a corner and shrunk to 1 by 1 pixel.
            ' The branch for the chosen exercise then gives the ones it uses their real place and
            ' size.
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
            ' Items 2 to 10 are emptied here; the texts of sentence 1 are written by the branch of
            ' the exercise that uses them.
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
            ' The four building boxes of exercises 2 and 3 are emptied and turned LightYellow,
            ' which Timer80 reads as still to fill, checking stam1a, ge2, stam2a and pv1a in that
            ' order.
            stam1a.Text = ""
            stam2a.Text = ""
            ge2.Text = ""
            pv1a.Text = ""
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            ge2.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
            stam2x.Visible = True
            ge2x.Visible = True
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
            ' The labels and the Goed, Fout and Totaal values are zeroed together, so the next
            ' scores start from the same base.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' A finished evaluation is closed together with its three pictures, so a new start
            ' never shows an old result.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        ' "1+" becomes "1": the first sentence of the chosen exercise is laid out.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            mnInfo.Visible = True
            btUitleg.Visible = False
            btVerbeter.Visible = False
            ' The first name is copied into the messages now; changing tbNaam afterwards does not
            ' update them.
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Flink zo, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !   Doe zo voort."
            raad4.Text = "Klik nu juist, " & tbNaam.Text & " !"
            Panel1.Visible = True
            titel.Visible = True
            ' Only sentence 1 shows: lb2-lb10 and their participles are hidden.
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
            ' Same places as the boxes tb1-tb10 of exercise 4, 80 pixels higher.
            lb1a.Location = New Point(366, 10)
            lb1a.Size = New Size(70, 25)
            lb2a.Location = New Point(196, 55)
            lb2a.Size = New Size(90, 25)
            lb3a.Location = New Point(210, 100)
            lb3a.Size = New Size(100, 25)
            lb4a.Location = New Point(495, 145)
            lb4a.Size = New Size(83, 25)
            lb5a.Location = New Point(453, 190)
            lb5a.Size = New Size(83, 25)
            lb6a.Location = New Point(224, 235)
            lb6a.Size = New Size(98, 25)
            lb7a.Location = New Point(310, 280)
            lb7a.Size = New Size(99, 25)
            lb8a.Location = New Point(281, 325)
            lb8a.Size = New Size(99, 25)
            lb9a.Location = New Point(427, 370)
            lb9a.Size = New Size(99, 25)
            lb10a.Location = New Point(340, 415)
            lb10a.Size = New Size(88, 25)
            lb1.Text = "   1.  Gisteren  heeft  je  neef  een  vos  gezien  in  het  bos."
            ' lb1a gets its text here because the reset above leaves it out.
            lb1a.Text = "gezien"
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Knap, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Mooi, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan."
            pv1a.Location = New Point(371, 330)
            pv1a.Size = New Size(70, 25)
            Panel2.Visible = True
            ' The cursor starts in stam1a, the first of the building boxes.
            stam1a.Focus()
            infini.Text = "zien"
            deelwoord.Text = "Ik  heb"
            zin.Text = "  1.  Gisteren  heeft  je  neef  een  vos  gezien  in  het  bos."
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Bravo, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan."
            pv1a.Location = New Point(309, 330)
            pv1a.Size = New Size(100, 25)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "zingen"
            deelwoord.Text = "Ik  heb"
            zin.Text = "  1.  Bij  dat bericht  hebben we  gezongen  van  blijdschap."
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Uitstekend, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf het deelwoord nu juist."
            ' tb1 sits where lb1a sits in exercise 1, 80 pixels lower (Y 90 against 10), with the
            ' same width of 70.
            tb1.Location = New Point(366, 90)
            tb1.Size = New Size(70, 25)
            Panel3.Visible = True
            tb1.Focus()
            lb1b.Text = "   1.  Gisteren  heeft  je  neef  een  vos  gezien  in  het  bos."
            infinitief.Text = "zien"
        End If

        ' The sound plays only while aan shows, and before goedx and foutx are hidden below.
        If goedx.Visible = True And aan.Visible = True Then
            ' goedx is tested first, so when both marks show, only the right-answer sound is
            ' chosen; with aan hidden, neither sound is set.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If
        ' btWissen appears while fout1 shows; the goedx branch below hides both.
        If fout1.Visible = True Then btWissen.Visible = True

        ' goedx and foutx, set by an answer, are counted once.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            fout0.Visible = False
            btWissen.Visible = False
            hulp.Text = ""
            ' The labels take GoedScore, TotaalScore and OpScore as text. On a wrong answer the
            ' other branch updates lbFout in place of lbGoed.
            lbGoed.Text = CStr(GoedScore)
            lbTot.Text = CStr(TotaalScore)
            lbOp.Text = CStr(OpScore)
        ElseIf foutx.Visible = True Then
            ' A wrong answer replaces praise with raad3 and hides goed1-goed3, so the praise block
            ' below is skipped in this same tick.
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
        ' Praise; Timer2000 then hides the mark and moves on to the next step or sentence.
        If goed2.Visible = True Then
            ' goed2 is tested before goed1 and goed3, so if several of them show, only this branch
            ' runs.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            ' Timer2000 is enabled only from the praise branches, so without a goed mark it keeps
            ' whatever state it had.
            Timer2000.Enabled = True
            infinitief.Text = ""
            pv1.Text = ""
            pv2.Text = ""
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
        ElseIf goed3.Visible = True Then
            raad2.Visible = True
            raad1.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            Timer2000.Enabled = True
            ' This branch empties infini, the verb label of exercises 2 and 3, while the two
            ' branches above empty infinitief and pv1-pv2.
            infini.Text = ""
        End If
        ' fout0 is not hidden here, so the raad4 hints come back on every tick until the goedx
        ' branch hides fout0.
        If fout0.Visible = True Then
            raad4.Visible = True
            raad4a.Visible = True
            raad4b.Visible = True
        End If
        ' Any praise mark returns all ten boxes to LemonChiffon, removing the PaleGoldenrod and
        ' LightSkyBlue colours that Timer80 looks for.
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

        ' The help texts follow the counters. Counter 2 or 3 other than "0", including "1+",
        ' selects the building help; otherwise a counter 4 other than "0" selects the typing help.
        ' In exercise 1 neither branch runs, and the texts stay as they were.
        If lbTel2.Text <> "0" Or lbTel3.Text <> "0" Then
            uit1.Text = "De  cursor  knippert  in  het  eerste  vak.  Typ  daarin  de  wij-vorm  van  het  werkwoord  dat  je  in  het  blauwe  vak  ziet,  zoals  in  de  voorbeelden  bovenaan."
            uit2.Text = "Als  je   het   woord   ingetikt  hebt  én  nagekeken, druk je op  de ALT-toets samen met de letter V  of  je  klikt  op  de  verbeterknop.  Als het vakje blauw wordt, is het woord verkeerd geschreven en moet je verbeteren en controleren voor je verder kunt."
            uit3.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter  G  of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit4.Text = "Als  het  woord  juist  is,  verschijnt  het  volgende  vak.  Naast  IK HEB  of  IK BEN  tik  je  eerst  g e  en  daarna  weer  de  wij-vorm.  Bij  woorden  zoals  begrepen  valt  g e  weg."
            uit5.Text = "Typ  als  laatste  het  voltooid  deelwoord  in  het  vakje  in  de  zin.  Als  het  juist  is,  verschijnt  er  een  nieuwe  zin."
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
    ''' Switches itself off, so each enabling moves the cursor once: to the first box still to fill,
    ''' and over that to a box marked wrong.
    ''' </summary>
    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        Timer80.Enabled = False
        ' The four chains run one after another and each may call Focus, so a later chain
        ' overrides an earlier one: a LightSkyBlue typing box wins over everything.
        If stam1a.BackColor = Color.LightYellow Then
            stam1a.Focus()
        ElseIf ge2.BackColor = Color.LightYellow Then
            ge2.Focus()
        ElseIf stam2a.BackColor = Color.LightYellow Then
            stam2a.Focus()
        ElseIf pv1a.BackColor = Color.LightYellow Then
            pv1a.Focus()
        End If
        ' Focus on a control that cannot take focus, such as one that is not visible, does
        ' nothing, so a later chain overrides an earlier one only when its box can take the
        ' cursor.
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
        ' Wrong boxes come last, so the cursor goes back to the answer that must be corrected
        ' before the user can go on.
        If stam1a.BackColor = Color.LightSkyBlue Then
            stam1a.Focus()
        ElseIf ge2.BackColor = Color.LightSkyBlue Then
            ge2.Focus()
        ElseIf stam2a.BackColor = Color.LightSkyBlue Then
            stam2a.Focus()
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

    ''' <summary>Each menu item marks its own counter "1+" and the others "0"; Timer100 starts it.</summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub
    ''' <summary>
    ''' Writing "0" into the other counters also decides the help text Timer100 writes, since that
    ''' text is chosen by which counter is not "0".
    ''' </summary>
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
        lbTel4.Text = "1+"
    End Sub
    ''' <summary>
    ''' End stops the program at once, without running FormClosing handlers or Dispose.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub
    ''' <summary>
    ''' btStop ends the program the same way mnStop does.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub
End Class
