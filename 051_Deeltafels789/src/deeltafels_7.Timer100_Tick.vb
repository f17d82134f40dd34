Imports System.Data.SqlServerCe


Partial Public Class deeltafels_7
    Inherits Form


    ''' <summary>
    ''' Each tick rebuilds the whole form state from the lbTel counters and the goed/fout flags.
    ''' First it resets or sets up the chosen exercise, then it plays the sound and updates the
    ''' scores for an answer, and then it shows the worked line for the current step. The order of
    ''' these blocks matters because later blocks read flags that earlier blocks change.
    ''' </summary>
    Private Sub Timer100_Tick(sender As System.Object, e As System.EventArgs) Handles Timer100.Tick

        ' These positions are set again on every tick, so anything that moves these panels is
        ' undone on the next tick.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        ' naampanel and auteurspanel both sit at the form's origin, so when both are visible they
        ' cover the same area and only their Visible values decide what the user sees; the reset
        ' block below hides auteurspanel.
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' lbEv1 starts at y = 2 and is 300 high, so it ends at 302, which is exactly where lbEv2
        ' begins.
        lbEv1.Location = New Point(599, 2)
        ' lbEv2 spans y = 302 to 429 (302 + 127) and lbEv3 starts at 423, so the two overlap by 6
        ' pixels; lbEv3 then runs down to 598 (423 + 175).
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        ' All three lbEv labels share x = 599 and width 379, so their right edges line up at 978;
        ' because Location and Size are written on every tick, any other setting for these labels
        ' lasts at most until the next tick.
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)
        ' While the name box is empty, every tick pulls focus back to it. Greetings built later
        ' include tbNaam.Text, so they would otherwise show no name.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' "1+" in any lbTel counter means an exercise has just been chosen. That triggers one full
        ' reset of the shared labels, flags and scores before the chosen exercise is set up below.
        ' All exercises draw on the same controls, so leftovers from the previous exercise would
        ' otherwise stay on screen.
        If lbTel1.Text = "1+" Or
            lbTel2.Text = "1+" Or
            lbTel3.Text = "1+" Or
            lbTel4.Text = "1+" Or
            lbTel5.Text = "1+" Or
            lbTel6.Text = "1+" Or
            lbTel7.Text = "1+" Or
            lbTel8.Text = "1+" Or
            lbTel9.Text = "1+" Then
            ' info1 takes tbNaam.Text only here in the reset, so a name typed after an exercise
            ' was chosen appears in info1 only when the next exercise is chosen; info2 and vb
            ' carry the fixed 28 : 7 example text.
            info1.Text = tbNaam.Text & ", klik op de passende oefening."
            info2.Text = "Voorbeeld :  bij 28 : 7  past  7 x 4, want   ik   deelde    7  keer  4  uit."
            vb.Text = "Voorbeeld: Bij 28 : 7 is 7 de deler, dus 7 x ..."
            ' The reset always shows the aan pair and hides the uit pair; the sound block further
            ' down sets audio.URL only while aan is visible, so every newly chosen exercise starts
            ' with that condition met.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            ' Both panels are hidden here, and the setup chain below shows the one the chosen
            ' exercise uses; hiding both first means a switch from a Panel1 exercise to a Panel2
            ' exercise, or back, never leaves the old panel on screen.
            auteurspanel.Visible = False
            Panel1.Visible = False
            Panel2.Visible = False
            mnInfo.Visible = False
            ' KlikX, vb and hulp stay hidden until an answer arrives: the goed branches show
            ' KlikX, the fout1 check shows vb and the fout1a check shows hulp, each further down
            ' in this method.
            KlikX.Visible = False
            vb.Visible = False
            hulp.Visible = False
            Klik.Visible = True
            lbKlik.Visible = True
            ' These forty colour assignments name lb1 to lb20 one by one; a line added to Panel2
            ' needs its own pair here, or it keeps the Aqua on red of an earlier exercise after
            ' the next reset.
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
            ' Each answer slot is a pair lbNa1/lbNa2 for N = 1 to 10; hiding all ten pairs here
            ' and clearing their text below means a slot not yet reached by a step shows nothing,
            ' because only an answer step sets a pair visible again.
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
            ' lb1a is not cleared here because every Panel1 setup below writes its first question
            ' into lb1a.Text.
            lb2a.Text = ""
            ' lb2a to lb10a are emptied here, and nothing later in this method writes them, so
            ' they stay empty for every exercise set up below.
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
            ' lb1 is not cleared here because every Panel2 setup below writes its first question
            ' into lb1.Text.
            lb2.Text = ""
            ' lb2 to lb20 stay empty until an answer step writes them; each Panel2 exercise then
            ' fills them in order, one line per step.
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
            ' All goed and fout flags are hidden, so on the tick an exercise starts the feedback
            ' blocks below find no pending answer, show no praise or error line and do not enable
            ' Timer2400.
            fout1a.Visible = False
            fout1.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            ' raad0 is the only raad line left visible after a reset; the setup chain below fills
            ' it with the prompt for the chosen exercise.
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' The labels and the Goed, Fout, Totaal and op fields are reset together. That keeps
            ' the shown scores equal to the counts that the score functions report on the next
            ' answer.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            ' This method never reads Goed, Fout, Totaal or op directly; the score labels are
            ' refreshed later only from GoedScore, FoutScore, TotaalScore and OpScore.
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        ' This chain runs after the reset block above, which has just hidden Panel1 and Panel2.
        ' Showing the chosen panel here is what makes it stay visible. Reversing the two blocks
        ' would hide it again on the same tick. Changing "1+" to "1" makes the setup run once,
        ' because no later tick matches "1+" again.
        If lbTel1.Text = "1+" Then
            ' Each setup branch is one ElseIf in a single chain, so at most one exercise is set up
            ' per tick even if several counters hold "1+"; lbTel1 wins over lbTel2, lbTel2 over
            ' lbTel3, and so on.
            lbTel1.Text = "1"
            Panel1.Visible = True
            ' The raad lines are built with the name as it is now, so later edits of tbNaam do not
            ' reach raad0, raad1 or raad2; only raad3 is rebuilt on each tick by the fout1a and
            ' fout1 checks.
            raad0.Text = "Welke oefeningen passen bij elkaar, " & tbNaam.Text & " ?"
            raad1.Text = "Juist, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Goed, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " & tbNaam.Text & " !   De passende oefening begint met de deler."
            ' Only the Panel1 setups hide Klik and lbKlik. The Panel2 setups leave both visible as
            ' the reset made them.
            lbKlik.Visible = False
            ' Klik and lbKlik were just made visible by the reset on this same tick; because the
            ' form repaints only after the handler returns, a Panel1 exercise never shows them.
            Klik.Visible = False
            ' Panel1 setups write the question into lb1a and build a times table across lb1b to
            ' lb20b. lb1b to lb10b hold "1 x 7" to "10 x 7", and lb11b to lb20b hold "7 x 0" to "7
            ' x 10" but skip "7 x 7". The square already appears as lb7b, so 11 + 10 − 1 = 20
            ' labels cover both orders.
            lb1a.Text = "21 : 7"
            ' lb1b to lb20b are not touched by the reset; every Panel1 setup writes all twenty, so
            ' the table always matches the chosen exercise, while a Panel2 setup leaves them
            ' holding the last Panel1 table.
            lb1b.Text = "1 x 7"
            lb2b.Text = "2 x 7"
            lb3b.Text = "3 x 7"
            lb4b.Text = "4 x 7"
            lb5b.Text = "5 x 7"
            lb6b.Text = "6 x 7"
            lb7b.Text = "7 x 7"
            lb8b.Text = "8 x 7"
            lb9b.Text = "9 x 7"
            lb10b.Text = "10 x 7"
            ' The second half of the table starts at "7 x 0", so it runs from 0 to 10 while the
            ' first half runs from 1 to 10; the zero row matches the 0 : 7 = 0 answer that step 9
            ' shows.
            lb11b.Text = "7 x 0"
            lb12b.Text = "7 x 1"
            lb13b.Text = "7 x 2"
            lb14b.Text = "7 x 3"
            lb15b.Text = "7 x 4"
            lb16b.Text = "7 x 5"
            lb17b.Text = "7 x 6"
            lb18b.Text = "7 x 8"
            lb19b.Text = "7 x 9"
            lb20b.Text = "7 x 10"
            ' mnInfo is shown only for this exercise. Every other exercise keeps it hidden, as the
            ' reset left it.
            mnInfo.Visible = True
        ElseIf lbTel2.Text = "1+" Then
            ' The Panel2 setup writes only the prompt, the two praise lines and the first question
            ' into lb1; step 2 later replaces that question with its worked line, so "21 : 7"
            ' becomes "21 : 7 = 3  21 = 7 x 3".
            lbTel2.Text = "1"
            Panel2.Visible = True
            raad0.Text = tbNaam.Text & ", klik op het juiste quotiënt."
            raad1.Text = "Knap, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Mooi, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lb1.Text = "21 : 7"
        ElseIf lbTel3.Text = "1+" Then
            ' Same Panel1 setup as for lbTel1, but for the table of 8: the question is 16 : 8, and
            ' lb11b to lb20b run from "8 x 0" to "8 x 10" without "8 x 8", which lb8b already
            ' shows.
            lbTel3.Text = "1"
            Panel1.Visible = True
            raad0.Text = "Welke oefeningen passen bij elkaar, " & tbNaam.Text & " ?"
            raad1.Text = "Bravo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Prima, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " & tbNaam.Text & " !   De passende oefening begint met de deler."
            lbKlik.Visible = False
            Klik.Visible = False
            lb1a.Text = "16 : 8"
            lb1b.Text = "1 x 8"
            lb2b.Text = "2 x 8"
            lb3b.Text = "3 x 8"
            lb4b.Text = "4 x 8"
            lb5b.Text = "5 x 8"
            lb6b.Text = "6 x 8"
            lb7b.Text = "7 x 8"
            lb8b.Text = "8 x 8"
            lb9b.Text = "9 x 8"
            lb10b.Text = "10 x 8"
            lb11b.Text = "8 x 0"
            lb12b.Text = "8 x 1"
            lb13b.Text = "8 x 2"
            lb14b.Text = "8 x 3"
            lb15b.Text = "8 x 4"
            lb16b.Text = "8 x 5"
            lb17b.Text = "8 x 6"
            lb18b.Text = "8 x 7"
            lb19b.Text = "8 x 9"
            lb20b.Text = "8 x 10"
        ElseIf lbTel4.Text = "1+" Then
            ' Panel2 counterpart of the lbTel3 exercise: its first question 16 : 8 is the fact
            ' that lbTel4 step 2 writes as the first answer line.
            lbTel4.Text = "1"
            Panel2.Visible = True
            raad0.Text = tbNaam.Text & ", klik op het juiste quotiënt."
            raad1.Text = "Goed zo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lb1.Text = "16 : 8"
        ElseIf lbTel5.Text = "1+" Then
            ' Panel1 setup for the table of 9: the question is 18 : 9, and lb11b to lb20b run from
            ' "9 x 0" to "9 x 10" without "9 x 9", which lb9b already shows.
            lbTel5.Text = "1"
            Panel1.Visible = True
            raad0.Text = "Welke oefeningen passen bij elkaar, " & tbNaam.Text & " ?"
            raad1.Text = "Proficiat, , " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " & tbNaam.Text & " !   De passende oefening begint met de deler."
            lbKlik.Visible = False
            Klik.Visible = False
            lb1a.Text = "18 : 9"
            lb1b.Text = "1 x 9"
            lb2b.Text = "2 x 9"
            lb3b.Text = "3 x 9"
            lb4b.Text = "4 x 9"
            lb5b.Text = "5 x 9"
            lb6b.Text = "6 x 9"
            lb7b.Text = "7 x 9"
            lb8b.Text = "8 x 9"
            lb9b.Text = "9 x 9"
            lb10b.Text = "10 x 9"
            lb11b.Text = "9 x 0"
            lb12b.Text = "9 x 1"
            lb13b.Text = "9 x 2"
            lb14b.Text = "9 x 3"
            lb15b.Text = "9 x 4"
            lb16b.Text = "9 x 5"
            lb17b.Text = "9 x 6"
            lb18b.Text = "9 x 7"
            lb19b.Text = "9 x 8"
            lb20b.Text = "9 x 10"
        ElseIf lbTel6.Text = "1+" Then
            ' Panel2 counterpart of the lbTel5 exercise: its first question 18 : 9 is answered by
            ' lbTel6 step 2 in lb1.
            lbTel6.Text = "1"
            Panel2.Visible = True
            raad0.Text = tbNaam.Text & ", klik op het juiste quotiënt."
            raad1.Text = "Flink zo, , " & tbNaam.Text & " ! Lees wat je nu ziet."
            raad2.Text = "Zeer goed, , " & tbNaam.Text & " !  Lees wat je nu ziet."
            lb1.Text = "18 : 9"
        ElseIf lbTel7.Text = "1+" Then
            ' This exercise and lbTel8 are the only ones that run to step 41; their facts jump
            ' between the tables of 7, 8 and 9, and step 2 answers this first question as 14 : 7 =
            ' 2.
            lbTel7.Text = "1"
            Panel2.Visible = True
            raad0.Text = tbNaam.Text & ", klik op het juiste quotiënt."
            raad1.Text = "Uitstekend, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lb1.Text = "14 : 7"
        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "1"
            Panel2.Visible = True
            ' This exercise asks for the divisor, so its first question leaves the divisor open:
            ' "14 : ? = 2".
            raad0.Text = tbNaam.Text & ", klik op het juiste deler."
            raad1.Text = "Fantastisch, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Formidabel, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lb1.Text = "14 : ? = 2"
        End If

        ' The sound is chosen before the next block hides goedx and foutx. Each flag is read here
        ' on the tick it is still visible, so one answer gives exactly one sound. If the two
        ' blocks were swapped, the flags would already be False and no sound would ever play.
        If goedx.Visible = True And aan.Visible = True Then
            ' goedx is tested first, so if both flags were visible on one tick only the
            ' correct-answer file would be set; when aan is hidden neither branch runs and
            ' audio.URL keeps its last value.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If

        ' goedx works as a one-shot flag. The tick that sees it visible hides it again and
        ' refreshes the score labels, so one correct answer updates the scores on that tick only.
        If goedx.Visible Then
            ' Hiding fout1a and fout1 here makes the fout checks further down see no wrong answer
            ' on this tick, so hulp and vb are not shown again and raad3 is not rewritten.
            goedx.Visible = False
            fout1a.Visible = False
            fout1.Visible = False
            hulp.Visible = False
            ' Joining each function result to an empty string makes VB turn it into text for the
            ' label; on a correct answer lbFout is left alone, and only lbGoed, lbTot and lbOp
            ' change.
            lbGoed.Text = "" & GoedScore()
            lbTot.Text = "" & TotaalScore()
            lbOp.Text = "" & OpScore()
        ElseIf foutx.Visible Then
            ' raad3 is shown at once, but the text it displays is whatever the fout1a or fout1
            ' check below leaves on this same tick, since the form repaints only after the handler
            ' returns.
            raad3.Visible = True
            foutx.Visible = False
            ' Hiding all six goed flags makes the praise block below skip on this tick, so a wrong
            ' answer never shows raad1 or raad2 and never enables Timer2400.
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            ' The mirror of the correct-answer update: lbFout, lbTot and lbOp are refreshed, and
            ' lbGoed keeps the value it had.
            lbFout.Text = "" & FoutScore()
            lbTot.Text = "" & TotaalScore()
            lbOp.Text = "" & OpScore()
        End If


        ' Only one of these branches runs, checked in the order goed1, goed2, goed3. Each one
        ' shows a praise line, shows KlikX, hides the example and starts Timer2400. raad1 and
        ' raad2 were filled with the current name when the exercise was set up.
        If goed1a.Visible Or goed1.Visible Then
            ' Each praise branch shows one raad line and hides the other two, so a raad3 error
            ' text left from an earlier wrong answer disappears as soon as a correct answer
            ' follows.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            KlikX.Visible = True
            vb.Visible = False
            ' This block does not hide the goed flags, so while one of them stays visible the
            ' branch runs again on every tick and sets Timer2400.Enabled to True again; in this
            ' method only the foutx branch and the reset hide them.
            Timer2400.Enabled = True
        ElseIf goed2a.Visible Or goed2.Visible Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            KlikX.Visible = True
            vb.Visible = False
            Timer2400.Enabled = True
        ElseIf goed3a.Visible Or goed3.Visible Then
            raad1.Visible = False
            ' goed3 shows raad2 just as goed2 does; raad1 appears only through the goed1 pair.
            raad2.Visible = True
            raad3.Visible = False
            vb.Visible = False
            KlikX.Visible = True
            Timer2400.Enabled = True
        End If

        ' While fout1a is visible, raad3.Text is rebuilt on every tick with the current name. The
        ' Panel2 setups never set raad3, so this line gives them their wrong-answer text.
        If fout1a.Visible Then
            ' hulp stays visible for as long as fout1a does; in this method only the reset and the
            ' goedx branch hide it again.
            hulp.Visible = True
            raad3.Text = "Fout, " & tbNaam.Text & " !  Zoek het in het rooster en probeer opnieuw."
        End If
        ' This puts back the Panel1 wrong-answer text. It runs after the fout1a check, so if both
        ' flags are visible, this text is the one that stays.
        If fout1.Visible Then
            ' vb stays visible after this until a goed branch or a reset hides it, so the example
            ' remains on screen across further ticks while fout1 is set.
            vb.Visible = True
            raad3.Text = "Fout, " & tbNaam.Text & " !   De passende oefening begint met de deler."
        End If

        ' Each counter is compared as text, so only plain digits such as "2" or "14" match. A
        ' value such as "02" or " 2" falls through every branch. For steps 2 to 11, step n fills
        ' answer slot n − 1: step 2 fills lb1a1/lb1a2 and step 11 fills lb10a1/lb10a2. Each step
        ' shows the division together with its matching multiplication.
        If lbTel1.Text = "2" Then
            ' The Panel1 chains for lbTel1, lbTel3 and lbTel5 are separate If blocks that write
            ' the same ten slot pairs, so on a tick where two of these counters held a step, the
            ' later chain would write last. Step 2 here works out the set-up question: 21 : 7 = 3
            ' and 21 = 7 x 3.
            lb1a1.Text = "21  :   7  =  3"
            lb1a2.Text = "21  =  7  x  3"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel1.Text = "3" Then
            lb2a1.Text = "35  :   5  =  7"
            lb2a2.Text = "35  =  5  x  7"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel1.Text = "4" Then
            lb3a1.Text = "14  :   7  =  2"
            lb3a2.Text = "14  =  7  x  2"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel1.Text = "5" Then
            lb4a1.Text = "42 :    6  =  7"
            lb4a2.Text = "42  =  6  x  7"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel1.Text = "6" Then
            lb5a1.Text = "56  :   8  =  7"
            lb5a2.Text = "56  =  8  x  7"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel1.Text = "7" Then
            ' One-digit dividends get two leading spaces so that their colon lines up with the
            ' two-digit rows above and below.
            lb6a1.Text = "  7  :   1  =  7"
            lb6a2.Text = "  7  =  1  x  7"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel1.Text = "8" Then
            lb7a1.Text = "63  :   9  =  7"
            lb7a2.Text = "63  =  9  x  7"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel1.Text = "9" Then
            ' The zero fact: 0 : 7 = 0, written as the product 0 = 7 x 0 on the second line.
            lb8a1.Text = "  0  :   7  =  0"
            lb8a2.Text = "  0  =  7  x  0"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel1.Text = "10" Then
            lb9a1.Text = "21  :   3  =  7"
            lb9a2.Text = "21  =  3  x  7"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel1.Text = "11" Then
            ' "11-" no longer equals "11", so this branch runs only once. The ten answer slots
            ' stay as they are until lbTel1 holds "12", and then the second round starts writing
            ' over them.
            lbTel1.Text = "11-"
            ' The marker is written before the slot, yet this branch still fills slot 10 on the
            ' current tick; only later ticks skip it.
            lb10a1.Text = "70  :   10  =  7"
            lb10a2.Text = "70  =  10  x  7"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel1.Text = "12" Then
            ' Second round: step n now fills slot n − 11, so step 12 writes slot 1 and step 21
            ' writes slot 10, replacing the first-round answers one pair at a time.
            lb1a1.Text = "  7  :   7  =  1"
            lb1a2.Text = "  7  =  7  x  1"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb2a1.Text = "49  :   7  =  7"
            lb2a2.Text = "49  =  7  x  7"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb3a1.Text = "63  :   7  =  9"
            lb3a2.Text = "63  =  7  x  9"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb4a1.Text = "35  :   7  =  5"
            lb4a2.Text = "35  =  7  x  5"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb5a1.Text = "14  :   2  =  7"
            lb5a2.Text = "14  =  2  x  7"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb6a1.Text = "28  :   4  =  7"
            lb6a2.Text = "28  =  4  x  7"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb7a1.Text = "42  :   7  =  6"
            lb7a2.Text = "42  =  7  x  6"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb8a1.Text = "70  :   7  =  10"
            lb8a2.Text = "70  =  7  x  10"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb9a1.Text = "56  :   7  =  8"
            lb9a2.Text = "56  =  7  x  8"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel1.Text = "21" Then
            ' "100" matches no branch in this method, and the reset above only reacts to "1+".
            ' Once the last answer of the exercise is shown, further ticks leave the display as it
            ' is.
            lbTel1.Text = "100"
            ' The last answer, 28 : 7 = 4, is the same fact that the reset's info2 and vb texts
            ' use as their example.
            lb10a1.Text = "28  :   7  =  4"
            lb10a2.Text = "28  =  7  x  4"
            lb10a1.Visible = True
            lb10a2.Visible = True
        End If

        ' For Panel2 steps 2 to 21, step n writes answer line lb(n − 1). For example, step 5
        ' writes lb4. Each line gives the division and its matching multiplication.
        If lbTel2.Text = "2" Then
            ' The Panel2 chains for lbTel2, lbTel4, lbTel6, lbTel7 and lbTel8 are separate If
            ' blocks writing the same lb1 to lb20, so on a tick where two of those counters held a
            ' step, the later chain would write last. Step 2 replaces the set-up question in lb1
            ' with its worked line.
            lb1.Text = "    21 :  7 = 3     21 = 7 x 3"
            ' Aqua on red marks a line as answered. The reset block puts every line back to
            ' LemonChiffon on blue.
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel2.Text = "3" Then
            ' The leading spaces depend on the row: two-digit dividends get four, one-digit
            ' dividends five, and rows with 10 as divisor or quotient three, so the lines keep a
            ' similar length.
            lb2.Text = "    35 :  5 = 7     35 = 5 x 7"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel2.Text = "4" Then
            lb3.Text = "    14 :  7 = 2     14 = 7 x 2"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel2.Text = "5" Then
            lb4.Text = "    42 :  6 = 7     42 = 6 x 7"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel2.Text = "6" Then
            lb5.Text = "    56 :  8 = 7     56 = 8 x 7"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel2.Text = "7" Then
            lb6.Text = "     7 :  1 = 7      7 = 1 x 7"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel2.Text = "8" Then
            lb7.Text = "    63 :  9 = 7     63 = 9 x 7"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel2.Text = "9" Then
            lb8.Text = "     0 :  7 = 0      0 = 7 x 0"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel2.Text = "10" Then
            lb9.Text = "    21 :  3 = 7     21 = 3 x 7"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel2.Text = "11" Then
            ' With 10 as the divisor, this line has one leading space less and one space less
            ' before the second equation, which makes room for the extra digit.
            lb10.Text = "   70 :  10 = 7    70 = 10 x 7"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel2.Text = "12" Then
            lb11.Text = "     7 :  7 = 1      7 = 7 x 1"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel2.Text = "13" Then
            lb12.Text = "    49 :  7 = 7     49 = 7 x 7"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel2.Text = "14" Then
            lb13.Text = "    63 :  7 = 9     63 = 7 x 9"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel2.Text = "15" Then
            lb14.Text = "    35 :  7 = 5     35 = 7 x 5"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel2.Text = "16" Then
            lb15.Text = "    14 :  2 = 7     14 = 2 x 7"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel2.Text = "17" Then
            lb16.Text = "    28 :  4 = 7     28 = 4 x 7"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel2.Text = "18" Then
            lb17.Text = "    42 :  7 = 6     42 = 7 x 6"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel2.Text = "19" Then
            lb18.Text = "   70 :  7 = 10    70 = 7 x 10"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel2.Text = "20" Then
            lb19.Text = "    56 :  7 = 8     56 = 7 x 8"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
        ElseIf lbTel2.Text = "21" Then
            ' "100" matches no branch, so after lb20 the exercise stays finished until a new "1+"
            ' arrives.
            lbTel2.Text = "100"
            ' Like lbTel1, this exercise ends on 28 : 7 = 4, so both forms of the table-of-7
            ' exercise finish on the reset's example fact.
            lb20.Text = "    28 :  7 = 4     28 = 7 x 4"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
        End If

        ' The answers for steps 2 to 21 come in the same order as the lbTel4 list below. Steps 12
        ' to 21 reuse the ten answer slots, just as for lbTel1.
        If lbTel3.Text = "2" Then
            ' Step 2 answers the lbTel3 question 16 : 8 in slot 1 as 16 : 8 = 2.
            lb1a1.Text = "16  :   8  =  2"
            lb1a2.Text = "16  =  8  x  2"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel3.Text = "3" Then
            ' In 40 : 5 = 8 the 8 is the quotient; 8 : 1 = 8 and 24 : 3 = 8 in this round work the
            ' same way, so the table of 8 shows up both as divisor and as quotient.
            lb2a1.Text = "40  :   5  =  8"
            lb2a2.Text = "40  =  5  x  8"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lb3a1.Text = "  8  :   1  =  8"
            lb3a2.Text = "  8  =  1  x  8"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lb4a1.Text = "56  :   8  =  7"
            lb4a2.Text = "56  =  8  x  7"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lb5a1.Text = "24  :   3  =  8"
            lb5a2.Text = "24  =  3  x  8"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lb6a1.Text = "48  :   6  =  8"
            lb6a2.Text = "48  =  6  x  8"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lb7a1.Text = "32  :   8  =  4"
            lb7a2.Text = "32  =  8  x  4"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lb8a1.Text = "  8  :   8  =  1"
            lb8a2.Text = "  8  =  8  x  1"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lb9a1.Text = "64  :   8  =  8"
            lb9a2.Text = "64  =  8  x  8"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel3.Text = "11" Then
            ' "11-" holds the first round until lbTel3 holds "12".
            lbTel3.Text = "11-"
            lb10a1.Text = "72  :   9  =  8"
            lb10a2.Text = "72  =  9  x  8"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lb1a1.Text = "40  :   8  =  5"
            lb1a2.Text = "40  =  8  x  5"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lb2a1.Text = "16  :   2  =  8"
            lb2a2.Text = "16  =  2  x  8"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lb3a1.Text = "56  :   7  =  8"
            lb3a2.Text = "56  =  7  x  8"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lb4a1.Text = "72  :   8  =  9"
            lb4a2.Text = "72  =  8  x  9"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel3.Text = "16" Then
            ' Worked example of the slot rule: step 16 belongs to the second round, 16 − 11 = 5,
            ' so it writes lb5a1/lb5a2 with 80 : 10 = 8.
            lb5a1.Text = "80  :  10  =  8"
            lb5a2.Text = "80  = 10  x  8"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lb6a1.Text = "32  :   4  =  8"
            lb6a2.Text = "32  =  4  x  8"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lb7a1.Text = "80  :   8  =  10"
            lb7a2.Text = "80  =  8  x  10"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lb8a1.Text = "48  :   8  =  6"
            lb8a2.Text = "48  =  8  x  6"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel3.Text = "20" Then
            lb9a1.Text = "  0  :   8  =  0"
            lb9a2.Text = "  0  =  8  x  0"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel3.Text = "21" Then
            ' "100" ends this exercise because no branch matches it.
            lbTel3.Text = "100"
            ' The last lbTel3 answer, 24 : 8 = 3, matches the last line of lbTel4, so both forms
            ' of the table-of-8 exercise end on the same fact.
            lb10a1.Text = "24  :   8  =  3"
            lb10a2.Text = "24  =  8  x  3"
            lb10a1.Visible = True
            lb10a2.Visible = True
        End If

        ' This list matches the lbTel3 order, with step n writing line lb(n − 1).
        If lbTel4.Text = "2" Then
            ' Step 2 turns the lbTel4 question 16 : 8 in lb1 into its worked line, 16 : 8 = 2 with
            ' 16 = 8 x 2.
            lb1.Text = "    16 :  8 = 2     16 = 8 x 2"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel4.Text = "3" Then
            lb2.Text = "    40 :  5 = 8     40 = 5 x 8"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel4.Text = "4" Then
            lb3.Text = "     8 :  1 = 8      8 = 1 x 8"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel4.Text = "5" Then
            ' 56 : 8 = 7 belongs to the tables of 7 and of 8, and the lbTel1 list shows the same
            ' fact at its step 6.
            lb4.Text = "    56 :  8 = 7     56 = 8 x 7"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel4.Text = "6" Then
            lb5.Text = "    24 :  3 = 8     24 = 3 x 8"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel4.Text = "7" Then
            lb6.Text = "    48 :  6 = 8     48 = 6 x 8"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel4.Text = "8" Then
            lb7.Text = "    32 :  8 = 4     32 = 8 x 4"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel4.Text = "9" Then
            lb8.Text = "     8 :  8 = 1      8 = 8 x 1"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel4.Text = "10" Then
            lb9.Text = "    64 :  8 = 8     64 = 8 x 8"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel4.Text = "11" Then
            lb10.Text = "    72 :  9 = 8     72 = 9 x 8"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel4.Text = "12" Then
            lb11.Text = "    40 :  8 = 5     40 = 8 x 5"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel4.Text = "13" Then
            lb12.Text = "    16 :  2 = 8     16 = 2 x 8"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel4.Text = "14" Then
            lb13.Text = "    56 :  7 = 8     56 = 7 x 8"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel4.Text = "15" Then
            lb14.Text = "    72 :  8 = 9     72 = 8 x 9"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel4.Text = "16" Then
            lb15.Text = "   80 :  10 = 8    80 = 10 x 8"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel4.Text = "17" Then
            lb16.Text = "    32 :  4 = 8     32 = 4 x 8"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel4.Text = "18" Then
            lb17.Text = "   80 :  8 = 10    80 = 8 x 10"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel4.Text = "19" Then
            lb18.Text = "    48 :  8 = 6     48 = 8 x 6"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel4.Text = "20" Then
            lb19.Text = "     0 :  8 = 0     0 = 8 x 0"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
        ElseIf lbTel4.Text = "21" Then
            ' Writing "100" before lb20 means the final answer still appears on this tick and no
            ' later tick rewrites it.
            lbTel4.Text = "100"
            lb20.Text = "    24 :  8 = 3     24 = 8 x 3"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
        End If

        ' The answers come in the same order as the lbTel6 list. Slots are reused from step 12
        ' onwards.
        If lbTel5.Text = "2" Then
            ' Step 2 answers the lbTel5 question 18 : 9 in slot 1 as 18 : 9 = 2.
            lb1a1.Text = "18  :   9  =  2"
            lb1a2.Text = "18  =  9  x  2"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lb2a1.Text = "81  :   9  =  9"
            lb2a2.Text = "81  =  9  x  9"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lb3a1.Text = "36  :   4  =  9"
            lb3a2.Text = "36  =  4  x  9"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lb4a1.Text = "54 :    6  =  9"
            lb4a2.Text = "54  =  6  x  9"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lb5a1.Text = "27  :   9  =  3"
            lb5a2.Text = "27  =  9  x  3"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lb6a1.Text = "72  :   9  =  8"
            lb6a2.Text = "72  =  9  x  8"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lb7a1.Text = "  9  :   9  =  1"
            lb7a2.Text = "  9  =  9  x  1"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lb8a1.Text = "36  :   9  =  4"
            lb8a2.Text = "36  =  9  x  4"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lb9a1.Text = "45  :   5  =  9"
            lb9a2.Text = "45  =  5  x  9"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel5.Text = "11" Then
            ' "11-" holds the first round until lbTel5 holds "12".
            lbTel5.Text = "11-"
            lb10a1.Text = "18  :   2  =  9"
            lb10a2.Text = "18  =  2  x  9"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lb1a1.Text = "  9  :   1  =  9"
            lb1a2.Text = "  9  =  1  x  9"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lb2a1.Text = "45  :   9  =  5"
            lb2a2.Text = "45  =  9  x  5"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lb3a1.Text = "54  :   9  =  6"
            lb3a2.Text = "54  =  9  x  6"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lb4a1.Text = "90  :   10  =  9"
            lb4a2.Text = "90  =  10  x  9"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lb5a1.Text = "27  :  3  =  9"
            lb5a2.Text = "27  = 3  x  9"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lb6a1.Text = "72  :   8  =  9"
            lb6a2.Text = "72  =  8  x  9"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lb7a1.Text = "63  :   7  =  9"
            lb7a2.Text = "63  =  7  x  9"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lb8a1.Text = "  0  :   9  =  0"
            lb8a2.Text = "  0  =  9  x  0"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lb9a1.Text = "90  :   9  =  10"
            lb9a2.Text = "90  =  9  x  10"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel5.Text = "21" Then
            ' "100" ends this exercise because no branch matches it.
            lbTel5.Text = "100"
            ' The lbTel5 list ends on 63 : 9 = 7, the same fact as the last lbTel6 line and as
            ' step 40 of lbTel7.
            lb10a1.Text = "63  :   9  =  7"
            lb10a2.Text = "63  =  9  x  7"
            lb10a1.Visible = True
            lb10a2.Visible = True
        End If

        ' This list matches the lbTel5 order, with step n writing line lb(n − 1).
        If lbTel6.Text = "2" Then
            ' Step 2 turns the lbTel6 question 18 : 9 in lb1 into its worked line, 18 : 9 = 2.
            lb1.Text = "    18 :  9 = 2     18 = 9 x 2"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel6.Text = "3" Then
            lb2.Text = "    81 :  9 = 9     81 = 9 x 9"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel6.Text = "4" Then
            lb3.Text = "    36 :  4 = 9     36 = 4 x 9"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel6.Text = "5" Then
            lb4.Text = "    54 :  6 = 9     54 = 6 x 9"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel6.Text = "6" Then
            lb5.Text = "    27 :  9 = 3     27 = 9 x 3"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel6.Text = "7" Then
            lb6.Text = "    72 :  9 = 8     72 = 9 x 8"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel6.Text = "8" Then
            lb7.Text = "     9 :  9 = 1      9 = 9 x 1"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel6.Text = "9" Then
            lb8.Text = "    36 :  9 = 4     36 = 9 x 4"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel6.Text = "10" Then
            lb9.Text = "    45 :  5 = 9     45 = 5 x 9"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel6.Text = "11" Then
            lb10.Text = "    18 :  2 = 9     18 = 2 x 9"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel6.Text = "12" Then
            lb11.Text = "     9 :  1 = 9      9 = 1 x 9"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel6.Text = "13" Then
            lb12.Text = "    45 :  9 = 5     45 = 9 x 5"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel6.Text = "14" Then
            lb13.Text = "    54 :  9 = 6     54 = 9 x 6"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel6.Text = "15" Then
            lb14.Text = "   90 :  10 = 9    90 = 10 x 9"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel6.Text = "16" Then
            lb15.Text = "    27 :  3 = 9     27 = 3 x 9"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel6.Text = "17" Then
            lb16.Text = "    72 :  8 = 9     72 = 8 x 9"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel6.Text = "18" Then
            lb17.Text = "    63 :  7 = 9     63 = 7 x 9"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel6.Text = "19" Then
            lb18.Text = "     0 :  9 = 0      0 = 9 x 0"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel6.Text = "20" Then
            lb19.Text = "   90 :  9 = 10    90 = 9 x 10"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
        ElseIf lbTel6.Text = "21" Then
            ' lbTel6 ends the same way as lbTel2 and lbTel4: "100" is written first, then the last
            ' answer goes into lb20 on this same tick.
            lbTel6.Text = "100"
            lb20.Text = "    63 :  9 = 7     63 = 9 x 7"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
        End If

        ' This exercise has 40 steps but only 20 labels, so it fills lb1 to lb20 twice. Steps 2 to
        ' 21 fill lb1 to lb20, and steps 22 to 41 fill them again. For example, step 35 writes
        ' lb14, because 35 − 21 = 14.
        If lbTel7.Text = "2" Then
            ' Step 2 answers the set-up question 14 : 7 in lb1; after that the facts jump between
            ' the tables of 7, 8 and 9 and include facts of 2 such as 14 : 2 = 7 and 16 : 2 = 8.
            lb1.Text = "    14 :  7 = 2     14 = 7 x 2"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel7.Text = "3" Then
            lb2.Text = "    45 :  9 = 5     45 = 9 x 5"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel7.Text = "4" Then
            lb3.Text = "    56 :  7 = 8     56 = 7 x 8"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel7.Text = "5" Then
            lb4.Text = "    81 :  9 = 9     81 = 9 x 9"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel7.Text = "6" Then
            lb5.Text = "    14 :  2 = 7     14 = 2 x 7"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel7.Text = "7" Then
            lb6.Text = "    16 :  8 = 2     16 = 8 x 2"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel7.Text = "8" Then
            lb7.Text = "    63 :  7 = 9     63 = 7 x 9"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel7.Text = "9" Then
            lb8.Text = "    21 :  7 = 3     21 = 7 x 3"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel7.Text = "10" Then
            lb9.Text = "    64 :  8 = 8     64 = 8 x 8"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel7.Text = "11" Then
            lb10.Text = "    18 :  9 = 2     18 = 9 x 2"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel7.Text = "12" Then
            lb11.Text = "    16 :  2 = 8     16 = 2 x 8"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel7.Text = "13" Then
            lb12.Text = "    42 :  7 = 6     42 = 7 x 6"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel7.Text = "14" Then
            lb13.Text = "    72 :  9 = 8     72 = 9 x 8"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel7.Text = "15" Then
            lb14.Text = "    24 :  8 = 3     24 = 8 x 3"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel7.Text = "16" Then
            lb15.Text = "    18 :  2 = 9     18 = 2 x 9"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel7.Text = "17" Then
            lb16.Text = "    48 :  8 = 6     48 = 8 x 6"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel7.Text = "18" Then
            lb17.Text = "    21 :  3 = 7     21 = 3 x 7"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel7.Text = "19" Then
            lb18.Text = "    27 :  9 = 3     27 = 9 x 3"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel7.Text = "20" Then
            lb19.Text = "    72 :  8 = 9     72 = 8 x 9"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
        ElseIf lbTel7.Text = "21" Then
            ' "21-" stops this branch from matching on later ticks, so lb20 holds its answer until
            ' lbTel7 holds "22".
            lbTel7.Text = "21-"
            ' As with "11-" in the Panel1 chains, the marker comes first and lb20 is still filled
            ' on this tick.
            lb20.Text = "    54 :  9 = 6     54 = 9 x 6"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
        ElseIf lbTel7.Text = "22" Then
            ' Step 22 starts the second round and overwrites the answer that step 2 left in lb1.
            lb1.Text = "    28 :  7 = 4     28 = 7 x 4"
            ' lb1 already has Aqua on red from step 2, so on this step only the text changes; the
            ' colour lines keep the step self-contained.
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel7.Text = "23" Then
            lb2.Text = "    24 :  3 = 8     24 = 3 x 8"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel7.Text = "24" Then
            lb3.Text = "    32 :  4 = 8     32 = 4 x 8"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel7.Text = "25" Then
            lb4.Text = "    35 :  5 = 7     35 = 5 x 7"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel7.Text = "26" Then
            lb5.Text = "    32 :  8 = 4     32 = 8 x 4"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel7.Text = "27" Then
            lb6.Text = "    27 :  3 = 9     27 = 3 x 9"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel7.Text = "28" Then
            lb7.Text = "    45 :  5 = 9     45 = 5 x 9"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel7.Text = "29" Then
            ' Step 29 writes lb8 because 29 − 21 = 8, and the fact it writes is 49 : 7 = 7.
            lb8.Text = "    49 :  7 = 7     49 = 7 x 7"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel7.Text = "30" Then
            lb9.Text = "    40 :  5 = 8     40 = 5 x 8"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel7.Text = "31" Then
            lb10.Text = "     8 :  8 = 1      8 = 8 x 1"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel7.Text = "32" Then
            lb11.Text = "    28 :  4 = 7     28 = 4 x 7"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel7.Text = "33" Then
            lb12.Text = "    56 :  8 = 7     56 = 8 x 7"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel7.Text = "34" Then
            lb13.Text = "    42 :  6 = 7     42 = 6 x 7"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel7.Text = "35" Then
            lb14.Text = "    36 :  9 = 4     36 = 9 x 4"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel7.Text = "36" Then
            lb15.Text = "    63 :  7 = 9     63 = 7 x 9"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel7.Text = "37" Then
            lb16.Text = "    48 :  6 = 8     48 = 6 x 8"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel7.Text = "38" Then
            lb17.Text = "    35 :  7 = 5     35 = 7 x 5"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel7.Text = "39" Then
            lb18.Text = "    54 :  6 = 9     54 = 6 x 9"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel7.Text = "40" Then
            lb19.Text = "    63 :  9 = 7     63 = 9 x 7"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
        ElseIf lbTel7.Text = "41" Then
            ' "100" ends the exercise because no branch matches it.
            lbTel7.Text = "100"
            ' The last of the forty answers, 40 : 8 = 5, lands in lb20 because 41 − 21 = 20.
            lb20.Text = "    40 :  8 = 5     40 = 8 x 5"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
        End If

        ' This uses the same 40-step answer list as lbTel7, in the same order, even though this
        ' exercise asks for the divisor. Its two rounds also turn over at "21-" and end at "100".
        If lbTel8.Text = "2" Then
            ' Step 2 writes 14 : 7 = 2 into lb1, replacing the set-up question 14 : ? = 2 with the
            ' worked fact, so the open divisor is shown as 7.
            lb1.Text = "    14 :  7 = 2     14 = 7 x 2"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel8.Text = "3" Then
            lb2.Text = "    45 :  9 = 5     45 = 9 x 5"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel8.Text = "4" Then
            lb3.Text = "    56 :  7 = 8     56 = 7 x 8"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel8.Text = "5" Then
            lb4.Text = "    81 :  9 = 9     81 = 9 x 9"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel8.Text = "6" Then
            lb5.Text = "    14 :  2 = 7     14 = 2 x 7"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel8.Text = "7" Then
            lb6.Text = "    16 :  8 = 2     16 = 8 x 2"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel8.Text = "8" Then
            lb7.Text = "    63 :  7 = 9     63 = 7 x 9"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel8.Text = "9" Then
            lb8.Text = "    21 :  7 = 3     21 = 7 x 3"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel8.Text = "10" Then
            lb9.Text = "    64 :  8 = 8     64 = 8 x 8"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel8.Text = "11" Then
            lb10.Text = "    18 :  9 = 2     18 = 9 x 2"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel8.Text = "12" Then
            lb11.Text = "    16 :  2 = 8     16 = 2 x 8"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel8.Text = "13" Then
            lb12.Text = "    42 :  7 = 6     42 = 7 x 6"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel8.Text = "14" Then
            lb13.Text = "    72 :  9 = 8     72 = 9 x 8"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel8.Text = "15" Then
            lb14.Text = "    24 :  8 = 3     24 = 8 x 3"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel8.Text = "16" Then
            lb15.Text = "    18 :  2 = 9     18 = 2 x 9"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel8.Text = "17" Then
            lb16.Text = "    48 :  8 = 6     48 = 8 x 6"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel8.Text = "18" Then
            lb17.Text = "    21 :  3 = 7     21 = 3 x 7"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel8.Text = "19" Then
            lb18.Text = "    27 :  9 = 3     27 = 9 x 3"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel8.Text = "20" Then
            lb19.Text = "    72 :  8 = 9     72 = 8 x 9"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
        ElseIf lbTel8.Text = "21" Then
            ' "21-" holds lb20 until lbTel8 holds "22", the same as for lbTel7.
            lbTel8.Text = "21-"
            lb20.Text = "    54 :  9 = 6     54 = 9 x 6"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
        ElseIf lbTel8.Text = "22" Then
            ' Step 22 rewrites lb1 with 28 : 7 = 4, the fact used by the reset's example texts,
            ' just as lbTel7 step 22 does.
            lb1.Text = "    28 :  7 = 4     28 = 7 x 4"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
        ElseIf lbTel8.Text = "23" Then
            lb2.Text = "    24 :  3 = 8     24 = 3 x 8"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
        ElseIf lbTel8.Text = "24" Then
            lb3.Text = "    32 :  4 = 8     32 = 4 x 8"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
        ElseIf lbTel8.Text = "25" Then
            lb4.Text = "    35 :  5 = 7     35 = 5 x 7"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
        ElseIf lbTel8.Text = "26" Then
            lb5.Text = "    32 :  8 = 4     32 = 8 x 4"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
        ElseIf lbTel8.Text = "27" Then
            lb6.Text = "    27 :  3 = 9     27 = 3 x 9"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
        ElseIf lbTel8.Text = "28" Then
            lb7.Text = "    45 :  5 = 9     45 = 5 x 9"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
        ElseIf lbTel8.Text = "29" Then
            lb8.Text = "    49 :  7 = 7     49 = 7 x 7"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
        ElseIf lbTel8.Text = "30" Then
            lb9.Text = "    40 :  5 = 8     40 = 5 x 8"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
        ElseIf lbTel8.Text = "31" Then
            lb10.Text = "     8 :  8 = 1      8 = 8 x 1"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
        ElseIf lbTel8.Text = "32" Then
            lb11.Text = "    28 :  4 = 7     28 = 4 x 7"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
        ElseIf lbTel8.Text = "33" Then
            lb12.Text = "    56 :  8 = 7     56 = 8 x 7"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
        ElseIf lbTel8.Text = "34" Then
            lb13.Text = "    42 :  6 = 7     42 = 6 x 7"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
        ElseIf lbTel8.Text = "35" Then
            lb14.Text = "    36 :  9 = 4     36 = 9 x 4"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
        ElseIf lbTel8.Text = "36" Then
            lb15.Text = "    63 :  7 = 9     63 = 7 x 9"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
        ElseIf lbTel8.Text = "37" Then
            lb16.Text = "    48 :  6 = 8     48 = 6 x 8"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
        ElseIf lbTel8.Text = "38" Then
            lb17.Text = "    35 :  7 = 5     35 = 7 x 5"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
        ElseIf lbTel8.Text = "39" Then
            lb18.Text = "    54 :  6 = 9     54 = 6 x 9"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
        ElseIf lbTel8.Text = "40" Then
            lb19.Text = "    63 :  9 = 7     63 = 9 x 7"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
        ElseIf lbTel8.Text = "41" Then
            ' "100" matches no branch, so the display stays as it is after the last answer.
            lbTel8.Text = "100"
            ' The final step matches lbTel7 step 41: 40 : 8 = 5 goes into lb20, and after that no
            ' branch of this chain matches again.
            lb20.Text = "    40 :  8 = 5     40 = 8 x 5"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
        End If

    End Sub

End Class
