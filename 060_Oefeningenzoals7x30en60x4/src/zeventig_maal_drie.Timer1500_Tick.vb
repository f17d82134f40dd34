' Moves the exercise screen on by one step after a short pause. A one-shot timer tick hides the
' feedback for the last answer and resets the input boxes. It then loads the next multiplication
' text, chosen by the exact text of four step counters, lbTel1 to lbTel4, one counter per exercise
' series. When a counter reaches its end value, the tick opens the evaluation panel and grades the
' run from Totaal and op. It then passes the outcome to resultaat_invoegen and shows a closing
' message with a picture. All progress it reads lives in control texts, visibility flags and
' form-level values, not in the handler itself.
Partial Public Class zeventig_maal_drie
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads and writes only controls and form-level values (Totaal, op, Goed, Fout), so what it
    ''' does depends entirely on their state when the tick arrives.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick

        ' Switching the timer off makes each tick a one-shot pause; otherwise the handler would
        ' run again every interval and reload whatever exercise matches the unchanged counters.
        Timer1500.Enabled = False
        ' Only the first matching feedback state is handled, so the order matters: goed1 is tested
        ' before goed1b, and the counter-based goed3 tests come before the plain goed3 case. The
        ' branches after a fully correct answer (goed1, goed2 and the goed3 cases) reset the raad0
        ' prompt with the tbNaam text; the goed1b, goed2b and goed3b branches leave it as is.
        If goed1.Visible = True Then
            goed1.Visible = False
            goed1b.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " + tbNaam.Text + "."
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            goed2b.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " + tbNaam.Text + "."
        ElseIf goed1b.Visible = True Then
            goed1b.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed2b.Visible = True Then
            goed2b.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
        ElseIf (goed3.Visible = True And lbTel2.Text <> 0) Or (goed3.Visible = True And lbTel3.Text <> 0) Then
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            fac1.Text = "?"
            fac2.Text = ""
            prod1e.Text = ""
            prod1t.Text = ""
            prod2d.Text = ""
            prod2h.Text = ""
            prod2t.Text = ""
            prod2e.Text = ""
            oef0.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
        ElseIf (goed3.Visible = True And lbTel1.Text <> 0) Then
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            fac1.Text = ""
            fac2.Text = "?"
            prod1e.Text = ""
            prod1t.Text = ""
            prod2d.Text = ""
            prod2h.Text = ""
            prod2t.Text = ""
            prod2e.Text = ""
            oef0.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
        ElseIf goed3b.Visible = True Then
            goed3b.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            d0.Text = ""
            h0.Text = ""
            t0.Text = ""
            e0.Text = ""
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            goed3b.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
        End If
        ' The next text for oef0 is picked by the counter's exact text: series one and two at
        ' values ending in 4 (4, 14 ... 94), series three at values ending in 5. The three chains
        ' run independently, so if more than one counter matches, the last chain's text is the one
        ' left in oef0.
        If lbTel1.Text = "4" Then
            oef0.Text = "3 x 60"
        ElseIf lbTel1.Text = "14" Then
            oef0.Text = "4 x 70"
        ElseIf lbTel1.Text = "24" Then
            oef0.Text = "5 x 40"
        ElseIf lbTel1.Text = "34" Then
            oef0.Text = "7 x 20"
        ElseIf lbTel1.Text = "44" Then
            oef0.Text = "7 x 60"
        ElseIf lbTel1.Text = "54" Then
            oef0.Text = "8 x 40"
        ElseIf lbTel1.Text = "64" Then
            oef0.Text = "8 x 90"
        ElseIf lbTel1.Text = "74" Then
            oef0.Text = "9 x 30"
        ElseIf lbTel1.Text = "84" Then
            oef0.Text = "9 x 40"
        ElseIf lbTel1.Text = "94" Then
            oef0.Text = "9 x 70"
        End If
        If lbTel2.Text = "4" Then
            oef0.Text = "30 x 7"
        ElseIf lbTel2.Text = "14" Then
            oef0.Text = "40 x 6"
        ElseIf lbTel2.Text = "24" Then
            oef0.Text = "50 x 5"
        ElseIf lbTel2.Text = "34" Then
            oef0.Text = "50 x 7"
        ElseIf lbTel2.Text = "44" Then
            oef0.Text = "60 x 6"
        ElseIf lbTel2.Text = "54" Then
            oef0.Text = "60 x 8"
        ElseIf lbTel2.Text = "64" Then
            oef0.Text = "70 x 8"
        ElseIf lbTel2.Text = "74" Then
            oef0.Text = "80 x 8"
        ElseIf lbTel2.Text = "84" Then
            oef0.Text = "90 x 6"
        ElseIf lbTel2.Text = "94" Then
            oef0.Text = "90 x 8"
        End If
        If lbTel3.Text = "5" Then
            oef0.Text = "50 x 60"
        ElseIf lbTel3.Text = "15" Then
            oef0.Text = "30 x 40"
        ElseIf lbTel3.Text = "25" Then
            oef0.Text = "60 x 70"
        ElseIf lbTel3.Text = "35" Then
            oef0.Text = "70 x 40"
        ElseIf lbTel3.Text = "45" Then
            oef0.Text = "20 x 90"
        ElseIf lbTel3.Text = "55" Then
            oef0.Text = "90 x 50"
        ElseIf lbTel3.Text = "65" Then
            oef0.Text = "50 x 70"
        ElseIf lbTel3.Text = "75" Then
            oef0.Text = "70 x 70"
        ElseIf lbTel3.Text = "85" Then
            oef0.Text = "40 x 80"
        ElseIf lbTel3.Text = "95" Then
            oef0.Text = "80 x 30"
        End If
        ' At values ending in 1 (11 to 91) the exercise goes into oef together with its given
        ' factor, and the value ending in 4 in the same decade puts the same text in oef0. For
        ' example, 11 sets oef to "4 x 70" and fac1 to "4", and 14 sets oef0 to "4 x 70".
        If lbTel1.Text = "11" Then
            oef.Text = "4 x 70"
            fac1.Text = "4"
        ElseIf lbTel1.Text = "21" Then
            oef.Text = "5 x 40"
            fac1.Text = "5"
        ElseIf lbTel1.Text = "31" Then
            oef.Text = "7 x 20"
            fac1.Text = "7"
        ElseIf lbTel1.Text = "41" Then
            oef.Text = "7 x 60"
            fac1.Text = "7"
        ElseIf lbTel1.Text = "51" Then
            oef.Text = "8 x 40"
            fac1.Text = "8"
        ElseIf lbTel1.Text = "61" Then
            oef.Text = "8 x 90"
            fac1.Text = "8"
        ElseIf lbTel1.Text = "71" Then
            oef.Text = "9 x 30"
            fac1.Text = "9"
        ElseIf lbTel1.Text = "81" Then
            oef.Text = "9 x 40"
            fac1.Text = "9"
        ElseIf lbTel1.Text = "91" Then
            oef.Text = "9 x 70"
            fac1.Text = "9"
        End If
        ' Series two fills fac2 with the single-digit factor, which pairs with the "?" placed on
        ' fac1 above; at 11, oef shows "40 x 6" and fac2 shows "6".
        If lbTel2.Text = "11" Then
            oef.Text = "40 x 6"
            fac2.Text = "6"
        ElseIf lbTel2.Text = "21" Then
            oef.Text = "50 x 5"
            fac2.Text = "5"
        ElseIf lbTel2.Text = "31" Then
            oef.Text = "50 x 7"
            fac2.Text = "7"
        ElseIf lbTel2.Text = "41" Then
            oef.Text = "60 x 6"
            fac2.Text = "6"
        ElseIf lbTel2.Text = "51" Then
            oef.Text = "60 x 8"
            fac2.Text = "8"
        ElseIf lbTel2.Text = "61" Then
            oef.Text = "70 x 8"
            fac2.Text = "8"
        ElseIf lbTel2.Text = "71" Then
            oef.Text = "80 x 8"
            fac2.Text = "8"
        ElseIf lbTel2.Text = "81" Then
            oef.Text = "90 x 6"
            fac2.Text = "6"
        ElseIf lbTel2.Text = "91" Then
            oef.Text = "90 x 8"
            fac2.Text = "8"
        End If
        ' Series three sets only oef and gives no factor; its texts match the oef0 texts one
        ' decade value later, e.g. "30 x 40" at 11 here and at 15 above.
        If lbTel3.Text = "11" Then
            oef.Text = "30 x 40"
        ElseIf lbTel3.Text = "21" Then
            oef.Text = "60 x 70"
        ElseIf lbTel3.Text = "31" Then
            oef.Text = "70 x 40"
        ElseIf lbTel3.Text = "41" Then
            oef.Text = "20 x 90"
        ElseIf lbTel3.Text = "51" Then
            oef.Text = "90 x 50"
        ElseIf lbTel3.Text = "61" Then
            oef.Text = "50 x 70"
        ElseIf lbTel3.Text = "71" Then
            oef.Text = "70 x 70"
        ElseIf lbTel3.Text = "81" Then
            oef.Text = "40 x 80"
        ElseIf lbTel3.Text = "91" Then
            oef.Text = "80 x 30"
        End If
        ' "101-" and "201-" start the second and third rounds of the combined series; the trailing
        ' hyphen keeps them apart from the plain "101" end value of the other counters. At these
        ' two values all ten list rows are emptied and their lbNa1 and lbNa2 labels hidden. This
        ' clearing must come before the chain below, which writes row one; otherwise the new row
        ' would be wiped at once.
        If lbTel4.Text = "101-" Or lbTel4.Text = "201-" Then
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
        End If
        ' Each step of 10 in lbTel4 writes one exercise into the next list row. 11 to 91 fill rows
        ' two to ten with series-one exercises. 101- to 191 fill all ten rows with series-three
        ' exercises, and 201- to 291 fill them with series-two exercises.
        If lbTel4.Text = "11" Then
            lb2a.Text = "4 x 70"
        ElseIf lbTel4.Text = "21" Then
            lb3a.Text = "9 x 40"
        ElseIf lbTel4.Text = "31" Then
            lb4a.Text = "3 x 60"
        ElseIf lbTel4.Text = "41" Then
            lb5a.Text = "8 x 40"
        ElseIf lbTel4.Text = "51" Then
            lb6a.Text = "8 x 90"
        ElseIf lbTel4.Text = "61" Then
            lb7a.Text = "5 x 40"
        ElseIf lbTel4.Text = "71" Then
            lb8a.Text = "9 x 30"
        ElseIf lbTel4.Text = "81" Then
            lb9a.Text = "7 x 60"
        ElseIf lbTel4.Text = "91" Then
            lb10a.Text = "9 x 70"
        ElseIf lbTel4.Text = "101-" Then
            lb1a.Text = "50 x 60"
        ElseIf lbTel4.Text = "111" Then
            lb2a.Text = "30 x 40"
        ElseIf lbTel4.Text = "121" Then
            lb3a.Text = "60 x 70"
        ElseIf lbTel4.Text = "131" Then
            lb4a.Text = "70 x 40"
        ElseIf lbTel4.Text = "141" Then
            lb5a.Text = "20 x 90"
        ElseIf lbTel4.Text = "151" Then
            lb6a.Text = "90 x 50"
        ElseIf lbTel4.Text = "161" Then
            lb7a.Text = "50 x 70"
        ElseIf lbTel4.Text = "171" Then
            lb8a.Text = "70 x 70"
        ElseIf lbTel4.Text = "181" Then
            lb9a.Text = "40 x 80"
        ElseIf lbTel4.Text = "191" Then
            lb10a.Text = "80 x 30"
        ElseIf lbTel4.Text = "201-" Then
            lb1a.Text = "50 x 7"
        ElseIf lbTel4.Text = "211" Then
            lb2a.Text = "70 x 8"
        ElseIf lbTel4.Text = "221" Then
            lb3a.Text = "90 x 6"
        ElseIf lbTel4.Text = "231" Then
            lb4a.Text = "60 x 8"
        ElseIf lbTel4.Text = "241" Then
            lb5a.Text = "80 x 8"
        ElseIf lbTel4.Text = "251" Then
            lb6a.Text = "30 x 7"
        ElseIf lbTel4.Text = "261" Then
            lb7a.Text = "40 x 6"
        ElseIf lbTel4.Text = "271" Then
            lb8a.Text = "50 x 5"
        ElseIf lbTel4.Text = "281" Then
            lb9a.Text = "60 x 6"
        ElseIf lbTel4.Text = "291" Then
            lb10a.Text = "90 x 8"
        End If

        ' The end value is 101 for the three single series and 301 for the combined one; reaching
        ' any of them swaps both exercise panels for the evaluation panel.
        If lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "101" Or lbTel4.Text = "301" Then
            evaluatiepanel.Visible = True
            Panel1.Visible = False
            Panel2.Visible = False
        End If
        ' op counts up from Totaal by one per mistake, as the closing messages below read it: op
        ' 62 with Totaal 60 is two faults. So op at Totaal plus five means five or more faults,
        ' which is marked "-" with its own sound. Any other finish, including one whose Totaal
        ' differs from the value its series is tested against, falls to the "+" branch.
        If (lbTel1.Text = "101" And Totaal = "60" And op >= "65") Or (lbTel2.Text = "101" And Totaal = "60" And op >= "65") _
        Or (lbTel3.Text = "101" And Totaal = "80" And op >= "85") Or (lbTel4.Text = "301" And Totaal = "100" And op >= "105") Then
            voldoende.Text = "-"
            ' Both outcomes set tempo and tijd to "0", and these are the values resultaat_invoegen
            ' receives below.
            tempo.Text = "0"
            tijd.Text = "0"
            ' Assigning audio.URL selects the sound for a failed run; the pass branch assigns a
            ' different file.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "101" Or lbTel4.Text = "301" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' Only one result is passed on per finish. lbTel1 is tested first, so if several counters
        ' hold their end value, only the earliest series in this order is recorded. The first
        ' argument names the series; the rest are the tbFam and tbNaam texts, Goed, Fout and the
        ' grading fields set just above.
        If lbTel1.Text = "101" Then
            resultaat_invoegen("1-OEFN ZOALS 7x30 EN 60x4 -- oefeningen zoals 4 x 60 oplossen in associatie met 4 x 6", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "101" Then
            resultaat_invoegen("2-OEFN ZOALS 7x30 EN 60x4 -- oefeningen zoals 30 x 7 oplossen in associatie met 3 x 7", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "101" Then
            resultaat_invoegen("3-OEFN ZOALS 7x30 EN 60x4 -- oefeningen zoals 30 x 70 oplossen in associatie met 3 x 7", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "301" Then
            resultaat_invoegen("4-OEFN ZOALS 7x30 EN 60x4 -- bij oefeningen zoals 4x60, 30x7 en 30x70 de uitkomsten invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If

        ' The closing message grades op minus Totaal: 0 or 1 faults show picBlij, 2 to 4 show
        ' picFier, and 5 or more show picSip. lbEv3 points to the next menu number (1 to 2, 2 to
        ' 3, 3 to 4; after 4 the learner may stop), or back to the same number after too many
        ' faults.
        If lbTel1.Text = "101" And Totaal = "60" And op = "60" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "60" And op >= "65" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "101" And Totaal = "60" And op = "60" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "60" And op >= "65" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "101" And Totaal = "80" And op = "80" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "80" And op = "81" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "80" And op = "82" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "80" And op = "83" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "80" And op = "84" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "80" And op >= "85" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "301" And Totaal = "100" And op = "100" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "301" And Totaal = "100" And op = "101" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "301" And Totaal = "100" And op = "102" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "301" And Totaal = "100" And op = "103" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "301" And Totaal = "100" And op = "104" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "301" And Totaal = "100" And op >= "105" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If
    End Sub
End Class
