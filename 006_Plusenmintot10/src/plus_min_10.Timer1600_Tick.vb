' Drives the step-by-step feedback of a plus-and-minus-to-10 exercise form from a one-shot timer
' tick. Each tick first clears the correct-answer indicators and prompts left by the previous
' answer. It then reads six step counters held as label text, lbTel1 to lbTel6, one per exercise,
' to choose the next prompt, help sentence, worked example and helper graphics. When a counter
' reaches its end value it opens the evaluation panel, grades the run from Totaal and op, plays a
' sound, stores the result through resultaat_invoegen and shows an evaluation picture and message.
' The counters, Totaal, op, Goed and Fout are only read here, never written.
Partial Public Class plus_min_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disabling the timer first makes each tick a single pass, so the next feedback round only
    ''' runs once other code enables Timer1600 again. All state comes from label text, so every test
    ''' compares against the exact counter text.
    ''' </summary>
    Private Sub Timer1600_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1600.Tick
        Timer1600.Enabled = False
        ' Only the first group whose correct-answer label is visible gets cleared, tried in the
        ' order 1, 2, 3. If indicators of group 1 and group 2 were both visible, only group 1
        ' would be hidden on this tick.
        If goed1a.Visible = True Or goed1b.Visible = True Then			'(goed1*=goede antwoord) ( raad1=vraag klik op passend vakje)
            klikX.Visible = False
            klikY.Visible = False
            hulp1a.Visible = False
            hulp1b.Visible = False
            goed1a.Visible = False
            goed1b.Visible = False
            raad1.Visible = False
        ElseIf goed2a.Visible = True Or goed2b.Visible = True Then
            klikX.Visible = False
            klikY.Visible = False
            hulp1a.Visible = False
            hulp1b.Visible = False
            goed2a.Visible = False
            goed2b.Visible = False
            raad2.Visible = False
            spl52.Visible = False
            spl53.Visible = False
            spl72.Visible = False
        ElseIf goed3a.Visible = True Or goed3b.Visible = True Then
            ' Clearing group 3 also brings back the btOef1a and btOef1b buttons, while the other
            ' two groups only hide controls.
            btOef1a.Visible = True
            btOef1b.Visible = True
            goed3a.Visible = False
            goed3b.Visible = False
            hulp1a.Visible = False
            hulp1b.Visible = False
            raad4.Visible = False
        End If
        ' The raad0 prompt is chosen from the counters, and the first matching branch wins, so the
        ' order of these tests sets priority. Example: lbTel1 = "16" gives the swap-the-terms
        ' prompt and the later branches are not checked. If no counter matches, raad0 keeps its
        ' previous text.
        If lbTel1.Text = "6" Or lbTel1.Text = "16" Or lbTel1.Text = "26" Or lbTel1.Text = "36" Or lbTel2.Text = "8" Or lbTel2.Text = "18" Or lbTel2.Text = "28" Or lbTel2.Text = "38" Then
            raad0.Text = "Verwissel nu de termen van plaats, " & tbNaam.Text & " !"
        ElseIf lbTel3.Text = "8" Or lbTel3.Text = "18" Or lbTel3.Text = "28" Or lbTel3.Text = "38" Or lbTel4.Text = "6" Or lbTel4.Text = "16" Or lbTel4.Text = "26" Or lbTel4.Text = "36" Then
            raad0.Text = "Verwissel nu de getallen van plaats, " & tbNaam.Text & " !"
        ElseIf lbTel1.Text = "2" Or lbTel1.Text = "4" Or lbTel1.Text = "7" Or lbTel1.Text = "12" Or lbTel1.Text = "17" Or lbTel1.Text = "22" Or lbTel1.Text = "27" Or lbTel1.Text = "32" Or lbTel1.Text = "37" Or lbTel2.Text = "2" Or lbTel2.Text = "4" Or lbTel2.Text = "7" Or lbTel2.Text = "9" Or lbTel2.Text = "12" Or lbTel2.Text = "14" Or lbTel2.Text = "17" Or lbTel2.Text = "19" Or lbTel2.Text = "22" Or lbTel2.Text = "24" Or lbTel2.Text = "27" Or lbTel2.Text = "29" Or lbTel2.Text = "32" Or lbTel2.Text = "34" Or lbTel2.Text = "37" Or lbTel2.Text = "39" Or lbTel3.Text = "2" Or lbTel3.Text = "4" Or lbTel3.Text = "7" Or lbTel3.Text = "9" Or lbTel3.Text = "12" Or lbTel3.Text = "14" Or lbTel3.Text = "17" Or lbTel3.Text = "19" Or lbTel3.Text = "22" Or lbTel3.Text = "24" Or lbTel3.Text = "27" Or lbTel3.Text = "29" Or lbTel3.Text = "32" Or lbTel3.Text = "34" Or lbTel3.Text = "37" Or lbTel3.Text = "39" Or lbTel4.Text = "2" Or lbTel4.Text = "7" Or lbTel4.Text = "12" Or lbTel4.Text = "17" Or lbTel4.Text = "22" Or lbTel4.Text = "27" Or lbTel4.Text = "32" Or lbTel4.Text = "37" Then
            raad0.Text = "Klik op het passende gele vakje, " & tbNaam.Text & " !"
        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "13" Or lbTel2.Text = "23" Or lbTel2.Text = "33" Then
            raad0.Text = "Klik op de kleinste term, " & tbNaam.Text & " !"
        ElseIf lbTel2.Text = "6" Or lbTel2.Text = "16" Or lbTel2.Text = "26" Or lbTel2.Text = "36" Then
            raad0.Text = "De uitkomst moet vooraan, " & tbNaam.Text & " !"
        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "13" Or lbTel3.Text = "23" Or lbTel3.Text = "33" Then
            raad0.Text = "Klik op het kleinste getal, " & tbNaam.Text & " !"
        ElseIf lbTel3.Text = "6" Or lbTel3.Text = "16" Or lbTel3.Text = "26" Or lbTel3.Text = "36" Then
            raad0.Text = "Het aftrektal moet vooraan, " & tbNaam.Text & " !"
        End If
        ' The hulp1 help text depends on lbTel5 alone and is only ever made visible here. This
        ' block is independent of the raad0 chain above, so both can change on the same tick.
        ' Unmatched values leave hulp1 as it was.
        If lbTel5.Text = "31" Or lbTel5.Text = "35" Or lbTel5.Text = "81" Then
            hulp1.Visible = True
            hulp1.Text = tbNaam.Text & ", het  grootste  getal  komt  altijd  VOOR  het  MIN-teken." 'zet grootste getal VOOR min-teken
        ElseIf lbTel5.Text = "11" Or lbTel5.Text = "61" Or lbTel5.Text = "111" Or lbTel5.Text = "32" Or lbTel5.Text = "82" Or lbTel5.Text = "132" Then
            hulp1.Visible = True
            hulp1.Text = "Klik op het kleinste getal in het gele vakje, " & tbNaam.Text & " !"
        ElseIf lbTel5.Text = "21" Or lbTel5.Text = "25" Or lbTel5.Text = "71" Or lbTel5.Text = "75" Then
            hulp1.Visible = True
            hulp1.Text = "Ik verwissel de getallen van plaats, " & tbNaam.Text & " !"
        ElseIf lbTel5.Text = "42" Or lbTel5.Text = "92" Then
            hulp1.Visible = True
            hulp1.Text = tbNaam.Text & ", verwissel de getallen van plaats."
        End If
        ' Worked example text in hulp1b for exercise 5. Values such as "31" and "11" also matched
        ' the hulp1 block above, so on those steps the pupil gets both a help sentence and an
        ' example.
        If lbTel5.Text = "14" Or lbTel5.Text = "24" Or lbTel5.Text = "64" Or lbTel5.Text = "74" Or lbTel5.Text = "114" Or lbTel5.Text = "124" Then
            hulp1b.Text = "Voorbeeld :     5 = 2 + 3  5 = 3 + 2"
        ElseIf lbTel5.Text = "34" Or lbTel5.Text = "44" Or lbTel5.Text = "84" Or lbTel5.Text = "94" Or lbTel5.Text = "134" Or lbTel5.Text = "144" Then
            hulp1b.Text = "Voorbeeld :     2 = 5 - 3  3 = 5 - 2"
        ElseIf lbTel5.Text = "31" Or lbTel5.Text = "41" Or lbTel5.Text = "81" Or lbTel5.Text = "91" Or lbTel5.Text = "131" Then
            hulp1b.Text = "Voorbeeld :     5 - 2 = 3  5 - 3 = 2"
        ElseIf lbTel5.Text = "11" Or lbTel5.Text = "21" Or lbTel5.Text = "61" Or lbTel5.Text = "71" Or lbTel5.Text = "111" Or lbTel5.Text = "121" Then
            hulp1b.Text = "Voorbeeld :    2 + 3 = 5  3 + 2 = 5"
        End If
        ' Each helper graphic is shown on one lbTel5 step and hidden on a later one, so it stays
        ' up for the steps in between. For example, wplus appears at "14" and disappears at "15",
        ' while spl27 appears at "104" and stays through "105" until "106".
        If lbTel5.Text = "14" Or lbTel5.Text = "24" Or lbTel5.Text = "64" Or lbTel5.Text = "74" Then
            wplus.Visible = True
        ElseIf lbTel5.Text = "34" Or lbTel5.Text = "84" Then
            wmin.Visible = True
        ElseIf lbTel5.Text = "44" Or lbTel5.Text = "94" Then
            wminx.Visible = True
        ElseIf lbTel5.Text = "104" Then
            spl27.Visible = True
        ElseIf lbTel5.Text = "4" Then
            spl25.Visible = True
        ElseIf lbTel5.Text = "54" Then
            spl35.Visible = True
        End If
        If lbTel5.Text = "15" Or lbTel5.Text = "25" Or lbTel5.Text = "65" Or lbTel5.Text = "75" Then
            wplus.Visible = False
        ElseIf lbTel5.Text = "35" Or lbTel5.Text = "85" Then
            wmin.Visible = False
        ElseIf lbTel5.Text = "45" Or lbTel5.Text = "95" Then
            wminx.Visible = False
        ElseIf lbTel5.Text = "106" Then
            spl27.Visible = False
        ElseIf lbTel5.Text = "6" Then
            spl25.Visible = False
        ElseIf lbTel5.Text = "56" Then
            spl35.Visible = False
        End If
        ' Puts a "?" into one specific label per lbTel6 value. The label is only written and never
        ' cleared here, so it keeps the "?" until other code changes it.
        If lbTel6.Text = "2" Then
            lb14.Text = "?"
        ElseIf lbTel6.Text = "3" Then
            lb17.Text = "?"
        ElseIf lbTel6.Text = "4" Then
            lb19.Text = "?"
        ElseIf lbTel6.Text = "11" Then
            lb22.Text = "?"
        ElseIf lbTel6.Text = "12" Then
            lb24.Text = "?"
        ElseIf lbTel6.Text = "13" Then
            lb27.Text = "?"
        ElseIf lbTel6.Text = "14" Then
            lb29.Text = "?"
        ElseIf lbTel6.Text = "21" Then
            lb32.Text = "?"
        ElseIf lbTel6.Text = "22" Then
            lb34.Text = "?"
        ElseIf lbTel6.Text = "23" Then
            lb37.Text = "?"
        ElseIf lbTel6.Text = "24" Then
            lb39.Text = "?"
        ElseIf lbTel6.Text = "31" Then
            lb42.Text = "?"
        ElseIf lbTel6.Text = "32" Then
            lb44.Text = "?"
        ElseIf lbTel6.Text = "33" Then
            lb47.Text = "?"
        ElseIf lbTel6.Text = "34" Then
            lb49.Text = "?"
        End If
        ' Worked example text for exercise 6. This block runs after the lbTel5 example block, so
        ' its text wins if both counters match on the same tick. lbTel6 "3", for instance, both
        ' marks lb17 above and selects the minus example here.
        If lbTel6.Text = "3" Or lbTel6.Text = "13" Or lbTel6.Text = "43" Or lbTel6.Text = "53" Or lbTel6.Text = "83" Or lbTel6.Text = "93" Or lbTel6.Text = "123" Or lbTel6.Text = "133" Or lbTel6.Text = "163" Or lbTel6.Text = "173" Then
            hulp1b.Text = "Voorbeeld :     5 - 2 = 3  5 - 3 = 2"
        ElseIf lbTel6.Text = "21" Or lbTel6.Text = "31" Or lbTel6.Text = "61" Or lbTel6.Text = "71" Or lbTel6.Text = "101" Or lbTel6.Text = "111" Or lbTel6.Text = "141" Or lbTel6.Text = "151" Or lbTel6.Text = "181" Or lbTel6.Text = "191" Then
            hulp1b.Text = "Voorbeeld :    2 + 3 = 5  3 + 2 = 5"
        ElseIf lbTel6.Text = "11" Or lbTel6.Text = "51" Or lbTel6.Text = "91" Or lbTel6.Text = "131" Or lbTel6.Text = "171" Then
            hulp1b.Text = "Voorbeeld :     2 = 5 - 3  3 = 5 - 2"
        ElseIf lbTel6.Text = "23" Or lbTel6.Text = "33" Or lbTel6.Text = "63" Or lbTel6.Text = "73" Or lbTel6.Text = "103" Or lbTel6.Text = "113" Or lbTel6.Text = "143" Or lbTel6.Text = "153" Or lbTel6.Text = "183" Or lbTel6.Text = "193" Then
            hulp1b.Text = "Voorbeeld :    5 = 2 + 3  5 = 3 + 2"
        End If
        ' The finishing value per counter is 41 for exercises 1 to 4, 151 for exercise 5 and 201
        ' for exercise 6. The same test recurs in the next three blocks, each handling one part of
        ' the end-of-run work.
        If lbTel1.Text = "41" Or lbTel2.Text = "41" Or lbTel3.Text = "41" Or lbTel4.Text = "41" Or lbTel5.Text = "151" Or lbTel6.Text = "201" Then
            goed3a.Visible = False
            goed3b.Visible = False
            evaluatiepanel.Visible = True
        End If
        ' The fail branch is tested first. A finished counter paired with its Totaal (40, 90 or
        ' 80) and an op compared with >= against Totaal plus four gets voldoende "-". Any other
        ' finished run falls to the ElseIf and gets "+". Example: exercise 5 finished with op "91"
        ' does not meet >= "94", so it is graded "+" with the clap sound.
        If (lbTel1.Text = "41" And Totaal = "40" And op >= "44") Or (lbTel2.Text = "41" And Totaal = "40" And op >= "44") Or (lbTel3.Text = "41" And Totaal = "40" And op >= "44") Or (lbTel4.Text = "41" And Totaal = "40" And op >= "44") Or (lbTel5.Text = "151" And Totaal = "90" And op >= "94") Or (lbTel6.Text = "201" And Totaal = "80" And op >= "84") Then
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            ' The fail grade gets the logoff sound; the pass grade below gets the clap sound
            ' instead.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "41" Or lbTel2.Text = "41" Or lbTel3.Text = "41" Or lbTel4.Text = "41" Or lbTel5.Text = "151" Or lbTel6.Text = "201" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' Stores one result per finished run, and the description string names the exercise number
        ' 1 to 6 that matches the counter. Because this runs after the grading block, voldoende
        ' carries the "+" or "-" just set, and tijd and tempo carry the "0" written there.
        If lbTel1.Text = "41" Then
            resultaat_invoegen("1-PLUS EN MIN TOT 10 -- termen en bewerkingssymbolen op de juiste plaats zetten", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "41" Then
            resultaat_invoegen("2-PLUS EN MIN TOT 10 -- met de uitkomst vooraan termen en symbolen op de juiste plaats zetten", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "41" Then
            resultaat_invoegen("3-PLUS EN MIN TOT 10 -- aftrektal, aftrekker en symbolen op de juiste plaats zetten", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "41" Then
            resultaat_invoegen("4-PLUS EN MIN TOT 10 -- met verschil vooraan Aftr, aftr en symbolen op de juiste plaats zetten", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "151" Then
            resultaat_invoegen("5-PLUS EN MIN TOT 10 -- met 3 getallen 4 plus- en 4 min-sommen maken door klikken op de getallen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "201" Then
            resultaat_invoegen("6-PLUS EN MIN TOT 10 -- met 3 getallen 4 plus- en 4 min-sommen maken door klikken op de symbolen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If
        ' Evaluation message per exercise. op equal to Totaal gives the all-correct text with
        ' picBlij, and Totaal+1 gives the one-mistake text with picBlij. Totaal+2 and +3 give the
        ' two- and three-mistake texts with picFier, and the >= test gives the too-many-mistakes
        ' text with picSip. Example: exercise 1 finished with op "42" shows picFier and "Twee
        ' fouten", and sends the pupil to menu number 2.
        If lbTel1.Text = "41" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "41" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "41" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "41" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "41" And Totaal = "40" And op >= "44" Then
            ' Only the fail branch points back to the same menu number; each pass branch points to
            ' the next exercise.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "41" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "41" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "41" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "41" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "41" And Totaal = "40" And op >= "44" Then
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
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "41" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "41" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "41" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "41" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "41" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "41" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "41" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        ElseIf lbTel5.Text = "151" And Totaal = "90" And op = "90" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "151" And Totaal = "90" And op = "91" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "151" And Totaal = "90" And op = "92" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "151" And Totaal = "90" And op = "93" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "151" And Totaal = "90" And op >= "94" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        ElseIf lbTel6.Text = "201" And Totaal = "80" And op = "80" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "201" And Totaal = "80" And op = "81" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "201" And Totaal = "80" And op = "82" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "201" And Totaal = "80" And op = "83" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "201" And Totaal = "80" And op >= "84" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
        End If
    End Sub
End Class
