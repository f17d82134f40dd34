' Drives a times-table lesson for the tables of 7 and 8 from one timer handler. Other handlers
' change the Text of lbTel1 to lbTel10 and show signal controls such as goedx, foutx, goed1b and
' fout1. Each tick reads those values and rewrites labels, panels, focus, sound and score to
' match. A tick runs in a fixed order: layout, then a full reset when a counter holds "1+", then
' that exercise's start texts, then sound and score for a pending answer signal. After that come
' the praise and error lines, the hint texts, the swapped-pair labels of exercises 1 and 2, and
' the hulp box of exercises 3 to 5. raad3.Text and hulp.Text are written by more than one block,
' so the last matching block decides what is shown, and a start sets the Goed, Fout, Totaal and Op
' members to zero.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every timer tick and drives the whole lesson from the Text of the hidden counter
    ''' labels lbTel1 to lbTel10. Other handlers set these labels, and this method turns their
    ''' current values into what is shown on screen. Statements later in the method overwrite
    ''' earlier ones in the same tick, so the order of the blocks matters.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' These positions and sizes are set again on every tick. Moving the panels or the lbEv
        ' labels in the designer has no effect while this timer runs.
        evaluatiepanel.Location = New Point(10, 30)
        ' webpanel sits at (10, 0), while naampanel and auteurspanel both sit at (0, 0) and cover
        ' the same corner. Which of those two is seen depends on their Visible state and their
        ' z-order, not on position. Because these assignments run on every tick, any move made
        ' elsewhere is undone by the next tick.
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' The three lbEv labels form one column at x = 599, each 379 pixels wide. lbEv1 spans y 2
        ' to 302. lbEv2 starts right at 302 and runs to 429. lbEv3 starts at 423, so it overlaps
        ' lbEv2 by 6 pixels, and runs to 598.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        ' While the name box is empty, focus is pulled back to it on every tick, so no other
        ' control can keep focus until a name is typed.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' A counter holding "1+" means its exercise is being started. The screen is reset
        ' first, and the branch for that counter further down then fills in the exercise. The
        ' reset runs on every tick where any counter still holds "1+".
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" _
           Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" _
           Or lbTel9.Text = "1+" Or lbTel10.Text = "1+" Then

            ' raad3 is hidden again further down in this block. This text is only shown once a
            ' wrong answer makes raad3 visible.
            raad3.Text = "Fout, " & tbNaam.Text & " !      Probeer opnieuw."

            ' The four controls switch as two pairs, btAan with aan and btUit with uit, so after a
            ' start only the btAan/aan pair is visible. The sound block further down tests
            ' aan.Visible before choosing a sound.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False

            ' Every exercise panel is hidden here, and the start branch below shows only what its
            ' exercise needs. Panel1 is shown for exercises 1 to 5, Panel01 as well for exercises
            ' 3 to 5, and Panel2 for exercises 6 to 10. Panel4 is shown only by the wrong-answer
            ' branch.
            auteurspanel.Visible = False
            Panel1.Visible = False
            Panel01.Visible = False
            Panel2.Visible = False
            Panel4.Visible = False
            mnInfo.Visible = False

            ' titel is shown again only by the start branches of exercises 3, 4 and 5. Klik and
            ' lbKlik are shown here, but the branches for exercises 1 to 5 hide them again. As a
            ' result they stay on screen only for exercises 6 to 10.
            titel.Visible = False
            Klik.Visible = True
            lbKlik.Visible = True
            ' KlikX stays hidden until one of the right-answer signals goed1, goed2, goed1b or
            ' goed2b shows it further down. goed3b, goed1a and goed2a leave it as it is.
            KlikX.Visible = False
            ' weet, is1, Panel2a1 and Panel2a4 are shown again only by the step "51" block near
            ' the end of the method, for lbTel3 or lbTel6.
            weet.Visible = False
            is1.Visible = False
            Panel2a1.Visible = False
            Panel2a4.Visible = False
            ' hulp comes back only through the hint chains near the end, and each of their cases
            ' needs fout1 visible together with a matching step code. A right answer hides hulp
            ' again in the goedx branch and in the goed1a and goed2a cases.
            hulp.Visible = False

            ' fac5 is the first box to fill in the exercises that use fac fields. It is also
            ' the only fac box given LightYellow below.
            fac5.Focus()
            ' These are the default digit labels for the click buttons. Exercises 6 and 8
            ' replace them with multiples, so every start must put the digits back.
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
            ' klik10 shows "x" in the digit exercises 7, 9 and 10. In exercises 6 and 8 the start
            ' branch turns it into the tenth multiple, "70" or "80".
            klik10.Text = "x"

            ' All twenty lb cells get the same LemonChiffon background and blue text, so each
            ' exercise starts from one colour scheme whatever colours the cells had before.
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

            fac1.BackColor = Color.LemonChiffon
            fac2.BackColor = Color.LemonChiffon
            fac3.BackColor = Color.LemonChiffon
            fac4.BackColor = Color.LemonChiffon
            fac5.BackColor = Color.LightYellow
            fac6.BackColor = Color.LemonChiffon
            fac7.BackColor = Color.LemonChiffon
            fac8.BackColor = Color.LemonChiffon
            ' teken is the one field here given Gold. groep shares LightYellow with fac5.
            T1.BackColor = Color.LightYellow
            T2.BackColor = Color.LightYellow
            T3.BackColor = Color.LightYellow
            T4.BackColor = Color.LightYellow
            teken.BackColor = Color.Gold
            groep.BackColor = Color.LightYellow

            ' The ten pairs lb1a1/lb1a2 to lb10a1/lb10a2 are hidden and emptied here. For
            ' exercises 1 and 2 the counter blocks near the end make them visible again one pair
            ' at a time, at the "N-" step of each item. Nothing else in this method hides them.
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

            ' lb1a is not in this list. Only the exercise 1 and 2 start branches give it new text,
            ' so for other exercises it keeps whatever text it already had.
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""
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

            ' lb1 is not cleared. Exercises 6 to 10 write their first question into lb1 in the
            ' start branch below, while lb2 to lb20 start empty.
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
            ' fac1, fac2 and fac6 keep their text. The start branches of exercises 3 to 5 set fac6
            ' to "7" right after this reset.
            fac3.Text = ""
            fac4.Text = ""
            fac5.Text = ""
            fac7.Text = ""
            fac8.Text = ""
            T1.Text = ""
            T2.Text = ""
            T3.Text = ""
            T4.Text = ""
            teken.Text = ""
            groep.Text = ""

            ' The fout1b and fout1c checks further down read an empty vb.Text as the first tick of
            ' a mistake. Emptying it here makes the first error of the new exercise start with the
            ' click instruction.
            vb.Text = ""

            ' Every right-answer and error signal is hidden so that none of the feedback blocks
            ' later in this tick fire for a leftover signal from the previous exercise. raad0, the
            ' question line, is the one message left visible.
            goed1a.Visible = False
            goed2a.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            fout1.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False

            ' Starting any exercise sets the score to zero, both the labels and the Goed,
            ' Fout, Totaal and Op fields.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"

            ' Goed, Fout, Totaal and Op are not declared in this method, so their values persist
            ' between ticks. Zeroing them together with the four labels keeps the labels and the
            ' counts at zero together when an exercise starts.
            Goed = 0
            Fout = 0
            Totaal = 0
            Op = 0

            ' The evaluation panel and the three pictures picBlij, picFier and picSip are hidden
            ' at every start, and no block in this method shows them again.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        ' Only the first counter that holds "1+" is handled in a tick. Setting it to "1" ends
        ' its start state, so both the reset above and this branch run only once for it.
        If lbTel1.Text = "1+" Then
            ' Setting "1" also puts the counter on the first item of exercise 1. The fout1b hint
            ' table further down maps "1" to "7 x 2", the swap of "2 x 7" written into lb1a a few
            ' lines below.
            lbTel1.Text = "1"
            ' raad0 holds the question, while raad1 and raad2 are the two praise lines that the
            ' right-answer signals switch between. Each text takes tbNaam.Text as it is at the
            ' start, so a later change of name shows only after the next start, except in raad3
            ' and in raad0 after goed1b or goed2b.
            raad0.Text = "Welke oefeningen passen bij elkaar, " & tbNaam.Text & " ?"
            raad1.Text = "Juist, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Goed, " & tbNaam.Text & " !  Lees wat je nu ziet."
            ' Exercises 1 and 2 show Panel1 and hide again the click row Klik/lbKlik that the
            ' reset made visible.
            Panel1.Visible = True
            lbKlik.Visible = False
            Klik.Visible = False

            ' The ten items and the ten answers are listed in different orders, and pairing
            ' them up is the exercise. For example, "7 x 8" in lb8b goes with "56" in lb13b.
            ' There is no 49 because 7 x 7 is not one of the items.
            lb1a.Text = "2 x 7"
            ' The items in lb1b to lb10b rise by their second factor, while the answers in lb11b
            ' to lb20b fall. The answer to lbNb is therefore in lb(21-N)b: lb1b "7 x 0" goes with
            ' lb20b "0", and lb10b "7 x 10" goes with lb11b "70".
            lb1b.Text = "7 x 0"
            lb2b.Text = "7 x 1"
            lb3b.Text = "7 x 2"
            lb4b.Text = "7 x 3"
            lb5b.Text = "7 x 4"
            lb6b.Text = "7 x 5"
            lb7b.Text = "7 x 6"
            lb8b.Text = "7 x 8"
            lb9b.Text = "7 x 9"
            lb10b.Text = "7 x 10"
            lb11b.Text = "70"
            lb12b.Text = "63"
            lb13b.Text = "56"
            lb14b.Text = "42"
            lb15b.Text = "35"
            lb16b.Text = "28"
            lb17b.Text = "21"
            lb18b.Text = "14"
            lb19b.Text = "7"
            lb20b.Text = "0"
            ' mnInfo is shown only when exercise 1 starts. The reset above hides it for every
            ' other exercise.
            mnInfo.Visible = True

        ElseIf lbTel2.Text = "1+" Then
            ' The flow is the same as for exercise 1; only the praise words in raad1 and raad2
            ' differ.
            lbTel2.Text = "1"
            raad0.Text = "Welke oefeningen passen bij elkaar, " & tbNaam.Text & " ?"
            raad1.Text = "Knap, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Mooi, " & tbNaam.Text & " !  Lees wat je nu ziet."
            Panel1.Visible = True
            lbKlik.Visible = False
            Klik.Visible = False

            ' This uses the same layout as exercise 1 but for the table of 8, so 56 now
            ' belongs to "8 x 7".
            lb1a.Text = "2 x 8"
            ' The mirrored layout is the same as in exercise 1, so lb2b "8 x 1" pairs with lb19b
            ' "8". 8 x 8 is left out, so no 64 appears among the answers.
            lb1b.Text = "8 x 0"
            lb2b.Text = "8 x 1"
            lb3b.Text = "8 x 2"
            lb4b.Text = "8 x 3"
            lb5b.Text = "8 x 4"
            lb6b.Text = "8 x 5"
            lb7b.Text = "8 x 6"
            lb8b.Text = "8 x 7"
            lb9b.Text = "8 x 9"
            lb10b.Text = "8 x 10"
            lb11b.Text = "80"
            lb12b.Text = "72"
            lb13b.Text = "56"
            lb14b.Text = "48"
            lb15b.Text = "40"
            lb16b.Text = "32"
            lb17b.Text = "24"
            lb18b.Text = "16"
            lb19b.Text = "8"
            lb20b.Text = "0"

        ElseIf lbTel3.Text = "1+" Then
            ' Exercise 3 is the first of three branches that show titel, Panel01 and the fac
            ' boxes. titel has to be shown here because the reset hid it.
            lbTel3.Text = "1"
            ' The title is moved and resized for each exercise (see also the lbTel4 and lbTel5
            ' branches), so that the text set in titel.Text fits.
            titel.Location = New Point(328, 15)
            titel.Size = New Size(321, 40)
            Panel1.Visible = True
            Panel01.Visible = True
            fac5.Focus()

            ' raad0 asks the child to fill in the box with the blinking cursor. That box is fac5,
            ' focused just above; on later ticks at step "51" the final block moves the cursor to
            ' fac3.
            raad0.Text = tbNaam.Text & ", vul het vakje met de knipperende cursor in."
            raad1.Text = "Prima, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Bravo, " & tbNaam.Text & " !  Doe zo voort."
            titel.Text = "Ik doe een groepje meer."
            raad1x.Text = "6 x 8  =  ?"
            ' Worked example of one group more: 5 x 8 = 40, then 40 + 8 = 48, so 6 x 8 = 48.
            raad2x.Text = "Ik doe  5 x 8  =  8 x 5  =  40              40 + 8  =  48               6 x 8  =  48"
            ' The child's own task in oef, 3 x 7, differs from the 6 x 8 model in raad1x. The step
            ' "6" hint near the end works the task out as 14 + 7 = 21.
            oef.Text = "3 x 7"
            fac6.Text = "7"
            titel.Visible = True
            Klik.Visible = False
            lbKlik.Visible = False

        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            titel.Location = New Point(314, 15)
            titel.Size = New Size(346, 40)
            Panel1.Visible = True
            Panel01.Visible = True
            fac5.Focus()

            raad0.Text = tbNaam.Text & ", vul het vakje met de knipperende cursor in."
            raad1.Text = "Goed zo, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !  Doe zo voort."
            titel.Text = "Ik doe een groepje minder."
            raad1x.Text = "9 x 8  =  ?"
            ' Worked example of one group less: 10 x 8 = 80, then 80 - 8 = 72, so 9 x 8 = 72.
            raad2x.Text = "Ik doe  10 x 8  =  8 x 10  =  80               80 - 8  =  72               9 x 8  =  72"
            ' The task 4 x 7 follows the same method starting from 5 x 7. The step "6" hint near
            ' the end works it out as 35 - 7 = 28.
            oef.Text = "4 x 7"
            fac6.Text = "7"
            titel.Visible = True
            Klik.Visible = False
            lbKlik.Visible = False

        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            ' Each of the three branches keeps titel centred near x = 488. For example, 328 + 321
            ' / 2 = 488.5, 314 + 346 / 2 = 487 and 254 + 470 / 2 = 489.
            titel.Location = New Point(254, 15)
            titel.Size = New Size(470, 40)
            Panel1.Visible = True
            Panel01.Visible = True
            fac5.Focus()

            raad0.Text = tbNaam.Text & ", vul het vakje met de knipperende cursor in."
            raad1.Text = "Proficiat, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Doe zo voort."
            titel.Text = "Ik doe twee groepjes meer of minder."
            raad1x.Text = "7 x 8  =  ?"
            ' Worked example of two groups more: 5 x 8 = 40, then 40 + 16 = 56, so 7 x 8 = 56.
            raad2x.Text = "Ik doe 5 x 8 = 8 x 5 = 40               40 + (2 x 8)  =  56              7 x 8  =  56"
            ' The task 7 x 7 starts from 5 x 7 = 35 and adds two groups of 7. The step "6" hint
            ' near the end shows it as 35 + 14 = 49.
            oef.Text = "7 x 7"
            fac6.Text = "7"
            titel.Visible = True
            Klik.Visible = False
            lbKlik.Visible = False

        ElseIf lbTel6.Text = "1+" Then
            ' Exercise 6 shows Panel2 and keeps Klik and lbKlik visible from the reset. lbKlik
            ' gets new text because the answer is picked as a whole number.
            lbTel6.Text = "1"
            Panel2.Visible = True
            raad0.Text = tbNaam.Text & ", ken je de maaltafel van 7 ?   Ook de omkeringen ?"
            raad1.Text = "Flink zo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Zeer goed, " & tbNaam.Text & " !  Lees wat je nu ziet."
            ' lbKlik gets new text only in exercises 6 to 10. Exercises 6 and 8 ask for the right
            ' number, and exercises 7, 9 and 10 ask for the right digit.
            lbKlik.Text = "Klik op het juiste getal."
            ' The click buttons become the multiples of 7 from 0 to 70, so the child picks the
            ' whole answer with one click. For 9 x 7 that is Klik9, "63".
            lb1.Text = "9 x 7"
            ' Button KlikN carries 7 x N, so Klik7 shows "49". The button index therefore equals
            ' the factor other than 7 in the question.
            Klik0.Text = "0"
            Klik1.Text = "7"
            Klik2.Text = "14"
            Klik3.Text = "21"
            Klik4.Text = "28"
            Klik5.Text = "35"
            Klik6.Text = "42"
            Klik7.Text = "49"
            Klik8.Text = "56"
            Klik9.Text = "63"
            klik10.Text = "70"

        ElseIf lbTel7.Text = "1+" Then
            ' Exercise 7 changes only texts and the panel. Klik0 to Klik9 keep the digits from the
            ' reset, and klik10 keeps "x".
            lbTel7.Text = "1"
            Panel2.Visible = True
            ' This exercise keeps the digit buttons 0 to 9 from the reset. The answer is built
            ' from one or two digit clicks, so 7 x 7 = 49 takes two clicks. raad1 is the
            ' message shown after the first digit.
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in één of twee keer."
            raad1.Text = "Het eerste cijfer is al goed, " & tbNaam.Text & " !"
            raad2.Text = "Uitstekend, " & tbNaam.Text & " !  Doe zo voort."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "7 x 7"

        ElseIf lbTel8.Text = "1+" Then
            ' Exercise 8 mirrors exercise 6 for the table of 8. Klik1 to klik10 become 8 to 80,
            ' and the first question 9 x 8 is answered by Klik9, "72".
            lbTel8.Text = "1"
            Panel2.Visible = True
            raad0.Text = tbNaam.Text & ", ken je de maaltafel van 8 ?   Ook de omkeringen ?"
            raad1.Text = "Grandioos, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Heerlijk, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lbKlik.Text = "Klik op het juiste getal."
            lb1.Text = "9 x 8"
            Klik0.Text = "0"
            Klik1.Text = "8"
            Klik2.Text = "16"
            Klik3.Text = "24"
            Klik4.Text = "32"
            Klik5.Text = "40"
            Klik6.Text = "48"
            Klik7.Text = "56"
            Klik8.Text = "64"
            Klik9.Text = "72"
            klik10.Text = "80"

        ElseIf lbTel9.Text = "1+" Then
            ' As in exercise 7, the digit buttons stay. The first question 8 x 8 = 64 takes the
            ' digit 6 and then the digit 4.
            lbTel9.Text = "1"
            Panel2.Visible = True
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in één of twee keer."
            raad1.Text = "Het eerste cijfer is al goed, " & tbNaam.Text & " !"
            raad2.Text = "Fantastisch, " & tbNaam.Text & " !  Doe zo voort."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "8 x 8"

        ElseIf lbTel10.Text = "1+" Then
            ' The first question 8 x 2 = 16 takes the digit 1 and then the digit 6.
            lbTel10.Text = "1"
            Panel2.Visible = True
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in één of twee keer."
            raad1.Text = "Het eerste cijfer is al goed, " & tbNaam.Text & " !"
            raad2.Text = "Geweldig, " & tbNaam.Text & " !  Doe zo voort."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "8 x 2"

        End If

        ' The sound is chosen before goedx and foutx are hidden below. Moving this after the
        ' next block would mean no sound is ever chosen. A sound plays only while aan is
        ' visible, and starting an exercise makes aan visible again.
        If goedx.Visible And aan.Visible Then
            ' goedx is tested first, so a tick in which both goedx and foutx are visible chooses
            ' the right-answer sound. In this method the sound choice consists only of assigning
            ' audio.URL.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        ElseIf foutx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout4.wav"
        End If

        ' goedx and foutx work as one-shot signals. They are hidden here in the same tick, so
        ' the score labels are updated only once per answer.
        If goedx.Visible Then
            ' Hiding fout1, fout1b, fout1c and hulp removes any error marker and hint left from an
            ' earlier wrong try on the same item.
            goedx.Visible = False
            fout1.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False
            hulp.Visible = False
            ' After a right answer the typing focus goes back to tb0.
            tb0.Focus()
            ' Clearing vb makes the next wrong answer start again at the first hint message
            ' (see the fout1b and fout1c checks below).
            vb.Text = ""
            ' lbFout is not refreshed here, because the foutx branch below does that. lbTot and
            ' lbOp are refreshed by both branches, so they change after every answer.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        ElseIf foutx.Visible Then
            ' A wrong answer shows raad3 and Panel4 and hides every right-answer signal and both
            ' praise lines. As a result, none of the goed cases in the chain just below can match
            ' later in this same tick.
            raad3.Visible = True
            Panel4.Visible = True
            foutx.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' The goed1b, goed2b and goed3b cases start Timer3000 instead of Timer1500. A timer
        ' started here keeps running across later ticks until something else disables it.
        If goed1b.Visible Then
            ' A right-answer signal stays visible across ticks, and this method hides it only in
            ' the reset and in the foutx branch. While it is visible, its case here runs again on
            ' every tick and keeps enabling its timer.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            fout1.Visible = False
            Panel4.Visible = False
            KlikX.Visible = True
            Timer3000.Enabled = True
        ElseIf goed2b.Visible Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            fout1.Visible = False
            Panel4.Visible = False
            KlikX.Visible = True
            Timer3000.Enabled = True
        ElseIf goed3b.Visible Then
            ' Unlike goed1b and goed2b, goed3b leaves fout1, Panel4 and KlikX as they are.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer3000.Enabled = True

        ElseIf goed1.Visible Then
            ' goed1 and goed2 act like goed1b and goed2b but enable Timer1500 instead. Because
            ' goed1b is tested earlier, a tick in which goed1b and goed1 are both visible takes
            ' the Timer3000 path.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            fout1.Visible = False
            Panel4.Visible = False
            KlikX.Visible = True
            Timer1500.Enabled = True
        ElseIf goed2.Visible Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            fout1.Visible = False
            Panel4.Visible = False
            KlikX.Visible = True
            Timer1500.Enabled = True
        ElseIf goed3b.Visible Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer1500.Enabled = True

        ElseIf goed1a.Visible Then
            ' goed1a and goed2a also hide hulp, but they leave KlikX, fout1 and Panel4 untouched.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            hulp.Visible = False
            Timer1500.Enabled = True
        ElseIf goed2a.Visible Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            hulp.Visible = False
            Timer1500.Enabled = True
        End If

        ' This replaces the raad0 question set when the exercise started. After a right answer
        ' in the matching exercise, the question changes to match what is asked next.
        If goed1b.Visible Then
            ' After goed1b the question asks which result fits. After goed2b it asks which
            ' exercises belong together, the same question that exercises 1 and 2 open with.
            raad0.Text = tbNaam.Text & ", welke uitkomst past erbij ?"
        ElseIf goed2b.Visible Then
            raad0.Text = tbNaam.Text & ", welke oefeningen passen bij elkaar ?"
        End If

        ' An empty vb means this is the first tick of this mistake. The message then tells the
        ' child what to click. The next block fills vb in the same tick, so from the following
        ' tick the message points to the black box that shows vb. This order must stay: fill
        ' vb only after this check.
        If fout1c.Visible And vb.Text = "" Then
            ' fout1c is tested before fout1b. If both are visible while vb.Text is empty, the
            ' "click the matching exercise" message wins over "click the right result".
            raad3.Text = "Fout, " & tbNaam.Text & " !   Klik op de passende oefening."
        ElseIf fout1b.Visible And vb.Text = "" Then
            raad3.Text = "Fout, " & tbNaam.Text & " !   Klik op de juiste uitkomst."
        ElseIf fout1b.Visible Or fout1c.Visible Then
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het zwarte vak."
        ElseIf fout1.Visible And lbTel3.Text <> "0" Or fout1.Visible And lbTel4.Text <> "0" Or _
               fout1.Visible And lbTel5.Text <> "0" Then
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het donkerblauwe vak."
        ElseIf fout1.Visible Then
            ' This is the fallback for fout1 when lbTel3, lbTel4 and lbTel5 all hold "0". The
            ' message asks the child to look the answer up on the grid.
            raad3.Text = "Fout, " & tbNaam.Text & " !   Zoek het op het rooster."
        End If
        ' The item counter picks the hint shown in vb. For example, lbTel1 = "3" during fout1b
        ' shows "7 x 8", and lbTel1 = "3-" during fout1c shows its answer, "56". The order of
        ' items is 2, 4, 8, 0, 3, 9, 6, 1, 10, 5, the same order as the lb1a to lb10a pairs
        ' below.
        If fout1b.Visible And lbTel1.Text = "1" Then
            ' A fout1b hint gives the item with its factors swapped. For step "1" the item in lb1a
            ' is "2 x 7", so vb.Text becomes "7 x 2".
            vb.Text = "7 x 2"
        ElseIf fout1b.Visible And lbTel1.Text = "2" Then
            vb.Text = "7 x 4"
        ElseIf fout1b.Visible And lbTel1.Text = "3" Then
            vb.Text = "7 x 8"
        ElseIf fout1b.Visible And lbTel1.Text = "4" Then
            vb.Text = "7 x 0"
        ElseIf fout1b.Visible And lbTel1.Text = "5" Then
            vb.Text = "7 x 3"
        ElseIf fout1b.Visible And lbTel1.Text = "6" Then
            vb.Text = "7 x 9"
        ElseIf fout1b.Visible And lbTel1.Text = "7" Then
            vb.Text = "7 x 6"
        ElseIf fout1b.Visible And lbTel1.Text = "8" Then
            vb.Text = "7 x 1"
        ElseIf fout1b.Visible And lbTel1.Text = "9" Then
            vb.Text = "7 x 10"
        ElseIf fout1b.Visible And lbTel1.Text = "10" Then
            vb.Text = "7 x 5"
        ElseIf fout1c.Visible And lbTel1.Text = "1-" Then
            ' The fout1c hint for "N-" is the product of the item that the fout1b hint names for
            ' "N". Step "1" gives "7 x 2", and step "1-" gives 14.
            vb.Text = "14"
        ElseIf fout1c.Visible And lbTel1.Text = "2-" Then
            vb.Text = "28"
        ElseIf fout1c.Visible And lbTel1.Text = "3-" Then
            vb.Text = "56"
        ElseIf fout1c.Visible And lbTel1.Text = "4-" Then
            vb.Text = "0"
        ElseIf fout1c.Visible And lbTel1.Text = "5-" Then
            vb.Text = "21"
        ElseIf fout1c.Visible And lbTel1.Text = "6-" Then
            vb.Text = "63"
        ElseIf fout1c.Visible And lbTel1.Text = "7-" Then
            vb.Text = "42"
        ElseIf fout1c.Visible And lbTel1.Text = "8-" Then
            vb.Text = "7"
        ElseIf fout1c.Visible And lbTel1.Text = "9-" Then
            vb.Text = "70"
        ElseIf fout1c.Visible And lbTel1.Text = "10-" Then
            vb.Text = "35"

        ElseIf fout1b.Visible And lbTel2.Text = "1" Then
            ' The lbTel2 cases are reached only when no lbTel1 case matches. They follow the same
            ' item order for the table of 8, so step "5" gives "8 x 3" and step "5-" gives 24.
            vb.Text = "8 x 2"
        ElseIf fout1b.Visible And lbTel2.Text = "2" Then
            vb.Text = "8 x 4"
        ElseIf fout1b.Visible And lbTel2.Text = "3" Then
            vb.Text = "8 x 7"
        ElseIf fout1b.Visible And lbTel2.Text = "4" Then
            vb.Text = "8 x 0"
        ElseIf fout1b.Visible And lbTel2.Text = "5" Then
            vb.Text = "8 x 3"
        ElseIf fout1b.Visible And lbTel2.Text = "6" Then
            vb.Text = "8 x 9"
        ElseIf fout1b.Visible And lbTel2.Text = "7" Then
            vb.Text = "8 x 6"
        ElseIf fout1b.Visible And lbTel2.Text = "8" Then
            vb.Text = "8 x 1"
        ElseIf fout1b.Visible And lbTel2.Text = "9" Then
            vb.Text = "8 x 10"
        ElseIf fout1b.Visible And lbTel2.Text = "10" Then
            vb.Text = "8 x 5"

        ElseIf fout1c.Visible And lbTel2.Text = "1-" Then
            vb.Text = "16"
        ElseIf fout1c.Visible And lbTel2.Text = "2-" Then
            vb.Text = "32"
        ElseIf fout1c.Visible And lbTel2.Text = "3-" Then
            vb.Text = "56"
        ElseIf fout1c.Visible And lbTel2.Text = "4-" Then
            vb.Text = "0"
        ElseIf fout1c.Visible And lbTel2.Text = "5-" Then
            vb.Text = "24"
        ElseIf fout1c.Visible And lbTel2.Text = "6-" Then
            vb.Text = "72"
        ElseIf fout1c.Visible And lbTel2.Text = "7-" Then
            vb.Text = "48"
        ElseIf fout1c.Visible And lbTel2.Text = "8-" Then
            vb.Text = "8"
        ElseIf fout1c.Visible And lbTel2.Text = "9-" Then
            vb.Text = "80"
        ElseIf fout1c.Visible And lbTel2.Text = "10-" Then
            vb.Text = "40"
        End If

        ' Step "51" of exercise 3 or 6 shows the extra panels and moves focus to fac3. This
        ' repeats on every tick while the counter stays at "51", so focus keeps returning to
        ' fac3.
        If lbTel3.Text = "51" Or lbTel6.Text = "51" Then
            weet.Visible = True
            is1.Visible = True
            Panel2a1.Visible = True
            Panel2a4.Visible = True
            fac3.Focus()
        End If

        ' The counter goes through pairs of states. "N-" shows the swapped pair without an
        ' answer, and the next number "N+1" adds the answer to the same pair. For example,
        ' "3-" shows 8 x 7 and 7 x 8, and "4" shows both with "= 56".
        If lbTel1.Text = "1-" Then
            ' These assignments repeat on every tick while the counter keeps the same code. A pair
            ' made visible here stays visible through the later steps, because within this method
            ' only the start reset hides it.
            lb1a1.Text = "  2  x  7"
            lb1a2.Text = "  7  x  2"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel1.Text = "2" Then
            ' At "2" the first pair gets its answer while the second pair is still hidden. The
            ' second pair appears at "2-".
            lb1a1.Text = "  2  x  7    =    14"
            lb1a2.Text = "  7  x  2    =    14"
        ElseIf lbTel1.Text = "2-" Then
            lb2a1.Text = "  4  x  7"
            lb2a2.Text = "  7  x  4"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel1.Text = "3" Then
            lb2a1.Text = "  4  x  7    =    28"
            lb2a2.Text = "  7  x  4    =    28"
        ElseIf lbTel1.Text = "3-" Then
            lb3a1.Text = "  8  x  7"
            lb3a2.Text = "  7  x  8"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel1.Text = "4" Then
            lb3a1.Text = "  8  x  7    =    56"
            lb3a2.Text = "  7  x  8    =    56"
        ElseIf lbTel1.Text = "4-" Then
            lb4a1.Text = "  0  x  7"
            lb4a2.Text = "  7  x  0"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel1.Text = "5" Then
            lb4a1.Text = "  0  x  7    =    0"
            lb4a2.Text = "  7  x  0    =    0"
        ElseIf lbTel1.Text = "5-" Then
            lb5a1.Text = "  3  x  7"
            lb5a2.Text = "  7  x  3"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel1.Text = "6" Then
            lb5a1.Text = "  3  x  7    =    21"
            lb5a2.Text = "  7  x  3    =    21"
        ElseIf lbTel1.Text = "6-" Then
            lb6a1.Text = "  9  x  7"
            lb6a2.Text = "  7  x  9"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lb6a1.Text = "  9  x  7    =    63"
            lb6a2.Text = "  7  x  9    =    63"
        ElseIf lbTel1.Text = "7-" Then
            lb7a1.Text = "  6  x  7"
            lb7a2.Text = "  7  x  6"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel1.Text = "8" Then
            lb7a1.Text = "  6  x  7    =    42"
            lb7a2.Text = "  7  x  6    =    42"
        ElseIf lbTel1.Text = "8-" Then
            lb8a1.Text = "  1  x  7"
            lb8a2.Text = "  7  x  1"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel1.Text = "9" Then
            lb8a1.Text = "  1  x  7    =    7"
            lb8a2.Text = "  7  x  1    =    7"
        ElseIf lbTel1.Text = "9-" Then
            lb9a1.Text = " 10  x  7"
            lb9a2.Text = "  7  x 10"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel1.Text = "10" Then
            lb9a1.Text = " 10  x  7    =    70"
            lb9a2.Text = "  7  x 10    =    70"
        ElseIf lbTel1.Text = "10-" Then
            lb10a1.Text = "  5  x  7"
            lb10a2.Text = "  7  x  5"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel1.Text = "11" Then
            ' "11" is changed to "100" so that this last pair is written only once and no
            ' branch here matches again.
            lbTel1.Text = "100"
            ' Once the counter holds "100", no lbTel1 check in this method matches any more. That
            ' includes the "1+" start and the vb.Text hint table, so the final screen of exercise
            ' 1 stays as it is until another handler changes the counter.
            lb10a1.Text = "  5  x  7    =    35"
            lb10a2.Text = "  7  x  5    =    35"
        End If

        ' This block runs after the lbTel1 block and writes the same lbNa1 and lbNa2 labels.
        ' If both counters match in one tick, the table-of-8 text wins.
        If lbTel2.Text = "1-" Then
            ' The same pair sequence runs for the table of 8 in the same labels. Item 3 here is "7
            ' x 8" where exercise 1 has "8 x 7", and both reach 56 at step "4".
            lb1a1.Text = "  2  x  8"
            lb1a2.Text = "  8  x  2"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lb1a1.Text = "  2  x  8    =    16"
            lb1a2.Text = "  8  x  2    =    16"
        ElseIf lbTel2.Text = "2-" Then
            lb2a1.Text = "  4  x  8"
            lb2a2.Text = "  8  x  4"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lb2a1.Text = "  4  x  8    =    32"
            lb2a2.Text = "  8  x  4    =    32"
        ElseIf lbTel2.Text = "3-" Then
            lb3a1.Text = "  7  x  8"
            lb3a2.Text = "  8  x  7"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lb3a1.Text = "  7  x  8    =    56"
            lb3a2.Text = "  8  x  7    =    56"
        ElseIf lbTel2.Text = "4-" Then
            lb4a1.Text = "  0  x  8"
            lb4a2.Text = "  8  x  0"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lb4a1.Text = "  0  x  8    =    0"
            lb4a2.Text = "  8  x  0    =    0"
        ElseIf lbTel2.Text = "5-" Then
            lb5a1.Text = "  3  x  8"
            lb5a2.Text = "  8  x  3"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lb5a1.Text = "  3  x  8    =    24"
            lb5a2.Text = "  8  x  3    =    24"
        ElseIf lbTel2.Text = "6-" Then
            lb6a1.Text = "  9  x  8"
            lb6a2.Text = "  8  x  9"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lb6a1.Text = "  9  x  8    =    72"
            lb6a2.Text = "  8  x  9    =    72"
        ElseIf lbTel2.Text = "7-" Then
            lb7a1.Text = "  6  x  8"
            lb7a2.Text = "  8  x  6"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lb7a1.Text = "  6  x  8    =    48"
            lb7a2.Text = "  8  x  6    =    48"
        ElseIf lbTel2.Text = "8-" Then
            lb8a1.Text = "  1  x  8"
            lb8a2.Text = "  8  x  1"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lb8a1.Text = "  1  x  8    =    8"
            lb8a2.Text = "  8  x  1    =    8"
        ElseIf lbTel2.Text = "9-" Then
            lb9a1.Text = " 10  x  8"
            lb9a2.Text = "  8  x 10"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lb9a1.Text = " 10  x  8    =    80"
            lb9a2.Text = "  8  x 10    =    80"
        ElseIf lbTel2.Text = "10-" Then
            lb10a1.Text = "  5  x  8"
            lb10a2.Text = "  8  x  5"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel2.Text = "11" Then
            ' As with lbTel1, "100" makes this the last write for exercise 2, so the final pair 5
            ' x 8 = 40 keeps its text.
            lbTel2.Text = "100"
            lb10a1.Text = "  5  x  8    =    40"
            lb10a2.Text = "  8  x  5    =    40"
        End If

        ' In VB, And binds tighter than Or, so each "code And fout1.Visible" pair is tested on
        ' its own. All operands are evaluated, with no short-circuit. This raad3 text replaces
        ' the one set earlier in this tick for a fout1 error.
        If lbTel3.Text = "36" And fout1.Visible Or lbTel3.Text = "7" And fout1.Visible _
                Or lbTel3.Text = "17" And fout1.Visible Or lbTel3.Text = "27" And fout1.Visible _
                Or lbTel3.Text = "37" And fout1.Visible Or lbTel3.Text = "78" And fout1.Visible _
                Or lbTel3.Text = "88" And fout1.Visible Or lbTel3.Text = "49" And fout1.Visible _
                Or lbTel3.Text = "59" And fout1.Visible Or lbTel3.Text = "69" And fout1.Visible _
                Or lbTel3.Text = "79" And fout1.Visible Or lbTel3.Text = "89" And fout1.Visible Or _
                lbTel4.Text = "16" And fout1.Visible Or lbTel4.Text = "26" And fout1.Visible _
                Or lbTel4.Text = "36" And fout1.Visible Or lbTel4.Text = "46" And fout1.Visible _
                Or lbTel4.Text = "8" And fout1.Visible Or lbTel4.Text = "18" And fout1.Visible _
                Or lbTel4.Text = "28" And fout1.Visible Or lbTel4.Text = "38" And fout1.Visible _
                Or lbTel4.Text = "58" And fout1.Visible Or lbTel4.Text = "68" And fout1.Visible _
                Or lbTel4.Text = "78" And fout1.Visible Or _
                lbTel4.Text = "7" And fout1.Visible Or lbTel4.Text = "17" And fout1.Visible _
                Or lbTel4.Text = "27" And fout1.Visible Or lbTel4.Text = "37" And fout1.Visible _
                Or lbTel4.Text = "49" And fout1.Visible Or lbTel4.Text = "59" And fout1.Visible _
                Or lbTel4.Text = "69" And fout1.Visible Or lbTel4.Text = "79" And fout1.Visible Or _
                lbTel5.Text = "46" And fout1.Visible Or _
                lbTel5.Text = "7" And fout1.Visible Or lbTel5.Text = "17" And fout1.Visible _
                Or lbTel5.Text = "27" And fout1.Visible Or lbTel5.Text = "37" And fout1.Visible _
                Or lbTel5.Text = "47" And fout1.Visible Or lbTel5.Text = "49" And fout1.Visible Then

            ' For the listed step codes a wrong answer asks the child to correct the mistake. For
            ' example, lbTel4 = "58" with fout1 visible gives this message.
            raad3.Text = "  Fout, " & tbNaam.Text & " !   Verbeter je fout."
        ElseIf fout1.Visible And lbTel3.Text <> "0" Or fout1.Visible And lbTel4.Text <> "0" Or _
               fout1.Visible And lbTel5.Text <> "0" Then
            ' Like the line above, this text begins with two spaces, unlike the raad3 texts set
            ' earlier in the tick. It covers a fout1 error in exercises 3 to 5 whose code is not
            ' in the list above, such as lbTel3 = "41".
            raad3.Text = "  Fout, " & tbNaam.Text & " !   Kijk naar het donkerblauwe vak."
        End If

        ' This chain only places and sizes the hint box hulp for the current step. The next
        ' chain sets most of the texts. Where it sets no text, the text is set here instead,
        ' as in the units-4 and units-6 cases.
        If lbTel3.Text = "41" And fout1.Visible Or lbTel3.Text = "51" And fout1.Visible _
                Or lbTel3.Text = "61" And fout1.Visible Or lbTel3.Text = "71" And fout1.Visible _
                Or lbTel4.Text = "41" And fout1.Visible Or lbTel4.Text = "51" And fout1.Visible _
                Or lbTel4.Text = "61" And fout1.Visible Or lbTel4.Text = "71" And fout1.Visible _
                Or lbTel5.Text = "41" And fout1.Visible Then
            hulp.Visible = True
            hulp.Location = New Point(690, 165)
            hulp.Size = New Size(246, 63)
        ElseIf lbTel3.Text = "42" And fout1.Visible Or _
               lbTel3.Text = "52" And fout1.Visible Or lbTel3.Text = "62" And fout1.Visible Or _
               lbTel3.Text = "72" And fout1.Visible Or lbTel4.Text = "42" And fout1.Visible Or _
               lbTel4.Text = "52" And fout1.Visible Or lbTel4.Text = "62" And fout1.Visible Or _
               lbTel4.Text = "72" And fout1.Visible Or lbTel5.Text = "42" And fout1.Visible Then
            ' The "42" to "72" codes use a smaller box at (711, 186), 200 by 40. It holds the
            ' short "7 x 3 becomes 3 x ... 7" texts.
            hulp.Visible = True
            hulp.Location = New Point(711, 186)
            hulp.Size = New Size(200, 40)
        ElseIf lbTel3.Text = "1" And fout1.Visible Or lbTel3.Text = "11" And fout1.Visible _
                Or lbTel3.Text = "21" And fout1.Visible Or lbTel3.Text = "31" And fout1.Visible _
                Or lbTel3.Text = "43" And fout1.Visible Or lbTel3.Text = "53" And fout1.Visible _
                Or lbTel3.Text = "63" And fout1.Visible Or lbTel3.Text = "73" And fout1.Visible Or _
                lbTel4.Text = "1" And fout1.Visible Or lbTel4.Text = "11" And fout1.Visible _
                Or lbTel4.Text = "21" And fout1.Visible Or lbTel4.Text = "31" And fout1.Visible _
                Or lbTel4.Text = "43" And fout1.Visible Or lbTel4.Text = "53" And fout1.Visible _
                Or lbTel4.Text = "63" And fout1.Visible Or lbTel4.Text = "73" And fout1.Visible Or _
                lbTel5.Text = "1" And fout1.Visible Or lbTel5.Text = "11" And fout1.Visible _
                Or lbTel5.Text = "21" And fout1.Visible Or lbTel5.Text = "31" And fout1.Visible _
                Or lbTel5.Text = "43" And fout1.Visible Then
            ' This box on the left, at (265, 208) and 161 by 100, holds the longer "think of the
            ' reversals of the table of 2, 5 or 10" texts. The next chain sets these texts for the
            ' same codes, such as lbTel3 "1" or "43".
            hulp.Visible = True
            hulp.Location = New Point(265, 208)
            hulp.Size = New Size(161, 100)
        ElseIf lbTel3.Text = "2" And fout1.Visible Or lbTel3.Text = "12" And fout1.Visible _
                Or lbTel3.Text = "22" And fout1.Visible Or lbTel3.Text = "32" And fout1.Visible _
                Or lbTel3.Text = "44" And fout1.Visible Or lbTel3.Text = "54" And fout1.Visible _
                Or lbTel3.Text = "64" And fout1.Visible Or lbTel3.Text = "74" And fout1.Visible Or _
                lbTel4.Text = "2" And fout1.Visible Or lbTel4.Text = "12" And fout1.Visible _
                Or lbTel4.Text = "22" And fout1.Visible Or lbTel4.Text = "32" And fout1.Visible _
                Or lbTel4.Text = "44" And fout1.Visible Or lbTel4.Text = "54" And fout1.Visible _
                Or lbTel4.Text = "64" And fout1.Visible Or lbTel4.Text = "74" And fout1.Visible Or _
                lbTel5.Text = "2" And fout1.Visible Or lbTel5.Text = "12" And fout1.Visible _
                Or lbTel5.Text = "22" And fout1.Visible Or lbTel5.Text = "32" And fout1.Visible _
                Or lbTel5.Text = "44" And fout1.Visible Then
            ' The box at (662, 273), 205 by 35, takes the one-line starting fact with its product.
            ' For example, lbTel3 = "12" gives "5 x 7 = 7 x 5 = 35".
            hulp.Visible = True
            hulp.Location = New Point(662, 273)
            hulp.Size = New Size(205, 35)
        ElseIf lbTel3.Text = "3" And fout1.Visible Or lbTel3.Text = "13" And fout1.Visible _
                Or lbTel3.Text = "23" And fout1.Visible Or lbTel3.Text = "33" And fout1.Visible _
                Or lbTel3.Text = "45" And fout1.Visible Or lbTel3.Text = "55" And fout1.Visible _
                Or lbTel3.Text = "65" And fout1.Visible Or lbTel3.Text = "75" And fout1.Visible Or _
                lbTel4.Text = "3" And fout1.Visible Or lbTel4.Text = "13" And fout1.Visible _
                Or lbTel4.Text = "23" And fout1.Visible Or lbTel4.Text = "33" And fout1.Visible _
                Or lbTel4.Text = "45" And fout1.Visible Or lbTel4.Text = "55" And fout1.Visible _
                Or lbTel4.Text = "65" And fout1.Visible Or lbTel4.Text = "75" And fout1.Visible Or _
                lbTel5.Text = "3" And fout1.Visible Or lbTel5.Text = "13" And fout1.Visible _
                Or lbTel5.Text = "23" And fout1.Visible Or lbTel5.Text = "33" And fout1.Visible _
                Or lbTel5.Text = "45" And fout1.Visible Then
            ' The box at (267, 353), 152 by 35, takes the open question without its answer. For
            ' example, lbTel4 = "13" gives "7 x 10 = ?".
            hulp.Visible = True
            hulp.Location = New Point(267, 353)
            hulp.Size = New Size(152, 35)
        ElseIf lbTel3.Text = "4" And fout1.Visible Or lbTel3.Text = "14" And fout1.Visible _
                Or lbTel3.Text = "24" And fout1.Visible Or lbTel3.Text = "34" And fout1.Visible _
                Or lbTel3.Text = "46" And fout1.Visible Or lbTel3.Text = "56" And fout1.Visible _
                Or lbTel3.Text = "66" And fout1.Visible Or lbTel3.Text = "76" And fout1.Visible Then
            ' The order of these branches decides which text wins: the lbTel3 "4" case (one
            ' group more, plus sign) is tested before lbTel5 and lbTel4.
            hulp.Visible = True
            ' The four sign hints share this box and read as follows. lbTel3 says to add one
            ' group, so use a plus sign. lbTel5 "4" and "14" say to add two groups, so plus.
            ' lbTel4 says to take one group away, so minus. lbTel5 "24", "34" and "46" say to take
            ' two groups away, so minus.
            hulp.Location = New Point(256, 300)
            hulp.Size = New Size(168, 90)
            hulp.Text = "Ik moet een groepje bijdoen ! Dus :  plusteken."
        ElseIf lbTel5.Text = "4" And fout1.Visible Or lbTel5.Text = "14" And fout1.Visible Then
            hulp.Visible = True
            hulp.Location = New Point(256, 300)
            hulp.Size = New Size(168, 90)
            hulp.Text = "Ik moet twee groepjes bijdoen. Dus :  plusteken."
        ElseIf lbTel4.Text = "4" And fout1.Visible Or lbTel4.Text = "14" And fout1.Visible _
                Or lbTel4.Text = "24" And fout1.Visible Or lbTel4.Text = "34" And fout1.Visible _
                Or lbTel4.Text = "46" And fout1.Visible Or lbTel4.Text = "56" And fout1.Visible _
                Or lbTel4.Text = "66" And fout1.Visible Or lbTel4.Text = "76" And fout1.Visible Then
            hulp.Visible = True
            hulp.Location = New Point(256, 300)
            hulp.Size = New Size(168, 90)
            hulp.Text = "Ik moet een groepje afdoen ! Dus :  minteken."
        ElseIf lbTel5.Text = "24" And fout1.Visible Or lbTel5.Text = "34" And fout1.Visible _
                Or lbTel5.Text = "46" And fout1.Visible Then
            hulp.Visible = True
            hulp.Location = New Point(256, 300)
            hulp.Size = New Size(168, 90)
            hulp.Text = "Ik moet twee groepjes afdoen. Dus :  minteken."
        ElseIf lbTel3.Text = "5" And fout1.Visible Or lbTel3.Text = "15" And fout1.Visible _
                Or lbTel3.Text = "25" And fout1.Visible Or lbTel3.Text = "35" And fout1.Visible _
                Or lbTel4.Text = "5" And fout1.Visible Or lbTel4.Text = "15" And fout1.Visible _
                Or lbTel4.Text = "25" And fout1.Visible Or lbTel4.Text = "35" And fout1.Visible _
                Or lbTel5.Text = "5" And fout1.Visible Or lbTel5.Text = "15" And fout1.Visible _
                Or lbTel5.Text = "25" And fout1.Visible Or lbTel5.Text = "35" And fout1.Visible Then
            hulp.Visible = True
            hulp.Location = New Point(264, 288)
            hulp.Size = New Size(158, 99)
        ElseIf lbTel3.Text = "47" And fout1.Visible Or lbTel3.Text = "57" And fout1.Visible _
            Or lbTel3.Text = "67" And fout1.Visible Or lbTel3.Text = "77" And fout1.Visible Or _
            lbTel4.Text = "47" And fout1.Visible Or _
            lbTel4.Text = "57" And fout1.Visible Or lbTel4.Text = "67" And fout1.Visible _
            Or lbTel4.Text = "77" And fout1.Visible Or _
            lbTel5.Text = "47" And fout1.Visible Then
            ' The box at (244, 283) is larger, 200 by 104, for the longer variants that state the
            ' swap first, such as "7x3 = 3x7". These belong to codes ending in 7 with tens 4 to 7.
            hulp.Visible = True
            hulp.Location = New Point(244, 283)
            hulp.Size = New Size(200, 104)
        ElseIf lbTel3.Text = "6" And fout1.Visible Or lbTel3.Text = "48" And fout1.Visible Then
            ' The remaining branches all use the box at (690, 283), 150 by 106, for a sum done in
            ' two steps. For example, 14 + 7 is done as 14 + 6 = 20, then 20 + 1 = 21.
            hulp.Visible = True
            hulp.Location = New Point(690, 283)
            hulp.Size = New Size(150, 106)
            hulp.Text = "14 + 7    =    ?  14 + 6    =   20 20 + 1    =   21 14 + 7    =   21"
        ElseIf lbTel3.Text = "16" And fout1.Visible Or lbTel3.Text = "58" And fout1.Visible Then
            hulp.Visible = True
            hulp.Location = New Point(690, 283)
            hulp.Size = New Size(150, 106)
            ' The first step fills up to the next ten: 35 + 5 = 40, then 40 + 2 = 42, which is 6 x
            ' 7.
            hulp.Text = "35 + 7    =    ?  35 + 5    =   40 40 + 2    =   42 35 + 7    =   42"
        ElseIf lbTel3.Text = "26" And fout1.Visible Or lbTel3.Text = "68" And fout1.Visible Then
            hulp.Visible = True
            hulp.Location = New Point(690, 283)
            hulp.Size = New Size(150, 106)
            hulp.Text = "16 + 8    =    ?  16 + 4    =   20 20 + 4    =   24 16 + 8    =   24"

        ElseIf lbTel4.Text = "6" And fout1.Visible Or lbTel4.Text = "48" And fout1.Visible Then
            hulp.Visible = True
            hulp.Location = New Point(690, 283)
            hulp.Size = New Size(150, 106)
            ' The subtraction steps down to the ten first: 35 - 5 = 30, then 30 - 2 = 28, the
            ' answer to the exercise 4 task 4 x 7.
            hulp.Text = "35 - 7    =    ?  35 - 5    =   30 30 - 2    =   28 35 - 7    =   28"
        ElseIf lbTel5.Text = "6" And fout1.Visible Then
            hulp.Visible = True
            hulp.Location = New Point(690, 283)
            hulp.Size = New Size(150, 106)
            ' Two groups of 7 are added as 14, split into 10 and 4: 35 + 10 = 45, then 45 + 4 =
            ' 49, which is 7 x 7.
            hulp.Text = "35 + 14   =    ? 35 + 10   =  45 45 +   4   =  49 35 + 14   =  49"
        ElseIf lbTel5.Text = "16" And fout1.Visible Then
            hulp.Visible = True
            hulp.Location = New Point(690, 283)
            hulp.Size = New Size(150, 106)
            hulp.Text = "40 + 16   =    ? 40 + 10   =  50 50 +   6   =  56 40 + 16   =  56"
        ElseIf lbTel5.Text = "26" And fout1.Visible Then
            hulp.Visible = True
            hulp.Location = New Point(690, 283)
            hulp.Size = New Size(150, 106)
            ' 80 - 16 = 64 reaches 8 x 8 from 10 x 8 by taking away two groups of 8, in two steps
            ' through 70.
            hulp.Text = "80 - 16   =    ? 80 - 10   =  70 70 -   6   =  64 80 - 16   =  64"
        ElseIf lbTel5.Text = "36" And fout1.Visible Or lbTel5.Text = "48" And fout1.Visible Then
            hulp.Visible = True
            hulp.Location = New Point(690, 283)
            hulp.Size = New Size(150, 106)
            ' 70 - 14 = 56 reaches 7 x 8 from 10 x 7 less two groups of 7. This is the same route
            ' that the lbTel5 "35" and "47" text describes in words.
            hulp.Text = "70 - 14   =    ? 70 - 10   =  60 60 -   4   =  56 70 - 14   =  56"
        End If

        ' This chain sets the text for hint boxes that the chain above made visible. Each case
        ' also requires fout1, so a hint appears only after a wrong answer.
        If lbTel3.Text = "41" And fout1.Visible Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 7 x 3   wordt   3 x 7"
        ElseIf lbTel3.Text = "51" And fout1.Visible Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 7 x 6   wordt   6 x 7"
        ElseIf lbTel3.Text = "61" And fout1.Visible Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 8 x 3   wordt   3 x 8"
        ElseIf lbTel3.Text = "71" And fout1.Visible Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 8 x 6   wordt   6 x 8"
        ElseIf lbTel4.Text = "41" And fout1.Visible Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 7 x 4   wordt   4 x 7"
        ElseIf lbTel4.Text = "51" And fout1.Visible Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 7 x 9   wordt   9 x 7"
        ElseIf lbTel4.Text = "61" And fout1.Visible Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 8 x 4   wordt   4 x 8"
        ElseIf lbTel4.Text = "71" And fout1.Visible Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 8 x 9   wordt   9 x 8"
        ElseIf lbTel5.Text = "41" And fout1.Visible Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 7 x 8   wordt   8 x 7"
        ElseIf lbTel3.Text = "42" And fout1.Visible Then
            ' The "42" codes repeat the same swap, with dots between the swapped first factor and
            ' the remaining factor.
            hulp.Text = "7 x 3  wordt  3 x  ... 7"
        ElseIf lbTel3.Text = "52" And fout1.Visible Then
            hulp.Text = "7 x 6  wordt  6 x  ... 7"
        ElseIf lbTel3.Text = "62" And fout1.Visible Then
            hulp.Text = "8 x 3  wordt  3 x  ... 8"
        ElseIf lbTel3.Text = "72" And fout1.Visible Then
            hulp.Text = "8 x 6  wordt  6 x  ... 8"
        ElseIf lbTel4.Text = "42" And fout1.Visible Then
            hulp.Text = "7 x 4  wordt  4 x  ... 7"
        ElseIf lbTel4.Text = "52" And fout1.Visible Then
            hulp.Text = "7 x 9  wordt  9 x  ... 7"
        ElseIf lbTel4.Text = "62" And fout1.Visible Then
            hulp.Text = "8 x 4  wordt  4 x  ... 8"
        ElseIf lbTel4.Text = "72" And fout1.Visible Then
            hulp.Text = "8 x 9  wordt  9 x  ... 8"
        ElseIf lbTel4.Text = "42" And fout1.Visible Then
            hulp.Text = "7 x 4  wordt  4 x  ... 7"
        ElseIf lbTel5.Text = "42" And fout1.Visible Then
            hulp.Text = "7 x 8  wordt  8 x  ... 7"

        ElseIf lbTel3.Text = "1" And fout1.Visible Or lbTel3.Text = "43" And fout1.Visible Then
            ' These texts name the known table to start from. lbTel3 codes use the tables of 2 and
            ' 5, lbTel4 codes use 5 and 10, and lbTel5 codes use 5 or 10.
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 2 !  Dus : 2 x 7"
        ElseIf lbTel3.Text = "11" And fout1.Visible Or lbTel3.Text = "53" And fout1.Visible Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 5 !  Dus : 5 x 7"
        ElseIf lbTel3.Text = "21" And fout1.Visible Or lbTel3.Text = "63" And fout1.Visible Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 2 !  Dus : 2 x 8"
        ElseIf lbTel3.Text = "31" And fout1.Visible Or lbTel3.Text = "73" And fout1.Visible Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 5 !  Dus : 5 x 8"
        ElseIf lbTel4.Text = "1" And fout1.Visible Or lbTel4.Text = "43" And fout1.Visible Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 5 !  Dus : 5 x 7"
        ElseIf lbTel4.Text = "11" And fout1.Visible Or lbTel4.Text = "53" And fout1.Visible Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 10 !  Dus : 10 x 7"
        ElseIf lbTel4.Text = "21" And fout1.Visible Or lbTel4.Text = "63" And fout1.Visible Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 5 !  Dus : 5 x 8"
        ElseIf lbTel4.Text = "31" And fout1.Visible Or lbTel4.Text = "73" And fout1.Visible Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 10 !  Dus : 10 x 8"
        ElseIf lbTel5.Text = "1" And fout1.Visible Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 5 !  Dus : 5 x 7"
        ElseIf lbTel5.Text = "11" And fout1.Visible Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 5 !  Dus : 5 x 8"
        ElseIf lbTel5.Text = "21" And fout1.Visible Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 10 !  Dus : 10 x 8"
        ElseIf lbTel5.Text = "31" And fout1.Visible Or lbTel5.Text = "43" And fout1.Visible Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 10 !  Dus : 10 x 7"

        ElseIf lbTel3.Text = "2" And fout1.Visible Or lbTel3.Text = "44" And fout1.Visible Then
            ' These texts give the starting fact with its product. For lbTel3 "2" that is 2 x 7 =
            ' 14, and adding one group of 7 gives 21, the answer to the task 3 x 7.
            hulp.Text = "2 x 7   =   7 x 2    =   14"
        ElseIf lbTel3.Text = "12" And fout1.Visible Or lbTel3.Text = "54" And fout1.Visible Then
            hulp.Text = "5 x 7   =   7 x 5    =   35"
        ElseIf lbTel3.Text = "22" And fout1.Visible Or lbTel3.Text = "64" And fout1.Visible Then
            hulp.Text = "2 x 8   =   8 x 2    =   16"
        ElseIf lbTel3.Text = "32" And fout1.Visible Or lbTel3.Text = "74" And fout1.Visible Then
            hulp.Text = "5 x 8   =   8 x 5    =   40"

        ElseIf lbTel4.Text = "2" And fout1.Visible Or lbTel4.Text = "44" And fout1.Visible Then
            ' For one group less the starting fact is 5 x 7 = 35 or 10 x 7 = 70. For example, 35 -
            ' 7 = 28 answers 4 x 7.
            hulp.Text = "5 x 7  =  7 x 5    =   35"
        ElseIf lbTel4.Text = "12" And fout1.Visible Or lbTel4.Text = "54" And fout1.Visible Then
            hulp.Text = "10 x 7  =  7 x 10  =  70"
        ElseIf lbTel4.Text = "22" And fout1.Visible Or lbTel4.Text = "64" And fout1.Visible Then
            hulp.Text = "5 x 8  =  8 x 5   =    40"
        ElseIf lbTel4.Text = "32" And fout1.Visible Or lbTel4.Text = "74" And fout1.Visible Then
            hulp.Text = "10 x 8  =  8 x 10  =  80"

        ElseIf lbTel5.Text = "2" And fout1.Visible Then
            ' Exercise 5 starts from the table of 5 or 10: 5 x 7 = 35, plus two groups of 7, gives
            ' 49, which is 7 x 7.
            hulp.Text = "5 x 7   =   7 x 5    =   35"
        ElseIf lbTel5.Text = "12" And fout1.Visible Then
            hulp.Text = "5 x 8   =   8 x 5    =   40"
        ElseIf lbTel5.Text = "22" And fout1.Visible Then
            hulp.Text = "10 x 8  =  8 x 10  =  80"
        ElseIf lbTel5.Text = "32" And fout1.Visible Or lbTel5.Text = "44" And fout1.Visible Then
            hulp.Text = "10 x 7  =  7 x 10  =  70"

        ElseIf lbTel3.Text = "3" And fout1.Visible Or lbTel3.Text = "45" And fout1.Visible Then
            ' The "3" codes and their matching codes ask for the starting fact without its answer.
            ' For example, lbTel3 "3" gives "2 x 7 = ?".
            hulp.Text = "2 x 7      =      ?"
        ElseIf lbTel3.Text = "13" And fout1.Visible Or lbTel3.Text = "55" And fout1.Visible Then
            hulp.Text = "5 x 7      =      ?"
        ElseIf lbTel3.Text = "23" And fout1.Visible Or lbTel3.Text = "65" And fout1.Visible Then
            hulp.Text = "2 x 8      =      ?"
        ElseIf lbTel3.Text = "33" And fout1.Visible Or lbTel3.Text = "75" And fout1.Visible Then
            hulp.Text = "5 x 8      =      ?"

        ElseIf lbTel4.Text = "3" And fout1.Visible Or lbTel4.Text = "45" And fout1.Visible Then
            hulp.Text = "5 x 7     =     ?"
        ElseIf lbTel4.Text = "13" And fout1.Visible Or lbTel4.Text = "55" And fout1.Visible Then
            hulp.Text = "7 x 10     =     ?"
        ElseIf lbTel4.Text = "23" And fout1.Visible Or lbTel4.Text = "65" And fout1.Visible Then
            hulp.Text = "5 x 8     =     ?"
        ElseIf lbTel4.Text = "33" And fout1.Visible Or lbTel4.Text = "75" And fout1.Visible Then
            hulp.Text = "8 x 10     =     ?"

        ElseIf lbTel5.Text = "3" And fout1.Visible Then
            hulp.Text = "5 x 7     =     ?"
        ElseIf lbTel5.Text = "13" And fout1.Visible Then
            hulp.Text = "5 x 8     =     ?"
        ElseIf lbTel5.Text = "23" And fout1.Visible Then
            hulp.Text = "10 x 8     =     ?"
        ElseIf lbTel5.Text = "33" And fout1.Visible Or lbTel5.Text = "45" And fout1.Visible Then
            hulp.Text = "10 x 7     =     ?"

        ElseIf lbTel3.Text = "5" And fout1.Visible Then
            hulp.Text = "Ik  zoek   3 x 7 ! Dat is  3 keer 7. Dus groepje van 7 bijdoen."
        ElseIf lbTel3.Text = "15" And fout1.Visible Then
            hulp.Text = "Ik  zoek   6 x 7 ! Dat is  6 keer 7. Dus groepje van 7 bijdoen."
        ElseIf lbTel3.Text = "25" And fout1.Visible Then
            hulp.Text = "Ik  zoek   3 x 8 ! Dat is  3 keer 8. Dus groepje van 8 bijdoen."
        ElseIf lbTel3.Text = "35" And fout1.Visible Then
            hulp.Text = "Ik  zoek   6 x 8 ! Dat is  6 keer 8. Dus groepje van 8 bijdoen."
        ElseIf lbTel4.Text = "5" And fout1.Visible Then
            hulp.Text = "Ik  zoek   4 x 7 ! Dat is  4 keer 7. Dus groepje van 7 afdoen."
        ElseIf lbTel4.Text = "15" And fout1.Visible Then
            hulp.Text = "Ik  zoek   9 x 7 ! Dat is  9 keer 7. Dus groepje van 7 afdoen."
        ElseIf lbTel4.Text = "25" And fout1.Visible Then
            hulp.Text = "Ik  zoek   4 x 8 ! Dat is  4 keer 8. Dus groepje van 8 afdoen."
        ElseIf lbTel4.Text = "35" And fout1.Visible Then
            hulp.Text = "Ik  zoek   9 x 8 ! Dat is  9 keer 8. Dus groepje van 8 afdoen."
        ElseIf lbTel5.Text = "5" And fout1.Visible Then
            ' The exercise 5 texts add or take away two groups. For example, 8 x 8 comes from 10 x
            ' 8 with two groups of 8 taken off.
            hulp.Text = "Ik  zoek   7 x 7 ! Dat is  7 keer 7. Dus 2 groepjes van 7 bijdoen."
        ElseIf lbTel5.Text = "15" And fout1.Visible Then
            hulp.Text = "Ik  zoek   7 x 8 ! Dat is  7 keer 8. Dus 2 groepjes van 8 bijdoen."
        ElseIf lbTel5.Text = "25" And fout1.Visible Then
            hulp.Text = "Ik  zoek   8 x 8 ! Dat is  8 keer 8. Dus 2 groepjes van 8 afdoen."
        ElseIf lbTel5.Text = "35" And fout1.Visible Or lbTel5.Text = "47" And fout1.Visible Then
            hulp.Text = "Ik zoek 7x8  =  8x7 ! Dat   is    8   keer   7. Dus 2 groepjes van 7 afdoen."

        ElseIf lbTel3.Text = "47" And fout1.Visible Then
            ' The "47" to "77" codes state the goal with the swap first. For example, 7x3 = 3x7,
            ' which is 3 times 7, so add a group of 7.
            hulp.Text = "Ik zoek 7x3  =  3x7 ! Dat   is    3   keer   7. Dus  groepje  van  7 bijdoen."
        ElseIf lbTel3.Text = "57" And fout1.Visible Then
            hulp.Text = "Ik zoek 7x6  =  6x7 ! Dat   is    6   keer   7. Dus  groepje  van  7 bijdoen."
        ElseIf lbTel3.Text = "67" And fout1.Visible Then
            hulp.Text = "Ik zoek 8x3  =  3x8 ! Dat   is    3   keer   8. Dus  groepje  van  8 bijdoen."
        ElseIf lbTel3.Text = "77" And fout1.Visible Then
            hulp.Text = "Ik zoek 8x6  =  6x8 ! Dat   is    6   keer   8. Dus  groepje  van  8 bijdoen."

        ElseIf lbTel4.Text = "47" And fout1.Visible Then
            ' The lbTel4 versions take a group away instead. For example, 7x9 = 9x7, which is 9
            ' times 7, so take a group of 7 away.
            hulp.Text = "Ik zoek 7x4  =  4x7 ! Dat   is    4   keer   7. Dus  groepje  van  7 afdoen."
        ElseIf lbTel4.Text = "57" And fout1.Visible Then
            hulp.Text = "Ik zoek 7x9  =  9x7 ! Dat   is    9   keer   7. Dus  groepje  van  7 afdoen."
        ElseIf lbTel4.Text = "67" And fout1.Visible Then
            hulp.Text = "Ik zoek 8x4  =  4x8 ! Dat   is    4   keer   8. Dus  groepje  van  8 afdoen."
        ElseIf lbTel4.Text = "77" And fout1.Visible Then
            hulp.Text = "Ik zoek 8x9  =  9x8 ! Dat   is    9   keer   8. Dus  groepje  van  8 afdoen."
        End If
        ' Codes ending in 1 with tens 4 to 9 are the swap steps. fac3 and fac4 are lit for
        ' them whether or not an error is showing. The reset sets them back to LemonChiffon.
        If lbTel3.Text = "41" Or lbTel4.Text = "41" Or lbTel5.Text = "41" _
        Or lbTel3.Text = "51" Or lbTel4.Text = "51" Or lbTel5.Text = "51" _
        Or lbTel3.Text = "61" Or lbTel4.Text = "61" Or lbTel5.Text = "61" _
        Or lbTel3.Text = "71" Or lbTel4.Text = "71" Or lbTel5.Text = "71" _
        Or lbTel3.Text = "81" Or lbTel4.Text = "81" Or lbTel5.Text = "81" _
        Or lbTel3.Text = "91" Or lbTel4.Text = "91" Or lbTel5.Text = "91" Then
            ' This If has no Else, so after the first swap step both boxes stay LightYellow on the
            ' following steps of the same exercise.
            fac3.BackColor = Color.LightYellow
            fac4.BackColor = Color.LightYellow
        End If
    End Sub
End Class
