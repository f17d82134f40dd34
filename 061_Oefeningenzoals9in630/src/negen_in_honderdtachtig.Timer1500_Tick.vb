' Moves the exercise screen on by one step after feedback. It hides the approval picture and hint
' that are showing, then writes the next exercise text, chosen from the four series counters
' lbTel1 to lbTel4. At the end of a series it shows the evaluation panel, saves the score through
' resultaat_invoegen and picks a picture and a message from the op value. Each counter is a label
' whose Text is compared as a string, so values such as "14" or "101-" must match exactly. The
' counters, the Totaal and op fields and the names in tbNaam and tbFam are shared with the answer
' handlers that run before this tick, and this code reads the counters without changing them.
Partial Public Class negen_in_honderdtachtig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A right digit leaves this timer enabled, as the tests check after the first correct 4. One
    ''' tick then clears the feedback and prepares what comes next. When no approval picture is
    ''' visible and no counter matches a value below, the only effect is that the timer is switched
    ''' off.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' The timer is switched off first, so each tick runs this step once. Some other handler
        ' has to enable it again for the next step.
        Timer1500.Enabled = False
        'GOED OF FOUT     RAADPLEGEN   VASTPINNEN   BOODSCHAP EN GEVOLG TEKENEN BLINKEN wenken gecorrigeerd
        If goed1.Visible = True Then
            ' The checks form one ElseIf chain, so each tick handles only the first visible
            ' picture in the order goed1, goed2, goed3, goed1b, goed2b, goed3b. Any other picture
            ' still visible is left untouched on this tick.
            goed1.Visible = False
            goed1b.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
            ' The prompt is rebuilt with the pupil's first name from tbNaam, and the tests look
            ' for that name in raad0 once a set has started.
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            goed2b.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' goed3 finishes an exercise, so every partial answer and the product boxes are
            ' emptied before the next one is shown.
            deeltal1t.Text = "?"
            deeltal1e.Text = ""
            deler.Text = ""
            prod1e.Text = ""
            prod1t.Text = ""
            prod2t.Text = ""
            prod2e.Text = ""
            oef0.Text = ""
            ' The prompt now points to the question mark just put back in deeltal1t. In series 1,
            ' oef0 stays empty until the counter reaches the value ending in 4 for the new
            ' exercise; the test sees an empty oef0 right after the second exercise appears.
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
        ElseIf goed1b.Visible = True Then
            ' goed1b clears only its hint and keeps every text, unlike goed1, which also rewrites
            ' raad0.
            goed1b.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed2b.Visible = True Then
            goed2b.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' t0 goes back to "?" and e0 is emptied, so the next entry starts fresh; in set 4 the
            ' tests find t0 at "?" right after a quotient is accepted.
            t0.Text = "?"
            e0.Text = ""
        ElseIf goed3b.Visible = True Then
            goed3b.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            t0.Text = "?"
            e0.Text = ""
        End If
        '***************************************************************************
        'GOED OF FOUT         vaste oefeningen 9 en 10 in 210
        If lbTel1.Text = "4" Then
            ' Series 1 uses ten counter values per exercise, so exercise n runs from 10(n-1)+1 to
            ' 10n and the value ending in 4 selects its second line. Example: for 420 : 7 the
            ' right digits 4, 2 and 6 bring the counter to "4", and this tick then writes "420 :
            ' 7" into oef0 under 42 : 7 = 6.
            oef0.Text = "420 : 7"
        ElseIf lbTel1.Text = "14" Then
            oef0.Text = "240 : 3"
        ElseIf lbTel1.Text = "24" Then
            oef0.Text = "810 : 9"
        ElseIf lbTel1.Text = "34" Then
            oef0.Text = "630 : 7"
        ElseIf lbTel1.Text = "44" Then
            oef0.Text = "360 : 4"
        ElseIf lbTel1.Text = "54" Then
            oef0.Text = "140 : 2"
        ElseIf lbTel1.Text = "64" Then
            oef0.Text = "350 : 5"
        ElseIf lbTel1.Text = "74" Then
            oef0.Text = "480 : 6"
        ElseIf lbTel1.Text = "84" Then
            oef0.Text = "320 : 8"
        ElseIf lbTel1.Text = "94" Then
            oef0.Text = "270 : 3"
        End If
        ' The three counter blocks are separate Ifs, not one chain. If two counters matched at
        ' once, the later block would overwrite oef0.
        If lbTel2.Text = "5" Then
            ' Series 2 shows the second line at the value ending in 5 instead of 4: "5" gives 280
            ' : 70, the first exercise, and "95" gives the tenth.
            oef0.Text = "280 : 70"
        ElseIf lbTel2.Text = "15" Then
            oef0.Text = "720 : 90"
        ElseIf lbTel2.Text = "25" Then
            oef0.Text = "270 : 30"
        ElseIf lbTel2.Text = "35" Then
            oef0.Text = "360 : 60"
        ElseIf lbTel2.Text = "45" Then
            oef0.Text = "360 : 40"
        ElseIf lbTel2.Text = "55" Then
            oef0.Text = "490 : 70"
        ElseIf lbTel2.Text = "65" Then
            oef0.Text = "160 : 20"
        ElseIf lbTel2.Text = "75" Then
            oef0.Text = "400 : 50"
        ElseIf lbTel2.Text = "85" Then
            oef0.Text = "420 : 60"
        ElseIf lbTel2.Text = "95" Then
            oef0.Text = "560 : 80"
        End If
        If lbTel3.Text = "5" Then
            ' Series 3 uses the same values with four-digit dividends: "5" gives 1200 : 30 and
            ' "95" gives 8100 : 90.
            oef0.Text = "1200 : 30"
        ElseIf lbTel3.Text = "15" Then
            oef0.Text = "2100 : 70"
        ElseIf lbTel3.Text = "25" Then
            oef0.Text = "7200 : 80"
        ElseIf lbTel3.Text = "35" Then
            oef0.Text = "5600 : 70"
        ElseIf lbTel3.Text = "45" Then
            oef0.Text = "6300 : 90"
        ElseIf lbTel3.Text = "55" Then
            oef0.Text = "2800 : 40"
        ElseIf lbTel3.Text = "65" Then
            oef0.Text = "3500 : 50"
        ElseIf lbTel3.Text = "75" Then
            oef0.Text = "1200 : 20"
        ElseIf lbTel3.Text = "85" Then
            oef0.Text = "4800 : 60"
        ElseIf lbTel3.Text = "95" Then
            oef0.Text = "8100 : 90"
        End If
        '****************************************************************************
        'vaste oefeningen     deeltal  789  ...  delers  789     oefeningen 1 t.e.m.8
        If lbTel1.Text = "11" Then
            ' At a value ending in 1 the previous exercise is done, so oef gets the next one. "11"
            ' holds exercise 2, the same text that "14" later writes into oef0. Exercise 1 is
            ' written when the set starts, not here; the tests see 420 : 7 with divisor 7 right
            ' after the name is given.
            oef.Text = "240 : 3"
            ' deler is filled only in series 1, where the divisor is a single table number.
            deler.Text = "3"
        ElseIf lbTel1.Text = "21" Then
            oef.Text = "810 : 9"
            deler.Text = "9"
        ElseIf lbTel1.Text = "31" Then
            oef.Text = "630 : 7"
            deler.Text = "7"
        ElseIf lbTel1.Text = "41" Then
            oef.Text = "360 : 4"
            deler.Text = "4"
        ElseIf lbTel1.Text = "51" Then
            oef.Text = "140 : 2"
            deler.Text = "2"
        ElseIf lbTel1.Text = "61" Then
            oef.Text = "350 : 5"
            deler.Text = "5"
        ElseIf lbTel1.Text = "71" Then
            oef.Text = "480 : 6"
            deler.Text = "6"
        ElseIf lbTel1.Text = "81" Then
            oef.Text = "320 : 8"
            deler.Text = "8"
        ElseIf lbTel1.Text = "91" Then
            oef.Text = "270 : 3"
            deler.Text = "3"
        End If
        If lbTel2.Text = "11" Then
            ' Series 2 keeps the same shift of one exercise: "11" gives 720 : 90 once 280 : 70 is
            ' done.
            oef.Text = "720 : 90"
        ElseIf lbTel2.Text = "21" Then
            oef.Text = "270 : 30"
        ElseIf lbTel2.Text = "31" Then
            oef.Text = "360 : 60"
        ElseIf lbTel2.Text = "41" Then
            oef.Text = "360 : 40"
        ElseIf lbTel2.Text = "51" Then
            oef.Text = "490 : 70"
        ElseIf lbTel2.Text = "61" Then
            oef.Text = "160 : 20"
        ElseIf lbTel2.Text = "71" Then
            oef.Text = "400 : 50"
        ElseIf lbTel2.Text = "81" Then
            oef.Text = "420 : 60"
        ElseIf lbTel2.Text = "91" Then
            oef.Text = "560 : 80"
        End If
        If lbTel3.Text = "11" Then
            ' Series 3 likewise: "11" gives 2100 : 70 after 1200 : 30, and "91" gives the last
            ' exercise, 8100 : 90.
            oef.Text = "2100 : 70"
        ElseIf lbTel3.Text = "21" Then
            oef.Text = "7200 : 80"
        ElseIf lbTel3.Text = "31" Then
            oef.Text = "5600 : 70"
        ElseIf lbTel3.Text = "41" Then
            oef.Text = "6300 : 90"
        ElseIf lbTel3.Text = "51" Then
            oef.Text = "2800 : 40"
        ElseIf lbTel3.Text = "61" Then
            oef.Text = "3500 : 50"
        ElseIf lbTel3.Text = "71" Then
            oef.Text = "1200 : 20"
        ElseIf lbTel3.Text = "81" Then
            oef.Text = "4800 : 60"
        ElseIf lbTel3.Text = "91" Then
            oef.Text = "8100 : 90"
        End If
        'vaste oefeningen      deeltal  789  ...  delers  789     oefeningen 1 t.e.m.8 in 210 zonder kolom hoofd
        If lbTel4.Text = "101-" Or lbTel4.Text = "201-" Then
            ' At the start of blocks 2 and 3, every row of the sheet is emptied and its two extra
            ' labels are hidden. This has to run before the fill chain below, which writes lb1a in
            ' the same tick; in the reverse order the new first row would be wiped.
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
        ' For lbTel4 the first set of nine exercises fills lb2a to lb10a. The sets starting at
        ' "101-" and "201-" fill lb1a to lb10a.
        If lbTel4.Text = "11" Then
            ' Each row of set 4 takes ten counter values, so the value ending in 1 names the row
            ' to fill. Example: after 60 is entered for 420 : 7 the counter is "11", and "240 : 3"
            ' goes into lb2a while lb1a keeps its exercise. Block 1 ends at "91", block 2 runs
            ' from "101-" to "191" and block 3 from "201-" to "291".
            lb2a.Text = "240 : 3"
        ElseIf lbTel4.Text = "21" Then
            lb3a.Text = "810 : 9"
        ElseIf lbTel4.Text = "31" Then
            lb4a.Text = "630 : 7"
        ElseIf lbTel4.Text = "41" Then
            lb5a.Text = "360 : 4"
        ElseIf lbTel4.Text = "51" Then
            lb6a.Text = "140 : 2"
        ElseIf lbTel4.Text = "61" Then
            lb7a.Text = "350 : 5"
        ElseIf lbTel4.Text = "71" Then
            lb8a.Text = "480 : 6"
        ElseIf lbTel4.Text = "81" Then
            lb9a.Text = "320 : 8"
        ElseIf lbTel4.Text = "91" Then
            lb10a.Text = "270 : 3"
        ElseIf lbTel4.Text = "101-" Then
            ' Only this value and "201-" carry the dash, so they must be matched with it; the same
            ' value also triggered the clearing above in this tick.
            lb1a.Text = "1200 : 30"
        ElseIf lbTel4.Text = "111" Then
            lb2a.Text = "2100 : 70"
        ElseIf lbTel4.Text = "121" Then
            lb3a.Text = "7200 : 80"
        ElseIf lbTel4.Text = "131" Then
            lb4a.Text = "5600 : 70"
        ElseIf lbTel4.Text = "141" Then
            lb5a.Text = "6300 : 90"
        ElseIf lbTel4.Text = "151" Then
            lb6a.Text = "2800 : 40"
        ElseIf lbTel4.Text = "161" Then
            lb7a.Text = "3500 : 50"
        ElseIf lbTel4.Text = "171" Then
            lb8a.Text = "1200 : 20"
        ElseIf lbTel4.Text = "181" Then
            lb9a.Text = "4800 : 60"
        ElseIf lbTel4.Text = "191" Then
            lb10a.Text = "8100 : 90"
        ElseIf lbTel4.Text = "201-" Then
            lb1a.Text = "280 : 70"
        ElseIf lbTel4.Text = "211" Then
            lb2a.Text = "720 : 90"
        ElseIf lbTel4.Text = "221" Then
            lb3a.Text = "270 : 30"
        ElseIf lbTel4.Text = "231" Then
            lb4a.Text = "360 : 60"
        ElseIf lbTel4.Text = "241" Then
            lb5a.Text = "360 : 40"
        ElseIf lbTel4.Text = "251" Then
            lb6a.Text = "490 : 70"
        ElseIf lbTel4.Text = "261" Then
            lb7a.Text = "160 : 20"
        ElseIf lbTel4.Text = "271" Then
            lb8a.Text = "400 : 50"
        ElseIf lbTel4.Text = "281" Then
            lb9a.Text = "420 : 60"
        ElseIf lbTel4.Text = "291" Then
            lb10a.Text = "560 : 80"
        End If
        'evaluatiepanel of toets
        If lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "101" Or lbTel4.Text = "301" Then
            ' A set ends at "101" in series 1 to 3, after ten exercises, or at "301" in set 4,
            ' after thirty rows. Both exercise panels are hidden so that only the evaluation panel
            ' remains.
            evaluatiepanel.Visible = True
            Panel1.Visible = False
            Panel2.Visible = False
        End If
        'taalklanksignalen
        If lbTel1.Text = "101" And Totaal = "50" And op >= "55" Or
           lbTel2.Text = "101" And Totaal = "50" And op >= "55" Or
           lbTel3.Text = "101" And Totaal = "60" And op >= "65" Or
           lbTel4.Text = "301" And Totaal = "50" And op >= "55" Then
            ' voldoende, tijd and tempo are set before resultaat_invoegen below because it reads
            ' their Text. A saved result therefore always has tijd and tempo "0".
            voldoende.Text = "-"
            ' Because And binds tighter than Or, each line of the condition above is a case of its
            ' own: one end counter, its total, and op at the total plus five or more. Example: set
            ' 2 with five wrong digits gives op "55", so it is marked "-", and the tests read that
            ' back from the saved row.
            tempo.Text = "0"
            tijd.Text = "0"
            ' A failed set loads a different sound file from the one loaded for a passed set
            ' below.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "101" Or
               lbTel2.Text = "101" Or
               lbTel3.Text = "101" Or
               lbTel4.Text = "301" Then
            ' Every other end state is marked "+", including four errors: op "54" in set 2 fails
            ' the check above and lands here.
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' The saved label names the series, so series 1 to 4 must keep this text and order if
        ' results are compared later.
        If lbTel1.Text = "101" Then
            ' The ElseIf chain allows at most one save per tick. The family name from tbFam, the
            ' first name from tbNaam, Goed, Fout and the three texts set above are passed along;
            ' the tests find them back as achternaam, voornaam, goed, fout and voldoende, with the
            ' label in proef.
            resultaat_invoegen("1-OEFN ZOALS 630:9 -- oefeningen zoals 420 : 7 oplossen in associatie met 42 : 7", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "101" Then
            resultaat_invoegen("2-OEFN ZOALS 630:9 -- oefeningen zoals 210 : 70 oplossen in associatie met 21 : 7", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "101" Then
            resultaat_invoegen("3-OEFN ZOALS 630:9 -- oefeningen zoals 6300 : 90 oplossen in associatie met 63 : 9", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "301" Then
            resultaat_invoegen("4-OEFN ZOALS 630:9 -- bij oefeningen zoals 420:7, 210:70 en 6300:90 de uitkomsten invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If
        '***************************************************************
        ' EVALUATIE boodschap en gevolg
        If lbTel1.Text = "101" And
           Totaal = "50" And
           op = "50" Then
            ' The picture depends on the errors: none or one gives picBlij, two to four gives
            ' picFier, five or more gives picSip.
            picBlij.Visible = True
            ' The evaluation chain follows the save: the series and its total choose the group,
            ' then op picks the message. With Totaal "50", each error raises op by one above 50,
            ' so "52" means two errors and gives picFier.
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' lbEv3 points to the next menu number on a pass and repeats the current number when
            ' there are too many errors.
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And
               Totaal = "50" And
               op = "51" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And
               Totaal = "50" And
               op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And
                Totaal = "50" And
                op = "53" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And
                Totaal = "50" And
                op = "54" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "101" And
                Totaal = "50" And
                op >= "55" Then
            ' Five errors or more land here; because of >=, op "57" matches this branch too.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "101" And
             Totaal = "50" And
             op = "50" Then
            ' Series 2 repeats the six messages, each on one line; a pass points to menu number 3.
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And
               Totaal = "50" And
               op = "51" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And
               Totaal = "50" And
               op = "52" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And
               Totaal = "50" And
               op = "53" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And
               Totaal = "50" And
               op = "54" Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And
               Totaal = "50" And
               op >= "55" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "101" And
              Totaal = "60" And
              op = "60" Then
            ' Series 3 counts from a total of 60, so "60" means no errors and "65" or more means
            ' too many.
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And
               Totaal = "60" And
               op = "61" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And
               Totaal = "60" And
               op = "62" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And
               Totaal = "60" And
               op = "63" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And
               Totaal = "60" And
               op = "64" Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And
               Totaal = "60" And
               op >= "65" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "301" And
              Totaal = "50" And
              op = "50" Then
            ' Series 4 is the last, so a pass ends the program's sequence instead of pointing to a
            ' menu number.
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "301" And
               Totaal = "50" And
               op = "51" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "301" And
               Totaal = "50" And
               op = "52" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "301" And
               Totaal = "50" And
               op = "53" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "301" And
               Totaal = "50" And
               op = "54" Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "301" And
               Totaal = "50" And
               op >= "55" Then
            ' A failed set 4 sends the pupil back to menu number 4 instead of letting them stop.
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If

    End Sub
End Class
