' Runs when Timer1500 ticks, after an answer has been marked. It clears whichever feedback marks
' are showing and resets that exercise's working fields. It then loads the given numbers of the
' next exercise, picked by the exact text of the step counters lbTel1, lbTel2 and lbTel3. When a
' counter reaches its end value it grades the series, stores the result through resultaat_invoegen
' and shows a closing message. Everything it uses is form state: labels that act as counters, plus
' the fields Totaal, op, Goed and Fout.
Imports System.Data.SqlServerCe
Imports System.Math
Partial Public Class breuk
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of the stages matters. Old feedback and fields are cleared first, then new
    ''' exercise values are written, then the end-of-series check runs. Reversing the first two
    ''' would wipe the freshly loaded exercise.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' The timer is disabled first so that each time it is enabled the handler runs once;
        ' nothing in this method enables it again.
        Timer1500.Enabled = False
        ' Only the first matching feedback group is cleared on each tick, in the order goed1,
        ' goed2, goed1d, goed3, goed3b, goed3c. If marks from two groups were visible at once, the
        ' later group would stay visible until another tick.
        If goed1.Visible = True Or goed1b.Visible = True Or goed1c.Visible = True Then
            goed1.Visible = False
            goed1b.Visible = False
            goed1c.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
            ' The prompt adds the pupil's name from tbNaam to the sentence.
            raad0.Text = "Vul het volgende vakje in, " + tbNaam.Text + "."
        ElseIf goed2.Visible = True Or goed2b.Visible = True Or goed2c.Visible = True Then
            goed2.Visible = False
            goed2b.Visible = False
            goed2c.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " + tbNaam.Text + "."
        ElseIf goed1d.Visible = True Then
            ' Unlike the other branches, this one hides the marks but leaves raad0's prompt text
            ' unchanged.
            goed1d.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' Resets problem 1's working area. The "?" marks the box to fill in, and the other
            ' boxes are emptied before the blocks below write the next exercise's given numbers.
            deler1a1.Text = "?"
            deeltal1a1.Text = ""
            prod1a1.Text = ""
            prod1a2.Text = ""
            teller1a1.Text = ""
            noemer1a1.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
        ElseIf goed3b.Visible = True Then
            goed3b.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' Same reset for problem 2's working area: the quotient box gets the "?" and the
            ' intermediate boxes are emptied.
            quot2a1.Text = "?"
            deeltal2a2.Text = ""
            deeltal2a3.Text = ""
            teller2a1.Text = ""
            noemer2a1.Text = ""
            fac2a1.Text = ""
            fac2a2.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
        ElseIf goed3c.Visible = True Then
            goed3c.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' streep3a2 is hidden here and made visible again below only on the odd problem 3
            ' steps (11, 31, …, 191). On the even steps it therefore stays hidden.
            streep3a2.Visible = False
            deeltal3a1.Text = "?"
            deeltal3a2.Text = ""
            deel3a1.Text = ""
            deler3a1.Text = ""
            quot3a1.Text = ""
            quot3a2.Text = ""
            quot3a3.Text = ""
            quot3a4.Text = ""
            quot3a5.Text = ""
            quot3a6.Text = ""
            fac3a1.Text = ""
            maal3a1.Text = ""
            fac3a2.Text = ""
            teller3a2.Text = ""
            noemer3a2.Text = ""
            ' oef0 is cleared here and rewritten below on the odd steps. Because of this order,
            ' the new exercise text survives.
            oef0.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
        End If
        '*************************************************************** probleem 1
        If lbTel1.Text = "11" Then
            deeltal1a1.Text = "28"
            quot1a1.Text = "7"
            quot1a2.Text = "7"

        ElseIf lbTel1.Text = "21" Then
            deeltal1a1.Text = "15"
            quot1a1.Text = "5"
            quot1a2.Text = "5"

        ElseIf lbTel1.Text = "31" Then
            deeltal1a1.Text = "42"
            quot1a1.Text = "7"
            quot1a2.Text = "7"

        ElseIf lbTel1.Text = "41" Then
            deeltal1a1.Text = "64"
            quot1a1.Text = "8"
            quot1a2.Text = "8"

        ElseIf lbTel1.Text = "51" Then
            deeltal1a1.Text = "56"
            quot1a1.Text = "8"
            quot1a2.Text = "8"

        ElseIf lbTel1.Text = "61" Then
            deeltal1a1.Text = "35"
            quot1a1.Text = "5"
            quot1a2.Text = "5"

        ElseIf lbTel1.Text = "71" Then
            deeltal1a1.Text = "63"
            quot1a1.Text = "7"
            quot1a2.Text = "7"

        ElseIf lbTel1.Text = "81" Then
            deeltal1a1.Text = "72"
            quot1a1.Text = "9"
            quot1a2.Text = "9"

        ElseIf lbTel1.Text = "91" Then
            deeltal1a1.Text = "14"
            quot1a1.Text = "2"
            quot1a2.Text = "2"

        End If
        '*************************************************************** probleem 2
        If lbTel2.Text = "11" Then
            deler2a1.Text = "7"
            deeltal2a1.Text = "49"
            prod2a1.Text = "49"
        ElseIf lbTel2.Text = "21" Then
            deler2a1.Text = "5"
            deeltal2a1.Text = "25"
            prod2a1.Text = "25"
        ElseIf lbTel2.Text = "31" Then
            deler2a1.Text = "6"
            deeltal2a1.Text = "48"
            prod2a1.Text = "48"
        ElseIf lbTel2.Text = "41" Then
            deler2a1.Text = "9"
            deeltal2a1.Text = "27"
            prod2a1.Text = "27"
        ElseIf lbTel2.Text = "51" Then
            deler2a1.Text = "8"
            deeltal2a1.Text = "24"
            prod2a1.Text = "24"
        ElseIf lbTel2.Text = "61" Then
            deler2a1.Text = "4"
            deeltal2a1.Text = "28"
            prod2a1.Text = "28"
        ElseIf lbTel2.Text = "71" Then
            deler2a1.Text = "7"
            deeltal2a1.Text = "42"
            prod2a1.Text = "42"
        ElseIf lbTel2.Text = "81" Then
            deler2a1.Text = "6"
            deeltal2a1.Text = "54"
            prod2a1.Text = "54"
        ElseIf lbTel2.Text = "91" Then
            deler2a1.Text = "3"
            deeltal2a1.Text = "12"
            prod2a1.Text = "12"

        End If

        '************************************************************ probleem 3

        If lbTel3.Text = "11" Then
            oef0.Text = "    van 15"
            teller3a2.Text = "2"
            noemer3a2.Text = "3"
            streep3a2.Visible = True
        ElseIf lbTel3.Text = "31" Then
            oef0.Text = "    van 72"
            teller3a2.Text = "6"
            noemer3a2.Text = "9"
            streep3a2.Visible = True
        ElseIf lbTel3.Text = "51" Then
            oef0.Text = "    van 28"
            teller3a2.Text = "3"
            noemer3a2.Text = "4"
            streep3a2.Visible = True
        ElseIf lbTel3.Text = "71" Then
            oef0.Text = "    van 42"
            teller3a2.Text = "5"
            noemer3a2.Text = "6"
            streep3a2.Visible = True
        ElseIf lbTel3.Text = "91" Then
            oef0.Text = "    van 30"
            teller3a2.Text = "3"
            noemer3a2.Text = "5"
            streep3a2.Visible = True
        ElseIf lbTel3.Text = "111" Then
            oef0.Text = "    van 56"
            teller3a2.Text = "4"
            noemer3a2.Text = "7"
            streep3a2.Visible = True
        ElseIf lbTel3.Text = "131" Then
            oef0.Text = "    van 63"
            teller3a2.Text = "5"
            noemer3a2.Text = "9"
            streep3a2.Visible = True
        ElseIf lbTel3.Text = "151" Then
            oef0.Text = "    van 35"
            teller3a2.Text = "6"
            noemer3a2.Text = "7"
            streep3a2.Visible = True
        ElseIf lbTel3.Text = "171" Then
            oef0.Text = "    van 64"
            teller3a2.Text = "7"
            noemer3a2.Text = "8"
            streep3a2.Visible = True
        ElseIf lbTel3.Text = "191" Then
            oef0.Text = "    van 36"
            teller3a2.Text = "4"
            noemer3a2.Text = "6"
            streep3a2.Visible = True

        End If


        '************************************************************ probleem 3 en 4
        If lbTel3.Text = "21" Then
            oef.Text = "      van  72"
            teller3a1.Text = "6"
            noemer3a1.Text = "9"
        ElseIf lbTel3.Text = "41" Then
            oef.Text = "      van  28"
            teller3a1.Text = "3"
            noemer3a1.Text = "4"
        ElseIf lbTel3.Text = "61" Then
            oef.Text = "      van  42"
            teller3a1.Text = "5"
            noemer3a1.Text = "6"
        ElseIf lbTel3.Text = "81" Then
            oef.Text = "      van  30"
            teller3a1.Text = "3"
            noemer3a1.Text = "5"
        ElseIf lbTel3.Text = "101" Then
            oef.Text = "      van  56"
            teller3a1.Text = "4"
            noemer3a1.Text = "7"
        ElseIf lbTel3.Text = "121" Then
            oef.Text = "      van  63"
            teller3a1.Text = "5"
            noemer3a1.Text = "9"
        ElseIf lbTel3.Text = "141" Then
            oef.Text = "      van  35"
            teller3a1.Text = "6"
            noemer3a1.Text = "7"
        ElseIf lbTel3.Text = "161" Then
            oef.Text = "      van  64"
            teller3a1.Text = "7"
            noemer3a1.Text = "8"
        ElseIf lbTel3.Text = "181" Then
            oef.Text = "      van  36"
            teller3a1.Text = "4"
            noemer3a1.Text = "6"

        End If

        '************************************************************************************************** probleem 1 t/m 4
        If lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "201" Or lbTel4.Text = "201" Then
            evaluatiepanel.Visible = True
            Panel1.Visible = False
            Panel1b.Visible = False
            Panel1c.Visible = False
            Panel2.Visible = False
        End If

        ' op is compared against Totaal plus an offset. The messages below show that op equal to
        ' Totaal + n means n errors. Five or more errors mark the series "-" and play the logoff
        ' sound; otherwise it is "+" with the clap sound. Example for problem 1 (Totaal 50): op
        ' "53" gives "+", op "55" gives "-".
        If (lbTel1.Text = "101" And Totaal = "50" And op >= "55") Or (lbTel2.Text = "101" And Totaal = "70" And op >= "75") Or (lbTel3.Text = "201" And Totaal = "120" And op >= "125") Or (lbTel4.Text = "201" And Totaal = "40" And op >= "45") Then
            voldoende.Text = "-"
            ' tempo and tijd are set to "0" here, so the CInt(tijd.Text) passed to
            ' resultaat_invoegen below is 0.
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "201" Or lbTel4.Text = "201" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' One result is stored, for the first finished counter in the order lbTel1 to lbTel4. It
        ' is sent with the exercise description, the family name and first name boxes, Goed, Fout
        ' and the mark. voldoende is set just above, so the stored mark is the one for this
        ' series.
        If lbTel1.Text = "101" Then
            resultaat_invoegen("1-BREUK VAN EEN MAALTAFELPRODUCT -- oefeningen zoals 16 : 8 associëren met 1/8 van 16", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel2.Text = "101" Then
            resultaat_invoegen("2-BREUK VAN EEN MAALTAFELPRODUCT -- oefeningen zoals 2 in 16 associëren met 1/8 van 16", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel3.Text = "201" Then
            resultaat_invoegen("3-BREUK VAN EEN MAALTAFELPRODUCT -- oefeningen zoals 3/8 van 16 oplossen met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel4.Text = "201" Then
            resultaat_invoegen("4-BREUK VAN EEN MAALTAFELPRODUCT -- oefeningen zoals 3/8 van 16 in reeksen oplossen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        End If

        '************************************************************** probleem 1
        If lbTel1.Text = "101" And Totaal = "50" And op = "50" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "50" And op = "51" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "50" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "50" And op = "53" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "50" And op = "54" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "50" And op >= "55" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
            '************************************************************** probleem 2
        ElseIf lbTel2.Text = "101" And Totaal = "70" And op = "70" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "70" And op = "71" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "70" And op = "72" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "70" And op = "73" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "70" And op = "74" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "70" And op >= "75" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
            '************************************************************** probleem 3
        ElseIf lbTel3.Text = "201" And Totaal = "120" And op = "120" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "201" And Totaal = "120" And op = "121" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "201" And Totaal = "120" And op = "122" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "201" And Totaal = "120" And op = "123" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "201" And Totaal = "120" And op = "124" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "201" And Totaal = "120" And op >= "125" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
            '************************************************************** probleem 4
        ElseIf lbTel4.Text = "201" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "201" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "201" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "201" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "201" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "201" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If

    End Sub

End Class
