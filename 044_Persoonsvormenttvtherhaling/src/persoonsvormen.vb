' Runs a set of Dutch grammar exercises on sentence verbs through two timer handlers that keep
' their state in the controls themselves. Timer100 works as a polling loop. When a label among
' lbTel1 to lbTel7 reads "1+", it resets the screen and sets up that exercise. Hidden controls
' such as goedx, foutx, goed1, fout0 and picx act as flags that it turns into sounds, score labels
' and feedback messages, clearing several of them as it goes. Timer80 searches once each time it
' is switched on and gives the cursor to the first typing box with a marker back colour, so the
' colours Timer100's reset leaves behind decide where typing starts. Score totals come from
' GoedScore, FoutScore, TotaalScore and OpScore, and handling a correct answer enables Timer2000.
Partial Public Class persoonsvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves focus to the first box, in row order 1a through 10b, that has a marker colour. If no
    ''' box has either colour, focus stays where it is.
    ''' </summary>
    Private Sub Timer80_Tick(sender As System.Object, e As System.EventArgs) Handles Timer80.Tick
        ' Switched off before anything else so the search runs once per start of the timer, not
        ' again on every interval.
        Timer80.Enabled = False
        ' Color equality also compares the colour's name, so a box coloured with Color.FromArgb
        ' using the same values is not matched. Markers must be set through the named Color
        ' properties. A new box has to be added to both chains at the same place in the order.
        If tb1a.BackColor = Color.PaleGoldenrod Then
            ' If the matched box is hidden or disabled, Focus has no effect, yet the chain still
            ' stops here, so a later visible box with the same colour does not get the cursor.
            ' After Timer100's reset, tb1a is the only visible box and the only PaleGoldenrod one,
            ' so it is the box found.
            tb1a.Focus()
        ElseIf tb1b.BackColor = Color.PaleGoldenrod Then
            tb1b.Focus()
        ElseIf tb2a.BackColor = Color.PaleGoldenrod Then
            tb2a.Focus()
        ElseIf tb2b.BackColor = Color.PaleGoldenrod Then
            tb2b.Focus()
        ElseIf tb2c.BackColor = Color.PaleGoldenrod Then
            tb2c.Focus()
        ElseIf tb3a.BackColor = Color.PaleGoldenrod Then
            tb3a.Focus()
        ElseIf tb3b.BackColor = Color.PaleGoldenrod Then
            tb3b.Focus()
        ElseIf tb3c.BackColor = Color.PaleGoldenrod Then
            tb3c.Focus()
        ElseIf tb4a.BackColor = Color.PaleGoldenrod Then
            tb4a.Focus()
        ElseIf tb4b.BackColor = Color.PaleGoldenrod Then
            tb4b.Focus()
        ElseIf tb4c.BackColor = Color.PaleGoldenrod Then
            tb4c.Focus()
        ElseIf tb5a.BackColor = Color.PaleGoldenrod Then
            tb5a.Focus()
        ElseIf tb5b.BackColor = Color.PaleGoldenrod Then
            tb5b.Focus()
        ElseIf tb5c.BackColor = Color.PaleGoldenrod Then
            tb5c.Focus()
        ElseIf tb5d.BackColor = Color.PaleGoldenrod Then
            tb5d.Focus()
        ElseIf tb6a.BackColor = Color.PaleGoldenrod Then
            tb6a.Focus()
        ElseIf tb6b.BackColor = Color.PaleGoldenrod Then
            tb6b.Focus()
        ElseIf tb7a.BackColor = Color.PaleGoldenrod Then
            tb7a.Focus()
        ElseIf tb7b.BackColor = Color.PaleGoldenrod Then
            tb7b.Focus()
        ElseIf tb8a.BackColor = Color.PaleGoldenrod Then
            tb8a.Focus()
        ElseIf tb8b.BackColor = Color.PaleGoldenrod Then
            tb8b.Focus()
        ElseIf tb9a.BackColor = Color.PaleGoldenrod Then
            tb9a.Focus()
        ElseIf tb9b.BackColor = Color.PaleGoldenrod Then
            tb9b.Focus()
        ElseIf tb10a.BackColor = Color.PaleGoldenrod Then
            tb10a.Focus()
        ElseIf tb10b.BackColor = Color.PaleGoldenrod Then
            ' The order of the chain decides which box wins when several share a colour. For
            ' example, with tb2c and tb3a both PaleGoldenrod, tb2c gets the cursor because it is
            ' tested first.
            tb10b.Focus()
        End If

        ' This chain runs even when the first one has already moved focus. So when any box is
        ' LightSkyBlue, it takes the cursor over every PaleGoldenrod box.
        If tb1a.BackColor = Color.LightSkyBlue Then
            ' Example: with tb3a PaleGoldenrod and tb1b LightSkyBlue, the first chain focuses tb3a
            ' and this chain then moves focus to tb1b, so Focus is called twice on that tick.
            tb1a.Focus()
        ElseIf tb1b.BackColor = Color.LightSkyBlue Then
            tb1b.Focus()
        ElseIf tb2a.BackColor = Color.LightSkyBlue Then
            tb2a.Focus()
        ElseIf tb2b.BackColor = Color.LightSkyBlue Then
            tb2b.Focus()
        ElseIf tb2c.BackColor = Color.LightSkyBlue Then
            tb2c.Focus()
        ElseIf tb3a.BackColor = Color.LightSkyBlue Then
            tb3a.Focus()
        ElseIf tb3b.BackColor = Color.LightSkyBlue Then
            tb3b.Focus()
        ElseIf tb3c.BackColor = Color.LightSkyBlue Then
            tb3c.Focus()
        ElseIf tb4a.BackColor = Color.LightSkyBlue Then
            tb4a.Focus()
        ElseIf tb4b.BackColor = Color.LightSkyBlue Then
            tb4b.Focus()
        ElseIf tb4c.BackColor = Color.LightSkyBlue Then
            tb4c.Focus()
        ElseIf tb5a.BackColor = Color.LightSkyBlue Then
            tb5a.Focus()
        ElseIf tb5b.BackColor = Color.LightSkyBlue Then
            tb5b.Focus()
        ElseIf tb5c.BackColor = Color.LightSkyBlue Then
            tb5c.Focus()
        ElseIf tb5d.BackColor = Color.LightSkyBlue Then
            tb5d.Focus()
        ElseIf tb6a.BackColor = Color.LightSkyBlue Then
            tb6a.Focus()
        ElseIf tb6b.BackColor = Color.LightSkyBlue Then
            tb6b.Focus()
        ElseIf tb7a.BackColor = Color.LightSkyBlue Then
            tb7a.Focus()
        ElseIf tb7b.BackColor = Color.LightSkyBlue Then
            tb7b.Focus()
        ElseIf tb8a.BackColor = Color.LightSkyBlue Then
            tb8a.Focus()
        ElseIf tb8b.BackColor = Color.LightSkyBlue Then
            tb8b.Focus()
        ElseIf tb9a.BackColor = Color.LightSkyBlue Then
            tb9a.Focus()
        ElseIf tb9b.BackColor = Color.LightSkyBlue Then
            tb9b.Focus()
        ElseIf tb10a.BackColor = Color.LightSkyBlue Then
            tb10a.Focus()
        ElseIf tb10b.BackColor = Color.LightSkyBlue Then
            tb10b.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Nothing here switches Timer100 off, so every block runs on each tick while it is enabled.
    ''' The blocks below depend on their order, because earlier ones hide flag controls that later
    ''' ones test.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' These four positions are set again on every tick, so moving one of these panels
        ' elsewhere only lasts until the next tick.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' While tbNaam is empty, this takes focus back to it on every tick (if it can take focus),
        ' so a Focus call made elsewhere, such as Timer80's, lasts at most until the next tick.
        If tbNaam.Text = "" Then tbNaam.Focus()

        '*********************************************************************************************************************************************
        'SCHERMINITIALISATIE bij START van elke OEFENING
        '*********************************************************************************************************************************************
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Then
            ' aan.Visible is the switch the sound block below tests, so every start turns sounds
            ' on, with btAan shown and btUit hidden.
            btAan.Visible = True : aan.Visible = True
            btUit.Visible = False : uit.Visible = False : btUitleg.Visible = False
            btVerbeter.Visible = False
            btWissen.Visible = False
            ' Panel1 is the default. The branches below, which run later in the same tick, show
            ' Panel2 for exercises 3 to 5 and Panel3 for exercises 6 and 7.
            Panel1.Visible = True : Panel2.Visible = False : Panel3.Visible = False
            auteurspanel.Visible = False : uitleg.Visible = False
            raad0.BackColor = Color.PaleGoldenrod
            pv2.TextAlign = ContentAlignment.MiddleRight
            ' The same layout values are set again when a correct answer is handled further down,
            ' and the two places have to stay identical.
            pv2.Location = New Point(150, 5) : pv2.Size = New Size(262, 36) : pv3.Location = New Point(400, 5) : raad3c.Location = New Point(896, 576)
            pv4.Visible = False
            lb1.Visible = True : lb1a.Visible = True
            ' Among these sentence and word labels, only lb1 and lb1a stay visible, and these are
            ' exactly the two that exercises 1 and 2 fill.
            lb2.Visible = False : lb3.Visible = False : lb4.Visible = False : lb5.Visible = False : lb6.Visible = False : lb7.Visible = False : lb8.Visible = False : lb9.Visible = False : lb10.Visible = False
            lb2a.Visible = False : lb3a.Visible = False : lb4a.Visible = False : lb5a.Visible = False : lb6a.Visible = False : lb7a.Visible = False : lb8a.Visible = False : lb9a.Visible = False : lb10a.Visible = False
            lb1b.Visible = False : lb2b.Visible = False : lb3b.Visible = False : lb4b.Visible = False : lb5b.Visible = False : lb6b.Visible = False : lb7b.Visible = False : lb8b.Visible = False : lb9b.Visible = False : lb10b.Visible = False
            lb2c.Visible = False : lb3c.Visible = False : lb4c.Visible = False : lb5c.Visible = False : lb5d.Visible = False
            ' Of the 25 typing boxes only tb1a is shown, and exercises 6 and 7 place it over the
            ' verb in their sentence.
            tb1a.Visible = True
            tb2a.Visible = False : tb3a.Visible = False : tb4a.Visible = False : tb5a.Visible = False : tb6a.Visible = False : tb7a.Visible = False : tb8a.Visible = False : tb9a.Visible = False : tb10a.Visible = False
            tb1b.Visible = False : tb2b.Visible = False : tb3b.Visible = False : tb4b.Visible = False : tb5b.Visible = False : tb6b.Visible = False : tb7b.Visible = False : tb8b.Visible = False : tb9b.Visible = False : tb10b.Visible = False
            tb2c.Visible = False : tb3c.Visible = False : tb4c.Visible = False : tb5c.Visible = False : tb5d.Visible = False

            lb1y.Visible = True : lb2y.Visible = True : lb3y.Visible = True : lb4y.Visible = True : lb5y.Visible = True : lb6y.Visible = True : lb7y.Visible = True : lb8y.Visible = True : lb9y.Visible = True : lb10y.Visible = True : lb11y.Visible = True : lb12y.Visible = True : lb13y.Visible = True : lb14y.Visible = True : lb15y.Visible = True : lb16y.Visible = True : lb17y.Visible = True : lb18y.Visible = True : lb19y.Visible = True : lb20y.Visible = True
            lb1a.ForeColor = Color.Blue : lb2a.ForeColor = Color.Blue : lb3a.ForeColor = Color.Blue : lb4a.ForeColor = Color.Blue : lb5a.ForeColor = Color.Blue : lb6a.ForeColor = Color.Blue : lb7a.ForeColor = Color.Blue : lb8a.ForeColor = Color.Blue : lb9a.ForeColor = Color.Blue : lb10a.ForeColor = Color.Blue
            lb1b.ForeColor = Color.Blue : lb2b.ForeColor = Color.Blue : lb3b.ForeColor = Color.Blue : lb4b.ForeColor = Color.Blue : lb5b.ForeColor = Color.Blue : lb6b.ForeColor = Color.Blue : lb7b.ForeColor = Color.Blue : lb8b.ForeColor = Color.Blue : lb9b.ForeColor = Color.Blue : lb10b.ForeColor = Color.Blue
            lb2c.ForeColor = Color.Blue : lb3c.ForeColor = Color.Blue : lb4c.ForeColor = Color.Blue : lb5c.ForeColor = Color.Blue : lb5d.ForeColor = Color.Blue

            ' Every one of the 25 boxes that Timer80 searches gets one of these two colours. tb1a
            ' is the only PaleGoldenrod one and none is LightSkyBlue, so Timer80 run after a reset
            ' gives the cursor to tb1a.
            tb1a.BackColor = Color.PaleGoldenrod
            tb2a.BackColor = Color.LemonChiffon : tb3a.BackColor = Color.LemonChiffon : tb4a.BackColor = Color.LemonChiffon : tb5a.BackColor = Color.LemonChiffon : tb6a.BackColor = Color.LemonChiffon : tb7a.BackColor = Color.LemonChiffon : tb8a.BackColor = Color.LemonChiffon : tb9a.BackColor = Color.LemonChiffon : tb10a.BackColor = Color.LemonChiffon
            tb1b.BackColor = Color.LemonChiffon : tb2b.BackColor = Color.LemonChiffon : tb3b.BackColor = Color.LemonChiffon : tb4b.BackColor = Color.LemonChiffon : tb5b.BackColor = Color.LemonChiffon : tb6b.BackColor = Color.LemonChiffon : tb7b.BackColor = Color.LemonChiffon : tb8b.BackColor = Color.LemonChiffon : tb9b.BackColor = Color.LemonChiffon : tb10b.BackColor = Color.LemonChiffon
            tb2c.BackColor = Color.LemonChiffon : tb3c.BackColor = Color.LemonChiffon : tb4c.BackColor = Color.LemonChiffon : tb5c.BackColor = Color.LemonChiffon : tb5d.BackColor = Color.LemonChiffon

            lb12.Text = "" : lb13.Text = "" : lb14.Text = "" : lb15.Text = "" : lb16.Text = "" : lb17.Text = "" : lb18.Text = "" : lb19.Text = "" : lb20.Text = ""
            tb1a.Text = "" : tb2a.Text = "" : tb3a.Text = "" : tb4a.Text = "" : tb5a.Text = "" : tb6a.Text = "" : tb7a.Text = "" : tb8a.Text = "" : tb9a.Text = "" : tb10a.Text = ""
            tb1b.Text = "" : tb2b.Text = "" : tb3b.Text = "" : tb4b.Text = "" : tb5b.Text = "" : tb6b.Text = "" : tb7b.Text = "" : tb8b.Text = "" : tb9b.Text = "" : tb10b.Text = ""
            tb2c.Text = "" : tb3c.Text = "" : tb4c.Text = "" : tb5c.Text = "" : tb5d.Text = ""
            pv0.Text = "" : pv1.Text = "" : pv2.Text = "" : pv3.Text = "" : pv4.Text = "" : pvx.Text = "" : pv.Text = ""
            raad3a.Text = "" : raad3b.Text = "" : raad3c.Text = ""
            raad1.Visible = False : raad2.Visible = False : raad3.Visible = False : raad4.Visible = False : raad3a.Visible = False : raad3b.Visible = False : raad3c.Visible = False : raad3x.Visible = False
            fout0.Visible = False : fout1.Visible = False : picx.Visible = False : picy.Visible = False : goed1.Visible = False : goed2.Visible = False
            ' The display labels and the counters are zeroed together so they start in step. Later
            ' ticks refill only the labels, from the score functions.
            lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            evaluatiepanel.Visible = False : picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False

            ' The help texts are assigned again at every start. They name keys and buttons, so
            ' changing those controls means updating these strings as well.
            uit1.Text = "Rechts   bovenaan   zie  je  de  infinitief  of  noemvorm  van  de  persoonsvorm  die  je  moet  invullen  in  het  lege  vakje  in  de  zin."
            uit2.Text = "Als je het  woord  ingetikt  hebt  én  nagekeken,  druk  je  op  de  ALT-toets samen  met  de letter V  of  je klikt op de verbeterknop."
            uit3.Text = "Als  het  vakje  blauw  wordt,  is de persoonsvorm fout geschreven. Links bovenaan  zie  je  dan  het  goede  antwoord  in  de  zwarte vakken.  " + _
                "Als de  persoonsvorm in de verleden tijd van klank verandert, zie je in het gele vakje de letters die in de plaats van  de letters tussen haakjes moeten komen."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter  G  of   door   op    de   onderste    knop   te   klikken.   " + _
                "Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit5.Text = "Als het antwoord nu juist is, knippert de cursor in het volgende vakje. Als alle vakjes in een zin correct ingevuld zijn, verschijnt de volgende zin en kun je verder."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  wordt  het  begin   van  het  woord  onzichtbaar.  " + _
                "Door enkele keren op de linkerpijltoets  te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als je bij vergissing op de ALT-toets drukte,  kun je niet meer intikken. Door links bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        End If

        '===================================================================================================================
        '           OEFENING 1 en 2: op de persoonsvormen in de zinnen klikken; zin 1 heeft er een
        '===================================================================================================================
        If lbTel1.Text = "1+" Then
            ' Changing "1+" to "1" is what stops the reset and this setup from running again on
            ' the next tick.
            lbTel1.Text = "1"
            ' The name is copied into the messages only here, so editing tbNaam later does not
            ' change them until the next start.
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " + tbNaam.Text + " !" : raad1.Text = "Flink zo, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Fijn zo, " + tbNaam.Text + " !   Doe zo voort." : raad3x.Text = "           Fout, " + tbNaam.Text + " !"
            lb1.Text = "   1. Onze  kachels  brandden  toen  dag  en  nacht."
            lb1a.Text = "brandden"
            ' Position and width fit the label over the verb in the sentence. Exercise 6 uses the
            ' same x of 185 and width of 98 for tb1a with the same sentence, only lower, at y 120.
            lb1a.Location = New Point(185, 10) : lb1a.Size = New Size(98, 25)

        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " + tbNaam.Text + " !" : raad1.Text = "Knap, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Mooi, " + tbNaam.Text + " !   Doe zo voort." : raad3x.Text = "           Fout, " + tbNaam.Text + " !"
            lb1.Text = "   1. Vorige  keer  rustten  we  even  na  een  uur  wandelen."
            lb1a.Text = "rustten"
            ' The same fit for a shorter word: x 165 and width 79, which tb1a matches in exercise
            ' 7.
            lb1a.Location = New Point(165, 10) : lb1a.Size = New Size(79, 25)

            '===================================================================================================================
            '           OEFENING 3, 4 en 5: de losse pv's sorteren; de tweede reeks van 20 komt bij Goed 20 (Timer2000)
            '===================================================================================================================
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            ' The word labels lb1y to lb20y and the sentence labels lb1x to lb20x pair up by
            ' number, so each word appears in the sentence with the same number, for example lb2y
            ' "speelden" in lb2x.
            raad0.Text = "Klik op de 10 persoonsvormen in de tegenwoordige tijd, " & tbNaam.Text & "." : raad1.Text = "Prima, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Bravo, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Probeer opnieuw."
            lb1y.Text = "fietst" : lb2y.Text = "speelden" : lb3y.Text = "werken" : lb4y.Text = "lacht" : lb5y.Text = "wandelde" : lb6y.Text = "fietsten" : lb7y.Text = "wandelen" : lb8y.Text = "speelt" : lb9y.Text = "kookt" : lb10y.Text = "werkte"
            lb11y.Text = "kookten" : lb12y.Text = "lachten" : lb13y.Text = "betaalt" : lb14y.Text = "dansen" : lb15y.Text = "betaalden" : lb16y.Text = "danste" : lb17y.Text = "poetst" : lb18y.Text = "regent" : lb19y.Text = "poetsten" : lb20y.Text = "regende"
            lb1x.Text = "Mijn  broer  fietst  NU  naar  school."
            lb2x.Text = "GISTEREN  speelden  de  kinderen  in  het  park."
            lb3x.Text = "De  bouwvakkers  werken  VANDAAG  hard."
            lb4x.Text = "Waarom  lacht  je  zus  NU  zo  luid ?"
            lb5x.Text = "VORIGE  ZONDAG  wandelde  opa  in  het  bos."
            lb6x.Text = "TOEN  fietsten  wij  samen  naar  zee."
            lb7x.Text = "Wandelen  jullie  NU  mee  naar  de  molen ?"
            lb8x.Text = "Speelt  je  vriend  VANDAAG  voetbal ?"
            lb9x.Text = "Mama  kookt  NU  een  lekkere  soep."
            lb10x.Text = "Vader  werkte  GISTEREN  in  de  tuin."
            lb11x.Text = "VORIGE  WEEK  kookten  wij  spaghetti."
            lb12x.Text = "De  kinderen  lachten  TOEN  met  de  clown."
            lb13x.Text = "Wie  betaalt  NU  de  rekening ?"
            lb14x.Text = "De  meisjes  dansen  VANDAAG  op  het  podium."
            lb15x.Text = "Betaalden  jullie  GISTEREN  met  een  briefje ?"
            lb16x.Text = "VORIG  JAAR  danste  mijn  zus  in  de  show."
            lb17x.Text = "Broertje  poetst  NU  zijn  tanden."
            lb18x.Text = "Het  regent  VANDAAG  de  hele  dag."
            lb19x.Text = "TOEN  poetsten  wij  samen  de  auto."
            lb20x.Text = "Het  regende  GISTEREN  pijpenstelen."
            ' The reset above hid Panel2 and this branch shows it again, while Panel1 stays as the
            ' reset left it.
            Panel2.Visible = True

        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = "Klik op de 10 persoonsvormen in de verleden tijd, " & tbNaam.Text & "." : raad1.Text = "Zeer goed, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Knap gedaan, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Probeer opnieuw."
            ' The words pair with the sentences by number as in exercise 3, and here the raad0
            ' prompt asks for the past-tense forms.
            lb1y.Text = "liep" : lb2y.Text = "loopt" : lb3y.Text = "schrijf" : lb4y.Text = "schreven" : lb5y.Text = "sprong" : lb6y.Text = "springen" : lb7y.Text = "zwemt" : lb8y.Text = "zwommen" : lb9y.Text = "drinkt" : lb10y.Text = "dronk"
            lb11y.Text = "rijden" : lb12y.Text = "eet" : lb13y.Text = "reden" : lb14y.Text = "aten" : lb15y.Text = "vliegt" : lb16y.Text = "vloog" : lb17y.Text = "slaap" : lb18y.Text = "sliep" : lb19y.Text = "geeft" : lb20y.Text = "gaven"
            lb1x.Text = "GISTEREN  liep  mijn  hond  weg."
            lb2x.Text = "Die  atleet  loopt  NU  heel  snel."
            lb3x.Text = "Schrijf  jij  VANDAAG  een  brief  aan  oma ?"
            lb4x.Text = "VORIGE  WEEK  schreven  wij  een  gedicht."
            lb5x.Text = "Het  paard  sprong  TOEN  over  de  sloot."
            lb6x.Text = "De  kikkers  springen  NU  in  de  vijver."
            lb7x.Text = "Mijn  zus  zwemt  VANDAAG  twintig  baantjes."
            lb8x.Text = "GISTEREN  zwommen  wij  in  de  zee."
            lb9x.Text = "De  baby  drinkt  NU  zijn  melk."
            lb10x.Text = "Opa  dronk  TOEN  een  kopje  koffie."
            lb11x.Text = "De  auto's  rijden  NU  heel  langzaam."
            lb12x.Text = "Wat  eet  jij  VANDAAG  als  vieruurtje ?"
            lb13x.Text = "VORIGE  ZOMER  reden  wij  naar  Frankrijk."
            lb14x.Text = "GISTEREN  aten  de  kinderen  frietjes."
            lb15x.Text = "Daar  vliegt  NU  een  reiger  over."
            lb16x.Text = "De  vogel  vloog  TOEN  tegen  het  raam."
            lb17x.Text = "Slaap  je  NU  al,  broertje ?"
            lb18x.Text = "De  kat  sliep  GISTEREN  in  de  zetel."
            lb19x.Text = "De  juf  geeft  VANDAAG  veel  huiswerk."
            lb20x.Text = "Mijn  ouders  gaven  me  TOEN  een  fiets."
            Panel2.Visible = True

        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            raad0.Text = "Klik op de 10 persoonsvormen in de tegenwoordige tijd, " & tbNaam.Text & "." : raad1.Text = "Proficiat, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Prachtig, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Probeer opnieuw."
            ' In this set the sentences use lower-case time words instead of the capitals used in
            ' exercises 3 and 4.
            lb1y.Text = "houdt" : lb2y.Text = "vindt" : lb3y.Text = "hield" : lb4y.Text = "wachtten" : lb5y.Text = "bereidt" : lb6y.Text = "bereidde" : lb7y.Text = "verloor" : lb8y.Text = "verliest" : lb9y.Text = "vertelden" : lb10y.Text = "begon"
            lb11y.Text = "begint" : lb12y.Text = "wacht" : lb13y.Text = "vond" : lb14y.Text = "verhuizen" : lb15y.Text = "verhuisden" : lb16y.Text = "ontdekten" : lb17y.Text = "ontdekt" : lb18y.Text = "vertelt" : lb19y.Text = "gebeurt" : lb20y.Text = "gebeurde"
            lb1x.Text = "Mijn  zus  houdt  nu  van  paarden."
            lb2x.Text = "Vindt  je  broer  dat  nu  leuk ?"
            lb3x.Text = "Opa  hield  toen  van  vissen."
            lb4x.Text = "Wij  wachtten  gisteren  lang  op  de  bus."
            lb5x.Text = "De  kok  bereidt  nu  het  feestmaal."
            lb6x.Text = "Mama  bereidde  gisteren  een  taart."
            lb7x.Text = "Onze  ploeg  verloor  vorige  week  de  match."
            lb8x.Text = "Wie  verliest  nu  het  spel ?"
            lb9x.Text = "De  kinderen  vertelden  toen  een  mop."
            lb10x.Text = "De  film  begon  gisteren  te  laat."
            lb11x.Text = "Begint  de  les  nu  al ?"
            lb12x.Text = "Wacht  je  nu  op  mij ?"
            lb13x.Text = "Vond  jij  vorige  week  je  sleutel  terug ?"
            lb14x.Text = "Onze  buren  verhuizen  vandaag."
            lb15x.Text = "Wij  verhuisden  vorig  jaar  naar  de  stad."
            lb16x.Text = "De  kinderen  ontdekten  toen  een  schat."
            lb17x.Text = "Ontdekt  de  speurder  nu  de  dader ?"
            lb18x.Text = "Oma  vertelt  nu  een  spannend  verhaal."
            lb19x.Text = "Wat  gebeurt  er  nu  buiten ?"
            lb20x.Text = "Dat  ongeluk  gebeurde  gisteren  in  onze  straat."
            Panel2.Visible = True

            '===================================================================================================================
            '           OEFENING 6 en 7: de persoonsvormen intikken; zin 1 heeft er een
            '===================================================================================================================
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            ' The reset hid both buttons, and only exercises 6 and 7 show them again.
            btUitleg.Visible = True : btVerbeter.Visible = True
            raad0.Text = "Kijk bovenaan naar het voorbeeld, " + tbNaam.Text + " !" : raad1.Text = "Uitstekend, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Schitterend, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk bovenaan en schrijf het woord nu juist."
            lb11.Text = "   1. Onze  kachels  brandden  toen  dag  en  nacht."
            ' infinitief holds the base form that the learner turns into the verb of the sentence,
            ' as the uit1 help text describes.
            infinitief.Text = "branden"
            tb1a.Location = New Point(185, 120) : tb1a.Size = New Size(98, 25)
            Panel3.Visible = True
            ' Panel3 is made visible first because a control inside a hidden panel cannot take
            ' focus, so this call only works in this order.
            tb1a.Focus()

        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            btUitleg.Visible = True : btVerbeter.Visible = True
            raad0.Text = "Kijk bovenaan naar het voorbeeld, " + tbNaam.Text + " !" : raad1.Text = "Proficiat, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Prachtig, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk bovenaan en schrijf het woord nu juist."
            lb11.Text = "   1. Vorige  keer  rustten  we  even  na  een  uur  wandelen."
            infinitief.Text = "rusten"
            tb1a.Location = New Point(165, 120) : tb1a.Size = New Size(79, 25)
            Panel3.Visible = True
            ' The same order as in exercise 6: show Panel3, then focus tb1a.
            tb1a.Focus()
        End If

        '**********************************************************************************************************************************************************************
        'geluid na een antwoord
        '**********************************************************************************************************************************************************************
        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout4.wav"
        End If

        'btWissen bij een fout ingetikte persoonsvorm
        If fout1.Visible = True And Panel3.Visible = True Then
            ' The button is shown only in the typing exercises, where Panel3 is visible. A goedx
            ' handled further down in the same tick hides it again.
            btWissen.Visible = True
        End If

        '*********************************************************************************************************************************************************************
        'Verbeteringen en bijhorende resultaten
        '*********************************************************************************************************************************************************************
        If goedx.Visible = True Then
            ' Hiding goedx uses up the signal, so this branch and its sound run once. A correct
            ' answer also clears fout0, fout1, picx and picy, so none of the feedback blocks below
            ' react to an earlier mistake.
            goedx.Visible = False : picx.Visible = False : picy.Visible = False
            fout1.Visible = False : fout0.Visible = False : btWissen.Visible = False
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv2.Location = New Point(150, 5) : pv2.Size = New Size(262, 36) : pv3.Location = New Point(400, 5) : raad3c.Location = New Point(896, 576)
            pv4.Visible = False
            pv0.Text = "" : pv1.Text = "" : pv2.Text = "" : pv3.Text = "" : pv4.Text = "" : pvx.Text = "" : pv.Text = ""
            raad3a.Text = "" : raad3b.Text = "" : raad3c.Text = ""
            ' Only the good, total and lbOp labels change here, and lbFout keeps its value.
            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        ElseIf foutx.Visible = True Then
            ' A wrong answer hides goed1 and goed2, so the goed block below is skipped this tick.
            ' fout0 and fout1 are left as they are and are handled by the last block.
            foutx.Visible = False : picx.Visible = False : picy.Visible = False
            raad1.Visible = False : raad2.Visible = False : goed1.Visible = False : goed2.Visible = False
            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If

        'Raadcontrole voor GOEDX: Timer2000 toont daarna de volgende stap
        If goed2.Visible = True Then
            raad1.Visible = False : raad2.Visible = True
            raad3.Visible = False : raad4.Visible = False
            raad3x.Visible = False : raad3a.Visible = False : raad3b.Visible = False : raad3c.Visible = False
            Timer2000.Enabled = True
        ElseIf goed1.Visible = True Then
            raad2.Visible = False : raad1.Visible = True
            raad3.Visible = False : raad4.Visible = False
            raad3x.Visible = False : raad3a.Visible = False : raad3b.Visible = False : raad3c.Visible = False
            Timer2000.Enabled = True
        End If

        'Raadcontrole voor picx (een persoonsvorm overgeslagen) en picy (al aangeklikt)
        If picx.Visible = True Then
            goed1.Visible = False : goed2.Visible = False
            fout0.Visible = False : fout1.Visible = False
            raad1.Visible = False : raad2.Visible = False
            raad3.Visible = False : raad4.Visible = True
            raad3x.Visible = False : raad3a.Visible = False : raad3b.Visible = False : raad3c.Visible = False
            ' The text is rebuilt on each tick with the current name.
            raad4.Text = "    Geen persoonsvormen overslaan, " + tbNaam.Text + " !"
        ElseIf picy.Visible = True Then
            goed1.Visible = False : goed2.Visible = False
            fout0.Visible = False : fout1.Visible = False
            raad1.Visible = False : raad2.Visible = False
            raad3.Visible = False : raad4.Visible = True
            raad3x.Visible = False : raad3a.Visible = False : raad3b.Visible = False : raad3c.Visible = False
            raad4.Text = "Daarop klikte je al, " + tbNaam.Text + "."
        End If

        'Raadcontrole voor FOUTX: fout0 toont de JA-NEE-vraag, fout1 de foutmelding
        If fout0.Visible = True Then
            raad4.Visible = False
            raad3c.Visible = True : raad3x.Visible = True : raad3a.Visible = True : raad3b.Visible = True
        ElseIf fout1.Visible = True Then
            raad3.Visible = True
            raad4.Visible = False
        End If
    End Sub

End Class
