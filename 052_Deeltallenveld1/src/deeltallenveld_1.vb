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
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' A failing round sends the pupil back to the same menu number to repeat the exercise.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf (lbTel2.Text = "120" And Totaal = "40" And op = "40") Then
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
End Class
