Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does all its work by polling, and nothing here stops the timer. Every block below is
    ''' re-evaluated on each tick, so a block whose condition stays true keeps rewriting the same
    ''' values until some handler changes the counter or marker it tests. Blocks that must act only
    ''' once hide their marker or rewrite their counter to a value no branch matches. The blocks run
    ''' top to bottom in a fixed order (reset, setup, sound, flag handling, praise, errors, hints,
    ''' progress lists, final step), and later blocks read state that earlier blocks changed on the
    ''' same tick.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' The layout is forced on each tick, so anything that moves these panels or lists
        ' elsewhere is undone within one interval. evaluatiepanel, webpanel, naampanel and
        ' auteurspanel are pinned to fixed corners, and visibility, set further down, decides
        ' which of them the user sees.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' The three evaluation lists share x = 599 and are stacked by their y and height. lbEv1
        ' starts at y 2 and is 300 high, so it ends at 2 + 300 = 302, which is where lbEv2 begins.
        ' lbEv2 is 127 high, so it reaches 302 + 127 = 429, and lbEv3 starts at 423 with a height
        ' of 175.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)
        ' Panel2 sits at the same point (10, 30) as evaluatiepanel, so the two overlap. Only their
        ' Visible flags, set in the reset and in the setup for exercises 5 and 6, keep them from
        ' covering each other.
        Panel2.Location = New Point(10, 30)
        '******************************************************
        'Te beginnen met display van NAAM invoer
        '******************************************************
        If tbNaam.Text = "" Then   'geen naam door gebruiker
            ' Because this check runs on each tick, focus returns to the name box until the user
            ' has typed something. The greetings built below concatenate tbNaam.Text, so they use
            ' whatever the box holds at the moment the exercise is set up.
            tbNaam.Focus()
        End If
        '*********************************
        'Garantie opgeven van 1+ score Telbox stoppen : 10-02
        'Hier wordt fout geklikt boven 1
        '*********************************
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" _
        Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" Or lbTel9.Text = "1+" Then
            ' This is the common reset for all nine exercises. It fires when any counter holds
            ' "1+" and runs on the same tick as, and just before, the setup chain below. That
            ' order lets the setup reopen only the panels and texts its own exercise needs; if the
            ' setup ran first, this block would wipe it. raad3 gets a generic error line here, and
            ' exercises 5 and 6 replace it with a more specific one.
            raad3.Text = "Fout, " & tbNaam.Text & " !      Probeer opnieuw."
            ' This puts the sound switch into the state where aan is visible. The sound block
            ' below plays clips only while aan.Visible is True, so each new exercise starts with
            ' sound on.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            ' All exercise panels and titles are hidden so that none is left over from the
            ' exercise before. The setup chain then shows Panel1, Panel1a, Panel2 or Panel3 with
            ' its sub-panel, depending on the exercise.
            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            Panel3a.Visible = False
            Panel3b.Visible = False
            Panel3c.Visible = False
            Panel1a.Visible = False
            Panel2.Visible = False
            mnInfo.Visible = False
            titel.Visible = False
            KlikX.Visible = False
            vb.Visible = False
            ' The click pad is shown by default. Exercises 1 to 4 use it, and the setup branches
            ' for exercises 5 to 9 hide it again.
            Klik.Visible = True
            lbKlik.Visible = True
            ' The pad captions are restored to the digits 0 to 10 plus "x" and ":". Exercise 3
            ' relabels them with candidate dividends and exercise 4 puts "+" on klik10, so without
            ' this the next exercise would inherit those captions.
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
            klik10.Text = "10"
            klik11.Text = "x"
            klik12.Text = ":"
            ' The progress chains further down paint the current row of lb1 to lb20 Aqua with a
            ' Red foreground. The reset restores LemonChiffon here and Blue a little further on,
            ' so a new exercise starts with an unmarked list.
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

            ' The entry boxes of the a, b and d panels get their LightYellow background back here.
            deler1a.BackColor = Color.LightYellow
            deler2a.BackColor = Color.LightYellow
            deler3a.BackColor = Color.LightYellow
            deler4a.BackColor = Color.LightYellow
            quot1a.BackColor = Color.LightYellow
            quot2a.BackColor = Color.LightYellow
            quot3a.BackColor = Color.LightYellow
            quot4a.BackColor = Color.LightYellow
            fac1a1.BackColor = Color.LightYellow
            fac2a1.BackColor = Color.LightYellow
            fac3a1.BackColor = Color.LightYellow
            fac4a1.BackColor = Color.LightYellow
            fac1a2.BackColor = Color.LightYellow
            fac2a2.BackColor = Color.LightYellow
            fac3a2.BackColor = Color.LightYellow
            fac4a2.BackColor = Color.LightYellow

            deler1b.BackColor = Color.LightYellow
            deler2b.BackColor = Color.LightYellow
            deler3b.BackColor = Color.LightYellow
            deler4b.BackColor = Color.LightYellow
            quot1b.BackColor = Color.LightYellow
            quot2b.BackColor = Color.LightYellow
            quot3b.BackColor = Color.LightYellow
            quot4b.BackColor = Color.LightYellow
            fac1b1.BackColor = Color.LightYellow
            fac2b1.BackColor = Color.LightYellow
            fac3b1.BackColor = Color.LightYellow
            fac4b1.BackColor = Color.LightYellow
            fac1b2.BackColor = Color.LightYellow
            fac2b2.BackColor = Color.LightYellow
            fac3b2.BackColor = Color.LightYellow
            fac4b2.BackColor = Color.LightYellow

            deeltal2d.BackColor = Color.LightYellow
            deeltal3d.BackColor = Color.LightYellow
            deeltal4d.BackColor = Color.LightYellow
            deler2d.BackColor = Color.LightYellow
            deler3d.BackColor = Color.LightYellow
            deler4d.BackColor = Color.LightYellow
            quot1d.BackColor = Color.LightYellow
            quot2d.BackColor = Color.LightYellow
            quot3d.BackColor = Color.LightYellow
            quot4d.BackColor = Color.LightYellow


            ' This restores the default foreground of the twenty list rows, which the progress
            ' chains switch to Red.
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

            ' These are the pair rows that exercises 5 and 6 reveal one at a time as matches are
            ' found. They are hidden here and their texts are cleared below, so the next round
            ' starts empty.
            lb1a1.Visible = False
            lb1a2.Visible = False
            lb2a1.Visible = False
            lb2a2.Visible = False
            lb3a1.Visible = False
            lb3a2.Visible = False
            lb4a1.Visible = False
            lb4a2.Visible = False
            lb5a1.Visible = False
            lb5a2.Visible = False
            lb6a1.Visible = False
            lb6a2.Visible = False
            lb7a1.Visible = False
            lb7a2.Visible = False
            lb8a1.Visible = False
            lb8a2.Visible = False
            lb9a1.Visible = False
            lb9a2.Visible = False
            lb10a1.Visible = False
            lb10a2.Visible = False
            lb11a1.Visible = False
            lb11a2.Visible = False
            lb12a1.Visible = False
            lb12a2.Visible = False


            ' This clears the texts of the list rows and pair rows. lb1 is not in this list, but
            ' exercises 1 to 4 write a new prompt into lb1 in the setup chain on the same tick.
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""
            lb11a.Text = ""
            lb12a.Text = ""

            lb1a1.Text = ""
            lb1a2.Text = ""
            lb2a1.Text = ""
            lb2a2.Text = ""
            lb3a1.Text = ""
            lb3a2.Text = ""
            lb4a1.Text = ""
            lb4a2.Text = ""
            lb5a1.Text = ""
            lb5a2.Text = ""
            lb6a1.Text = ""
            lb6a2.Text = ""
            lb7a1.Text = ""
            lb7a2.Text = ""
            lb8a1.Text = ""
            lb8a2.Text = ""
            lb9a1.Text = ""
            lb9a2.Text = ""
            lb10a1.Text = ""
            lb10a2.Text = ""
            lb11a1.Text = ""
            lb11a2.Text = ""
            lb12a1.Text = ""
            lb12a2.Text = ""
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
            lb11.Text = ""
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
            lb17.Text = ""
            lb18.Text = ""
            lb19.Text = ""
            lb20.Text = ""

            ' This clears all entries of the a panel (dividends, divisors, quotients, factors,
            ' products and help texts). The setup for exercise 7 then pre-fills only the first
            ' row.
            t0.Text = ""
            e0.Text = ""
            deeltal2a.Text = ""
            deeltal3a.Text = ""
            deeltal4a.Text = ""
            deler2a.Text = ""
            deler3a.Text = ""
            deler4a.Text = ""
            quot1a.Text = ""
            quot2a.Text = ""
            quot3a.Text = ""
            quot4a.Text = ""
            fac1a1.Text = ""
            fac2a1.Text = ""
            fac3a1.Text = ""
            fac4a1.Text = ""
            fac1a2.Text = ""
            fac2a2.Text = ""
            fac3a2.Text = ""
            fac4a2.Text = ""

            prod1a.Text = ""
            prod2a.Text = ""
            prod3a.Text = ""
            prod4a.Text = ""
            hulp1a.Text = ""
            hulp2a.Text = ""
            hulp3a.Text = ""
            hulp4a.Text = ""


            ' This does the same clearing for the b panel, which exercise 8 uses.
            deeltal2b.Text = ""
            deeltal3b.Text = ""
            deeltal4b.Text = ""
            deler2b.Text = ""
            deler3b.Text = ""
            deler4b.Text = ""
            quot1b.Text = ""
            quot2b.Text = ""
            quot3b.Text = ""
            quot4b.Text = ""
            fac1b1.Text = ""
            fac2b1.Text = ""
            fac3b1.Text = ""
            fac4b1.Text = ""
            fac1b2.Text = ""
            fac2b2.Text = ""
            fac3b2.Text = ""
            fac4b2.Text = ""
            prod1b.Text = ""
            prod02b.Text = ""
            prod3b.Text = ""
            prod4b.Text = ""
            Panel45.Text = ""


            hulp1b.Text = ""
            hulp2b.Text = ""
            hulp4b.Text = ""
            ' This clears the d fields that exercise 9 uses. The setup for exercise 9 fills
            ' deeltal1d and deler1d again.
            deeltal2d.Text = ""
            deeltal3d.Text = ""
            deeltal4d.Text = ""
            deler2d.Text = ""
            deler3d.Text = ""
            deler4d.Text = ""
            quot1d.Text = ""
            quot2d.Text = ""
            quot3d.Text = ""
            quot4d.Text = ""
            ' All right and wrong marks are hidden. The praise and error chains further down
            ' decide what to do from these Visible flags, so a mark left over from an earlier
            ' exercise would otherwise start a timer or print a message on this very tick.
            fout1.Visible = False
            fout1a.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False
            fout1d.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False
            goed1c.Visible = False
            goed2c.Visible = False
            goed3c.Visible = False
            goed1d.Visible = False
            goed2d.Visible = False
            goed3d.Visible = False
            ' Only the prompt line raad0 stays visible. The praise lines raad1 and raad2 and the
            ' error line raad3 are shown by the flag handling and the praise chain later on.
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' The score labels and the form fields Goed, Fout, Totaal and op are both set to zero,
            ' so the label and the field agree at the start of a new exercise. The labels are
            ' later refreshed from GoedScore, FoutScore, TotaalScore and OpScore.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' The evaluation panel and the three face pictures are hidden, so the result view from
            ' a finished exercise does not cover the new one.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If
        '******************
        'Start-vervolmaking
        '******************
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            ' raad0 is the prompt, raad1 and raad2 are the two praise lines, and raad3 is the
            ' error line. Each is built by concatenating the name typed in tbNaam.
            raad0.Text = tbNaam.Text & ", 13 deeltallen voor 48 oefeningen."
            raad1.Text = "Juist, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Goed, " & tbNaam.Text & " !  Lees wat je nu ziet."
            ' mnInfo is made visible in this branch only. The reset hides it for every other
            ' exercise.
            Panel1.Visible = True
            mnInfo.Visible = True
            ' This is the first prompt of exercise 1. The lbTel1 progress chain overwrites lb1
            ' with the full solved line when lbTel1 reaches "2".
            lb1.Text = "6 : 1"
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            Panel1.Visible = True
            raad0.Text = tbNaam.Text & ", klik op de juiste deler."
            raad1.Text = "Knap, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Mooi, " & tbNaam.Text & " !  Lees wat je nu ziet."
            ' Exercise 2 asks for the divisor, so the pad keeps the digit captions that the reset
            ' restored.
            lb1.Text = "6 : ? = 6"
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            Panel1.Visible = True
            raad0.Text = tbNaam.Text & ", klik op het juiste deeltal."
            raad1.Text = "Bravo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Prima, " & tbNaam.Text & " !  Lees wat je nu ziet."
            ' Exercise 3 asks for the dividend, so the pad captions are replaced below by the
            ' thirteen candidate dividends 4 to 40.
            lb1.Text = "? : 1 = 6"
            ' These captions stay until a later reset puts the digits back. Any handler that reads
            ' a pad caption as the chosen answer therefore gets these numbers while exercise 3 is
            ' running.
            Klik0.Text = "4"
            Klik1.Text = "6"
            Klik2.Text = "8"
            Klik3.Text = "9"
            Klik4.Text = "10"
            Klik5.Text = "12"
            Klik6.Text = "16"
            Klik7.Text = "18"
            Klik8.Text = "20"
            Klik9.Text = "24"
            klik10.Text = "30"
            klik11.Text = "36"
            klik12.Text = "40"
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            Panel1.Visible = True
            ' In exercise 4 the dividend is built in two steps, so Panel1a is shown next to Panel1
            ' and the pad gets digits 0 to 9 plus "+", "x" and ":".
            raad0.Text = "Vorm het juiste deeltal in twee keer, " & tbNaam.Text & "."
            raad1.Text = "Goed zo, " & tbNaam.Text & " ! Je bent goed bezig."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            Panel1a.Visible = True
            lb1.Text = "? : 2 = 6"
            ' These lines repeat the digit captions that the reset already set, and they also
            ' replace "10" on klik10 with "+".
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
            klik10.Text = "+"
            klik11.Text = "x"
            klik12.Text = ":"
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            ' Exercises 5 and 6 use Panel2 and hide the click pad; the choices are the sixteen
            ' labels lb1b to lb16b. raad3 is given a specific hint here, which replaces the
            ' generic error line set by the reset on the same tick.
            Panel2.Visible = True
            info1.Text = tbNaam.Text & ", klik op de passende oefening."
            info2.Text = "Voorbeeld :   bij  7 x 4  past  28 : 7, want                 ik  kan 7 keer 4 uitdelen. "
            raad0.Text = "Welke oefeningen passen bij elkaar, " & tbNaam.Text & " ?"
            raad1.Text = "Proficiat, , " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " & tbNaam.Text & " !   De passende oefening begint met de deler."
            ' vb holds an example that is shown only when fout1c is visible, in the error chain
            ' further down.
            vb.Text = "Voorbeeld : Bij 28 : 7 is 7 de deler, dus 7 x ..."
            lbKlik.Visible = False
            Klik.Visible = False
            ' The prompt lb1a is the division 6 : 1, and the matching multiplication starts with
            ' the divisor, so it is lb5b "1 x 6". When lbTel5 reaches "2", the pair-row chain
            ' below clears exactly lb5b and reveals the first pair row.
            lb1a.Text = "6 : 1"
            lb1b.Text = "8 x 3"
            lb2b.Text = "4 x 4"
            lb3b.Text = "4 x 6"
            lb4b.Text = "2 x 6"
            lb5b.Text = "1 x 6"
            lb6b.Text = "6 x 4"
            lb7b.Text = "3 x 2"
            lb8b.Text = "3 x 3"
            lb9b.Text = "4 x 3"
            lb10b.Text = "2 x 3"
            lb11b.Text = "6 x 1"
            lb12b.Text = "2 x 2"
            lb13b.Text = "6 x 2"
            lb14b.Text = "6 x 6"
            lb15b.Text = "3 x 4"
            lb16b.Text = "3 x 8"

        ElseIf lbTel6.Text = "1+" Then
            ' Exercise 6 mirrors exercise 5: the prompt is a multiplication and the choices are
            ' divisions. The match divides by the first factor, so for "1 x 6" it is lb5b "  6 :
            ' 1", which the lbTel6 chain clears at "2".
            lbTel6.Text = "1"
            Panel2.Visible = True
            info1.Text = tbNaam.Text & ", klik op de passende oefening."
            info2.Text = "Voorbeeld :   bij  7 x 4  past  28 : 7, want                 ik  kan 7 keer 4 uitdelen. "
            raad0.Text = "Welke oefeningen passen bij elkaar, " & tbNaam.Text & " ?"
            raad1.Text = "Flink zo, , " & tbNaam.Text & " ! Lees wat je nu ziet."
            raad2.Text = "Zeer goed, , " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " & tbNaam.Text & " !   De passende oefening heeft de eerste factor als deler."
            vb.Text = "Voorbeeld : Bij 7 x 4 is 7 de eerste factor, dus   : 7"
            lbKlik.Visible = False
            Klik.Visible = False
            lb1a.Text = "1 x 6"
            lb1b.Text = "24 : 8"
            lb2b.Text = "16 : 4"
            lb3b.Text = "24 : 4"
            lb4b.Text = "12 : 2"
            ' Leading spaces pad the one-digit dividends so that they line up with the two-digit
            ' ones on the choice labels.
            lb5b.Text = "  6 : 1"
            lb6b.Text = "24 : 6"
            lb7b.Text = "  6 : 3"
            lb8b.Text = "  9 : 3"
            lb9b.Text = "12 : 4"
            lb10b.Text = "  6 : 2"
            lb11b.Text = "  6 : 6"
            lb12b.Text = "  4 : 2"
            lb13b.Text = "12 : 6"
            lb14b.Text = "36 : 6"
            lb15b.Text = "12 : 3"
            lb16b.Text = "24 : 3"

        ElseIf lbTel7.Text = "1+" Then
            ' Exercise 7 types answers into Panel3a. The first row is pre-filled with dividend 10,
            ' divisor 1 and product 10, and focus goes to quot1a so the quotient can be typed
            ' straight away.
            lbTel7.Text = "1"
            Panel3.Visible = True
            Panel3a.Visible = True
            titel.Visible = True
            raad0.Text = "Tik in bij de knipperende cursor, " & tbNaam.Text & " ?"
            raad1.Text = "Uitstekend, " & tbNaam.Text & " !   Je bent goed bezig"
            raad2.Text = "Schitterend, " & tbNaam.Text & " !   Doe zo voort."

            lbKlik.Visible = False
            Klik.Visible = False
            quot1a.Focus()
            deeltal1a.Text = "10"
            deler1a.Text = "1"
            prod1a.Text = "10"

        ElseIf lbTel8.Text = "1+" Then
            ' Exercise 8 is the same as exercise 7 but on Panel3b, with the b fields pre-filled
            ' and focus on quot1b.
            lbTel8.Text = "1"
            Panel3.Visible = True
            Panel3b.Visible = True
            titel.Visible = True
            raad0.Text = "Tik in bij de knipperende cursor, " & tbNaam.Text & " ?"
            raad1.Text = "Fantastisch, " & tbNaam.Text & " !   Je bent goed bezig"
            raad2.Text = "Formidabel, " & tbNaam.Text & " !   Doe zo voort."
            lbKlik.Visible = False
            Klik.Visible = False
            quot1b.Focus()
            deeltal1b.Text = "10"
            deler1b.Text = "1"
            prod1b.Text = "10"

        ElseIf lbTel9.Text = "1+" Then
            ' Exercise 9 shows Panel3c but fills the d fields and focuses quot1d. Unlike exercises
            ' 7 and 8, it pre-fills no product.
            lbTel9.Text = "1"
            Panel3.Visible = True
            Panel3c.Visible = True
            raad0.Text = "Tik in bij de knipperende cursor, " & tbNaam.Text & " ?"
            raad1.Text = "Geweldig, " & tbNaam.Text & " !   Je bent goed bezig"
            raad2.Text = "Magnifiek, " & tbNaam.Text & " !   Doe zo voort."
            titel.Visible = True

            lbKlik.Visible = False
            Klik.Visible = False
            quot1d.Focus()
            deeltal1d.Text = "10"
            deler1d.Text = "1"
        End If

        '																	*******************	
        '	**************************************************************************	*SCHAKEL: *
        '	*SCHAKEL STEEDS GELUID IN VOOR GOED- EN FOUT-FLITSEN ENZ.	*KLANK  AAN/UIT	*
        '																	*******************
        If goedx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If
        '/////////////////////////////////////////////////////////////////////
        '////	*Maak ruimte voor goed antwoord          ////
        '	' *********************************
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False
            fout1d.Visible = False
            hulp4a.Visible = False
            hulp4b.Visible = False
            tb0.Focus()
            ' *********************************
            hulp1a.Text = ""
            hulp2a.Text = ""
            hulp4a.Text = ""
            hulp1b.Text = ""
            hulp2b.Text = ""
            hulp4b.Text = ""
            ' The labels are refreshed from GoedScore, TotaalScore and OpScore, and each
            ' Integer-like result is turned into text with CType. Because goedx was hidden first,
            ' these calls happen once per time goedx is shown, not on every tick.
            lbGoed.Text = CType(GoedScore(), String)
            lbTot.Text = CType(TotaalScore(), String)
            lbOp.Text = CType(OpScore(), String)

            '' *********************************
            ElseIf foutx.Visible = True Then
                raad3.Visible = True
                foutx.Visible = False
                goed1.Visible = False
                goed2.Visible = False
                goed3.Visible = False
                goed1a.Visible = False
                goed2a.Visible = False
                goed3a.Visible = False
                goed1b.Visible = False
                goed2b.Visible = False
                goed3b.Visible = False
                goed1c.Visible = False
                goed2c.Visible = False
                goed3c.Visible = False
                goed1d.Visible = False
                goed2d.Visible = False
                goed3d.Visible = False

                raad1.Visible = False
                raad2.Visible = False
                lbFout.Text = CType(FoutScore(), String)
                lbTot.Text = CType(TotaalScore(), String)
                lbOp.Text = CType(OpScore(), String)
            End If
        '///////////////////////////////////////////////
        '																*********************
        '	************************************************************	*raadA verwittiging	*
        '																*********************
        If goed1.Visible And lbTel4.Text <> 0 Or goed1.Visible And lbTel7.Text <> 0 _
        Or goed1.Visible And lbTel8.Text <> 0 Or goed1.Visible And lbTel9.Text <> 0 = True Then  'goedscore1 in delen stap 1-4
            ' This is the praise chain, and the first true branch wins. In the condition, And
            ' binds tighter than Or, so each "goed1 And counter" pair is tested on its own. goed1
            ' together with a nonzero counter for exercise 4, 7, 8 or 9 takes this branch and
            ' starts Timer1000. goed1 in exercise 1, 2 or 3 falls through to the next branch,
            ' which starts Timer3000.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            hulp3a.Visible = False
            KlikX.Visible = True
            Timer1000.Enabled = True
        ElseIf goed1.Visible = True Or goed1c.Visible = True Then
            ' A right answer marked by goed1 or goed1c shows the first praise line, hides the
            ' example vb and the d-panel help, and shows KlikX. It then starts Timer3000 instead
            ' of Timer1000.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            vb.Visible = False
            hulp3a.Visible = False
            KlikX.Visible = True
            Timer3000.Enabled = True
        ElseIf goed2.Visible = True Or goed2c.Visible = True Then
            ' goed2 or goed2c shows the second praise line instead of the first. The rest is the
            ' same as the goed1 branch.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            vb.Visible = False
            hulp3a.Visible = False
            KlikX.Visible = True
            Timer3000.Enabled = True
        ElseIf goed3.Visible = True Or goed3c.Visible = True Then
            ' goed3 or goed3c also shows the second praise line, and in addition hides hulp2a, the
            ' hint label of the a panel.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            hulp2a.Visible = False
            hulp3a.Visible = False
            vb.Visible = False
            KlikX.Visible = True
            Timer3000.Enabled = True
        ElseIf goed1a.Visible = True Or goed1b.Visible = True Or goed1d.Visible = True Then
            ' The typed-answer panels mark right steps with goed1a, goed1b and goed1d. These
            ' branches start Timer1000, like the first branch of this chain.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            hulp3a.Visible = False
            KlikX.Visible = True
            Timer1000.Enabled = True
        ElseIf goed2a.Visible = True Or goed2b.Visible = True Or goed2d.Visible = True Then
            ' goed2a, goed2b or goed2d shows the second praise line and starts Timer1000.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            hulp3a.Visible = False
            KlikX.Visible = True
            Timer1000.Enabled = True
        ElseIf goed3a.Visible = True Or goed3b.Visible = True Or goed3d.Visible = True Then
            ' goed3a, goed3b or goed3d shows the second praise line and starts Timer1000. Unlike
            ' the branches above it, this one leaves KlikX as it is.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            hulp3a.Visible = False
            Timer1000.Enabled = True
        ElseIf goed1c.Visible = True Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            vb.Visible = False
            Timer3000.Enabled = True
        ElseIf goed2c.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            vb.Visible = False
            Timer3000.Enabled = True


        End If

        ' *********************************
        '																*********************
        '	************************************************************	*raadA verwittiging	*
        '																*********************
        If fout1.Visible Then
            ' This is the generic error line for fout1. The next block overwrites it when fout1a,
            ' fout1b or fout1d is also visible.
            raad3.Text = "Fout, " & tbNaam.Text & " !   Probeer opnieuw."
        End If

        ' A wrong step on the a or b panel points to the brown box, and fout1 is hidden so its
        ' generic line does not return on later ticks. For the d panel, raad3 gets the plain
        ' try-again line.
        If fout1a.Visible = True Or fout1b.Visible = True Then
            fout1.Visible = False
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het bruine vak rechts bovenaan."
        ElseIf fout1d.Visible = True Then
            fout1.Visible = False
            raad3.Text = "Fout, " & tbNaam.Text & " !   Probeer opnieuw."
        End If

        ' *********************************
        If fout1a.Visible = True And lbTel7.Text = "221" Or fout1b.Visible = True And lbTel8.Text = "221" Then
            hulp2a.Text = "     9  =  3 x 3,     dus deler 3 invullen"
            hulp2b.Text = "     9  =  3 x 3,     dus deler 3 invullen"

            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar de bruine vakken  bovenaan."
        ElseIf fout1a.Visible = True And lbTel7.Text = "222" Or fout1b.Visible = True And lbTel8.Text = "222" Then
            hulp2a.Text = " Ik deelde 9 door     3,   dus  nu    3 keer 2."
            hulp2b.Text = " Ik deelde 9 door     3,   dus  nu    3 keer 2."

            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar de bruine vakken  bovenaan."
        ElseIf fout1a.Visible = True And lbTel7.Text = "241" Or fout1b.Visible = True And lbTel8.Text = "241" Then
            hulp2a.Text = "12 + 12   =   24 12     =     2 x 6 24     =     4 x ?"
            hulp2b.Text = "12 + 12   =   24 12     =     2 x 6 24     =     4 x ?"
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar de bruine vakken  bovenaan."
        ElseIf fout1a.Visible = True And lbTel7.Text = "311" Or fout1b.Visible = True And lbTel8.Text = "311" Then
            hulp2a.Text = "36    =     40 - 4 40    =    10 x 4 36    =      9 x ?"
            hulp2b.Text = "36    =     40 - 4 40    =    10 x 4 36    =      9 x ?"
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar de bruine vakken  bovenaan."
        ElseIf fout1a.Visible = True And lbTel7.Text = "331" Or fout1a.Visible = True And lbTel7.Text = "332" Or _
        fout1b.Visible = True And lbTel8.Text = "331" Or fout1b.Visible = True And lbTel8.Text = "332" Then
            hulp2a.Text = "  4   =   2 x 2,       9   =   3 x 3,   dus 2x3 en 2x3"
            hulp2b.Text = "  4   =   2 x 2,       9   =   3 x 3,   dus 2x3 en 2x3"
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar de bruine vakken  bovenaan."

        ElseIf fout1d.Visible = True And lbTel9.Text = "56" Then  'means 221 for d-deel
            ' The d panel has no hulp2 label, so its hints go into hulp3a, which is made visible
            ' here. The praise chain hides hulp3a again on the next right answer.
            hulp3a.Visible = True
            hulp3a.Text = "9  =  3 x 3, dus deler 3 invullen"  'same as before hulp2a
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het hulpvenster en probeer opnieuw."

        ElseIf fout1d.Visible = True And lbTel9.Text = "61" Then  'means 241 for d-deel
            hulp3a.Visible = True
            hulp3a.Text = "   12 + 12   =   24         12     =     2 x 6      24     =     4 x ?"
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het hulpvenster en probeer opnieuw."
        ElseIf fout1d.Visible = True And lbTel9.Text = "81" Then  'means 311 for d-deel
            hulp3a.Visible = True
            hulp3a.Text = "     36   =   40 - 4            40   =   10 x 4       36   =     9 x ?"
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het hulpvenster en probeer opnieuw."
        ElseIf fout1d.Visible = True And lbTel9.Text = "86" Or fout1d.Visible = True And lbTel9.Text = "90" Then  'means 331, 332 for d-deel
            hulp3a.Visible = True
            hulp3a.Text = " 4 = 2x2 en 9 = 3x3, dus  2x3   en   2x3"
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het hulpvenster en probeer opnieuw."
        ElseIf fout1c.Visible = True Then
            ' A wrong choice in exercise 5 or 6 reveals the example text that vb received during
            ' setup. The praise chain hides vb again after a right choice.
            vb.Visible = True

        End If


        '*******************************
        'Stap-3: test negen invulopdrachten
        'Opm: geschrapt vb=FOUT-QUOTIENT, prod=FOUTPRODUCT
        '******************************
        If lbTel1.Text = "2" Then
            ' This is the progress list of exercise 1. For the values "2" to "19" the row is the
            ' value minus one, so lbTel1 = "5" writes "6 : 2 = 3  6 = 2 x 3" into lb4 and paints
            ' it Aqua with a Red foreground. Since the chain runs on each tick, the same row is
            ' rewritten with identical text until the counter changes.
            lb1.Text = "    6 : 1 = 6     6 = 1 x 6"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel1.Text = "3" Then
            lb2.Text = "    6 : 6 = 1     6 = 6 x 1"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel1.Text = "4" Then
            lb3.Text = "    6 : 3 = 2     6 = 3 x 2"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel1.Text = "5" Then
            lb4.Text = "    6 : 2 = 3     6 = 2 x 3"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel1.Text = "6" Then
            lb5.Text = "  12 : 2 = 6   12 = 2 x 6"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel1.Text = "7" Then
            lb6.Text = "  12 : 6 = 2   12 = 6 x 2"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel1.Text = "8" Then
            lb7.Text = "  12 : 3 = 4   12 = 3 x 4"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel1.Text = "9" Then
            lb8.Text = "  12 : 4 = 3   12 = 4 x 3"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel1.Text = "10" Then
            lb9.Text = "  24 : 4 = 6   24 = 4 x 6"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel1.Text = "11" Then
            lb10.Text = "  24 : 6 = 4   24 = 6 x 4"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel1.Text = "12" Then
            lb11.Text = "  24 : 3 = 8   24 = 3 x 8"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel1.Text = "13" Then
            lb12.Text = "  24 : 8 = 3   24 = 8 x 3"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel1.Text = "14" Then
            lb13.Text = "    4 : 1 = 4     4 = 1 x 4"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel1.Text = "15" Then
            lb14.Text = "    4 : 4 = 1     4 = 4 x 1"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel1.Text = "16" Then
            lb15.Text = "    4 : 2 = 2     4 = 2 x 2"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel1.Text = "17" Then
            lb16.Text = "  16 : 2 = 8   16 = 2 x 8"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel1.Text = "18" Then
            lb17.Text = "  16 : 8 = 2   16 = 8 x 2"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel1.Text = "19" Then
            ' On "19" the last row lb18 is written and the counter jumps to "21". No branch here
            ' matches "20" or "21", so later ticks leave the list as it is until the counter is
            ' changed again.
            lbTel1.Text = "21"
            lb18.Text = "  16 : 4 = 4   16 = 4 x 4"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel1.Text = "22" Then
            ' This is the second round of the same eighteen rows, for dividends 8, 18, 30, 9 and
            ' 36. For the values "22" to "39" the row is the value minus 21, so "25" writes lb4
            ' with "8 : 2 = 4".
            lb1.Text = "    8 : 1 = 8     8 = 1 x 8"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel1.Text = "23" Then
            lb2.Text = "    8 : 8 = 1     8 = 8 x 1"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel1.Text = "24" Then
            lb3.Text = "    8 : 4 = 2     8 = 4 x 2"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel1.Text = "25" Then
            lb4.Text = "    8 : 2 = 4     8 = 2 x 4"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel1.Text = "26" Then
            lb5.Text = "  18 : 2 = 9   18 = 2 x 9"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel1.Text = "27" Then
            lb6.Text = "  18 : 9 = 2   18 = 9 x 2"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel1.Text = "28" Then
            lb7.Text = "  18 : 3 = 6   18 = 3 x 6"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel1.Text = "29" Then
            lb8.Text = "  18 : 6 = 3   18 = 6 x 3"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel1.Text = "30" Then
            lb9.Text = "  30 : 3 = 10   30 = 3 x 10"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel1.Text = "31" Then
            lb10.Text = "  30 : 10 = 3   30 = 10 x 3"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel1.Text = "32" Then
            lb11.Text = "  30 : 5 = 6   30 = 5 x 6"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel1.Text = "33" Then
            lb12.Text = "  30 : 6 = 5   30 = 6 x 5"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel1.Text = "34" Then
            lb13.Text = "    9 : 1 = 9     9 = 1 x 9"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel1.Text = "35" Then
            lb14.Text = "    9 : 9 = 1     9 = 9 x 1"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel1.Text = "36" Then
            lb15.Text = "    9 : 3 = 3     9 = 3 x 3"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel1.Text = "37" Then
            lb16.Text = "  36 : 9 = 4   36 = 9 x 4"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel1.Text = "38" Then
            lb17.Text = "  36 : 4 = 9   36 = 4 x 9"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel1.Text = "39" Then
            ' Like "19", the value "39" writes the last row and moves the counter to "41", a value
            ' this chain does not list.
            lbTel1.Text = "41"
            lb18.Text = "  36 : 6 = 6   36 = 6 x 6"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel1.Text = "42" Then
            ' This is the third round. For "42" to "52" the row is the value minus 41, so "44"
            ' writes lb3 with "10 : 5 = 2". The value "61" then writes lb12 with "40 : 8 = 5".
            lb1.Text = "  10 : 1 = 10   10 = 1 x 10"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel1.Text = "43" Then
            lb2.Text = "  10 : 10 = 1   10 = 10 x 1"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel1.Text = "44" Then
            lb3.Text = "  10 : 5 = 2   10 = 5 x 2"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel1.Text = "45" Then
            lb4.Text = "  10 : 2 = 5   10 = 2 x 5"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel1.Text = "46" Then
            lb5.Text = "  20 : 2 = 10   20 = 2 x 10"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel1.Text = "47" Then
            lb6.Text = "  20 : 10 = 2   20 = 10 x 2"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel1.Text = "48" Then
            lb7.Text = "  20 : 5 = 4   20 = 5 x 4"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel1.Text = "49" Then
            lb8.Text = "  20 : 4 = 5   20 = 4 x 5"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel1.Text = "50" Then
            lb9.Text = "  40 : 4 = 10   40 = 4 x 10"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel1.Text = "51" Then
            lb10.Text = "  40 : 10 = 4   40 = 10 x 4"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel1.Text = "52" Then
            lb11.Text = "  40 : 5 = 8   40 = 5 x 8"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel1.Text = "61" Then
            lb12.Text = "  40 : 8 = 5   40 = 8 x 5"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        End If

        '  opdrachtR. 1 x 3   deeltal=1 producten 2--> ..

        If lbTel2.Text = "2" Then
            ' Exercise 2 uses the same rows and texts as exercise 1, driven by lbTel2. Since these
            ' chains are separate If blocks, each counter that holds a listed value writes its row
            ' on the tick, whichever exercise is on screen.
            lb1.Text = "    6 : 1 = 6     6 = 1 x 6"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel2.Text = "3" Then
            lb2.Text = "    6 : 6 = 1     6 = 6 x 1"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel2.Text = "4" Then
            lb3.Text = "    6 : 3 = 2     6 = 3 x 2"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel2.Text = "5" Then
            lb4.Text = "    6 : 2 = 3     6 = 2 x 3"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel2.Text = "6" Then
            lb5.Text = "  12 : 2 = 6   12 = 2 x 6"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel2.Text = "7" Then
            lb6.Text = "  12 : 6 = 2   12 = 6 x 2"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel2.Text = "8" Then
            lb7.Text = "  12 : 3 = 4   12 = 3 x 4"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel2.Text = "9" Then
            lb8.Text = "  12 : 4 = 3   12 = 4 x 3"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel2.Text = "10" Then
            lb9.Text = "  24 : 4 = 6   24 = 4 x 6"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel2.Text = "11" Then
            lb10.Text = "  24 : 6 = 4   24 = 6 x 4"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel2.Text = "12" Then
            lb11.Text = "  24 : 3 = 8   24 = 3 x 8"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel2.Text = "13" Then
            lb12.Text = "  24 : 8 = 3   24 = 8 x 3"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel2.Text = "14" Then
            lb13.Text = "    4 : 1 = 4     4 = 1 x 4"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel2.Text = "15" Then
            lb14.Text = "    4 : 4 = 1     4 = 4 x 1"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel2.Text = "16" Then
            lb15.Text = "    4 : 2 = 2     4 = 2 x 2"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel2.Text = "17" Then
            lb16.Text = "  16 : 2 = 8   16 = 2 x 8"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel2.Text = "18" Then
            lb17.Text = "  16 : 8 = 2   16 = 8 x 2"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel2.Text = "19" Then
            ' The value "19" writes lb18 and moves lbTel2 to "21", which no branch of this chain
            ' matches, so the row is written only once.
            lbTel2.Text = "21"
            lb18.Text = "  16 : 4 = 4   16 = 4 x 4"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel2.Text = "22" Then
            lb1.Text = "    8 : 1 = 8     8 = 1 x 8"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel2.Text = "23" Then
            lb2.Text = "    8 : 8 = 1     8 = 8 x 1"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel2.Text = "24" Then
            lb3.Text = "    8 : 4 = 2     8 = 4 x 2"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel2.Text = "25" Then
            lb4.Text = "    8 : 2 = 4     8 = 2 x 4"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel2.Text = "26" Then
            lb5.Text = "  18 : 2 = 9   18 = 2 x 9"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel2.Text = "27" Then
            lb6.Text = "  18 : 9 = 2   18 = 9 x 2"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel2.Text = "28" Then
            lb7.Text = "  18 : 3 = 6   18 = 3 x 6"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel2.Text = "29" Then
            lb8.Text = "  18 : 6 = 3   18 = 6 x 3"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel2.Text = "30" Then
            lb9.Text = "  30 : 3 = 10   30 = 3 x 10"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel2.Text = "31" Then
            lb10.Text = "  30 : 10 = 3   30 = 10 x 3"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel2.Text = "32" Then
            lb11.Text = "  30 : 5 = 6   30 = 5 x 6"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel2.Text = "33" Then
            lb12.Text = "  30 : 6 = 5   30 = 6 x 5"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel2.Text = "34" Then
            lb13.Text = "    9 : 1 = 9     9 = 1 x 9"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel2.Text = "35" Then
            lb14.Text = "    9 : 9 = 1     9 = 9 x 1"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel2.Text = "36" Then
            lb15.Text = "    9 : 3 = 3     9 = 3 x 3"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel2.Text = "37" Then
            lb16.Text = "  36 : 9 = 4    36 = 9 x 4"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel2.Text = "38" Then
            lb17.Text = "  36 : 4 = 9   36 = 4 x 9"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel2.Text = "39" Then
            ' The value "39" moves lbTel2 to "41", which this chain does not list, so the list
            ' stays as it is until the counter changes.
            lbTel2.Text = "41"
            lb18.Text = "  36 : 6 = 6   36 = 6 x 6"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel2.Text = "42" Then
            lb1.Text = "  10 : 1 = 10   10 = 1 x 10"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel2.Text = "43" Then
            lb2.Text = "  10 : 10 = 1   10 = 10 x 1"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel2.Text = "44" Then
            lb3.Text = "  10 : 5 = 2   10 = 5 x 2"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel2.Text = "45" Then
            lb4.Text = "  10 : 2 = 5   10 = 2 x 5"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel2.Text = "46" Then
            lb5.Text = "  20 : 2 = 10   20 = 2 x 10"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel2.Text = "47" Then
            lb6.Text = "  20 : 10 = 2   20 = 10 x 2"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel2.Text = "48" Then
            lb7.Text = "  20 : 5 = 4   20 = 5 x 4"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel2.Text = "49" Then
            lb8.Text = "  20 : 4 = 5   20 = 4 x 5"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel2.Text = "50" Then
            lb9.Text = "  40 : 4 = 10   40 = 4 x 10"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel2.Text = "51" Then
            lb10.Text = "  40 : 10 = 4   40 = 10 x 4"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel2.Text = "52" Then
            lb11.Text = "  40 : 5 = 8   40 = 5 x 8"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel2.Text = "61" Then
            lb12.Text = "  40 : 8 = 5   40 = 8 x 5"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        End If

        '  opdrachtR. 1 x 3   deeltal=1 producten 3--> ..
        If lbTel3.Text = "2" Then
            ' Exercise 3 repeats the same list, driven by lbTel3, with the same mapping from value
            ' to row.
            lb1.Text = "    6 : 1 = 6     6 = 1 x 6"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel3.Text = "3" Then
            lb2.Text = "    6 : 6 = 1     6 = 6 x 1"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel3.Text = "4" Then
            lb3.Text = "    6 : 3 = 2     6 = 3 x 2"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel3.Text = "5" Then
            lb4.Text = "    6 : 2 = 3     6 = 2 x 3"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel3.Text = "6" Then
            lb5.Text = "  12 : 2 = 6   12 = 2 x 6"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel3.Text = "7" Then
            lb6.Text = "  12 : 6 = 2   12 = 6 x 2"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel3.Text = "8" Then
            lb7.Text = "  12 : 3 = 4   12 = 3 x 4"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel3.Text = "9" Then
            lb8.Text = "  12 : 4 =3   12 = 4 x 3"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel3.Text = "10" Then
            lb9.Text = "  24 : 4 = 6   24 = 4 x 6"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel3.Text = "11" Then
            lb10.Text = "  24 : 6 = 4   24 = 6 x 4"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel3.Text = "12" Then
            lb11.Text = "  24 : 3 = 8   24 = 3 x 8"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel3.Text = "13" Then
            lb12.Text = "  24 : 8 = 3   24 = 8 x 3"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel3.Text = "14" Then
            lb13.Text = "    4 : 1 = 4     4 = 1 x 4"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel3.Text = "15" Then
            lb14.Text = "    4 : 4 = 1     4 = 4 x 1"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel3.Text = "16" Then
            lb15.Text = "    4 : 2 = 2     4 = 2 x 2"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel3.Text = "17" Then
            lb16.Text = "  16 : 2 = 8   16 = 2 x 8"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel3.Text = "18" Then
            lb17.Text = "  16 : 8 = 2   16 = 8 x 2"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel3.Text = "19" Then
            ' The value "19" moves lbTel3 to "21", so the last row of the first round is written
            ' only once.
            lbTel3.Text = "21"
            lb18.Text = "  16 : 4 = 4   16 = 4 x 4"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel3.Text = "22" Then
            lb1.Text = "    8 : 1 = 8     8 = 1 x 8"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel3.Text = "23" Then
            lb2.Text = "    8 : 8 = 1     8 = 8 x 1"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel3.Text = "24" Then
            lb3.Text = "    8 : 4 = 2     8 = 4 x 2"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel3.Text = "25" Then
            lb4.Text = "    8 : 2 = 4     8 = 2 x 4"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel3.Text = "26" Then
            lb5.Text = "  18 : 2 = 9   18 = 2 x 9"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel3.Text = "27" Then
            lb6.Text = "  18 : 9 = 2   18 = 9 x 2"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel3.Text = "28" Then
            lb7.Text = "  18 : 3 = 6   18 = 3 x 6"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel3.Text = "29" Then
            lb8.Text = "  18 : 6 = 3   18 = 6 x 3"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel3.Text = "30" Then
            lb9.Text = "  30 : 3 = 10   30 = 3 x 10"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel3.Text = "31" Then
            lb10.Text = "  30 : 10 = 3   30 = 10 x 3"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel3.Text = "32" Then
            lb11.Text = "  30 : 5 = 6   30 = 5 x 6"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel3.Text = "33" Then
            lb12.Text = "  30 : 6 = 5   30 = 6 x 5"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel3.Text = "34" Then
            lb13.Text = "    9 : 1 = 9     9 = 1 x 9"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel3.Text = "35" Then
            lb14.Text = "    9 : 9 = 1     9 = 9 x 1"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel3.Text = "36" Then
            lb15.Text = "    9 : 3 = 3     9 = 3 x 3"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel3.Text = "37" Then
            lb16.Text = "  36 : 9 = 4   36 = 9 x 4"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel3.Text = "38" Then
            lb17.Text = "  36 : 4 = 9   36 = 4 x 9"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel3.Text = "39" Then
            ' The value "39" moves lbTel3 to "41", ending the second round of rows.
            lbTel3.Text = "41"
            lb18.Text = "  36 : 6 = 6   36 = 6 x 6"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel3.Text = "42" Then
            lb1.Text = "  10 : 1 = 10   10 = 1 x 10"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel3.Text = "43" Then
            lb2.Text = "  10 : 10 = 1   10 = 10 x 1"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel3.Text = "44" Then
            lb3.Text = "  10 : 5 = 2   10 = 5 x 2"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel3.Text = "45" Then
            lb4.Text = "  10 : 2 = 5   10 = 2 x 5"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel3.Text = "46" Then
            lb5.Text = "  20 : 2 = 10   20 = 2 x 10"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel3.Text = "47" Then
            lb6.Text = "  20 : 10 = 2   20 = 10 x 2"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel3.Text = "48" Then
            lb7.Text = "  20 : 5 = 4   20 = 5 x 4"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel3.Text = "49" Then
            lb8.Text = "  20 : 4 = 5   20 = 4 x 5"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel3.Text = "50" Then
            lb9.Text = "  40 : 4 = 10   40 = 4 x 10"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel3.Text = "51" Then
            lb10.Text = "  40 : 10 = 4   40 = 10 x 4"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel3.Text = "52" Then
            lb11.Text = "  40 : 5 = 8   40 = 5 x 8"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel3.Text = "61" Then
            lb12.Text = "  40 : 8 = 5   40 = 8 x 5"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        End If

        ' opdrachtR. 2 x 2   deeltal=1 producten 4--> ..
        If lbTel4.Text = "3" Then
            ' Exercise 4 builds each dividend in two steps, so only odd counter values are listed.
            ' For "3" to "41" the row is (value − 1) / 2, so "11" writes lb5 with "24 : 4 = 6".
            ' Even values match nothing and leave the list alone.
            lb1.Text = "  12 : 2 = 6   12 = 2 x 6"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel4.Text = "5" Then
            lb2.Text = "  12 : 6 = 2   12 = 6 x 2"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel4.Text = "7" Then
            lb3.Text = "  12 : 3 = 4   12 = 3 x 4"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel4.Text = "9" Then
            lb4.Text = "  12 : 4 = 3   12 = 4 x 3"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel4.Text = "11" Then
            lb5.Text = "  24 : 4 = 6   24 = 4 x 6"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel4.Text = "13" Then
            lb6.Text = "  24 : 6 = 4   24 = 6 x 4"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel4.Text = "15" Then
            lb7.Text = "  24 : 3 = 8   24 = 3 x 8"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel4.Text = "17" Then
            lb8.Text = "  24 : 8 = 3   24 = 8 x 3"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel4.Text = "19" Then
            lb9.Text = "  18 : 2 = 9   18 = 2 x 9"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel4.Text = "21" Then
            lb10.Text = "  18 : 9 = 2   18 = 9 x 2"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel4.Text = "23" Then
            lb11.Text = "  18 : 3 = 6   18 = 3 x 6"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel4.Text = "25" Then
            lb12.Text = "  18 : 6 = 3   18 = 6 x 3"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel4.Text = "27" Then
            lb13.Text = "  30 : 3 = 10   30 = 3 x 10"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel4.Text = "29" Then
            lb14.Text = "  30 : 10 = 3   30 = 10 x 3"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel4.Text = "31" Then
            lb15.Text = "  30 : 5 = 6   30 = 5 x 6"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel4.Text = "33" Then
            lb16.Text = "  30 : 6 = 5   30 = 6 x 5"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel4.Text = "35" Then
            lb17.Text = "  10 : 1 = 10   10 = 1 x 10"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel4.Text = "37" Then
            lb18.Text = "  10 : 10 = 1   10 = 10 x 1"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel4.Text = "39" Then
            lb19.Text = "  10 : 5 = 2   10 = 5 x 2"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
        ElseIf lbTel4.Text = "41" Then
            ' "41" fills the twentieth row and turns the counter into "41-". That text matches no
            ' branch here, so the list keeps its content until the counter is set again.
            lbTel4.Text = "41-"
            lb20.Text = "  10 : 2 = 5   10 = 2 x 5"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
        ElseIf lbTel4.Text = "43" Then
            ' This is the second round. For "43" to "63" the row is (value − 41) / 2, so "47"
            ' writes lb3 with "20 : 5 = 4". The values "65" and "67" then fill lb13 and lb14, and
            ' "71" fills lb15.
            lb1.Text = "  20 : 2 = 10   20 = 2 x 10"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel4.Text = "45" Then
            lb2.Text = "  20 : 10 = 2   20 = 10 x 2"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel4.Text = "47" Then
            lb3.Text = "  20 : 5 = 4   20 = 5 x 4"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel4.Text = "49" Then
            lb4.Text = "  20 : 4 = 5   20 = 4 x 5"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel4.Text = "51" Then
            lb5.Text = "  40 : 4 = 10   40 = 4 x 10"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel4.Text = "53" Then
            lb6.Text = "  40 : 10 = 4   40 = 10 x 4"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel4.Text = "55" Then
            lb7.Text = "  40 : 5 = 8   40 = 5 x 8"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel4.Text = "57" Then
            lb8.Text = "  40 : 8 = 5   40 = 8 x 5"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel4.Text = "59" Then
            lb9.Text = "  16 : 2 = 8   16 = 2 x 8"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel4.Text = "61" Then
            lb10.Text = "  16 : 8 = 2   16 = 8 x 2"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel4.Text = "63" Then
            lb11.Text = "  16 : 4 = 4   16 = 4 x 4"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel4.Text = "65" Then
            lb13.Text = "  36 : 9 = 4   36 = 9 x 4"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel4.Text = "67" Then
            lb14.Text = "  36 : 4 = 9   36 = 4 x 9"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel4.Text = "71" Then
            lb15.Text = "  36 : 6 = 6   36 = 6 x 6"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        End If

        ' opdrachtR. 2 x 2   deeltal=1 product=2   omzetten in DEEL x Sec-product
        If lbTel5.Text = "2" Then
            lb5b.Text = ""      '*******EXTRA VERWIJDERING WEGENS BUG**********
            ' This is the pair list of exercise 5. For "2" to "13" the pair row is the value minus
            ' one. The choice label that held the matching multiplication is emptied, and the
            ' division and multiplication are shown side by side. Example: "2" clears lb5b, which
            ' setup filled with "1 x 6", and reveals lb1a1 "6 : 1 = 6" next to lb1a2 "6 = 1 x 6".
            lb1a1.Text = "  6  :   1  =  6"
            lb1a2.Text = "  6  =  1  x  6"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lb11b.Text = ""
            lb2a1.Text = "  6  :   6  =  1"
            lb2a2.Text = "  6  =  6  x  1"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lb7b.Text = ""
            lb3a1.Text = "  6  :   3  =  2"
            lb3a2.Text = "  6  =  3  x  2"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lb10b.Text = ""
            lb4a1.Text = "  6 :    2  =  3"
            lb4a2.Text = "  6  =  2  x  3"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lb4b.Text = ""
            lb5a1.Text = "12  :   2  =  6"
            lb5a2.Text = "12  =  2  x  6"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lb13b.Text = ""
            lb6a1.Text = "12  :   6  =  2"
            lb6a2.Text = "12  =  6  x  2"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lb15b.Text = ""
            lb7a1.Text = "12  :   3  =  4"
            lb7a2.Text = "12  =  3  x  4"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lb9b.Text = ""
            lb8a1.Text = "12  :   4  =  3"
            lb8a2.Text = "12  =  4  x  3"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lb3b.Text = ""
            lb9a1.Text = "24  :   4  =  6"
            lb9a2.Text = "24  =  4  x  6"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel5.Text = "11" Then
            lb6b.Text = ""
            lb10a1.Text = "24  :   6  =  4"
            lb10a2.Text = "24  =  6  x  4"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lb16b.Text = ""
            lb11a1.Text = "24  :   3  =  8"
            lb11a2.Text = "24  =  3  x  8"
            lb11a1.Visible = True
            lb11a2.Visible = True
        ElseIf lbTel5.Text = "13" Then
            ' "13" fills the twelfth pair row and turns the counter into "13-", which no branch
            ' matches, so the row is written only once.
            lbTel5.Text = "13-"
            lb1b.Text = ""
            lb12a1.Text = "24  :   8  =  3"
            lb12a2.Text = "24  =  8  x  3"
            lb12a1.Visible = True
            lb12a2.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lb6b.Text = ""
            ' This is the second round of pair rows. For "14" to "25" the row is the value minus
            ' 13, so "16" reveals lb3a1 "8 : 4 = 2" and clears lb4b.
            lb1a1.Text = " 8  :   1  =  8"
            lb1a2.Text = "  8  =  1  x  8"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lb11b.Text = ""
            lb2a1.Text = "  8  :   8  =  1"
            lb2a2.Text = "  8  =  8  x  1"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lb4b.Text = ""
            lb3a1.Text = "  8  :   4  =  2"
            lb3a2.Text = "  8  =  4  x  2"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lb14b.Text = " "
            lb4a1.Text = "  8  :   2  =  4"
            lb4a2.Text = "  8  =  2  x  4"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lb8b.Text = ""
            lb5a1.Text = "18  :   2  =  9"
            lb5a2.Text = "18  =  2  x  9"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lb1b.Text = ""
            lb6a1.Text = "18  :   9  =  2"
            lb6a2.Text = "18  =  9  x  2"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lb10b.Text = ""
            lb7a1.Text = "18  :   3  =  6"
            lb7a2.Text = "18  =  3  x  6"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel5.Text = "21" Then
            lb13b.Text = ""
            lb8a1.Text = "18  :   6  =  3"
            lb8a2.Text = "18  =  6  x  3"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel5.Text = "22" Then
            lb3b.Text = ""
            lb9a1.Text = "30  :   3  =  10"
            lb9a2.Text = "30  =  3  x  10"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lb9b.Text = ""
            lb10a1.Text = "30  :   10  =  3"
            lb10a2.Text = "30  =  10  x  3"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lb16b.Text = ""
            lb11a1.Text = "30  :   5  =  6"
            lb11a2.Text = "30  =  5  x  6"
            lb11a1.Visible = True
            lb11a2.Visible = True
        ElseIf lbTel5.Text = "25" Then
            ' "25" ends the second round by rewriting the counter to "25-", so the twelfth row is
            ' not written again.
            lbTel5.Text = "25-"
            lb12b.Text = ""
            lb12a1.Text = "30  :   6  =  5"
            lb12a2.Text = "30  =  6  x  5"
            lb12a1.Visible = True
            lb12a2.Visible = True
        ElseIf lbTel5.Text = "26" Then
            lb4b.Text = ""
            ' This is the third round. For "26" to "37" the row is the value minus 25, so "28"
            ' reveals the pair for 10 : 5 and clears lb12b.
            lb1a1.Text = "10  :   1  =  10"
            lb1a2.Text = "10  =  1  x  10"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lb8b.Text = ""
            lb2a1.Text = "10  :   10  =  1"
            lb2a2.Text = "10  =  10  x  1"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel5.Text = "28" Then
            lb12b.Text = ""
            lb3a1.Text = "10  :   5  =  2"
            lb3a2.Text = "10  =  5  x  2"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel5.Text = "29" Then
            lb10b.Text = ""
            lb4a1.Text = "10  :   2  =  5"
            lb4a2.Text = "10  =  2  x  5"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel5.Text = "30" Then
            lb1b.Text = ""
            lb5a1.Text = "20  :   2  =  10"
            lb5a2.Text = "20  =  2  x  10"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel5.Text = "31" Then
            lb16b.Text = ""
            lb6a1.Text = "20  :   10  =  2"
            lb6a2.Text = "20  =  10  x  2"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel5.Text = "32" Then
            lb9b.Text = ""
            lb7a1.Text = "20  :   5  =  4"
            lb7a2.Text = "20  =  5  x  4"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel5.Text = "33" Then
            lb14b.Text = ""
            lb8a1.Text = "20  :   4  =  5"
            lb8a2.Text = "20  =  4  x  5"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel5.Text = "34" Then
            lb6b.Text = ""
            lb9a1.Text = "40  :   4  =  10"
            lb9a2.Text = "40  =  4  x  10"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lb3b.Text = ""
            lb10a1.Text = "40  :   10  =  4"
            lb10a2.Text = "40  =  10  x  4"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lb7b.Text = ""
            lb11a1.Text = "40  :   5  =  8"
            lb11a2.Text = "40  =  5  x  8"
            lb11a1.Visible = True
            lb11a2.Visible = True
        ElseIf lbTel5.Text = "37" Then
            ' "37" closes the third round with the text "37-", which this chain does not list.
            lbTel5.Text = "37-"
            lb11b.Text = ""
            lb12a1.Text = "40  :   8  =  5"
            lb12a2.Text = "40  =  8  x  5"
            lb12a1.Visible = True
            lb12a2.Visible = True
        ElseIf lbTel5.Text = "38" Then
            lb4b.Text = ""
            ' This is the fourth round. For "38" to "49" the row is the value minus 37, so "43"
            ' reveals the pair for 9 : 3 = 3 and clears lb12b.
            lb1a1.Text = "  4  :   1  =  4"
            lb1a2.Text = "  4  =  1  x  4"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel5.Text = "39" Then
            lb8b.Text = ""
            lb2a1.Text = "  4  :   4  =  1"
            lb2a2.Text = "  4  =  4  x  1"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel5.Text = "40" Then
            lb11b.Text = ""
            lb3a1.Text = "  4  :   2  =  2"
            lb3a2.Text = "  4  =  2  x  2"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel5.Text = "41" Then
            lb6b.Text = " "
            lb4a1.Text = "  9  :   1  =  9"
            lb4a2.Text = "  9  =  1  x  9"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel5.Text = "42" Then
            lb10b.Text = ""
            lb5a1.Text = "  9  :   9  =  1"
            lb5a2.Text = "  9  =  9  x  1"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel5.Text = "43" Then
            lb12b.Text = ""
            lb6a1.Text = "  9  :   3  =  3"
            lb6a2.Text = "  9  =  3  x  3"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel5.Text = "44" Then
            lb1b.Text = ""
            lb7a1.Text = "16  :   2  =  8"
            lb7a2.Text = "16  =  2  x  8"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel5.Text = "45" Then
            lb5b.Text = ""
            lb8a1.Text = "16  :   8  =  2"
            lb8a2.Text = "16  =  8  x  2"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel5.Text = "46" Then
            lb13b.Text = ""
            lb9a1.Text = "16  :   4  =  4"
            lb9a2.Text = "16  =  4  x  4"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel5.Text = "47" Then
            lb15b.Text = ""
            lb10a1.Text = "36  :   9  =  4"
            lb10a2.Text = "36  =  9  x  4"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel5.Text = "48" Then
            lb2b.Text = ""
            lb11a1.Text = "36  :   4  =  9"
            lb11a2.Text = "36  =  4  x  9"
            lb11a1.Visible = True
            lb11a2.Visible = True
        ElseIf lbTel5.Text = "49" Then
            ' "49" fills the last pair row and moves the counter to "51", which no branch here
            ' matches.
            lbTel5.Text = "51"
            lb14b.Text = ""
            lb12a1.Text = "36  :   6  =  6"
            lb12a2.Text = "36  =  6  x  6"
            lb12a1.Visible = True
            lb12a2.Visible = True
        End If


        ' opdrachtR. 2 x 2   deeltal=2 product=1 omkeren in SEC-Product x DEEL
        If lbTel6.Text = "2" Then
            ' Exercise 6 reveals the same pairs in the same order, but writes the multiplication
            ' into the a1 label and the division into the a2 label. Its prompt is a
            ' multiplication, so the pair reads prompt first. Example: "2" clears lb5b, which
            ' holds "  6 : 1", and shows "6 = 1 x 6" beside "6 : 1 = 6".
            lb5b.Text = ""
            lb1a2.Text = "  6  :   1  =  6"
            lb1a1.Text = "  6  =  1  x  6"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lb11b.Text = ""
            lb2a2.Text = "  6  :   6  =  1"
            lb2a1.Text = "  6  =  6  x  1"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lb7b.Text = ""
            lb3a2.Text = "  6  :   3  =  2"
            lb3a1.Text = "  6  =  3  x  2"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel6.Text = "5" Then
            lb10b.Text = ""
            lb4a2.Text = "  6 :    2  =  3"
            lb4a1.Text = "  6  =  2  x  3"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lb4b.Text = ""
            lb5a2.Text = "12  :   2  =  6"
            lb5a1.Text = "12  =  2  x  6"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lb13b.Text = ""
            lb6a2.Text = "12  :   6  =  2"
            lb6a1.Text = "12  =  6  x  2"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lb15b.Text = ""
            lb7a2.Text = "12  :   3  =  4"
            lb7a1.Text = "12  =  3  x  4"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel6.Text = "9" Then
            lb9b.Text = ""
            lb8a2.Text = "12  :   4  =  3"
            lb8a1.Text = "12  =  4  x  3"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lb3b.Text = ""
            lb9a2.Text = "24  :   4  =  6"
            lb9a1.Text = "24  =  4  x  6"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lb6b.Text = ""
            lb10a2.Text = "24  :   6  =  4"
            lb10a1.Text = "24  =  6  x  4"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lb16b.Text = ""
            lb11a2.Text = "24  :   3  =  8"
            lb11a1.Text = "24  =  3  x  8"
            lb11a1.Visible = True
            lb11a2.Visible = True
        ElseIf lbTel6.Text = "13" Then
            ' "13" fills the twelfth row and rewrites the counter to "13-" so that the row is
            ' written once.
            lbTel6.Text = "13-"
            lb1b.Text = ""
            lb12a2.Text = "24  :   8  =  3"
            lb12a1.Text = "24  =  8  x  3"
            lb12a1.Visible = True
            lb12a2.Visible = True
        ElseIf lbTel6.Text = "14" Then
            ' This is the second round for exercise 6. For "14" to "25" the row is the value minus
            ' 13, the same as in exercise 5.
            lb6b.Text = ""
            lb1a2.Text = " 8  :   1  =  8"
            lb1a1.Text = "  8  =  1  x  8"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lb11b.Text = ""
            lb2a2.Text = "  8  :   8  =  1"
            lb2a1.Text = "  8  =  8  x  1"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lb4b.Text = ""
            lb3a2.Text = "  8  :   4  =  2"
            lb3a1.Text = "  8  =  4  x  2"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lb14b.Text = " "
            lb4a2.Text = "  8  :   2  =  4"
            lb4a1.Text = "  8  =  2  x  4"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lb8b.Text = ""
            lb5a2.Text = "18  :   2  =  9"
            lb5a1.Text = "18  =  2  x  9"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lb1b.Text = ""
            lb6a2.Text = "18  :   9  =  2"
            lb6a1.Text = "18  =  9  x  2"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lb10b.Text = ""
            lb7a2.Text = "18  :   3  =  6"
            lb7a1.Text = "18  =  3  x  6"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lb13b.Text = ""
            lb8a2.Text = "18  :   6  =  3"
            lb8a1.Text = "18  =  6  x  3"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lb3b.Text = ""
            lb9a2.Text = "30  :   3  =  10"
            lb9a1.Text = "30  =  3  x  10"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lb9b.Text = ""
            lb10a2.Text = "30  :   10  =  3"
            lb10a1.Text = "30  =  10  x  3"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lb16b.Text = ""
            lb11a2.Text = "30  :   5  =  6"
            lb11a1.Text = "30  =  5  x  6"
            lb11a1.Visible = True
            lb11a2.Visible = True
        ElseIf lbTel6.Text = "25" Then
            ' "25" ends the second round with "25-".
            lbTel6.Text = "25-"
            lb12b.Text = ""
            lb12a2.Text = "30  :   6  =  5"
            lb12a1.Text = "30  =  6  x  5"
            lb12a1.Visible = True
            lb12a2.Visible = True
        ElseIf lbTel6.Text = "26" Then
            ' This is the third round. For "26" to "37" the row is the value minus 25.
            lb4b.Text = ""
            lb1a2.Text = "10  :   1  =  10"
            lb1a1.Text = "10  =  1  x  10"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel6.Text = "27" Then
            lb8b.Text = ""
            lb2a2.Text = "10  :   10  =  1"
            lb2a1.Text = "10  =  10  x  1"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lb12b.Text = ""
            lb3a2.Text = "10  :   5  =  2"
            lb3a1.Text = "10  =  5  x  2"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel6.Text = "29" Then
            lb10b.Text = ""
            lb4a2.Text = "10  :   2  =  5"
            lb4a1.Text = "10  =  2  x  5"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel6.Text = "30" Then
            lb1b.Text = ""
            lb5a2.Text = "20  :   2  =  10"
            lb5a1.Text = "20  =  2  x  10"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel6.Text = "31" Then
            lb16b.Text = ""
            lb6a2.Text = "20  :   10  =  2"
            lb6a1.Text = "20  =  10  x  2"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lb9b.Text = ""
            lb7a2.Text = "20  :   5  =  4"
            lb7a1.Text = "20  =  5  x  4"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lb14b.Text = ""
            lb8a2.Text = "20  :   4  =  5"
            lb8a1.Text = "20  =  4  x  5"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lb6b.Text = ""
            lb9a2.Text = "40  :   4  =  10"
            lb9a1.Text = "40  =  4  x  10"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel6.Text = "35" Then
            lb3b.Text = ""
            lb10a2.Text = "40  :   10  =  4"
            lb10a1.Text = "40  =  10  x  4"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel6.Text = "36" Then
            lb7b.Text = ""
            lb11a2.Text = "40  :   5  =  8"
            lb11a1.Text = "40  =  5  x  8"
            lb11a1.Visible = True
            lb11a2.Visible = True
        ElseIf lbTel6.Text = "37" Then
            ' "37" ends the third round with "37-".
            lbTel6.Text = "37-"
            lb11b.Text = ""
            lb12a2.Text = "40  :   8  =  5"
            lb12a1.Text = "40  =  8  x  5"
            lb12a1.Visible = True
            lb12a2.Visible = True
        ElseIf lbTel6.Text = "38" Then
            ' This is the fourth round. For "38" to "49" the row is the value minus 37.
            lb4b.Text = ""
            lb1a2.Text = "  4  :   1  =  4"
            lb1a1.Text = "  4  =  1  x  4"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel6.Text = "39" Then
            lb8b.Text = ""
            lb2a2.Text = "  4  :   4  =  1"
            lb2a1.Text = "  4  =  4  x  1"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel6.Text = "40" Then
            lb11b.Text = ""
            lb3a2.Text = "  4  :   2  =  2"
            lb3a1.Text = "  4  =  2  x  2"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel6.Text = "41" Then
            lb6b.Text = " "
            lb4a2.Text = "  9  :   1  =  9"
            lb4a1.Text = "  9  =  1  x  9"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel6.Text = "42" Then
            lb10b.Text = ""
            lb5a2.Text = "  9  :   9  =  1"
            lb5a1.Text = "  9  =  9  x  1"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel6.Text = "43" Then
            lb12b.Text = ""
            lb6a2.Text = "  9  :   3  =  3"
            lb6a1.Text = "  9  =  3  x  3"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel6.Text = "44" Then
            lb1b.Text = ""
            lb7a2.Text = "16  :   2  =  8"
            lb7a1.Text = "16  =  2  x  8"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel6.Text = "45" Then
            lb5b.Text = ""
            lb8a2.Text = "16  :   8  =  2"
            lb8a1.Text = "16  =  8  x  2"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel6.Text = "46" Then
            lb13b.Text = ""
            lb9a2.Text = "16  :   4  =  4"
            lb9a1.Text = "16  =  4  x  4"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel6.Text = "47" Then
            lb15b.Text = ""
            lb10a2.Text = "36  :   9  =  4"
            lb10a1.Text = "36  =  9  x  4"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel6.Text = "48" Then
            lb2b.Text = ""
            lb11a2.Text = "36  :   4  =  9"
            lb11a1.Text = "36  =  4  x  9"
            lb11a1.Visible = True
            lb11a2.Visible = True
        ElseIf lbTel6.Text = "49" Then
            ' "49" writes the last pair and moves lbTel6 to "51", which no branch here matches.
            lbTel6.Text = "51"
            lb14b.Text = ""
            lb12a2.Text = "36  :   6  =  6"
            lb12a1.Text = "36  =  6  x  6"
            lb12a1.Visible = True
            lb12a2.Visible = True
        End If
        '*****************************
        'MAKE OVER LESTEST- scores !! IMPORTANT
        '******************************
        If lbTel7.Text = "334" And goed3a.Visible = True Then    'correct op 3a stap-3
            ' This handles the last step of the typed-answer exercises. When the right mark of
            ' that step is visible while the counter holds the final step value, the counter moves
            ' on to a value no hint or praise condition tests, and Timer3000 starts. Because the
            ' counter changes, this block fires once, even though the mark may stay visible on
            ' later ticks.
            lbTel7.Text = "400"
            Timer3000.Enabled = True
        ElseIf lbTel8.Text = "334" And goed3b.Visible = True Then    'correct op 3b stap-3
            ' This does the same for exercise 8, on the b panel, with lbTel8 and goed3b.
            lbTel8.Text = "400"
            Timer3000.Enabled = True
        ElseIf lbTel9.Text = "130" And goed3d.Visible = True Then    'correct op 3d stap-3
            ' Exercise 9 counts its steps on a different scale: "130" with goed3d becomes "200",
            ' and Timer3000 starts.
            lbTel9.Text = "200"
            Timer3000.Enabled = True
        End If

    End Sub

End Class
