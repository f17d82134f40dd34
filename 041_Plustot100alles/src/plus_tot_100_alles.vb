Partial Public Class plus_tot_100_alles
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Tick handler that drives every lesson. All state is read from and written to controls: the
    ''' texts of lbTel1 to lbTel11 and the visibility of goedx, foutx, goed1a, goed2a, goed3a, goed3
    ''' and raadx. Each tick runs five steps in a fixed order. It pins the layout. It resets the
    ''' form and loads a lesson when a counter reads "1+". It plays the feedback sound and books the
    ''' score for a pending answer. It picks the follow-up message and timer. It fills the worked
    ''' steps for the counter values. Several steps depend on running before or after another, as
    ''' noted below.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' These locations and sizes are applied again on every tick, so a change made to them
        ' anywhere else lasts only until the next tick. Change them here instead.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' lbEv1 starts at 2 and is 300 high, so it ends at 302, where lbEv2 begins. Keep locations
        ' and heights in step when resizing.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 121)
        lbEv3.Size = New Size(379, 175)

        ' While the name box is empty, it takes the focus back on every tick. The name is copied
        ' into the prompt texts only in the lesson-start branches below. A name typed after a
        ' lesson has started therefore only appears from the next lesson start. With an empty name
        ' the texts read like "Fout,  !".
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' "1+" is the start signal for a lesson. This reset must run before the ElseIf chain
        ' below, for two reasons. First, that chain turns "1+" into "1", which makes both blocks
        ' run once per start. Second, it then overrides part of what is set here: raad3, hulp,
        ' vb3/vb4, Panel1/Panel1a/Panel2 and the button labels. Running the reset afterwards would
        ' undo those lesson settings. The match is exact, so "11+", "21+" and "31+" never trigger
        ' it.
        If (lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" _
        Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" Or lbTel9.Text = "1+" Or lbTel10.Text = "1+" Or lbTel11.Text = "1+") Then

            ' raad3 gets this text for every lesson. Lesson 11 replaces it below with its own
            ' text.
            raad3.Text = "Fout, " & tbNaam.Text & " !  Kijk naar het donkerblauwe vak en probeer opnieuw."
            lbKlik.Text = "Klik op het juiste."
            ' Lesson 10 moves hulp to (52, 100). This puts it back for every other lesson.
            hulp.Location = New Point(10, 100)
            ' aan.Visible is the switch the sound step below tests. Each lesson start therefore
            ' turns the sound back on, whatever was chosen before.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            ' All example lines are made visible here and vb0 is hidden. Each lesson then only
            ' hides the lines it does not use. vb0 is shown again by the wrong-answer check
            ' further down.
            vb0.Visible = False
            vb1.Visible = True
            vb2.Visible = True
            vb3.Visible = True
            vb4.Visible = True
            Klik.Visible = True
            lbKlik.Visible = True

            Panel1.Visible = True
            Panel1a.Visible = True
            Panel2.Visible = False
            mnInfo.Visible = False
            ' KlikX and hulp start hidden. The success branches below show KlikX again, and a
            ' wrong answer shows hulp.
            KlikX.Visible = False
            hulp.Visible = False
            ' These are the default button labels: single digits plus x, + and -. Lessons 9 and 10
            ' relabel the buttons below. Because every start restores these labels, tens or
            ' candidate results from lesson 9 or 10 never carry over into another lesson.
            Klik0.Text = "0"
            Klik1.Text = "1"
            Klik2.Text = "2"
            Klik3.Text = "3"
            Klik4.Text = "4"
            Klik5.Text = "5"
            Klik6.Text = "6"
            Klik7.Text = "7"
            Klik8.Text = "8"
            Klik9.Text = "9"
            klik10.Text = "x"
            klik11.Text = "+"
            klik12.Text = "-"

            ' The twenty sum labels of lesson 11 go back to the same default colours on every
            ' lesson start.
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
            lb11.BackColor = Color.LemonChiffon
            lb12.BackColor = Color.LemonChiffon
            lb13.BackColor = Color.LemonChiffon
            lb14.BackColor = Color.LemonChiffon
            lb15.BackColor = Color.LemonChiffon
            lb16.BackColor = Color.LemonChiffon
            lb17.BackColor = Color.LemonChiffon
            lb18.BackColor = Color.LemonChiffon
            lb19.BackColor = Color.LemonChiffon
            lb20.BackColor = Color.LemonChiffon
            lb1.ForeColor = Color.Blue
            lb2.ForeColor = Color.Blue
            lb3.ForeColor = Color.Blue
            lb4.ForeColor = Color.Blue
            lb5.ForeColor = Color.Blue
            lb6.ForeColor = Color.Blue
            lb7.ForeColor = Color.Blue
            lb8.ForeColor = Color.Blue
            lb9.ForeColor = Color.Blue
            lb10.ForeColor = Color.Blue
            lb11.ForeColor = Color.Blue
            lb12.ForeColor = Color.Blue
            lb13.ForeColor = Color.Blue
            lb14.ForeColor = Color.Blue
            lb15.ForeColor = Color.Blue
            lb16.ForeColor = Color.Blue
            lb17.ForeColor = Color.Blue
            lb18.ForeColor = Color.Blue
            lb19.ForeColor = Color.Blue
            lb20.ForeColor = Color.Blue
            t0.Text = ""
            e0.Text = ""

            ' Lesson 10 colours its completed rows Aqua and Red at the end of this handler. This
            ' is the only place in the handler that sets them back to the defaults.
            lb1a.BackColor = Color.LemonChiffon
            lb2a.BackColor = Color.LemonChiffon
            lb3a.BackColor = Color.LemonChiffon
            lb4a.BackColor = Color.LemonChiffon
            lb5a.BackColor = Color.LemonChiffon
            lb6a.BackColor = Color.LemonChiffon
            lb7a.BackColor = Color.LemonChiffon
            lb8a.BackColor = Color.LemonChiffon
            lb9a.BackColor = Color.LemonChiffon
            lb10a.BackColor = Color.LemonChiffon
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
            ' Each row N has three worked-step lines, lbNa1 to lbNa3. All thirty are hidden here
            ' and shown again one row at a time by the counter blocks below. The row texts are
            ' also emptied, so no steps from the previous lesson stay on screen.
            lb1a1.Visible = False
            lb1a2.Visible = False
            lb1a3.Visible = False
            lb2a1.Visible = False
            lb2a2.Visible = False
            lb2a3.Visible = False
            lb3a1.Visible = False
            lb3a2.Visible = False
            lb3a3.Visible = False
            lb4a1.Visible = False
            lb4a2.Visible = False
            lb4a3.Visible = False
            lb5a1.Visible = False
            lb5a2.Visible = False
            lb5a3.Visible = False
            lb6a1.Visible = False
            lb6a2.Visible = False
            lb6a3.Visible = False
            lb7a1.Visible = False
            lb7a2.Visible = False
            lb7a3.Visible = False
            lb8a1.Visible = False
            lb8a2.Visible = False
            lb8a3.Visible = False
            lb9a1.Visible = False
            lb9a2.Visible = False
            lb9a3.Visible = False
            lb10a1.Visible = False
            lb10a2.Visible = False
            lb10a3.Visible = False
            lb1a.Text = ""
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""

            ' Feedback left over from the previous lesson is cleared.
            fout1a.Visible = False
            fout1.Visible = False
            goed3.Visible = False

            ' Only the opening prompt raad0 stays visible. The other messages come back through
            ' the answer handling below.
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False

            ' The labels and the matching fields are zeroed together. The score shown and the
            ' counters behind it both start the new lesson at 0.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0

            ' The evaluation panel and its three pictures are hidden until something outside this
            ' handler shows them again.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        ' This is an ElseIf chain, so only the first counter found at "1+" is started in a tick.
        ' If a second counter also reads "1+", it is loaded on the next tick, after the reset
        ' above has run again and zeroed the scores once more. Setting "1" here is what makes both
        ' the reset and this branch run only once.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"

            ' Lessons 1 to 8 ask for the answer in two clicks on the digit buttons. According to
            ' its text, raad1 follows the first digit. Every result used in lessons 1 to 8 has two
            ' digits, from 21 up to 99, which matches that prompt.
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Juist, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Goed, " & tbNaam.Text & " !  Lees wat je nu ziet."

            ' lb1a holds the first sum. Its worked steps appear when the counter reaches "2": 5 +
            ' 4 = 9, then 50 + 40 = 90.
            lb1a.Text = "50 + 40"
            vb1.Text = "VOORBEELDEN :"
            vb2.Text = "  70 + 20   =   ?      7   + 2     =    9     70 + 20   =   90"
            vb3.Text = "  70 + 2     =    ?       0 + 2     =    2    70 + 2     =  72"
            vb4.Text = "2 + 70  =  70 + 2     0 + 2    =     2  70 + 2    =   72"
            ' The height of hulp follows the number of example lines left visible. It is 131 for
            ' one line (vb2), 216 for two and 300 for three, about 85 px per line. Change the
            ' height together with the lines a lesson hides.
            hulp.Size = New Size(179, 300)
            ' mnInfo is shown only for lesson 1. The reset above hides it for every start.
            mnInfo.Visible = True

        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"

            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Mooi zo, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "52 + 4"
            vb1.Text = "VOORBEELDEN :"
            vb2.Text = "  52 + 4   =    ?         2 + 4   =     6      52 + 4   =   56"
            vb3.Text = "4 + 32  =  32 + 4     2 + 4    =     6  32 + 4    =   36"
            ' Two example lines are left here (vb2, vb3), hence height 216.
            hulp.Size = New Size(179, 216)
            vb4.Visible = False

        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"

            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Knap, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Flink, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "52 + 40"
            vb1.Text = "VOORBEELDEN :"
            vb2.Text = " 52 + 40   =    ?       2 +   0   =     2    52 + 40   =   92"
            vb3.Text = " 40 + 38    =    ?     0 +   8    =     8 40 + 38    =   78"
            hulp.Size = New Size(179, 216)
            vb4.Visible = False

        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"

            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Zeer goed, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Inderdaad, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "52 + 46"
            vb1.Text = "VOORBEELD :"
            vb2.Text = " 52 + 46   =    ?       2 +   6   =     8    52 + 46   =   98"
            ' Only vb2 is left, hence height 131.
            hulp.Size = New Size(179, 131)
            vb3.Visible = False
            vb4.Visible = False

        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"

            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Prima, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Bravo, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "64 + 6"
            vb1.Text = "VOORBEELDEN :"
            vb2.Text = "  76 + 4   =   ?          6 + 4   =   10      76 + 4   =   80"
            vb3.Text = "2 + 48  =  48 + 2     8 + 2    =   10  48 + 2    =   50"
            hulp.Size = New Size(179, 216)
            vb4.Visible = False

        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"

            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Proficiat, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "52 + 9"
            vb1.Text = "VOORBEELDEN :"
            vb2.Text = "  52 + 9   =    ?         2 + 9   =   11      52 + 9   =   61"
            vb3.Text = "7 + 38  =  38 + 7     8 + 7    =   15  38 + 7    =   45"
            hulp.Size = New Size(179, 216)
            vb4.Visible = False

        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"


            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Grandioos, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Geweldig, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "54 + 26"
            vb1.Text = "VOORBEELD :"
            vb2.Text = " 54 + 26   =    ?       4 +   6   =   10    54 + 26   =   80"
            hulp.Size = New Size(179, 131)
            vb3.Visible = False
            vb4.Visible = False

        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "1"

            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Uitstekend, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "52 + 39"
            vb1.Text = "VOORBEELD :"
            vb2.Text = " 54 + 28   =    ?       4 +   8   =   12    54 + 28   =   82"
            hulp.Size = New Size(179, 131)
            vb3.Visible = False
            vb4.Visible = False

        ElseIf lbTel9.Text = "1+" Then
            lbTel9.Text = "1"
            ' Lesson 9 hides Panel1a and relabels the buttons as the tens 0 to 100, so each answer
            ' takes one click. Every lesson 9 result is a multiple of ten from 30 to 100, for
            ' example 83 + 17 = 100. klik11 and klik12 keep the "+" and "-" set by the reset.
            Panel1a.Visible = False
            raad0.Text = tbNaam.Text & ", klik op de juiste uitkomst."
            raad1.Text = "Fijn zo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Goed zo, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "65 + 15"
            vb1.Text = "VOORBEELD :"
            vb2.Text = " 54 + 26   =    ?       4 +   6   =   10    54 + 26   =   80"
            hulp.Size = New Size(179, 131)
            vb3.Visible = False
            vb4.Visible = False
            Klik0.Text = "0"
            Klik1.Text = "10"
            Klik2.Text = "20"
            Klik3.Text = "30"
            Klik4.Text = "40"
            Klik5.Text = "50"
            Klik6.Text = "60"
            Klik7.Text = "70"
            Klik8.Text = "80"
            Klik9.Text = "90"
            klik10.Text = "100"

        ElseIf lbTel10.Text = "1+" Then
            lbTel10.Text = "1"
            Panel1a.Visible = False
            raad0.Text = tbNaam.Text & ", klik op de juiste uitkomst."
            raad1.Text = "Fantastisch, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Formidabel, " & tbNaam.Text & " !  Lees wat je nu ziet."

            ' Lesson 10 shrinks hulp to 101 x 58 at (52, 100), just enough for vb0. vb0 starts at
            ' "45", the result of the first sum, 40 + 5.
            hulp.Location = New Point(52, 100)
            hulp.Size = New Size(101, 58)
            vb0.Text = "45"

            lb1a.Text = "40 + 5"
            ' The thirteen buttons offer candidate results. Every result written in lesson 10's
            ' rows is among them: 45 on Klik2, 54 on Klik3, 56 on Klik6 and 65 on Klik7. A new sum
            ' with a different result also needs a button with that label.
            Klik0.Text = "19"
            Klik1.Text = "91"
            Klik2.Text = "45"
            Klik3.Text = "54"
            Klik4.Text = "35"
            Klik5.Text = "53"
            Klik6.Text = "56"
            Klik7.Text = "65"
            Klik8.Text = "72"
            Klik9.Text = "27"
            klik10.Text = "89"
            klik11.Text = "98"
            klik12.Text = "44"

        ElseIf lbTel11.Text = "1+" Then
            lbTel11.Text = "1"
            ' Lesson 11 swaps Panel1 for Panel2, which holds the twenty sums lb1 to lb20. The
            ' click prompt is hidden because there is no answer to build.
            Panel2.Visible = True
            Panel1.Visible = False

            raad0.Text = tbNaam.Text & ", klik op de  tien  sommen die  45  als uitkomst hebben."
            raad1.Text = "Geweldig, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Magnifiek, " & tbNaam.Text & " !  Doe zo voort."
            ' This replaces the raad3 text set by the reset, which is why the reset has to run
            ' first.
            raad3.Text = "Fout, " & tbNaam.Text & " !  probeer opnieuw."
            ' raadx is the message for clicking a sum that was already clicked. See the timer
            ' check after the success branches.
            raadx.Text = "Nee, " & tbNaam.Text & ",   daarop klikte je al."
            Klik.Visible = False
            lbKlik.Visible = False

            ' Exactly ten of these twenty sums equal 45, for example 40 + 5, 30 + 15 and 27 + 18.
            ' The other ten equal 54, for example 50 + 4 and 35 + 19. raad0 promises ten, so keep
            ' the count at ten when changing a sum.
            lb1.Text = "40 + 5"
            lb2.Text = "50 + 4"
            lb3.Text = "4 + 50"
            lb4.Text = "5 + 40"
            lb5.Text = "25 + 20"
            lb6.Text = "24 + 30"
            lb7.Text = "28 + 26"
            lb8.Text = "30 + 15"
            lb9.Text = "2 + 52"
            lb10.Text = "43 + 2"
            lb11.Text = "22 + 32"
            lb12.Text = "3 + 42"
            lb13.Text = "23 + 22"
            lb14.Text = "46 + 8"
            lb15.Text = "38 + 7"
            lb16.Text = "6 + 48"
            lb17.Text = "35 + 19"
            lb18.Text = "20 + 34"
            lb19.Text = "9 + 36"
            lb20.Text = "27 + 18"

        End If
        '############################################################

        If (goedx.Visible = True) And (aan.Visible = True) Then
            ' The sound is chosen only while aan is visible. This step must stay before the
            ' goedx/foutx branches below, which hide those flags in the same tick; after that,
            ' nothing would select the sound. If both flags are visible, only the goedx sound is
            ' chosen.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf (foutx.Visible = True) And (aan.Visible = True) Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If

        If (lbTel10.Text <> "0") And (foutx.Visible = True) Then
            ' On a wrong answer while lbTel10 is not "0", vb0 is shown inside hulp as well. vb0
            ' holds the expected result in lesson 10. raad3 and hulp are set again in the foutx
            ' branch below, so showing vb0 is what this block adds. It has to run before that
            ' branch hides foutx.
            raad3.Visible = True
            hulp.Visible = True
            vb0.Visible = True
        End If

        If goedx.Visible = True Then

            ' goedx is a one-shot flag. It is hidden straight away, so each time it is shown the
            ' score lines below run exactly once. If goedx and foutx are both visible, this branch
            ' wins and foutx is handled on the next tick.
            goedx.Visible = False
            fout1a.Visible = False
            fout1.Visible = False
            hulp.Visible = False
            raadx.Visible = False
            vb0.Visible = False

            ' The score labels take whatever GoedScore, TotaalScore and OpScore return. lbFout is
            ' left unchanged on a right answer.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        ElseIf foutx.Visible = True Then

            ' foutx is consumed the same way. Hiding goed1a, goed2a, goed3a and goed3 stops the
            ' success check below from starting a timer in this same tick. Hiding raad1 and raad2
            ' leaves raad3 as the only message.
            raad3.Visible = True
            hulp.Visible = True
            foutx.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed3.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raadx.Visible = False

            ' On a wrong answer, the fault count is booked together with the total, and lbGoed is
            ' left unchanged.
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        End If

        If goed1a.Visible = True Then

            ' The flags are tested in this order and the first visible one wins. goed1a shows
            ' raad1 with Timer1500, and goed2a shows raad2 with Timer3000. This handler never
            ' hides goed1a or goed2a except in the foutx branch. While a flag stays visible, its
            ' branch therefore runs again on every tick with the same values.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            ' Only Enabled is set here. This handler never disables Timer1500 or Timer3000.
            Timer1500.Enabled = True
            KlikX.Visible = True

        ElseIf goed2a.Visible = True Then

            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer3000.Enabled = True
            KlikX.Visible = True

        ElseIf (goed3a.Visible = True And lbTel10.Text <> 0) Or (goed3.Visible = True And lbTel11.Text <> 0) Then

            ' goed3a while lbTel10 is not 0, or goed3 while lbTel11 is not 0, gets the shorter
            ' Timer1500. Any other goed3a or goed3 falls through to the next branch, which shows
            ' the same messages with Timer3000.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer1500.Enabled = True
            KlikX.Visible = True

        ElseIf (goed3a.Visible = True Or goed3.Visible = True) Then

            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer3000.Enabled = True
            KlikX.Visible = True

        End If

        ' This check comes after the goedx/foutx branches, which both hide raadx. raadx therefore
        ' starts Timer1500 only in a tick where no answer flag was pending.
        If raadx.Visible = True Then Timer1500.Enabled = True
        '#############################################################

        If lbTel1.Text = "2" Then
            ' These are the counter blocks for lessons 1 to 8. A counter value n from 2 to 21
            ' fills row ((n - 2) mod 10) + 1 with three lines. The first is a swap line when the
            ' smaller number comes first, for example "5 + 40 = 40 + 5", and empty otherwise. The
            ' second is the helper sum and the third is the full sum. For example, "13" fills row
            ' 2 (lb2a1 to lb2a3). Values 12 to 21 reuse rows 1 to 10 and overwrite the earlier
            ' texts. Each branch rewrites its row on every tick while the counter keeps that
            ' value.
            lb1a1.Text = ""
            lb1a2.Text = "5    + 4       =     9  "
            lb1a3.Text = "50  + 40     =     90"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel1.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "      0 + 4     =       4    "
            lb2a3.Text = "50 + 4     =     54"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel1.Text = "4" Then

            lb3a1.Text = "      5 + 40   =   40 + 5"
            lb3a2.Text = "  0 + 5     =       5"
            lb3a3.Text = "40 + 5     =     45"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel1.Text = "5" Then

            lb4a1.Text = ""
            lb4a2.Text = "4    + 3       =     7  "
            lb4a3.Text = "40  + 30     =     70"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel1.Text = "6" Then

            lb5a1.Text = ""
            lb5a2.Text = "      0 + 3     =       3    "
            lb5a3.Text = "40 + 3     =     43"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel1.Text = "7" Then

            lb6a1.Text = "      4 + 30   =   30 + 4"
            lb6a2.Text = "  0 + 4     =       4"
            lb6a3.Text = "30 + 4     =     34"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel1.Text = "8" Then

            lb7a1.Text = ""
            lb7a2.Text = "6    + 2       =     8  "
            lb7a3.Text = "60  + 20     =     80"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel1.Text = "9" Then

            lb8a1.Text = ""
            lb8a2.Text = "      0 + 2     =       2    "
            lb8a3.Text = "60 + 2     =     62"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel1.Text = "10" Then

            lb9a1.Text = "      6 + 20   =   20 + 6"
            lb9a2.Text = "  0 + 6     =       6"
            lb9a3.Text = "20 + 6     =     26"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel1.Text = "11" Then
            ' At "11" the counter becomes "11+". No branch in these blocks matches "11+", so row
            ' 10 is filled on this one tick only, unlike the other values, which repeat.
            lbTel1.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "3    + 5       =     8  "
            lb10a3.Text = "30  + 50     =     80"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel1.Text = "12" Then

            lb1a1.Text = ""
            lb1a2.Text = "      0 + 5     =       5    "
            lb1a3.Text = "30 + 5     =     35"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel1.Text = "13" Then

            lb2a1.Text = "      3 + 50   =   50 + 3"
            lb2a2.Text = "  0 + 3     =       3"
            lb2a3.Text = "50 + 3     =     53"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel1.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "2    + 4       =     6  "
            lb3a3.Text = "20  + 40     =     60"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel1.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "      0 + 7     =       7    "
            lb4a3.Text = "20 + 7     =     27"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel1.Text = "16" Then

            lb5a1.Text = "      7 + 90   =   90 + 7"
            lb5a2.Text = "  0 + 7     =       7"
            lb5a3.Text = "90 + 7     =     97"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel1.Text = "17" Then

            lb6a1.Text = ""
            lb6a2.Text = "4    + 4       =     8  "
            lb6a3.Text = "40  + 40     =     80"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel1.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "      0 + 4     =       4    "
            lb7a3.Text = "40 + 4     =     44"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel1.Text = "19" Then

            lb8a1.Text = "      4 + 40   =   40 + 4"
            lb8a2.Text = "  0 + 4     =       4"
            lb8a3.Text = "40 + 4     =     44"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel1.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "      0 + 6     =       6    "
            lb9a3.Text = "70 + 6     =     76"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel1.Text = "21" Then

            lb10a1.Text = "      7 + 60   =   60 + 7"
            lb10a2.Text = "  0 + 7     =       7"
            lb10a3.Text = "60 + 7     =     67"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True
            '##################################################################################################################

        End If
        ' Lesson 2 uses the same row layout. The helper line adds the units digits, for example 2
        ' + 4 = 6, then 52 + 4 = 56.
        If lbTel2.Text = "2" Then
            lb1a1.Text = ""
            lb1a2.Text = "  2 + 4     =       6"
            lb1a3.Text = "52 + 4     =     56"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel2.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "  5 + 3     =       8"
            lb2a3.Text = "45 + 3     =     48"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel2.Text = "4" Then

            lb3a1.Text = "      7 + 52   =   52 + 7"
            lb3a2.Text = "  2 + 7     =       9"
            lb3a3.Text = "52 + 7     =     59"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel2.Text = "5" Then

            lb4a1.Text = "      4 + 32   =   32 + 4"
            lb4a2.Text = "  2 + 4     =       6"
            lb4a3.Text = "32 + 4     =     36"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel2.Text = "6" Then

            lb5a1.Text = ""
            lb5a2.Text = "  7 + 2     =       9"
            lb5a3.Text = "67 + 2     =     69"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel2.Text = "7" Then

            lb6a1.Text = ""
            lb6a2.Text = "  3 + 4     =       7"
            lb6a3.Text = "23 + 4     =     27"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel2.Text = "8" Then

            lb7a1.Text = "      6 + 23   =   23 + 6"
            lb7a2.Text = "  3 + 6     =       9"
            lb7a3.Text = "23 + 6     =     29"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel2.Text = "9" Then

            lb8a1.Text = "      3 + 65   =   65 + 3"
            lb8a2.Text = "  5 + 3     =       8"
            lb8a3.Text = "65 + 3     =     68"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel2.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "  6 + 3     =       9"
            lb9a3.Text = "36 + 3     =     39"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel2.Text = "11" Then
            ' Marked "11+" for the same reason as lesson 1.
            lbTel2.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "  3 + 3     =       6"
            lb10a3.Text = "63 + 3     =     66"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel2.Text = "12" Then

            lb1a1.Text = "      2 + 83   =   83 + 2"
            lb1a2.Text = "  3 + 2     =       5"
            lb1a3.Text = "83 + 2     =     85"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel2.Text = "13" Then

            lb2a1.Text = "      7 + 42   =   42 + 7"
            lb2a2.Text = "  2 + 7     =       9"
            lb2a3.Text = "42 + 7     =     49"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel2.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "  3 + 4     =       7"
            lb3a3.Text = "43 + 4     =     47"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel2.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "  1 + 5     =       6"
            lb4a3.Text = "21 + 5     =     26"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel2.Text = "16" Then

            lb5a1.Text = "      5 + 23   =   23 + 5"
            lb5a2.Text = "  3 + 5     =       8"
            lb5a3.Text = "23 + 5     =     28"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel2.Text = "17" Then

            lb6a1.Text = "      6 + 32   =   32 + 6"
            lb6a2.Text = "  2 + 6     =       8"
            lb6a3.Text = "32 + 6     =     38"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel2.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "  4 + 5     =       9"
            lb7a3.Text = "64 + 5     =     69"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel2.Text = "19" Then

            lb8a1.Text = "      6 + 52   =   52 + 6"
            lb8a2.Text = "  2 + 6     =       8"
            lb8a3.Text = "52 + 6     =     58"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel2.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "  4 + 4     =       8"
            lb9a3.Text = "94 + 4     =     98"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel2.Text = "21" Then

            lb10a1.Text = ""
            lb10a2.Text = "  2 + 7     =       9"
            lb10a3.Text = "32 + 7     =     39"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True
            '------------------------------------------------------------------------
        End If
        ' Lesson 3 adds two numbers of two digits each, without swap lines. The helper adds the
        ' units, for example 2 + 0 = 2, then 52 + 40 = 92.
        If lbTel3.Text = "2" Then
            lb1a1.Text = ""
            lb1a2.Text = "   2 +   0     =       2"
            lb1a3.Text = "52 + 40     =     92"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel3.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "   6 +   0     =       6"
            lb2a3.Text = "46 + 30     =     76"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel3.Text = "4" Then

            lb3a1.Text = ""
            lb3a2.Text = "   0 +   7     =       7"
            lb3a3.Text = "50 + 47     =     97"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel3.Text = "5" Then

            lb4a1.Text = ""
            lb4a2.Text = "   0 +   2     =       2"
            lb4a3.Text = "40 + 32     =     72"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel3.Text = "6" Then

            lb5a1.Text = ""
            lb5a2.Text = "   5 +   0     =       5"
            lb5a3.Text = "65 + 20     =     85"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel3.Text = "7" Then

            lb6a1.Text = ""
            lb6a2.Text = "   9 +   0     =       9"
            lb6a3.Text = "29 + 50     =     79"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel3.Text = "8" Then

            lb7a1.Text = ""
            lb7a2.Text = "   0 +   9     =       9"
            lb7a3.Text = "60 + 29     =     89"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel3.Text = "9" Then

            lb8a1.Text = ""
            lb8a2.Text = "   0 +   8     =       8"
            lb8a3.Text = "20 + 58     =     78"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel3.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "   4 +   0     =       4"
            lb9a3.Text = "34 + 60     =     94"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel3.Text = "11" Then
            ' Marked "11+" for the same reason as lesson 1.
            lbTel3.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "   3 +   0     =       3"
            lb10a3.Text = "23 + 30     =     53"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel3.Text = "12" Then

            lb1a1.Text = ""
            lb1a2.Text = "   0 +   6     =       6"
            lb1a3.Text = "30 + 66     =     96"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel3.Text = "13" Then

            lb2a1.Text = ""
            lb2a2.Text = "   0 +   1     =       1"
            lb2a3.Text = "20 + 61     =     81"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel3.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "   5 +   0     =       5"
            lb3a3.Text = "35 + 30     =     65"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel3.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "   0 +   3     =       3"
            lb4a3.Text = "30 + 53     =     83"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel3.Text = "16" Then

            lb5a1.Text = ""
            lb5a2.Text = "   2 +   0     =       2"
            lb5a3.Text = "52 + 20     =     72"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel3.Text = "17" Then

            lb6a1.Text = ""
            lb6a2.Text = "   0 +   5     =       5"
            lb6a3.Text = "20 + 25     =     45"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel3.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "   6 +   0     =       6"
            lb7a3.Text = "76 + 20     =     96"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel3.Text = "19" Then

            lb8a1.Text = ""
            lb8a2.Text = "   7 +   0     =       7"
            lb8a3.Text = "67 + 30     =     97"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel3.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "   0 +   3     =       3"
            lb9a3.Text = "20 + 33     =     53"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel3.Text = "21" Then

            lb10a1.Text = ""
            lb10a2.Text = "   0 +   8     =       8"
            lb10a3.Text = "60 + 28     =     88"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True
            'tel4
        End If
        ' Lesson 4 adds units that stay below ten, so no carry occurs. The largest result is 99
        ' (73 + 26 and 37 + 62).
        If lbTel4.Text = "2" Then
            lb1a1.Text = ""
            lb1a2.Text = "   2 +   6     =       8"
            lb1a3.Text = "52 + 46     =     98"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel4.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "   1 +   5     =       6"
            lb2a3.Text = "41 + 35     =     76"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel4.Text = "4" Then

            lb3a1.Text = ""
            lb3a2.Text = "   4 +   4     =       8"
            lb3a3.Text = "64 + 24     =     88"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel4.Text = "5" Then

            lb4a1.Text = ""
            lb4a2.Text = "   3 +   2     =       5"
            lb4a3.Text = "23 + 52     =     75"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel4.Text = "6" Then

            lb5a1.Text = ""
            lb5a2.Text = "   4 +   2     =       6"
            lb5a3.Text = "34 + 62     =     96"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel4.Text = "7" Then

            lb6a1.Text = ""
            lb6a2.Text = "   3 +   2     =       5"
            lb6a3.Text = "23 + 32     =     55"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel4.Text = "8" Then

            lb7a1.Text = ""
            lb7a2.Text = "   7 +   2     =       9"
            lb7a3.Text = "17 + 42     =     59"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel4.Text = "9" Then

            lb8a1.Text = ""
            lb8a2.Text = "   6 +   3     =       9"
            lb8a3.Text = "46 + 43     =     89"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel4.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "   4 +   4     =       8"
            lb9a3.Text = "64 + 34     =     98"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel4.Text = "11" Then
            ' Marked "11+" for the same reason as lesson 1.
            lbTel4.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "   2 +   3     =       5"
            lb10a3.Text = "32 + 13     =     45"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel4.Text = "12" Then

            lb1a1.Text = ""
            lb1a2.Text = "   4 +   3     =       7"
            lb1a3.Text = "54 + 23     =     77"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel4.Text = "13" Then

            lb2a1.Text = ""
            lb2a2.Text = "   5 +   3     =       8"
            lb2a3.Text = "45 + 23     =     68"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel4.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "   5 +   2     =       7"
            lb3a3.Text = "45 + 32     =     77"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel4.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "   4 +   2     =       6"
            lb4a3.Text = "54 + 32     =     86"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel4.Text = "16" Then

            lb5a1.Text = ""
            lb5a2.Text = "   3 +   2     =       5"
            lb5a3.Text = "23 + 42     =     65"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel4.Text = "17" Then

            lb6a1.Text = ""
            lb6a2.Text = "   2 +   4     =       6"
            lb6a3.Text = "32 + 24     =     56"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel4.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "   3 +   6     =       9"
            lb7a3.Text = "73 + 26     =     99"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel4.Text = "19" Then

            lb8a1.Text = ""
            lb8a2.Text = "   7 +   2     =       9"
            lb8a3.Text = "37 + 62     =     99"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel4.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "   2 +   6     =       8"
            lb9a3.Text = "42 + 36     =     78"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel4.Text = "21" Then

            lb10a1.Text = ""
            lb10a2.Text = "   1 +   4     =       5"
            lb10a3.Text = "61 + 24     =     85"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True
            'tel5
        End If
        ' In lesson 5 every helper line makes exactly 10, so every result is a round ten, for
        ' example 4 + 6 = 10 and 64 + 6 = 70.
        If lbTel5.Text = "2" Then
            lb1a1.Text = ""
            lb1a2.Text = "    4 + 6     =    10  "
            lb1a3.Text = "64 + 6     =    70"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel5.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "    7 + 3     =    10  "
            lb2a3.Text = "47 + 3     =    50"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel5.Text = "4" Then

            lb3a1.Text = "       8 + 52   =   52 + 8"
            lb3a2.Text = "  2 + 8     =    10"
            lb3a3.Text = "52 + 8     =     60"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel5.Text = "5" Then

            lb4a1.Text = "       4 + 36   =   36 + 4"
            lb4a2.Text = "  6 + 4     =    10"
            lb4a3.Text = "36 + 4     =     40"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel5.Text = "6" Then

            lb5a1.Text = ""
            lb5a2.Text = "    5 + 5     =    10  "
            lb5a3.Text = "85 + 5     =    90"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel5.Text = "7" Then

            lb6a1.Text = ""
            lb6a2.Text = "    2 + 8     =    10  "
            lb6a3.Text = "52 + 8     =    60"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel5.Text = "8" Then

            lb7a1.Text = "       6 + 24   =   24 + 6"
            lb7a2.Text = "  4 + 6     =    10"
            lb7a3.Text = "24 + 6     =     30"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel5.Text = "9" Then

            lb8a1.Text = "       3 + 67   =   67 + 3"
            lb8a2.Text = "  7 + 3     =    10"
            lb8a3.Text = "67 + 3     =     70"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel5.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "    9 + 1     =    10  "
            lb9a3.Text = "79 + 1     =    80"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel5.Text = "11" Then
            ' Marked "11+" for the same reason as lesson 1.
            lbTel5.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "    6 + 4     =    10  "
            lb10a3.Text = "36 + 4     =    40"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel5.Text = "12" Then

            lb1a1.Text = "       7 + 83   =   83 + 7"
            lb1a2.Text = "  3 + 7     =    10"
            lb1a3.Text = "83 + 7     =     90"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel5.Text = "13" Then

            lb2a1.Text = "       1 + 49   =   49 + 1"
            lb2a2.Text = "  9 + 1     =    10"
            lb2a3.Text = "49 + 1     =     50"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel5.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "    8 + 2     =    10  "
            lb3a3.Text = "88 + 2     =    90"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel5.Text = "15" Then

            lb4a1.Text = "       2 + 38   =   38 + 2"
            lb4a2.Text = "  8 + 2     =    10"
            lb4a3.Text = "38 + 2     =     40"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel5.Text = "16" Then

            lb5a1.Text = ""
            lb5a2.Text = "    3 + 7     =    10  "
            lb5a3.Text = "63 + 7     =    70"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel5.Text = "17" Then

            lb6a1.Text = "       7 + 73   =   73 + 7"
            lb6a2.Text = "  3 + 7     =    10"
            lb6a3.Text = "73 + 7     =     80"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel5.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "    5 + 5     =    10  "
            lb7a3.Text = "55 + 5     =    60"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel5.Text = "19" Then

            lb8a1.Text = "       8 + 22   =   22 + 8"
            lb8a2.Text = "  2 + 8     =    10"
            lb8a3.Text = "22 + 8     =     30"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel5.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "    3 + 7     =    10  "
            lb9a3.Text = "53 + 7     =    60"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel5.Text = "21" Then

            lb10a1.Text = "       4 + 66   =   66 + 4"
            lb10a2.Text = "  6 + 4     =    10"
            lb10a3.Text = "66 + 4     =     70"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True
            'tel6
        End If
        ' In lesson 6 the helper sums go past ten, for example 2 + 9 = 11, then 52 + 9 = 61.
        If lbTel6.Text = "2" Then
            lb1a1.Text = ""
            lb1a2.Text = "  2 + 9     =     11"
            lb1a3.Text = "52 + 9     =     61"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel6.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "  5 + 8     =     13"
            lb2a3.Text = "45 + 8     =     53"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel6.Text = "4" Then

            lb3a1.Text = "      7 + 67   =   67 + 7"
            lb3a2.Text = "  7 + 7     =     14"
            lb3a3.Text = "67 + 7     =     74"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel6.Text = "5" Then

            lb4a1.Text = "      8 + 24   =   24 + 8"
            lb4a2.Text = "  4 + 8     =     12"
            lb4a3.Text = "24 + 8     =     32"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel6.Text = "6" Then

            lb5a1.Text = ""
            lb5a2.Text = "  6 + 5     =     11"
            lb5a3.Text = "36 + 5     =     41"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel6.Text = "7" Then

            lb6a1.Text = ""
            lb6a2.Text = "  7 + 4     =     11"
            lb6a3.Text = "17 + 4     =     21"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel6.Text = "8" Then

            lb7a1.Text = "      5 + 87   =   87 + 5"
            lb7a2.Text = "  7 + 5     =     12"
            lb7a3.Text = "87 + 5     =     92"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel6.Text = "9" Then

            lb8a1.Text = "      8 + 57   =   57 + 8"
            lb8a2.Text = "  7 + 8     =     15"
            lb8a3.Text = "57 + 8     =     65"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel6.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "  8 + 9     =     17"
            lb9a3.Text = "58 + 9     =     67"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel6.Text = "11" Then
            ' Marked "11+" for the same reason as lesson 1.
            lbTel6.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "  5 + 9     =     14"
            lb10a3.Text = "85 + 9     =     94"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel6.Text = "12" Then

            lb1a1.Text = "      4 + 38   =   38 + 4"
            lb1a2.Text = "  8 + 4     =     12"
            lb1a3.Text = "38 + 4     =     42"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel6.Text = "13" Then

            lb2a1.Text = "      3 + 48   =   48 + 3"
            lb2a2.Text = "  8 + 3     =     11"
            lb2a3.Text = "48 + 3     =     51"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel6.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "  7 + 6     =     13"
            lb3a3.Text = "67 + 6     =     73"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel6.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "  6 + 6     =     12"
            lb4a3.Text = "76 + 6     =     82"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel6.Text = "16" Then

            lb5a1.Text = "      9 + 23   =   23 + 9"
            lb5a2.Text = "  3 + 9     =     12"
            lb5a3.Text = "23 + 9     =     32"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel6.Text = "17" Then

            lb6a1.Text = "      2 + 69   =   69 + 2"
            lb6a2.Text = "  9 + 2     =     11"
            lb6a3.Text = "69 + 2     =     71"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel6.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "  6 + 9     =     15"
            lb7a3.Text = "26 + 9     =     35"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel6.Text = "19" Then

            lb8a1.Text = ""
            lb8a2.Text = "  7 + 7     =     14"
            lb8a3.Text = "57 + 7     =     64"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel6.Text = "20" Then

            lb9a1.Text = "      5 + 67   =   67 + 5"
            lb9a2.Text = "  7 + 5     =     12"
            lb9a3.Text = "67 + 5     =     72"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel6.Text = "21" Then

            lb10a1.Text = "      8 + 38   =   38 + 8"
            lb10a2.Text = "  8 + 8     =     16"
            lb10a3.Text = "38 + 8     =     46"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True
            'tel7 
        End If
        ' In lesson 7 the units of two two-digit numbers make 10, so results are round tens, for
        ' example 54 + 26 = 80.
        If lbTel7.Text = "2" Then
            lb1a1.Text = ""
            lb1a2.Text = "    4 +   6     =     10  "
            lb1a3.Text = "54 + 26     =     80"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel7.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "    2 +   8     =     10  "
            lb2a3.Text = "42 + 48     =     90"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel7.Text = "4" Then

            lb3a1.Text = ""
            lb3a2.Text = "    5 +   5     =     10  "
            lb3a3.Text = "35 + 25     =     60"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel7.Text = "5" Then

            lb4a1.Text = ""
            lb4a2.Text = "    3 +   7     =     10  "
            lb4a3.Text = "23 + 57     =     80"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel7.Text = "6" Then

            lb5a1.Text = ""
            lb5a2.Text = "    6 +   4     =     10  "
            lb5a3.Text = "36 + 34     =     70"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel7.Text = "7" Then

            lb6a1.Text = ""
            lb6a2.Text = "    3 +   7     =     10  "
            lb6a3.Text = "63 + 17     =     80"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel7.Text = "8" Then

            lb7a1.Text = ""
            lb7a2.Text = "    1 +   9     =     10  "
            lb7a3.Text = "71 + 19     =     90"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel7.Text = "9" Then

            lb8a1.Text = ""
            lb8a2.Text = "    7 +   3     =     10  "
            lb8a3.Text = "27 + 23     =     50"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel7.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "    8 +   2     =     10  "
            lb9a3.Text = "38 + 12     =     50"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel7.Text = "11" Then
            ' Marked "11+" for the same reason as lesson 1.
            lbTel7.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "    9 +   1     =     10  "
            lb10a3.Text = "49 + 21     =     70"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel7.Text = "12" Then

            lb1a1.Text = ""
            lb1a2.Text = "    8 +   2     =     10  "
            lb1a3.Text = "18 + 32     =     50"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel7.Text = "13" Then

            lb2a1.Text = ""
            lb2a2.Text = "    3 +   7     =     10  "
            lb2a3.Text = "33 + 27     =     60"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel7.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "    5 +   5     =     10  "
            lb3a3.Text = "55 + 35     =     90"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel7.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "    6 +   4     =     10  "
            lb4a3.Text = "16 + 14     =     30"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel7.Text = "16" Then

            lb5a1.Text = ""
            lb5a2.Text = "    4 +   6     =     10  "
            lb5a3.Text = "34 + 36     =     70"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel7.Text = "17" Then

            lb6a1.Text = ""
            lb6a2.Text = "    3 +   7     =     10  "
            lb6a3.Text = "43 + 27     =     70"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel7.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "    2 +   8     =     10  "
            lb7a3.Text = "72 + 18     =     90"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel7.Text = "19" Then

            lb8a1.Text = ""
            lb8a2.Text = "    4 +   6     =     10  "
            lb8a3.Text = "24 + 16     =     40"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel7.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "    2 +   8     =     10  "
            lb9a3.Text = "42 + 38     =     80"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel7.Text = "21" Then

            lb10a1.Text = ""
            lb10a2.Text = "    1 +   9     =     10  "
            lb10a3.Text = "51 + 29     =     80"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True
            'tel8
        End If
        ' In lesson 8 the units of two two-digit numbers pass ten, for example 2 + 9 = 11, then 52
        ' + 39 = 91.
        If lbTel8.Text = "2" Then
            lb1a1.Text = ""
            lb1a2.Text = "    2 +   9     =     11  "
            lb1a3.Text = "52 + 39     =     91"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel8.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "    7 +   5     =     12  "
            lb2a3.Text = "47 + 35     =     82"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel8.Text = "4" Then

            lb3a1.Text = ""
            lb3a2.Text = "    4 +   8     =     12  "
            lb3a3.Text = "64 + 28     =     92"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel8.Text = "5" Then

            lb4a1.Text = ""
            lb4a2.Text = "    7 +   7     =     14  "
            lb4a3.Text = "27 + 37     =     64"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel8.Text = "6" Then

            lb5a1.Text = ""
            lb5a2.Text = "    6 +   6     =     12  "
            lb5a3.Text = "36 + 46     =     82"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel8.Text = "7" Then

            lb6a1.Text = ""
            lb6a2.Text = "    7 +   5     =     12  "
            lb6a3.Text = "17 + 25     =     42"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel8.Text = "8" Then

            lb7a1.Text = ""
            lb7a2.Text = "    6 +   7     =     13  "
            lb7a3.Text = "76 + 17     =     93"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel8.Text = "9" Then

            lb8a1.Text = ""
            lb8a2.Text = "    7 +   7     =     14  "
            lb8a3.Text = "67 + 17     =     84"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel8.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "    7 +   8     =     15  "
            lb9a3.Text = "17 + 18     =     35"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel8.Text = "11" Then
            ' Marked "11+" for the same reason as lesson 1.
            lbTel8.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "    6 +   5     =     11  "
            lb10a3.Text = "26 + 25     =     51"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel8.Text = "12" Then

            lb1a1.Text = ""
            lb1a2.Text = "    8 +   8     =     16  "
            lb1a3.Text = "38 + 28     =     66"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel8.Text = "13" Then

            lb2a1.Text = ""
            lb2a2.Text = "    6 +   6     =     12  "
            lb2a3.Text = "16 + 26     =     42"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel8.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "    9 +   9     =     18  "
            lb3a3.Text = "39 + 39     =     78"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel8.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "    9 +   8     =     17  "
            lb4a3.Text = "39 + 58     =     97"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel8.Text = "16" Then

            lb5a1.Text = ""
            lb5a2.Text = "    4 +   9     =     13  "
            lb5a3.Text = "24 + 19     =     43"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel8.Text = "17" Then

            lb6a1.Text = ""
            lb6a2.Text = "    2 +   9     =     11  "
            lb6a3.Text = "42 + 19     =     61"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel8.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "    8 +   6     =     14  "
            lb7a3.Text = "28 + 26     =     54"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel8.Text = "19" Then

            lb8a1.Text = ""
            lb8a2.Text = "    7 +   8     =     15  "
            lb8a3.Text = "37 + 38     =     75"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel8.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "    8 +   4     =     12  "
            lb9a3.Text = "48 + 34     =     82"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel8.Text = "21" Then

            lb10a1.Text = ""
            lb10a2.Text = "    8 +   3     =     11  "
            lb10a3.Text = "48 + 43     =     91"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True
            'tel9 
        End If
        ' Lesson 9 runs from "2" to "41", forty sums that reuse rows 1 to 10 four times. For
        ' example, "35" fills row 4. "11", "21" and "31" are the values turned into "+" markers.
        If lbTel9.Text = "2" Then
            lb1a1.Text = ""
            lb1a2.Text = "    5 +   5     =    10  "
            lb1a3.Text = "65 + 15     =    80"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel9.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "    3 +   7     =    10  "
            lb2a3.Text = "43 + 37     =    80"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel9.Text = "4" Then

            lb3a1.Text = ""
            lb3a2.Text = "    8 +   2     =    10  "
            lb3a3.Text = "38 + 32     =    70"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel9.Text = "5" Then

            lb4a1.Text = ""
            lb4a2.Text = "    6 +   4     =    10  "
            lb4a3.Text = "16 + 74     =    90"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel9.Text = "6" Then

            lb5a1.Text = ""
            lb5a2.Text = "    7 +   3     =    10  "
            lb5a3.Text = "37 + 33     =    70"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel9.Text = "7" Then

            lb6a1.Text = ""
            lb6a2.Text = "    8 +   2     =    10  "
            lb6a3.Text = "58 + 22     =    80"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel9.Text = "8" Then

            lb7a1.Text = ""
            lb7a2.Text = "    3 +   7     =    10    "
            lb7a3.Text = "83 + 17     =    100"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel9.Text = "9" Then

            lb8a1.Text = ""
            lb8a2.Text = "    6 +   4     =    10  "
            lb8a3.Text = "26 + 54     =    80"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel9.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "    4 +   6     =    10    "
            lb9a3.Text = "84 + 16     =    100"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel9.Text = "11" Then
            ' Marked "11+" so row 10 is filled on this tick only.
            lbTel9.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "    5 +   5     =    10  "
            lb10a3.Text = "65 + 25     =    90"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel9.Text = "12" Then

            lb1a1.Text = ""
            lb1a2.Text = "    4 +   6     =    10    "
            lb1a3.Text = "14 + 86     =    100"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel9.Text = "13" Then

            lb2a1.Text = ""
            lb2a2.Text = "    7 +   3     =    10    "
            lb2a3.Text = "77 + 23     =    100"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel9.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "    4 +   6     =    10    "
            lb3a3.Text = "64 + 36     =    100"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel9.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "    5 +   5     =    10  "
            lb4a3.Text = "15 + 25     =    40"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel9.Text = "16" Then

            lb5a1.Text = ""
            lb5a2.Text = "    7 +   3     =    10  "
            lb5a3.Text = "27 + 33     =    60"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel9.Text = "17" Then

            lb6a1.Text = ""
            lb6a2.Text = "    2 +   8     =    10  "
            lb6a3.Text = "72 + 18     =    90"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel9.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "    1 +   9     =    10  "
            lb7a3.Text = "51 + 39     =    90"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel9.Text = "19" Then

            lb8a1.Text = ""
            lb8a2.Text = "    6 +   4     =    10  "
            lb8a3.Text = "56 + 34     =    90"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel9.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "    3 +   7     =    10    "
            lb9a3.Text = "13 + 87     =    100"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel9.Text = "21" Then
            ' Marked "21+" for the same one-tick reason as "11".
            lbTel9.Text = "21+"
            lb10a1.Text = ""
            lb10a2.Text = "    9 +   1     =    10  "
            lb10a3.Text = "29 + 61     =    90"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel9.Text = "22" Then

            lb1a1.Text = ""
            lb1a2.Text = "    6 +   4     =    10  "
            lb1a3.Text = "36 + 24     =    60"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel9.Text = "23" Then

            lb2a1.Text = ""
            lb2a2.Text = "    2 +   8     =    10  "
            lb2a3.Text = "12 + 58     =    70"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel9.Text = "24" Then

            lb3a1.Text = ""
            lb3a2.Text = "    4 +   6     =    10  "
            lb3a3.Text = "44 + 46     =    90"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel9.Text = "25" Then

            lb4a1.Text = ""
            lb4a2.Text = "    6 +   4     =    10  "
            lb4a3.Text = "26 + 24     =    50"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel9.Text = "26" Then

            lb5a1.Text = ""
            lb5a2.Text = "    8 +   2     =    10  "
            lb5a3.Text = "28 + 22     =    50"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel9.Text = "27" Then

            lb6a1.Text = ""
            lb6a2.Text = "    2 +   8     =    10    "
            lb6a3.Text = "82 + 18     =    100"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel9.Text = "28" Then

            lb7a1.Text = ""
            lb7a2.Text = "    6 +   4     =    10  "
            lb7a3.Text = "36 + 44     =    80"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel9.Text = "29" Then

            lb8a1.Text = ""
            lb8a2.Text = "    7 +   3     =    10  "
            lb8a3.Text = "17 + 23     =    40"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel9.Text = "30" Then

            lb9a1.Text = ""
            lb9a2.Text = "    2 +   8     =    10  "
            lb9a3.Text = "62 + 28     =    90"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel9.Text = "31" Then
            ' Marked "31+" for the same one-tick reason as "11".
            lbTel9.Text = "31+"
            lb10a1.Text = ""
            lb10a2.Text = "    2 +   8     =    10  "
            lb10a3.Text = "42 + 28     =    70"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel9.Text = "32" Then

            lb1a1.Text = ""
            lb1a2.Text = "    6 +   4     =    10  "
            lb1a3.Text = "26 + 34     =    60"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel9.Text = "33" Then

            lb2a1.Text = ""
            lb2a2.Text = "    5 +   5     =    10  "
            lb2a3.Text = "35 + 35     =    70"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel9.Text = "34" Then

            lb3a1.Text = ""
            lb3a2.Text = "    3 +   7     =    10  "
            lb3a3.Text = "53 + 27     =    80"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel9.Text = "35" Then

            lb4a1.Text = ""
            lb4a2.Text = "    5 +   5     =    10  "
            lb4a3.Text = "45 + 45     =    90"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel9.Text = "36" Then

            lb5a1.Text = ""
            lb5a2.Text = "    5 +   5     =    10  "
            lb5a3.Text = "25 + 25     =    50"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel9.Text = "37" Then

            lb6a1.Text = ""
            lb6a2.Text = "    5 +   5     =    10  "
            lb6a3.Text = "35 + 35     =    70"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel9.Text = "38" Then

            lb7a1.Text = ""
            lb7a2.Text = "    5 +   5     =    10  "
            lb7a3.Text = "15 + 15     =    30"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel9.Text = "39" Then

            lb8a1.Text = ""
            lb8a2.Text = "    1 +   9     =    10  "
            lb8a3.Text = "51 + 19     =    70"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel9.Text = "40" Then

            lb9a1.Text = ""
            lb9a2.Text = "    2 +   8     =    10    "
            lb9a3.Text = "22 + 78     =    100"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel9.Text = "41" Then

            lb10a1.Text = ""
            lb10a2.Text = "    7 +   3     =    10  "
            lb10a3.Text = "87 + 13     =    100"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True
            'tel10
        End If
        '******************************************************************************************************************************
        '******************************************************************************************************************************

        If lbTel10.Text = "2" Then

            ' In lesson 10, counter n from 2 to 41 writes the completed sum with its result into
            ' row ((n - 2) mod 10) + 1 and colours that row Aqua and Red. For example, "2" puts
            ' "40 + 5 = 45" in lb1a. vb0 is set to the result of the sum that the next value
            ' writes. Here it is "54", the result of 50 + 4 at "3". vb0 is what the wrong-answer
            ' check above reveals. "11", "21" and "31" get a "+" marker, as in lesson 9.
            lb1a.Text = "40 + 5   =   45"
            vb0.Text = "54"

            lb1a.BackColor = Color.Aqua
            lb1a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "3" Then

            lb2a.Text = "50 + 4   =   54"
            vb0.Text = "45"

            lb2a.BackColor = Color.Aqua
            lb2a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "4" Then

            lb3a.Text = "5 + 40   =   45"
            vb0.Text = "54"

            lb3a.BackColor = Color.Aqua
            lb3a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "5" Then

            lb4a.Text = "4 + 50   =   54"
            vb0.Text = "45"

            lb4a.BackColor = Color.Aqua
            lb4a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "6" Then

            lb5a.Text = "25 + 20   =   45"
            vb0.Text = "54"

            lb5a.BackColor = Color.Aqua
            lb5a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "7" Then

            lb6a.Text = "24 + 30  =   54"
            vb0.Text = "56"

            lb6a.BackColor = Color.Aqua
            lb6a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "8" Then

            lb7a.Text = "50 + 6   =   56"
            vb0.Text = "65"

            lb7a.BackColor = Color.Aqua
            lb7a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "9" Then

            lb8a.Text = "60 + 5   =   65"
            vb0.Text = "56"

            lb8a.BackColor = Color.Aqua
            lb8a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "10" Then

            lb9a.Text = "6 + 50   =   56"
            vb0.Text = "65"

            lb9a.BackColor = Color.Aqua
            lb9a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "11" Then
            ' Marked "11+" so this row is written on one tick only.
            lbTel10.Text = "11+"
            lb10a.Text = "5 + 60   =   65"
            vb0.Text = "56"

            lb10a.BackColor = Color.Aqua
            lb10a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "12" Then

            lb1a.Text = "26 + 30   =   56"
            vb0.Text = "65"

            lb1a.BackColor = Color.Aqua
            lb1a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "13" Then

            lb2a.Text = "35 + 30   =   65"
            vb0.Text = "45"

            lb2a.BackColor = Color.Aqua
            lb2a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "14" Then

            lb3a.Text = "30 + 15   =   45"
            vb0.Text = "54"

            lb3a.BackColor = Color.Aqua
            lb3a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "15" Then

            lb4a.Text = "20 + 34   =   54"
            vb0.Text = "45"

            lb4a.BackColor = Color.Aqua
            lb4a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "16" Then

            lb5a.Text = "43 + 2   =   45"
            vb0.Text = "54"

            lb5a.BackColor = Color.Aqua
            lb5a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "17" Then

            lb6a.Text = "51 + 3  =   54"
            vb0.Text = "45"

            lb6a.BackColor = Color.Aqua
            lb6a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "18" Then

            lb7a.Text = "3 + 42   =   45"
            vb0.Text = "54"

            lb7a.BackColor = Color.Aqua
            lb7a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "19" Then

            lb8a.Text = "2 + 52   =   54"
            vb0.Text = "56"

            lb8a.BackColor = Color.Aqua
            lb8a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "20" Then

            lb9a.Text = "20 + 36   =   56"
            vb0.Text = "65"

            lb9a.BackColor = Color.Aqua
            lb9a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "21" Then
            ' Marked "21+" so this row is written on one tick only.
            lbTel10.Text = "21+"
            lb10a.Text = "40 + 25   =   65"
            vb0.Text = "56"

            lb10a.BackColor = Color.Aqua
            lb10a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "22" Then

            lb1a.Text = "52 + 4   =   56"
            vb0.Text = "56"

            lb1a.BackColor = Color.Aqua
            lb1a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "23" Then

            lb2a.Text = "40 + 16   =   56"
            vb0.Text = "56"

            lb2a.BackColor = Color.Aqua
            lb2a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "24" Then

            lb3a.Text = "3 + 53   =   56"
            vb0.Text = "65"

            lb3a.BackColor = Color.Aqua
            lb3a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "25" Then

            lb4a.Text = "38 + 27   =   65"
            vb0.Text = "45"

            lb4a.BackColor = Color.Aqua
            lb4a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "26" Then

            lb5a.Text = "23 + 22   =   45"
            vb0.Text = "54"

            lb5a.BackColor = Color.Aqua
            lb5a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "27" Then

            lb6a.Text = "22 + 32  =   54"
            vb0.Text = "45"

            lb6a.BackColor = Color.Aqua
            lb6a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "28" Then

            lb7a.Text = "38 + 7   =   45"
            vb0.Text = "54"

            lb7a.BackColor = Color.Aqua
            lb7a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "29" Then

            lb8a.Text = "46 + 8   =   54"
            vb0.Text = "45"

            lb8a.BackColor = Color.Aqua
            lb8a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "30" Then

            lb9a.Text = "9 + 36   =   45"
            vb0.Text = "54"

            lb9a.BackColor = Color.Aqua
            lb9a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "31" Then
            ' Marked "31+" so this row is written on one tick only.
            lbTel10.Text = "31+"
            lb10a.Text = "6 + 48   =   54"
            vb0.Text = "56"

            lb10a.BackColor = Color.Aqua
            lb10a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "32" Then

            lb1a.Text = "24 + 32   =   56"
            vb0.Text = "65"

            lb1a.BackColor = Color.Aqua
            lb1a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "33" Then

            lb2a.Text = "23 + 42   =   65"
            vb0.Text = "56"

            lb2a.BackColor = Color.Aqua
            lb2a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "34" Then

            lb3a.Text = "48 + 8   =   56"
            vb0.Text = "65"

            lb3a.BackColor = Color.Aqua
            lb3a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "35" Then

            lb4a.Text = "58 + 7   =   65"
            vb0.Text = "56"

            lb4a.BackColor = Color.Aqua
            lb4a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "36" Then

            lb5a.Text = "9 + 47   =   56"
            vb0.Text = "65"

            lb5a.BackColor = Color.Aqua
            lb5a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "37" Then

            lb6a.Text = "9 + 56  =   65"
            vb0.Text = "45"

            lb6a.BackColor = Color.Aqua
            lb6a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "38" Then

            lb7a.Text = "27 + 18   =   45"
            vb0.Text = "54"

            lb7a.BackColor = Color.Aqua
            lb7a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "39" Then

            lb8a.Text = "35 + 19   =   54"
            vb0.Text = "54"

            lb8a.BackColor = Color.Aqua
            lb8a.ForeColor = Color.Red

        ElseIf lbTel10.Text = "40" Then

            lb9a.Text = "28 + 26   =   54"
            vb0.Text = "56"

            lb9a.BackColor = Color.Aqua
            lb9a.ForeColor = Color.Red
        ElseIf lbTel10.Text = "41" Then

            lb10a.Text = "27 + 29   =   56"
            vb0.Text = "45"

            lb10a.BackColor = Color.Aqua
            lb10a.ForeColor = Color.Red
        End If

    End Sub
    '#############################################################

End Class
