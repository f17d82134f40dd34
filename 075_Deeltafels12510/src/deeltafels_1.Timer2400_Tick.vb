' Runs one step of a division-table drill each time Timer2400 fires: it hides the answer feedback,
' writes the next division expression into a display label, and closes the exercise once a counter
' reads "100". Eight counter labels, lbTel1 to lbTel8, hold the state of eight exercises. The odd
' counters fill the lbNa labels (lb1a to lb10a) and the even counters fill lb2 to lb20, one label
' per counter value. This handler only reads the counters, so the code that advances a counter
' must do so before it enables the timer. The form fields Totaal, op, Goed and Fout are likewise
' only read here, to score the finished exercise and store the result.
Partial Public Class deeltafels_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch keys on a counter's exact text, so a value with no matching literal leaves every
    ''' label untouched. For example, lbTel5 = "7" writes only lb7a, and lbTel8 = "15" writes only
    ''' lb15.
    ''' </summary>
    Private Sub Timer2400_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2400.Tick
        ' Switching the timer off first makes the tick fire once for each time it is enabled, so a
        ' pause runs this step a single time and does not repeat it.
        Timer2400.Enabled = False

        ' The ElseIf chain hides only the first feedback pair found visible, checked in the order
        ' 1, 2, 3. If goed1 and goed2 were both showing, only goed1's group would be hidden on
        ' this tick.
        If goed1a.Visible = True Or goed1.Visible = True Then
            goed1a.Visible = False
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed2a.Visible = True Or goed2.Visible = True Then
            goed2a.Visible = False
            goed2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
        ElseIf goed3a.Visible = True Or goed3.Visible = True Then
            goed3a.Visible = False
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
        End If


        ' Listed counter texts start a fresh batch. The odd counters do this at "11-", and lbTel2
        ' and lbTel4 do it at their own marked values. The clearing runs before the fill below, so
        ' a counter at "11-" first blanks all lbNa labels and then puts the first expression of
        ' the new batch into lb1a.
        If lbTel1.Text = "11-" Or lbTel2.Text = "25-" Or lbTel3.Text = "11-" Or lbTel4.Text = "13-" Or lbTel5.Text = "11-" Or lbTel7.Text = "11-" Then
            ' Hiding both side labels of every row returns all ten lbNa rows to their unanswered
            ' look for the new batch.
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
            ' The texts are emptied rather than hidden, so the labels stay in the layout and the
            ' fill below can write into them again.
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
        ' Exercise 1 keeps its questions in the lbNa row labels. Counter values 2 to 10 write rows
        ' 2 to 10. The value "11-" starts the second batch in row 1, and 12 to 20 continue in rows
        ' 2 to 10. For example, lbTel1 = "14" writes "  4 : 4" into lb4a.
        If lbTel1.Text = "2" Then lb2a.Text = "  7 : 7"
        If lbTel1.Text = "3" Then lb3a.Text = "  3 : 1"
        If lbTel1.Text = "4" Then lb4a.Text = "10 : 1"
        If lbTel1.Text = "5" Then lb5a.Text = "  1 : 1"
        If lbTel1.Text = "6" Then lb6a.Text = "  5 : 1"
        If lbTel1.Text = "7" Then lb7a.Text = "  9 : 1"
        If lbTel1.Text = "8" Then lb8a.Text = "  6 : 6"
        If lbTel1.Text = "9" Then lb9a.Text = "  5 : 5"
        If lbTel1.Text = "10" Then lb10a.Text = "  9 : 9"

        ' The trailing dash makes "11-" a different string from "11", so this single value both
        ' triggers the reset above and places the first expression of the second batch.
        If lbTel1.Text = "11-" Then lb1a.Text = "  4 : 1"
        If lbTel1.Text = "12" Then lb2a.Text = "  6 : 1"
        If lbTel1.Text = "13" Then lb3a.Text = "  2 : 1"
        If lbTel1.Text = "14" Then lb4a.Text = "  4 : 4"
        If lbTel1.Text = "15" Then lb5a.Text = "10 : 10"
        If lbTel1.Text = "16" Then lb6a.Text = "  3 : 3"
        If lbTel1.Text = "17" Then lb7a.Text = "  2 : 2"
        If lbTel1.Text = "18" Then lb8a.Text = "  8 : 8"
        If lbTel1.Text = "19" Then lb9a.Text = "  8 : 1"
        If lbTel1.Text = "20" Then lb10a.Text = "  0 : 1"

        ' Exercise 3 has the same layout as exercise 1 and reuses the same lbNa labels. If both
        ' counters matched, the later assignment here would overwrite exercise 1's text.
        If lbTel3.Text = "2" Then lb2a.Text = "14 : 7"
        If lbTel3.Text = "3" Then lb3a.Text = "  6 : 2"
        If lbTel3.Text = "4" Then lb4a.Text = "20 : 2"
        If lbTel3.Text = "5" Then lb5a.Text = "  2 : 1"
        If lbTel3.Text = "6" Then lb6a.Text = "10 : 2"
        If lbTel3.Text = "7" Then lb7a.Text = "18 : 2"
        If lbTel3.Text = "8" Then lb8a.Text = "12 : 6"
        If lbTel3.Text = "9" Then lb9a.Text = "10 : 5"
        If lbTel3.Text = "10" Then lb10a.Text = "18 : 9"

        If lbTel3.Text = "11-" Then lb1a.Text = "  8 : 2"
        If lbTel3.Text = "12" Then lb2a.Text = "12 : 2"
        If lbTel3.Text = "13" Then lb3a.Text = "  2 : 2"
        If lbTel3.Text = "14" Then lb4a.Text = "  8 : 4"
        If lbTel3.Text = "15" Then lb5a.Text = "20 : 10"
        If lbTel3.Text = "16" Then lb6a.Text = "  6 : 3"
        If lbTel3.Text = "17" Then lb7a.Text = "  4 : 2"
        If lbTel3.Text = "18" Then lb8a.Text = "16 : 8"
        If lbTel3.Text = "19" Then lb9a.Text = "16 : 2"
        If lbTel3.Text = "20" Then lb10a.Text = "  0 : 2"

        ' Exercise 5 follows the same pattern. For example, lbTel5 = "3" writes "15 : 5" into
        ' lb3a, and lbTel5 = "13" writes "10 : 5" into the same label.
        If lbTel5.Text = "2" Then lb2a.Text = "35 : 7"
        If lbTel5.Text = "3" Then lb3a.Text = "15 : 5"
        If lbTel5.Text = "4" Then lb4a.Text = "50 : 5"
        If lbTel5.Text = "5" Then lb5a.Text = "  5 : 1"
        If lbTel5.Text = "6" Then lb6a.Text = "  5 : 5"
        If lbTel5.Text = "7" Then lb7a.Text = "45 : 5"
        If lbTel5.Text = "8" Then lb8a.Text = "30 : 6"
        If lbTel5.Text = "9" Then lb9a.Text = "25 : 5"
        If lbTel5.Text = "10" Then lb10a.Text = "45 : 9"

        If lbTel5.Text = "11-" Then lb1a.Text = "20 : 5"
        If lbTel5.Text = "12" Then lb2a.Text = "30 : 5"
        If lbTel5.Text = "13" Then lb3a.Text = "10 : 5"
        If lbTel5.Text = "14" Then lb4a.Text = "20 : 4"
        If lbTel5.Text = "15" Then lb5a.Text = "50 : 10"
        If lbTel5.Text = "16" Then lb6a.Text = "15 : 3"
        If lbTel5.Text = "17" Then lb7a.Text = "10 : 2"
        If lbTel5.Text = "18" Then lb8a.Text = "40 : 8"
        If lbTel5.Text = "19" Then lb9a.Text = "40 : 5"
        If lbTel5.Text = "20" Then lb10a.Text = "  0 : 5"

        ' Exercise 7 is the last block that writes to the lbNa labels. The leading spaces in some
        ' texts pad the single-digit dividends so they line up with the two- and three-digit ones.
        If lbTel7.Text = "2" Then lb2a.Text = "70 : 7"
        If lbTel7.Text = "3" Then lb3a.Text = "30 : 10"
        If lbTel7.Text = "4" Then lb4a.Text = "10 : 1"
        If lbTel7.Text = "5" Then lb5a.Text = "10 : 10"
        If lbTel7.Text = "6" Then lb6a.Text = "50 : 10"
        If lbTel7.Text = "7" Then lb7a.Text = "90 : 10"
        If lbTel7.Text = "8" Then lb8a.Text = "60 : 6"
        If lbTel7.Text = "9" Then lb9a.Text = "50 : 5"
        If lbTel7.Text = "10" Then lb10a.Text = "90 : 9"

        If lbTel7.Text = "11-" Then lb1a.Text = "40 : 10"
        If lbTel7.Text = "12" Then lb2a.Text = "60 : 10"
        If lbTel7.Text = "13" Then lb3a.Text = "20 : 10"
        If lbTel7.Text = "14" Then lb4a.Text = "40 : 4"
        If lbTel7.Text = "15" Then lb5a.Text = "100 : 10"
        If lbTel7.Text = "16" Then lb6a.Text = "30 : 3"
        If lbTel7.Text = "17" Then lb7a.Text = "20 : 2"
        If lbTel7.Text = "18" Then lb8a.Text = "80 : 8"
        If lbTel7.Text = "19" Then lb9a.Text = "80 : 10"
        If lbTel7.Text = "20" Then lb10a.Text = "  0 : 10"

        ' The even exercises use twenty separate labels, lb2 to lb20, one per counter value. That
        ' is why this block and those below test "11" without a dash and need no reset between
        ' batches.
        If lbTel2.Text = "2" Then lb2.Text = "  7 : 7"
        If lbTel2.Text = "3" Then lb3.Text = "  3 : 1"
        If lbTel2.Text = "4" Then lb4.Text = "10 : 1"
        If lbTel2.Text = "5" Then lb5.Text = "  1 : 1"
        If lbTel2.Text = "6" Then lb6.Text = "  5 : 1"
        If lbTel2.Text = "7" Then lb7.Text = "  9 : 1"
        If lbTel2.Text = "8" Then lb8.Text = " 6 : 6"
        If lbTel2.Text = "9" Then lb9.Text = "  5 : 5"
        If lbTel2.Text = "10" Then lb10.Text = "  9 : 9"

        ' Values 11 to 20 fill the second set of labels. For example, lbTel2 = "17" writes "  2 :
        ' 2" into lb17.
        If lbTel2.Text = "11" Then lb11.Text = "  4 : 1"
        If lbTel2.Text = "12" Then lb12.Text = "  6 : 1"
        If lbTel2.Text = "13" Then lb13.Text = "  2 : 1"
        If lbTel2.Text = "14" Then lb14.Text = "  4 : 4"
        If lbTel2.Text = "15" Then lb15.Text = "10 : 10"
        If lbTel2.Text = "16" Then lb16.Text = "  3 : 3"
        If lbTel2.Text = "17" Then lb17.Text = "  2 : 2"
        If lbTel2.Text = "18" Then lb18.Text = "  8 : 8"
        If lbTel2.Text = "19" Then lb19.Text = "  8 : 1"
        If lbTel2.Text = "20" Then lb20.Text = "  0 : 1"

        ' Exercise 4 writes into the same lb2 to lb20 labels as exercise 2, and its lines run
        ' after exercise 2's.
        If lbTel4.Text = "2" Then lb2.Text = "14 : 7"
        If lbTel4.Text = "3" Then lb3.Text = "  6 : 2"
        If lbTel4.Text = "4" Then lb4.Text = "20 : 2"
        If lbTel4.Text = "5" Then lb5.Text = "  2 : 2"
        If lbTel4.Text = "6" Then lb6.Text = "10 : 2"
        If lbTel4.Text = "7" Then lb7.Text = "18 : 2"
        If lbTel4.Text = "8" Then lb8.Text = "12 : 6"
        If lbTel4.Text = "9" Then lb9.Text = "10 : 5"
        If lbTel4.Text = "10" Then lb10.Text = "18 : 9"

        If lbTel4.Text = "11" Then lb11.Text = "  8 : 2"
        If lbTel4.Text = "12" Then lb12.Text = "12 : 2"
        If lbTel4.Text = "13" Then lb13.Text = "  2 : 1"
        If lbTel4.Text = "14" Then lb14.Text = "  4 : 2"
        If lbTel4.Text = "15" Then lb15.Text = "20 : 10"
        If lbTel4.Text = "16" Then lb16.Text = "  8 : 4"
        If lbTel4.Text = "17" Then lb17.Text = "  6 : 3"
        If lbTel4.Text = "18" Then lb18.Text = "16 : 8"
        If lbTel4.Text = "19" Then lb19.Text = "16 : 2"
        If lbTel4.Text = "20" Then lb20.Text = "  0 : 2"

        ' Exercise 6 follows the same layout. For example, lbTel6 = "9" writes "  5 : 1" into lb9.
        If lbTel6.Text = "2" Then lb2.Text = "35 : 7"
        If lbTel6.Text = "3" Then lb3.Text = "15 : 5"
        If lbTel6.Text = "4" Then lb4.Text = "50 : 5"
        If lbTel6.Text = "5" Then lb5.Text = "  5 : 5"
        If lbTel6.Text = "6" Then lb6.Text = "25 : 5"
        If lbTel6.Text = "7" Then lb7.Text = "45 : 5"
        If lbTel6.Text = "8" Then lb8.Text = "30 : 6"
        If lbTel6.Text = "9" Then lb9.Text = "  5 : 1"
        If lbTel6.Text = "10" Then lb10.Text = "45 : 9"

        If lbTel6.Text = "11" Then lb11.Text = "20 : 5"
        If lbTel6.Text = "12" Then lb12.Text = "30 : 5"
        If lbTel6.Text = "13" Then lb13.Text = "10 : 5"
        If lbTel6.Text = "14" Then lb14.Text = "20 : 4"
        If lbTel6.Text = "15" Then lb15.Text = "50 : 10"
        If lbTel6.Text = "16" Then lb16.Text = "15 : 3"
        If lbTel6.Text = "17" Then lb17.Text = "10 : 2"
        If lbTel6.Text = "18" Then lb18.Text = "40 : 8"
        If lbTel6.Text = "19" Then lb19.Text = "40 : 5"
        If lbTel6.Text = "20" Then lb20.Text = "  0 : 5"

        ' Exercise 8 is the last writer to these labels, so if more than one even counter matched,
        ' its text would be the one that stays.
        If lbTel8.Text = "2" Then lb2.Text = "70 : 7"
        If lbTel8.Text = "3" Then lb3.Text = "30 : 10"
        If lbTel8.Text = "4" Then lb4.Text = "10 : 1"
        If lbTel8.Text = "5" Then lb5.Text = "10 : 10"
        If lbTel8.Text = "6" Then lb6.Text = "50 : 10"
        If lbTel8.Text = "7" Then lb7.Text = "90 : 10"
        If lbTel8.Text = "8" Then lb8.Text = "60 : 6"
        If lbTel8.Text = "9" Then lb9.Text = "50 : 5"
        If lbTel8.Text = "10" Then lb10.Text = "90 : 9"

        If lbTel8.Text = "11" Then lb11.Text = "40 : 10"
        If lbTel8.Text = "12" Then lb12.Text = "60 : 10"
        If lbTel8.Text = "13" Then lb13.Text = "20 : 10"
        If lbTel8.Text = "14" Then lb14.Text = "40 : 4"
        If lbTel8.Text = "15" Then lb15.Text = "100 : 10"
        If lbTel8.Text = "16" Then lb16.Text = "30 : 3"
        If lbTel8.Text = "17" Then lb17.Text = "20 : 2"
        If lbTel8.Text = "18" Then lb18.Text = "80 : 8"
        If lbTel8.Text = "19" Then lb19.Text = "80 : 10"
        If lbTel8.Text = "20" Then lb20.Text = "  0 : 10"

        ' A counter value of "100" marks a finished exercise. The panels are hidden and the
        ' evaluation panel is shown, and this happens before the scoring and messages below fill
        ' that panel.
        If lbTel1.Text = "100" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or lbTel4.Text = "100" Or lbTel5.Text = "100" Or lbTel6.Text = "100" Or lbTel7.Text = "100" Or lbTel8.Text = "100" Then
            Panel1.Visible = False
            Panel2.Visible = False
            goed3a.Visible = False
            goed3.Visible = False
            evaluatiepanel.Visible = True
        End If
        ' And binds tighter than Or, so this tests eight groups, each pairing one finished counter
        ' with Totaal = "20" and op >= "24". Neither operator short-circuits, so every operand is
        ' evaluated. Only this combination scores "-".
        If lbTel1.Text = "100" And Totaal = "20" And op >= "24" Or lbTel2.Text = "100" And Totaal = "20" And op >= "24" Or lbTel3.Text = "100" And Totaal = "20" And op >= "24" Or lbTel4.Text = "100" And Totaal = "20" And op >= "24" Or lbTel5.Text = "100" And Totaal = "20" And op >= "24" Or lbTel6.Text = "100" And Totaal = "20" And op >= "24" Or lbTel7.Text = "100" And Totaal = "20" And op >= "24" Or lbTel8.Text = "100" And Totaal = "20" And op >= "24" Then
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "100" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or lbTel4.Text = "100" Or lbTel5.Text = "100" Or lbTel6.Text = "100" Or lbTel7.Text = "100" Or lbTel8.Text = "100" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        'invoegen
        If lbTel1.Text = "100" Then
            ' Only the first counter at "100" in the order 1 to 8 is stored. The first argument is
            ' that exercise's fixed description, and the rest are the learner fields, the Goed and
            ' Fout counts, and the label values just set.
            resultaat_invoegen("1-DEELTAFELS 1-2-5-10 -- de deeltafel van 1 en de omkeringen koppelen aan de vermenigvuldigingen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "100" Then
            resultaat_invoegen("2-DEELTAFELS 1-2-5-10 -- bij deeltafel 1 en omkeringen op de passende quotiënten klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "100" Then
            resultaat_invoegen("3-DEELTAFELS 1-2-5-10 -- de deeltafel van 2 en de omkeringen koppelen aan de vermenigvuldigingen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "100" Then
            resultaat_invoegen("4-DEELTAFELS 1-2-5-10 -- bij deeltafel 2 en omkeringen op de passende quotiënten klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "100" Then
            resultaat_invoegen("5-DEELTAFELS 1-2-5-10 -- de deeltafel van 5 en de omkeringen koppelen aan de vermenigvuldigingen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "100" Then
            resultaat_invoegen("6-DEELTAFELS 1-2-5-10 -- bij deeltafel 5 en omkeringen op de passende quotiënten klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel7.Text = "100" Then
            resultaat_invoegen("7-DEELTAFELS 1-2-5-10 -- de deeltafel van 10 en de omkeringen koppelen aan de vermenigvuldigingen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel8.Text = "100" Then
            resultaat_invoegen("8-DEELTAFELS 1-2-5-10 -- bij deeltafel 10 en omkeringen op de passende quotiënten klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If

        'EIND evaluatie
        If lbTel1.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' After a fail the menu hint points back to the same exercise number. After a pass it
            ' points to the next number, so exercise 1 sends the learner to number 2.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."

        ElseIf lbTel7.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."

        ElseIf lbTel8.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."

        End If

    End Sub

End Class
