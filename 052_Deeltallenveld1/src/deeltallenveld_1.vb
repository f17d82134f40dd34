' Runs a division-field exercise form in which two timers drive the whole round through shared
' state. Timer100 fires repeatedly and reads control visibility and counter labels as signals:
' when a counter reads "1+" it resets the fields, labels and panels and sets up the first question
' of that exercise. On later ticks it turns the goedx and foutx flags into score updates and picks
' which feedback message is visible. Timer1200 evaluates a round once a counter reaches "120"
' (exercises 1 to 3) or "101" (exercises 4 to 7). It saves the result through resultaat_invoegen
' and shows the evaluation panel, which Timer100 hides again at the next reset.
Partial Public Class deeltallenveld_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when a round ends. It clears the answer feedback, picks the pass mark and sound,
    ''' saves the result, and then shows the message and the next menu choice.
    ''' </summary>
    Private Sub Timer1200_Tick(sender As Object, e As EventArgs) Handles Timer1200.Tick
        ' Turning the timer off first means this evaluation runs once per start, so the result is
        ' saved only once.
        Timer1200.Enabled = False
        ' If goed1 is still showing, the answer feedback is reset so that only raad0 stays visible
        ' behind the evaluation panel.
        If goed1.Visible Then
            raad0.Visible = True
            raad1.Visible = False
            raadx.Visible = False
            KlikX.Visible = False
            goed1.Visible = False
        End If

        ' This failing test must stay ahead of the ElseIf below. That branch matches every
        ' finished round, so swapping them would give failing rounds "+" and the clap sound.
        ' Exercises 1 to 3 are finished when their counter reads "120", and exercises 4 to 7 when
        ' it reads "101".
        If (lbTel1.Text = "120" And Totaal = "40" And op >= "44") Or (lbTel2.Text = "120" And Totaal = "40" And op >= "44") Or (lbTel3.Text = "120" And Totaal = "40" And op >= "44") Or (lbTel4.Text = "101" And Totaal = "40" And op >= "44") Or (lbTel5.Text = "101" And Totaal = "40" And op >= "44") Or (lbTel6.Text = "101" And Totaal = "40" And op >= "44") Or (lbTel7.Text = "101" And Totaal = "40" And op >= "44") Then
            ' voldoende, tempo and tijd are set here, before the save, because resultaat_invoegen
            ' stores these label texts.
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            evaluatiepanel.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf (lbTel1.Text = "120" Or lbTel2.Text = "120" Or lbTel3.Text = "120" Or lbTel4.Text = "101" Or lbTel5.Text = "101" Or lbTel6.Text = "101" Or lbTel7.Text = "101") Then
            ' Worked example: lbTel4 reads "101", Totaal is "40" and op is "42", so the test above
            ' fails on op and this branch gives "+". A finished round whose Totaal is not "40"
            ' also lands here and gets "+", but the message block below sets no text for it.
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            evaluatiepanel.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' At most one result is saved per tick, and the first finished counter in order 1 to 7
        ' wins. The number at the start of each description matches the menu number of that
        ' exercise.
        If lbTel1.Text = "120" Then
            ' The saved row holds the family name, first name, Goed, Fout, the pass mark and the
            ' tijd and tempo labels, in that order.
            resultaat_invoegen("1-DEELTALLENVELD-1 -- bij de deeltafels van 5 en 10 de deeltallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "120" Then
            resultaat_invoegen("2-DEELTALLENVELD-1 -- bij de deeltafels van 2 en 3 de deeltallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "120" Then
            resultaat_invoegen("3-DEELTALLENVELD-1 -- bij de deeltafels van 1 en 4 de deeltallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "101" Then
            resultaat_invoegen("4-DEELTALLENVELD-1 -- de deeltafel van 6 associëren met de producten, bijv. 24:6=4, want 24=6x4", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "101" Then
            resultaat_invoegen("5-DEELTALLENVELD-1 -- de deeltafel van 7 associëren met de producten, bijv. 24:6=4, want 24=6x4", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "101" Then
            resultaat_invoegen("6-DEELTALLENVELD-1 -- de deeltafel van 8 associëren met de producten, bijv. 24:6=4, want 24=6x4", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel7.Text = "101" Then
            resultaat_invoegen("7-DEELTALLENVELD-1 -- de deeltafel van 9 associëren met de producten, bijv. 24:6=4, want 24=6x4", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If

        ' The messages only appear when Totaal is "40". The text after 40 in op matches the number
        ' of mistakes in the message: for example, op "42" gives "Twee fouten" with picFier. "40"
        ' or "41" shows picBlij, "42" or "43" shows picFier, and "44" or more shows picSip.
        If (lbTel1.Text = "120" And Totaal = "40" And op = "40") Then
            ' The pictures and lbEv texts set in this block are not cleared anywhere in this
            ' method; Timer100 hides picBlij, picFier, picSip and the evaluation panel only when
            ' the next exercise starts with "1+".
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' A passing round points the pupil to the next exercise. Here, exercise 1 leads to
            ' menu number 2.
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf (lbTel1.Text = "120" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf (lbTel1.Text = "120" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf (lbTel1.Text = "120" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf (lbTel1.Text = "120" And Totaal = "40" And op >= "44") Then
            ' This case uses the same three conditions as the failing test at the top, so whenever
            ' Totaal is "40" the "-" mark and the "Te veel fouten" message always appear together.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' A failing round sends the pupil back to the same menu number to repeat the exercise.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf (lbTel2.Text = "120" And Totaal = "40" And op = "40") Then
            ' Exercises 2 to 7 repeat the same five-step pattern as exercise 1, with only the
            ' counter label and the menu numbers changing.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "120" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "120" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "120" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "120" And Totaal = "40" And op >= "44") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf (lbTel3.Text = "120" And Totaal = "40" And op = "40") Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "120" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "120" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "120" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "120" And Totaal = "40" And op >= "44") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf (lbTel4.Text = "101" And Totaal = "40" And op = "40") Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf (lbTel4.Text = "101" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf (lbTel4.Text = "101" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf (lbTel4.Text = "101" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf (lbTel4.Text = "101" And Totaal = "40" And op >= "44") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        ElseIf (lbTel5.Text = "101" And Totaal = "40" And op = "40") Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf (lbTel5.Text = "101" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf (lbTel5.Text = "101" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf (lbTel5.Text = "101" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf (lbTel5.Text = "101" And Totaal = "40" And op >= "44") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        ElseIf (lbTel6.Text = "101" And Totaal = "40" And op = "40") Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf (lbTel6.Text = "101" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf (lbTel6.Text = "101" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf (lbTel6.Text = "101" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf (lbTel6.Text = "101" And Totaal = "40" And op >= "44") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
        ElseIf (lbTel7.Text = "101" And Totaal = "40" And op = "40") Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' Exercise 7 is the last one, so a passing round ends the series instead of naming a
            ' next number.
            lbEv3.Text = "Je mag stoppen."
        ElseIf (lbTel7.Text = "101" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf (lbTel7.Text = "101" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf (lbTel7.Text = "101" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf (lbTel7.Text = "101" And Totaal = "40" And op >= "44") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' Failing the last exercise still sends the pupil back to number 7 rather than letting
            ' them stop.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."
        End If
    End Sub

    ''' <summary>
    ''' Runs on every tick in a fixed order of stages: panel placement, a full reset, setup of the
    ''' first question, score update, and then the choice of feedback message. Later stages read the
    ''' visibility that earlier stages set in the same tick.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' The panels are put back at fixed positions on every tick, so any other position given to
        ' them lasts at most until the next tick.
        naampanel.Location = New Point(0, 0)
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' Because this runs on every tick, focus keeps returning to the name box for as long as it
        ' is empty.
        If tbNaam.Text = "" Then
            tbNaam.Focus()
        End If

        'nieuwe oefening: alles terug op beginwaarde
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Then
            ' The pupil's name is copied into the messages only at reset, so a name typed after
            ' the exercise starts appears in the messages only from the next "1+" start.
            raad0.Text = "Kijk  naar  het deeltallenveld, " + tbNaam.Text + "."
            raad1.Text = "Fantastisch, " + tbNaam.Text + " !"
            raad2.Text = "Fantastisch, " + tbNaam.Text + " !"
            raad3.Text = "Fout, " + tbNaam.Text + "."
            ' Panel1a must hold controls named lb1 to lb100, because the string indexer returns
            ' Nothing for a missing name and the .Text access would then fail. Resetting the
            ' colour to LemonChiffon also removes the Aqua marking that the setup block gives to
            ' one cell.
            For i As Integer = 1 To 100
                Panel1a.Controls("lb" & i).Text = ""
                Panel1a.Controls("lb" & i).BackColor = Color.LemonChiffon
            Next
            Som1.Text = "" : Som2.Text = "" : Hon1.Text = "" : Hon2.Text = "" : Hon3.Text = ""
            deeltalT1.Text = "" : deeltalE1.Text = "" : prod1.Text = "" : fac1.Text = "" : fac2.Text = ""
            deeltalT2.Text = "" : deeltalE2.Text = "" : quot2.Text = "" : prod2.Text = "" : fac3.Text = "" : fac4.Text = ""
            Panel1a1.Visible = True
            Panel1a2.Visible = False
            Panel1b1.Visible = False
            Panel1b2.Visible = False
            Panel1b3.Visible = False
            Panel1b4.Visible = False
            vraagteken.Visible = False
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raadx.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            fout1.Visible = False
            pic0.Visible = False
            KlikX.Visible = False
            ' Timer1200 compares Totaal and op to decide the mark and the message, so they are set
            ' back to zero here together with their labels before a new round counts up.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' This hides the evaluation panel and pictures that Timer1200 showed at the end of the
            ' previous round.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        'oefeningen 1 tot 3: het eerste deeltal krijgt het vraagteken
        If lbTel1.Text = "1+" Then
            ' Changing "1+" to "1" makes the setup run once per start. On the next tick neither
            ' the reset nor the setup matches, so the question set here stays in place.
            lbTel1.Text = "1"
            titel.Text = "De deeltafels van 5 en 10 plus de omkeringen"
            ' For exercises 1 to 3 the question mark is moved over one cell and that cell's label
            ' is coloured Aqua: lb40 for exercise 1, lb22 for exercise 2 and lb41 for exercise 3.
            vraagteken.Location = New Point(398, 177) : vraagteken.Visible = True : lb40.BackColor = Color.Aqua
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            titel.Text = "De deeltafels van 2 en 3 plus de omkeringen"
            vraagteken.Location = New Point(49, 134) : vraagteken.Visible = True : lb22.BackColor = Color.Aqua
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            titel.Text = "De deeltafels van 1 en 4 plus de omkeringen"
            vraagteken.Location = New Point(6, 220) : vraagteken.Visible = True : lb41.BackColor = Color.Aqua
            'oefeningen 4 tot 7: de eerste deling, 3 x de deler
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            titel.Text = "De deeltafel van 6 plus de omkeringen"
            ' Exercises 4 to 7 hide the field panel Panel1a1 and show Panel1b2 instead. Each one
            ' marks a different cell, lb26 to lb29, with "?" and Aqua after the reset block has
            ' just cleared that cell's text.
            Panel1a1.Visible = False : Panel1b2.Visible = True
            deler1.Text = ": 6" : quot1.Text = "3" : lb26.Text = "?" : lb26.BackColor = Color.Aqua
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            titel.Text = "De deeltafel van 7 plus de omkeringen"
            Panel1a1.Visible = False : Panel1b2.Visible = True
            deler1.Text = ": 7" : quot1.Text = "3" : lb27.Text = "?" : lb27.BackColor = Color.Aqua
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            titel.Text = "De deeltafel van 8 plus de omkeringen"
            Panel1a1.Visible = False : Panel1b2.Visible = True
            deler1.Text = ": 8" : quot1.Text = "3" : lb28.Text = "?" : lb28.BackColor = Color.Aqua
        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            titel.Text = "De deeltafel van 9 plus de omkeringen"
            Panel1a1.Visible = False : Panel1b2.Visible = True
            deler1.Text = ": 9" : quot1.Text = "3" : lb29.Text = "?" : lb29.BackColor = Color.Aqua
        End If

        'score
        If goedx.Visible = True Then
            goedx.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            ' Hiding goed1 here, before the message block below runs, lets the fout1 branch be
            ' chosen for a wrong answer instead of the goed1 branch.
            raad1.Visible = False
            raad2.Visible = False
            goed1.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        'goed2: het deeltal is af; Timer4000 toont het volgende
        If goed2.Visible = True Then
            ' goed2 takes precedence over goed1 and fout1: if goed2 and fout1 are both visible,
            ' raad2 is shown and fout1 is hidden.
            raad0.Visible = False
            raad1.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            goed1.Visible = False
            fout1.Visible = False
            pic0.Visible = False
            raad2.Visible = True
            ' raadx is shown whenever any of counters 1 to 3 differs from "0", so for exercises 4
            ' to 7 it depends on what those three labels hold.
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Or lbTel3.Text <> "0" Then raadx.Visible = True
            KlikX.Visible = True
            ' This branch repeats on every tick while goed2 stays visible, so Timer4000.Enabled is
            ' set to True again on each of those ticks.
            Timer4000.Enabled = True
        ElseIf goed1.Visible = True Then
            raad0.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            fout1.Visible = False
            pic0.Visible = False
            raad1.Visible = True
        ElseIf fout1.Visible = True Then
            ' A wrong answer only swaps raad0 for raad3 and leaves the other messages as they are;
            ' earlier in this tick the foutx handling has already hidden raad1, raad2 and goed1.
            raad0.Visible = False
            raad3.Visible = True
        Else
            ' With no feedback flag visible, the starting message raad0 is shown again.
            raad0.Visible = True
        End If
        ' This check runs after the chain, so raad4 replaces raad0 whenever pic0 is visible. The
        ' goed2 and goed1 branches hide pic0 first, so it can only take effect after the fout1
        ' branch or the Else path.
        If pic0.Visible = True Then
            raad0.Visible = False
            raad4.Visible = True
        End If
    End Sub
End Class
