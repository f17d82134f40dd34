' After each feedback pause, this tick handler clears the feedback that was on screen and resets
' the answer fields for the next question. It then loads the next division exercise from the
' counters lbTel1 to lbTel5, whose label texts hold the progress of five exercise series. When a
' counter reaches its end value, it shows the evaluation panel and grades the series from Totaal
' and op. It stores the result through resultaat_invoegen and shows a message with a picture and
' the next menu number. Goed, Fout, Totaal and op are form state read here but not changed.
Partial Public Class deel_rest
    Inherits System.Windows.Forms.Form

    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' Switching the timer off first makes each tick a single delayed step; the handler runs
        ' again only after something re-enables Timer1500.
        Timer1500.Enabled = False
        ' The branches are tested in order and only the first visible feedback control is handled,
        ' so goed1 takes precedence over goed2, goed3, picG1 and picG2.
        If goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
            ' Restores the normal prompt, addressed to the pupil by the name in tbNaam.
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            tip.Visible = False
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."
        ElseIf goed3.Visible = True And lbTel1.Text <> 0 Then
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            fac1.Text = ""
            fac2.Text = ""
            ' The question mark goes back into t1 to mark the box the pupil has to fill next.
            t1.Text = "?"
            e1.Text = ""
            t2.Text = ""
            e2.Text = ""
            maal1.Text = ""
            quot.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
        ElseIf goed3.Visible = True And lbTel2.Text <> 0 Then
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' Unlike the branch above, this one turns the tip back on, because the second series
            ' gives a hint with every question.
            tip.Visible = True
            t0.Text = ""
            e0.Text = ""
            t00.Text = ""
            e00.Text = ""
            t1.Text = "?"
            e1.Text = ""
            t2.Text = ""
            e2.Text = ""
            verschil.Text = ""
            quot.Text = ""
            quot1.Text = ""
            rest1.Text = ""
            oef0.Text = ""
            min.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
        ElseIf picG1.Visible = True Then
            picG1.Visible = False
            raad0a.Visible = True
            raad1a.Visible = False
            KlikX.Visible = False
            vb0a.Text = ""
            vb1a.Text = ""
            vb2a.Text = ""
            vb3a.Text = ""
            rest0y.Text = "?"
        ElseIf picG2.Visible = True Then
            picG2.Visible = False
            raad0a.Visible = True
            raad2a.Visible = False
            KlikX.Visible = False
            vb0a.Text = ""
            vb1a.Text = ""
            vb2a.Text = ""
            vb3a.Text = ""
            quot0x.Text = "?"
            rest0y.Text = ""
        End If

        'deel-rest
        If lbTel1.Text = "11" Then
            ' Series 1 counter values 11, 21 … 91 each load one division, with deler holding the
            ' divisor. For 32 : 6 the answer is 5 rest 2, since 6 x 5 = 30 and 32 - 30 = 2.
            oef.Text = "32 : 6  =  ? , rest ?"
            deler.Text = "6"
        ElseIf lbTel1.Text = "21" Then
            oef.Text = "58 : 8  =  ? , rest ?"
            deler.Text = "8"
        ElseIf lbTel1.Text = "31" Then
            oef.Text = "27 : 6  =  ? , rest ?"
            deler.Text = "6"
        ElseIf lbTel1.Text = "41" Then
            oef.Text = "50 : 7  =  ? , rest ?"
            deler.Text = "7"
        ElseIf lbTel1.Text = "51" Then
            oef.Text = "23 : 5  =  ? , rest ?"
            deler.Text = "5"
        ElseIf lbTel1.Text = "61" Then
            oef.Text = "64 : 7  =  ? , rest ?"
            deler.Text = "7"
        ElseIf lbTel1.Text = "71" Then
            oef.Text = "48 : 8  =  ? , rest ?"
            deler.Text = "8"
        ElseIf lbTel1.Text = "81" Then
            oef.Text = "51 : 8  =  ? , rest ?"
            deler.Text = "8"
        ElseIf lbTel1.Text = "91" Then
            oef.Text = "76 : 9  =  ? , rest ?"
            deler.Text = "9"
        End If

        ' In series 2 each division appears twice. The value ending in 1 sets oef, deler, the "?"
        ' and a tip, and the next value ending in 0 puts the same text into oef0: 27 : 4 at 21 and
        ' again at 30. For 27 : 4 the tip points at 24, giving 6 rest 3.
        If lbTel2.Text = "10" Then
            oef0.Text = "19 : 2"
        ElseIf lbTel2.Text = "21" Then
            oef.Text = "27 : 4"
            deler.Text = "4"
            t1.Text = "?"
            tip.Text = "Welk getal van bijna 27 kun je wel delen door 4 zonder rest ?"
        ElseIf lbTel2.Text = "30" Then
            oef0.Text = "27 : 4"
        ElseIf lbTel2.Text = "41" Then
            oef.Text = "70 : 8"
            deler.Text = "8"
            t1.Text = "?"
            tip.Text = "Welk getal van bijna 70 kun je wel delen door 8 zonder rest ?"
        ElseIf lbTel2.Text = "50" Then
            oef0.Text = "70 : 8"
        ElseIf lbTel2.Text = "61" Then
            oef.Text = "40 : 6"
            deler.Text = "6"
            t1.Text = "?"
            tip.Text = "Welk getal van bijna 40 kun je wel delen door 6 zonder rest ?"
        ElseIf lbTel2.Text = "70" Then
            oef0.Text = "40 : 6"
        ElseIf lbTel2.Text = "81" Then
            oef.Text = "13 : 2"
            deler.Text = "2"
            t1.Text = "?"
            tip.Text = "Welk getal van bijna 13 kun je wel delen door 2 zonder rest ?"
        ElseIf lbTel2.Text = "90" Then
            oef0.Text = "13 : 2"
        ElseIf lbTel2.Text = "101" Then
            oef.Text = "54 : 9"
            deler.Text = "9"
            t1.Text = "?"
            ' 54 : 9 leaves no remainder (9 x 6 = 54), so the tip is hidden instead of reworded.
            tip.Visible = False
        ElseIf lbTel2.Text = "110" Then
            oef0.Text = "54 : 9"
        ElseIf lbTel2.Text = "121" Then
            oef.Text = "38 : 4"
            deler.Text = "4"
            t1.Text = "?"
            tip.Text = "Welk getal van bijna 38 kun je wel delen door 4 zonder rest ?"
        ElseIf lbTel2.Text = "130" Then
            oef0.Text = "38 : 4"
        ElseIf lbTel2.Text = "141" Then
            oef.Text = "20 : 3"
            deler.Text = "3"
            t1.Text = "?"
            tip.Text = "Welk getal van bijna 20 kun je wel delen door 3 zonder rest ?"
        ElseIf lbTel2.Text = "150" Then
            oef0.Text = "20 : 3"
        ElseIf lbTel2.Text = "161" Then
            oef.Text = "46 : 6"
            deler.Text = "6"
            t1.Text = "?"
            tip.Text = "Welk getal van bijna 46 kun je wel delen door 6 zonder rest ?"
        ElseIf lbTel2.Text = "170" Then
            oef0.Text = "46 : 6"
        ElseIf lbTel2.Text = "181" Then
            oef.Text = "48 : 5"
            deler.Text = "5"
            t1.Text = "?"
            tip.Text = "Welk getal van bijna 48 kun je wel delen door 5 zonder rest ?"
        ElseIf lbTel2.Text = "190" Then
            oef0.Text = "48 : 5"
        End If

        ' Series 3 uses the odd values 3 to 39, which gives 19 steps. They fill deeltal0 and
        ' deler0 with the nine divisions of series 1 followed by the ten of series 2, in the same
        ' order.
        If lbTel3.Text = "3" Then
            deeltal0.Text = "32"
            deler0.Text = "6"
        ElseIf lbTel3.Text = "5" Then
            deeltal0.Text = "58"
            deler0.Text = "8"
        ElseIf lbTel3.Text = "7" Then
            deeltal0.Text = "27"
            deler0.Text = "6"
        ElseIf lbTel3.Text = "9" Then
            deeltal0.Text = "50"
            deler0.Text = "7"
        ElseIf lbTel3.Text = "11" Then
            deeltal0.Text = "23"
            deler0.Text = "5"
        ElseIf lbTel3.Text = "13" Then
            deeltal0.Text = "64"
            deler0.Text = "7"
        ElseIf lbTel3.Text = "15" Then
            deeltal0.Text = "48"
            deler0.Text = "8"
        ElseIf lbTel3.Text = "17" Then
            deeltal0.Text = "51"
            deler0.Text = "8"
        ElseIf lbTel3.Text = "19" Then
            deeltal0.Text = "76"
            deler0.Text = "9"
        ElseIf lbTel3.Text = "21" Then
            deeltal0.Text = "19"
            deler0.Text = "2"
        ElseIf lbTel3.Text = "23" Then
            deeltal0.Text = "27"
            deler0.Text = "4"
        ElseIf lbTel3.Text = "25" Then
            deeltal0.Text = "70"
            deler0.Text = "8"
        ElseIf lbTel3.Text = "27" Then
            deeltal0.Text = "40"
            deler0.Text = "6"
        ElseIf lbTel3.Text = "29" Then
            deeltal0.Text = "13"
            deler0.Text = "2"
        ElseIf lbTel3.Text = "31" Then
            deeltal0.Text = "54"
            deler0.Text = "9"
        ElseIf lbTel3.Text = "33" Then
            deeltal0.Text = "38"
            deler0.Text = "4"
        ElseIf lbTel3.Text = "35" Then
            deeltal0.Text = "20"
            deler0.Text = "3"

        ElseIf lbTel3.Text = "37" Then
            deeltal0.Text = "46"
            deler0.Text = "6"

        ElseIf lbTel3.Text = "39" Then
            deeltal0.Text = "48"
            deler0.Text = "5"
        End If

        ' The end values are 100, 200, 41, 21 and 21 for lbTel1 to lbTel5. Reaching any of them
        ' replaces the exercise area (Panel2 and g3) with the evaluation panel.
        If lbTel1.Text = "100" Or lbTel2.Text = "200" Or lbTel3.Text = "41" Or lbTel4.Text = "21" Or lbTel5.Text = "21" Then
            evaluatiepanel.Visible = True
            Panel2.Visible = False
            g3.Visible = False
        End If

        ' In VB, And binds tighter than Or, so each series' three conditions form one group.
        ' Totaal must equal the series total (80, 110, 40, 20, 20) and op must reach that total
        ' plus 5, or plus 4 for series 4 and 5. The grade is then "-" with the log-off sound.
        If lbTel1.Text = "100" And Totaal = "80" And op >= "85" Or lbTel2.Text = "200" And Totaal = "110" And op >= "115" Or lbTel3.Text = "41" And Totaal = "40" And op >= "45" Or lbTel4.Text = "21" And Totaal = "20" And op >= "24" Or lbTel5.Text = "21" And Totaal = "20" And op >= "24" Then
            voldoende.Text = "-"
            ' tempo and tijd are set to "0" here, so resultaat_invoegen below always receives "0"
            ' for both.
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "100" Or lbTel2.Text = "200" Or lbTel3.Text = "41" Or lbTel4.Text = "21" Or lbTel5.Text = "21" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If


        ' Writes one record for the finished series: a description of the series, the family name
        ' and first name, the Goed and Fout counts, and the grade, time and tempo texts. Because
        ' it is an ElseIf chain, at most one record is written per tick.
        If lbTel1.Text = "100" Then
            resultaat_invoegen("1-OEFN ZOALS 32:5 -- associëren met het meest nabije deeltafelquotiënt, dus 30 : 5", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "200" Then
            resultaat_invoegen("2-OEFN ZOALS 32:5 -- oplossen met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "41" Then
            resultaat_invoegen("3-OEFN ZOALS 32:5 -- in reeksen oplossen zonder tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4-OEFN ZOALS 32:5 -- associëren met oefeningen zoals  5 x 6 + 2", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "21" Then
            resultaat_invoegen("5-OEFN ZOALS 32:5 -- oefeningen zoals 5 x 6 + 2 associëren met  oefeningen zoals  32 : 5", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If

        ' The messages treat op minus Totaal as the number of mistakes. Zero or one mistake shows
        ' picBlij, two to four show picFier, and more show picSip. A pass points to the next menu
        ' number, while too many mistakes send the pupil back to the same number. For example,
        ' series 2 with op "112" shows picFier, "Twee fouten" and menu number 3.
        If lbTel1.Text = "100" And Totaal = "80" And op = "80" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "80" And op = "81" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "80" And op = "82" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "80" And op = "83" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "80" And op = "84" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "80" And op >= "85" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "200" And Totaal = "110" And op = "110" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "110" And op = "111" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "110" And op = "112" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "110" And op = "113" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "110" And op = "114" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "110" And op >= "115" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "41" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "41" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "41" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "41" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "41" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "41" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "21" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "21" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "21" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        End If
    End Sub

End Class
