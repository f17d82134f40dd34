' Runs a timed exercise screen for practising the Dutch finite verb. On every Timer100 tick it
' polls the text and visibility of labels and controls, then sets up an exercise, picks a feedback
' sound, updates the score and chooses which advice to show. The labels lbTel1 to lbTel7 act as
' exercise switches: when one reads "1+", this handler resets the whole screen, lays out that
' exercise and sets the label to "1" so the setup runs only once. The controls goedx and foutx act
' as one-shot answer flags that are consumed here, while goed1-goed3 and fout0/fout1 choose the
' advice text. The steps run in a fixed order within each tick, and later steps rely on flags that
' earlier steps have not yet cleared.
Partial Public Class pv_vt_herhaling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every step below is a poll: it fires on any tick where its condition holds, and what it sets
    ''' stays until a later tick or other code changes it.
    ''' </summary>
    Private Sub Timer100_Tick(sender As System.Object, e As System.EventArgs) Handles Timer100.Tick
        '------------------------verberg en initialiseer voor aanvang ---------------------------------
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' The evaluation labels form a column at x 599; lbEv2 starts right under lbEv1, because 2
        ' + 300 = 302.
        lbEv1.Location = New Point(599, 2)        'niet zichtbare 
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)

        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        'Focus naar naam_box

        If tbNaam.Text = "" Then tbNaam.Focus()

        ' A "1+" on any switch label means an exercise has been chosen but not yet set up, so the
        ' screen is reset before the ElseIf chain below lays out that exercise. The chain handles
        ' only the first "1+" label in the order 1 to 7. A second "1+" label would stay as it is
        ' and be handled on a later tick, after another full reset.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or
            lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or
            lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or
            lbTel7.Text = "1+" Then

            'oefening uit te voeren maar niet bezig:

            mnInfo.Visible = False
            ' The aan control made visible here is what the sound step near the end tests, so
            ' sound starts switched on after every reset.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False

            Panel0.Visible = True
            btUitleg.Visible = True
            btVerbeter.Visible = True
            btWissen.Visible = False

            Panel1.Visible = False   'de LEESRUIMTE 
            Panel2.Visible = False   'de ONTLEEDVENSTERS
            Panel3.Visible = False   'de typvensterS 
            auteurspanel.Visible = False
            uitleg.Visible = False

            pv2.Location = New Point(294, 5)
            pv3.Location = New Point(208, 5)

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

            ' tb1 gets a different shade from tb2 to tb10 here; the colour reset after a correct
            ' answer further down gives all ten LemonChiffon.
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

            ' All input boxes and answer labels are parked at (5, 5) with size 1 x 1, which keeps
            ' them out of sight until an exercise branch gives the ones it uses a real position
            ' and size.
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
            lb1a.Location = New Point(5, 5)
            lb2a.Location = New Point(5, 5)
            lb3a.Location = New Point(5, 5)
            lb4a.Location = New Point(5, 5)
            lb5a.Location = New Point(5, 5)
            lb6a.Location = New Point(5, 5)
            lb7a.Location = New Point(5, 5)
            lb8a.Location = New Point(5, 5)
            lb9a.Location = New Point(5, 5)
            lb10a.Location = New Point(5, 5)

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

            ' lb1a, lb1 and lb1b are not cleared here. Branches 1 and 2 overwrite lb1a and lb1,
            ' and branches 6 and 7 overwrite lb1b. In the other branches they keep their previous
            ' text.
            lb2a.Text = ""     'uitvoer
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""
            lb2.Text = ""      'uitvoer
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""

            lb2b.Text = ""     'invoer
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""

            tb1.Text = ""         'tb1  enkel invoer:hfst of uitg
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
            vb.Text = ""
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
            pv1a.Text = ""
            stam1a.BackColor = System.Drawing.Color.LightYellow
            uitgang1a.BackColor = System.Drawing.Color.LightYellow
            pv1a.BackColor = System.Drawing.Color.LightYellow

            'fout en goed :
            pv0.Visible = True
            ' Hiding every goed and fout control here also disables the advice steps further down
            ' in this same tick, because those steps act only on visible controls.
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

            'score
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"

            ' The counters are zeroed together with the score labels above, so a new exercise
            ' starts both at 0.
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0

            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        ' Changing the label from "1+" to "1" is what stops this setup from running again on the
        ' next tick; a label left at "1+" would reset the screen on every tick. Exercises 1 and 2
        ' place the answer labels lb1a to lb10a 28 high and 45 apart vertically, for example lb1a
        ' at y 10 and lb10a at y 10 + 9 x 45 = 415.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            ' mnInfo is shown only by this branch, and the reset above hides it for every
            ' exercise, so it stays hidden in exercises 2 to 7.
            mnInfo.Visible = True
            btUitleg.Visible = False
            btVerbeter.Visible = False

            ' The pupil's name is copied into the messages only at setup. Editing tbNaam
            ' afterwards leaves these texts unchanged until the next exercise is set up.
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Flink zo, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !   Doe zo voort."
            raad4.Text = "Klik nu juist, " & tbNaam.Text & " !"
            '-titel zodat de naam van de oefening zichtbaar wordt
            Panel1.Visible = True
            titel.Visible = True
            lb2.Visible = False     'lb1..4vooraf uitvoer,daarna pas ingevulde lijsten tonen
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
            ' The x position and width change from line to line, while the y position follows the
            ' 10 + 45 step pattern.
            lb1a.Location = New Point(145, 10)
            lb1a.Size = New Size(105, 28)
            lb2a.Location = New Point(178, 55)
            lb2a.Size = New Size(112, 28)
            lb3a.Location = New Point(148, 100)
            lb3a.Size = New Size(116, 28)
            lb4a.Location = New Point(111, 145)
            lb4a.Size = New Size(108, 28)
            lb5a.Location = New Point(89, 190)
            lb5a.Size = New Size(96, 28)
            lb6a.Location = New Point(41, 235)
            lb6a.Size = New Size(80, 28)
            lb7a.Location = New Point(102, 280)
            lb7a.Size = New Size(73, 28)
            lb8a.Location = New Point(159, 325)
            lb8a.Size = New Size(85, 28)
            lb9a.Location = New Point(203, 370)
            lb9a.Size = New Size(78, 28)
            lb10a.Location = New Point(178, 415)
            lb10a.Size = New Size(108, 28)
            ' lb1a holds the verb that appears in the lb1 sentence, here raakten.
            lb1a.Text = "raakten"
            lb1.Text = "  1.  Gisteren  raakten  twee  mensen  ernstig  gewond."

        ElseIf lbTel2.Text = "1+" Then
            ' Exercise 2 repeats the setup of exercise 1 with its own sentence, verb and
            ' answer-label layout.
            lbTel2.Text = "1"
            btUitleg.Visible = False
            btVerbeter.Visible = False
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Knap, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Mooi, " & tbNaam.Text & " !   Doe zo voort."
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
            lb1a.Location = New Point(239, 10)
            lb1a.Size = New Size(168, 28)
            lb2a.Location = New Point(155, 55)
            lb2a.Size = New Size(119, 28)
            lb3a.Location = New Point(109, 100)
            lb3a.Size = New Size(110, 28)
            lb4a.Location = New Point(40, 145)
            lb4a.Size = New Size(135, 28)
            lb5a.Location = New Point(211, 190)
            lb5a.Size = New Size(126, 28)
            lb6a.Location = New Point(114, 235)
            lb6a.Size = New Size(79, 28)
            lb7a.Location = New Point(211, 280)
            lb7a.Size = New Size(78, 28)
            lb8a.Location = New Point(40, 325)
            lb8a.Size = New Size(66, 28)
            lb9a.Location = New Point(282, 370)
            lb9a.Size = New Size(79, 28)
            lb10a.Location = New Point(144, 415)
            lb10a.Size = New Size(88, 28)
            lb1a.Text = "schreeuwden"
            lb1.Text = "  1.  Vorige  maandag  schreeuwden  de  kinderen  hard."


        ElseIf lbTel3.Text = "1+" Then
            ' Exercises 3 to 5 use Panel2: infini shows the infinitive, zin the sentence, and pv1a
            ' is placed at y 330 with an x and width that differ per exercise. Focus moves to
            ' stam1a, but while tbNaam is still empty, the name check at the top of each later
            ' tick moves the focus back to tbNaam.
            lbTel3.Text = "1"
            ' raad3 gets text only in branches 3 to 7; in exercises 1 and 2 it keeps whatever text
            ' it had before.
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Prima, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Bravo, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan."
            pv1a.Location = New Point(158, 330)
            pv1a.Size = New Size(105, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "raken"
            stam.Text = "N u"
            zin.Text = "  1.  Gisteren  raakten  twee  mensen  ernstig  gewond."

        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Proficiat, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan."
            pv1a.Location = New Point(155, 330)
            pv1a.Size = New Size(105, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "delen"
            stam.Text = "N u"
            zin.Text = "  1.  Broertje   deelde   zijn  snoep  toen  met  kleine  zus."


        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            raad0.Text = tbNaam.Text & ", kijk bij twijfel naar de voorbeelden bovenaan."
            raad1.Text = "Goed gezien, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Zeer goed, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "   Verbeter je fout, " & tbNaam.Text & " !   Kijk bovenaan."
            pv1a.Location = New Point(167, 330)
            pv1a.Size = New Size(128, 28)
            Panel2.Visible = True
            stam1a.Focus()
            infini.Text = "ontdekken"
            stam.Text = "N u"
            zin.Text = "  1.  Wanneer   ontdekte   Columbus  Amerika ?"


        ElseIf lbTel6.Text = "1+" Then
            ' Exercises 6 and 7 use Panel3, where the pupil types the finite verb into tb1 inside
            ' the sentence held in lb1b, while infinitief shows the infinitive.
            lbTel6.Text = "1"
            'tel6 en tel7 bijkomende oef waarbij niet nu en toen 
            'vergeleken moet werden

            Panel3.Visible = True
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Uitstekend, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf de persoonsvorm nu juist."
            ' tb1 takes the same x and width as lb1a in exercise 1, which has the same sentence: x
            ' 145 and width 105, but at y 90 instead of 10.
            tb1.Location = New Point(145, 90)
            tb1.Size = New Size(105, 28)

            tb1.Focus()
            lb1b.Text = "  1.  Gisteren  raakten  twee  mensen  ernstig  gewond."
            infinitief.Text = "raken"
            pv1.Text = ""
            pv2.Text = ""

        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            Panel3.Visible = True
            raad0.Text = "Stel telkens de  JA-NEE-vraag, " & tbNaam.Text & " !"
            raad1.Text = "Fantastisch, " & tbNaam.Text & " !   Doe zo voort."
            raad2.Text = "Formidabel, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Kijk links bovenaan, " & tbNaam.Text & ", en schrijf de persoonsvorm nu juist."

            ' Here tb1 matches lb1a of exercise 2 in x and width as well: x 239 and width 168.
            tb1.Location = New Point(239, 90)    'verplaatsingsplatform van tb1
            tb1.Size = New Size(168, 28)

            tb1.Focus()
            lb1b.Text = "  1.  Vorige  maandag  schreeuwden  de  kinderen  hard."
            infinitief.Text = "schreeuwen"
            pv1.Text = ""
            pv2.Text = ""

        End If

        'bij goed of fout antwoord wordt een geluid uitgevoerd die  bepaald wordt 
        '  door aan of uit

        If goedx.Visible = True And aan.Visible = True Then
            ' The sound step has to run before the score step below, which hides goedx and foutx;
            ' in the reverse order neither condition could ever hold here. When both flags are
            ' visible, goedx wins. Only the URL of audio1 is set, and it points to a fixed
            ' absolute path on the local disk.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If

        ' btWissen is shown when fout1 is visible, but a visible goedx on the same tick hides it
        ' again in the next step.
        If fout1.Visible = True Then
            btWissen.Visible = True
        End If

        'score aanpassingen
        If goedx.Visible = True Then
            ' goedx and foutx work as one-shot flags. This tick consumes a flag by hiding it and
            ' then refreshes the score labels from GoedScore or FoutScore plus TotaalScore and
            ' OpScore, so each flag is counted once. When both flags are visible, only goedx is
            ' consumed now and foutx is handled on the following tick.
            goedx.Visible = False
            fout1.Visible = False
            fout0.Visible = False
            btWissen.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            ' A wrong answer also clears any praise that was still on screen.
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        'WELKE RAAD OF GOED WEERGEVEN 
        If goed2.Visible = True Then
            ' Only one praise message is chosen, checking goed2 first, then goed1, then goed3.
            ' Each case starts Timer2000 and clears the verb fields.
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
        ElseIf goed3.Visible = True Then
            ' goed3 shows raad2, the same message as goed2, and also clears infini, the infinitive
            ' field of exercises 3 to 5.
            raad2.Visible = True
            raad1.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raad4a.Visible = False
            raad4b.Visible = False
            infini.Text = ""
            infinitief.Text = ""
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
            Timer2000.Enabled = True
        End If

        ' This step runs after the praise step, so a visible fout0 or fout1 overrides it. fout0
        ' hides raad1 and raad2 even if they were just shown and shows the three raad4 messages.
        ' fout0 is checked before fout1.
        If fout0.Visible = True Then
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad4.Visible = True
            raad4a.Visible = True
            raad4b.Visible = True
        ElseIf fout1.Visible = True Then
            ' fout1 shows raad3 without hiding raad4, raad4a or raad4b, so these stay as they
            ' were.
            raad3.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
        End If

        ' After any correct answer all ten input boxes return to the same colour, including tb1,
        ' which the reset gives a different shade.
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

        ' The help texts are rewritten on every tick. Any value other than "0" counts here, so
        ' "1+", "1" or an empty label all select a text set. Exercises 3 to 5 are checked before 6
        ' and 7, and when all five labels read "0", the texts keep whatever they held before.
        If lbTel3.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Then
            uit1.Text = "De  c ursor   knippert   in   het   vak   naast   NU.   Typ   in   dat   vak   de   ik-vorm " &
                " van  het werkwoord  dat  je  in  het  blauwe  vak  ziet."
            uit2.Text = "Als  je   het   woord   ingetikt  hebt  én  nagekeken, druk je op " &
                " de ALT-toets samen met de letter V  of  je  klikt  op  de  verbeterknop. " &
                " Als het vakje blauw wordt, is het woord verkeerd geschreven en moet je verbeteren en controleren voor je verder kunt."
            uit3.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter   G   of " &
                "  door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het invulvak leeg te maken."
            uit4.Text = "Als   het   woord   juist  is, verschijnt het volgende vakje.  Hierin moet je de uitgang van " &
                " de persoonsvorm   invullen.    Kijk  voor  die persoonsvorm naar de zin.  Als er niets bij moet, kies je /. " &
                "  Kijk bovenaan naar de voorbeelden. "
            uit5.Text = "Als je de persoonsvorm correct in de zin hebt ingevuld, verschijnt er na enkele seconden een nieuwe zin. " &
                                  "Na vijf zinnen wordt NU vervangen door TOEN. " &
                                  "Nu moet je de ik-vorm met een andere klank invullen, want " &
                                " het gebeurde TOEN."
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord " &
                " wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets " &
                " te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. " &
                "Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        ElseIf lbTel6.Text <> "0" Or lbTel7.Text <> "0" Then
            ' This second set explains typing the verb straight into the sentence, which matches
            ' the Panel3 layout of exercises 6 and 7.
            uit1.Text = "Rechts   bovenaan   zie   je   de   infinitief   of   noemvorm " &
                " van  de  persoonsvorm  die  je  moet  invullen  in  het  lege  vakje  in  de  zin."
            uit2.Text = "Als   je   het   woord   ingetikt  hebt  én nagekeken," &
                " druk je op de ALT-toets samen met de letter V  of " &
                " je klikt op de verbeterknop."
            uit3.Text = "Als    het    vakje    blauw    wordt, " &
                "  is   het   woord   verkeerd   geschreven " &
                "  en   moet   je verbeter en  en  controleren " &
                "voor je verder kunt.  Links  bovenaan  zie  je  dan  het goede antwoord."

            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter" &
                "   G   of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook" & "   " &
                "verbeteren   zonder het invulvak leeg te maken."
            uit5.Text = "Als   het   antwoord  nu   juist   is,   verschijnt  de  volgende  zin " &
                " en  kun  je  verder werken."
            ' uit6 and uit7 are the same in both text sets, so a change to one set needs the same
            ' change in the other.
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord " &
                " wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets " &
                " te  drukken  kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet   meer   intikken. " &
                "Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        End If

    End Sub  'van Timer100 

End Class
