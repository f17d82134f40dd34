' Runs on every tick of Timer100 as a polling loop that re-pins the layout and drives the
' dictation exercise from control state rather than from fields. The texts of the labels
' lbTel1–lbTel9 act as step counters: "1+" triggers a full reset of the exercise controls and then
' the setup of that one step, after which the counter becomes "1". Visibility of goedx and foutx
' works as a one-shot signal that loads a sound and updates the scores through GoedScore,
' FoutScore, TotaalScore and OpScore. The later blocks derive the feedback, the timers and the
' help texts uit1–uit7 from what is visible at that moment.
Partial Public Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick

        ' Positions and sizes are reapplied on every tick, so anything that moves these panels or
        ' list boxes is overridden within one interval. The three evaluation lists share x = 599
        ' and width 379, which puts their right edge at 978. lbEv1 spans y 2 to 302, where lbEv2
        ' begins.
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

        ' Because this runs on every tick, focus is pulled back to the name box for as long as it
        ' is empty. Every message below splices tbNaam.Text into its sentence, so an empty name
        ' gives texts that start with ", bekijk het woord goed".
        If tbNaam.Text = "" Then
            tbNaam.Focus()
        End If

        ' Any counter reading "1+" means a step has just been requested. The reset below runs
        ' before the matching step branch, so that branch starts from a cleared screen with zero
        ' scores. The raad3 text set here survives only for steps 1 to 3, because steps 4 to 9
        ' replace it.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" Or lbTel9.Text = "1+" Then
            raad3.Text = "Fout, " + tbNaam.Text + ", kijk naar het woord en probeer opnieuw."
            tbx.Focus()
            btUitleg.Visible = True
            uitleg.Visible = False
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            mnAudio.Visible = True
            ' Both letter fields go back to brown, and step 2 alone turns puz5a red again.
            puz5a.ForeColor = Color.Brown
            puz6a.ForeColor = Color.Brown
            Panel1.Visible = True
            Panel2.Visible = False
            Panel2a.Visible = False
            mnInfo.Visible = False
            klikX.Visible = False
            puz1y.Visible = False
            btOef.Visible = False
            btWoord.Visible = False
            btVerbeter.Visible = True
            btWissen.Visible = False
            puz1x.Visible = True
            ' Clearing puz1a matters beyond looks, because its non-empty text later decides
            ' whether puz1y is shown.
            puz1a.Text = ""
            puz2a.Text = ""
            puz3a.Text = ""
            puz4a.Text = ""
            puz5a.Text = ""
            puz6a.Text = ""
            puz7a.Text = ""
            puz8a.Text = ""
            puz9a.Text = ""
            puz10a.Text = ""
            puz11a.Text = ""
            puz12a.Text = ""
            puz13a.Text = ""
            ' Three banks of ten input fields (woordN, woordNa, woordNb) are emptied, hidden and
            ' recoloured LemonChiffon. The step branches then mark the active field by giving
            ' woord1 LightYellow.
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
            woord1a.Text = ""
            woord2a.Text = ""
            woord3a.Text = ""
            woord4a.Text = ""
            woord5a.Text = ""
            woord6a.Text = ""
            woord7a.Text = ""
            woord8a.Text = ""
            woord9a.Text = ""
            woord10a.Text = ""
            woord1b.Text = ""
            woord2b.Text = ""
            woord3b.Text = ""
            woord4b.Text = ""
            woord5b.Text = ""
            woord6b.Text = ""
            woord7b.Text = ""
            woord8b.Text = ""
            woord9b.Text = ""
            woord10b.Text = ""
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
            woord1a.Visible = False
            woord2a.Visible = False
            woord3a.Visible = False
            woord4a.Visible = False
            woord5a.Visible = False
            woord6a.Visible = False
            woord7a.Visible = False
            woord8a.Visible = False
            woord9a.Visible = False
            woord10a.Visible = False
            woord1b.Visible = False
            woord2b.Visible = False
            woord3b.Visible = False
            woord4b.Visible = False
            woord5b.Visible = False
            woord6b.Visible = False
            woord7b.Visible = False
            woord8b.Visible = False
            woord9b.Visible = False
            woord10b.Visible = False
            woord1.BackColor = Color.LemonChiffon
            woord2.BackColor = Color.LemonChiffon
            woord3.BackColor = Color.LemonChiffon
            woord4.BackColor = Color.LemonChiffon
            woord5.BackColor = Color.LemonChiffon
            woord6.BackColor = Color.LemonChiffon
            woord7.BackColor = Color.LemonChiffon
            woord8.BackColor = Color.LemonChiffon
            woord9.BackColor = Color.LemonChiffon
            woord10.BackColor = Color.LemonChiffon
            woord1a.BackColor = Color.LemonChiffon
            woord2a.BackColor = Color.LemonChiffon
            woord3a.BackColor = Color.LemonChiffon
            woord4a.BackColor = Color.LemonChiffon
            woord5a.BackColor = Color.LemonChiffon
            woord6a.BackColor = Color.LemonChiffon
            woord7a.BackColor = Color.LemonChiffon
            woord8a.BackColor = Color.LemonChiffon
            woord9a.BackColor = Color.LemonChiffon
            woord10a.BackColor = Color.LemonChiffon
            woord1b.BackColor = Color.LemonChiffon
            woord2b.BackColor = Color.LemonChiffon
            woord3b.BackColor = Color.LemonChiffon
            woord4b.BackColor = Color.LemonChiffon
            woord5b.BackColor = Color.LemonChiffon
            woord6b.BackColor = Color.LemonChiffon
            woord7b.BackColor = Color.LemonChiffon
            woord8b.BackColor = Color.LemonChiffon
            woord9b.BackColor = Color.LemonChiffon
            woord10b.BackColor = Color.LemonChiffon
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
            ' Result markers are hidden so that the checks further down do not react to a result
            ' left over from the previous step.
            goed1a.Visible = False
            goed2a.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            ' After the reset, raad0 carries the instruction prompt and is the only visible
            ' feedback label. raad1 to raad3 reappear only through the result checks below.
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' Both the displayed labels and the backing fields Goed, Fout, Totaal and op are
            ' zeroed, so each new step counts its score from 0.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' The evaluation panel and its three pictures are hidden so that a new step never
            ' opens on a previous result.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        ' Because of ElseIf, one step is set up per tick. If two counters read "1+" at once, the
        ' lowest-numbered one wins. The other keeps "1+" and is handled on a later tick, after
        ' another full reset.
        If lbTel1.Text = "1+" Then
            ' Rewriting "1+" to "1" is what stops the reset and this setup from repeating on the
            ' next tick. The value "1" is later used to pick the help texts.
            lbTel1.Text = "1"
            btUitleg.Visible = False
            btVerbeter.Visible = False
            raad0.Text = tbNaam.Text + ", bekijk het woord goed en klik op de juiste letters."
            raad1.Text = "Juist, " + tbNaam.Text + " !   Je bent goed bezig."
            raad2.Text = "Goed, " + tbNaam.Text + " !   Doe zo voort."
            ' The reset hides mnInfo, and only step 1 shows it again, so it stays hidden for steps
            ' 2 to 9.
            mnInfo.Visible = True
            ' Steps 1 to 3 differ only in the word, the sound file and the letter tiles. The tiles
            ' hold the word's distinct letters, shuffled. "melkfles" has six (k, e, f, m, l, s in
            ' puz1–puz6), and puz7–puz10 are blanked. "kerstmarkt" and "berggids" each have seven,
            ' filling puz1–puz7.
            puz1x.Text = "melkfles"
            ' The spoken word is loaded from a fixed absolute path. Steps 7 to 9 reuse the same
            ' three files in the same order.
            audio.URL = "C:\Cyrono-cd\Geluiden\melkfles.mp3"
            puz1.Text = "k"
            puz2.Text = "e"
            puz3.Text = "f"
            puz4.Text = "m"
            puz5.Text = "l"
            puz6.Text = "s"
            puz7.Text = ""
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""

        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            btUitleg.Visible = False
            btVerbeter.Visible = False
            raad0.Text = tbNaam.Text + ", bekijk het woord goed en klik op de juiste letters."
            raad1.Text = "Knap, " + tbNaam.Text + " !   Je bent goed bezig."
            raad2.Text = "Mooi, " + tbNaam.Text + " !   Doe zo voort."
            puz1x.Text = "kerstmarkt"
            audio.URL = "C:\Cyrono-cd\Geluiden\kerstmarkt.mp3"
            puz1.Text = "e"
            puz2.Text = "s"
            puz3.Text = "m"
            puz4.Text = "k"
            puz5.Text = "t"
            puz6.Text = "r"
            puz7.Text = "a"
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
            ' Only step 2 recolours puz5a; the reset returns it to brown for every other step.
            puz5a.ForeColor = Color.Red

        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            btUitleg.Visible = False
            btVerbeter.Visible = False
            raad0.Text = tbNaam.Text + ", bekijk het woord goed en klik op de juiste letters."
            raad1.Text = "Bravo, " + tbNaam.Text + " !   Je bent goed bezig."
            raad2.Text = "Prima, " + tbNaam.Text + " !   Doe zo voort."
            puz1x.Text = "berggids"
            audio.URL = "C:\Cyrono-cd\Geluiden\berggids.mp3"
            puz1.Text = "e"
            puz2.Text = "g"
            puz3.Text = "b"
            puz4.Text = "r"
            puz5.Text = "d"
            puz6.Text = "i"
            puz7.Text = "s"
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""

        ElseIf lbTel4.Text = "1+" Then
            ' Steps 4 to 6 share one setup and differ only in their praise texts. The audio menu
            ' is hidden, Panel2 is shown and woord1 is highlighted. They set no word, sound or
            ' letter tiles, so those stay as the reset left them.
            lbTel4.Text = "1"
            mnAudio.Visible = False
            raad1.Text = "Goed zo, " + tbNaam.Text + " !   Je bent goed bezig."
            raad2.Text = "Fijn zo, " + tbNaam.Text + " !   Doe zo voort."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het woord en verbeter je fout."
            ' Showing btWoord has effects further down on this same tick: btVerbeter is hidden and
            ' raad0 gets the Alt+W prompt.
            btWoord.Visible = True
            Panel2.Visible = True
            woord1.BackColor = Color.LightYellow

        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            mnAudio.Visible = False
            raad1.Text = "Proficiat, " + tbNaam.Text + " !   Je bent goed bezig."
            raad2.Text = "Prachtig, " + tbNaam.Text + " !   Doe zo voort."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het woord en verbeter je fout."
            btWoord.Visible = True
            Panel2.Visible = True
            woord1.BackColor = Color.LightYellow

        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            mnAudio.Visible = False
            raad1.Text = "Flink zo, " + tbNaam.Text + " !   Je bent goed bezig."
            raad2.Text = "Zeer goed, " + tbNaam.Text + " !   Doe zo voort."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het woord en verbeter je fout."
            btWoord.Visible = True
            Panel2.Visible = True
            woord1.BackColor = Color.LightYellow

        ElseIf lbTel7.Text = "1+" Then
            ' Steps 7 to 9 are the listening variant. The first field of both the plain bank and
            ' the "a" bank is made visible, woord1 receives focus, and the sound of step 1, 2 or 3
            ' is loaded again.
            lbTel7.Text = "1"
            raad1.Text = "Uitstekend, " + tbNaam.Text + " !   Je bent goed bezig."
            raad2.Text = "Schitterend, " + tbNaam.Text + " !   Doe zo voort."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het woord en verbeter je fout."
            Panel2.Visible = True
            Panel2a.Visible = True
            nr1.Visible = True
            woord1.Visible = True
            woord1.Focus()
            woord1a.Visible = True
            woord1.BackColor = Color.LightYellow
            audio.URL = "C:\Cyrono-cd\Geluiden\melkfles.mp3"

        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "1"
            raad1.Text = "Goed gezien, " + tbNaam.Text + " !   Je bent goed bezig.."
            raad2.Text = "Knap gedaan, " + tbNaam.Text + " !   Doe zo voort."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het woord en verbeter je fout."
            Panel2.Visible = True
            Panel2a.Visible = True
            nr1.Visible = True
            woord1.Visible = True
            woord1.Focus()
            woord1a.Visible = True
            woord1.BackColor = Color.LightYellow
            audio.URL = "C:\Cyrono-cd\Geluiden\kerstmarkt.mp3"

        ElseIf lbTel9.Text = "1+" Then
            lbTel9.Text = "1"
            raad1.Text = "Fantastisch, " + tbNaam.Text + " !   Je bent goed bezig."
            raad2.Text = "Formidabel, " + tbNaam.Text + " !   Doe zo voort."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het woord en verbeter je fout."
            Panel2.Visible = True
            Panel2a.Visible = True
            nr1.Visible = True
            woord1.Visible = True
            woord1.Focus()
            woord1a.Visible = True
            woord1.BackColor = Color.LightYellow
            audio.URL = "C:\Cyrono-cd\Geluiden\berggids.mp3"

        End If

        ' goedx and foutx are read here before they are hidden below. A sound is loaded only while
        ' aan is visible, which the reset turns on.
        If goedx.Visible And aan.Visible Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"

        ElseIf foutx.Visible And aan.Visible Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"

        End If

        ' Within this handler btWissen is shown only here, based on fout1a. The goedx branch below
        ' hides it again on the same tick.
        If fout1a.Visible = True Then
            btWissen.Visible = True

        End If

        ' Hiding goedx consumes the signal, so the score is counted once. If goedx and foutx are
        ' both visible, only goedx is handled now. foutx stays visible and is handled on the next
        ' tick.
        If goedx.Visible Then
            goedx.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            btWissen.Visible = False
            tbx.Focus()

            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        ElseIf foutx.Visible Then
            ' On an error the input panel closes, woordx and raad3 show the correction, and every
            ' goed marker is hidden. As a result, no goed-based branch below can fire on this
            ' tick.
            foutx.Visible = False
            Panel2a.Visible = False
            woordx.Visible = True
            raad3.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        End If

        ' This sets btVerbeter on every tick, overriding what the reset and the step branches set.
        ' For example, step 1 hides it, but because btWoord is hidden there, it is shown again
        ' here.
        If btWoord.Visible = True Then
            btVerbeter.Visible = False
        Else
            btVerbeter.Visible = True
        End If

        ' And binds tighter than Or, so this reads as goed2a being visible and woord10 equalling
        ' one of three words. In that case btWoord is hidden and Timer2000 is started.
        If goed2a.Visible And woord10.Text = "schoonschrift" Or goed2a.Visible And woord10.Text = "spreekangst" Or goed2a.Visible And woord10.Text = "handdruk" Then
            btWoord.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            woordx.Visible = False
            Timer2000.Enabled = True
        End If


        ' Order decides the outcome. goed1 beats goed2, and a non-empty puz1a is checked before
        ' goed1a/goed1b, so while puz1a has text the field-bank success branches do not run. Each
        ' success path shows its praise, hides raad3 and enables Timer2000.
        If goed1.Visible Then
            klikX.Visible = True
            raad1.Visible = True
            raad3.Visible = False
            Timer2000.Enabled = True

        ElseIf goed2.Visible Then
            klikX.Visible = True
            raad2.Visible = True
            raad3.Visible = False
            Timer2000.Enabled = True

        ElseIf puz1a.Text <> "" Then
            puz1y.Visible = True

        ElseIf goed1a.Visible Or goed1b.Visible Then
            raad1.Visible = True
            raad3.Visible = False
            Panel2a.Visible = False
            woordx.Visible = False
            Timer2000.Enabled = True

        ElseIf goed2a.Visible Or goed2b.Visible Then
            raad2.Visible = True
            raad3.Visible = False
            Panel2a.Visible = False
            woordx.Visible = False
            Timer2000.Enabled = True

        End If

        If fout1.Visible Or fout1a.Visible Then
            puz1y.Visible = False

        ElseIf fout1.Visible = False And goed1.Visible = False And goed2.Visible = False And puz1a.Text <> "" Then
            puz1y.Visible = True
        End If

        ' Because this comes after the step branches, the message replaces the raad3 text they set
        ' whenever fout1a is visible.
        If fout1a.Visible Then
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het woord in het geel en schrijf het nu juist."

        End If

        ' The first matching condition sets the prompt. While woord is visible, only Timer5000 is
        ' started and raad0 is left unchanged.
        If woord.Visible Then
            Timer5000.Enabled = True

        ElseIf btWoord.Visible Then
            raad0.Text = tbNaam.Text + ", houd de Alt-toets ingedrukt en tik dan op de letter w."

        ElseIf woord1.Text = "" And lbTel7.Text <> "0" Or woord1.Text = "" And lbTel8.Text <> "0" Or woord1.Text = "" And lbTel9.Text <> "0" Then
            raad0.Text = tbNaam.Text + ", luister aandachtig naar het woord en schrijf het zonder fouten."

        ElseIf lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "21" Then
            raad0.Text = tbNaam.Text + ", luister aandachtig naar het woord en schrijf het zonder fouten."

        End If

        ' Highlights are reset after a correct answer. goed1a, goed1b or goed2b restores the plain
        ' and "b" banks, leaving the "a" bank as it is; goed2a restores only the "a" bank.
        If goed1a.Visible Or goed1b.Visible Or goed2b.Visible Then
            woord1.BackColor = Color.LemonChiffon
            woord2.BackColor = Color.LemonChiffon
            woord3.BackColor = Color.LemonChiffon
            woord4.BackColor = Color.LemonChiffon
            woord5.BackColor = Color.LemonChiffon
            woord6.BackColor = Color.LemonChiffon
            woord7.BackColor = Color.LemonChiffon
            woord8.BackColor = Color.LemonChiffon
            woord9.BackColor = Color.LemonChiffon
            woord10.BackColor = Color.LemonChiffon
            woord1b.BackColor = Color.LemonChiffon
            woord2b.BackColor = Color.LemonChiffon
            woord3b.BackColor = Color.LemonChiffon
            woord4b.BackColor = Color.LemonChiffon
            woord5b.BackColor = Color.LemonChiffon
            woord6b.BackColor = Color.LemonChiffon
            woord7b.BackColor = Color.LemonChiffon
            woord8b.BackColor = Color.LemonChiffon
            woord9b.BackColor = Color.LemonChiffon
            woord10b.BackColor = Color.LemonChiffon
        ElseIf goed2a.Visible Then
            woord1a.BackColor = Color.LemonChiffon
            woord2a.BackColor = Color.LemonChiffon
            woord3a.BackColor = Color.LemonChiffon
            woord4a.BackColor = Color.LemonChiffon
            woord5a.BackColor = Color.LemonChiffon
            woord6a.BackColor = Color.LemonChiffon
            woord7a.BackColor = Color.LemonChiffon
            woord8a.BackColor = Color.LemonChiffon
            woord9a.BackColor = Color.LemonChiffon
            woord10a.BackColor = Color.LemonChiffon
        End If

        ' The help texts are chosen from the counter values, not from the step setup. "1" on steps
        ' 4–6 gives the two-field show-word help, and "1" on steps 7–9 gives the two-field
        ' listening help. If none of the conditions match, uit1–uit7 keep their previous text.
        If lbTel4.Text = "1" Or lbTel5.Text = "1" Or lbTel6.Text = "1" Then
            uit1.Text = "Klik    met    de   muis    op   TOON   WOORD   of   houd   de ALT-toets   ingedrukt terwijl   je   op   de   letter   W    drukt.   Het   woord   dat  je  moet  schrijven  kun  je vijf seconden  bekijken. Daarna verdwijnt het en verschijnen er twee vakken."
            uit2.Text = "Als    je    het    eerste    deel    van    het   woord   in   het   eerste   vak   ingetikt   hebt   en nagekeken,   druk   je   op   de   ALT-toets   samen    met   de   letter   V  of  je  klikt  op de  verbeterknop."
            uit3.Text = "Als   het  vakje  blauw  wordt,  is  het  woorddeel  fout  geschreven   en   zie   je bovenaan  de  juiste  schrijfwijze. Dan   moet  je eerst verbeteren  en  controleren voor je verder kunt."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door op de Alt-toets te drukken samen met de letter   G   of   door   op   de  onderste  knop  te  klikken.  Je kunt ook verbeteren zonder het invulvak leeg te maken."
            uit5.Text = "Als  beide  woorddelen   juist   zijn,  verschijnt  de  TOON-WOORD- knop   en  kun  je  het volgende woord bekijken en schrijven."
            uit6.Text = "Vul   zo   alle   vakjes  in.  Controleer  telkens  met  de  ALT-toets  samen  met de  letter V  of  met  de  verbeterknop."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet  meer  intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."

        ElseIf lbTel7.Text = "1" Or lbTel8.Text = "1" Or lbTel9.Text = "1" Then
            uit1.Text = "Het   woord   dat   je   moet  schrijven  kun  je  telkens  opnieuw  horen  als  je  op het  witte  driehoekje  links  van  ZEG  WOORD  klikt."
            uit2.Text = "Als   je   van het   gehoorde   woord  het  eerste  deel  in  het  eerste  vak  ingetikt  hebt  en  nagekeken, druk je op de ALT-toets samen met de letter V  of  je klikt op de verbeterknop."
            uit3.Text = "Als   het  vakje  blauw  wordt,  is  het  woorddeel  fout  geschreven   en   zie   je bovenaan  de  juiste  schrijfwijze. Dan   moet  je eerst verbeteren  en  controleren voor je verder kunt."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door op de Alt-toets te drukken samen met de letter   G   of   door   op   de  onderste  knop  te  klikken.  Je kunt ook verbeteren zonder het invulvak leeg te maken."
            uit5.Text = "Als  beide  woorddelen   juist   zijn,  hoor   je   het   volgende   woord.  Klik   op   het   witte driehoekje van de ZEG-WOORD-knop als je het woord nog eens wil horen."
            uit6.Text = "Vul   zo   alle   vakjes  in.  Controleer  telkens  met  de  ALT-toets  samen  met de  letter V  of  met  de  verbeterknop."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet  meer  intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."

        ElseIf lbTel4.Text = "21" Or lbTel5.Text = "21" Or lbTel6.Text = "21" Then
            uit1.Text = "Klik    met    de   muis    op   TOON   WOORD   of   houd   de ALT-toets   ingedrukt terwijl   je   op   de   letter   W    drukt.   Het   woord   dat  je  moet  schrijven  kun  je vijf seconden  bekijken. Daarna verdwijnt het en verschijnt er een lang vak."
            uit2.Text = "Als    je    het    woord   in   het   lange  vak    ingetikt    hebt   en nagekeken,   druk   je   op   de   ALT-toets   samen    met   de   letter   V  of  je  klikt  op de  verbeterknop."
            uit3.Text = "Als   het  vakje  blauw  wordt,  is  het  woorddeel  fout  geschreven   en   zie   je bovenaan  de  juiste  schrijfwijze. Dan   moet  je eerst verbeteren  en  controleren voor je verder kunt."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door op de Alt-toets te drukken samen met de letter   G   of   door   op   de  onderste  knop  te  klikken.  Je kunt ook verbeteren zonder het invulvak leeg te maken."
            uit5.Text = "Als  beide  woorddelen   juist   zijn,  verschijnt  de  TOON-WOORD- knop   en  kun  je  het volgende woord bekijken en schrijven."
            uit6.Text = "Vul   zo   alle   vakjes  in.  Controleer  telkens  met  de  ALT-toets  samen  met de  letter V  of  met  de  verbeterknop."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet  meer  intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."


        ElseIf lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "21" Then
            uit1.Text = "Het   woord   dat   je   moet  schrijven  kun  je  telkens  opnieuw  horen  als  je  op het  witte  driehoekje  links  van  ZEG  WOORD  klikt."
            uit2.Text = "Als   je  het   gehoorde   woord   in   het   grote   vak   ingetikt  hebt  en  nagekeken, druk je op de ALT-toets samen met de letter V  of  je klikt op de verbeterknop."
            uit3.Text = "Als   het  vakje  blauw  wordt,  is  het  woord  fout  geschreven   en   zie   je bovenaan  de  juiste  schrijfwijze. Dan   moet  je eerst verbeteren  en  controleren voor je verder kunt."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door op de Alt-toets te drukken samen met de letter   G   of   door   op   de  onderste  knop  te  klikken.  Je kunt ook verbeteren zonder het invulvak leeg te maken."
            uit5.Text = "Als  het woord   juist   is,  hoor   je   het   volgende   woord.  Klik   op   het   witte driehoekje van de ZEG-WOORD-knop als je het woord nog eens wil horen."
            uit6.Text = "Vul   zo   alle   vakjes  in.  Controleer  telkens  met  de  ALT-toets  samen  met de  letter V  of  met  de  verbeterknop."
            uit7.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte,   kun   je   niet  meer  intikken. Door   links   bovenaan   op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        End If

    End Sub
End Class
