' Handles the two timed steps after a right answer in the division exercises. Timer1500 clears the
' praise for that answer and, once a series counter sits at its end value, starts Timer1000.
' Timer1000 clears any praise still showing and puts the next task of series 8 into one of two
' alternating labels. For a finished series it then shows the evaluation panel, grades the run
' from Totaal and op, sets verdict, pace and sound, passes the result to resultaat_invoegen and
' picks a picture and message. The counters lbTel1 to lbTel8 are label texts, so each step depends
' on their exact string values.
Partial Public Class delen_tot_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Timer100 starts this one-shot after every right answer. It clears the tick and the praise, so
    ''' the number buttons can be used again, and at the end value of series 1 to 5 and 7 it starts
    ''' Timer1000, which shows the evaluation and stores the result.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' Switching the timer off first makes each start give one tick; left on, the handler would
        ' run again every interval, and at an end value it would start Timer1000 again each time.
        Timer1500.Enabled = False

        ' Only the first visible tick is cleared, checked in the order goed1, goed2, goed3. goed2
        ' and goed3 share the praise label raad2, and KlikX is hidden in every branch.
        If goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' For goed3, a non-zero lbTel8 also puts "?" back into verschil1c, ready for the next
            ' answer; the test is on the text, so only the exact string "0" skips it.
            If lbTel8.Text <> "0" Then verschil1c.Text = "?"
        End If

        ' Step 201 ends the first twenty tasks of series 7; "201-" is the step that opens the next
        ' twenty.
        If lbTel7.Text = "201" Then lbTel7.Text = "201-"

        ' Each counter is matched against its own exact end text: 61 for series 1 and 2, 121 for
        ' series 3 to 5 and 401 for series 7. Series 6 (31) and series 8 (42) are not in this
        ' list, so they start no evaluation from here; Timer1000_Tick tests them itself.
        If lbTel1.Text = "61" Or lbTel2.Text = "61" Or lbTel3.Text = "121" Or lbTel4.Text = "121" Or lbTel5.Text = "121" Or lbTel7.Text = "401" Then
            Timer1000.Enabled = True
        End If
    End Sub

    Private Sub Timer1000_Tick(sender As Object, e As System.EventArgs) Handles Timer1000.Tick
        ' Also a one-shot; without this the grading below would repeat, and resultaat_invoegen
        ' would receive the same result again on every interval.
        Timer1000.Enabled = False

        ' lbTel7.Text is compared with a number, so VB converts the text and compares numerically:
        ' "201" counts as above 200, "200" does not. And does not short-circuit, so this
        ' conversion happens even when goed3 is hidden. The branch asks the pupil, by the name in
        ' tbNaam, to fill in at the question mark and resets verschil1c to "?".
        If goed3.Visible = True And lbTel7.Text > 200 Then
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            verschil1c.Text = "?"
        ElseIf goed1.Visible = True And lbTel7.Text <> 0 Then
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
            raad0.Text = "Kijk goed naar het teken, " & tbNaam.Text & "."
        ElseIf goed2.Visible And lbTel7.Text <> 0 Then
            goed2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Kijk goed naar het teken, " & tbNaam.Text & "."
        End If

        ' Series 8 shows its tasks in two labels that take turns: an even lbTel8 clears the old
        ' task in oef0, an odd one clears the old task in oefx. Value 41 clears oefx, but the
        ' chain below writes nothing for 41, so no new task follows the fortieth. Values 0, 1 and
        ' 42 match neither list, so both labels keep their text.
        If lbTel8.Text = "2" Or lbTel8.Text = "4" Or lbTel8.Text = "6" Or lbTel8.Text = "8" Or lbTel8.Text = "10" Or lbTel8.Text = "12" Or lbTel8.Text = "14" Or lbTel8.Text = "16" Or lbTel8.Text = "18" Or lbTel8.Text = "20" Or lbTel8.Text = "22" Or lbTel8.Text = "24" Or lbTel8.Text = "26" Or lbTel8.Text = "28" Or lbTel8.Text = "30" Or lbTel8.Text = "32" Or lbTel8.Text = "34" Or lbTel8.Text = "36" Or lbTel8.Text = "38" Or lbTel8.Text = "40" Then
            oef0.Text = ""

        ElseIf lbTel8.Text = "3" Or lbTel8.Text = "5" Or lbTel8.Text = "7" Or lbTel8.Text = "9" Or lbTel8.Text = "11" Or lbTel8.Text = "13" Or lbTel8.Text = "15" Or lbTel8.Text = "17" Or lbTel8.Text = "19" Or lbTel8.Text = "21" Or lbTel8.Text = "23" Or lbTel8.Text = "25" Or lbTel8.Text = "27" Or lbTel8.Text = "29" Or lbTel8.Text = "31" Or lbTel8.Text = "33" Or lbTel8.Text = "35" Or lbTel8.Text = "37" Or lbTel8.Text = "39" Or lbTel8.Text = "41" Then
            oefx.Text = ""
        End If

        ' The new task goes into the label that was not just cleared: even values fill oefx and
        ' odd values fill oef0. For example "7" clears oefx above and writes "8 : 2" into oef0,
        ' while "8" clears oef0 and writes "5 : 5" into oefx. Tasks 2 to 20 have dividends below
        ' 10 and tasks 21 to 40 have dividends from 10 to 20; every task divides without
        ' remainder.
        If lbTel8.Text = "2" Then
            oefx.Text = "8 : 4"
        ElseIf lbTel8.Text = "3" Then
            oef0.Text = "6 : 6"
        ElseIf lbTel8.Text = "4" Then
            oefx.Text = "8 : 1"
        ElseIf lbTel8.Text = "5" Then
            oef0.Text = "4 : 2"
        ElseIf lbTel8.Text = "6" Then
            oefx.Text = "1 : 1"
        ElseIf lbTel8.Text = "7" Then
            oef0.Text = "8 : 2"
        ElseIf lbTel8.Text = "8" Then
            oefx.Text = "5 : 5"
        ElseIf lbTel8.Text = "9" Then
            oef0.Text = "0 : 7"
        ElseIf lbTel8.Text = "10" Then
            oefx.Text = "6 : 2"
        ElseIf lbTel8.Text = "11" Then
            oef0.Text = "3 : 3"
        ElseIf lbTel8.Text = "12" Then
            oefx.Text = "7 : 7"
        ElseIf lbTel8.Text = "13" Then
            oef0.Text = "9 : 1"
        ElseIf lbTel8.Text = "14" Then
            oefx.Text = "6 : 3"
        ElseIf lbTel8.Text = "15" Then
            oef0.Text = "0 : 9"
        ElseIf lbTel8.Text = "16" Then
            oefx.Text = "4 : 4"
        ElseIf lbTel8.Text = "17" Then
            oef0.Text = "8 : 8"
        ElseIf lbTel8.Text = "18" Then
            oefx.Text = "4 : 1"
        ElseIf lbTel8.Text = "19" Then
            oef0.Text = "9 : 3"
        ElseIf lbTel8.Text = "20" Then
            oefx.Text = "3 : 1"
        ElseIf lbTel8.Text = "21" Then
            oef0.Text = "10 : 2"
        ElseIf lbTel8.Text = "22" Then
            oefx.Text = "12 : 3"
        ElseIf lbTel8.Text = "23" Then
            oef0.Text = "15 : 5"
        ElseIf lbTel8.Text = "24" Then
            oefx.Text = "12 : 6"
        ElseIf lbTel8.Text = "25" Then
            oef0.Text = "18 : 9"
        ElseIf lbTel8.Text = "26" Then
            oefx.Text = "18 : 2"
        ElseIf lbTel8.Text = "27" Then
            oef0.Text = "18 : 6"
        ElseIf lbTel8.Text = "28" Then
            oefx.Text = "18 : 3"
        ElseIf lbTel8.Text = "29" Then
            oef0.Text = "20 : 10"
        ElseIf lbTel8.Text = "30" Then
            oefx.Text = "14 : 2"
        ElseIf lbTel8.Text = "31" Then
            oef0.Text = "16 : 2"
        ElseIf lbTel8.Text = "32" Then
            oefx.Text = "15 : 3"
        ElseIf lbTel8.Text = "33" Then
            oef0.Text = "12 : 4"
        ElseIf lbTel8.Text = "34" Then
            oefx.Text = "20 : 5"
        ElseIf lbTel8.Text = "35" Then
            oef0.Text = "14 : 7"
        ElseIf lbTel8.Text = "36" Then
            oefx.Text = "16 : 8"
        ElseIf lbTel8.Text = "37" Then
            oef0.Text = "16 : 4"
        ElseIf lbTel8.Text = "38" Then
            oefx.Text = "12 : 2"
        ElseIf lbTel8.Text = "39" Then
            oef0.Text = "20 : 4"
        ElseIf lbTel8.Text = "40" Then
            oefx.Text = "10 : 5"
        End If


        If lbTel1.Text = "61" Or lbTel2.Text = "61" Or lbTel3.Text = "121" Or lbTel4.Text = "121" Or lbTel5.Text = "121" Or lbTel6.Text = "31" Or lbTel7.Text = "401" Then
            ' Any finished counter, now including series 6 at 31, hides the exercise panels and
            ' shows evaluatiepanel without its part 1a. Because this is an If/ElseIf, a finished
            ' series 1 to 7 wins over lbTel8 = "42".
            Panel01.Visible = False
            Panel03.Visible = False
            Panel05.Visible = False
            Panel0.Visible = False
            Panel08.Visible = False
            evaluatiepanel.Visible = True
            evaluatiepanel1a.Visible = False

        ElseIf lbTel8.Text = "42" Then
            ' Series 8 hides only Panel08 and shows evaluatiepanel1a as well; the other panels
            ' keep their visibility.
            Panel08.Visible = False
            evaluatiepanel.Visible = True

            evaluatiepanel1a.Visible = True
        End If

        'voldoende en tempo   

        If lbTel1.Text = "61" And Totaal = "48" And op >= "53" Or lbTel2.Text = "61" And Totaal = "48" And op >= "53" Or lbTel3.Text = "121" And Totaal = "54" And op >= "59" Or lbTel4.Text = "121" And Totaal = "90" And op >= "95" Or lbTel5.Text = "121" And Totaal = "72" And op >= "77" Or lbTel6.Text = "31" And Totaal = "30" And op >= "35" Or lbTel7.Text = "401" And Totaal = "40" And op >= "45" Or lbTel8.Text = "42" And Totaal = "40" And op >= "44" Then 'iets fout
            ' In the condition above, And binds tighter than Or, so it reads as eight groups, one
            ' per series. Each group is true when that counter is at its end, Totaal has the
            ' series' expected value and op reaches the too-many-faults mark: Totaal plus 5 for
            ' series 1 to 7, Totaal plus 4 for series 8. Example: series 4 ending with Totaal 90
            ' and op 95 gets "-" and the logoff sound.
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"

        ElseIf lbTel1.Text = "61" Or lbTel2.Text = "61" Or lbTel3.Text = "121" Or lbTel4.Text = "121" Or lbTel5.Text = "121" Or lbTel6.Text = "31" Or lbTel7.Text = "401" Or lbTel8.Text = "42" Then
            ' Every other finished series is marked "+" with the clapping sound. This includes a
            ' finish where Totaal differs from the value the first test expects. Both branches
            ' reset tempo and tijd to "0", and for series 8 the pace block below then overwrites
            ' tempo.
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"

        End If


        ' The pace verdict reads the old lbTijd1 value and only then replaces it with
        ' Chrono. Val returns 0 for text that does not start with a number, and 0 counts as
        ' fast. At exactly 300 neither branch runs, so tempo stays "0" and lbTijd1 keeps its old
        ' value.
        If lbTel8.Text = "42" And Val(lbTijd1.Text) > 300 Then
            tempo.Text = "-"
            ' Assigning Chrono here, before the result is stored, is what gives series 8 its timed
            ' value in resultaat_invoegen, because that call passes lbTijd1.Text where the other
            ' series pass tijd.Text.
            lbTijd1.Text = Chrono

        ElseIf lbTel8.Text = "42" And Val(lbTijd1.Text) < 300 Then
            tempo.Text = "+"
            lbTijd1.Text = Chrono

        End If

        ' Only the first finished counter in the order 1 to 8 is stored. The arguments are title,
        ' tbFam, tbNaam, Goed, Fout, verdict, time and pace; for series 1 to 7 the time is
        ' tijd.Text, which the verdict block has just set to "0".
        If lbTel1.Text = "61" Then
            resultaat_invoegen("1-DELINGEN TOT 20 -- verdelingsdelingen met verzamelingen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel2.Text = "61" Then
            resultaat_invoegen("2-DELINGEN TOT 20 -- verhoudingsdelingen met verzamelingen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel3.Text = "121" Then
            resultaat_invoegen("3-DELINGEN TOT 20 -- verdelings- en verhoudingsdelingen met rij plaatjes", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel4.Text = "121" Then
            resultaat_invoegen("4-DELINGEN TOT 20 -- deler en quotiënt omwisselen met rij plaatjes", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel5.Text = "121" Then
            resultaat_invoegen("5-DELINGEN TOT 20 -- oefn zoals 15-3-3-3-3-3 = 0 associëren met de delingen 15:5 en 3 in 15", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel6.Text = "31" Then
            resultaat_invoegen("3-DELINGEN TOT 20 -- delingen koppelen aan corresponderende producten", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel7.Text = "401" Then
            resultaat_invoegen("4-DELINGEN TOT 20 -- oefeningen zoals   15 : 3  en  15 - 3  in confrontatie", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel8.Text = "42" Then
            resultaat_invoegen("5-DELINGEN TOT 20 -- veertig quotiënten invullen met tijdopname", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, lbTijd1.Text, tempo.Text)

        End If

        ' How far op exceeds Totaal picks the message: equal means all right, one over means one
        ' fault, and so on up to four, after which the too-many branch applies. Example: series 3
        ' with Totaal 54 and op 57 reaches the three-fault branch, shows picFier and sends the
        ' pupil on to menu number 4. If Totaal is not the series' expected value, no branch
        ' matches and no picture or message is set.
        If lbTel1.Text = "61" And Totaal = "48" And op = "48" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "48" And op = "49" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "48" And op = "50" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "48" And op = "51" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "48" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "48" And op >= "53" Then
            ' picBlij marks zero or one fault, picFier two to four and picSip too many. Pictures
            ' are only made visible here, never hidden. On too many faults, lbEv3 sends the pupil
            ' back to the same menu number instead of the next one.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "61" And Totaal = "48" And op = "48" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "61" And Totaal = "48" And op = "49" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "61" And Totaal = "48" And op = "50" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "61" And Totaal = "48" And op = "51" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "61" And Totaal = "48" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "61" And Totaal = "48" And op >= "53" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "121" And Totaal = "54" And op = "54" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "121" And Totaal = "54" And op = "55" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "121" And Totaal = "54" And op = "56" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "121" And Totaal = "54" And op = "57" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "121" And Totaal = "54" And op = "58" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "121" And Totaal = "54" And op >= "59" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "121" And Totaal = "90" And op = "90" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "121" And Totaal = "90" And op = "91" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "121" And Totaal = "90" And op = "92" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "121" And Totaal = "90" And op = "93" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "121" And Totaal = "90" And op = "94" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "121" And Totaal = "90" And op >= "95" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        ElseIf lbTel5.Text = "121" And Totaal = "72" And op = "72" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "121" And Totaal = "72" And op = "73" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "121" And Totaal = "72" And op = "74" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "121" And Totaal = "72" And op = "75" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "121" And Totaal = "72" And op = "76" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "121" And Totaal = "72" And op >= "77" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        ElseIf lbTel6.Text = "31" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "31" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "31" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "31" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "31" And Totaal = "30" And op = "34" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "31" And Totaal = "30" And op >= "35" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
        ElseIf lbTel7.Text = "401" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "401" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "401" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "401" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "401" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "401" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."
        ElseIf lbTel8.Text = "42" And Totaal = "40" And op = "40" Then
            ' Series 8 writes its message to Ev1 and sets no lbEv3. It has no four-fault message,
            ' because op at Totaal plus 4 already counts as too many, matching the threshold of 44
            ' in the verdict test above.
            picBlij.Visible = True
            Ev1.Text = "Alles   juist ! Bravo,"
        ElseIf lbTel8.Text = "42" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            Ev1.Text = "Maar één fout ! Flink zo,"
        ElseIf lbTel8.Text = "42" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            Ev1.Text = "Twee fouten ! Toch goed gewerkt,"
        ElseIf lbTel8.Text = "42" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            Ev1.Text = "Drie   fouten ! Toch goed gewerkt,"
        ElseIf lbTel8.Text = "42" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True
            Ev1.Text = "Te veel fouten ! Goed nadenken,"
        End If
    End Sub

End Class
