' Runs one pass through a fixed sequence on each tick of Timer100. It re-applies the layout and
' pulls focus to the name box, then starts a mode whose counter reads "1+". Next it plays the
' right or wrong sound, updates the scores and shows praise while starting a follow-up timer, ends
' mode 8's timing, and picks a hint after a wrong answer. Last, it fills in worked answers for the
' step the counters have reached. The answer handlers only advance a counter and show goedx or
' foutx together with goed1 to goed3 or fout1; goedx and foutx are hidden in the tick they are
' seen, so sound and scoring happen once per answer, while goed1 to goed3 and fout1 stay visible
' and keep steering the praise and hint blocks on later ticks.
Partial Public Class delen_tot_20
    Inherits Form

    ''' <summary>
    ''' Runs on every tick of Timer100 and works as a polling state machine. The flags it reads are
    ''' set outside this method: a mode counter label set to "1+", goedx/foutx, goed1 to goed3 and
    ''' fout1. This method turns them into screen changes. Each mode's progress lives in the text of
    ''' lbTel1 to lbTel8, so nearly every test is a string comparison on a label. The order of the
    ''' blocks matters, because later blocks read and overwrite what earlier blocks set in the same
    ''' tick.
    ''' </summary>
    Private Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick
        ' The layout is re-applied on every tick, so any other code that moves or resizes these
        ' controls is undone within one tick.
        evaluatiepanel.Location = New Point(10, 30)
        ' webpanel, naampanel and auteurspanel are pinned to the top-left corner, and naampanel
        ' and auteurspanel share the same point 0, 0.
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)                                        'naampaneel
        auteurspanel.Location = New Point(0, 0)                                       'auteurspaneel
        ' The three evaluation labels share one column at x 599. lbEv1 covers y 2 to 302, lbEv2
        ' starts at 302 right below it, and lbEv3 starts at 423. These positions and sizes are
        ' written on every tick, so changing them only in the designer has no lasting effect; they
        ' have to be changed here.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)
        evaluatiepanel1a.Location = New Point(589, 0)
        Ev1.Location = New Point(1, 2)
        '*****************************************************************************************************************************************************************************************************************************************************
        If tbNaam.Text = "" Then                                                    'Naam invoeren
            ' Focus is pulled back to tbNaam on every tick for as long as it is empty. The name
            ' matters because each mode start pastes tbNaam.Text into its raad lines.
            tbNaam.Focus()
        End If
        '******************************************************************************************************************************************************************************************************************************************************
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" Then
            'keuze tussen 8 oefenmogelijkheden
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            ' These time bands are only text for the child; nothing in this method compares the
            ' measured time with 180 or 300 seconds.
            Ev3.Text = "Heb  je  vlug  gewerkt ? ..."
            Ev4.Text = "Minder dan 180  seconden : Flink zo !   Je mag stoppen."
            Ev5.Text = "Minder  dan  300  seconden : Nog goed!   Je mag stoppen."
            Ev6.Text = "Meer   dan    300   seconden : Te traag.   Nog eens oefenen."
            ' These are the default colour and sizes. Modes 3 to 8 set their own colour
            ' afterwards, and mode 6 widens the panels. Because the reset always restores the 878
            ' and 872 widths, mode 6's wider layout does not carry over into the next mode.
            Panel00.BackColor = Color.LightGreen
            titel.Location = New Point(119, 10)
            titel.Size = New Size(671, 42)
            titel.Text = "Gelijke groepjes afdoen  =  g e d e e l d    of    i n"
            ' Panel6 is kept six pixels wider than Panel00, 878 against 872; mode 6 widens both to
            ' 978 and 972 and keeps the same six-pixel margin.
            Panel6.Size = New Size(878, 65)
            Panel00.Size = New Size(872, 62)
            raad0.Size = New Size(878, 50)
            raad1.Size = New Size(878, 50)
            raad2.Size = New Size(878, 50)
            raad3.Size = New Size(878, 50)
            ' The sound switch is reset to "on". The sound block further down plays a file only
            ' while aan is visible.
            btAan.Visible = True
            aan.Visible = True
            ' btUit and uit are the off side of the sound switch. Hiding them while btAan and aan
            ' are shown means every mode starts with sound on, even if the child switched it off
            ' in the mode before.
            btUit.Visible = False
            uit.Visible = False
            ' The chronometer labels stay hidden until mode 8 reaches its last task.
            lbTijd1.Visible = False
            lbTijd2.Visible = False                           'Tijd chronometer onzichtbaar
            lbSec.Visible = False
            auteurspanel.Visible = False
            ' info1a is shown only by mode 8.
            info1a.Visible = False
            ' Panel0 is the frame shared by the modes. The mode panels listed below are all
            ' hidden, so afterwards only the one or two panels that the start block for this mode
            ' shows are left on screen; mode 7 shows none of them.
            Panel0.Visible = True
            Panel01.Visible = False
            Panel03.Visible = False
            Panel05.Visible = False
            Panel08.Visible = False
            Panel1a1.Visible = False
            Panel1a2.Visible = False
            Panel1a3.Visible = False
            Panel1a4.Visible = False
            Panel1a5.Visible = False
            Panel1a6.Visible = False
            Panel1a7.Visible = False
            Panel1b1.Visible = False
            Panel1b2.Visible = False
            Panel1b3.Visible = False
            Panel03.Visible = False
            Panel2b.Visible = False
            Panel05.Visible = False
            Panel4a.Visible = False
            Panel08.Visible = False
            ' lbKlik and Klik are made visible for every mode, and only mode 6 hides them again in
            ' its own start block.
            lbKlik.Visible = True
            Klik.Visible = True
            ' KlikX starts hidden. The praise blocks further down show it after a right answer,
            ' and a later block can hide it again in the same tick, depending on lbTel6.
            KlikX.Visible = False
            titel.Visible = True
            ' All thirty-five clown pictures are hidden here; modes 1 and 2 then show the same
            ' fourteen of them.
            clown1.Visible = False
            clown2.Visible = False
            clown3.Visible = False
            clown4.Visible = False
            clown5.Visible = False
            clown6.Visible = False
            clown7.Visible = False
            clown8.Visible = False
            clown9.Visible = False
            clown10.Visible = False
            clown11.Visible = False
            clown12.Visible = False
            clown13.Visible = False
            clown14.Visible = False
            clown15.Visible = False
            clown16.Visible = False
            clown17.Visible = False
            clown18.Visible = False
            clown19.Visible = False
            clown20.Visible = False
            clown21.Visible = False
            clown22.Visible = False
            clown23.Visible = False
            clown24.Visible = False
            clown25.Visible = False
            clown26.Visible = False
            clown27.Visible = False
            clown28.Visible = False
            clown29.Visible = False
            clown30.Visible = False
            clown31.Visible = False
            clown32.Visible = False
            clown33.Visible = False
            clown34.Visible = False
            clown35.Visible = False
            ' All thirty-five blij pictures are hidden here; mode 3 then shows twelve of them and
            ' mode 4 fifteen.
            blij1.Visible = False
            blij2.Visible = False
            blij3.Visible = False
            blij4.Visible = False
            blij5.Visible = False
            blij6.Visible = False
            blij7.Visible = False
            blij8.Visible = False
            blij9.Visible = False
            blij10.Visible = False
            blij11.Visible = False
            blij12.Visible = False
            blij13.Visible = False
            blij14.Visible = False
            blij15.Visible = False
            blij16.Visible = False
            blij17.Visible = False
            blij18.Visible = False
            blij19.Visible = False
            blij20.Visible = False
            blij21.Visible = False
            blij22.Visible = False
            blij23.Visible = False
            blij24.Visible = False
            blij25.Visible = False
            blij26.Visible = False
            blij27.Visible = False
            blij28.Visible = False
            blij29.Visible = False
            blij30.Visible = False
            blij31.Visible = False
            blij32.Visible = False
            blij33.Visible = False
            blij34.Visible = False
            blij35.Visible = False
            ' h1 to h5 and v1 to v7 are hidden; of these, only h1 to h3 are shown again in this
            ' method, by mode 4.
            h1.Visible = False
            h2.Visible = False
            h3.Visible = False
            h4.Visible = False
            h5.Visible = False
            v1.Visible = False
            v2.Visible = False
            v3.Visible = False
            v4.Visible = False
            v5.Visible = False
            v6.Visible = False
            v7.Visible = False
            ' The b pictures and r6 are only ever hidden in this method, here and once more in
            ' mode 1's start block.
            b1a.Visible = False
            b1b.Visible = False
            b1c.Visible = False
            b1d.Visible = False
            b2a.Visible = False
            b2b.Visible = False
            b2c.Visible = False
            b2d.Visible = False
            b3a.Visible = False
            b3b.Visible = False
            b3c.Visible = False
            b3d.Visible = False
            b4a.Visible = False
            b4b.Visible = False
            b4c.Visible = False
            b4d.Visible = False
            b5a.Visible = False
            b5b.Visible = False
            b5c.Visible = False
            b5d.Visible = False
            b6a.Visible = False
            b6b.Visible = False
            b6c.Visible = False
            b6d.Visible = False
            b7a.Visible = False
            b7b.Visible = False
            b7c.Visible = False
            b7d.Visible = False
            b1a0.Visible = False
            b2a0.Visible = False
            b3a0.Visible = False
            b4a0.Visible = False
            b5a0.Visible = False
            b6a0.Visible = False
            b7a0.Visible = False
            r6.Visible = False
            ' Only mode 1 shows mnInfo again.
            mnInfo.Visible = False
            ' Modes 6 and 7 mark a solved slot by turning its lab label Aqua with red text. These
            ' assignments return all twenty slots to LemonChiffon with blue text, so marks from an
            ' earlier run do not carry over into the new one.
            lab1.BackColor = Color.LemonChiffon
            lab2.BackColor = Color.LemonChiffon
            lab3.BackColor = Color.LemonChiffon
            lab4.BackColor = Color.LemonChiffon
            lab5.BackColor = Color.LemonChiffon
            lab6.BackColor = Color.LemonChiffon
            lab7.BackColor = Color.LemonChiffon
            lab8.BackColor = Color.LemonChiffon
            lab9.BackColor = Color.LemonChiffon
            lab10.BackColor = Color.LemonChiffon
            lab11.BackColor = Color.LemonChiffon
            lab12.BackColor = Color.LemonChiffon
            lab13.BackColor = Color.LemonChiffon
            lab14.BackColor = Color.LemonChiffon
            lab15.BackColor = Color.LemonChiffon
            lab16.BackColor = Color.LemonChiffon
            lab17.BackColor = Color.LemonChiffon
            lab18.BackColor = Color.LemonChiffon
            lab19.BackColor = Color.LemonChiffon
            lab20.BackColor = Color.LemonChiffon
            lab1.ForeColor = Color.Blue
            lab2.ForeColor = Color.Blue
            lab3.ForeColor = Color.Blue
            lab4.ForeColor = Color.Blue
            lab5.ForeColor = Color.Blue
            lab6.ForeColor = Color.Blue
            lab7.ForeColor = Color.Blue
            lab8.ForeColor = Color.Blue
            lab9.ForeColor = Color.Blue
            lab10.ForeColor = Color.Blue
            lab11.ForeColor = Color.Blue
            lab12.ForeColor = Color.Blue
            lab13.ForeColor = Color.Blue
            lab14.ForeColor = Color.Blue
            lab15.ForeColor = Color.Blue
            lab16.ForeColor = Color.Blue
            lab17.ForeColor = Color.Blue
            lab18.ForeColor = Color.Blue
            lab19.ForeColor = Color.Blue
            lab20.ForeColor = Color.Blue
            ' lab1 is left out because modes 6 and 7 write their first task into lab1 themselves.
            ' lab2 to lab20 start empty and are filled in one by one as those modes advance.
            lab2.Text = ""
            lab3.Text = ""
            lab4.Text = ""
            lab5.Text = ""
            lab6.Text = ""
            lab7.Text = ""
            lab8.Text = ""
            lab9.Text = ""
            lab10.Text = ""
            lab11.Text = ""
            lab12.Text = ""
            lab13.Text = ""
            lab14.Text = ""
            lab15.Text = ""
            lab16.Text = ""
            lab17.Text = ""
            lab18.Text = ""
            lab19.Text = ""
            lab20.Text = ""
            ' At the start only raad0, the prompt to fill in at the question mark, is shown. raad1
            ' to raad3 and the hint line raad3a appear later, as praise or help after the first
            ' answer.
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad3a.Visible = False
            ' goed1 to goed3 and fout1 are hidden here, but goedx and foutx are left alone; the
            ' sound and score blocks below read and clear those two.
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            ' The labels and the fields are zeroed together, so the shown score and the counted
            ' score start out equal.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' The evaluation panel and the pictures picBlij, picFier and picSip are hidden at
            ' every start, and nothing in this method shows them again.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If
        '******************************************************************************************************************************************************************************************************************************************************
        '8 mogelijkheden
        '******************************************************************************************************************************************************************************************************************************************************
        If lbTel1.Text = "1+" Then             'oefenmogelijkheid1 gedeeld prodgetal
            ' Changing "1+" to "1" makes this branch run once and starts mode 1 at step 1. The
            ' hint and reveal blocks below key on this counter's later values.
            lbTel1.Text = "1"
            ' The raad texts are built once, when the mode starts, so they hold the name as it was
            ' typed at that moment. Editing tbNaam later does not change them until the next
            ' start.
            raad1.Text = "Goed, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Juist, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Antwoord op de vraag hieronder."
            mnInfo.Visible = True
            Panel01.Visible = True
            Panel1b1.Visible = True
            ' Fourteen clowns are shown, as seven index pairs five apart: 2 and 4, 7 and 9, on up
            ' to 32 and 34. That count fits the first task, whose worked answer at steps 5 to 7
            ' below reads 14 : 7 = 2.
            clown2.Visible = True
            clown4.Visible = True
            clown7.Visible = True
            clown9.Visible = True
            clown12.Visible = True
            clown14.Visible = True
            clown17.Visible = True
            clown19.Visible = True
            clown22.Visible = True
            clown24.Visible = True
            clown27.Visible = True
            clown29.Visible = True
            clown32.Visible = True
            clown34.Visible = True
            ' r1 to r5 are shown only by mode 1. The shared reset hides r6 but not r1 to r5, so
            ' they stay visible after leaving mode 1 for another mode.
            r1.Visible = True
            r2.Visible = True
            r3.Visible = True
            r4.Visible = True
            r5.Visible = True
            ' The "?" marks the field answered first. Every other answer field of the mode is
            ' cleared, so a restart leaves no answers from the previous run.
            prod1t.Text = "?"
            prod1e.Text = ""
            deeltal2t.Text = ""
            deeltal3t.Text = ""
            deeltal4t.Text = ""
            deeltal5t.Text = ""
            deeltal6t.Text = ""
            deeltal7t.Text = ""
            deeltal1e.Text = ""
            deeltal2e.Text = ""
            deeltal1e.Text = ""
            deeltal2e.Text = ""
            deeltal3e.Text = ""
            deeltal4e.Text = ""
            deeltal5e.Text = ""
            deeltal6e.Text = ""
            deeltal7e.Text = ""
            deler1.Text = ""
            deler2.Text = ""
            deler3.Text = ""
            deler4.Text = ""
            deler5.Text = ""
            deler6.Text = ""
            deler7.Text = ""
            quot1.Text = ""
            quot2.Text = ""
            quot3.Text = ""
            quot4.Text = ""
            quot5.Text = ""
            quot6.Text = ""
            quot7.Text = ""
            fac1.Text = ""
            fac2.Text = ""
            r6.Visible = False
            b1a0.Visible = False
            b2a0.Visible = False
            b3a0.Visible = False
            b4a0.Visible = False
            b5a0.Visible = False
            b6a0.Visible = False
            b7a0.Visible = False
        ElseIf lbTel2.Text = "1+" Then         'oefenmogelijkheid2 gedeeld prodgget goed en fout
            ' Runs once, like mode 1. Its steps map to different hints than mode 1's; see the hint
            ' chain below.
            lbTel2.Text = "1"
            ' Mode 2 reuses mode 1's panels and the same fourteen clowns. It clears the b fields
            ' deeltal1bt, deeltal1be, deler1b and quot1b, which are the fields that Klik2's mode 2
            ' steps write into.
            raad1.Text = "Goed zo, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Fijn zo, " + tbNaam.Text + " ! Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Antwoord op de vraag hieronder."
            Panel01.Visible = True
            Panel1b1.Visible = True
            clown2.Visible = True
            clown4.Visible = True
            clown7.Visible = True
            clown9.Visible = True
            clown12.Visible = True
            clown14.Visible = True
            clown17.Visible = True
            clown19.Visible = True
            clown22.Visible = True
            clown24.Visible = True
            clown27.Visible = True
            clown29.Visible = True
            clown32.Visible = True
            clown34.Visible = True
            prod1t.Text = "?"
            prod1e.Text = ""
            deeltal1bt.Text = ""
            deeltal1be.Text = ""
            deler1b.Text = ""
            quot1b.Text = ""
            fac1.Text = ""
            fac2.Text = ""
            '****************************************************************************************************************************************************************************************************************************************************
        ElseIf lbTel3.Text = "1+" Then         'oefenmogelijkheid3 groepjesteken
            ' Runs once; mode 3 has no hint chain of its own, so a wrong answer only shows raad3
            ' again.
            lbTel3.Text = "1"
            ' The LavenderBlush colour set here comes after the reset's LightGreen, so it wins for
            ' this run; mode 4 does the same.
            raad1.Text = "Proficiat, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Prachtig, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "    Fout, " + tbNaam.Text + " !  Kijk naar het voorbeeld en probeer opnieuw."
            Panel00.BackColor = Color.LavenderBlush
            Panel03.Visible = True
            Panel2b.Visible = True
            ' Twelve blij pictures are shown, in three runs of four whose first indices are seven
            ' apart: 1, 3, 5, 7, then 8, 10, 12, 14, then 15, 17, 19, 21.
            blij1.Visible = True
            blij3.Visible = True
            blij5.Visible = True
            blij7.Visible = True
            blij8.Visible = True
            blij10.Visible = True
            blij12.Visible = True
            blij14.Visible = True
            blij15.Visible = True
            blij17.Visible = True
            blij19.Visible = True
            blij21.Visible = True
            ' deeltal0ct is marked as the first field to answer. Every other mode 3 field is
            ' blanked, so nothing from a previous run remains visible.
            deeltal0ct.Text = "?"
            deeltal1ct.Text = ""
            deeltal2ct.Text = ""
            deeltal0ce.Text = ""
            deeltal1ce.Text = ""
            deeltal2ce.Text = ""
            deler0c.Text = ""
            deler1c.Text = ""
            deler2c.Text = ""
            quot0c.Text = ""
            quot1c.Text = ""
            quot2c.Text = ""
            '****************************************************************************************************************************************************************************************************************************************************
        ElseIf lbTel4.Text = "1+" Then         'oefenmogelijkheid4 groepjesteken
            ' Runs once; mode 4 also falls back to showing raad3 on a wrong answer.
            lbTel4.Text = "1"
            ' Mode 4 shows Panel03 like mode 3 but leaves Panel2b hidden, and it adds h1 to h3.
            raad1.Text = "Zeer goed, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Mooi zo, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "    Fout, " + tbNaam.Text + " !  Kijk naar het voorbeeld en probeer opnieuw."
            Panel00.BackColor = Color.LavenderBlush
            Panel03.Visible = True
            ' Fifteen blij pictures are shown, in three runs of five consecutive indices: 2 to 6,
            ' 9 to 13 and 16 to 20.
            blij2.Visible = True
            blij3.Visible = True
            blij4.Visible = True
            blij5.Visible = True
            blij6.Visible = True
            blij9.Visible = True
            blij10.Visible = True
            blij11.Visible = True
            blij12.Visible = True
            blij13.Visible = True
            blij16.Visible = True
            blij17.Visible = True
            blij18.Visible = True
            blij19.Visible = True
            blij20.Visible = True
            h1.Visible = True
            h2.Visible = True
            h3.Visible = True
            deeltal1dt.Text = ""
            deeltal1de.Text = ""
            deeltal2dt.Text = ""
            deeltal2de.Text = ""
            deeltal3dt.Text = ""
            deeltal3de.Text = ""
            ' In mode 4 the first question asks for the divisor.
            deler1d.Text = "?"
            deler2d.Text = ""
            deler3d.Text = ""
            quot1d.Text = ""
            quot2d.Text = ""
            quot3d.Text = ""
            fac1d.Text = ""
            fac2d.Text = ""
            fac3d.Text = ""
            fac4d.Text = ""
            prod1dt.Text = ""
            prod1de.Text = ""
            prod2dt.Text = ""
            prod2de.Text = ""
        ElseIf lbTel5.Text = "1+" Then         'oefenmogelijkheid5 herhaald aftrekken
            ' Runs once; the counter's later values select the mode 5 hints below.
            lbTel5.Text = "1"
            raad1.Text = "Flink zo, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Knap zo, " + tbNaam.Text + " ! Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Antwoord op de vraag hieronder."
            ' Worked example of repeated subtraction: 18 : 3 = 6, because 3 can be taken from 18
            ' six times before reaching 0.
            oef1e.Text = "18 - 3 - 3 - 3 - 3 - 3 - 3   =   0"
            ' Mode 5 uses the Moccasin colour, which mode 8 also uses.
            Panel00.BackColor = Color.Moccasin
            Panel05.Visible = True
            ' All four deeltal digit pairs and the divisor, quotient, fac and prod fields are
            ' blanked. The mode 5 steps of the answer buttons then fill them in one at a time; for
            ' example, Klik2 writes deeltal1ee at step 43.
            deeltal1et.Text = ""
            deeltal1ee.Text = ""
            deeltal2et.Text = ""
            deeltal2ee.Text = ""
            deeltal3et.Text = ""
            deeltal3ee.Text = ""
            deeltal4et.Text = ""
            deeltal4ee.Text = ""
            ' In mode 5 the first question also asks for the divisor.
            deler1e.Text = "?"
            deler2e.Text = ""
            deler3e.Text = ""
            deler4e.Text = ""
            quot1e.Text = ""
            quot2e.Text = ""
            quot3e.Text = ""
            quot4e.Text = ""
            fac1e.Text = ""
            fac2e.Text = ""
            fac3e.Text = ""
            fac4e.Text = ""
            fac5e.Text = ""
            fac6e.Text = ""
            fac7e.Text = ""
            fac8e.Text = ""
            prod1et.Text = ""
            prod1ee.Text = ""
            prod2et.Text = ""
            prod2ee.Text = ""
            prod3et.Text = ""
            prod3ee.Text = ""
            prod4et.Text = ""
            prod4ee.Text = ""
            '********************************************************************************************************************************************************************************
        ElseIf lbTel6.Text = "1+" Then         'oefenmogelijkheid6 deel en prodgetal
            ' Runs once; the steps from 2 onwards fill the lab slots below.
            lbTel6.Text = "1"
            ' 8 : 4 = 2, because 8 = 4 x 2.
            info.Text = "Klik    op    de    passende  oefening    ----      8 :  4 = 2, w  a  n t               8 = 4 x  2"
            ' This replaces the raad0 text from the shared reset. In this mode the answer starts
            ' with the divisor.
            raad0.Text = "Begin je antwoord met de deler, " + tbNaam.Text + "."
            raad1.Text = "   Uitstekend, " + tbNaam.Text + " !  Lees wat je nu ziet in het blauwe vak"
            raad2.Text = "    Schitterend, " + tbNaam.Text + " !  Lees wat je nu ziet in het blauwe vak"
            raad3.Text = "   Fout, " + tbNaam.Text + " !   Kijk naar het voorbeeld in het groene vak."
            Panel00.BackColor = Color.LemonChiffon
            ' The title gets a wider box and a new place for this mode's longer text. The reset
            ' puts it back at x 119 with width 671 on the next start.
            titel.Location = New Point(139, 10)
            titel.Size = New Size(692, 42)
            titel.Text = "G e d e e l d    en    m a a l    bij elkaar doen passen"
            Panel6.Size = New Size(978, 65)
            Panel00.Size = New Size(972, 62)
            raad0.Size = New Size(980, 50)
            raad1.Size = New Size(980, 50)
            raad2.Size = New Size(980, 50)
            raad3.Size = New Size(980, 50)
            ' lab1 starts as the first task, and step 2 below replaces it with the solved pair.
            lab1.Text = "6 : 2"
            ' Mode 6 hides lbKlik and Klik, which every other mode leaves visible after the reset.
            lbKlik.Visible = False
            Klik.Visible = False
            Panel0.Visible = True
            Panel4a.Visible = True
            Klik.Visible = False
            ' Mode 6 uses fifteen pairs, so lab16 to lab20 are hidden. The reset does not touch
            ' their visibility, which is why mode 7 shows them again.
            lab16.Visible = False
            lab17.Visible = False
            lab18.Visible = False
            lab19.Visible = False
            lab20.Visible = False
            l1.Text = "6 : 2"
            ' Only this second value stays in l1; the "6 : 2" written on the line above is
            ' replaced at once.
            l1.Text = "1 x 7"
            ' The sixteen l cards are the products to pick from. Steps 2 to 16 below blank fifteen
            ' of them as each division is solved. l15 ("7 x 2") is not blanked in that round.
            l2.Text = "3 x 2"
            l3.Text = "3 x 1"
            l4.Text = "2 x 3"
            l5.Text = "2 x 6"
            l6.Text = "3 x 3"
            l7.Text = "2 x 5"
            l8.Text = "9 x 1"
            l9.Text = "3 x 4"
            l10.Text = "2 x 4"
            l11.Text = "5 x 1"
            l12.Text = "4 x 3"
            l13.Text = "4 x 2"
            l14.Text = "6 x 2"
            l15.Text = "7 x 2"
            l16.Text = "2 x 2"
            '*****************************************************************************************************************************************************************************************************************************************************
        ElseIf lbTel7.Text = "1+" Then         'oefenmogelijkheid7 deling of vermindering
            ' Runs once. Mode 7 shows forty tasks in twenty lab slots, reusing the slots after the
            ' twentieth.
            lbTel7.Text = "1"
            ' Mode 7 mixes division and subtraction. raad0 tells the child to watch the sign, and
            ' the worked lines below label each task "deel" or "min".
            raad0.Text = "Kijk goed naar het teken, " + tbNaam.Text + "."
            raad1.Text = "   Fantantisch, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "    Formidabel, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !      Probeer opnieuw."
            Panel00.BackColor = Color.LemonChiffon
            ' The shorter title gets a narrower box at a new position. Mode 7 does not widen the
            ' panels, so it keeps the reset's 878 and 872 widths.
            titel.Location = New Point(242, 10)
            titel.Size = New Size(384, 42)
            titel.Text = "G e d e e l d       of       m i n"
            ' The first task, 14 : 2, matches counter value 11 in the mode 7 block below.
            lab1.Text = "14 : 2"
            Panel0.Visible = True
            ' Shows again the slots that mode 6 may have hidden.
            lab16.Visible = True
            lab17.Visible = True
            lab18.Visible = True
            lab19.Visible = True
            lab20.Visible = True
            '********************************************************************************************************************************************************************************************************************************************
        ElseIf lbTel8.Text = "1+" Then          'oefenmogelijkheid8 deling verschil staafdiagram
            ' Runs once; counter values 2 to 41 then fill in the answers one by one.
            lbTel8.Text = "1"
            raad1.Text = "Prima, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Bravo, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Probeer opnieuw."
            Panel00.BackColor = Color.Moccasin
            ' oef0 shows the same task as oef1, 2 : 1.
            oef0.Text = "2 : 1"
            Panel08.Visible = True
            ' Stopping before zeroing and then starting means the timing begins at 0, even if an
            ' earlier mode 8 run left the chronometer going.
            tChrono.Stop()
            Chrono = 0
            tChrono.Start()                    'Chronometer start
            Chrono = Chrono
            lbTijd1.Visible = False
            lbTijd2.Visible = False
            lbSec.Visible = False
            ' info1a is shown only here. It is hidden again if the first answer of mode 8 is wrong
            ' while the counter still reads 1.
            info1a.Visible = True
            ' verschil1c is the field that the answer buttons write into for this mode. Klik2
            ' writes "2" there at counter values 1, 2, 5, 14, 24, 25, 29, 35, 36 and 40, and each
            ' of those tasks has quotient 2, for example oef5, 4 : 2, and oef29, 20 : 10.
            verschil1c.Visible = True
            oefx.Text = ""
            ' The "?" marks the first difference to answer.
            verschil1c.Text = "?"
            ' There are forty tasks, oef1 to oef40. Their answers go into p1 to p10 and v11 to
            ' v40, one per correct answer, through the last block of this method. oef9 and oef15
            ' have a dividend of 0, so their quotient is 0.
            oef1.Text = "2 : 1    ="
            oef2.Text = "8 : 4    ="
            oef3.Text = "6 : 6    ="
            oef4.Text = "8 : 1    ="
            oef5.Text = "4 : 2    ="
            oef6.Text = "1 : 1    ="
            oef7.Text = "8 : 2    ="
            oef8.Text = "5 : 5    ="
            oef9.Text = "0 : 7    ="
            oef10.Text = "6 : 2    ="
            oef11.Text = "3 : 3    ="
            oef12.Text = "7 : 7    ="
            oef13.Text = "9 : 1    ="
            oef14.Text = "6 : 3    ="
            oef15.Text = "0 : 9    ="
            oef16.Text = "4 : 4    ="
            oef17.Text = "8 : 8    ="
            oef18.Text = "4 : 1    ="
            oef19.Text = "9 : 3    ="
            oef20.Text = "3 : 1    ="
            oef21.Text = "10 : 2    ="
            oef22.Text = "12 : 3    ="
            oef23.Text = "15 : 5    ="
            oef24.Text = "12 : 6    ="
            oef25.Text = "18 : 9    ="
            oef26.Text = "18 : 2    ="
            oef27.Text = "18 : 6    ="
            oef28.Text = "18 : 3    ="
            oef29.Text = "20 : 10  ="
            oef30.Text = "14 : 2    ="
            oef31.Text = "16 : 2    ="
            oef32.Text = "15 : 3    ="
            oef33.Text = "12 : 4    ="
            oef34.Text = "20 : 5    ="
            oef35.Text = "14 : 7    ="
            oef36.Text = "16 : 8    ="
            oef37.Text = "16 : 4    ="
            oef38.Text = "12 : 2    ="
            oef39.Text = "20 : 4    ="
            oef40.Text = "10 : 5    ="
            p1.Text = ""
            p2.Text = ""
            p3.Text = ""
            p4.Text = ""
            p5.Text = ""
            p6.Text = ""
            p7.Text = ""
            p8.Text = ""
            p9.Text = ""
            p10.Text = ""
            v11.Text = ""
            v12.Text = ""
            v13.Text = ""
            v14.Text = ""
            v15.Text = ""
            v16.Text = ""
            v17.Text = ""
            v18.Text = ""
            v19.Text = ""
            v20.Text = ""
            v21.Text = ""
            v22.Text = ""
            v23.Text = ""
            v24.Text = ""
            v25.Text = ""
            v26.Text = ""
            v27.Text = ""
            v28.Text = ""
            v29.Text = ""
            v30.Text = ""
            v31.Text = ""
            v32.Text = ""
            v33.Text = ""
            v34.Text = ""
            v35.Text = ""
            v36.Text = ""
            v37.Text = ""
            v38.Text = ""
            v39.Text = ""
            v40.Text = ""
        End If
        '********************************************************************************************************************************************************************************************************************************************************
        If goedx.Visible = True And aan.Visible = True Then
            ' Setting URL on the Windows Media Player control loads the file, and it plays at once
            ' while the player's autoStart setting is on. The path is absolute, so the sound files
            ' must sit at exactly this location.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"   'goed := goed3
        ElseIf foutx.Visible = True And aan.Visible = True Then
            ' Because of the ElseIf, only the right-answer sound plays if goedx and foutx are both
            ' visible; the score block below likewise handles only goedx in that case.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"   'fout := fout3
        End If
        '*******************************************************************************************************************************************************************************************************************************************************
        If goedx.Visible = True Then
            ' goedx is hidden right after its sound, so the score calls below run once per right
            ' answer even though this method runs again on the next tick.
            goedx.Visible = False
            ' A right answer also hides the cross fout1, so the hint blocks further down stop
            ' matching.
            fout1.Visible = False
            ' Assigning the Int16 score to Text turns it into its decimal string.
            lbGoed.Text = GoedScore()                              'score lbGoed
            ' On a right answer the three score calls run in this order. The wrong-answer branch
            ' calls FoutScore in place of GoedScore, followed by the same TotaalScore and OpScore.
            lbTot.Text = TotaalScore()                              'score lbTot
            lbOp.Text = OpScore()                                  'score lbOp
        ElseIf foutx.Visible = True Then
            ' A wrong answer clears the praise lines and the goed labels, so the text of an
            ' earlier correct answer does not stay on screen.
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            ' Hiding goed1 to goed3 also keeps the praise blocks below from starting their timers
            ' for this answer.
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            lbFout.Text = FoutScore()                              'score lbFout
            lbTot.Text = TotaalScore()                              'score lbTot
            lbOp.Text = OpScore()                                  'score lbOp
        End If
        '*******************************************************************************************************************************************************************************************************************************************************************************

        If goed1.Visible = True And lbTel6.Text <> "0" Then
            ' This first praise chain fires, in any mode, when lbTel6 holds anything other than
            ' the string "0". goed1 shows raad1, while goed2 and goed3 both show raad2, and each
            ' branch starts Timer3000.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            fout1.Visible = False
            Timer3000.Enabled = True
            ' The KlikX shown here can be hidden again a few blocks down, where the same goed test
            ' is made against lbTel6 as a number.
            KlikX.Visible = True
        ElseIf goed2.Visible = True And lbTel6.Text <> "0" Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            fout1.Visible = False
            Timer3000.Enabled = True
            KlikX.Visible = True
        ElseIf goed3.Visible = True And lbTel6.Text <> "0" Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            fout1.Visible = False
            Timer3000.Enabled = True
            KlikX.Visible = True
            '*******************************************************************************************************************************************************************************************************************************************************
        ElseIf goed1.Visible = True And lbTel8.Text <> "0" Then
            ' These lbTel8 branches sit after the three lbTel6 branches in a single ElseIf chain.
            ' They are reached only when lbTel6 reads exactly "0"; with any other lbTel6 text, a
            ' visible goed label has already matched above.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            fout1.Visible = False
            ' Timer1000 is also enabled when mode 8 reaches its last task, so the same timer
            ' follows the final answer.
            Timer1000.Enabled = True
            KlikX.Visible = True
        ElseIf goed2.Visible = True And lbTel8.Text <> "0" Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            fout1.Visible = False
            Timer1000.Enabled = True
            KlikX.Visible = True
        ElseIf goed3.Visible = True And lbTel8.Text <> "0" Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            fout1.Visible = False
            Timer1000.Enabled = True
            KlikX.Visible = True
        End If
        '********************************************************************************************************************************************************************************************************************************************************************
        If goed1.Visible = True Then
            ' This third block stands apart from the two chains above, so a right answer starts
            ' Timer1500 as well, in every mode. It repeats the raad choice and also hides raad3a,
            ' the hint line.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            raad3a.Visible = False
            fout1.Visible = False
            ' Timer1500 is enabled again on each tick for as long as a goed label stays visible.
            Timer1500.Enabled = True
            KlikX.Visible = True
        ElseIf goed2.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            raad3a.Visible = False
            fout1.Visible = False
            Timer1500.Enabled = True
            KlikX.Visible = True
        ElseIf goed3.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            raad3a.Visible = False
            fout1.Visible = False
            Timer1500.Enabled = True
            KlikX.Visible = True
        End If
        '********************************************************************************************************************************************************************************************************************************************************************
        If goed1.Visible = True And lbTel6.Text <> 0 Or goed2.Visible = True And lbTel6.Text <> 0 Or goed3.Visible = True And lbTel6.Text <> 0 Then
            ' When a goed label is visible, KlikX, which the blocks above have just shown, ends
            ' this tick visible only if lbTel6's text equals the number 0. And binds tighter than
            ' Or, so each goed test is paired with its own lbTel6 test.
            KlikX.Visible = False
        End If
        '********************************************************************************************************************************************************************************************************************************************************************
        If lbTel8.Text = "41" Then                                         'bij grafiek 0 verschil 3 sec ; dan tijd
            ' v40 is written here, before the counter moves from 41 to 42 in this same block;
            ' oef40 is 10 : 5, so the answer shown is 2.
            If goed3.Visible = True Then v40.Text = "2"
            lbTel8.Text = "42"
            ' Stopping tChrono freezes Chrono at the value reached over the forty tasks, which
            ' started counting from 0 when mode 8 began.
            tChrono.Stop()
            lbTijd2.Visible = True
            ' Chrono's value is shown in lbTijd2 while lbTijd1 stays hidden, so only the final
            ' time appears.
            lbTijd2.Text = Chrono   'Tijd chronometer
            lbTijd1.Visible = False
            Timer1000.Enabled = True
        End If
        '**************************************************************************************************************************************************************************************************************************************************************************************************
        If fout1.Visible = True And lbTel1.Text <> 0 Or fout1.Visible = True And lbTel2.Text <> 0 Or fout1.Visible = True And lbTel5.Text <> 0 Then
            ' A wrong answer in modes 1, 2 and 5 shows both raad3 and the hint line raad3a. Each
            ' test compares a counter's text with the number 0, not the string "0", and And pairs
            ' each test with fout1 before Or joins the three.
            raad3.Visible = True
            raad3a.Visible = True
        End If
        '**************************************************************************************************************************************************************************************************************************************************************************************************
        If fout1.Visible = True And lbTel8.Text = "1" Then
            ' A wrong first answer in mode 8 removes the info1a panel that the mode 8 start
            ' showed.
            info1a.Visible = False
        End If
        '**************************************************************************************************************************************************************************************************************************************************************************************************
        If fout1.Visible = True And lbTel1.Text = "1" Or fout1.Visible = True And lbTel1.Text = "11" Or fout1.Visible = True And lbTel1.Text = "21" Or fout1.Visible = True And lbTel1.Text = "31" Or fout1.Visible = True And lbTel1.Text = "41" Or fout1.Visible = True And lbTel1.Text = "51" Or fout1.Visible = True And lbTel2.Text = "1" Or fout1.Visible = True And lbTel2.Text = "11" Or fout1.Visible = True And lbTel2.Text = "21" Or fout1.Visible = True And lbTel2.Text = "31" Or fout1.Visible = True And lbTel2.Text = "41" Or fout1.Visible = True And lbTel2.Text = "51" Then
            ' This chain picks the clown hint for modes 1 and 2 from the last digit of the
            ' counter, with the tens digit marking the task. In mode 1 a last digit of 1 or 2 asks
            ' how many clowns there are, 3 or 4 asks for the total, 5 or 7 for the number of
            ' groups, and 6 or 8 for the clowns in each group. A wrong answer at lbTel1 "36", for
            ' example, reaches the 6 branch and asks for the clowns in each group.
            raad3a.Text = "Hoeveel  clowns  zie  je ?"
            '**************************************************************************************************************************************************************************************************************************************************************************************************
        ElseIf fout1.Visible = True And lbTel1.Text = "2" Or fout1.Visible = True And lbTel1.Text = "12" Or fout1.Visible = True And lbTel1.Text = "22" Or fout1.Visible = True And lbTel1.Text = "32" Or fout1.Visible = True And lbTel1.Text = "42" Or fout1.Visible = True And lbTel1.Text = "52" Or fout1.Visible = True And lbTel2.Text = "2" Or fout1.Visible = True And lbTel2.Text = "12" Or fout1.Visible = True And lbTel2.Text = "22" Or fout1.Visible = True And lbTel2.Text = "32" Or fout1.Visible = True And lbTel2.Text = "42" Or fout1.Visible = True And lbTel2.Text = "52" Then
            ' This gives the same hint as the branch above, for the second step of each task.
            raad3a.Text = "Hoeveel  clowns  zie  je ?"
            '**************************************************************************************************************************************************************************************************************************************************************************************************
        ElseIf fout1.Visible = True And lbTel1.Text = "3" Or fout1.Visible = True And lbTel1.Text = "13" Or fout1.Visible = True And lbTel1.Text = "23" Or fout1.Visible = True And lbTel1.Text = "33" Or fout1.Visible = True And lbTel1.Text = "43" Or fout1.Visible = True And lbTel1.Text = "53" Or fout1.Visible = True And lbTel2.Text = "4" Or fout1.Visible = True And lbTel2.Text = "14" Or fout1.Visible = True And lbTel2.Text = "24" Or fout1.Visible = True And lbTel2.Text = "34" Or fout1.Visible = True And lbTel2.Text = "44" Or fout1.Visible = True And lbTel2.Text = "54" Then
            ' In mode 2 the digits map differently: a last digit of 4 or 5 asks for the total, 3
            ' for the clowns in each group, 6 or 7 for the groups, and 8 again for the clowns in
            ' each group.
            raad3a.Text = "Hoeveel  clowns  zie  je  in  totaal ?"
            '**************************************************************************************************************************************************************************************************************************************************************************************************
        ElseIf fout1.Visible = True And lbTel1.Text = "4" Or fout1.Visible = True And lbTel1.Text = "14" Or fout1.Visible = True And lbTel1.Text = "24" Or fout1.Visible = True And lbTel1.Text = "34" Or fout1.Visible = True And lbTel1.Text = "44" Or fout1.Visible = True And lbTel1.Text = "54" Or fout1.Visible = True And lbTel2.Text = "5" Or fout1.Visible = True And lbTel2.Text = "15" Or fout1.Visible = True And lbTel2.Text = "25" Or fout1.Visible = True And lbTel2.Text = "35" Or fout1.Visible = True And lbTel2.Text = "45" Or fout1.Visible = True And lbTel2.Text = "55" Then
            raad3a.Text = "Hoeveel  clowns  zie  je  in  totaal ?"
            '**************************************************************************************************************************************************************************************************************************************************************************************************
        ElseIf fout1.Visible = True And lbTel1.Text = "5" Or fout1.Visible = True And lbTel1.Text = "15" Or fout1.Visible = True And lbTel1.Text = "25" Or fout1.Visible = True And lbTel1.Text = "35" Or fout1.Visible = True And lbTel1.Text = "45" Or fout1.Visible = True And lbTel1.Text = "55" Or fout1.Visible = True And lbTel2.Text = "6" Or fout1.Visible = True And lbTel2.Text = "16" Or fout1.Visible = True And lbTel2.Text = "26" Or fout1.Visible = True And lbTel2.Text = "36" Or fout1.Visible = True And lbTel2.Text = "46" Or fout1.Visible = True And lbTel2.Text = "56" Then
            ' lbTel2 step 6 is listed here and again two branches down. The first match wins, and
            ' both ask for the number of groups.
            raad3a.Text = "Hoeveel  groepjes  met  clowns  zie  je ?"
            '**************************************************************************************************************************************************************************************************************************************************************************************************
        ElseIf fout1.Visible = True And lbTel1.Text = "6" Or fout1.Visible = True And lbTel1.Text = "16" Or fout1.Visible = True And lbTel1.Text = "26" Or fout1.Visible = True And lbTel1.Text = "36" Or fout1.Visible = True And lbTel1.Text = "46" Or fout1.Visible = True And lbTel1.Text = "56" Or fout1.Visible = True And lbTel2.Text = "3" Or fout1.Visible = True And lbTel2.Text = "13" Or fout1.Visible = True And lbTel2.Text = "23" Or fout1.Visible = True And lbTel2.Text = "33" Or fout1.Visible = True And lbTel2.Text = "43" Or fout1.Visible = True And lbTel2.Text = "53" Then
            raad3a.Text = "Hoeveel  clowns  zie  je  in  elk  groepje ?"
            '**************************************************************************************************************************************************************************************************************************************************************************************************
        ElseIf fout1.Visible = True And lbTel1.Text = "7" Or fout1.Visible = True And lbTel1.Text = "17" Or fout1.Visible = True And lbTel1.Text = "27" Or fout1.Visible = True And lbTel1.Text = "37" Or fout1.Visible = True And lbTel1.Text = "47" Or fout1.Visible = True And lbTel1.Text = "57" Or fout1.Visible = True And lbTel2.Text = "6" Or fout1.Visible = True And lbTel2.Text = "16" Or fout1.Visible = True And lbTel2.Text = "26" Or fout1.Visible = True And lbTel2.Text = "36" Or fout1.Visible = True And lbTel2.Text = "46" Or fout1.Visible = True And lbTel2.Text = "56" Or fout1.Visible = True And lbTel2.Text = "7" Or fout1.Visible = True And lbTel2.Text = "17" Or fout1.Visible = True And lbTel2.Text = "27" Or fout1.Visible = True And lbTel2.Text = "37" Or fout1.Visible = True And lbTel2.Text = "47" Or fout1.Visible = True And lbTel2.Text = "57" Then
            ' For mode 2, the only steps this branch adds in practice are those ending in 7,
            ' because the steps ending in 6 already match two branches up.
            raad3a.Text = "Hoeveel  groepjes  met  clowns  zie  je ?"
            '**************************************************************************************************************************************************************************************************************************************************************************************************
        ElseIf fout1.Visible = True And lbTel1.Text = "8" Or fout1.Visible = True And lbTel1.Text = "18" Or fout1.Visible = True And lbTel1.Text = "28" Or fout1.Visible = True And lbTel1.Text = "38" Or fout1.Visible = True And lbTel1.Text = "48" Or fout1.Visible = True And lbTel1.Text = "58" Or fout1.Visible = True And lbTel2.Text = "8" Or fout1.Visible = True And lbTel2.Text = "18" Or fout1.Visible = True And lbTel2.Text = "28" Or fout1.Visible = True And lbTel2.Text = "38" Or fout1.Visible = True And lbTel2.Text = "48" Or fout1.Visible = True And lbTel2.Text = "58" Then
            raad3a.Text = "Hoeveel  clowns  zie  je  in  elk  groepje ?"
            '**************************************************************************************************************************************************************************************************************************************************************************************************
        ElseIf fout1.Visible = True Then
            ' When no listed counter value matches, raad3a keeps its text and only raad3 is shown
            ' again.
            raad3.Visible = True                'raad3 nog eens zien
        End If
        '********************************************************************************************************************************************************************************************************************************************************************************
        If lbTel1.Text = "5" Then
            ' Within each mode 1 task, steps 5, 6 and 7 fill every row at once: step 5 writes the
            ' dividend digits of rows 2 to 7, step 6 the divisor of all seven rows, and step 7 the
            ' quotient. These writes repeat on every tick while the counter rests on that value.
            ' Here the digits 1 and 4, with divisor 7 and quotient 2 from the next two steps, give
            ' rows that read 14 : 7 = 2.
            deeltal2t.Text = "1"
            deeltal2e.Text = "4"
            deeltal3t.Text = "1"
            deeltal3e.Text = "4"
            deeltal4t.Text = "1"
            deeltal4e.Text = "4"
            deeltal5t.Text = "1"
            deeltal5e.Text = "4"
            deeltal6t.Text = "1"
            deeltal6e.Text = "4"
            deeltal7t.Text = "1"
            deeltal7e.Text = "4"
        ElseIf lbTel1.Text = "6" Then
            ' Step 6 fills every divisor with 7. Klik2 answers step 6 by writing "2" into quot1
            ' and moving to 7, where the next branch copies 2 into all seven quotients.
            deler1.Text = "7"
            deler2.Text = "7"
            deler3.Text = "7"
            deler4.Text = "7"
            deler5.Text = "7"
            deler6.Text = "7"
            deler7.Text = "7"
        ElseIf lbTel1.Text = "7" Then
            quot1.Text = "2"
            quot2.Text = "2"
            quot3.Text = "2"
            quot4.Text = "2"
            quot5.Text = "2"
            quot6.Text = "2"
            quot7.Text = "2"

        ElseIf lbTel1.Text = "15" Then
            ' Second task, steps 15 to 17: the digits 1 and 5 with divisor 3 and quotient 5 read
            ' 15 : 3 = 5.
            deeltal2t.Text = "1"
            deeltal2e.Text = "5"
            deeltal3t.Text = "1"
            deeltal3e.Text = "5"
            deeltal4t.Text = "1"
            deeltal4e.Text = "5"
            deeltal5t.Text = "1"
            deeltal5e.Text = "5"
            deeltal6t.Text = "1"
            deeltal6e.Text = "5"
            deeltal7t.Text = "1"
            deeltal7e.Text = "5"
        ElseIf lbTel1.Text = "16" Then
            deler1.Text = "3"
            deler2.Text = "3"
            deler3.Text = "3"
            deler4.Text = "3"
            deler5.Text = "3"
            deler6.Text = "3"
            deler7.Text = "3"
        ElseIf lbTel1.Text = "17" Then
            quot1.Text = "5"
            quot2.Text = "5"
            quot3.Text = "5"
            quot4.Text = "5"
            quot5.Text = "5"
            quot6.Text = "5"
            quot7.Text = "5"
        ElseIf lbTel1.Text = "25" Then
            ' Third task, steps 25 to 27: the digits 1 and 2 with divisor 4 and quotient 3 read 12
            ' : 4 = 3.
            deeltal2t.Text = "1"
            deeltal2e.Text = "2"
            deeltal3t.Text = "1"
            deeltal3e.Text = "2"
            deeltal4t.Text = "1"
            deeltal4e.Text = "2"
            deeltal5t.Text = "1"
            deeltal5e.Text = "2"
            deeltal6t.Text = "1"
            deeltal6e.Text = "2"
            deeltal7t.Text = "1"
            deeltal7e.Text = "2"
        ElseIf lbTel1.Text = "26" Then
            deler1.Text = "4"
            deler2.Text = "4"
            deler3.Text = "4"
            deler4.Text = "4"
            deler5.Text = "4"
            deler6.Text = "4"
            deler7.Text = "4"
        ElseIf lbTel1.Text = "27" Then
            quot1.Text = "3"
            quot2.Text = "3"
            quot3.Text = "3"
            quot4.Text = "3"
            quot5.Text = "3"
            quot6.Text = "3"
            quot7.Text = "3"
        ElseIf lbTel1.Text = "35" Then
            ' Fourth task, steps 35 to 37: the digits 1 and 0 make 10, and 10 : 5 = 2; Klik2
            ' answers step 36 by writing 2 into quot1.
            deeltal2t.Text = "1"
            deeltal2e.Text = "0"
            deeltal3t.Text = "1"
            deeltal3e.Text = "0"
            deeltal4t.Text = "1"
            deeltal4e.Text = "0"
            deeltal5t.Text = "1"
            deeltal5e.Text = "0"
            deeltal6t.Text = "1"
            deeltal6e.Text = "0"
            deeltal7t.Text = "1"
            deeltal7e.Text = "0"
        ElseIf lbTel1.Text = "36" Then
            deler1.Text = "5"
            deler2.Text = "5"
            deler3.Text = "5"
            deler4.Text = "5"
            deler5.Text = "5"
            deler6.Text = "5"
            deler7.Text = "5"
        ElseIf lbTel1.Text = "37" Then
            quot1.Text = "2"
            quot2.Text = "2"
            quot3.Text = "2"
            quot4.Text = "2"
            quot5.Text = "2"
            quot6.Text = "2"
            quot7.Text = "2"
        ElseIf lbTel1.Text = "45" Then
            ' Fifth task, steps 45 to 47: the digits 1 and 8 with divisor 6 and quotient 3 read 18
            ' : 6 = 3.
            deeltal2t.Text = "1"
            deeltal2e.Text = "8"
            deeltal3t.Text = "1"
            deeltal3e.Text = "8"
            deeltal4t.Text = "1"
            deeltal4e.Text = "8"
            deeltal5t.Text = "1"
            deeltal5e.Text = "8"
            deeltal6t.Text = "1"
            deeltal6e.Text = "8"
            deeltal7t.Text = "1"
            deeltal7e.Text = "8"
        ElseIf lbTel1.Text = "46" Then
            deler1.Text = "6"
            deler2.Text = "6"
            deler3.Text = "6"
            deler4.Text = "6"
            deler5.Text = "6"
            deler6.Text = "6"
            deler7.Text = "6"
        ElseIf lbTel1.Text = "47" Then
            quot1.Text = "3"
            quot2.Text = "3"
            quot3.Text = "3"
            quot4.Text = "3"
            quot5.Text = "3"
            quot6.Text = "3"
            quot7.Text = "3"
        ElseIf lbTel1.Text = "55" Then
            ' Sixth task, steps 55 to 57: the digits 2 and 0 make 20, and 20 : 5 = 4.
            deeltal2t.Text = "2"
            deeltal2e.Text = "0"
            deeltal3t.Text = "2"
            deeltal3e.Text = "0"
            deeltal4t.Text = "2"
            deeltal4e.Text = "0"
            deeltal5t.Text = "2"
            deeltal5e.Text = "0"
            deeltal6t.Text = "2"
            deeltal6e.Text = "0"
            deeltal7t.Text = "2"
            deeltal7e.Text = "0"
        ElseIf lbTel1.Text = "56" Then
            deler1.Text = "5"
            deler2.Text = "5"
            deler3.Text = "5"
            deler4.Text = "5"
            deler5.Text = "5"
            deler6.Text = "5"
            deler7.Text = "5"
        ElseIf lbTel1.Text = "57" Then
            quot1.Text = "4"
            quot2.Text = "4"
            quot3.Text = "4"
            quot4.Text = "4"
            quot5.Text = "4"
            quot6.Text = "4"
            quot7.Text = "4"
        End If
        '***********************************************************************************************************************************************************************************************************************************************************************************
        If fout1.Visible = True And lbTel5.Text = "1" Or fout1.Visible = True And lbTel5.Text = "6" Or fout1.Visible = True And lbTel5.Text = "12" Or fout1.Visible = True And lbTel5.Text = "14" Or fout1.Visible = True And lbTel5.Text = "21" Or fout1.Visible = True And lbTel5.Text = "26" Or fout1.Visible = True And lbTel5.Text = "32" Or fout1.Visible = True And lbTel5.Text = "34" Or fout1.Visible = True And lbTel5.Text = "41" Or fout1.Visible = True And lbTel5.Text = "46" Or fout1.Visible = True And lbTel5.Text = "52" Or fout1.Visible = True And lbTel5.Text = "54" Or fout1.Visible = True And lbTel5.Text = "61" Or fout1.Visible = True And lbTel5.Text = "66" Or fout1.Visible = True And lbTel5.Text = "72" Or fout1.Visible = True And lbTel5.Text = "74" Or fout1.Visible = True And lbTel5.Text = "81" Or fout1.Visible = True And lbTel5.Text = "86" Or fout1.Visible = True And lbTel5.Text = "92" Or fout1.Visible = True And lbTel5.Text = "94" Or fout1.Visible = True And lbTel5.Text = "101" Or fout1.Visible = True And lbTel5.Text = "106" Or fout1.Visible = True And lbTel5.Text = "112" Or fout1.Visible = True And lbTel5.Text = "114" Then
            ' Mode 5 hints repeat in blocks of twenty counter values. Within 1 to 20, steps 1, 6,
            ' 12 and 14 ask which equal numbers to subtract, and the same offsets come back at 21,
            ' 41, 61, 81 and 101. This is a separate If, so its text replaces any raad3a text that
            ' the clown chain above set in the same tick.
            raad3a.Text = "Welke gelijke getallen moet je aftrekken ?"

        ElseIf fout1.Visible = True And lbTel5.Text = "2" Or fout1.Visible = True And lbTel5.Text = "3" Or fout1.Visible = True And lbTel5.Text = "7" Or fout1.Visible = True And lbTel5.Text = "8" Or fout1.Visible = True And lbTel5.Text = "9" Or fout1.Visible = True And lbTel5.Text = "10" Or fout1.Visible = True And lbTel5.Text = "15" Or fout1.Visible = True And lbTel5.Text = "16" Or fout1.Visible = True And lbTel5.Text = "22" Or fout1.Visible = True And lbTel5.Text = "23" Or fout1.Visible = True And lbTel5.Text = "27" Or fout1.Visible = True And lbTel5.Text = "28" Or fout1.Visible = True And lbTel5.Text = "29" Or fout1.Visible = True And lbTel5.Text = "30" Or fout1.Visible = True And lbTel5.Text = "35" Or fout1.Visible = True And lbTel5.Text = "36" Or fout1.Visible = True And lbTel5.Text = "42" Or fout1.Visible = True And lbTel5.Text = "43" Or fout1.Visible = True And lbTel5.Text = "47" Or fout1.Visible = True And lbTel5.Text = "48" Or fout1.Visible = True And lbTel5.Text = "49" Or fout1.Visible = True And lbTel5.Text = "50" Or fout1.Visible = True And lbTel5.Text = "55" Or fout1.Visible = True And lbTel5.Text = "56" Or fout1.Visible = True And lbTel5.Text = "62" Or fout1.Visible = True And lbTel5.Text = "63" Or fout1.Visible = True And lbTel5.Text = "67" Or fout1.Visible = True And lbTel5.Text = "68" Or fout1.Visible = True And lbTel5.Text = "69" Or fout1.Visible = True And lbTel5.Text = "70" Or fout1.Visible = True And lbTel5.Text = "75" Or fout1.Visible = True And lbTel5.Text = "76" Or fout1.Visible = True And lbTel5.Text = "82" Or fout1.Visible = True And lbTel5.Text = "83" Or fout1.Visible = True And lbTel5.Text = "87" Or fout1.Visible = True And lbTel5.Text = "88" Or fout1.Visible = True And lbTel5.Text = "89" Or fout1.Visible = True And lbTel5.Text = "90" Or fout1.Visible = True And lbTel5.Text = "95" Or fout1.Visible = True And lbTel5.Text = "96" Or fout1.Visible = True And lbTel5.Text = "102" Or fout1.Visible = True And lbTel5.Text = "103" Or fout1.Visible = True And lbTel5.Text = "107" Or fout1.Visible = True And lbTel5.Text = "108" Or fout1.Visible = True And lbTel5.Text = "109" Or fout1.Visible = True And lbTel5.Text = "110" Or fout1.Visible = True And lbTel5.Text = "115" Or fout1.Visible = True And lbTel5.Text = "116" Then
            ' Steps 2, 3, 7 to 10, 15 and 16 of each block of twenty ask which number to subtract
            ' from; a wrong answer at step 56, for example, gets this hint.
            raad3a.Text = "Van welk getal moet je aftrekken ?"

        ElseIf fout1.Visible = True And lbTel5.Text = "4" Or fout1.Visible = True And lbTel5.Text = "5" Or fout1.Visible = True And lbTel5.Text = "11" Or fout1.Visible = True And lbTel5.Text = "13" Or fout1.Visible = True And lbTel5.Text = "24" Or fout1.Visible = True And lbTel5.Text = "25" Or fout1.Visible = True And lbTel5.Text = "31" Or fout1.Visible = True And lbTel5.Text = "33" Or fout1.Visible = True And lbTel5.Text = "44" Or fout1.Visible = True And lbTel5.Text = "45" Or fout1.Visible = True And lbTel5.Text = "51" Or fout1.Visible = True And lbTel5.Text = "53" Or fout1.Visible = True And lbTel5.Text = "64" Or fout1.Visible = True And lbTel5.Text = "65" Or fout1.Visible = True And lbTel5.Text = "71" Or fout1.Visible = True And lbTel5.Text = "73" Or fout1.Visible = True And lbTel5.Text = "84" Or fout1.Visible = True And lbTel5.Text = "85" Or fout1.Visible = True And lbTel5.Text = "91" Or fout1.Visible = True And lbTel5.Text = "93" Or fout1.Visible = True And lbTel5.Text = "104" Or fout1.Visible = True And lbTel5.Text = "105" Or fout1.Visible = True And lbTel5.Text = "111" Or fout1.Visible = True And lbTel5.Text = "113" Then
            ' Steps 4, 5, 11 and 13 of each block ask how many times to subtract. Counter values
            ' 17 to 20 of a block are in none of the three lists, so a wrong answer there leaves
            ' raad3a unchanged.
            raad3a.Text = "Hoeveel keer moet je aftrekken ?"
        End If
        '****************************************************************************************************************************************************************************************************************************************************************************
        'oefenmogelijkheid6 deel en produgetal

        If lbTel6.Text = "2" Then
            ' Each mode 6 step blanks the l card whose product was just used and writes the solved
            ' pair into the next lab slot. At step 2 the card "2 x 3" in l4 goes blank, and lab1
            ' becomes 6 : 2 = 3 with 6 = 2 x 3, replacing the "6 : 2" task that the start block
            ' put there.
            l4.Text = ""
            lab1.Text = "      6  : 2 = 3        6 = 2 x 3"
            lab1.BackColor = Color.Aqua
            lab1.ForeColor = Color.Red
        ElseIf lbTel6.Text = "3" Then
            l13.Text = ""
            ' Steps 3 to 16 go on the same way through lab2 to lab15; step 3 matches l13, "4 x 2",
            ' with 8 : 4 = 2.
            lab2.Text = "      8  : 4 = 2        8 = 4 x 2"
            lab2.BackColor = Color.Aqua
            lab2.ForeColor = Color.Red
        ElseIf lbTel6.Text = "4" Then
            l8.Text = ""
            lab3.Text = "      9  : 9 = 1        9 = 9 x 1"
            lab3.BackColor = Color.Aqua
            lab3.ForeColor = Color.Red
        ElseIf lbTel6.Text = "5" Then
            ' At this point l1 reads "1 x 7", which matches 7 = 1 x 7.
            l1.Text = ""
            lab4.Text = "      7  : 1 = 7        7 = 1 x 7"
            lab4.BackColor = Color.Aqua
            lab4.ForeColor = Color.Red
        ElseIf lbTel6.Text = "6" Then
            l6.Text = ""
            lab5.Text = "      9  : 3 = 3        9 = 3 x 3"
            lab5.BackColor = Color.Aqua
            lab5.ForeColor = Color.Red
        ElseIf lbTel6.Text = "7" Then
            l3.Text = ""
            lab6.Text = "      3  : 3 = 1        3 = 3 x 1"
            lab6.BackColor = Color.Aqua
            lab6.ForeColor = Color.Red
        ElseIf lbTel6.Text = "8" Then
            l10.Text = ""
            lab7.Text = "      8  : 2 = 4        8 = 2 x 4"
            lab7.BackColor = Color.Aqua
            lab7.ForeColor = Color.Red
        ElseIf lbTel6.Text = "9" Then
            l16.Text = ""
            lab8.Text = "      4  : 2 = 2        4 = 2 x 2"
            lab8.BackColor = Color.Aqua
            lab8.ForeColor = Color.Red
        ElseIf lbTel6.Text = "10" Then
            l2.Text = ""
            lab9.Text = "      6  : 3 = 2        6 = 3 x 2"
            lab9.BackColor = Color.Aqua
            lab9.ForeColor = Color.Red
        ElseIf lbTel6.Text = "11" Then
            l11.Text = ""
            lab10.Text = "      5  : 5 = 1        5 = 5 x 1"
            lab10.BackColor = Color.Aqua
            lab10.ForeColor = Color.Red
        ElseIf lbTel6.Text = "12" Then
            l9.Text = ""
            lab11.Text = "   12  : 3 = 4    12 = 3 x 4"
            lab11.BackColor = Color.Aqua
            lab11.ForeColor = Color.Red
        ElseIf lbTel6.Text = "13" Then
            l5.Text = ""
            lab12.Text = "   12  : 2 = 6    12 = 2 x 6"
            lab12.BackColor = Color.Aqua
            lab12.ForeColor = Color.Red
        ElseIf lbTel6.Text = "14" Then
            l14.Text = ""
            lab13.Text = "   12  : 6 = 2    12 = 6 x 2"
            lab13.BackColor = Color.Aqua
            lab13.ForeColor = Color.Red
        ElseIf lbTel6.Text = "15" Then
            l12.Text = ""
            lab14.Text = "   12  : 4 = 3    12 = 4 x 3"
            lab14.BackColor = Color.Aqua
            lab14.ForeColor = Color.Red
        ElseIf lbTel6.Text = "16" Then
            ' After the fifteenth pair the counter jumps to "50"; Timer3000 then sets up the second
            ' series and "16-", the step that l13 answers.
            lbTel6.Text = "50"
            l7.Text = ""
            lab15.Text = "   10  : 2 = 5    10 = 2 x 5"
            lab15.BackColor = Color.Aqua
            lab15.ForeColor = Color.Red
        ElseIf lbTel6.Text = "17" Then
            ' Steps 17 to 31 are the second series. They overwrite lab1 to lab15 in order and
            ' blank one l card each, starting again at lab1 with 20 : 4 = 5.
            l13.Text = ""
            lab1.Text = "   20  : 4 = 5    20 = 4 x 5"
            lab1.BackColor = Color.Aqua
            lab1.ForeColor = Color.Red
        ElseIf lbTel6.Text = "18" Then
            l15.Text = ""
            lab2.Text = "   10  : 5 = 2    10 = 5 x 2"
            lab2.BackColor = Color.Aqua
            lab2.ForeColor = Color.Red
        ElseIf lbTel6.Text = "19" Then
            l4.Text = ""
            lab3.Text = "   16  : 4 = 4    16 = 4 x 4"
            lab3.BackColor = Color.Aqua
            lab3.ForeColor = Color.Red
        ElseIf lbTel6.Text = "20" Then
            l8.Text = ""
            lab4.Text = "   16  : 2 = 8    16 = 2 x 8"
            lab4.BackColor = Color.Aqua
            lab4.ForeColor = Color.Red
        ElseIf lbTel6.Text = "21" Then
            l10.Text = ""
            lab5.Text = "   16  : 8 = 2    16 = 8 x 2"
            lab5.BackColor = Color.Aqua
            lab5.ForeColor = Color.Red
        ElseIf lbTel6.Text = "22" Then
            l5.Text = ""
            lab6.Text = "   14  : 7 = 2    14 = 7 x 2"
            lab6.BackColor = Color.Aqua
            lab6.ForeColor = Color.Red
        ElseIf lbTel6.Text = "23" Then
            l7.Text = ""
            lab7.Text = "   15  : 3 = 5    15 = 3 x 5"
            lab7.BackColor = Color.Aqua
            lab7.ForeColor = Color.Red
        ElseIf lbTel6.Text = "24" Then
            l1.Text = ""
            lab8.Text = "   18  : 6 = 3    18 = 6 x 3"
            lab8.BackColor = Color.Aqua
            lab8.ForeColor = Color.Red
        ElseIf lbTel6.Text = "25" Then
            l9.Text = ""
            lab9.Text = "   20  : 2 = 10    20 = 2 x 10"
            lab9.BackColor = Color.Aqua
            lab9.ForeColor = Color.Red
        ElseIf lbTel6.Text = "26" Then
            l11.Text = ""
            lab10.Text = "   15  : 5 = 3    15 = 5 x 3"
            lab10.BackColor = Color.Aqua
            lab10.ForeColor = Color.Red
        ElseIf lbTel6.Text = "27" Then
            l2.Text = ""
            lab11.Text = "   18  : 9 = 2    18 = 9 x 2"
            lab11.BackColor = Color.Aqua
            lab11.ForeColor = Color.Red
        ElseIf lbTel6.Text = "28" Then
            l12.Text = ""
            lab12.Text = "   14  : 2 = 7    14 = 2 x 7"
            lab12.BackColor = Color.Aqua
            lab12.ForeColor = Color.Red
        ElseIf lbTel6.Text = "29" Then
            l3.Text = ""
            lab13.Text = "   18  : 2 = 9    18 = 2 x 9"
            lab13.BackColor = Color.Aqua
            lab13.ForeColor = Color.Red
        ElseIf lbTel6.Text = "30" Then
            l16.Text = ""
            lab14.Text = "   20  : 5 = 4    20 = 5 x 4"
            lab14.BackColor = Color.Aqua
            lab14.ForeColor = Color.Red
        ElseIf lbTel6.Text = "31" Then
            l6.Text = ""
            lab15.Text = "   18  : 3 = 6    18 = 3 x 6"
            lab15.BackColor = Color.Aqua
            lab15.ForeColor = Color.Red

        End If
        '******************************************************************************************************************************************************************************************************************************************************************************
        If lbTel7.Text = "11" Then
            ' Mode 7 counter values run 11, 21 and on up to 401, one per solved task, and each
            ' writes its solved line into the next lab slot. Step 11 replaces the "14 : 2" task
            ' that the start block put in lab1 with its solution.
            lab1.Text = "         deel          14 : 2 =   7"
            lab1.BackColor = Color.Aqua
            lab1.ForeColor = Color.Red
        ElseIf lbTel7.Text = "21" Then
            ' A two-digit answer takes two steps: 14 - 2 = 12 is finished when Klik2 moves the
            ' counter from 12 to 21, and this branch then shows the solved lab2. A one-digit
            ' answer goes straight from one value ending in 1 to the next, as 131 to 141 does for
            ' 18 : 9 = 2.
            lab2.Text = "         min          14 - 2 = 12"
            lab2.BackColor = Color.Aqua
            lab2.ForeColor = Color.Red
        ElseIf lbTel7.Text = "31" Then
            lab3.Text = "         deel          15 : 5 =   3"
            lab3.BackColor = Color.Aqua
            lab3.ForeColor = Color.Red
        ElseIf lbTel7.Text = "41" Then
            lab4.Text = "         min          15 - 5 = 10"
            lab4.BackColor = Color.Aqua
            lab4.ForeColor = Color.Red
        ElseIf lbTel7.Text = "51" Then
            lab5.Text = "         deel          16 : 4 =   4"
            lab5.BackColor = Color.Aqua
            lab5.ForeColor = Color.Red
        ElseIf lbTel7.Text = "61" Then
            lab6.Text = "         min          16 - 4 = 12"
            lab6.BackColor = Color.Aqua
            lab6.ForeColor = Color.Red
        ElseIf lbTel7.Text = "71" Then
            lab7.Text = "         min          20 - 4 = 16"
            lab7.BackColor = Color.Aqua
            lab7.ForeColor = Color.Red
        ElseIf lbTel7.Text = "81" Then
            lab8.Text = "         deel          20 : 4 =   5"
            lab8.BackColor = Color.Aqua
            lab8.ForeColor = Color.Red
        ElseIf lbTel7.Text = "91" Then
            lab9.Text = "         min          4 - 0 =   4"
            lab9.BackColor = Color.Aqua
            lab9.ForeColor = Color.Red
        ElseIf lbTel7.Text = "101" Then
            lab10.Text = "         deel          0 : 4 =   0"
            lab10.BackColor = Color.Aqua
            lab10.ForeColor = Color.Red
        ElseIf lbTel7.Text = "111" Then
            lab11.Text = "         min          18 - 2 = 16"
            lab11.BackColor = Color.Aqua
            lab11.ForeColor = Color.Red
        ElseIf lbTel7.Text = "121" Then
            lab12.Text = "         deel          18 : 2 =   9"
            lab12.BackColor = Color.Aqua
            lab12.ForeColor = Color.Red
        ElseIf lbTel7.Text = "131" Then
            ' Steps 131 and 141 use 18 and 9 once as a subtraction and once as a division. Most
            ' neighbouring pairs in this list share their numbers the same way, as 14 - 2 and 14 :
            ' 2 do.
            lab13.Text = "         min          18 - 9 =   9"
            lab13.BackColor = Color.Aqua
            lab13.ForeColor = Color.Red
        ElseIf lbTel7.Text = "141" Then
            lab14.Text = "         deel          18 : 9 =   2"
            lab14.BackColor = Color.Aqua
            lab14.ForeColor = Color.Red
        ElseIf lbTel7.Text = "151" Then
            lab15.Text = "         deel          18 : 6 =   3"
            lab15.BackColor = Color.Aqua
            lab15.ForeColor = Color.Red
        ElseIf lbTel7.Text = "161" Then
            lab16.Text = "         min          18 - 6 = 12"
            lab16.BackColor = Color.Aqua
            lab16.ForeColor = Color.Red
        ElseIf lbTel7.Text = "171" Then
            lab17.Text = "         deel          18 : 3 =   6"
            lab17.BackColor = Color.Aqua
            lab17.ForeColor = Color.Red
        ElseIf lbTel7.Text = "181" Then
            lab18.Text = "         min          18 - 3 = 15"
            lab18.BackColor = Color.Aqua
            lab18.ForeColor = Color.Red
        ElseIf lbTel7.Text = "191" Then
            lab19.Text = "         deel          10 : 5 =   2"
            lab19.BackColor = Color.Aqua
            lab19.ForeColor = Color.Red
        ElseIf lbTel7.Text = "201" Then
            lab20.Text = "         min          10 - 5 =   5"
            lab20.BackColor = Color.Aqua
            lab20.ForeColor = Color.Red
        ElseIf lbTel7.Text = "211" Then
            ' From 211 on, the slots are reused starting again at lab1, so the 14 : 2 = 7 line
            ' written at step 11 is replaced by 10 : 2 = 5.
            lab1.Text = "         deel          10 : 2 =   5"
            lab1.BackColor = Color.Aqua
            lab1.ForeColor = Color.Red
        ElseIf lbTel7.Text = "221" Then
            lab2.Text = "         min          10 - 2 =   8"
            lab2.BackColor = Color.Aqua
            lab2.ForeColor = Color.Red
        ElseIf lbTel7.Text = "231" Then
            lab3.Text = "         deel          1 : 1 =   1"
            lab3.BackColor = Color.Aqua
            lab3.ForeColor = Color.Red
        ElseIf lbTel7.Text = "241" Then
            lab4.Text = "         min          1 - 1 =   0"
            lab4.BackColor = Color.Aqua
            lab4.ForeColor = Color.Red
        ElseIf lbTel7.Text = "251" Then
            lab5.Text = "         deel          9 : 3 =   3"
            lab5.BackColor = Color.Aqua
            lab5.ForeColor = Color.Red
        ElseIf lbTel7.Text = "261" Then
            lab6.Text = "         min          9 - 3 =   6"
            lab6.BackColor = Color.Aqua
            lab6.ForeColor = Color.Red

        ElseIf lbTel7.Text = "271" Then
            lab7.Text = "         min          12 - 2 = 10"
            lab7.BackColor = Color.Aqua
            lab7.ForeColor = Color.Red
        ElseIf lbTel7.Text = "281" Then
            lab8.Text = "         deel          12 : 2 =   6"
            lab8.BackColor = Color.Aqua
            lab8.ForeColor = Color.Red
        ElseIf lbTel7.Text = "291" Then
            lab9.Text = "         deel          12 : 6 =   2"
            lab9.BackColor = Color.Aqua
            lab9.ForeColor = Color.Red
        ElseIf lbTel7.Text = "301" Then
            lab10.Text = "         min          12 - 6 =   6"
            lab10.BackColor = Color.Aqua
            lab10.ForeColor = Color.Red
        ElseIf lbTel7.Text = "311" Then
            lab11.Text = "         deel          12 : 3 =   4"
            lab11.BackColor = Color.Aqua
            lab11.ForeColor = Color.Red
        ElseIf lbTel7.Text = "321" Then
            lab12.Text = "         min          12 - 3 =   9"
            lab12.BackColor = Color.Aqua
            lab12.ForeColor = Color.Red
        ElseIf lbTel7.Text = "331" Then
            lab13.Text = "         min          12 - 4 =   8"
            lab13.BackColor = Color.Aqua
            lab13.ForeColor = Color.Red
        ElseIf lbTel7.Text = "341" Then
            lab14.Text = "         deel          12 : 4 =   3"
            lab14.BackColor = Color.Aqua
            lab14.ForeColor = Color.Red
        ElseIf lbTel7.Text = "351" Then
            lab15.Text = "         deel          20 : 5 =   4"
            lab15.BackColor = Color.Aqua
            lab15.ForeColor = Color.Red
        ElseIf lbTel7.Text = "361" Then
            lab16.Text = "         min          20 - 5 = 15"
            lab16.BackColor = Color.Aqua
            lab16.ForeColor = Color.Red
        ElseIf lbTel7.Text = "371" Then
            lab17.Text = "         deel          20 : 4 =   5"
            lab17.BackColor = Color.Aqua
            lab17.ForeColor = Color.Red
        ElseIf lbTel7.Text = "381" Then
            lab18.Text = "         min          20 - 4 = 16"
            lab18.BackColor = Color.Aqua
            lab18.ForeColor = Color.Red
        ElseIf lbTel7.Text = "391" Then
            lab19.Text = "         deel          20 : 2 = 10"
            lab19.BackColor = Color.Aqua
            lab19.ForeColor = Color.Red
        ElseIf lbTel7.Text = "401" Then
            lab20.Text = "         deel          16 : 8 =   2"
            lab20.BackColor = Color.Aqua
            lab20.ForeColor = Color.Red
        End If
        '********************************************************************************************************************************************************************************************************************************************************************************
        If lbTel8.Text = "2" And goed3.Visible = True Then
            ' This chain writes the answer of the task just finished. After oef n is answered the
            ' counter reads n + 1, so counter 2 puts 2 : 1 = 2 into p1. Every branch also needs
            ' goed3, which Klik2 shows on each mode 8 right answer; because goed3 can stay
            ' visible, the same write may repeat on later ticks.
            p1.Text = "2"
        ElseIf lbTel8.Text = "3" And goed3.Visible = True Then
            p2.Text = "2"
        ElseIf lbTel8.Text = "4" And goed3.Visible = True Then
            ' Counter 4 follows oef3, 6 : 6, so p3 gets 1.
            p3.Text = "1"
        ElseIf lbTel8.Text = "5" And goed3.Visible = True Then
            p4.Text = "8"
        ElseIf lbTel8.Text = "6" And goed3.Visible = True Then
            p5.Text = "2"

        ElseIf lbTel8.Text = "7" And goed3.Visible = True Then
            p6.Text = "1"
        ElseIf lbTel8.Text = "8" And goed3.Visible = True Then
            p7.Text = "4"
        ElseIf lbTel8.Text = "9" And goed3.Visible = True Then
            p8.Text = "1"
        ElseIf lbTel8.Text = "10" And goed3.Visible = True Then
            ' 0 : 7 gives 0, so a zero answer is expected here.
            p9.Text = "0"
        ElseIf lbTel8.Text = "11" And goed3.Visible = True Then
            p10.Text = "3"

        ElseIf lbTel8.Text = "12" And goed3.Visible = True Then
            ' From the eleventh task on, answers go into v11 to v40: counter 12 follows oef11, 3 :
            ' 3, so v11 gets 1.
            v11.Text = "1"
        ElseIf lbTel8.Text = "13" And goed3.Visible = True Then
            v12.Text = "1"
        ElseIf lbTel8.Text = "14" And goed3.Visible = True Then
            v13.Text = "9"
        ElseIf lbTel8.Text = "15" And goed3.Visible = True Then
            v14.Text = "2"
        ElseIf lbTel8.Text = "16" And goed3.Visible = True Then
            v15.Text = "0"
        ElseIf lbTel8.Text = "17" And goed3.Visible = True Then
            v16.Text = "1"
        ElseIf lbTel8.Text = "18" And goed3.Visible = True Then
            v17.Text = "1"
        ElseIf lbTel8.Text = "19" And goed3.Visible = True Then
            v18.Text = "4"
        ElseIf lbTel8.Text = "20" And goed3.Visible = True Then
            v19.Text = "3"
        ElseIf lbTel8.Text = "21" And goed3.Visible = True Then
            v20.Text = "3"

        ElseIf lbTel8.Text = "22" And goed3.Visible = True Then
            v21.Text = "5"
        ElseIf lbTel8.Text = "23" And goed3.Visible = True Then
            v22.Text = "4"
        ElseIf lbTel8.Text = "24" And goed3.Visible = True Then
            v23.Text = "3"
        ElseIf lbTel8.Text = "25" And goed3.Visible = True Then
            v24.Text = "2"
        ElseIf lbTel8.Text = "26" And goed3.Visible = True Then
            v25.Text = "2"
        ElseIf lbTel8.Text = "27" And goed3.Visible = True Then
            v26.Text = "9"
        ElseIf lbTel8.Text = "28" And goed3.Visible = True Then
            v27.Text = "3"
        ElseIf lbTel8.Text = "29" And goed3.Visible = True Then
            v28.Text = "6"
        ElseIf lbTel8.Text = "30" And goed3.Visible = True Then
            v29.Text = "2"
        ElseIf lbTel8.Text = "31" And goed3.Visible = True Then
            v30.Text = "7"


        ElseIf lbTel8.Text = "32" And goed3.Visible = True Then
            v31.Text = "8"
        ElseIf lbTel8.Text = "33" And goed3.Visible = True Then
            v32.Text = "5"
        ElseIf lbTel8.Text = "34" And goed3.Visible = True Then
            v33.Text = "3"
        ElseIf lbTel8.Text = "35" And goed3.Visible = True Then
            v34.Text = "4"
        ElseIf lbTel8.Text = "36" And goed3.Visible = True Then
            v35.Text = "2"
        ElseIf lbTel8.Text = "37" And goed3.Visible = True Then
            v36.Text = "2"
        ElseIf lbTel8.Text = "38" And goed3.Visible = True Then
            v37.Text = "4"
        ElseIf lbTel8.Text = "39" And goed3.Visible = True Then
            v38.Text = "6"
        ElseIf lbTel8.Text = "40" And goed3.Visible = True Then
            v39.Text = "5"
        ElseIf lbTel8.Text = "41" And goed3.Visible = True Then
            v40.Text = "2"
        End If
    End Sub
End Class
