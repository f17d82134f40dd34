' Runs a timer-driven addition exercise form. On each tick it pins the panel layout, starts any
' exercise that has been requested, consumes answer signals, and picks feedback, hint and
' explanation texts. The labels lbTel1 to lbTel6 act as per-exercise state counters: the text "1+"
' asks for an exercise to start, the handler turns it into "1", and later ticks read the counter's
' value to choose texts. The goedx and foutx labels act as one-shot signals: this handler plays a
' sound for them, updates the score labels and hides them again. The goed and fout marker labels
' are only ever hidden here, and every If/ElseIf chain lets the first matching counter value win
' on a tick.
Partial Public Class plus_tot_20_zb
    Inherits Form

    Private Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick

        ' The layout is reapplied on every tick, so these panels go back to the same fixed
        ' positions whatever has moved them since the last tick.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0) 'tekenblad en panel
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' The three evaluation list boxes share one column at x 599. lbEv2 starts where lbEv1's
        ' 300-pixel height ends (2 + 300 = 302), and lbEv3 is placed lower at y 423.
        lbEv1.Location = New Point(599, 2) 'sprinangroep
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)

        ' The sizes are set on every tick as well, so the stacked column keeps these heights
        ' whatever else resizes the boxes.
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        ' The evaluation panel starts at x 589, 10 pixels left of the list boxes. Ev1 sits at its
        ' top-left corner.
        evaluatiepanel1a.Location = New Point(589, 0) 'evaluatiepanel
        Ev1.Location = New Point(1, 2)

        ' While the name box is empty, focus is pulled back to it on every tick, so the cursor
        ' keeps returning there until a name is typed. The name is later joined into every praise
        ' and error text.
        If tbNaam.Text = "" Then tbNaam.Focus()  'naampanel

        ' A counter that reads "1+" marks an exercise being started. This shared reset runs first,
        ' and then the matching branch below replaces "1+" with "1", so the reset fires only on
        ' the tick the exercise begins. If two counters read "1+" at once, only the first one in
        ' the later ElseIf chain is rewritten. The other still reads "1+" on the next tick, so the
        ' reset runs again and that exercise then starts.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or
           lbTel5.Text = "1+" Or lbTel6.Text = "1+" Then

            'evaluatie stoppen
            Panel0.Size = New Size(886, 485)
            ' Panel0 shrinks to 485 pixels high and the two hint lines go to y 525 and 575, under
            ' it. Exercises 5 and 6 later grow Panel0 to 596 pixels, and exercise 5 also moves
            ' these lines to x 17.
            raad0.Location = New Point(10, 525)
            raad0.Size = New Size(885, 50)
            raad0b.Location = New Point(10, 575)
            raad0b.Size = New Size(885, 50)

            ' The symbols are reset so that aan is visible and uit hidden. The sound block further
            ' down picks a file only while aan is visible.
            punten.Visible = True  'symbolen tonen
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False

            ' The time labels are hidden at every start. Only exercise 6 shows lbTijd2 again, when
            ' its counter reaches "41".
            auteurspanel.Visible = False
            lbTijd1.Visible = False
            lbTijd2.Visible = False
            lbSec.Visible = False
            mnInfo.Visible = False
            oef3b1.Visible = False

            raad0.Visible = True
            raad0b.Visible = True

            ' These four texts are built once, when an exercise starts, so they keep the name as
            ' it was typed at that moment. By contrast, raad1 and raad3 below are rebuilt on every
            ' tick that matches a praise branch.
            raad1a.Text = "Bravo, " & tbNaam.Text & " !"
            raad2a.Text = "Prachtig, " & tbNaam.Text & " !"
            raad3a.Text = "Proficiat, " & tbNaam.Text & " !"
            raad4a.Text = "Fout, " & tbNaam.Text & " !  Probeer opnieuw."

            ' The 220- and 300-second limits exist only as text here; this handler compares no
            ' time against them.
            Ev3.Text = "Heb  je  vlug  gewerkt ? ..."
            Ev4.Text = "Minder dan 220  seconden : Flink zo !   Je mag stoppen."
            Ev5.Text = "Minder dan 300 seconden : Nog goed!   Je mag stoppen."
            Ev6.Text = "Meer dan 300 seconden : Te traag.   Nog eens oefenen."

            ' Streep1 and Streep2 get a default position and a width of 16. The branches for
            ' exercises 1, 2 and 4 move them again, and exercises 2 and 4 widen them to 75.
            Streep1.Location = New Point(410, 454) 'streep aanpassen
            Streep2.Location = New Point(578, 454)
            Streep1.Size = New Size(16, 4)
            Streep2.Size = New Size(16, 4)

            ' These are the default instruction lines. Exercise 5 overwrites them with its own two
            ' lines, and exercise 6 hides them.
            raad0.Text = "Vul op de plaats van het vraagteken"
            raad0b.Text = "het juiste getal in door op het juiste cijfer te klikken."
            ' raad4 is the short error text for exercises 1 to 4. raad4a, built above, is the
            ' longer version used after a wrong answer in exercises 5 and 6.
            raad4.Text = "Fout, " & tbNaam.Text & " !"

            ' Only the first five of the ten Geel blocks are shown at a start, and all ten get the
            ' same neutral colour just below. All ten purple blocks start hidden.
            Geel1.Visible = True            'splitsing blok tonen
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

            paars1.Visible = False             'splitsing blok paars
            paars2.Visible = False
            paars3.Visible = False
            paars4.Visible = False
            paars5.Visible = False
            paars6.Visible = False
            paars7.Visible = False
            paars8.Visible = False
            paars9.Visible = False
            paars10.Visible = False

            Geel1.BackColor = Color.SandyBrown  'neutrale kleuren
            Geel2.BackColor = Color.SandyBrown
            Geel3.BackColor = Color.SandyBrown
            Geel4.BackColor = Color.SandyBrown
            Geel5.BackColor = Color.SandyBrown
            Geel6.BackColor = Color.SandyBrown
            Geel7.BackColor = Color.SandyBrown
            Geel8.BackColor = Color.SandyBrown
            Geel9.BackColor = Color.SandyBrown
            Geel10.BackColor = Color.SandyBrown

            ' Feedback controls start hidden. KlikX is shown again by the correct-answer branches
            ' below, or when exercise 2's counter ends in 4.
            Streep1.Visible = False
            Streep2.Visible = False
            KlikX.Visible = False
            btOef.Visible = False
            btJa.Visible = False
            btNee.Visible = False

            ' All five spl labels are hidden. Exercise 3 shows spl53 again.
            spl53.Visible = False
            spl72.Visible = False
            spl27.Visible = False
            spl34.Visible = False
            spl45.Visible = False

            ' Every answer and digit label of the exercises is emptied, so no digits from an
            ' earlier run remain on screen. Of these labels, only term3a1 gets a "?" placeholder.
            termE1a1.Text = ""
            somT1a1.Text = ""
            somE1a1.Text = ""

            term1b1.Text = ""
            term1b2.Text = ""
            som1b.Text = ""

            splits2a1.Text = ""
            splits2a2.Text = ""

            term2a1.Text = ""
            term2a3.Text = ""
            term2a5.Text = ""
            term2a2.Text = ""
            term2a4.Text = ""

            termT2a1.Text = ""
            termE2a1.Text = ""
            som2a1.Text = ""

            somT2a1.Text = ""
            somT2a2.Text = ""
            somE2a1.Text = ""
            somE2a2.Text = ""

            term3a1.Text = "?"
            termT3a1.Text = ""
            termE3a1.Text = ""
            term3a2.Text = ""
            termT3a2.Text = ""
            termE3a2.Text = ""
            som3a1.Text = ""
            somT3a1.Text = ""

            somE3a1.Text = ""
            term2b3.Text = ""
            term2b4.Text = ""
            termE2b1.Text = ""
            termT2b2.Text = ""
            termE2b2.Text = ""

            ' The forty v labels of the exchange block are emptied four to a line.
            v1.Text = "" : v2.Text = "" : v3.Text = "" : v4.Text = "" 'verwisselingsblok
            v5.Text = "" : v6.Text = "" : v7.Text = "" : v8.Text = ""
            v9.Text = "" : v10.Text = "" : v11.Text = "" : v12.Text = ""
            v13.Text = "" : v14.Text = "" : v15.Text = "" : v16.Text = ""
            v17.Text = "" : v18.Text = "" : v19.Text = "" : v20.Text = ""
            v21.Text = "" : v22.Text = "" : v23.Text = "" : v24.Text = ""
            v25.Text = "" : v26.Text = "" : v27.Text = "" : v28.Text = ""
            v29.Text = "" : v30.Text = "" : v31.Text = "" : v32.Text = ""
            v33.Text = "" : v34.Text = "" : v35.Text = "" : v36.Text = ""
            v37.Text = "" : v38.Text = "" : v39.Text = "" : v40.Text = ""
            ' info1 receives its text here but is hidden further down in the same reset.
            info1.Text = "Vul in bij het vraagteken."

            ' Only Panel0 stays visible. The branch for the exercise being started then shows its
            ' own panel: Panel01, Panel02 or Panel03.
            Panel0.Visible = True           'oefening 1a
            Panel01.Visible = False
            Panel02.Visible = False
            Panel03.Visible = False

            Panel1b1.Visible = False
            Panel1b2.Visible = False
            Panel1c2.Visible = False

            ' The plus and equals labels and the first-row terms go back to hidden. Exercise 2
            ' shows term1a2 again.
            plus1a1.Visible = False 'terugzetten van de labels
            plus1a2.Visible = False
            plus1a3.Visible = False
            is1a1.Visible = False
            is1a2.Visible = False
            term1a2.Visible = False
            term1b1.Visible = False
            term1b2.Visible = False
            som1b.Visible = False

            stok1.Visible = True
            stok2.Visible = False

            ' All correct and wrong markers are hidden, so the feedback chains later in this tick
            ' find no marker left from the previous exercise.
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False
            goed1c.Visible = False
            goed2c.Visible = False
            goed3c.Visible = False
            fout1a.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False

            ' All feedback texts and the help buttons are hidden. Exercise 5 shows btHier and
            ' btHier1 again, and exercise 6 shows info1a and info2a.
            raad1.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raad1a.Visible = False
            raad2a.Visible = False
            raad3a.Visible = False
            raad4a.Visible = False
            info1.Visible = False
            btHier.Visible = False
            btHier1.Visible = False
            btHier2.Visible = False
            info1a.Visible = False
            info2a.Visible = False

            ' Both the score labels and the Goed, Fout, Totaal and op fields go back to zero, so
            ' labels and fields start each exercise from the same count.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"

            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0

            ' The evaluation panel and the three pictures are hidden, so nothing from a finished
            ' run stays on screen.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False

        End If

        ' Exercise 1. Setting the counter to "1" here is what stops the shared reset from running
        ' again on the next tick.
        If lbTel1.Text = "1+" Then 'tellend optellen

            lbTel1.Text = "1"

            ' The title box is 361 wide at x 275. Exercises 3 to 6 use other widths and x
            ' positions to fit their longer titles.
            Titel.Location = New Point(275, 52)
            Titel.Size = New Size(361, 42)
            Titel.Text = "Ik doe bij.  Dan heb ik meer."

            Panel01.Visible = True
            mnInfo.Visible = True

            ' Here Panel1c1 sits left of term1a2 (x 232 against 413). Exercise 2 swaps the two
            ' positions (409 against 238) and hides Panel1c1.
            Panel1c1.Location = New Point(232, 7)
            term1a2.Location = New Point(413, 7)
            Streep1.Location = New Point(499, 564)
            Streep2.Location = New Point(689, 564)

            ' In exercise 1, termT1a1 holds the "?". In exercise 2 the "?" moves to term1a2.
            termT1a1.Text = "?"
            panel1a1.Visible = True
            Panel1a2.Visible = True
            Panel1c1.Visible = True

        ElseIf lbTel2.Text = "1+" Then

            ' Exercise 2 has the same title as exercise 1, but it does not show mnInfo again after
            ' the reset hid it.
            lbTel2.Text = "1"

            Titel.Location = New Point(275, 52)
            Titel.Size = New Size(361, 42)
            Titel.Text = "Ik doe bij.  Dan heb ik meer."

            Panel01.Visible = True

            Panel1c1.Location = New Point(409, 7)
            term1a2.Location = New Point(238, 7)
            Streep1.Location = New Point(389, 564)
            Streep2.Location = New Point(531, 564)
            ' Exercise 2 widens both lines from the reset's 16 to 75 pixels.
            Streep1.Size = New Size(75, 4)
            Streep2.Size = New Size(75, 4)
            term1a2.Visible = True
            term1a2.Text = "?"
            Panel1a2.Visible = True

            panel1a1.Visible = False
            Panel1c1.Visible = False

        ElseIf lbTel3.Text = "1+" Then

            ' Exercise 3. The sum 15 + 3 is shown, and splits2a0 holds the "?".
            lbTel3.Text = "1"

            spl53.Visible = True
            Titel.Location = New Point(312, 52)
            Titel.Size = New Size(279, 42)
            Titel.Text = "Vergeet de tien niet !"
            Panel02.Visible = True

            oef2a.Text = "15" & " + " & "3"
            splits2a0.Text = "?"

            ' In exercise 3, term2a2 is blue and term2a1 black. Exercise 4 swaps the two colours,
            ' so each exercise sets both to undo the other.
            term2a1.ForeColor = Color.Black    'kleurwijziging de tien
            term2a2.ForeColor = Color.Blue

            spl53.Visible = True
            is2a1.Visible = True
            Panel2a1.Visible = True
            Panel2a2.Visible = True
            Panel2a7.Visible = True

            ' Exercise 3 hides the b panels, and exercise 4 shows them while hiding the a panels.
            ' This keeps only one layout of Panel02 visible.
            is2b1.Visible = False
            Panel2b1.Visible = False
            Panel2b3.Visible = False

        ElseIf lbTel4.Text = "1+" Then
            ' Exercise 4. Its widened lines sit at x 403 and 527, unlike exercise 2's 389 and 531.
            lbTel4.Text = "1"

            Streep1.Location = New Point(403, 564)
            Streep2.Location = New Point(527, 564)
            Streep1.Size = New Size(75, 4)
            Streep2.Size = New Size(75, 4)

            Titel.Location = New Point(312, 52)
            Titel.Size = New Size(279, 42)
            Titel.Text = "Vergeet de tien niet !"
            Panel02.Visible = True

            ' 2 + 16 is written once as a single text and once as its two terms, term2b1 and
            ' term2b2. termT2b1 holds the "?".
            oef2a.Text = "2" & " + " & "16"
            term2b1.Text = "2"
            term2b2.Text = "16"
            termT2b1.Text = "?"

            term2a1.ForeColor = Color.Blue      'kleurwijziging de tien
            term2a2.ForeColor = Color.Black
            Panel2b1.Visible = True
            Panel2b2.Visible = True
            Panel2b3.Visible = True

            Panel2a1.Visible = False
            Panel2a2.Visible = False
            Panel2a7.Visible = False
            is2a1.Visible = False
            is2b1.Visible = True

        ElseIf lbTel5.Text = "1+" Then
            ' Exercise 5 replaces the default instruction lines with its own two.
            lbTel5.Text = "1"

            raad0.Text = "Klik           om te zien hoe het moet."
            raad0b.Text = "Als je al weet hoe het moet, klik dan         ."

            Titel.Location = New Point(240, 52)
            Titel.Size = New Size(428, 42)
            Titel.Text = "Denk aan de tien  en  verwissel !"

            ' Panel0 grows to 596 pixels high, and the hint lines move to x 17, 7 pixels right of
            ' where the reset put them, and get 13 pixels narrower.
            Panel0.Size = New Size(886, 596)
            raad0.Location = New Point(17, 525)
            raad0.Size = New Size(872, 50)
            raad0b.Location = New Point(17, 575)
            raad0b.Size = New Size(872, 50)

            ' Exercise 5 shows Panel3a1 and Panel3a2 and hides Panel3b1. Exercise 6 does the
            ' reverse.
            Panel03.Visible = True
            Panel3a.Visible = True
            Panel3a1.Visible = True
            Panel3b1.Visible = False
            Panel3a2.Visible = True
            ' The four hulp example lines stay hidden until a wrong answer in exercise 5 or 6
            ' fills and shows them.
            hulp1.Visible = False
            hulp2.Visible = False
            hulp3.Visible = False
            hulp4.Visible = False
            oef3a1.Visible = True
            btHier.Visible = True
            btHier1.Visible = True

            oef3a1.Text = "6 + 11"

        ElseIf lbTel6.Text = "1+" Then
            ' Exercise 6. It keeps Panel0 at 596 pixels but hides the two hint lines instead of
            ' moving them.
            lbTel6.Text = "1"

            Titel.Location = New Point(240, 52)
            Titel.Size = New Size(428, 42)
            Titel.Text = "Denk aan de tien  en  verwissel !"

            Panel0.Size = New Size(886, 596)

            Panel03.Visible = True
            Panel3a.Visible = True
            Panel3b1.Visible = True
            Panel3a1.Visible = False
            Panel3a2.Visible = False

            raad0.Visible = False
            raad0b.Visible = False
            ' The chronometer is stopped, set to zero and started again, so the time counted
            ' begins with this exercise. It is read back when lbTel6 reaches "41".
            tChrono.Stop()
            Chrono = 0
            tChrono.Start()
            Chrono = Chrono
            ' Exercise 6 shows both info labels and the four hulp lines at once. The hulp lines
            ' keep the text they were given last, because this branch does not refill them.
            info1a.Visible = True
            info2a.Visible = True
            hulp1.Visible = True
            hulp2.Visible = True
            hulp3.Visible = True
            hulp4.Visible = True
            oef3a1.Visible = True

            ' Exercise 6 reuses exercise 5's sum, 6 + 11. somT3b1 holds the "?", which a goed1c
            ' answer later replaces with "1".
            oef3a1.Text = "6 + 11"
            oef3b1.Text = ""
            somT3b1.Text = "?"
            somE3b1.Text = ""

        End If

        ' goedx and foutx are one-shot signals. This block reads them before the next block hides
        ' them, so swapping the two blocks would mean no sound is ever chosen. goedx is tested
        ' first, so if both signals are up, the correct-answer file wins. Nothing is chosen while
        ' aan is hidden.
        If goedx.Visible = True And aan.Visible = True Then 'laadt een geluid
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If

        If lbTel5.Text > 500 And goedx.Visible Then
            goedx.Visible = False

        ElseIf goedx.Visible Then   'oef5a score plus goede antwoord
            ' Hiding goedx here consumes the signal, so the score labels below change once per
            ' signal rather than on every tick. The fout markers of all three exercise groups are
            ' cleared with it.
            goedx.Visible = False
            fout1a.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False

            ' The labels take whatever GoedScore, TotaalScore and OpScore return, passed through
            ' CStr.
            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())

        ElseIf foutx.Visible = True Then    ' oef 5a  score en focus plus fout antwoord
            ' A wrong-answer signal is consumed the same way. raad4 and raad4a are shown, and
            ' every goed marker is hidden, so no praise branch further down can match on this same
            ' tick.
            foutx.Visible = False
            raad4.Visible = True
            raad1.Visible = False
            raad3.Visible = False
            raad1a.Visible = False
            raad2a.Visible = False
            raad3a.Visible = False
            raad4a.Visible = True
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False
            goed1c.Visible = False
            goed2c.Visible = False
            goed3c.Visible = False

            ' Only the wrong count changes here, along with the total and the op label. The good
            ' count keeps its value.
            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If

        ' Correct-answer feedback for exercises 1 to 4. Level-1 markers show raad1, level-2
        ' markers show raad3, and level-3 markers show neither. Each level clears raad0b, so a
        ' "try again" line left from an earlier wrong answer disappears, and each enables
        ' Timer1600.
        If goed1a.Visible Or goed1b.Visible Then
            KlikX.Visible = True
            fout1a.Visible = False
            fout1b.Visible = False
            raad1.Visible = True
            raad3.Visible = False
            raad4.Visible = False
            raad0b.Text = ""
            Timer1600.Enabled = True
        ElseIf goed2a.Visible Or goed2b.Visible Then
            KlikX.Visible = True
            fout1a.Visible = False
            fout1b.Visible = False
            raad3.Visible = True
            raad1.Visible = False
            raad4.Visible = False
            raad0b.Text = ""
            Timer1600.Enabled = True
        ElseIf goed3a.Visible Or goed3b.Visible Then
            KlikX.Visible = True
            fout1a.Visible = False
            fout1b.Visible = False
            raad4.Visible = False
            raad0b.Text = ""
            Timer1600.Enabled = True

        ElseIf goed1c.Visible Then

            ' The c markers of exercises 5 and 6 use raad1a to raad3a and enable Timer1000
            ' instead. Each c branch also clears the four hulp lines that a wrong answer filled.
            KlikX.Visible = True
            Timer1000.Enabled = True
            raad1a.Visible = True
            raad2a.Visible = False
            raad3a.Visible = False
            raad4a.Visible = False

            fout1c.Visible = False
            info1.Visible = False

            ' Only goed1c writes "1" into somT3b1, whose "?" was set when exercise 6 started.
            somT3b1.Text = "1"

            hulp1.Text = ""
            hulp2.Text = ""
            hulp3.Text = ""
            hulp4.Text = ""

        ElseIf goed2c.Visible Then

            KlikX.Visible = True
            Timer1000.Enabled = True
            raad1a.Visible = False
            raad2a.Visible = True
            raad3a.Visible = False
            raad4a.Visible = False

            fout1c.Visible = False
            info1.Visible = False

            hulp1.Text = ""
            hulp2.Text = ""
            hulp3.Text = ""
            hulp4.Text = ""

        ElseIf goed3c.Visible Then

            KlikX.Visible = True
            Timer1000.Enabled = True
            raad1a.Visible = False
            raad2a.Visible = False
            raad3a.Visible = True
            raad4a.Visible = False

            fout1c.Visible = False
            info1.Visible = False

            hulp1.Text = ""
            hulp2.Text = ""
            hulp3.Text = ""
            hulp4.Text = ""

        End If

        ' This chain sets the praise text for exercise 1. And binds tighter than Or, so each line
        ' reads as "goed1a visible and counter equals this value". The counter's last digit picks
        ' the text. For example, lbTel1 "42" with goed1a visible writes "1" into termT1a1 and sets
        ' raad1 to "Juist, " plus the name. The whole chain is one If/ElseIf, so only the first
        ' matching branch runs on a tick. Branches for lbTel1 come before those for lbTel2 to
        ' lbTel4.
        If goed1a.Visible And lbTel1.Text = "2" Or
            goed1a.Visible And lbTel1.Text = "12" Or
            goed1a.Visible And lbTel1.Text = "22" Or
            goed1a.Visible And lbTel1.Text = "32" Or
            goed1a.Visible And lbTel1.Text = "42" Or
            goed1a.Visible And lbTel1.Text = "52" Or
            goed1a.Visible And lbTel1.Text = "62" Or
            goed1a.Visible And lbTel1.Text = "72" Or
            goed1a.Visible And lbTel1.Text = "82" Or
            goed1a.Visible And lbTel1.Text = "92" Then
            termT1a1.Text = "1"
            raad1.Text = "Juist, " & tbNaam.Text & " !"

        ElseIf goed2a.Visible And lbTel1.Text = "3" Or
                goed2a.Visible And lbTel1.Text = "13" Or
                goed2a.Visible And lbTel1.Text = "23" Or
                goed2a.Visible And lbTel1.Text = "33" Or
                goed2a.Visible And lbTel1.Text = "43" Or
                goed2a.Visible And lbTel1.Text = "53" Or
                goed2a.Visible And lbTel1.Text = "63" Or
                goed2a.Visible And lbTel1.Text = "73" Or
                goed2a.Visible And lbTel1.Text = "83" Or
                goed2a.Visible And lbTel1.Text = "93" Then
            ' goed2a pairs with odd last digits (3, 5, 7) and writes raad3. goed1a pairs with even
            ' digits (2, 4, 6, 8) and writes raad1.
            raad3.Text = "Goed, " & tbNaam.Text & " !"

        ElseIf goed1a.Visible And lbTel1.Text = "4" Or
                goed1a.Visible And lbTel1.Text = "14" Or
                goed1a.Visible And lbTel1.Text = "24" Or
                goed1a.Visible And lbTel1.Text = "34" Or
                goed1a.Visible And lbTel1.Text = "44" Or
                goed1a.Visible And lbTel1.Text = "54" Or
                goed1a.Visible And lbTel1.Text = "64" Or
                goed1a.Visible And lbTel1.Text = "74" Or
                goed1a.Visible And lbTel1.Text = "84" Or
                goed1a.Visible And lbTel1.Text = "94" Then
            ' These last-digit branches only change raad1's text. Whether raad1 is shown was
            ' settled by the feedback block above.
            raad1.Text = "Mooi, " & tbNaam.Text & " !"

        ElseIf goed2a.Visible And lbTel1.Text = "5" Or
                goed2a.Visible And lbTel1.Text = "15" Or
                goed2a.Visible And lbTel1.Text = "25" Or
                goed2a.Visible And lbTel1.Text = "35" Or
                goed2a.Visible And lbTel1.Text = "45" Or
                goed2a.Visible And lbTel1.Text = "55" Or
                goed2a.Visible And lbTel1.Text = "65" Or
                goed2a.Visible And lbTel1.Text = "75" Or
                goed2a.Visible And lbTel1.Text = "85" Or
                goed2a.Visible And lbTel1.Text = "95" Then
            raad3.Text = "Flink zo, " & tbNaam.Text & " !"

        ElseIf goed1a.Visible And lbTel1.Text = "6" Or
                goed1a.Visible And lbTel1.Text = "16" Or
                goed1a.Visible And lbTel1.Text = "26" Or
                goed1a.Visible And lbTel1.Text = "36" Or
                goed1a.Visible And lbTel1.Text = "46" Or
                goed1a.Visible And lbTel1.Text = "56" Or
                goed1a.Visible And lbTel1.Text = "66" Or
                goed1a.Visible And lbTel1.Text = "76" Or
                goed1a.Visible And lbTel1.Text = "86" Or
                goed1a.Visible And lbTel1.Text = "96" Then
            raad1.Text = "Fijn zo, " & tbNaam.Text & " !"

        ElseIf goed2a.Visible And lbTel1.Text = "7" Or
                goed2a.Visible And lbTel1.Text = "17" Or
                goed2a.Visible And lbTel1.Text = "27" Or
                goed2a.Visible And lbTel1.Text = "37" Or
                goed2a.Visible And lbTel1.Text = "47" Or
                goed2a.Visible And lbTel1.Text = "57" Or
                goed2a.Visible And lbTel1.Text = "67" Or
                goed2a.Visible And lbTel1.Text = "77" Or
                goed2a.Visible And lbTel1.Text = "87" Or
                goed2a.Visible And lbTel1.Text = "97" Then
            raad3.Text = "Zeer goed, " & tbNaam.Text & " !"

        ElseIf goed1a.Visible And lbTel1.Text = "8" Or
                goed1a.Visible And lbTel1.Text = "18" Or
                goed1a.Visible And lbTel1.Text = "28" Or
                goed1a.Visible And lbTel1.Text = "38" Or
                goed1a.Visible And lbTel1.Text = "48" Or
                goed1a.Visible And lbTel1.Text = "58" Or
                goed1a.Visible And lbTel1.Text = "68" Or
                goed1a.Visible And lbTel1.Text = "78" Or
                goed1a.Visible And lbTel1.Text = "88" Or
                goed1a.Visible And lbTel1.Text = "98" Then
            ' At last digit 8 the praise also writes "1" into somT1a1.
            somT1a1.Text = "1"
            raad1.Text = "Prachtig, " & tbNaam.Text & " !"

        ElseIf goed1a.Visible And lbTel2.Text = "2" Or
            goed1a.Visible And lbTel2.Text = "12" Or
            goed1a.Visible And lbTel2.Text = "22" Or
            goed1a.Visible And lbTel2.Text = "42" Or
            goed1a.Visible And lbTel2.Text = "52" Or
            goed1a.Visible And lbTel2.Text = "72" Or
            goed1a.Visible And lbTel2.Text = "82" Then
            ' Exercise 2 splits off 32, 62 and 92 from the other values ending in 2, and only
            ' those three also write "1" into termT1a1. For last digit 3 it is the other way
            ' round: 33, 63 and 93 leave termT1a1 alone, and the rest set it.
            raad1.Text = "Juist, " & tbNaam.Text & " !"

        ElseIf goed1a.Visible And lbTel2.Text = "32" Or
                goed1a.Visible And lbTel2.Text = "62" Or
                goed1a.Visible And lbTel2.Text = "92" Then
            termT1a1.Text = "1"
            raad1.Text = "Juist, " & tbNaam.Text & " !"

        ElseIf goed2a.Visible And lbTel2.Text = "3" Or
                goed2a.Visible And lbTel2.Text = "13" Or
                goed2a.Visible And lbTel2.Text = "23" Or
                goed2a.Visible And lbTel2.Text = "43" Or
                goed2a.Visible And lbTel2.Text = "53" Or
                goed2a.Visible And lbTel2.Text = "73" Or
                goed2a.Visible And lbTel2.Text = "83" Then
            termT1a1.Text = "1"
            raad3.Text = "Goed, " & tbNaam.Text & " !"

        ElseIf goed2a.Visible And lbTel2.Text = "33" Or
                goed2a.Visible And lbTel2.Text = "63" Or
                goed2a.Visible And lbTel2.Text = "93" Then
            raad3.Text = "Goed, " & tbNaam.Text & " !"

        ElseIf goed1a.Visible And lbTel2.Text = "4" Or
            goed1a.Visible And lbTel2.Text = "14" Or
            goed1a.Visible And lbTel2.Text = "24" Or
            goed1a.Visible And lbTel2.Text = "34" Or
            goed1a.Visible And lbTel2.Text = "44" Or
            goed1a.Visible And lbTel2.Text = "54" Or
            goed1a.Visible And lbTel2.Text = "64" Or
            goed1a.Visible And lbTel2.Text = "74" Or
            goed1a.Visible And lbTel2.Text = "84" Or
            goed1a.Visible And lbTel2.Text = "94" Then
            ' From last digit 4 on, exercise 2 uses the full ten values per digit, just as
            ' exercise 1 does, but pairs the digits with different words.
            raad1.Text = "Mooi, " & tbNaam.Text & " !"

        ElseIf goed1a.Visible And lbTel2.Text = "6" Or
                goed1a.Visible And lbTel2.Text = "16" Or
                goed1a.Visible And lbTel2.Text = "26" Or
                goed1a.Visible And lbTel2.Text = "36" Or
                goed1a.Visible And lbTel2.Text = "46" Or
                goed1a.Visible And lbTel2.Text = "56" Or
                goed1a.Visible And lbTel2.Text = "66" Or
                goed1a.Visible And lbTel2.Text = "76" Or
                goed1a.Visible And lbTel2.Text = "86" Or
                goed1a.Visible And lbTel2.Text = "96" Then
            raad1.Text = "Flink zo, " & tbNaam.Text & " !"

        ElseIf goed2a.Visible And lbTel2.Text = "7" Or
                goed2a.Visible And lbTel2.Text = "17" Or
                goed2a.Visible And lbTel2.Text = "27" Or
                goed2a.Visible And lbTel2.Text = "37" Or
                goed2a.Visible And lbTel2.Text = "47" Or
                goed2a.Visible And lbTel2.Text = "57" Or
                goed2a.Visible And lbTel2.Text = "67" Or
                goed2a.Visible And lbTel2.Text = "77" Or
                goed2a.Visible And lbTel2.Text = "87" Or
                goed2a.Visible And lbTel2.Text = "97" Then
            raad3.Text = "Fijn zo, " & tbNaam.Text & " !"

        ElseIf goed1a.Visible And lbTel2.Text = "8" Or
                goed1a.Visible And lbTel2.Text = "18" Or
                goed1a.Visible And lbTel2.Text = "28" Or
                goed1a.Visible And lbTel2.Text = "38" Or
                goed1a.Visible And lbTel2.Text = "48" Or
                goed1a.Visible And lbTel2.Text = "58" Or
                goed1a.Visible And lbTel2.Text = "68" Or
                goed1a.Visible And lbTel2.Text = "78" Or
                goed1a.Visible And lbTel2.Text = "88" Or
                goed1a.Visible And lbTel2.Text = "98" Then
            raad1.Text = "Zeer goed, " & tbNaam.Text & " !"

        ElseIf goed2a.Visible And lbTel2.Text = "9" Or
                goed2a.Visible And lbTel2.Text = "19" Or
                goed2a.Visible And lbTel2.Text = "29" Or
                goed2a.Visible And lbTel2.Text = "39" Or
                goed2a.Visible And lbTel2.Text = "49" Or
                goed2a.Visible And lbTel2.Text = "59" Or
                goed2a.Visible And lbTel2.Text = "69" Or
                goed2a.Visible And lbTel2.Text = "79" Or
                goed2a.Visible And lbTel2.Text = "89" Or
                goed2a.Visible And lbTel2.Text = "99" Then
            ' Only exercise 2 has a level-2 branch for last digit 9. It also writes "1" into
            ' somT1a1.
            somT1a1.Text = "1"
            raad3.Text = "Fantastisch, " & tbNaam.Text & " !"

        ElseIf goed1b.Visible And lbTel3.Text = "2" Or
            goed1b.Visible And lbTel3.Text = "12" Or
            goed1b.Visible And lbTel3.Text = "22" Or
            goed1b.Visible And lbTel3.Text = "32" Or
            goed1b.Visible And lbTel3.Text = "42" Then
            ' Exercises 3 and 4 list counter values only up to the 40s, five per branch instead of
            ' ten.
            raad1.Text = "Juist, " & tbNaam.Text & " !"


        ElseIf goed2b.Visible And lbTel3.Text = "3" Or
                goed2b.Visible And lbTel3.Text = "13" Or
                goed2b.Visible And lbTel3.Text = "23" Or
                goed2b.Visible And lbTel3.Text = "33" Or
                goed2b.Visible And lbTel3.Text = "43" Then
            raad3.Text = "Goed, " & tbNaam.Text & " !"

        ElseIf goed1b.Visible And lbTel3.Text = "4" Or
                goed1b.Visible And lbTel3.Text = "14" Or
                goed1b.Visible And lbTel3.Text = "24" Or
                goed1b.Visible And lbTel3.Text = "34" Or
                goed1b.Visible And lbTel3.Text = "44" Then
            raad1.Text = "Mooi, " & tbNaam.Text & " !"


        ElseIf goed2b.Visible And lbTel3.Text = "5" Or
                goed2b.Visible And lbTel3.Text = "15" Or
                goed2b.Visible And lbTel3.Text = "25" Or
                goed2b.Visible And lbTel3.Text = "35" Or
                goed2b.Visible And lbTel3.Text = "45" Then
            raad3.Text = "Flink zo, " & tbNaam.Text & " !"

        ElseIf goed1b.Visible And lbTel3.Text = "6" Or
                goed1b.Visible And lbTel3.Text = "16" Or
                goed1b.Visible And lbTel3.Text = "26" Or
                goed1b.Visible And lbTel3.Text = "36" Or
                goed1b.Visible And lbTel3.Text = "46" Then
            raad1.Text = "Fijn zo, " & tbNaam.Text & " !"

        ElseIf goed2b.Visible And lbTel3.Text = "7" Or
                goed2b.Visible And lbTel3.Text = "17" Or
                goed2b.Visible And lbTel3.Text = "27" Or
                goed2b.Visible And lbTel3.Text = "37" Or
                goed2b.Visible And lbTel3.Text = "47" Then
            raad3.Text = "Zeer goed, " & tbNaam.Text & " !"

        ElseIf goed1b.Visible And lbTel3.Text = "8" Or
                goed1b.Visible And lbTel3.Text = "18" Or
                goed1b.Visible And lbTel3.Text = "28" Or
                goed1b.Visible And lbTel3.Text = "38" Or
                goed1b.Visible And lbTel3.Text = "48" Then
            ' At last digit 8, both exercise 3 and exercise 4 write "1" into somT2a1.
            somT2a1.Text = "1"
            raad1.Text = "Prachtig, " & tbNaam.Text & " !"

        ElseIf goed2b.Visible And lbTel3.Text = "9" Or
                goed2b.Visible And lbTel3.Text = "19" Or
                goed2b.Visible And lbTel3.Text = "29" Or
                goed2b.Visible And lbTel3.Text = "39" Or
                goed2b.Visible And lbTel3.Text = "49" Then
            raad3.Text = "Bravo, " & tbNaam.Text & " !"

        ElseIf goed1b.Visible And lbTel3.Text = "10-" Or
                goed1b.Visible And lbTel3.Text = "20-" Or
                goed1b.Visible And lbTel3.Text = "30-" Or
                goed1b.Visible And lbTel3.Text = "40-" Or
                goed1b.Visible And lbTel3.Text = "50-" Then
            ' A counter ending in 0 can match both levels. Level-1 values carry a trailing "-"
            ' ("10-" to "50-") and level-2 values are plain ("10" to "50"), so the counter's text
            ' decides the branch. In exercise 3, the plain value writes "1" into termT2a1.
            raad1.Text = "Formidabel, " & tbNaam.Text & " !"

        ElseIf goed2b.Visible And lbTel3.Text = "10" Or
                goed2b.Visible And lbTel3.Text = "20" Or
                goed2b.Visible And lbTel3.Text = "30" Or
                goed2b.Visible And lbTel3.Text = "40" Or
                goed2b.Visible And lbTel3.Text = "50" Then
            termT2a1.Text = "1"
            raad3.Text = "Fantastisch, " & tbNaam.Text & " !"

        ElseIf goed1b.Visible And lbTel4.Text = "2" Or
            goed1b.Visible And lbTel4.Text = "12" Or
            goed1b.Visible And lbTel4.Text = "22" Or
            goed1b.Visible And lbTel4.Text = "32" Or
            goed1b.Visible And lbTel4.Text = "42" Then
            ' Exercise 4 writes "1" into termT2b1 for last digit 2, where exercise 3 writes no
            ' digit.
            termT2b1.Text = "1"
            raad1.Text = "Juist, " & tbNaam.Text & " !"


        ElseIf goed2b.Visible And lbTel4.Text = "3" Or
                goed2b.Visible And lbTel4.Text = "13" Or
                goed2b.Visible And lbTel4.Text = "23" Or
                goed2b.Visible And lbTel4.Text = "33" Or
                goed2b.Visible And lbTel4.Text = "43" Then
            raad3.Text = "Goed, " & tbNaam.Text & " !"

        ElseIf goed1b.Visible And lbTel4.Text = "4" Or
                goed1b.Visible And lbTel4.Text = "14" Or
                goed1b.Visible And lbTel4.Text = "24" Or
                goed1b.Visible And lbTel4.Text = "34" Or
                goed1b.Visible And lbTel4.Text = "44" Then
            raad1.Text = "Mooi, " & tbNaam.Text & " !"


        ElseIf goed2b.Visible And lbTel4.Text = "5" Or
                goed2b.Visible And lbTel4.Text = "15" Or
                goed2b.Visible And lbTel4.Text = "25" Or
                goed2b.Visible And lbTel4.Text = "35" Or
                goed2b.Visible And lbTel4.Text = "45" Then
            raad3.Text = "Flink zo, " & tbNaam.Text & " !"

        ElseIf goed1b.Visible And lbTel4.Text = "6" Or
                goed1b.Visible And lbTel4.Text = "16" Or
                goed1b.Visible And lbTel4.Text = "26" Or
                goed1b.Visible And lbTel4.Text = "36" Or
                goed1b.Visible And lbTel4.Text = "46" Then
            raad1.Text = "Fijn zo, " & tbNaam.Text & " !"

        ElseIf goed2b.Visible And lbTel4.Text = "7" Or
                goed2b.Visible And lbTel4.Text = "17" Or
                goed2b.Visible And lbTel4.Text = "27" Or
                goed2b.Visible And lbTel4.Text = "37" Or
                goed2b.Visible And lbTel4.Text = "47" Then
            raad3.Text = "Zeer goed, " & tbNaam.Text & " !"

        ElseIf goed1b.Visible And lbTel4.Text = "8" Or
                goed1b.Visible And lbTel4.Text = "18" Or
                goed1b.Visible And lbTel4.Text = "28" Or
                goed1b.Visible And lbTel4.Text = "38" Or
                goed1b.Visible And lbTel4.Text = "48" Then
            somT2a1.Text = "1"
            raad1.Text = "Prachtig, " & tbNaam.Text & " !"

        ElseIf goed2b.Visible And lbTel4.Text = "9" Or
                goed2b.Visible And lbTel4.Text = "19" Or
                goed2b.Visible And lbTel4.Text = "29" Or
                goed2b.Visible And lbTel4.Text = "39" Or
                goed2b.Visible And lbTel4.Text = "49" Then
            raad3.Text = "Bravo, " & tbNaam.Text & " !"

        ElseIf goed1b.Visible And lbTel4.Text = "10-" Or
                goed1b.Visible And lbTel4.Text = "20-" Or
                goed1b.Visible And lbTel4.Text = "30-" Or
                goed1b.Visible And lbTel4.Text = "40-" Or
                goed1b.Visible And lbTel4.Text = "50-" Then
            ' In exercise 4, the trailing-"-" value is the one that writes a "1", here into
            ' termT2b2. The texts are also swapped: "Fantastisch" here and "Formidabel" for the
            ' plain value, the reverse of exercise 3.
            termT2b2.Text = "1"
            raad1.Text = "Fantastisch, " & tbNaam.Text & " !"

        ElseIf goed2b.Visible And lbTel4.Text = "10" Or
                goed2b.Visible And lbTel4.Text = "20" Or
                goed2b.Visible And lbTel4.Text = "30" Or
                goed2b.Visible And lbTel4.Text = "40" Or
                goed2b.Visible And lbTel4.Text = "50" Then
            raad3.Text = "Formidabel, " & tbNaam.Text & " !"

        ElseIf lbTel1.Text > "0" And fout1a.Visible Or lbTel2.Text > "0" And fout1a.Visible _
              Or lbTel3.Text > "0" And fout1b.Visible Or lbTel4.Text > "0" And fout1b.Visible Then

            ' This is the wrong-answer fallback for exercises 1 to 4. It is reached only when no
            ' praise branch above matched on this tick. raad4 is shown and raad0b asks the pupil
            ' to try again. The counters are compared as text here.
            raad4.Visible = True
            raad0b.Text = "Probeer opnieuw."

        ElseIf lbTel5.Text > "0" And fout1c.Visible Or lbTel6.Text > "0" And fout1c.Visible Then

            ' After a wrong answer in exercise 5 or 6, all instruction and info texts are hidden
            ' and raad4a is shown. The four hulp lines are then filled with a worked example: 3 +
            ' 5 = 8, so 13 + 5 = 18, and 5 + 13 = 18.
            raad0.Visible = False
            raad4.Visible = False
            info1.Visible = False
            info1a.Visible = False
            info2a.Visible = False
            raad1a.Visible = False
            raad2a.Visible = False
            raad3a.Visible = False
            raad4a.Visible = True

            hulp1.Text = "  3 +   5     =       8"
            hulp2.Text = "13 +   5     =     18"
            hulp3.Text = "  5 + 13     =     18"
            hulp4.Text = "VOOR-BEELD"


        End If

        If lbTel5.Text > 0 And fout1c.Visible Or lbTel6.Text <> 0 And fout1c.Visible Then
            ' This runs apart from the chain above. A wrong answer flagged by fout1c also hides
            ' both btHier buttons and both hint lines, and makes visible the four hulp lines whose
            ' text was just set.
            btHier.Visible = False
            btHier1.Visible = False
            raad0.Visible = False
            raad4.Visible = False
            info1.Visible = False
            raad0b.Visible = False

            hulp1.Visible = True
            hulp2.Visible = True
            hulp3.Visible = True
            hulp4.Visible = True

        End If

        ' At the end of exercise 6 the counter reads "41" and is moved on to "42" at once. The
        ' timer is therefore stopped and the time written to lbTijd2 only once. The running label
        ' lbTijd1 is hidden and Timer1000 is enabled.
        If lbTel6.Text = "41" Then
            lbTel6.Text = "42"
            tChrono.Stop()
            lbTijd2.Visible = True
            lbTijd2.Text = Chrono
            lbTijd1.Visible = False
            Timer1000.Enabled = True

        ElseIf lbTel6.Text = "1-" Then
            ' "1-" on lbTel6 hides the two info labels that exercise 6 showed at its start.
            info1a.Visible = False
            info2a.Visible = False
        End If

        ' The purple blocks are hidden when exercise 2's counter ends in 7, except at 37, 67 and
        ' 97. This is an If/ElseIf chain, so the lbTel5 tests below are skipped on any tick where
        ' this first test matches.
        If lbTel2.Text = "7" Or lbTel2.Text = "17" Or lbTel2.Text = "27" Or lbTel2.Text = "47" Or lbTel2.Text = "57" Or
        lbTel2.Text = "77" Or lbTel2.Text = "87" Then

            paars1.Visible = False
            paars2.Visible = False
            paars3.Visible = False
            paars4.Visible = False
            paars5.Visible = False
            paars6.Visible = False
            paars7.Visible = False
            paars8.Visible = False
            paars9.Visible = False
            paars10.Visible = False

        ElseIf lbTel5.Text = "5" Or lbTel5.Text = "15" Or lbTel5.Text = "25" Or lbTel5.Text = "35" Or lbTel5.Text = "45" Or lbTel5.Text = "55" Or
            lbTel5.Text = "65" Or lbTel5.Text = "75" Or lbTel5.Text = "85" Or lbTel5.Text = "95" Or lbTel5.Text = "105" Or lbTel5.Text = "115" Or
             lbTel5.Text = "125" Or lbTel5.Text = "135" Or lbTel5.Text = "145" Or lbTel5.Text = "155" Or lbTel5.Text = "165" Or lbTel5.Text = "175" Or
             lbTel5.Text = "185" Or lbTel5.Text = "195" Or lbTel5.Text = "205" Or lbTel5.Text = "215" Or lbTel5.Text = "225" Or lbTel5.Text = "235" Or
              lbTel5.Text = "245" Or lbTel5.Text = "255" Or lbTel5.Text = "265" Or lbTel5.Text = "275" Or lbTel5.Text = "285" Or lbTel5.Text = "295" Or
              lbTel5.Text = "305" Or lbTel5.Text = "315" Or lbTel5.Text = "325" Or lbTel5.Text = "335" Or lbTel5.Text = "345" Or lbTel5.Text = "355" Or
              lbTel5.Text = "365" Or lbTel5.Text = "375" Or lbTel5.Text = "385" Or lbTel5.Text = "395" Then

            ' When exercise 5's counter ends in 5 (5 up to 395), "1" is written into termT3a1. A
            ' value above 395 matches neither this list nor the next.
            termT3a1.Text = "1"

        ElseIf lbTel5.Text = "8" Or lbTel5.Text = "18" Or lbTel5.Text = "28" Or lbTel5.Text = "38" Or lbTel5.Text = "48" Or lbTel5.Text = "58" Or
            lbTel5.Text = "68" Or lbTel5.Text = "78" Or lbTel5.Text = "88" Or lbTel5.Text = "98" Or lbTel5.Text = "108" Or lbTel5.Text = "118" Or
             lbTel5.Text = "128" Or lbTel5.Text = "138" Or lbTel5.Text = "148" Or lbTel5.Text = "158" Or lbTel5.Text = "168" Or lbTel5.Text = "178" Or
             lbTel5.Text = "188" Or lbTel5.Text = "198" Or lbTel5.Text = "208" Or lbTel5.Text = "218" Or lbTel5.Text = "228" Or lbTel5.Text = "238" Or
              lbTel5.Text = "248" Or lbTel5.Text = "258" Or lbTel5.Text = "268" Or lbTel5.Text = "278" Or lbTel5.Text = "288" Or lbTel5.Text = "298" Or
              lbTel5.Text = "308" Or lbTel5.Text = "318" Or lbTel5.Text = "328" Or lbTel5.Text = "338" Or lbTel5.Text = "348" Or lbTel5.Text = "358" Or
              lbTel5.Text = "368" Or lbTel5.Text = "378" Or lbTel5.Text = "388" Or lbTel5.Text = "398" Then

            ' When exercise 5's counter ends in 8 (8 up to 398), "1" is written into somT3a1
            ' instead.
            somT3a1.Text = "1"
        End If

        If lbTel2.Text = "4" Or lbTel2.Text = "14" Or lbTel2.Text = "24" Or lbTel2.Text = "34" Or lbTel2.Text = "44" Or lbTel2.Text = "54" Or
            lbTel2.Text = "64" Or lbTel2.Text = "74" Or lbTel2.Text = "84" Or lbTel2.Text = "94" Then

            ' KlikX is shown when exercise 2's counter ends in 4, whether or not a goed marker is
            ' visible.
            KlikX.Visible = True

        End If

        If lbTel1.Text = "11" And goed3a.Visible = True Then
            ' This is the explanation line for a level-3 correct answer, picked by the counter
            ' value ending in 1. Exercise 1 explains a sum through its units: lbTel1 "11" gives 15
            ' + 3 = 18, because 5 + 3 = 8. lbTel1 and lbTel2 require goed3a, and lbTel3 and lbTel4
            ' require goed3b.
            raad0.Text = "Proficiat ! ...    15 + 3 = 18, want 5 + 3 = 8"

        ElseIf lbTel1.Text = "21" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    17 + 2 = 19, want 7 + 2 = 9"

        ElseIf lbTel1.Text = "31" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    12 + 7 = 19, want 2 + 7 = 9"

        ElseIf lbTel1.Text = "41" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    11 + 6 = 17, want 1 + 6 = 7"

        ElseIf lbTel1.Text = "51" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    14 + 5 = 19, want 4 + 5 = 9"

        ElseIf lbTel1.Text = "61" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    16 + 3 = 19, want 6 + 3 = 9"

        ElseIf lbTel1.Text = "71" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    13 + 4 = 17, want 3 + 4 = 7"

        ElseIf lbTel1.Text = "81" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    12 + 3 = 15, want 2 + 3 = 5"

        ElseIf lbTel1.Text = "91" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    11 + 4 = 15, want 1 + 4 = 5"

        ElseIf lbTel1.Text = "101" And goed3a.Visible = True Then
            ' Exercises 1 and 2 each list ten values, 11 to 101. Exercises 3 and 4 stop at 51.
            raad0.Text = "Proficiat ! ...    14 + 4 = 18, want 4 + 4 = 8"

        ElseIf lbTel2.Text = "11" And goed3a.Visible = True Then
            ' Exercise 2 explains by swapping the terms instead. For example, lbTel2 "11" gives 5
            ' + 13 = 13 + 5 = 18.
            raad0.Text = "Proficiat ! ...    5 + 13   =   13 + 5   =  18"

        ElseIf lbTel2.Text = "21" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    7 + 12   =   12 + 7   =  19"

        ElseIf lbTel2.Text = "31" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    2 + 17   =   17 + 2   =  19"

        ElseIf lbTel2.Text = "41" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    11 + 6   =   6 + 11   =  17"

        ElseIf lbTel2.Text = "51" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    5 + 14   =   14 + 5   =  19"

        ElseIf lbTel2.Text = "61" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    3 + 16   =   16 + 3   =  19"

        ElseIf lbTel2.Text = "71" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    13 + 4   =   4 + 13   =  17"

        ElseIf lbTel2.Text = "81" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    3 + 12   =   12 + 3   =  15"

        ElseIf lbTel2.Text = "91" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    4 + 11   =   11 + 4   =  15"

        ElseIf lbTel2.Text = "101" And goed3a.Visible = True Then
            raad0.Text = "Proficiat ! ...    14 + 4   =   4 + 14   =  18"

        ElseIf lbTel3.Text = "11" And goed3b.Visible = True Then
            ' Exercise 3 uses the same sentences as exercise 1 for 11, 21, 31 and 51. Only 41
            ' differs: 13 + 4 here against 11 + 6 there.
            raad0.Text = "Proficiat ! ...    15 + 3 = 18, want 5 + 3 = 8"

        ElseIf lbTel3.Text = "21" And goed3b.Visible = True Then
            raad0.Text = "Proficiat ! ...    17 + 2 = 19, want 7 + 2 = 9"

        ElseIf lbTel3.Text = "31" And goed3b.Visible = True Then
            raad0.Text = "Proficiat ! ...    12 + 7 = 19, want 2 + 7 = 9"

        ElseIf lbTel3.Text = "41" And goed3b.Visible = True Then
            raad0.Text = "Proficiat ! ...    13 + 4 = 17, want 3 + 4 = 7"

        ElseIf lbTel3.Text = "51" And goed3b.Visible = True Then
            raad0.Text = "Proficiat ! ...    14 + 5 = 19, want 4 + 5 = 9"

        ElseIf lbTel4.Text = "11" And goed3b.Visible = True Then
            ' Exercise 4 explains by swapping terms, as exercise 2 does, but with its own set of
            ' sums.
            raad0.Text = "Proficiat ! ...    2 + 16  =  16 + 2  =  18"

        ElseIf lbTel4.Text = "21" And goed3b.Visible = True Then
            raad0.Text = "Proficiat ! ...    4 + 13  =  13 + 4  =  17"

        ElseIf lbTel4.Text = "31" And goed3b.Visible = True Then
            raad0.Text = "Proficiat ! ...    3 + 12  =  12 + 3  =  15"

        ElseIf lbTel4.Text = "41" And goed3b.Visible = True Then
            raad0.Text = "Proficiat ! ...    7 + 11  =  11 + 7  =  18"

        ElseIf lbTel4.Text = "51" And goed3b.Visible = True Then
            raad0.Text = "Proficiat ! ...    5 + 14  =  14 + 5  =  19"

        End If


    End Sub

End Class
