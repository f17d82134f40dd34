Partial Public Class deeltafels_3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every tick of Timer100 and drives the whole form. The texts of lbTel1..lbTel8 hold
    ''' each module's progress, and the visibility of goedx and foutx carries an answer into this
    ''' handler. Every test below is checked again on every tick, so each branch must either be
    ''' harmless to repeat or change the state it tested.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        '>>>>>>>>>>>>>>         CONTROLES         >>>>>>>>>>>>>>>

        evaluatiepanel.Location = New System.Drawing.Point(10, 30)
        ' These positions are set again on every tick, so any other placement of these panels,
        ' from the designer or at run time, is undone within one interval.
        webpanel.Location = New System.Drawing.Point(10, 0)
        naampanel.Location = New System.Drawing.Point(0, 0)
        auteurspanel.Location = New System.Drawing.Point(0, 0)

        ' The three evaluation list boxes share one column at x = 599, stacked from the top: lbEv1
        ' at y 2, lbEv2 at y 302, lbEv3 at y 423.
        lbEv1.Location = New System.Drawing.Point(599, 2)
        lbEv2.Location = New System.Drawing.Point(599, 302)
        lbEv3.Location = New System.Drawing.Point(599, 423)

        ' Heights and tops depend on each other: 2 + 300 = 302 is exactly where lbEv2 starts, and
        ' lbEv2 ends at 302 + 127 = 429, six pixels past lbEv3's top at 423. Changing one height
        ' means rechecking the next top.
        lbEv1.Size = New System.Drawing.Size(379, 300)
        lbEv2.Size = New System.Drawing.Size(379, 127)
        lbEv3.Size = New System.Drawing.Size(379, 175)

        '>>>>>>>>>>>>>>  START en HERSTART     >>>>>>>>>>>>>>>>>>

        If tbNaam.Text = "" Then tbNaam.Focus()

        ' Any counter at "1+" means a module was just chosen. This reset must run before the
        ' module block below, because that block turns "1+" into "1" and the reset would then
        ' never see it. If two counters read "1+" at once, the first in ElseIf order is set up on
        ' this tick and the other on the next, after a second full reset.
        If lbTel1.Text = "1+"  Or _
           lbTel2.Text = "1+"  Or _
           lbTel3.Text = "1+"  Or _
           lbTel4.Text = "1+"  Or _
           lbTel5.Text = "1+"  Or _
           lbTel6.Text = "1+"  Or _
           lbTel7.Text = "1+"  Or _
           lbTel8.Text = "1+"  Or _
           lbTel9.Text = "1+"  Then
            ' The pupil's name is read at this moment. Editing tbNaam later does not change this
            ' text or the raad texts until the next start.
            info1.Text = tbNaam.Text + ", klik op de passende oefening."
            info2.Text = "Voorbeeld :  bij 28 : 7  past  7 x 4, want   ik   deelde    7  keer  4  uit."
            vb.Text = "Voorbeeld: Bij 28 : 7 is 7 de deler, dus 7 x ..."

            ' Every start switches sound back on, because the sound block below plays only while
            ' aan is visible.
            btAan.Visible = True
            aan.Visible = True

            btUit.Visible = False
            uit.Visible = False

            ' Both exercise panels are hidden here. The module block shows only the one it needs.
            auteurspanel.Visible = False
            Panel1.Visible = False
            Panel2.Visible = False

            mnInfo.Visible = False
            KlikX.Visible = False
            vb.Visible = False
            hulp.Visible = False

            Klik.Visible = True
            lbKlik.Visible = True

            ' Restores the plain look of all twenty answer labels. The reveal steps below recolour
            ' a label Aqua with red text once its sum is shown.
            lb1.BackColor = System.Drawing.Color.LemonChiffon
            lb2.BackColor = System.Drawing.Color.LemonChiffon
            lb3.BackColor = System.Drawing.Color.LemonChiffon
            lb4.BackColor = System.Drawing.Color.LemonChiffon
            lb5.BackColor = System.Drawing.Color.LemonChiffon
            lb6.BackColor = System.Drawing.Color.LemonChiffon
            lb7.BackColor = System.Drawing.Color.LemonChiffon
            lb8.BackColor = System.Drawing.Color.LemonChiffon
            lb9.BackColor = System.Drawing.Color.LemonChiffon
            lb10.BackColor = System.Drawing.Color.LemonChiffon
            lb11.BackColor = System.Drawing.Color.LemonChiffon
            lb12.BackColor = System.Drawing.Color.LemonChiffon
            lb13.BackColor = System.Drawing.Color.LemonChiffon
            lb14.BackColor = System.Drawing.Color.LemonChiffon
            lb15.BackColor = System.Drawing.Color.LemonChiffon
            lb16.BackColor = System.Drawing.Color.LemonChiffon
            lb17.BackColor = System.Drawing.Color.LemonChiffon
            lb18.BackColor = System.Drawing.Color.LemonChiffon
            lb19.BackColor = System.Drawing.Color.LemonChiffon
            lb20.BackColor = System.Drawing.Color.LemonChiffon

            lb1.ForeColor = System.Drawing.Color.Blue
            lb2.ForeColor = System.Drawing.Color.Blue
            lb3.ForeColor = System.Drawing.Color.Blue
            lb4.ForeColor = System.Drawing.Color.Blue
            lb5.ForeColor = System.Drawing.Color.Blue
            lb6.ForeColor = System.Drawing.Color.Blue
            lb7.ForeColor = System.Drawing.Color.Blue
            lb8.ForeColor = System.Drawing.Color.Blue
            lb9.ForeColor = System.Drawing.Color.Blue
            lb10.ForeColor = System.Drawing.Color.Blue
            lb11.ForeColor = System.Drawing.Color.Blue
            lb12.ForeColor = System.Drawing.Color.Blue
            lb13.ForeColor = System.Drawing.Color.Blue
            lb14.ForeColor = System.Drawing.Color.Blue
            lb15.ForeColor = System.Drawing.Color.Blue
            lb16.ForeColor = System.Drawing.Color.Blue
            lb17.ForeColor = System.Drawing.Color.Blue
            lb18.ForeColor = System.Drawing.Color.Blue
            lb19.ForeColor = System.Drawing.Color.Blue
            lb20.ForeColor = System.Drawing.Color.Blue

            ' Hides both lines of each of the ten solution rows used by the Panel1 modules.
            ' Without this, rows from a previous module would stay on screen.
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

            ' lb1a is left out because every Panel1 module writes its first question into it
            ' during this same tick.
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

            ' lb1 is left out for the same reason: every Panel2 module writes its first question
            ' into it during this same tick.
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

            ' Clears every right and wrong marker. Otherwise a marker left from the last module
            ' would trigger a feedback line, a hint or Timer2400 on this same tick.
            fout1a.Visible = False
            fout1.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False

            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False

            ' At start only the opening prompt raad0 is shown.
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False

            ' Labels and fields are zeroed together, so the shown counts and the stored counts
            ' start out equal.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            goed = 0
            fout = 0
            totaal = 0
            op = 0

            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False

        End If

        '>>>>>>>>>>>>>>  KIES MODULE        >>>>>>>>>>>>>>>>>>

        If lbTel1.Text = "1+" Then '3x

            ' Changing "1+" to "1" makes this setup run only once. "1" matches no reveal step
            ' below, so nothing is revealed until the counter reaches "2".
            lbTel1.Text = "1"

            ' Modules 1, 3 and 5 use Panel1, where a division is matched to a multiplication. The
            ' other modules use Panel2, where the quotient or the divisor is picked.
            Panel1.Visible = True

            ' The feedback lines are built once per start with the name as it is now. raad3's text
            ' can still be rewritten later by the fout1a and fout1 blocks.
            raad0.Text = "Welke oefeningen passen bij elkaar, " + tbNaam.Text + " ?"
            raad1.Text = "Juist, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad2.Text = "Goed, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " + tbNaam.Text + " !   De passende oefening begint met de deler."

            lbKlik.Visible = False
            Klik.Visible = False

            ' This first question fits lb2b (2 x 3), because the fitting product starts with the
            ' divisor 2. Its solved form, 6 = 2 x 3, is revealed when the counter reaches "2".
            lb1a.Text = "6 : 2"

            ' First column: n x 3 for n = 1..10.
            lb1b.Text = "1 x 3"
            lb2b.Text = "2 x 3"
            lb3b.Text = "3 x 3"
            lb4b.Text = "4 x 3"
            lb5b.Text = "5 x 3"
            lb6b.Text = "6 x 3"
            lb7b.Text = "7 x 3"
            lb8b.Text = "8 x 3"
            lb9b.Text = "9 x 3"
            lb10b.Text = "10 x 3"

            ' Second column: 3 x n for n = 0..10 without 3 x 3, which lb3b already shows. This
            ' keeps both columns at ten entries.
            lb11b.Text = "3 x 0"
            lb12b.Text = "3 x 1"
            lb13b.Text = "3 x 2"
            lb14b.Text = "3 x 4"
            lb15b.Text = "3 x 5"
            lb16b.Text = "3 x 6"
            lb17b.Text = "3 x 7"
            lb18b.Text = "3 x 8"
            lb19b.Text = "3 x 9"
            lb20b.Text = "3 x 10"

            ' Only this module shows mnInfo. Every start hides it again in the reset above.
            mnInfo.Visible = True

        ElseIf lbTel2.Text = "1+" Then

            lbTel2.Text = "1"

            ' Panel2 module for the 3 table: the pupil picks the quotient.
            Panel2.Visible = True

            raad0.Text = tbNaam.Text + ", klik op het juiste quotiënt."
            raad1.Text = "Knap, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad2.Text = "Mooi, " + tbNaam.Text + " !  Lees wat je nu ziet."

            ' The question and its answer share lb1. Counter "2" overwrites "6 : 2" with the
            ' solved line.
            lb1.Text = "6 : 2"


        ElseIf lbTel3.Text = "1+" Then '5x

            lbTel3.Text = "1"

            ' Panel1 module for the 4 table.
            Panel1.Visible = True

            raad0.Text = "Welke oefeningen passen bij elkaar, " + tbNaam.Text + " ?"
            raad1.Text = "Bravo, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad2.Text = "Prima, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " + tbNaam.Text + " !   De passende oefening begint met de deler."

            lbKlik.Visible = False
            Klik.Visible = False

            ' This first question fits lb3b (3 x 4). Its solved form, 12 = 3 x 4, is revealed when
            ' the counter reaches "2".
            lb1a.Text = "12 : 3"

            lb1b.Text = "1 x 4"
            lb2b.Text = "2 x 4"
            lb3b.Text = "3 x 4"
            lb4b.Text = "4 x 4"
            lb5b.Text = "5 x 4"
            lb6b.Text = "6 x 4"
            lb7b.Text = "7 x 4"
            lb8b.Text = "8 x 4"
            lb9b.Text = "9 x 4"
            lb10b.Text = "10 x 4"

            ' 4 x 4 is left out of this column because lb4b already shows it.
            lb11b.Text = "4 x 0"
            lb12b.Text = "4 x 1"
            lb13b.Text = "4 x 2"
            lb14b.Text = "4 x 3"
            lb15b.Text = "4 x 5"
            lb16b.Text = "4 x 6"
            lb17b.Text = "4 x 7"
            lb18b.Text = "4 x 8"
            lb19b.Text = "4 x 9"
            lb20b.Text = "4 x 10"

        ElseIf lbTel4.Text = "1+" Then

            lbTel4.Text = "1"

            ' Panel2 quotient module for the 4 table.
            Panel2.Visible = True

            raad0.Text = tbNaam.Text + ", klik op het juiste quotiënt."
            raad1.Text = "Goed zo, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad2.Text = "Fijn zo, " + tbNaam.Text + " !  Lees wat je nu ziet."

            lb1.Text = "12 : 3"

        ElseIf lbTel5.Text = "1+" Then '6x

            lbTel5.Text = "1"

            ' Panel1 module for the 6 table.
            Panel1.Visible = True

            raad0.Text = "Welke oefeningen passen bij elkaar, " + tbNaam.Text + " ?"
            raad1.Text = "Proficiat, , " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad2.Text = "Prachtig, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " + tbNaam.Text + " !   De passende oefening begint met de deler."

            lbKlik.Visible = False
            Klik.Visible = False

            ' This first question fits lb2b (2 x 6). Its solved form is revealed when the counter
            ' reaches "2".
            lb1a.Text = "12 : 2"

            lb1b.Text = "1 x 6"
            lb2b.Text = "2 x 6"
            lb3b.Text = "3 x 6"
            lb4b.Text = "4 x 6"
            lb5b.Text = "5 x 6"
            lb6b.Text = "6 x 6"
            lb7b.Text = "7 x 6"
            lb8b.Text = "8 x 6"
            lb9b.Text = "9 x 6"
            lb10b.Text = "10 x 6"


            ' 6 x 6 is left out of this column because lb6b already shows it.
            lb11b.Text = "6 x 0"
            lb12b.Text = "6 x 1"
            lb13b.Text = "6 x 2"
            lb14b.Text = "6 x 3"
            lb15b.Text = "6 x 4"
            lb16b.Text = "6 x 5"
            lb17b.Text = "6 x 7"
            lb18b.Text = "6 x 8"
            lb19b.Text = "6 x 9"
            lb20b.Text = "6 x 10"


        ElseIf lbTel6.Text = "1+" Then

            lbTel6.Text = "1"

            ' Panel2 quotient module for the 6 table.
            Panel2.Visible = True

            raad0.Text = tbNaam.Text + ", klik op het juiste quotiënt."
            raad1.Text = "Flink zo, , " + tbNaam.Text + " ! Lees wat je nu ziet."
            raad2.Text = "Zeer goed, , " + tbNaam.Text + " !  Lees wat je nu ziet."

            lb1.Text = "12 : 2"


        ElseIf lbTel7.Text = "1+" Then

            lbTel7.Text = "1"

            ' Panel2 quotient module with mixed tables. It runs forty sums instead of twenty.
            Panel2.Visible = True

            raad0.Text = tbNaam.Text + ", klik op het juiste quotiënt."
            raad1.Text = "Uitstekend, " + tbNaam.Text + " !     Lees wat je nu ziet."
            raad2.Text = "Schitterend, " + tbNaam.Text + " !     Lees wat je nu ziet."

            lb1.Text = "12 : 4"

        ElseIf lbTel8.Text = "1+" Then

            lbTel8.Text = "1"

            ' Panel2 module that asks for the divisor instead of the quotient.
            Panel2.Visible = True

            raad0.Text = tbNaam.Text + ", klik op de juiste deler."
            raad1.Text = "Fantastisch, " + tbNaam.Text + " !     Lees wat je nu ziet."
            raad2.Text = "Formidabel, " + tbNaam.Text + " !     Lees wat je nu ziet."


            ' The blank is the divisor, so "12 : ? = 3" is solved by 4, as the line revealed at
            ' counter "2" shows.
            lb1.Text = "12 : ?  =  3"


        End If

        '>>>>>>>>>>>>>>       GELUIDEN         >>>>>>>>>>>>>>>

        If goedx.Visible = True And aan.Visible = True Then
            ' The sound is chosen before the next block hides goedx and foutx. In the other order
            ' neither test could ever be true here. If both markers are visible, the correct sound
            ' wins. The files are read from a fixed absolute path.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If

        '>>>>>>>>>>>>>>      GOEDX - FOUTX         >>>>>>>>>>>>>>>


        If goedx.Visible = True Then
            ' goedx and foutx are one-tick signals. Hiding them at once makes each answer count
            ' only once, since this handler runs again on every tick. A correct answer also
            ' removes the hints (fout1a, fout1, hulp) left by an earlier wrong one.
            goedx.Visible = False
            fout1a.Visible = False
            fout1.Visible = False
            hulp.Visible = False
            ' lbTot and lbOp are refreshed on both right and wrong answers. lbGoed and lbFout
            ' change only on their own branch.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            ' A wrong answer clears every correct marker and both praise lines. The raad-line
            ' block below then finds no marker and leaves raad3 as the only feedback line.
            raad3.Visible = True
            foutx.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        '>>>>>>>>>>>>>>      RAADLINES         >>>>>>>>>>>>>>>

        If goed1a.Visible = True Or goed1.Visible = True Then
            ' The praise line depends on which marker is visible. goed3 shares raad2 with goed2.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            KlikX.Visible = True
            vb.Visible = False
            ' This runs again on every tick while the marker stays visible. Setting Enabled to
            ' True on a Windows Forms timer that is already running does not restart its interval.
            Timer2400.Enabled = True

        ElseIf goed2a.Visible = True Or goed2.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            KlikX.Visible = True
            vb.Visible = False
            Timer2400.Enabled = True

        ElseIf goed3a.Visible = True Or goed3.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            vb.Visible = False
            KlikX.Visible = True
            Timer2400.Enabled = True

        End If

        ' raad3's text is rewritten on every tick while fout1a is visible. This replaces the
        ' wording written at module start with a pointer to the grid, and hulp appears next to it.
        If fout1a.Visible = True Then
            hulp.Visible = True
            raad3.Text = "Fout, " + tbNaam.Text + " !  Zoek het in het rooster en probeer opnieuw."

        End If

        ' This block comes after the fout1a block, so if both markers are visible, this wording is
        ' the one that stays in raad3.
        If fout1.Visible = True Then
            vb.Visible = True
            raad3.Text = "Fout, " + tbNaam.Text + " !   De passende oefening begint met de deler."
        End If


        ' Reveal chain for module 1. Counter k (2..21) shows the solved form of sum k - 1 as a
        ' division line and a multiplication line. Sums 1..10 fill rows 1..10, and sums 11..20
        ' (counters 12..21) reuse the same ten rows, overwriting the first half. A plain step only
        ' sets text and visibility, so repeating it on later ticks changes nothing.
        If lbTel1.Text = "2" Then   'eerste module

            lb1a1.Text = "  6  :   2  =  3"
            lb1a2.Text = "  6  =  2  x  3"
            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel1.Text = "3" Then

            lb2a1.Text = "15  :   3  =  5"
            lb2a2.Text = "15  =  3  x  5"
            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel1.Text = "4" Then

            lb3a1.Text = "21  :   7  =  3"
            lb3a2.Text = "21  =  7  x  3"
            lb3a1.Visible = True
            lb3a2.Visible = True

        ElseIf lbTel1.Text = "5" Then

            lb4a1.Text = "  3 :    3  = 1"
            lb4a2.Text = "  3  =  3  x 1"
            lb4a1.Visible = True
            lb4a2.Visible = True

        ElseIf lbTel1.Text = "6" Then

            lb5a1.Text = "24  :   8  =  3"
            lb5a2.Text = "24  =  8  x  3"
            lb5a1.Visible = True
            lb5a2.Visible = True

        ElseIf lbTel1.Text = "7" Then

            lb6a1.Text = "18  :   3  =  6"
            lb6a2.Text = "18  =  3  x  6"
            lb6a1.Visible = True
            lb6a2.Visible = True

        ElseIf lbTel1.Text = "8" Then

            lb7a1.Text = "  6  :   3  =  2"
            lb7a2.Text = "  6  =  3  x  2"
            lb7a1.Visible = True
            lb7a2.Visible = True


        ElseIf lbTel1.Text = "9" Then

            lb8a1.Text = "27  :   3  =  9"
            lb8a2.Text = "27  =  3  x  9"
            lb8a1.Visible = True
            lb8a2.Visible = True

        ElseIf lbTel1.Text = "10" Then

            lb9a1.Text = "18  :   6  =  3"
            lb9a2.Text = "18  =  6  x  3"
            lb9a1.Visible = True
            lb9a2.Visible = True


        ElseIf lbTel1.Text = "11" Then '3

            ' "11" is rewritten to "11-", which matches no branch, so this step runs only once.
            ' The chain goes on only when the counter becomes "12".
            lbTel1.Text = "11-"

            lb10a1.Text = "  3  :   1  =  3"
            lb10a2.Text = "  3  =  1  x  3"
            lb10a1.Visible = True
            lb10a2.Visible = True

        ElseIf lbTel1.Text = "12" Then

            ' Row 1 again: from here the second ten sums replace the first ten, one row at a time.
            lb1a1.Text = "27  :   9  =  3"
            lb1a2.Text = "27  =  9  x  3"
            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel1.Text = "13" Then

            lb2a1.Text = "30  :   3  =  10"
            lb2a2.Text = "30  =  3  x  10"
            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel1.Text = "14" Then

            lb3a1.Text = "  9  :   3  =  3"
            lb3a2.Text = "  9  =  3  x  3"
            lb3a1.Visible = True
            lb3a2.Visible = True

        ElseIf lbTel1.Text = "15" Then

            lb4a1.Text = "  0  :   3  =  0"
            lb4a2.Text = "  0  =  3  x  0"
            lb4a1.Visible = True
            lb4a2.Visible = True

        ElseIf lbTel1.Text = "16" Then

            lb5a1.Text = "12  :   3  =  4"
            lb5a2.Text = "12  =  3  x  4"
            lb5a1.Visible = True
            lb5a2.Visible = True

        ElseIf lbTel1.Text = "17" Then

            lb6a1.Text = "15  :   5  =  3"
            lb6a2.Text = "15  =  5  x  3"
            lb6a1.Visible = True
            lb6a2.Visible = True

        ElseIf lbTel1.Text = "18" Then

            lb7a1.Text = "30  :   10  =  3"
            lb7a2.Text = "30  =  10  x  3"
            lb7a1.Visible = True
            lb7a2.Visible = True

        ElseIf lbTel1.Text = "19" Then

            lb8a1.Text = "21  :   3  =  7"
            lb8a2.Text = "21  =  3  x  7"
            lb8a1.Visible = True
            lb8a2.Visible = True

        ElseIf lbTel1.Text = "20" Then

            lb9a1.Text = "24  :   3  =  8"
            lb9a2.Text = "24  =  3  x  8"
            lb9a1.Visible = True
            lb9a2.Visible = True

        ElseIf lbTel1.Text = "21" Then '4

            ' "100" matches no reveal branch and not the "1+" start test, so the module stays
            ' finished until its counter is set to "1+" again.
            lbTel1.Text = "100"

            lb10a1.Text = "12  :   4  =  3"
            lb10a2.Text = "12  =  4  x  3"
            lb10a1.Visible = True
            lb10a2.Visible = True


        End If


        ' Reveal chain for module 2. It reveals the same twenty sums as module 1, in the same
        ' order, but each on its own label: counter k fills lb(k - 1) with both forms on one line
        ' and recolours it. For example, counter "15" writes 0 : 3 = 0 into lb14.
        If lbTel2.Text = "2" Then   'eerste module

            lb1.Text = "     6 :  2 = 3      6 = 2 x 3"

            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "3" Then

            lb2.Text = "    15 :  3 = 5     15 = 3 x 5"

            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "4" Then

            lb3.Text = "    21 :  7 = 3     21 = 7 x 3"

            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "5" Then

            lb4.Text = "     3 :  3 = 1      3 = 3 x 1"

            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel2.Text = "6" Then

            lb5.Text = "    24 :  8 = 3     24 = 8 x 3"

            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "7" Then

            lb6.Text = "    18 :  3 = 6     18 = 3 x 6"

            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "8" Then

            lb7.Text = "     6 :  3 = 2      6 = 3 x 2"

            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "9" Then

            lb8.Text = "    27 :  3 = 9     27 = 3 x 9"

            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel2.Text = "10" Then

            lb9.Text = "    18 :  6 = 3     18 = 6 x 3"

            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "11" Then '3

            lb10.Text = "     3 :  1 = 3      3 = 1 x 3"

            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "12" Then

            lb11.Text = "    27 :  9 = 3     27 = 9 x 3"

            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "13" Then

            lb12.Text = "   30 :  3 = 10    30 = 3 x 10"

            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "14" Then

            lb13.Text = "     9 :  3 = 3      9 = 3 x 3"

            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "15" Then

            lb14.Text = "     0 :  3 = 0      0 = 3 x 0"

            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "16" Then

            lb15.Text = "    12 :  3 = 4     12 = 3 x 4"

            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "17" Then

            lb16.Text = "    15 :  5 = 3     15 = 5 x 3"

            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "18" Then

            lb17.Text = "   30 :  10 = 3    30 = 10 x 3"

            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel2.Text = "19" Then

            lb18.Text = "    21 :  3 = 7     21 = 3 x 7"

            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel2.Text = "20" Then

            lb19.Text = "    24 :  3 = 8     24 = 3 x 8"

            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel2.Text = "21" Then '4

            ' "100" ends the chain and matches neither the reveal branches nor the start test.
            lbTel2.Text = "100"

            lb20.Text = "    12 :  4 = 3     12 = 4 x 3"

            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red


        End If

        ' Reveal chain for module 3. It follows the same scheme as module 1, using the 4 table.
        ' Counter k shows sum k - 1, and counters 12..21 reuse rows 1..10.
        If lbTel3.Text = "2" Then   'eerste module

            lb1a1.Text = "12  :   3  =  4"
            lb1a2.Text = "12  =  3  x  4"

            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel3.Text = "3" Then

            lb2a1.Text = "  8  :   4  =  2"
            lb2a2.Text = "  8  =  4  x  2"

            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel3.Text = "4" Then

            lb3a1.Text = "28  :   7  =  4"
            lb3a2.Text = "28  =  7  x  4"

            lb3a1.Visible = True
            lb3a2.Visible = True

        ElseIf lbTel3.Text = "5" Then

            lb4a1.Text = "20  :   5  =  4"
            lb4a2.Text = "20  =  5  x  4"


            lb4a1.Visible = True
            lb4a2.Visible = True


        ElseIf lbTel3.Text = "6" Then

            lb5a1.Text = "  4  :   4  =  1"
            lb5a2.Text = "  4  =  4  x  1"


            lb5a1.Visible = True
            lb5a2.Visible = True


        ElseIf lbTel3.Text = "7" Then

            lb6a1.Text = "36  :   4  =  9"
            lb6a2.Text = "36  =  4  x  9"

            lb6a1.Visible = True
            lb6a2.Visible = True


        ElseIf lbTel3.Text = "8" Then

            lb7a1.Text = "16  :   4  =  4"
            lb7a2.Text = "16  =  4  x  4"


            lb7a1.Visible = True
            lb7a2.Visible = True


        ElseIf lbTel3.Text = "9" Then

            lb8a1.Text = "24  :   4  =  6"
            lb8a2.Text = "24  =  4  x  6"


            lb8a1.Visible = True
            lb8a2.Visible = True


        ElseIf lbTel3.Text = "10" Then

            lb9a1.Text = "32  :   8  =  4"
            lb9a2.Text = "32  =  8  x  4"


            lb9a1.Visible = True
            lb9a2.Visible = True


        ElseIf lbTel3.Text = "11" Then '5

            ' One-shot step, as in module 1. The chain goes on only when the counter becomes "12".
            lbTel3.Text = "11-"

            lb10a1.Text = "  4  :   1  =  4"
            lb10a2.Text = "  4  =  1  x  4"


            lb10a1.Visible = True
            lb10a2.Visible = True


        ElseIf lbTel3.Text = "12" Then

            ' The second ten sums start overwriting from row 1.
            lb1a1.Text = "36  :   9  =  4"
            lb1a2.Text = "36  =  9  x  4"

            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel3.Text = "13" Then

            lb2a1.Text = "28  :   4  =  7"
            lb2a2.Text = "28  =  4  x  7"

            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel3.Text = "14" Then

            lb3a1.Text = "40  :   10  =  4"
            lb3a2.Text = "40  =  10  x  4"

            lb3a1.Visible = True
            lb3a2.Visible = True


        ElseIf lbTel3.Text = "15" Then

            lb4a1.Text = "  8  :   2  =  4"
            lb4a2.Text = "  8  =  2  x  4"

            lb4a1.Visible = True
            lb4a2.Visible = True


        ElseIf lbTel3.Text = "16" Then

            lb5a1.Text = "32  :   4  =  8"
            lb5a2.Text = "32  =  4  x  8"

            lb5a1.Visible = True
            lb5a2.Visible = True


        ElseIf lbTel3.Text = "17" Then

            lb6a1.Text = "24  :   6  =  4"
            lb6a2.Text = "24  =  6  x  4"

            lb6a1.Visible = True
            lb6a2.Visible = True


        ElseIf lbTel3.Text = "18" Then

            lb7a1.Text = "12  :   4  =  3"
            lb7a2.Text = "12  =  4  x  3"

            lb7a1.Visible = True
            lb7a2.Visible = True


        ElseIf lbTel3.Text = "19" Then

            lb8a1.Text = "40  :   4  =  10"
            lb8a2.Text = "40  =  4  x  10"

            lb8a1.Visible = True
            lb8a2.Visible = True


        ElseIf lbTel3.Text = "20" Then

            lb9a1.Text = "  0  :   4  =  0"
            lb9a2.Text = "  0  =  4  x  0"

            lb9a1.Visible = True
            lb9a2.Visible = True


        ElseIf lbTel3.Text = "21" Then '6

            ' "100" ends the chain.
            lbTel3.Text = "100"

            lb10a1.Text = "20  :   4  =  5"
            lb10a2.Text = "20  =  4  x  5"

            lb10a1.Visible = True
            lb10a2.Visible = True


        End If


        ' Reveal chain for module 4. It reveals the same twenty sums as module 3, in the same
        ' order, one label each from lb1 to lb20.
        If lbTel4.Text = "2" Then   'eerste module

            lb1.Text = "    12 :  3 = 4     12 = 3 x 4"

            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "3" Then

            lb2.Text = "     8 :  4 = 2       8 = 4 x 2"

            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "4" Then

            lb3.Text = "    28 :  7 = 4      28 = 7 x 4"

            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "5" Then

            lb4.Text = "    20 :  5 = 4      20 = 5 x 4"

            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel4.Text = "6" Then

            lb5.Text = "     4 :  4 = 1       4 = 4 x 1"

            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "7" Then

            lb6.Text = "    36 :  4 = 9      36 = 4 x 9"

            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "8" Then

            lb7.Text = "    16 :  4 = 4      16 = 4 x 4"

            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "9" Then

            lb8.Text = "    24 :  4 = 6      24 = 4 x 6"

            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel4.Text = "10" Then

            lb9.Text = "    32 :  8 = 4      32 = 8 x 4"

            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "11" Then '5

            lb10.Text = "     4 :  1 = 4       4 = 1 x 4"

            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "12" Then

            lb11.Text = "    36 :  9 = 4      36 = 9 x 4"

            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "13" Then

            lb12.Text = "    28 :  4 = 7      28 = 4 x 7"

            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "14" Then

            lb13.Text = "    40 :  10 = 4      40 = 10 x 4"

            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "15" Then

            lb14.Text = "     8 :  2 = 4       8 = 2 x 4"

            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "16" Then

            lb15.Text = "    32 :  4 = 8      32 = 4 x 8"

            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "17" Then

            lb16.Text = "    24 :  6 = 4      24 = 6 x 4"

            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel4.Text = "18" Then

            lb17.Text = "    12 :  4 = 3      12 = 4 x 3"

            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel4.Text = "19" Then

            lb18.Text = "   40 :  4 = 10     40 = 4 x 10"

            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel4.Text = "20" Then

            lb19.Text = "     0 :  4 = 0       0 = 4 x 0"

            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel4.Text = "21" Then '6

            ' "100" ends the chain.
            lbTel4.Text = "100"

            lb20.Text = "    20 :  4 = 5      20 = 4 x 5"

            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red

        End If

        ' Reveal chain for module 5. It follows the same scheme as module 1, using the 6 table,
        ' and counters 12..21 reuse rows 1..10.
        If lbTel5.Text = "2" Then   'eerste module

            lb1a1.Text = "12  :   2  =  6"
            lb1a2.Text = "12  =  2  x  6"


            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel5.Text = "3" Then

            lb2a1.Text = "24  :   6  =  4"
            lb2a2.Text = "24  =  6  x  4"


            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel5.Text = "4" Then

            lb3a1.Text = "42  :   7  =  6"
            lb3a2.Text = "42  =  7  x  6"


            lb3a1.Visible = True
            lb3a2.Visible = True

        ElseIf lbTel5.Text = "5" Then

            lb4a1.Text = "48 :    6  = 8"
            lb4a2.Text = "48  =  6  x 8"


            lb4a1.Visible = True
            lb4a2.Visible = True


        ElseIf lbTel5.Text = "6" Then

            lb5a1.Text = "  6  :   6  =  1"
            lb5a2.Text = "  6  =  6  x  1"


            lb5a1.Visible = True
            lb5a2.Visible = True


        ElseIf lbTel5.Text = "7" Then

            lb6a1.Text = "18  :   3  =  6"
            lb6a2.Text = "18  =  3  x  6"


            lb6a1.Visible = True
            lb6a2.Visible = True


        ElseIf lbTel5.Text = "8" Then

            lb7a1.Text = "30  :   6  =  5"
            lb7a2.Text = "30  =  6  x  5"


            lb7a1.Visible = True
            lb7a2.Visible = True


        ElseIf lbTel5.Text = "9" Then

            lb8a1.Text = "42  :   6  =  7"
            lb8a2.Text = "42  =  6  x  7"


            lb8a1.Visible = True
            lb8a2.Visible = True


        ElseIf lbTel5.Text = "10" Then

            lb9a1.Text = "54  :   9  =  6"
            lb9a2.Text = "54  =  9  x  6"


            lb9a1.Visible = True
            lb9a2.Visible = True

        ElseIf lbTel5.Text = "11" Then '7

            ' One-shot step. The chain goes on only when the counter becomes "12".
            lbTel5.Text = "11-"

            lb10a1.Text = "12  :   6  =  2"
            lb10a2.Text = "12  =  6  x  2"


            lb10a1.Visible = True
            lb10a2.Visible = True


        ElseIf lbTel5.Text = "12" Then

            ' The second ten sums start overwriting from row 1.
            lb1a1.Text = "48  :   8  =  6"
            lb1a2.Text = "48  =  8  x  6"

            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel5.Text = "13" Then

            lb2a1.Text = "  6  :   1  =  6"
            lb2a2.Text = "  6  =  1  x  6"

            lb2a1.Visible = True
            lb2a2.Visible = True

        ElseIf lbTel5.Text = "14" Then

            lb3a1.Text = "54  :   6  =  9"
            lb3a2.Text = "54  =  6  x  9"

            lb3a1.Visible = True
            lb3a2.Visible = True


        ElseIf lbTel5.Text = "15" Then

            lb4a1.Text = "18  :   6  =  3"
            lb4a2.Text = "18  =  6  x  3"

            lb4a1.Visible = True
            lb4a2.Visible = True


        ElseIf lbTel5.Text = "16" Then

            lb5a1.Text = "36  :  6  =  6"
            lb5a2.Text = "36  = 6  x  6"

            lb5a1.Visible = True
            lb5a2.Visible = True


        ElseIf lbTel5.Text = "17" Then

            lb6a1.Text = "60  :   6  =  10"
            lb6a2.Text = "60  =  6  x  10"

            lb6a1.Visible = True
            lb6a2.Visible = True


        ElseIf lbTel5.Text = "18" Then

            lb7a1.Text = "24  :   4  =  6"
            lb7a2.Text = "24  =  4  x  6"

            lb7a1.Visible = True
            lb7a2.Visible = True


        ElseIf lbTel5.Text = "19" Then

            lb8a1.Text = "60  :   10  =  6"
            lb8a2.Text = "60  =  10  x  6"

            lb8a1.Visible = True
            lb8a2.Visible = True


        ElseIf lbTel5.Text = "20" Then

            lb9a1.Text = "  0  :   6  =  0"
            lb9a2.Text = "  0  =  6  x  0"

            lb9a1.Visible = True
            lb9a2.Visible = True


        ElseIf lbTel5.Text = "21" Then '8

            ' "100" ends the chain.
            lbTel5.Text = "100"

            lb10a1.Text = "30  :   5  =  6"
            lb10a2.Text = "30  =  5  x  6"

            lb10a1.Visible = True
            lb10a2.Visible = True


        End If


        ' Reveal chain for module 6. It reveals the same twenty sums as module 5, in the same
        ' order, one label each.
        If lbTel6.Text = "2" Then   'eerste module

            lb1.Text = "    12 :  2 = 6     12 = 2 x 6"

            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "3" Then

            lb2.Text = "    24 :  6 = 4     24 = 6 x 4"

            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "4" Then

            lb3.Text = "    42 :  7 = 6     42 = 7 x 6"

            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "5" Then

            lb4.Text = "    48 :  6 = 8     48 = 6 x 8"

            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel6.Text = "6" Then

            lb5.Text = "     6 :  6 = 1      6 = 6 x 1"

            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "7" Then

            lb6.Text = "    18 :  3 = 6     18 = 3 x 6"

            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "8" Then

            lb7.Text = "    30 :  6 = 5     30 = 6 x 5"

            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "9" Then

            lb8.Text = "    42 :  6 = 7     42 = 6 x 7"

            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel6.Text = "10" Then

            lb9.Text = "    54 :  9 = 6     54 = 9 x 6"

            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "11" Then

            lb10.Text = "    12 :  6 = 2     12 = 6 x 2"

            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "12" Then

            lb11.Text = "    48 :  8 = 6     48 = 8 x 6"

            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel6.Text = "13" Then

            lb12.Text = "     6 :  1 = 6      6 = 1 x 6"

            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "14" Then

            lb13.Text = "    54 :  6 = 9     54 = 6 x 9"

            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "15" Then

            lb14.Text = "    18 :  6 = 3     18 = 6 x 3"

            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "16" Then

            lb15.Text = "    36 :  6 = 6     36 = 6 x 6"

            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "17" Then

            lb16.Text = "   60 :  6 = 10    60 = 6 x 10"

            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel6.Text = "18" Then

            lb17.Text = "    24 :  4 = 6     24 = 4 x 6"

            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel6.Text = "19" Then

            lb18.Text = "   60 :  10 = 6    60 = 10 x 6"

            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel6.Text = "20" Then

            lb19.Text = "     0 :  6 = 0      0 = 6 x 0"

            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel6.Text = "21" Then '8

            ' "100" ends the chain.
            lbTel6.Text = "100"

            lb20.Text = "    30 :  5 = 6     30 = 5 x 6"

            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red

        End If

        ' Reveal chain for module 7, forty sums. Counters 2..21 fill lb1..lb20, and counters
        ' 22..41 fill lb1..lb20 again from the top. For example, counter "30" writes 24 : 4 = 6
        ' into lb9, replacing what counter "10" wrote there.
        If lbTel7.Text = "2" Then   'eerste module

            lb1.Text = "    12 :  4 = 3     12 = 4 x 3"

            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "3" Then

            lb2.Text = "    30 :  5 = 6     30 = 5 x 6"

            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "4" Then

            lb3.Text = "    32 :  8 = 4     32 = 8 x 4"

            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "5" Then

            lb4.Text = "    54 :  9 = 6     54 = 9 x 6"

            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "6" Then

            lb5.Text = "    42 :  7 = 6     42 = 7 x 6"

            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "7" Then

            lb6.Text = "    15 :  3 = 5     15 = 3 x 5"

            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "8" Then

            lb7.Text = "    32 :  4 = 8     32 = 4 x 8"

            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "9" Then

            lb8.Text = "    12 :  6 = 2     12 = 6 x 2"

            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "10" Then

            lb9.Text = "     6 :  3 = 2      6 = 3 x 2"

            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "11" Then

            lb10.Text = "    12 :  2 = 6     12 = 2 x 6"

            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "12" Then

            lb11.Text = "     9 :  3 = 3      9 = 3 x 3"

            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "13" Then

            lb12.Text = "    16 :  4 = 4     16 = 4 x 4"

            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "14" Then

            lb13.Text = "    36 :  6 = 6     36 = 6 x 6"

            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "15" Then

            lb14.Text = "    28 :  7 = 4     28 = 7 x 4"

            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "16" Then

            lb15.Text = "    24 :  8 = 3     24 = 8 x 3"

            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "17" Then

            lb16.Text = "    48 :  6 = 8     48 = 6 x 8"

            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "18" Then

            lb17.Text = "    36 :  4 = 9     36 = 4 x 9"

            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "19" Then

            lb18.Text = "    21 :  7 = 3     21 = 7 x 3"

            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "20" Then

            lb19.Text = "    24 :  6 = 4     24 = 6 x 4"

            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "21" Then '8'

            ' "21" becomes "21-", which matches no branch, so this step runs only once. The chain
            ' goes on only when the counter becomes "22".
            lbTel7.Text = "21-"

            lb20.Text = "    18 :  3 = 6     18 = 3 x 6"

            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "22" Then

            ' The second round starts overwriting labels from lb1. Its colours are set again even
            ' though the first round already applied them.
            lb1.Text = "     6 :  2 = 3      6 = 2 x 3"

            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "23" Then

            lb2.Text = "    12 :  3 = 4     12 = 3 x 4"

            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "24" Then

            lb3.Text = "    18 :  6 = 3     18 = 6 x 3"

            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "25" Then

            lb4.Text = "    36 :  9 = 4     36 = 9 x 4"

            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "26" Then

            lb5.Text = "    21 :  3 = 7     21 = 3 x 7"

            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "27" Then

            lb6.Text = "    54 :  6 = 9     54 = 6 x 9"

            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "28" Then

            lb7.Text = "    27 :  9 = 3     27 = 9 x 3"

            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "29" Then

            lb8.Text = "    48 :  8 = 6     48 = 8 x 6"

            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "30" Then

            lb9.Text = "    24 :  4 = 6     24 = 4 x 6"

            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel7.Text = "31" Then

            lb10.Text = "    15 :  5 = 3     15 = 5 x 3"

            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "32" Then

            lb11.Text = "    20 :  4 = 5     20 = 4 x 5"

            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "33" Then

            lb12.Text = "    42 :  6 = 7     42 = 6 x 7"

            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "34" Then

            lb13.Text = "    24 :  3 = 8     24 = 3 x 8"

            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "35" Then

            lb14.Text = "     8 :  2 = 4      8 = 2 x 4"

            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "36" Then

            lb15.Text = "    30 :  6 = 5     30 = 6 x 5"

            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "37" Then

            lb16.Text = "    28 :  4 = 7     28 = 4 x 7"

            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "38" Then

            lb17.Text = "    27 :  3 = 9     27 = 3 x 9"

            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "39" Then

            lb18.Text = "     6 :  6 = 1      6 = 6 x 1"

            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "40" Then

            lb19.Text = "     8 :  4 = 2      8 = 4 x 2"

            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel7.Text = "41" Then '11

            ' "100" ends the chain after the fortieth sum.
            lbTel7.Text = "100"

            lb20.Text = "    20 :  5 = 4     20 = 5 x 4"

            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red

        End If

        ' Reveal chain for module 8. It reveals the same forty sums as module 7, in the same order
        ' and on the same labels. Counter "2" replaces the question "12 : ? = 3" in lb1 with 12 :
        ' 4 = 3.
        If lbTel8.Text = "2" Then   'eerste module

            lb1.Text = "    12 :  4 = 3     12 = 4 x 3"

            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "3" Then

            lb2.Text = "    30 :  5 = 6     30 = 5 x 6"

            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "4" Then

            lb3.Text = "    32 :  8 = 4     32 = 8 x 4"

            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "5" Then

            lb4.Text = "    54 :  9 = 6     54 = 9 x 6"

            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "6" Then

            lb5.Text = "    42 :  7 = 6     42 = 7 x 6"

            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "7" Then

            lb6.Text = "    15 :  3 = 5     15 = 3 x 5"

            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "8" Then

            lb7.Text = "    32 :  4 = 8     32 = 4 x 8"

            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "9" Then

            lb8.Text = "    12 :  6 = 2     12 = 6 x 2"

            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "10" Then

            lb9.Text = "     6 :  3 = 2      6 = 3 x 2"

            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "11" Then

            lb10.Text = "    12 :  2 = 6     12 = 2 x 6"

            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "12" Then

            lb11.Text = "     9 :  3 = 3      9 = 3 x 3"

            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "13" Then

            lb12.Text = "    16 :  4 = 4     16 = 4 x 4"

            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "14" Then

            lb13.Text = "    36 :  6 = 6     36 = 6 x 6"

            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "15" Then

            lb14.Text = "    28 :  7 = 4     28 = 7 x 4"

            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "16" Then

            lb15.Text = "    24 :  8 = 3     24 = 8 x 3"

            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "17" Then

            lb16.Text = "    48 :  6 = 8     48 = 6 x 8"

            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "18" Then

            lb17.Text = "    36 :  4 = 9     36 = 4 x 9"

            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "19" Then

            lb18.Text = "    21 :  7 = 3     21 = 7 x 3"

            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "20" Then

            lb19.Text = "    24 :  6 = 4     24 = 6 x 4"

            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "21" Then '12

            ' One-shot step. The chain goes on only when the counter becomes "22".
            lbTel8.Text = "21-"

            lb20.Text = "    18 :  3 = 6     18 = 3 x 6"

            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "22" Then

            ' The second round starts overwriting labels from lb1.
            lb1.Text = "     6 :  2 = 3      6 = 2 x 3"

            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "23" Then

            lb2.Text = "    12 :  3 = 4     12 = 3 x 4"

            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "24" Then

            lb3.Text = "    18 :  6 = 3     18 = 6 x 3"

            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "25" Then

            lb4.Text = "    36 :  9 = 4     36 = 9 x 4"

            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "26" Then

            lb5.Text = "    21 :  3 = 7     21 = 3 x 7"

            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "27" Then

            lb6.Text = "    54 :  6 = 9     54 = 6 x 9"

            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "28" Then

            lb7.Text = "    27 :  9 = 3     27 = 9 x 3"

            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "29" Then

            lb8.Text = "    48 :  8 = 6     48 = 8 x 6"

            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "30" Then

            lb9.Text = "    24 :  4 = 6     24 = 4 x 6"

            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red

        ElseIf lbTel8.Text = "31" Then

            lb10.Text = "    15 :  5 = 3     15 = 5 x 3"

            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "32" Then

            lb11.Text = "    20 :  4 = 5     20 = 4 x 5"

            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "33" Then

            lb12.Text = "    42 :  6 = 7     42 = 6 x 7"

            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "34" Then

            lb13.Text = "    24 :  3 = 8     24 = 3 x 8"

            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "35" Then

            lb14.Text = "     8 :  2 = 4      8 = 2 x 4"

            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "36" Then

            lb15.Text = "    30 :  6 = 5     30 = 6 x 5"

            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "37" Then

            lb16.Text = "    28 :  4 = 7     28 = 4 x 7"

            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "38" Then

            lb17.Text = "    27 :  3 = 9     27 = 3 x 9"

            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "39" Then

            lb18.Text = "     6 :  6 = 1      6 = 6 x 1"

            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "40" Then

            lb19.Text = "     8 :  4 = 2      8 = 4 x 2"

            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red


        ElseIf lbTel8.Text = "41" Then  '14

            ' "100" ends the chain after the fortieth sum.
            lbTel8.Text = "100"

            lb20.Text = "    20 :  5 = 4     20 = 5 x 4"

            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red

        End If

    End Sub

End Class
