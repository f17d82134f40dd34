' Turns the state held in labels into the next screen of a two-step subtraction drill with numbers
' up to 100, and does so again on every Timer100 tick. The texts of lbTel1 to lbTel12 carry the
' shared state. A text of "1+" asks for a full reset plus setup of that exercise, after which the
' text becomes "1". Higher numbers pick which worked sums fill the ten answer rows. In between,
' the visible goedx and foutx markers are consumed: a sound is chosen, the score labels are
' refreshed from GoedScore, FoutScore, TotaalScore and OpScore, and Timer1500 or Timer3000 is
' enabled. Order matters throughout, because later sections read flags and texts that earlier
' sections have just changed.
Partial Public Class min_tot_100_alles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because this handler reruns on each tick, each section acts only while its trigger holds.
    ''' The goedx and foutx markers are hidden as soon as they are handled, so one answer is not
    ''' scored on several ticks. Sections run in a fixed sequence: layout, then reset and exercise
    ''' setup, then sound and scoring, then timers, and last the worked-step rows of each exercise.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' resultaat geven na klik
        '**********************

        '--------------------------------------------------------------------

        evaluatiepanel.Location = New Point(10, 30)
        ' Locations are written on every tick, so any move of these panels or labels elsewhere is
        ' undone within one tick rather than persisting.
        webpanel.Location = New Point(10, 0)

        ' Both panels are placed at the origin of their containers on every tick.
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' The three evaluation labels share the column at x = 599. lbEv1 starts at y = 2 and, with
        ' its height of 300, ends at y = 302, exactly where lbEv2 begins.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)

        ' label grootte herstellen
        lbEv1.Size = New Size(379, 300)
        ' All three keep the width of 379, so only the heights differ. Reapplying them each tick
        ' restores any size that was changed in between.
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        '---------------------------------------------------------------------

        If tbNaam.Text = "" Then
            ' Focus returns to the name box on every tick while it is empty. The name is spliced
            ' into every message below, so with an empty name a message reads like "Fout,  !" with
            ' two spaces.
            tbNaam.Focus()
        End If

        ' This is the reset trigger, and the whole string must equal "1+", so markers such as
        ' "11+", "21+" and "31+" never match. VB's Or evaluates all twelve comparisons, which only
        ' costs time. This block must stay ahead of the ElseIf chain below, because that chain
        ' rewrites "1+" to "1"; if the two were swapped, the reset would never see the trigger.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or _
           lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or _
           lbTel7.Text = "1+" Or lbTel8.Text = "1+" Or lbTel9.Text = "1+" Or _
           lbTel10.Text = "1+" Or lbTel11.Text = "1+" Or lbTel12.Text = "1+" Then
            ' lbtel12.text=1+ komt overeen met opgavenummer 12 !

            raad3.Text = "Fout, " & tbNaam.Text & " !  Kijk naar het donkerblauwe vak en probeer opnieuw."
            ' raad3 gets the general wrong-answer text here but is hidden again later in this
            ' reset. It therefore appears only when a wrong answer shows it, and exercise 12
            ' replaces this text with its own.
            lbKlik.Text = "Klik op het juiste."

            ' hulp aan ?
            hulp.Location = New Point(10, 100)
            ' This is the default geometry for hulp. Exercise 9 makes it taller, at 255, to fit
            ' two more example lines, and exercise 11 moves it right and shrinks it.
            hulp.Size = New Size(179, 131)

            ' ´btAan´ is   HULP AAN   en komt nu weer tevoorschijn
            btAan.Visible = True
            ' btAan and aan are shown and btUit and uit are hidden. Since the sound section
            ' requires aan.Visible, a reset turns sound feedback back on.
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False

            ' voorbeeld ook weer !
            vb0.Visible = True
            ' vb0 is shown here but hidden again a few statements later, so after a reset it ends
            ' hidden. vb1 and vb2 stay visible, while vb3 and vb4 wait for exercise 9.
            vb1.Visible = True
            vb2.Visible = True
            vb3.Visible = False
            vb4.Visible = False

            ' Klik and lbKlik come back for every exercise; only exercise 12 hides them again
            ' during its setup.
            Klik.Visible = True
            lbKlik.Visible = True
            auteurspanel.Visible = False

            ' eventueel tussen-panelen
            Panel1.Visible = True
            ' Panel1 together with Panel1a is the default layout. Exercises 10 and 11 hide
            ' Panel1a, and exercise 12 swaps Panel1 for Panel2.
            Panel1a.Visible = True
            Panel2.Visible = False

            ' mnInfo is switched back on only by the setup of exercise 1. KlikX stays hidden until
            ' a correct answer reaches one of the timer branches further on.
            mnInfo.Visible = False
            KlikX.Visible = False
            hulp.Visible = False

            ' voorbeeld
            vb0.Visible = False
            ' Button captions go back to the digits 0 to 9 and the signs x, + and -. Setup runs
            ' after this, so exercise 10 overwrites only Klik0 to klik10 with 0 to 100, leaving
            ' "+" and "-" on klik11 and klik12. Exercise 11 overwrites all thirteen captions.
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

            ' lb1 to lb20 form the grid that exercise 12 fills. Their colours are reset here but
            ' not their texts, which exercise 12 rewrites in full whenever it is chosen.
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

            ' The blue text matches the default restored for the row labels below, so no grid cell
            ' keeps a colour from an earlier run.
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

            '------------------------------------------------
            ' Combinaties onder elkaar volledig wissen
            '------------------------------------------------

            lb1a.BackColor = Color.LemonChiffon
            ' The row labels lb1a to lb10a return to LemonChiffon, which undoes the Aqua
            ' background that exercise 11 gives each row it fills.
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
            ' All thirty step labels, three per row, are hidden. The per-step blocks at the end
            ' show exactly one row's three labels per step, so after this no worked step from a
            ' previous run is left on screen.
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
            ' Row texts are emptied. The setup chain then writes the opening sum into lb1a only,
            ' so right after a start lb1a is the only row that shows text.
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

            ' fout1a, fout1 and goed3 are hidden. goedx and foutx are not touched here, so a
            ' marker that is still visible is scored later on this same tick, after the counters
            ' below have been zeroed.
            fout1a.Visible = False
            fout1.Visible = False
            goed3.Visible = False

            ' Only the instruction message raad0 stays visible; raad1 to raad3 are shown later by
            ' the feedback section.
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' The score labels are set to "0" together with the Goed, Fout and Totaal fields
            ' below. A new exercise therefore starts with display and fields agreeing and no score
            ' carried over.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"


            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0

            ' evaluatiepanel and the three pictures are hidden on every reset, whichever of them
            ' was showing.
            evaluatiepanel.Visible = False
            ' altijd alles weg
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False

        End If

        ' Only the first counter found at "1+" is set up. If lbTel2 and lbTel5 both read "1+", one
        ' reset runs, lbTel2 becomes "1" and exercise 2 loads. lbTel5 still reads "1+", so the
        ' next tick resets again and loads exercise 5 instead.
        If lbTel1.Text = "1+" Then
            ' Setting "1" marks step 1 and disarms the reset. The worked-row blocks below react
            ' only to "2" and higher, so no row steps appear on this tick.
            lbTel1.Text = "1"
            ' blijft label 1, want is startpunt !
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            ' Each exercise sets its own pair of praise lines for raad1 and raad2, all built from
            ' the current name text. The raad0 prompt is the same for exercises 1 to 9.
            raad1.Text = "Juist, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Goed, " & tbNaam.Text & " !  Lees wat je nu ziet."

            ' This opening sum, in whole tens only, is the same sum worked out in row 1 at step 2.
            ' That row shows 9 - 4 = 5 and then 90 - 40 = 50, dropping the zeros first.
            lb1a.Text = "90 - 40"

            vb1.Text = "VOORBEELD :"
            ' The spaces in vb2 line up three stages in one label: the question, the sum without
            ' zeros (7 - 2 = 5) and the result (70 - 20 = 50). mnInfo is made visible right after,
            ' and only by this exercise.
            vb2.Text = " 70 - 20     =    ?    7   - 2       =    5    70 - 20     =    50"
            ' veel andere combinaties mogelijk, maar fiches maken is ook leuk !
            mnInfo.Visible = True

        ElseIf lbTel2.Text = "1+" Then

            ' Exercise 2 subtracts a single digit from a whole ten through the complement to ten.
            ' For example, 90 - 4 is worked as 10 - 4 = 6, giving 86.
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Mooi zo, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "90 - 4"

            vb1.Text = "VOORBEELD :"
            vb2.Text = "  90 - 4   =     ?       10 - 4   =     6       90 - 4   =   86"
            ' veel andere combinaties mogelijk, maar fiches maken is ook leuk !

        ElseIf lbTel3.Text = "1+" Then

            ' Exercise 3 subtracts a whole ten from a two-digit number, so the units only pass
            ' through. For example, 94 - 40 gives 4 - 0 = 4 and then 54.
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Knap, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Flink, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "94 - 40"

            vb1.Text = "VOORBEELD :"
            vb2.Text = " 74 - 50   =     ?       4 -   0   =     4     74 - 50   =   24"
            ' veel andere combinaties mogelijk, maar fiches maken is ook leuk !

        ElseIf lbTel4.Text = "1+" Then

            ' Exercise 4 takes away exactly the units, which leaves a round ten: 94 - 4 = 90.
            lbTel4.Text = "1"
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Zeer goed, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Inderdaad, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "94 - 4"

            vb1.Text = "VOORBEELD :"
            vb2.Text = "  94 - 4   =     ?         4 - 4   =     0       94 - 4   =   90"
            ' veel andere combinaties mogelijk, maar fiches maken is ook leuk !


        ElseIf lbTel5.Text = "1+" Then

            ' Exercise 5 subtracts a digit smaller than the units, so the tens stay the same. For
            ' example, 97 - 4 uses 7 - 4 = 3 to reach 93. The vb2 example uses 76 - 4 = 72.
            lbTel5.Text = "1"
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Prima, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Bravo, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "97 - 4"

            vb1.Text = "VOORBEELD :"
            vb2.Text = "  76 - 4   =     ?         6 - 4   =     2       76 - 4   =   72"
            ' veel andere combinaties mogelijk, maar fiches maken is ook leuk !

        ElseIf lbTel6.Text = "1+" Then

            ' Exercise 6 has matching units on both sides, so the result is a round ten. For
            ' example, 97 - 47 uses 7 - 7 = 0 to reach 50.
            lbTel6.Text = "1"
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Proficiat, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "97 - 47"

            vb1.Text = "VOORBEELD :"
            vb2.Text = "  52 - 32   =    ?        2 -   2   =    0      52 - 32   =  20"
            ' veel andere combinaties mogelijk, maar fiches maken is ook leuk !

        ElseIf lbTel7.Text = "1+" Then

            ' Exercise 7 subtracts a two-digit number with no borrowing. For example, 97 - 45 uses
            ' 7 - 5 = 2 to reach 52.
            lbTel7.Text = "1"
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Grandioos, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Geweldig, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "97 - 45"

            vb1.Text = "VOORBEELD :"
            vb2.Text = "  57 - 23   =     ?       7 -   3   =     4     57 - 23   =   34"
            ' veel andere combinaties mogelijk, maar fiches maken is ook leuk !

        ElseIf lbTel8.Text = "1+" Then

            ' Exercise 8 crosses a ten by splitting the subtrahend. For example, 97 - 9 becomes 97
            ' - 7 = 90 and then 90 - 2 = 88. Its vb2 shows the same idea with 63 - 5, going
            ' through 60.
            lbTel8.Text = "1"
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Uitstekend, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !  Lees wat je nu ziet."

            ' As in the other exercises, this opening sum reappears in row 1 at step 2, here with
            ' all three step labels filled.
            lb1a.Text = "97 - 9"

            vb1.Text = "VOORBEELD :"
            vb2.Text = " 63 - 3    =    60     60 - 2    =    58     63 - 5    =    58"
            ' veel andere combinaties mogelijk, maar fiches maken is ook leuk !

        ElseIf lbTel9.Text = "1+" Then

            ' Exercise 9 needs borrowing across the ten with a two-digit subtrahend. For example,
            ' the row for 97 - 59 later reads 17 - 9 = 8, then 80 - 50 = 30, then 97 - 59 = 38.
            lbTel9.Text = "1"
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Goed gezien, " & tbNaam.Text & " !  Dat is al het eerste cijfer."
            raad2.Text = "Knap gedaan, " & tbNaam.Text & " !  Lees wat je nu ziet."

            lb1a.Text = "97 - 59"

            vb1.Text = "VOORBEELD :"
            ' The three lines show two routes to 73 - 28 = 45. One goes in steps through 53 and
            ' 50; the other subtracts 30 and adds back 2.
            vb2.Text = " 73 - 20    =    53   53 -   3    =    50   50 -   5    =    45"
            vb3.Text = " 73 - 28    =    45"
            vb4.Text = " 73 - 30    =    43   43 +  2    =    45   73 - 28    =    45"
            ' veel andere combinaties mogelijk, maar fiches maken is ook leuk !

            vb3.Visible = True
            ' vb3 and vb4 are hidden by every reset, so only this exercise shows them. hulp is
            ' made taller here to contain the extra lines.
            vb4.Visible = True
            hulp.Size = New Size(179, 255)

        ElseIf lbTel10.Text = "1+" Then

            ' In exercise 10 the answer is given by clicking a button instead of building the
            ' result: Panel1a is hidden and the prompt asks for the right outcome.
            lbTel10.Text = "1"
            Panel1a.Visible = False

            raad0.Text = tbNaam.Text & ", klik op de juiste uitkomst."
            raad1.Text = "Fijn zo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Goed zo, " & tbNaam.Text & " !  Lees wat je nu ziet."


            ' 47 - 17 = 30, so after setup the correct choice is the button captioned 30.
            lb1a.Text = "47 - 17"

            vb1.Text = "VOORBEELD :"
            vb2.Text = " 56 - 26   =    ?        6 -   6   =     0     56 - 26   =   30"
            ' veel andere combinaties mogelijk, maar fiches maken is ook leuk !

            Klik0.Text = "0"
            ' Captions become the tens 0 to 100 on Klik0 to klik10, which puts 30 on Klik3. klik11
            ' and klik12 keep the "+" and "-" set by the reset.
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


        ElseIf lbTel11.Text = "1+" Then

            ' Exercise 11 is also answered by clicking. hulp is moved to x = 52 and shrunk to 101
            ' by 58, enough for vb0 alone, since vb1 to vb4 are hidden.
            lbTel11.Text = "1"
            Panel1a.Visible = False
            raad0.Text = tbNaam.Text & ", klik op de juiste uitkomst."
            raad1.Text = "Fantastisch, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Formidabel, " & tbNaam.Text & " !  Lees wat je nu ziet."

            hulp.Location = New Point(52, 100)
            hulp.Size = New Size(101, 58)

            vb1.Visible = False
            vb2.Visible = False
            vb3.Visible = False
            vb4.Visible = False
            ' vb0 starts as "56", the result of the 59 - 3 placed in lb1a just below. At every
            ' later step it takes the result of the sum that the following step fills in.
            vb0.Text = "56"


            ' lb1a gets the bare sum here; step 2 overwrites it with the completed 59 - 3 = 56.
            lb1a.Text = "59 - 3"

            ' There are thirteen results, most of them in digit-swapped pairs such as 16 and 61,
            ' 45 and 54, or 56 and 65. So 59 - 3 = 56 has 65 as its nearby decoy, while 44 has no
            ' partner.
            Klik0.Text = "16"
            Klik1.Text = "61"
            Klik2.Text = "45"
            Klik3.Text = "54"
            Klik4.Text = "32"
            Klik5.Text = "23"
            Klik6.Text = "56"
            Klik7.Text = "65"
            Klik8.Text = "72"
            Klik9.Text = "27"
            klik10.Text = "89"
            klik11.Text = "98"
            klik12.Text = "44"

        ElseIf lbTel12.Text = "1+" Then

            ' Exercise 12 replaces Panel1 with Panel2, where the twenty labels lb1 to lb20 hold
            ' the sums to click.
            lbTel12.Text = "1"

            Panel2.Visible = True
            Panel1.Visible = False

            ' raad3 is overwritten here with a shorter wrong-answer text, and raadx gets the
            ' repeated-click message. Whenever raadx is visible, it later starts Timer1500.
            raad0.Text = tbNaam.Text & ", klik op de  zes  sommen die  23  als uitkomst hebben."
            raad1.Text = "Geweldig, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Magnifiek, " & tbNaam.Text & " !  Doe zo voort."
            raad3.Text = "Fout, " & tbNaam.Text & " !  probeer opnieuw."
            raadx.Text = "Nee, " & tbNaam.Text & ",   daarop klikte je al."

            ' Klik and lbKlik are hidden because this exercise does not use the build-an-answer
            ' area.
            Klik.Visible = False
            lbKlik.Visible = False


            ' Six sums give 23: lb1, lb4, lb5, lb9, lb12 and lb15. Six give 32, its digits
            ' swapped: lb2, lb6, lb7, lb13, lb16 and lb20. The remaining eight give 56. Changing
            ' any sum changes how many answers match the "six" in the prompt.
            lb1.Text = "73 - 50"
            lb2.Text = "40 - 8"
            lb3.Text = "59 - 3"
            lb4.Text = "30 - 7"
            lb5.Text = "27 - 4"
            lb6.Text = "37 - 5"
            lb7.Text = "41 - 9"
            lb8.Text = "63 - 7"
            lb9.Text = "32 - 9"
            lb10.Text = "83 - 27"
            lb11.Text = "96 - 40"
            lb12.Text = "51 - 28"
            lb13.Text = "82 - 50"
            lb14.Text = "79 - 23"
            lb15.Text = "68 - 45"
            lb16.Text = "75 - 43"
            lb17.Text = "60 - 4"
            lb18.Text = "72 - 16"
            lb19.Text = "90 - 34"
            lb20.Text = "91 - 59"

        End If

        ' Sound plays only while aan is visible, which every reset restores. goedx is tested
        ' first, so if both markers were visible only the correct sound is chosen.
        If goedx.Visible And aan.Visible Then
            ' Only the URL of audio is set here, and the sound files are named by absolute paths.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"

        ElseIf foutx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"

        End If

        ' Not binds after the comparison, so this reads Not (lbTel11.Text = "0") And
        ' foutx.Visible. On a wrong answer with lbTel11 at anything but "0", raad3, hulp and vb0
        ' are shown. This runs before foutx is hidden below.
        If Not lbTel11.Text = "0" And foutx.Visible Then
            raad3.Visible = True
            hulp.Visible = True
            vb0.Visible = True
        End If


        ' Hiding goedx consumes the marker. The handler runs again on the next tick, and if goedx
        ' stayed visible the same correct answer would be scored again.
        If goedx.Visible Then

            goedx.Visible = False
            fout1a.Visible = False
            fout1.Visible = False
            hulp.Visible = False
            raadx.Visible = False
            vb0.Visible = False
            ' lbGoed, lbTot and lbOp take the return values of GoedScore, TotaalScore and OpScore.
            ' Because of the hiding above, these calls happen once per appearance of goedx.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        ElseIf foutx.Visible Then
            ' A wrong answer shows raad3 and hulp and hides all four correct markers: goed1a,
            ' goed2a, goed3a and goed3. As a result, the timer section below finds none of them
            ' visible on this tick.
            raad3.Visible = True
            hulp.Visible = True
            ' foutx is hidden for the same reason as goedx above; otherwise FoutScore would run
            ' again on the next tick.
            foutx.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed3.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raadx.Visible = False
            ' This follows the same scoring pattern as the correct branch, with FoutScore feeding
            ' lbFout before the total and the other score are refreshed.
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        End If

        ' The correct-step markers choose the message and the timer; goed1a shows raad1 and starts
        ' Timer1500. These markers are not hidden here, so the matching branch is taken again on
        ' each tick while they stay visible.
        If goed1a.Visible Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            Timer1500.Enabled = True
            KlikX.Visible = True

        ElseIf goed2a.Visible Then
            ' goed2a shows raad2 and starts Timer3000 instead.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer3000.Enabled = True
            KlikX.Visible = True

        ElseIf goed3a.Visible And Not lbTel11.Text = 0 _
            Or goed3.Visible And Not lbTel12.Text = 0 Then
            ' The condition above groups as (goed3a And lbTel11 not 0) Or (goed3 And lbTel12 not
            ' 0), because And binds tighter than Or. When it holds, Timer1500 is used; otherwise
            ' the next branch catches the same markers and uses Timer3000.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer1500.Enabled = True
            KlikX.Visible = True

        ElseIf goed3a.Visible Or goed3.Visible Then
            ' This branch is reached only when goed3a or goed3 is visible but its counter compares
            ' equal to 0.
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer3000.Enabled = True
            KlikX.Visible = True

        End If

        ' raadx holds the repeated-click message of exercise 12, and Timer1500 is enabled while it
        ' shows.
        If raadx.Visible Then
            ' niet zo snel
            Timer1500.Enabled = True
        End If

        '----------------------------------------------------------------------

        If lbTel1.Text = "2" Then
            ' extra stap voor PIJL KLIK opgaven
            lb1a1.Text = ""
            ' From here each exercise has its own chain keyed on its counter text. Step k from 2
            ' to 11 fills row k - 1, and steps 12 to 21 wrap round to rows 1 to 10, so step 12
            ' rewrites lb1a1 to lb1a3. In this exercise lb1a1 is left empty, because the working
            ' takes two lines: the sum without zeros, then the real sum.
            lb1a2.Text = "9   - 4       =     5  "
            lb1a3.Text = "90 - 40     =     50"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel1.Text = "3" Then
            lb2a1.Text = ""
            lb2a2.Text = "10   - 3       =     7  "
            lb2a3.Text = "100 - 30     =     70"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel1.Text = "4" Then

            lb3a1.Text = ""
            lb3a2.Text = "8   - 2       =     6  "
            lb3a3.Text = "80 - 20     =     60"
            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel1.Text = "5" Then
            lb4a1.Text = ""
            lb4a2.Text = "7   - 5       =     2  "
            lb4a3.Text = "70 - 50     =     20"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel1.Text = "6" Then
            lb5a1.Text = ""
            lb5a2.Text = "5   - 4       =     1  "
            lb5a3.Text = "50 - 40     =     10"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel1.Text = "7" Then
            lb6a1.Text = ""
            lb6a2.Text = "6   - 3       =     3  "
            lb6a3.Text = "60 - 30     =     30"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel1.Text = "8" Then
            lb7a1.Text = ""
            lb7a2.Text = "6   - 1       =     5  "
            lb7a3.Text = "60 - 10     =     50"
            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel1.Text = "9" Then
            lb8a1.Text = ""
            lb8a2.Text = "4   - 3       =     1  "
            lb8a3.Text = "40 - 30     =     10"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel1.Text = "10" Then
            lb9a1.Text = ""
            lb9a2.Text = "2   - 1       =     1  "
            lb9a3.Text = "20 - 10     =     10"
            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel1.Text = "11" Then
            ' At step 11 the text becomes "11+" once row 10 is filled. All tests here are exact,
            ' so "11+" matches no branch. The branches for "12" to "21" run only once the counter
            ' text reads one of those values.
            lbTel1.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "9   - 6       =     3  "
            lb10a3.Text = "90 - 60     =     30"
            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel1.Text = "12" Then
            ' In the second round, step 12 reuses row 1 for the next sum: 90 - 20 is worked as 9 -
            ' 2 = 7.
            lb1a1.Text = ""
            lb1a2.Text = "9   - 2       =     7  "
            lb1a3.Text = "90 - 20     =     70"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel1.Text = "13" Then
            ' Sums with 100 keep the same pattern: 10 - 8 = 2 becomes 100 - 80 = 20.
            lb2a1.Text = ""
            lb2a2.Text = "10   - 8       =     2  "
            lb2a3.Text = "100 - 80     =     20"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel1.Text = "14" Then
            lb3a1.Text = ""
            lb3a2.Text = "10   - 5       =     5  "
            lb3a3.Text = "100 - 50     =     50"
            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel1.Text = "15" Then
            lb4a1.Text = ""
            lb4a2.Text = "5   - 3       =     2  "
            lb4a3.Text = "50 - 30     =     20"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel1.Text = "16" Then
            lb5a1.Text = ""
            lb5a2.Text = "6   - 4       =     2  "
            lb5a3.Text = "60 - 40     =     20"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel1.Text = "17" Then
            lb6a1.Text = ""
            lb6a2.Text = "7   - 3       =     4  "
            lb6a3.Text = "70 - 30     =     40"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True


        ElseIf lbTel1.Text = "18" Then
            lb7a1.Text = ""
            lb7a2.Text = "7   - 5       =     2  "
            lb7a3.Text = "70 - 50     =     20"
            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel1.Text = "19" Then
            lb8a1.Text = ""
            lb8a2.Text = "8   - 4       =     4  "
            lb8a3.Text = "80 - 40     =     40"
            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel1.Text = "20" Then
            lb9a1.Text = ""
            lb9a2.Text = "8   - 6       =     2  "
            lb9a3.Text = "80 - 60     =     20"
            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel1.Text = "21" Then
            lb10a1.Text = ""
            lb10a2.Text = "3   - 2       =     1  "
            lb10a3.Text = "30 - 20     =     10"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        End If

        '----------------------------------------------------------------------


        If lbTel2.Text = "2" Then
            ' extra stap voor PIJL KLIK opgaven
            lb1a1.Text = ""
            ' Exercise 2 rows show the complement to ten first, then the real sum: 10 - 4 = 6, so
            ' 90 - 4 = 86.
            lb1a2.Text = "10 - 4     =       6"
            lb1a3.Text = "90 - 4     =     86"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lb2a1.Text = ""
            lb2a2.Text = "10   - 7     =       3"
            ' With 100, the same complement gives the answer directly: 10 - 7 = 3 and 100 - 7 =
            ' 93.
            lb2a3.Text = "100 - 7     =     93"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel2.Text = "4" Then
            lb3a1.Text = ""
            lb3a2.Text = "10 - 2     =       8"
            lb3a3.Text = "80 - 2     =     78"
            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel2.Text = "5" Then
            lb4a1.Text = ""
            lb4a2.Text = "10 - 5     =       5"
            lb4a3.Text = "70 - 5     =     65"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel2.Text = "6" Then
            lb5a1.Text = ""
            lb5a2.Text = "10 - 9     =       1"
            lb5a3.Text = "50 - 9     =     41"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel2.Text = "7" Then
            lb6a1.Text = ""
            lb6a2.Text = "10 - 3     =       7"
            lb6a3.Text = "60 - 3     =     57"
            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel2.Text = "8" Then
            lb7a1.Text = ""
            lb7a2.Text = "10 - 1     =       9"
            lb7a3.Text = "60 - 1     =     59"
            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel2.Text = "9" Then
            lb8a1.Text = ""
            lb8a2.Text = "10 - 7     =       3"
            lb8a3.Text = "40 - 7     =     33"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel2.Text = "10" Then
            lb9a1.Text = ""
            lb9a2.Text = "10 - 4     =       6"
            lb9a3.Text = "70 - 4     =     66"
            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel2.Text = "11" Then
            ' This is the same "11+" marker as in exercise 1, set after row 10 shows 90 - 6 = 84.
            lbTel2.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "10 - 6     =       4"
            lb10a3.Text = "90 - 6     =     84"
            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel2.Text = "12" Then
            ' Step 12 wraps to row 1 with 30 - 5, worked through 10 - 5 = 5.
            lb1a1.Text = ""
            lb1a2.Text = "10 - 5     =       5"
            lb1a3.Text = "30 - 5     =     25"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel2.Text = "13" Then
            lb2a1.Text = ""
            lb2a2.Text = "10   - 1     =       9"
            lb2a3.Text = "100 - 1     =     99"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel2.Text = "14" Then
            lb3a1.Text = ""
            lb3a2.Text = "10   - 8     =       2"
            lb3a3.Text = "100 - 8     =     92"
            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel2.Text = "15" Then
            lb4a1.Text = ""
            lb4a2.Text = "10 - 3     =       7"
            lb4a3.Text = "50 - 3     =     47"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel2.Text = "16" Then
            lb5a1.Text = ""
            lb5a2.Text = "10 - 4     =       6"
            lb5a3.Text = "60 - 4     =     56"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel2.Text = "17" Then
            lb6a1.Text = ""
            lb6a2.Text = "10 - 7     =       3"
            lb6a3.Text = "70 - 7     =     63"
            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel2.Text = "18" Then
            lb7a1.Text = ""
            lb7a2.Text = "10 - 7     =       3"
            lb7a3.Text = "30 - 7     =     23"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel2.Text = "19" Then
            lb8a1.Text = ""
            lb8a2.Text = "10 - 4     =       6"
            lb8a3.Text = "80 - 4     =     76"
            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel2.Text = "20" Then
            lb9a1.Text = ""
            lb9a2.Text = "10 - 2     =       8"
            lb9a3.Text = "50 - 2     =     48"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel2.Text = "21" Then
            lb10a1.Text = ""
            lb10a2.Text = "10 - 8     =       2"
            lb10a3.Text = "40 - 8     =     32"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        End If

        '---------------------------------------------------------------------


        If lbTel3.Text = "2" Then
            ' Exercise 3 rows show the units minus zero, which leaves them unchanged, then the
            ' full sum: 4 - 0 = 4 and 94 - 40 = 54.
            lb1a1.Text = ""
            lb1a2.Text = "   4 -   0     =       4"
            lb1a3.Text = "94 - 40     =     54"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel3.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "  9 -   0     =       9"
            ' Here the first line holds only the units of the top number: 69 - 50 gives 9 - 0 = 9
            ' and then 19.
            lb2a3.Text = "69 - 50     =     19"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel3.Text = "4" Then

            lb3a1.Text = ""
            lb3a2.Text = "  7 -   0     =       7"
            lb3a3.Text = "87 - 20     =     67"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel3.Text = "5" Then
            lb4a1.Text = ""
            lb4a2.Text = "  5 -   0     =       5"
            lb4a3.Text = "75 - 50     =     25"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel3.Text = "6" Then
            lb5a1.Text = ""
            lb5a2.Text = "  6 -   0     =       6"
            lb5a3.Text = "56 - 30     =     26"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel3.Text = "7" Then
            lb6a1.Text = ""
            lb6a2.Text = "  5 -   0     =       5"
            lb6a3.Text = "65 - 30     =     35"
            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel3.Text = "8" Then
            lb7a1.Text = ""
            lb7a2.Text = "  2 -   0     =       2"
            lb7a3.Text = "92 - 20     =     72"
            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel3.Text = "9" Then

            lb8a1.Text = ""
            lb8a2.Text = "  2 -   0     =       2"
            lb8a3.Text = "92 - 70     =     22"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel3.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "  9 -   0     =       9"
            lb9a3.Text = "29 - 10     =     19"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel3.Text = "11" Then
            ' The "11+" marker is set once row 10 shows 83 - 60 = 23.
            lbTel3.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "  3 -   0     =       3"
            lb10a3.Text = "83 - 60     =     23"
            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel3.Text = "12" Then
            ' Step 12 wraps to row 1: 8 - 0 = 8 and 38 - 20 = 18.
            lb1a1.Text = ""
            lb1a2.Text = "  8 -   0     =       8"
            lb1a3.Text = "38 - 20     =     18"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel3.Text = "13" Then
            lb2a1.Text = ""
            lb2a2.Text = "  6 -   0     =       6"
            lb2a3.Text = "76 - 30     =     46"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel3.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "  7 -   0     =       7"
            lb3a3.Text = "67 - 30     =     37"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel3.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "  1 -   0     =       1"
            lb4a3.Text = "91 - 80     =     11"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel3.Text = "16" Then

            lb5a1.Text = ""
            lb5a2.Text = "  4 -   0     =       4"
            lb5a3.Text = "74 - 40     =     34"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel3.Text = "17" Then

            lb6a1.Text = ""
            lb6a2.Text = "  7 -   0     =       7"
            lb6a3.Text = "47 - 20     =     27"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel3.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "  8 -   0     =       8"
            lb7a3.Text = "88 - 10     =     78"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel3.Text = "19" Then

            lb8a1.Text = ""
            lb8a2.Text = "  6 -   0     =       6"
            lb8a3.Text = "76 - 50     =     26"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel3.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "  7 -   0     =       7"
            lb9a3.Text = "67 - 50     =     17"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel3.Text = "21" Then

            lb10a1.Text = ""
            lb10a2.Text = "  9 -   0     =       9"
            lb10a3.Text = "99 - 80     =     19"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        End If

        '----------------------------------------------------------------------

        If lbTel4.Text = "2" Then
            lb1a1.Text = ""
            ' Exercise 4 rows show equal units cancelling to zero, then the round ten: 4 - 4 = 0
            ' and 94 - 4 = 90.
            lb1a2.Text = "  4 - 4     =       0"
            lb1a3.Text = "94 - 4     =     90"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel4.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "  9 - 9     =       0"
            lb2a3.Text = "69 - 9     =     60"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel4.Text = "4" Then

            lb3a1.Text = ""
            lb3a2.Text = "  7 - 7     =       0"
            lb3a3.Text = "87 - 7     =     80"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel4.Text = "5" Then
            lb4a1.Text = ""
            lb4a2.Text = "  5 - 5     =       0"
            lb4a3.Text = "75 - 5     =     70"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel4.Text = "6" Then
            lb5a1.Text = ""
            lb5a2.Text = "  6 - 6     =       0"
            lb5a3.Text = "56 - 6     =     50"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel4.Text = "7" Then
            lb6a1.Text = ""
            lb6a2.Text = "  5 - 5     =       0"
            lb6a3.Text = "65 - 5     =     60"
            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel4.Text = "8" Then
            lb7a1.Text = ""
            lb7a2.Text = "  9 - 9     =       0"
            lb7a3.Text = "29 - 9     =     20"
            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel4.Text = "9" Then

            lb8a1.Text = ""
            lb8a2.Text = "  2 - 2     =       0"
            lb8a3.Text = "92 - 2     =     90"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel4.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "  7 - 7     =       0"
            lb9a3.Text = "37 - 7     =     30"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel4.Text = "11" Then
            ' The "11+" marker is set after row 10 shows 73 - 3 = 70.
            lbTel4.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "  3 - 3     =       0"
            lb10a3.Text = "73 - 3     =     70"
            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel4.Text = "12" Then

            ' Step 12 wraps to row 1 with 76 - 6 = 70.
            lb1a1.Text = ""
            lb1a2.Text = "  6 - 6     =       0"
            lb1a3.Text = "76 - 6     =     70"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel4.Text = "13" Then
            lb2a1.Text = ""
            lb2a2.Text = "  7 - 7     =       0"
            lb2a3.Text = "67 - 7     =     60"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel4.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "  1 - 1     =       0"
            lb3a3.Text = "81 - 1     =     80"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel4.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "  4 - 4     =       0"
            lb4a3.Text = "34 - 4     =     30"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel4.Text = "16" Then

            lb5a1.Text = ""
            lb5a2.Text = "  3 - 3     =       0"
            lb5a3.Text = "43 - 3     =     40"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel4.Text = "17" Then

            lb6a1.Text = ""
            lb6a2.Text = "  5 - 5     =       0"
            lb6a3.Text = "65 - 5     =     60"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel4.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "  6 - 6     =       0"
            lb7a3.Text = "56 - 6     =     50"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel4.Text = "19" Then

            lb8a1.Text = ""
            lb8a2.Text = "  8 - 8     =       0"
            lb8a3.Text = "78 - 8     =     70"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel4.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "  7 - 7     =       0"
            lb9a3.Text = "87 - 7     =     80"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel4.Text = "21" Then

            lb10a1.Text = ""
            lb10a2.Text = "  9 - 9     =       0"
            lb10a3.Text = "59 - 9     =     50"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        End If

        '----------------------------------------------------------------------

        If lbTel5.Text = "2" Then
            lb1a1.Text = ""
            ' Exercise 5 rows work the units first (7 - 4 = 3), then the whole sum (97 - 4 = 93).
            ' The trailing spaces in the first line only align it with the second.
            lb1a2.Text = "    7 - 4     =      3  "
            lb1a3.Text = "97 - 4     =    93"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel5.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "    9 - 7     =      2  "
            lb2a3.Text = "69 - 7     =    62"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel5.Text = "4" Then

            lb3a1.Text = ""
            lb3a2.Text = "    7 - 1     =      6  "
            lb3a3.Text = "87 - 1     =    86"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel5.Text = "5" Then
            lb4a1.Text = ""
            lb4a2.Text = "    8 - 5     =      3  "
            lb4a3.Text = "78 - 5     =    73"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel5.Text = "6" Then
            lb5a1.Text = ""
            lb5a2.Text = "    6 - 4     =      2  "
            lb5a3.Text = "56 - 4     =    52"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel5.Text = "7" Then
            lb6a1.Text = ""
            lb6a2.Text = "    5 - 4     =      1  "
            lb6a3.Text = "65 - 4     =    61"
            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel5.Text = "8" Then
            lb7a1.Text = ""
            lb7a2.Text = "    7 - 4     =      3  "
            lb7a3.Text = "27 - 4     =    23"
            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel5.Text = "9" Then

            lb8a1.Text = ""
            lb8a2.Text = "    9 - 7     =      2  "
            lb8a3.Text = "59 - 7     =    52"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel5.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "    5 - 2     =      3  "
            lb9a3.Text = "95 - 2     =    93"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel5.Text = "11" Then
            ' The "11+" marker is set after row 10 shows 67 - 3 = 64.
            lbTel5.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "    7 - 3     =      4  "
            lb10a3.Text = "67 - 3     =    64"
            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel5.Text = "12" Then

            lb1a1.Text = ""
            lb1a2.Text = "    6 - 3     =      3  "
            lb1a3.Text = "76 - 3     =    73"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel5.Text = "13" Then
            lb2a1.Text = ""
            lb2a2.Text = "    9 - 6     =      3  "
            lb2a3.Text = "89 - 6     =    83"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel5.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "    8 - 6     =      2  "
            lb3a3.Text = "98 - 6     =    92"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel5.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "    5 - 3     =      2  "
            lb4a3.Text = "45 - 3     =    42"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel5.Text = "16" Then

            lb5a1.Text = ""
            lb5a2.Text = "    4 - 3     =      1  "
            lb5a3.Text = "54 - 3     =    51"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel5.Text = "17" Then

            lb6a1.Text = ""
            lb6a2.Text = "    6 - 4     =      2  "
            lb6a3.Text = "36 - 4     =    32"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel5.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "    3 - 2     =      1  "
            lb7a3.Text = "63 - 2     =    61"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel5.Text = "19" Then

            lb8a1.Text = ""
            lb8a2.Text = "    7 - 5     =      2  "
            lb8a3.Text = "27 - 5     =    22"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel5.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "    8 - 5     =      3  "
            lb9a3.Text = "48 - 5     =    43"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel5.Text = "21" Then

            lb10a1.Text = ""
            lb10a2.Text = "    7 - 2     =      5  "
            lb10a3.Text = "87 - 2     =    85"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        End If

        ' ------------------------------------------------------------------------

        If lbTel6.Text = "2" Then
            lb1a1.Text = ""
            ' Exercise 6 rows show matching units giving 0, so 97 - 47 comes out as the round ten
            ' 50.
            lb1a2.Text = "  7 -   7     =       0"
            lb1a3.Text = "97 - 47     =     50"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel6.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "  9 -   9     =       0"
            lb2a3.Text = "69 - 29     =     40"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel6.Text = "4" Then

            lb3a1.Text = ""
            lb3a2.Text = "  5 -   5     =       0"
            lb3a3.Text = "85 - 65     =     20"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel6.Text = "5" Then
            lb4a1.Text = ""
            lb4a2.Text = "  8 -   8     =       0"
            lb4a3.Text = "78 - 38     =     40"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel6.Text = "6" Then
            lb5a1.Text = ""
            lb5a2.Text = "  6 -   6     =       0"
            lb5a3.Text = "56 - 46     =     10"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel6.Text = "7" Then
            lb6a1.Text = ""
            lb6a2.Text = "  5 -   5     =       0"
            lb6a3.Text = "65 - 15     =     50"
            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel6.Text = "8" Then
            lb7a1.Text = ""
            lb7a2.Text = "  6 -   6     =       0"
            lb7a3.Text = "76 - 36     =     40"
            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel6.Text = "9" Then

            lb8a1.Text = ""
            lb8a2.Text = "  9 -   9     =       0"
            lb8a3.Text = "89 - 29     =     60"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel6.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "  1 -   1     =       0"
            lb9a3.Text = "91 - 11     =     80"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel6.Text = "11" Then
            ' The "11+" marker is set after row 10 shows 35 - 25 = 10.
            lbTel6.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "  5 -   5     =       0"
            lb10a3.Text = "35 - 25     =     10"
            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel6.Text = "12" Then

            lb1a1.Text = ""
            lb1a2.Text = "  3 -   3     =       0"
            lb1a3.Text = "53 - 23     =     30"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel6.Text = "13" Then

            lb2a1.Text = ""
            lb2a2.Text = "  8 -   8     =       0"
            lb2a3.Text = "68 - 48     =     20"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel6.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "  6 -   6     =       0"
            lb3a3.Text = "86 - 26     =     60"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel6.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "  4 -   4     =       0"
            lb4a3.Text = "94 - 24     =     70"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel6.Text = "16" Then
            lb5a1.Text = ""
            lb5a2.Text = "  4 -   4     =       0"
            lb5a3.Text = "94 - 74     =     20"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel6.Text = "17" Then

            lb6a1.Text = ""
            lb6a2.Text = "  9 -   9     =       0"
            lb6a3.Text = "49 - 19     =     30"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel6.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "  7 -   7     =       0"
            lb7a3.Text = "87 - 27     =     60"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel6.Text = "19" Then

            lb8a1.Text = ""
            lb8a2.Text = "  8 -   8     =       0"
            lb8a3.Text = "78 - 28     =     50"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel6.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "  2 -   2     =       0"
            lb9a3.Text = "92 - 22     =     70"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel6.Text = "21" Then

            lb10a1.Text = ""
            lb10a2.Text = "  6 -   6     =       0"
            lb10a3.Text = "56 - 26     =     30"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        End If

        ' ------------------------------------------------------------------------

        If lbTel7.Text = "2" Then
            lb1a1.Text = ""
            ' Exercise 7 rows give the units difference first (7 - 5 = 2), then 97 - 45 = 52 with
            ' the tens done in one step.
            lb1a2.Text = "    7 -   5     =       2  "
            lb1a3.Text = "97 - 45     =     52"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel7.Text = "3" Then

            lb2a1.Text = ""
            lb2a2.Text = "    9 -   6     =       3  "
            lb2a3.Text = "69 - 26     =     43"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel7.Text = "4" Then

            lb3a1.Text = ""
            lb3a2.Text = "    5 -   2     =       3  "
            lb3a3.Text = "85 - 62     =     23"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel7.Text = "5" Then
            lb4a1.Text = ""
            lb4a2.Text = "    8 -   2     =       6  "
            lb4a3.Text = "78 - 32     =     46"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel7.Text = "6" Then
            lb5a1.Text = ""
            lb5a2.Text = "    6 -   5     =       1  "
            lb5a3.Text = "56 - 45     =     11"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel7.Text = "7" Then
            lb6a1.Text = ""
            lb6a2.Text = "    9 -   7     =       2  "
            lb6a3.Text = "89 - 67     =     22"
            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel7.Text = "8" Then
            lb7a1.Text = ""
            lb7a2.Text = "    8 -   7     =       1  "
            lb7a3.Text = "98 - 67     =     31"
            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel7.Text = "9" Then

            lb8a1.Text = ""
            lb8a2.Text = "    8 -   6     =       2  "
            lb8a3.Text = "98 - 76     =     22"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel7.Text = "10" Then

            lb9a1.Text = ""
            lb9a2.Text = "    9 -   6     =       3  "
            lb9a3.Text = "89 - 76     =     13"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel7.Text = "11" Then
            ' The "11+" marker is set after row 10 shows 76 - 25 = 51.
            lbTel7.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "    6 -   5     =       1  "
            lb10a3.Text = "76 - 25     =     51"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel7.Text = "12" Then

            lb1a1.Text = ""
            lb1a2.Text = "    7 -   5     =       2  "
            lb1a3.Text = "67 - 25     =     42"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel7.Text = "13" Then

            lb2a1.Text = ""
            lb2a2.Text = "    7 -   2     =       5  "
            lb2a3.Text = "67 - 52     =     15"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel7.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "    5 -   3     =       2  "
            lb3a3.Text = "35 - 23     =     12"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel7.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "    6 -   2     =       4  "
            lb4a3.Text = "76 - 32     =     44"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel7.Text = "16" Then

            lb5a1.Text = ""
            lb5a2.Text = "    7 -   5     =       2  "
            lb5a3.Text = "87 - 35     =     52"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel7.Text = "17" Then

            lb6a1.Text = ""
            lb6a2.Text = "    8 -   5     =       3  "
            lb6a3.Text = "78 - 35     =     43"
            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel7.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "    3 -   1     =       2  "
            lb7a3.Text = "43 - 21     =     22"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel7.Text = "19" Then

            lb8a1.Text = ""
            lb8a2.Text = "    4 -   3     =       1  "
            lb8a3.Text = "34 - 13     =     21"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel7.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "    8 -   5     =       3  "
            lb9a3.Text = "58 - 35     =     23"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel7.Text = "21" Then

            lb10a1.Text = ""
            lb10a2.Text = "    5 -   3     =       2  "
            lb10a3.Text = "85 - 53     =     32"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        End If

        ' ------------------------------------------------------------------------

        If lbTel8.Text = "2" Then
            ' Exercise 8 fills all three lines of a row: down to the ten, then the remainder, then
            ' the whole sum. For example: 97 - 7 = 90, 90 - 2 = 88 and 97 - 9 = 88. The two parts,
            ' 7 and 2, must add up to the subtrahend 9.
            lb1a1.Text = "97 - 7     =     90"
            lb1a2.Text = "90 - 2     =     88"
            lb1a3.Text = "97 - 9     =     88"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel8.Text = "3" Then

            lb2a1.Text = "63 - 3     =     60"
            lb2a2.Text = "60 - 4     =     56"
            lb2a3.Text = "63 - 7     =     56"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel8.Text = "4" Then

            lb3a1.Text = "82 - 2     =     80"
            lb3a2.Text = "80 - 4     =     76"
            lb3a3.Text = "82 - 6     =     76"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel8.Text = "5" Then
            lb4a1.Text = "76 - 6     =     70"
            lb4a2.Text = "70 - 3     =     67"
            lb4a3.Text = "76 - 9     =     67"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel8.Text = "6" Then
            lb5a1.Text = "56 - 6     =     50"
            lb5a2.Text = "50 - 2     =     48"
            lb5a3.Text = "56 - 8     =     48"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel8.Text = "7" Then
            lb6a1.Text = "65 - 5     =     60"
            lb6a2.Text = "60 - 3     =     57"
            lb6a3.Text = "65 - 8     =     57"
            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel8.Text = "8" Then

            lb7a1.Text = "24 - 4     =     20"
            lb7a2.Text = "20 - 3     =     17"
            lb7a3.Text = "24 - 7     =     17"
            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel8.Text = "9" Then

            lb8a1.Text = "42 - 2     =     40"
            lb8a2.Text = "40 - 5     =     35"
            lb8a3.Text = "42 - 7     =     35"
            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel8.Text = "10" Then

            lb9a1.Text = "38 - 8     =     30"
            lb9a2.Text = "30 - 1     =     29"
            lb9a3.Text = "38 - 9     =     29"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel8.Text = "11" Then
            ' The "11+" marker is set after row 10 shows 83 - 9 = 74, going through 80.
            lbTel8.Text = "11+"
            lb10a1.Text = "83 - 3     =     80"
            lb10a2.Text = "80 - 6     =     74"
            lb10a3.Text = "83 - 9     =     74"
            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel8.Text = "12" Then

            ' Step 12 wraps to row 1: 83 - 7, split as 3 and 4, gives 76.
            lb1a1.Text = "83 - 3     =     80"
            lb1a2.Text = "80 - 4     =     76"
            lb1a3.Text = "83 - 7     =     76"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel8.Text = "13" Then

            lb2a1.Text = "94 - 4     =     90"
            lb2a2.Text = "90 - 3     =     87"
            lb2a3.Text = "94 - 7     =     87"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel8.Text = "14" Then

            lb3a1.Text = "47 - 7     =     40"
            lb3a2.Text = "40 - 2     =     38"
            lb3a3.Text = "47 - 9     =     38"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel8.Text = "15" Then

            lb4a1.Text = "74 - 4     =     70"
            lb4a2.Text = "70 - 5     =     65"
            lb4a3.Text = "74 - 9     =     65"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel8.Text = "16" Then

            lb5a1.Text = "81 - 1     =     80"
            lb5a2.Text = "80 - 1     =     79"
            lb5a3.Text = "81 - 2     =     79"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel8.Text = "17" Then

            lb6a1.Text = "81 - 1     =     80"
            lb6a2.Text = "80 - 6     =     74"
            lb6a3.Text = "81 - 7     =     74"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel8.Text = "18" Then

            lb7a1.Text = "35 - 5     =     30"
            lb7a2.Text = "30 - 1     =     29"
            lb7a3.Text = "35 - 6     =     29"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel8.Text = "19" Then

            lb8a1.Text = "53 - 3     =     50"
            lb8a2.Text = "50 - 1     =     49"
            lb8a3.Text = "53 - 4     =     49"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel8.Text = "20" Then

            lb9a1.Text = "72 - 2     =     70"
            lb9a2.Text = "70 - 3     =     67"
            lb9a3.Text = "72 - 5     =     67"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel8.Text = "21" Then

            lb10a1.Text = "64 - 4     =     60"
            lb10a2.Text = "60 - 4     =     56"
            lb10a3.Text = "64 - 8     =     56"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        End If

        '----------------------------------------------------------------------

        ' combinaties onder elkaar
        '---------------------------

        If lbTel9.Text = "2" Then

            ' Exercise 9 rows split both numbers into a tens part and a ten-plus-units part. For
            ' example, 97 - 59 becomes 17 - 9 = 8 and 80 - 50 = 30, and 8 + 30 gives the 38 on the
            ' last line.
            lb1a1.Text = "17 -   9     =       8"
            lb1a2.Text = "80 - 50     =     30"
            lb1a3.Text = "97 - 59     =     38"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel9.Text = "3" Then

            lb2a1.Text = "13 -   7     =       6"
            lb2a2.Text = "50 - 30     =     20"
            lb2a3.Text = "63 - 37     =     26"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel9.Text = "4" Then

            lb3a1.Text = "12 -   6     =       6"
            lb3a2.Text = "70 - 20     =     50"
            lb3a3.Text = "82 - 26     =     56"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel9.Text = "5" Then
            lb4a1.Text = "16 -   9     =       7"
            lb4a2.Text = "60 - 50     =     10"
            lb4a3.Text = "76 - 59     =     17"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel9.Text = "6" Then
            lb5a1.Text = "16 -   8     =       8"
            lb5a2.Text = "70 - 40     =     30"
            lb5a3.Text = "86 - 48     =     38"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel9.Text = "7" Then

            lb6a1.Text = "18 -   9     =       9"
            lb6a2.Text = "50 - 20     =     30"
            lb6a3.Text = "68 - 29     =     39"
            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel9.Text = "8" Then

            lb7a1.Text = "14 -   8     =       6"
            lb7a2.Text = "20 - 10     =     10"
            lb7a3.Text = "34 - 18     =     16"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel9.Text = "9" Then

            lb8a1.Text = "13 -   8     =       5"
            lb8a2.Text = "30 - 10     =     20"
            lb8a3.Text = "43 - 18     =     25"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel9.Text = "10" Then

            lb9a1.Text = "16 -   7     =       9"
            lb9a2.Text = "40 - 20     =     20"
            lb9a3.Text = "56 - 27     =     29"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel9.Text = "11" Then
            ' The "11+" marker is set after row 10 shows 41 - 17 = 24, built from 4 + 20.
            lbTel9.Text = "11+"
            lb10a1.Text = "11 -   7     =       4"
            lb10a2.Text = "30 - 10     =     20"
            lb10a3.Text = "41 - 17     =     24"
            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel9.Text = "12" Then

            ' Step 12 wraps to row 1: 92 - 28 comes from 12 - 8 = 4 and 80 - 20 = 60.
            lb1a1.Text = "12 -   8     =       4"
            lb1a2.Text = "80 - 20     =     60"
            lb1a3.Text = "92 - 28     =     64"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel9.Text = "13" Then
            lb2a1.Text = "14 -   7     =       7"
            lb2a2.Text = "60 - 40     =     20"
            lb2a3.Text = "74 - 47     =     27"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel9.Text = "14" Then

            lb3a1.Text = "17 -   8     =       9"
            lb3a2.Text = "30 - 10     =     20"
            lb3a3.Text = "47 - 18     =     29"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel9.Text = "15" Then

            lb4a1.Text = "15 -   6     =       9"
            lb4a2.Text = "20 - 10     =     10"
            lb4a3.Text = "35 - 16     =     19"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel9.Text = "16" Then

            lb5a1.Text = "13 -   6     =       7"
            lb5a2.Text = "40 - 10     =     30"
            lb5a3.Text = "53 - 16     =     37"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel9.Text = "17" Then

            lb6a1.Text = "13 -   9     =       4"
            lb6a2.Text = "50 - 40     =     10"
            lb6a3.Text = "63 - 49     =     14"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel9.Text = "18" Then

            lb7a1.Text = "12 -   7     =       5"
            lb7a2.Text = "60 - 20     =     40"
            lb7a3.Text = "72 - 27     =     45"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel9.Text = "19" Then

            lb8a1.Text = "12 -   8     =       4"
            lb8a2.Text = "70 - 20     =     50"
            lb8a3.Text = "82 - 28     =     54"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel9.Text = "20" Then

            lb9a1.Text = "12 -   7     =       5"
            lb9a2.Text = "70 - 50     =     20"
            lb9a3.Text = "82 - 57     =     25"
            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel9.Text = "21" Then

            lb10a1.Text = "15 -   9     =       6"
            lb10a2.Text = "80 - 50     =     30"
            lb10a3.Text = "95 - 59     =     36"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        End If

        '----------------------------------------------------------------------

        If lbTel10.Text = "2" Then
            ' Exercise 10 mixes the earlier patterns and runs four rounds of ten rows, up to step
            ' 41. Here matching units give 0, and 47 - 17 = 30 is a tens button.
            lb1a1.Text = ""
            lb1a2.Text = "    7 -   7     =      0  "
            lb1a3.Text = "47 - 17     =    30"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel10.Text = "3" Then

            lb2a1.Text = ""
            ' Sums with 100 are worked without zeros first: 10 - 4 = 6, then 100 - 40 = 60.
            lb2a2.Text = "10   - 4       =      6  "
            lb2a3.Text = "100 - 40     =      60"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel10.Text = "4" Then

            lb3a1.Text = ""
            lb3a2.Text = "    2 - 2     =      0  "
            lb3a3.Text = "82 - 2     =    80"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel10.Text = "5" Then
            lb4a1.Text = ""
            lb4a2.Text = "7   - 5       =      2  "
            lb4a3.Text = "70 - 50     =      20"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel10.Text = "6" Then
            lb5a1.Text = ""
            lb5a2.Text = "10   - 6       =      4  "
            lb5a3.Text = "100 - 60     =      40"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel10.Text = "7" Then
            lb6a1.Text = ""
            lb6a2.Text = "    8 -   8     =      0  "
            lb6a3.Text = "58 - 38     =    20"
            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel10.Text = "8" Then
            lb7a1.Text = ""
            lb7a2.Text = "    9 -   9     =      0  "
            lb7a3.Text = "69 - 29     =    40"
            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel10.Text = "9" Then

            lb8a1.Text = ""
            lb8a2.Text = "9   - 2       =      7  "
            lb8a3.Text = "90 - 20     =      70"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel10.Text = "10" Then
            lb9a1.Text = ""
            lb9a2.Text = "    5 -   5     =      0  "
            lb9a3.Text = "85 - 25     =    60"
            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel10.Text = "11" Then
            ' The "11+" marker is set after the first round, with row 10 showing 63 - 3 = 60.
            lbTel10.Text = "11+"
            lb10a1.Text = ""
            lb10a2.Text = "    3 - 3     =      0  "
            lb10a3.Text = "63 - 3     =    60"
            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel10.Text = "12" Then

            lb1a1.Text = ""
            lb1a2.Text = "    5 - 5     =      0  "
            lb1a3.Text = "45 - 5     =    40"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel10.Text = "13" Then

            lb2a1.Text = ""
            lb2a2.Text = "    4 -   4     =      0  "
            lb2a3.Text = "74 - 54     =    20"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel10.Text = "14" Then

            lb3a1.Text = ""
            lb3a2.Text = "    7 -   7     =      0  "
            lb3a3.Text = "37 - 27     =    10"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel10.Text = "15" Then

            lb4a1.Text = ""
            lb4a2.Text = "    6 -   6     =      0  "
            lb4a3.Text = "96 - 46     =    50"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel10.Text = "16" Then
            lb5a1.Text = ""
            lb5a2.Text = "9   - 7       =      2  "
            lb5a3.Text = "90 - 70     =      20"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel10.Text = "17" Then

            lb6a1.Text = ""
            lb6a2.Text = "8   - 5       =      3  "
            lb6a3.Text = "80 - 50     =      30"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel10.Text = "18" Then

            lb7a1.Text = ""
            lb7a2.Text = "    6 -   6     =      0  "
            lb7a3.Text = "36 - 6     =    30"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel10.Text = "19" Then

            lb8a1.Text = ""
            lb8a2.Text = "    3 - 3     =      0  "
            lb8a3.Text = "63 - 3     =    60"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel10.Text = "20" Then

            lb9a1.Text = ""
            lb9a2.Text = "6   - 3       =      3  "
            lb9a3.Text = "60 - 30     =      30"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel10.Text = "21" Then
            ' The "21+" marker is set after the second round, with row 10 showing 73 - 43 = 30.
            lbTel10.Text = "21+"
            lb10a1.Text = ""
            lb10a2.Text = "    3 -   3     =      0  "
            lb10a3.Text = "73 - 43     =    30"
            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel10.Text = "22" Then
            lb1a1.Text = ""
            lb1a2.Text = "    8 - 8     =      0  "
            lb1a3.Text = "28 - 8     =    20"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel10.Text = "23" Then
            lb2a1.Text = ""
            lb2a2.Text = "    2 - 2     =      0  "
            lb2a3.Text = "82 - 2     =    80"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel10.Text = "24" Then
            lb3a1.Text = ""
            lb3a2.Text = "5   - 3       =      2  "
            lb3a3.Text = "50 - 30     =      20"
            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel10.Text = "25" Then
            lb4a1.Text = ""
            lb4a2.Text = "8   - 6       =      2  "
            lb4a3.Text = "80 - 60     =      20"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel10.Text = "26" Then
            lb5a1.Text = ""
            lb5a2.Text = "    7 -   7     =      0  "
            lb5a3.Text = "57 - 27     =    30"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel10.Text = "27" Then
            lb6a1.Text = ""
            lb6a2.Text = "    5 -   5     =      0  "
            lb6a3.Text = "75 - 25     =    50"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel10.Text = "28" Then
            lb7a1.Text = ""
            lb7a2.Text = "    7 - 7     =      0  "
            lb7a3.Text = "97 - 7     =    90"
            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel10.Text = "29" Then

            lb8a1.Text = ""
            lb8a2.Text = "10   - 3       =      7  "
            lb8a3.Text = "100 - 30     =      70"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel10.Text = "30" Then
            lb9a1.Text = ""
            lb9a2.Text = "10   - 7       =      3  "
            lb9a3.Text = "100 - 70     =      30"
            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel10.Text = "31" Then
            ' The "31+" marker is set after the third round, with row 10 showing 54 - 4 = 50.
            lbTel10.Text = "31+"
            lb10a1.Text = ""
            lb10a2.Text = "    4 - 4     =      0  "
            lb10a3.Text = "54 - 4     =    50"
            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel10.Text = "32" Then
            lb1a1.Text = ""
            lb1a2.Text = "    5 - 5     =      0  "
            lb1a3.Text = "45 - 5     =    40"
            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel10.Text = "33" Then
            lb2a1.Text = ""
            lb2a2.Text = "    9 - 9     =      0  "
            lb2a3.Text = "79 - 9     =    70"
            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel10.Text = "34" Then
            lb3a1.Text = ""
            lb3a2.Text = "    6 -   6     =      0  "
            lb3a3.Text = "56 - 46     =    10"
            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel10.Text = "35" Then
            lb4a1.Text = ""
            lb4a2.Text = "    5 -   5     =      0  "
            lb4a3.Text = "65 - 15     =    50"
            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel10.Text = "36" Then
            lb5a1.Text = ""
            lb5a2.Text = "    2 -   2     =      0  "
            lb5a3.Text = "82 - 42     =    40"
            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel10.Text = "37" Then
            lb6a1.Text = ""
            lb6a2.Text = "    8 - 8     =      0  "
            lb6a3.Text = "28 - 8     =    20"
            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel10.Text = "38" Then
            lb7a1.Text = ""
            lb7a2.Text = "    1 -   1     =      0  "
            lb7a3.Text = "91 - 21     =    70"
            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel10.Text = "39" Then
            lb8a1.Text = ""
            lb8a2.Text = "7   - 3       =      4  "
            lb8a3.Text = "70 - 30     =      40"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel10.Text = "40" Then
            lb9a1.Text = ""
            lb9a2.Text = "    6 -   6     =      0  "
            lb9a3.Text = "76 - 16     =    60"
            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel10.Text = "41" Then
            ' Step 41 is the last one this chain handles. Row 10 shows 67 - 37 = 30, and the
            ' counter text is left as "41".
            lb10a1.Text = ""
            lb10a2.Text = "    7 -   7     =      0  "
            lb10a3.Text = "67 - 37     =    30"
            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True


        End If

        ' -------------------------------------------------------------------------------

        If lbTel11.Text = "2" Then
            ' Exercise 11 writes the finished sum with its result into the row label itself
            ' instead of the three step labels. At step 2 this overwrites the opening "59 - 3" in
            ' lb1a.
            lb1a.Text = "59 - 3   =   56"
            ' vb0 takes the result of the sum shown at the next step: here 65, and step 3 then
            ' writes 85 - 20 = 65. vb0 becomes visible when a wrong answer is given.
            vb0.Text = "65"

            ' label kleuren anders
            lb1a.BackColor = Color.Aqua
            ' Each filled row turns to red text on Aqua, and the reset turns rows back to blue on
            ' LemonChiffon. The colours therefore show which rows were filled in this run.
            lb1a.ForeColor = Color.Red


        ElseIf lbTel11.Text = "3" Then
            lb2a.Text = "85 - 20   =   65"
            vb0.Text = "65"

            ' label kleuren anders
            lb2a.BackColor = Color.Aqua
            lb2a.ForeColor = Color.Red


        ElseIf lbTel11.Text = "4" Then
            lb3a.Text = "93 - 28   =   65"
            vb0.Text = "56"

            ' label kleuren anders
            lb3a.BackColor = Color.Aqua
            lb3a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "5" Then
            lb4a.Text = "63 - 7   =   56"
            vb0.Text = "56"

            ' label kleuren anders
            lb4a.BackColor = Color.Aqua
            lb4a.ForeColor = Color.Red


        ElseIf lbTel11.Text = "6" Then
            lb5a.Text = "83 - 27   =   56"
            vb0.Text = "23"

            ' label kleuren anders
            lb5a.BackColor = Color.Aqua
            lb5a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "7" Then
            lb6a.Text = "73 - 50  =   23"
            vb0.Text = "56"

            ' label kleuren anders
            lb6a.BackColor = Color.Aqua
            lb6a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "8" Then
            lb7a.Text = "96 - 40   =   56"
            vb0.Text = "65"

            ' label kleuren anders
            lb7a.BackColor = Color.Aqua
            lb7a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "9" Then
            lb8a.Text = "71 - 6   =   65"
            vb0.Text = "65"

            ' label kleuren anders
            lb8a.BackColor = Color.Aqua
            lb8a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "10" Then
            lb9a.Text = "88 - 23   =   65"
            vb0.Text = "65"

            ' label kleuren anders
            lb9a.BackColor = Color.Aqua
            lb9a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "11" Then
            ' The "11+" marker is set after row 10 shows 68 - 3 = 65. vb0 already holds 23, the
            ' result of 30 - 7, which is written at step 12.
            lbTel11.Text = "11+"
            lb10a.Text = "68 - 3   =   65"
            vb0.Text = "23"

            ' label kleuren anders
            lb10a.BackColor = Color.Aqua
            lb10a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "12" Then
            ' Round two draws on the results 23, 65 and 56 and closes with 32. The later rounds
            ' use 54, 45 and 32, and mostly come in digit-swapped pairs.
            lb1a.Text = "30 - 7   =   23"
            vb0.Text = "23"

            ' label kleuren anders
            lb1a.BackColor = Color.Aqua
            lb1a.ForeColor = Color.Red


        ElseIf lbTel11.Text = "13" Then
            lb2a.Text = "27 - 4   =   23"
            vb0.Text = "65"

            ' label kleuren anders
            lb2a.BackColor = Color.Aqua
            lb2a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "14" Then
            lb3a.Text = "70 - 5   =   65"
            vb0.Text = "23"

            ' label kleuren anders
            lb3a.BackColor = Color.Aqua
            lb3a.ForeColor = Color.Red


        ElseIf lbTel11.Text = "15" Then
            lb4a.Text = "32 - 9   =   23"
            vb0.Text = "23"

            ' label kleuren anders
            lb4a.BackColor = Color.Aqua
            lb4a.ForeColor = Color.Red


        ElseIf lbTel11.Text = "16" Then
            lb5a.Text = "51 - 28   =   23"
            vb0.Text = "23"

            ' label kleuren anders
            lb5a.BackColor = Color.Aqua
            lb5a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "17" Then
            lb6a.Text = "68 - 45  =   23"
            vb0.Text = "56"

            ' label kleuren anders
            lb6a.BackColor = Color.Aqua
            lb6a.ForeColor = Color.Red


        ElseIf lbTel11.Text = "18" Then
            lb7a.Text = "79 - 23   =   56"
            vb0.Text = "56"

            ' label kleuren anders
            lb7a.BackColor = Color.Aqua
            lb7a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "19" Then
            lb8a.Text = "60 - 4   =   56"
            vb0.Text = "65"

            ' label kleuren anders
            lb8a.BackColor = Color.Aqua
            lb8a.ForeColor = Color.Red


        ElseIf lbTel11.Text = "20" Then
            lb9a.Text = "97 - 32   =   65"
            vb0.Text = "32"

            ' label kleuren anders
            lb9a.BackColor = Color.Aqua
            lb9a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "21" Then
            ' The "21+" marker is set after row 10 shows 40 - 8 = 32, with vb0 set to 54 for the
            ' 60 - 6 of step 22.
            lbTel11.Text = "21+"
            lb10a.Text = "40 - 8   =   32"
            vb0.Text = "54"

            ' label kleuren anders
            lb10a.BackColor = Color.Aqua
            lb10a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "22" Then

            ' Steps 22 to 31 cycle through 54, 45 and 32 in that order, so each vb0 hint is the
            ' next value of the cycle; here 45 matches the 50 - 5 of step 23.
            lb1a.Text = "60 - 6   =   54"
            vb0.Text = "45"

            ' label kleuren anders
            lb1a.BackColor = Color.Aqua
            lb1a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "23" Then

            lb2a.Text = "50 - 5   =   45"
            vb0.Text = "32"
            ' label kleuren anders
            lb2a.BackColor = Color.Aqua
            lb2a.ForeColor = Color.Red
        ElseIf lbTel11.Text = "24" Then

            lb3a.Text = "37 - 5   =   32"
            vb0.Text = "54"

            ' label kleuren anders
            lb3a.BackColor = Color.Aqua
            lb3a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "25" Then

            lb4a.Text = "56 - 2   =   54"
            vb0.Text = "45"
            ' label kleuren anders
            lb4a.BackColor = Color.Aqua
            lb4a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "26" Then

            lb5a.Text = "49 - 4   =   45"
            vb0.Text = "32"

            ' label kleuren anders
            lb5a.BackColor = Color.Aqua
            lb5a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "27" Then

            lb6a.Text = "41 - 9  =   32"
            vb0.Text = "54"
            ' label kleuren anders
            lb6a.BackColor = Color.Aqua
            lb6a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "28" Then
            lb7a.Text = "62 - 8   =   54"
            vb0.Text = "45"
            ' label kleuren anders
            lb7a.BackColor = Color.Aqua
            lb7a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "29" Then
            lb8a.Text = "53 - 8   =   45"
            vb0.Text = "32"

            ' label kleuren anders
            lb8a.BackColor = Color.Aqua
            lb8a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "30" Then
            lb9a.Text = "82 - 50   =   32"
            vb0.Text = "54"
            ' label kleuren anders
            lb9a.BackColor = Color.Aqua
            lb9a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "31" Then
            ' The "31+" marker is set after row 10 shows 84 - 30 = 54. vb0 becomes 32, for the 75
            ' - 43 of step 32.
            lbTel11.Text = "31+"
            lb10a.Text = "84 - 30   =   54"
            vb0.Text = "32"
            ' label kleuren anders
            lb10a.BackColor = Color.Aqua
            lb10a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "32" Then

            lb1a.Text = "75 - 43   =   32"
            vb0.Text = "54"

            ' label kleuren anders
            lb1a.BackColor = Color.Aqua
            lb1a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "33" Then

            lb2a.Text = "97 - 43   =   54"
            vb0.Text = "45"

            ' label kleuren anders
            lb2a.BackColor = Color.Aqua
            lb2a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "34" Then

            lb3a.Text = "98 - 53   =   45"
            vb0.Text = "32"

            ' label kleuren anders
            lb3a.BackColor = Color.Aqua
            lb3a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "35" Then

            lb4a.Text = "91 - 59   =   32"
            vb0.Text = "54"
            ' label kleuren anders
            lb4a.BackColor = Color.Aqua
            lb4a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "36" Then

            lb5a.Text = "83 - 29   =   54"
            vb0.Text = "45"

            ' label kleuren anders
            lb5a.BackColor = Color.Aqua
            lb5a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "37" Then

            lb6a.Text = "82 - 37  =   45"
            vb0.Text = "65"

            ' label kleuren anders
            lb6a.BackColor = Color.Aqua
            lb6a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "38" Then

            lb7a.Text = "93 - 28   =   65"
            vb0.Text = "56"

            ' label kleuren anders
            lb7a.BackColor = Color.Aqua
            lb7a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "39" Then

            lb8a.Text = "72 - 16   =   56"
            vb0.Text = "45"

            ' label kleuren anders
            lb8a.BackColor = Color.Aqua
            lb8a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "40" Then

            lb9a.Text = "70 - 25   =   45"
            vb0.Text = "56"

            ' label kleuren anders
            lb9a.BackColor = Color.Aqua
            lb9a.ForeColor = Color.Red

        ElseIf lbTel11.Text = "41" Then

            ' Step 41 fills row 10 with 90 - 34 = 56. vb0 keeps 56, the same result, since no
            ' further step follows in this chain.
            lb10a.Text = "90 - 34   =   56"
            vb0.Text = "56"

            ' label kleuren anders
            lb10a.BackColor = Color.Aqua
            lb10a.ForeColor = Color.Red


        End If
    End Sub

End Class
