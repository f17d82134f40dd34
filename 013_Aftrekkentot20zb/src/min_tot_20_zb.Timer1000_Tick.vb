' Moves a subtraction drill to its next step when a one-shot timer fires, and closes out a series
' once its counter reaches its end value. The handler first clears whichever green check mark is
' showing along with its answer fields. It then picks the next exercise text for series 6 or 7
' from the counter labels lbTel6 and lbTel7, and checks all seven counters (lbTel1 to lbTel7) for
' their end values. At the end of a series it grades the run from Totaal and op, sets the tempo
' for series 7, passes the result to resultaat_invoegen and shows a picture and a message. The
' counters, Totaal, op, Goed, Fout and Chrono are shared state that this handler only reads.
Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once each time Timer1000 is enabled, because its first step switches the timer off
    ''' again; the next tick comes only after Enabled is set back to True. The sections below run in
    ''' a fixed order: reset, next exercise, end detection, grading, tempo, storing, feedback. Each
    ''' later section relies on the texts set by the earlier ones.
    ''' </summary>
    Private Sub Timer1000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1000.Tick
        ' Switching the timer off before any other work keeps the reset and grading below from
        ' running a second time on the same answer.
        Timer1000.Enabled = False


        ' lbTel6.Text is compared numerically with 0, so any counter text other than zero means
        ' series 6 is in progress. A visible goed3c in that series asks the learner to fill in the
        ' question mark that is placed in aftrektal1b further down.
        If goed3c.Visible And lbTel6.Text <> 0 Then
            info1.Text = "Vul in bij het vraagteken."
            KlikX.Visible = False
        ElseIf goed1c.Visible And lbTel6.Text <> 0 Or goed2c.Visible And lbTel6.Text <> 0 Or goed1c.Visible And lbTel7.Text <> 0 Or goed2c.Visible And lbTel7.Text <> 0 Then
            info1.Text = "Vul het volgende cijfer in."
        End If

        ' Only the first visible check mark in the order goed1c, goed2c, goed3c is cleared on one
        ' tick. Each branch hides its matching raad panel and shows info1 again, so the hint text
        ' set just above becomes visible.
        If goed1c.Visible = True Then
            goed1c.Visible = False
            raad1a.Visible = False
            KlikX.Visible = False
            raad0.Text = ""
            info1.Visible = True
        ElseIf goed2c.Visible = True Then
            goed2c.Visible = False
            raad2a.Visible = False
            KlikX.Visible = False
            raad0.Text = ""
            verschil1c.Text = ""
            verschil2c.Text = ""
            info1.Visible = True
        ElseIf goed3c.Visible = True Then
            goed3c.Visible = False
            raad3a.Visible = False
            info1.Visible = True
            aftrektal1b.Text = "?"
            aftrektalT2b.Text = ""
            aftrektalE2b.Text = ""
            aftrekker1b.Text = ""
            aftrekkerT2b.Text = ""
            aftrekkerE2b.Text = ""
            verschil1b.Text = ""
            verschilT2b.Text = ""
            verschilE2b.Text = ""
        End If
        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        'Voorstelling van de aftrekkingen op het uitwerkblad.
        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        If lbTel6.Text = "11" Then
            oef0.Text = "14 - 2"
        ElseIf lbTel6.Text = "21" Then
            oef0.Text = "17 - 15"
        ElseIf lbTel6.Text = "31" Then
            oef0.Text = "13 - 12"
        ElseIf lbTel6.Text = "41" Then
            oef0.Text = "15 - 3"
        ElseIf lbTel6.Text = "51" Then
            oef0.Text = "18 - 5"
        ElseIf lbTel6.Text = "61" Then
            oef0.Text = "15 - 13"
        ElseIf lbTel6.Text = "71" Then
            oef0.Text = "18 - 15"
        ElseIf lbTel6.Text = "81" Then
            oef0.Text = "14 - 3"
        ElseIf lbTel6.Text = "91" Then
            oef0.Text = "15 - 14"
        ElseIf lbTel6.Text = "101" Then
            oef0.Text = "17 - 13"
        ElseIf lbTel6.Text = "111" Then
            oef0.Text = "18 - 16"
        ElseIf lbTel6.Text = "121" Then
            oef0.Text = "18 - 6"
        ElseIf lbTel6.Text = "131" Then
            oef0.Text = "17 - 3"
        ElseIf lbTel6.Text = "141" Then
            oef0.Text = "19 - 6"
        ElseIf lbTel6.Text = "151" Then
            oef0.Text = "19 - 16"
        ElseIf lbTel6.Text = "161" Then
            oef0.Text = "16 - 12"
        ElseIf lbTel6.Text = "171" Then
            oef0.Text = "18 - 17"
        ElseIf lbTel6.Text = "181" Then
            oef0.Text = "18 - 7"
        ElseIf lbTel6.Text = "191" Then
            oef0.Text = "15 - 2"
        ElseIf lbTel6.Text = "201" Then
            oef0.Text = "15 - 12"
        ElseIf lbTel6.Text = "211" Then
            oef0.Text = "19 - 17"
        ElseIf lbTel6.Text = "221" Then
            oef0.Text = "19 - 7"
        ElseIf lbTel6.Text = "231" Then
            oef0.Text = "17 - 2"
        ElseIf lbTel6.Text = "241" Then
            oef0.Text = "15 - 11"
        ElseIf lbTel6.Text = "251" Then
            oef0.Text = "19 - 16"
        ElseIf lbTel6.Text = "261" Then
            oef0.Text = "19 - 13"
        ElseIf lbTel6.Text = "271" Then
            oef0.Text = "19 - 6"
        ElseIf lbTel6.Text = "281" Then
            oef0.Text = "19 - 3"
        ElseIf lbTel6.Text = "291" Then
            oef0.Text = "17 - 4"
        ElseIf lbTel6.Text = "301" Then
            oef0.Text = "17 - 14"
        ElseIf lbTel6.Text = "311" Then
            oef0.Text = "16 - 13"
        ElseIf lbTel6.Text = "321" Then
            oef0.Text = "16 - 3"
        ElseIf lbTel6.Text = "331" Then
            oef0.Text = "18 - 3"
        ElseIf lbTel6.Text = "341" Then
            oef0.Text = "18 - 14"
        ElseIf lbTel6.Text = "351" Then
            oef0.Text = "19 - 12"
        ElseIf lbTel6.Text = "361" Then
            oef0.Text = "16 - 4"
        ElseIf lbTel6.Text = "371" Then
            oef0.Text = "16 - 15"
        ElseIf lbTel6.Text = "381" Then
            oef0.Text = "19 - 5"
        ElseIf lbTel6.Text = "391" Then
            oef0.Text = "19 - 14"
        ElseIf lbTel6.Text = "401" Then
            ' "401" is also the value that the end check below treats as the last step of series
            ' 6, so the sheet is blanked just as the evaluation panel appears.
            oef0.Text = ""
        End If

        ' In series 7 the counter moves by one, from "2" to "40". Each step needs the v label with
        ' index one lower to hold a given text before the next exercise appears. From step 3 on,
        ' that text is the difference of the exercise shown one step earlier. For example, at "4"
        ' v3 must read "2", which is 17 - 15 from step 3. The list runs in the same order as the
        ' series 6 list.
        If lbTel7.Text = "2" And v1.Text = "12" Then
            ' Even steps write into oefx and show it while oef0 is hidden. Odd steps do the
            ' reverse, so the two labels alternate and the one just answered is hidden.
            oefx.Text = "14 - 2"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "3" And v2.Text = "12" Then
            oef0.Text = "17 - 15"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "4" And v3.Text = "2" Then
            oefx.Text = "13 - 12"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "5" And v4.Text = "1" Then
            oef0.Text = "15 - 3"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "6" And v5.Text = "12" Then
            oefx.Text = "18 - 5"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "7" And v6.Text = "13" Then
            oef0.Text = "15 - 13"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "8" And v7.Text = "2" Then
            oefx.Text = "18 - 15"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "9" And v8.Text = "3" Then
            oef0.Text = "14 - 3"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "10" And v9.Text = "11" Then
            oefx.Text = "15 - 14"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "11" And v10.Text = "1" Then
            oef0.Text = "17 - 13"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "12" And v11.Text = "4" Then
            oefx.Text = "18 - 16"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "13" And v12.Text = "2" Then
            oef0.Text = "18 - 6"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "14" And v13.Text = "12" Then
            oefx.Text = "17 - 3"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "15" And v14.Text = "14" Then
            oef0.Text = "19 - 6"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "16" And v15.Text = "13" Then
            oefx.Text = "19 - 16"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "17" And v16.Text = "3" Then
            oef0.Text = "16 - 12"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "18" And v17.Text = "4" Then
            oefx.Text = "18 - 17"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "19" And v18.Text = "1" Then
            oef0.Text = "18 - 7"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "20" And v19.Text = "11" Then
            oefx.Text = "15 - 2"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "21" And v20.Text = "13" Then
            oef0.Text = "15 - 12"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "22" And v21.Text = "3" Then
            oefx.Text = "19 - 17"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "23" And v22.Text = "2" Then
            oef0.Text = "19 - 7"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "24" And v23.Text = "12" Then
            oefx.Text = "17 - 2"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "25" And v24.Text = "15" Then
            oef0.Text = "15 - 11"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "26" And v25.Text = "4" Then
            oefx.Text = "19 - 16"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "27" And v26.Text = "3" Then
            oef0.Text = "19 - 13"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "28" And v27.Text = "6" Then
            oefx.Text = "19 - 6"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "29" And v28.Text = "13" Then
            oef0.Text = "19 - 3"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "30" And v29.Text = "16" Then
            oefx.Text = "17 - 4"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "31" And v30.Text = "13" Then
            oef0.Text = "17 - 14"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "32" And v31.Text = "3" Then
            oefx.Text = "16 - 13"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "33" And v32.Text = "3" Then
            oef0.Text = "16 - 3"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "34" And v33.Text = "13" Then
            oefx.Text = "18 - 3"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "35" And v34.Text = "15" Then
            oef0.Text = "18 - 14"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "36" And v35.Text = "4" Then
            oefx.Text = "19 - 12"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "37" And v36.Text = "7" Then
            oef0.Text = "16 - 4"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "38" And v37.Text = "12" Then
            oefx.Text = "16 - 15"
            oef0.Visible = False
            oefx.Visible = True
        ElseIf lbTel7.Text = "39" And v38.Text = "1" Then
            oef0.Text = "19 - 5"
            oefx.Visible = False
            oef0.Visible = True
        ElseIf lbTel7.Text = "40" And v39.Text = "14" Then
            oefx.Text = "19 - 14"
            oef0.Visible = False
            oefx.Visible = True
        End If


        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        'Verdergaan met de volgende oefeningen.
        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        If lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "101" Or lbTel4.Text = "51" Or lbTel5.Text = "51" Or lbTel6.Text = "401" Then
            Streep1.Visible = False
            Streep2.Visible = False
            btOef.Visible = False
            Panel03.Visible = False
            evaluatiepanel.Visible = True
            evaluatiepanel1a.Visible = False
        ElseIf lbTel7.Text = "42" Then
            btOef.Visible = False
            Panel03.Visible = False
            evaluatiepanel.Visible = True
            evaluatiepanel1a.Visible = True
        End If

        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        'Voldoende fout of veel fouten.
        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        If lbTel1.Text = "101" And Totaal = "50" And op >= "54" Or lbTel2.Text = "101" And Totaal = "60" And op >= "64" Or lbTel3.Text = "101" And Totaal = "55" And op >= "59" Or lbTel4.Text = "51" And Totaal = "55" And op >= "59" Or lbTel5.Text = "51" And Totaal = "45" And op >= "49" Or lbTel6.Text = "401" And Totaal = "80" And op >= "84" Or lbTel7.Text = "42" And Totaal = "40" And op >= "44" Then
            ' Both outcomes put "0" in tempo and tijd. For series 7 the tempo section below then
            ' replaces tempo, so the "0" is stored only for series 1 to 6.
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            evaluatiepanel.Visible = True
            ' A different sound file is assigned to audio for each outcome: one for too many
            ' mistakes and one for a pass.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "101" Or lbTel4.Text = "51" Or lbTel5.Text = "51" Or lbTel6.Text = "401" Or lbTel7.Text = "42" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        'Tempo opnemen.
        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        If lbTel7.Text = "42" And Val(lbTijd1.Text) > 300 Then
            ' Only series 7 is timed. A value above 300 gives "-" and 300 or below gives "+".
            tempo.Text = "-"
            ' Chrono replaces the label text and is what gets stored for series 7.
            lbTijd1.Text = CStr(Chrono)
        ElseIf lbTel7.Text = "42" And Val(lbTijd1.Text) <= 300 Then
            ' Val returns 0 for empty or non-numeric text, so a blank lbTijd1 falls into this
            ' branch and gives "+".
            tempo.Text = "+"
            lbTijd1.Text = CStr(Chrono)
        End If

        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        'Resultaat doorgeven.
        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        If lbTel1.Text = "101" Then
            Call resultaat_invoegen("1-AFTREKKEN TOT 20 ZB -- type 18 - 3 met getalbeelden", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text) 'oef 1
        ElseIf lbTel2.Text = "101" Then
            Call resultaat_invoegen("2-AFTREKKEN TOT 20 ZB -- type 18 - 13 met getalbeelden", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text) 'oef 2
        ElseIf lbTel3.Text = "101" Then
            Call resultaat_invoegen("3-AFTREKKEN TOT 20 ZB -- types 18-3=15 en 18-15=3 -- aftrekker en verschil omwisselen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text) 'oef 3
        ElseIf lbTel4.Text = "51" Then
            Call resultaat_invoegen("4-AFTREKKEN TOT 20 ZB -- type 18 - 3 met splitskaarten", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text) 'oef 4
        ElseIf lbTel5.Text = "51" Then
            Call resultaat_invoegen("5-AFTREKKEN TOT 20 ZB -- types 18 - 13 zonder splitskaarten", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text) 'oef 5
        ElseIf lbTel6.Text = "401" Then
            ' The series 6 row uses the same fields as series 1 to 5. tijd.Text is always "0"
            ' here, because the grading section set it just before.
            Call resultaat_invoegen("6-AFTREKKEN TOT 20 ZB -- types 18 - 3 en 18 - 13 met reeksen en met met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text) 'oef 6
        ElseIf lbTel7.Text = "42" Then
            ' Series 7 stores lbTijd1.Text, the Chrono value, where the others store
            ' tijd.Text.
            Call resultaat_invoegen("7-AFTREKKEN TOT 20 ZB -- types 18 - 3 en 18 - 13 met reeksen en met tijdopname", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, lbTijd1.Text, tempo.Text)
        End If

        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        'Verder of pauze
        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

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
        ElseIf lbTel1.Text = "101" And Totaal = "50" And op >= "54" Then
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
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "60" And op >= "64" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "101" And Totaal = "55" And op = "55" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "55" And op = "56" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "55" And op = "57" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "55" And op = "58" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "55" And op >= "59" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "51" And Totaal = "55" And op = "55" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "51" And Totaal = "55" And op = "56" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "51" And Totaal = "55" And op = "57" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "51" And Totaal = "55" And op = "58" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "51" And Totaal = "55" And op >= "59" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        ElseIf lbTel5.Text = "51" And Totaal = "45" And op = "45" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "51" And Totaal = "45" And op = "46" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "51" And Totaal = "45" And op = "47" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "51" And Totaal = "45" And op = "48" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "51" And Totaal = "45" And op >= "49" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        ElseIf lbTel6.Text = "401" And Totaal = "80" And op = "80" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "401" And Totaal = "80" And op = "81" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "401" And Totaal = "80" And op = "82" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "401" And Totaal = "80" And op = "83" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "401" And Totaal = "80" And op >= "84" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."

        ElseIf lbTel7.Text = "42" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            Ev1.Text = "Alles   juist ! Bravo,"
        ElseIf lbTel7.Text = "42" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            Ev1.Text = "Maar één fout ! Flink zo,"
        ElseIf lbTel7.Text = "42" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            Ev1.Text = "Twee fouten ! Toch goed gewerkt,"
        ElseIf lbTel7.Text = "42" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            Ev1.Text = "Drie   fouten ! Toch goed gewerkt,"
        ElseIf lbTel7.Text = "42" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True
            Ev1.Text = "Te veel fouten ! Goed nadenken,"
        End If

    End Sub

End Class
