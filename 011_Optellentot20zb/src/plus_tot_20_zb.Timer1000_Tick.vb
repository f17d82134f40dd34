' Advances an addition-to-twenty drill by one step after an answer and, once a mode's counter
' reaches its end value, shows the evaluation and records the result. A self-disabling timer
' drives the single handler. The handler reads shared form state: the step markers goed1c, goed2c,
' goed3c and goed1x, the progress counters lbTel1 to lbTel6, and the totals Totaal and op. On each
' tick it sets the hint text, hides the marker that was showing along with the controls of its
' step, and loads the next exercise text for modes 5 and 6. If a counter has reached its final
' value, it then shows the evaluation panel, sets the pass mark and tempo, hands the result to
' resultaat_invoegen and writes the feedback message. The blocks run in that order, so the verdict
' and tempo set earlier in the tick are the values that get recorded.
Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each tick runs every block below in turn, and a block whose condition does not match leaves
    ''' its controls untouched. So on a tick before any counter finishes, only the hint, the marker
    ''' and the next exercise change.
    ''' </summary>
    Private Sub Timer1000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1000.Tick
        ' Switching the timer off first makes it a one-shot delay: each time it is enabled, this
        ' body runs once and the timer then stays off until it is enabled again.
        Timer1000.Enabled = False


        ' The counters are compared with the number 0, so their Text is converted to a number
        ' first. A goed3c step, or a goed2c step while lbTel6 is running, gets the "fill in at the
        ' question mark" hint. This test comes first, so goed2c with both counters nonzero still
        ' gets this hint.
        If (goed3c.Visible = True And lbTel5.Text <> 0) Or (goed2c.Visible = True And lbTel6.Text <> 0) Then
            info1.Text = "Vul in bij het vraagteken."
        ElseIf (goed1c.Visible = True And lbTel5.Text <> 0) Or (goed2c.Visible = True And lbTel5.Text <> 0) Or (goed1c.Visible = True And lbTel6.Text <> 0) Then
            info1.Text = "Vul het volgende cijfer in."
        End If

        ' Only the first visible marker in the order goed1c, goed2c, goed3c, goed1x is hidden on
        ' this tick, together with the controls of its step; any others stay as they are. The
        ' first three branches also hide KlikX and show info1 again.
        If goed1c.Visible = True Then
            goed1c.Visible = False
            raad1.Visible = False
            raad1a.Visible = False
            KlikX.Visible = False
            raad0.Text = ""
            info1.Visible = True
        ElseIf goed2c.Visible = True Then
            goed2c.Visible = False
            raad3.Visible = False
            raad2a.Visible = False
            KlikX.Visible = False
            raad0.Text = ""
            somT3b1.Text = "?"
            somE3b1.Text = ""
            info1.Visible = True
        ElseIf goed3c.Visible = True Then
            goed3c.Visible = False
            KlikX.Visible = False
            raad3a.Visible = False
            info1.Visible = True
            term3a1.Text = "?"
            termT3a1.Text = ""
            termE3a1.Text = ""
            term3a2.Text = ""
            termT3a2.Text = ""
            termE3a2.Text = ""
            som3a1.Text = ""
            somT3a1.Text = ""
            somE3a1.Text = ""
        ElseIf goed1x.Visible = True Then
            goed1x.Visible = False
        End If

        ' The mode 5 values listed run 11, 21, 31 … 391, so the value 10·n + 1 selects exercise n.
        ' For example, "51" gives the fifth exercise, "11 + 3". The match is on the exact text, so
        ' any other value, such as "15", leaves oef3a1 as it was.
        If lbTel5.Text = "11" Then
            oef3a1.Text = "13 + 4"
        ElseIf lbTel5.Text = "21" Then
            oef3a1.Text = "16 + 2"
        ElseIf lbTel5.Text = "31" Then
            oef3a1.Text = "2 + 16"
        ElseIf lbTel5.Text = "41" Then
            oef3a1.Text = "4 + 13"
        ElseIf lbTel5.Text = "51" Then
            oef3a1.Text = "11 + 3"
        ElseIf lbTel5.Text = "61" Then
            oef3a1.Text = "5 + 11"
        ElseIf lbTel5.Text = "71" Then
            oef3a1.Text = "3 + 13"
        ElseIf lbTel5.Text = "81" Then
            oef3a1.Text = "14 + 4"
        ElseIf lbTel5.Text = "91" Then
            oef3a1.Text = "15 + 1"
        ElseIf lbTel5.Text = "101" Then
            oef3a1.Text = "4 + 11"
        ElseIf lbTel5.Text = "111" Then
            oef3a1.Text = "3 + 14"
        ElseIf lbTel5.Text = "121" Then
            oef3a1.Text = "13 + 2"
        ElseIf lbTel5.Text = "131" Then
            oef3a1.Text = "12 + 3"
        ElseIf lbTel5.Text = "141" Then
            oef3a1.Text = "2 + 13"
        ElseIf lbTel5.Text = "151" Then
            oef3a1.Text = "5 + 14"
        ElseIf lbTel5.Text = "161" Then
            oef3a1.Text = "12 + 6"
        ElseIf lbTel5.Text = "171" Then
            oef3a1.Text = "11 + 7"
        ElseIf lbTel5.Text = "181" Then
            oef3a1.Text = "2 + 11"
        ElseIf lbTel5.Text = "191" Then
            oef3a1.Text = "6 + 13"
        ElseIf lbTel5.Text = "201" Then
            oef3a1.Text = "12 + 2"
        ElseIf lbTel5.Text = "211" Then
            oef3a1.Text = "15 + 4"
        ElseIf lbTel5.Text = "221" Then
            oef3a1.Text = "4 + 15"
        ElseIf lbTel5.Text = "231" Then
            oef3a1.Text = "2 + 17"
        ElseIf lbTel5.Text = "241" Then
            oef3a1.Text = "2 + 14"
        ElseIf lbTel5.Text = "251" Then
            oef3a1.Text = "14 + 2"
        ElseIf lbTel5.Text = "261" Then
            oef3a1.Text = "12 + 5"
        ElseIf lbTel5.Text = "271" Then
            oef3a1.Text = "15 + 3"
        ElseIf lbTel5.Text = "281" Then
            oef3a1.Text = "2 + 15"
        ElseIf lbTel5.Text = "291" Then
            oef3a1.Text = "8 + 11"
        ElseIf lbTel5.Text = "301" Then
            oef3a1.Text = "4 + 12"
        ElseIf lbTel5.Text = "311" Then
            oef3a1.Text = "12 + 7"
        ElseIf lbTel5.Text = "321" Then
            oef3a1.Text = "13 + 2"
        ElseIf lbTel5.Text = "331" Then
            oef3a1.Text = "16 + 3"
        ElseIf lbTel5.Text = "341" Then
            oef3a1.Text = "2 + 13"
        ElseIf lbTel5.Text = "351" Then
            oef3a1.Text = "18 + 1"
        ElseIf lbTel5.Text = "361" Then
            oef3a1.Text = "13 + 5"
        ElseIf lbTel5.Text = "371" Then
            oef3a1.Text = "3 + 15"
        ElseIf lbTel5.Text = "381" Then
            oef3a1.Text = "7 + 12"
        ElseIf lbTel5.Text = "391" Then
            oef3a1.Text = "12 + 4"
        ElseIf lbTel5.Text = "401" Then
            ' "401" is the end value tested further down; the exercise text is emptied because no
            ' exercise follows it.
            oef3a1.Text = ""
        End If

        ' Mode 6 writes its exercises into two labels in turn. Even counter values fill and show
        ' oef3b1 and hide oef3a1; odd values do the reverse. Each step also needs the paired v
        ' label to hold the listed text, and if either part fails, neither label changes. For
        ' example, lbTel6 "2" with v1 "17" shows "13 + 4" in oef3b1. The exercise list is the same
        ' as in mode 5, starting one counter value later.
        If lbTel6.Text = "2" And v1.Text = "17" Then
            oef3b1.Text = "13 + 4" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "3" And v2.Text = "17" Then
            oef3a1.Text = "16 + 2" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "4" And v3.Text = "18" Then
            oef3b1.Text = "2 + 16" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "5" And v4.Text = "18" Then
            oef3a1.Text = "4 + 13" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "6" And v5.Text = "17" Then
            oef3b1.Text = "11 + 3" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "7" And v6.Text = "14" Then
            oef3a1.Text = "5 + 11" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "8" And v7.Text = "16" Then
            oef3b1.Text = "3 + 13" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "9" And v8.Text = "16" Then
            oef3a1.Text = "14 + 4" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "10" And v9.Text = "18" Then
            oef3b1.Text = "15 + 1" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "11" And v10.Text = "16" Then
            oef3a1.Text = "4 + 11" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "12" And v11.Text = "15" Then
            oef3b1.Text = "3 + 14" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "13" And v12.Text = "17" Then
            oef3a1.Text = "13 + 2" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "14" And v13.Text = "15" Then
            oef3b1.Text = "12 + 3" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "15" And v14.Text = "15" Then
            oef3a1.Text = "2 + 13" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "16" And v15.Text = "15" Then
            oef3b1.Text = "5 + 14" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "17" And v16.Text = "19" Then
            oef3a1.Text = "12 + 6" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "18" And v17.Text = "18" Then
            oef3b1.Text = "11 + 7" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "19" And v18.Text = "18" Then
            oef3a1.Text = "2 + 11" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "20" And v19.Text = "13" Then
            oef3b1.Text = "6 + 13" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "21" And v20.Text = "19" Then
            oef3a1.Text = "12 + 2" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "22" And v21.Text = "14" Then
            oef3b1.Text = "15 + 4" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "23" And v22.Text = "19" Then
            oef3a1.Text = "4 + 15" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "24" And v23.Text = "19" Then
            oef3b1.Text = "2 + 17" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "25" And v24.Text = "19" Then
            oef3a1.Text = "2 + 14" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "26" And v25.Text = "16" Then
            oef3b1.Text = "14 + 2" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "27" And v26.Text = "16" Then
            oef3a1.Text = "12 + 5" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "28" And v27.Text = "17" Then
            oef3b1.Text = "15 + 3" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "29" And v28.Text = "18" Then
            oef3a1.Text = "2 + 15" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "30" And v29.Text = "17" Then
            oef3b1.Text = "8 + 11" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "31" And v30.Text = "19" Then
            oef3a1.Text = "4 + 12" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "32" And v31.Text = "16" Then
            oef3b1.Text = "12 + 7" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "33" And v32.Text = "19" Then
            oef3a1.Text = "13 + 2" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "34" And v33.Text = "15" Then
            oef3b1.Text = "16 + 3" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "35" And v34.Text = "19" Then
            oef3a1.Text = "2 + 13" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "36" And v35.Text = "15" Then
            oef3b1.Text = "18 + 1" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "37" And v36.Text = "19" Then
            oef3a1.Text = "13 + 5" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "38" And v37.Text = "18" Then
            oef3b1.Text = "3 + 15" : oef3a1.Visible = False : oef3b1.Visible = True
        ElseIf lbTel6.Text = "39" And v38.Text = "18" Then
            oef3a1.Text = "7 + 12" : oef3b1.Visible = False : oef3a1.Visible = True
        ElseIf lbTel6.Text = "40" And v39.Text = "19" Then
            ' "40" loads the last exercise. At "41" no branch matches, so both labels keep what
            ' they showed.
            oef3b1.Text = "12 + 4" : oef3a1.Visible = False : oef3b1.Visible = True
        End If


        ' End of modes 1 to 5: counters 1 and 2 finish at "101", 3 and 4 at "51", and 5 at "401".
        ' Streep1, Streep2, btOef and Panel03 are hidden and the evaluation panel is shown, with
        ' evaluatiepanel1a kept hidden.
        If lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "51" Or lbTel4.Text = "51" Or lbTel5.Text = "401" Then
            Streep1.Visible = False
            Streep2.Visible = False
            btOef.Visible = False
            evaluatiepanel.Visible = True
            evaluatiepanel1a.Visible = False
            Panel03.Visible = False

        ElseIf lbTel6.Text = "42" Then
            btOef.Visible = False
            evaluatiepanel.Visible = True
            evaluatiepanel1a.Visible = True
            Panel03.Visible = False
        End If


        ' Fail verdict. op minus Totaal is the fault count: the messages below treat op = Totaal
        ' as all correct and Totaal + 1 as one fault. Each mode fails at Totaal + 4, giving the
        ' pairs 50/54, 55/59, 80/84 and 40/44. For example, mode 3 with Totaal "55" and op "60"
        ' has five faults and gets voldoende "-" and the logoff sound.
        If (lbTel1.Text = "101" And Totaal = "50" And op >= "54") Or (lbTel2.Text = "101" And Totaal = "50" And op >= "54") Or (lbTel3.Text = "51" And Totaal = "55" And op >= "59") Or (lbTel4.Text = "51" And Totaal = "55" And op >= "59") Or (lbTel5.Text = "401" And Totaal = "80" And op >= "84") Or (lbTel6.Text = "42" And Totaal = "40" And op >= "44") Then
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\logoff.wav")

        ElseIf lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "51" Or lbTel4.Text = "51" Or lbTel5.Text = "401" Or lbTel6.Text = "42" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\Clap.wav")
        End If


        ' Mode 6 grades speed from the leading number in lbTijd1, read by Val; text with no
        ' leading number reads as 0. Above 300 gives "-" and below 300 gives "+", and in both
        ' cases lbTijd1 is then replaced by Chrono. At exactly 300 neither branch runs, so tempo
        ' stays "0" and lbTijd1 keeps its old text, which is what gets recorded below.
        If lbTel6.Text = "42" And Val(lbTijd1.Text) > 300 Then
            tempo.Text = "-"
            lbTijd1.Text = Chrono
        ElseIf lbTel6.Text = "42" And Val(lbTijd1.Text) < 300 Then
            tempo.Text = "+"
            lbTijd1.Text = Chrono
        End If


        ' Only one result is passed per tick, chosen in counter order 1 to 6. Each call carries a
        ' mode description plus tbFam, tbNaam, Goed, Fout and the voldoende, tijd and tempo values
        ' set above, so this block must stay after the verdict and timing blocks.
        If lbTel1.Text = "101" Then
            resultaat_invoegen("1-OPTELLEN TOT 20 ZB -- type 15 + 3 met getalbeelden", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "101" Then
            resultaat_invoegen("2-OPTELLEN TOT 20 ZB -- type 3 + 15 met getalbeelden", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "51" Then
            resultaat_invoegen("3-OPTELLEN TOT 20 ZB -- type 15 + 3 met splitskaarten", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "51" Then
            resultaat_invoegen("4-OPTELLEN TOT 20 ZB -- type 3 + 15 met splitskaarten", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "401" Then
            resultaat_invoegen("5-OPTELLEN TOT 20 ZB -- types 15 + 3 en 3 + 15 met reeksen en met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "42" Then
            ' Mode 6 stores lbTijd1, which was just replaced by Chrono, instead of
            ' tijd, which is "0".
            resultaat_invoegen("6-OPTELLEN TOT 20 ZB -- types 15 + 3 en 3 + 15 met reeksen en met tijdopname", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, lbTijd1.Text, tempo.Text)
        End If


        ' Feedback by fault count op − Totaal, with the same scheme for modes 1 to 5: 0 or 1 fault
        ' shows picBlij, 2 or 3 show picFier, and 4 or more show picSip. lbEv1 gets the praise or
        ' warning and lbEv3 the next menu choice: a passed mode n points to number n + 1 and a
        ' failed one back to n. For example, mode 1 with op "52" shows picFier, "Twee fouten !
        ' Toch goed gewerkt," and menu number 2.
        If lbTel1.Text = "101" And Totaal = "50" And op = "50" Then
            picBlij.Visible = True 'OPTELLEN TOT 20 zb type 15 + 3
            lbEv1.Text = "Alles" & "   " & "juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "50" And op = "51" Then
            picBlij.Visible = True 'OPTELLEN TOT 20 zb type 15 + 3
            lbEv1.Text = "Maar één" & " " & "fout" & " " & "!" & " " & "Flink zo,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "50" And op = "52" Then
            picFier.Visible = True 'OPTELLEN TOT 20 zb type 15 + 3
            lbEv1.Text = "Twee" & " " & "fouten" & " " & "!" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "50" And op = "53" Then
            picFier.Visible = True 'OPTELLEN TOT 20 zb type 15 + 3
            lbEv1.Text = "Drie" & "   " & "fouten" & " " & "!" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "50" And op >= "54" Then
            picSip.Visible = True 'OPTELLEN TOT 20 zb type 15 + 3
            lbEv1.Text = "Te" & " " & "veel" & " " & "fouten" & " " & "!" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & " " & "opnieuw" & "  " & "nummer 1."
        ElseIf lbTel2.Text = "101" And Totaal = "50" And op = "50" Then
            picBlij.Visible = True 'OPTELLEN TOT 20 zb type 3 + 15
            lbEv1.Text = "Alles" & "   " & "juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "50" And op = "51" Then
            picBlij.Visible = True 'OPTELLEN TOT 20 zb type 3 + 15
            lbEv1.Text = "Maar één" & " " & "fout" & " " & "!" & " " & "Flink zo,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "50" And op = "52" Then
            picFier.Visible = True 'OPTELLEN TOT 20 zb type 3 + 15
            lbEv1.Text = "Twee" & " " & "fouten" & " " & "!" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "50" And op = "53" Then
            picFier.Visible = True 'OPTELLEN TOT 20 zb type 3 + 15
            lbEv1.Text = "Drie" & "   " & "fouten" & " " & "!" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "50" And op >= "54" Then
            picSip.Visible = True 'OPTELLEN TOT 20 zb type 3 + 15
            lbEv1.Text = "Te" & " " & "veel" & " " & "fouten" & " " & "!" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & " " & "opnieuw" & "  " & "nummer 2."
        ElseIf lbTel3.Text = "51" And Totaal = "55" And op = "55" Then
            picBlij.Visible = True 'OPTELLEN TOT 20 zb type 15 + 3 met splitskaarten
            lbEv1.Text = "Alles" & "   " & "juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "55" And op = "56" Then
            picBlij.Visible = True 'OPTELLEN TOT 20 zb type 15 + 3 met splitskaarten
            lbEv1.Text = "Maar één" & " " & "fout" & " " & "!" & " " & "Flink zo,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "55" And op = "57" Then
            picFier.Visible = True 'OPTELLEN TOT 20 zb type 15 + 3 met splitskaarten
            lbEv1.Text = "Twee" & " " & "fouten" & " " & "!" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "55" And op = "58" Then
            picFier.Visible = True 'OPTELLEN TOT 20 zb type 15 + 3 met splitskaarten
            lbEv1.Text = "Drie" & "   " & "fouten" & " " & "!" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "55" And op >= "59" Then
            picSip.Visible = True 'OPTELLEN TOT 20 zb type 15 + 3 met splitskaarten
            lbEv1.Text = "Te" & " " & "veel" & " " & "fouten" & " " & "!" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & " " & "opnieuw" & "  " & "nummer 3."
        ElseIf lbTel4.Text = "51" And Totaal = "55" And op = "55" Then
            picBlij.Visible = True 'OPTELLEN TOT 20 zb type 3 + 15 met splitskaarten
            lbEv1.Text = "Alles" & "   " & "juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 5."
        ElseIf lbTel4.Text = "51" And Totaal = "55" And op = "56" Then
            picBlij.Visible = True 'OPTELLEN TOT 20 zb type 3 + 15 met splitskaarten
            lbEv1.Text = "Maar één" & " " & "fout" & " " & "!" & " " & "Flink zo,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 5."
        ElseIf lbTel4.Text = "51" And Totaal = "55" And op = "57" Then
            picFier.Visible = True 'OPTELLEN TOT 20 zb type 3 + 15 met splitskaarten
            lbEv1.Text = "Twee" & " " & "fouten" & " " & "!" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 5."
        ElseIf lbTel4.Text = "51" And Totaal = "55" And op = "58" Then
            picFier.Visible = True 'OPTELLEN TOT 20 zb type 3 + 15 met splitskaarten
            lbEv1.Text = "Drie" & "   " & "fouten" & " " & "!" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 5."
        ElseIf lbTel4.Text = "51" And Totaal = "55" And op >= "59" Then
            picSip.Visible = True 'OPTELLEN TOT 20 zb type 3 + 15 met splitskaarten
            lbEv1.Text = "Te" & " " & "veel" & " " & "fouten" & " " & "!" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & " " & "opnieuw" & "  " & "nummer 4."
        ElseIf lbTel5.Text = "401" And Totaal = "80" And op = "80" Then
            picBlij.Visible = True 'OPTELLEN TOT 20 zb types 15 + 3 en 3 + 15 met reeksen en met tussenstappen
            lbEv1.Text = "Alles" & "   " & "juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 6."
        ElseIf lbTel5.Text = "401" And Totaal = "80" And op = "81" Then
            picBlij.Visible = True 'OPTELLEN TOT 20 zb types 15 + 3 en 3 + 15 met reeksen en met tussenstappen
            lbEv1.Text = "Maar één" & " " & "fout" & " " & "!" & " " & "Flink zo,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 6."
        ElseIf lbTel5.Text = "401" And Totaal = "80" And op = "82" Then
            picFier.Visible = True 'OPTELLEN TOT 20 zb types 15 + 3 en 3 + 15 met reeksen en met tussenstappen
            lbEv1.Text = "Twee" & " " & "fouten" & " " & "!" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 6."
        ElseIf lbTel5.Text = "401" And Totaal = "80" And op = "83" Then
            picFier.Visible = True 'OPTELLEN TOT 20 zb types 15 + 3 en 3 + 15 met reeksen en met tussenstappen
            lbEv1.Text = "Drie" & "   " & "fouten" & " " & "!" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & "  " & "nummer 6."
        ElseIf lbTel5.Text = "401" And Totaal = "80" And op >= "84" Then
            picSip.Visible = True 'OPTELLEN TOT 20 zb types 15 + 3 en 3 + 15 met reeksen en met tussenstappen
            lbEv1.Text = "Te" & " " & "veel" & " " & "fouten" & " " & "!" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies" & " " & "nu" & " " & "in" & " " & "het" & " " & "menu" & " " & "opnieuw" & "  " & "nummer 5."
        ElseIf lbTel6.Text = "42" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True 'OPTELLEN TOT 20 zb types 15 + 3 en 3 + 15 met reeksen en met tijdopname
            Ev1.Text = "Alles" & "   " & "juist !" & " " & "Bravo,"
        ElseIf lbTel6.Text = "42" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True 'OPTELLEN TOT 20 zb types 15 + 3 en 3 + 15 met reeksen en met tijdopname
            Ev1.Text = "Maar één" & " " & "fout" & " " & "!" & " " & "Flink zo,"
        ElseIf lbTel6.Text = "42" And Totaal = "40" And op = "42" Then
            picFier.Visible = True 'OPTELLEN TOT 20 zb types 15 + 3 en 3 + 15 met reeksen en met tijdopname
            Ev1.Text = "Twee" & " " & "fouten" & " " & "!" & " " & "Toch goed gewerkt,"
        ElseIf lbTel6.Text = "42" And Totaal = "40" And op = "43" Then
            picFier.Visible = True 'OPTELLEN TOT 20 zb types 15 + 3 en 3 + 15 met reeksen en met tijdopname
            Ev1.Text = "Drie" & "   " & "fouten" & " " & "!" & " " & "Toch goed gewerkt,"
        ElseIf lbTel6.Text = "42" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True 'OPTELLEN TOT 20 zb types 15 + 3 en 3 + 15 met reeksen en met tijdopname
            Ev1.Text = "Te" & " " & "veel" & " " & "fouten" & " " & "!" & " " & "Goed nadenken,"
        End If
    End Sub


End Class
