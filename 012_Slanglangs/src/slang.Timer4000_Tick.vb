' Handles the tick of Timer4000 on the slang form. On each tick it hides the feedback controls and
' advances two exercises whose progress is kept as text in the labels lbTel3 and lbTel6. It fills
' in the next word labels and, halfway through each of those exercises, loads a second word list.
' When any of the six counters lbTel1 to lbTel6 reaches its end value, it shows the evaluation
' panel and sets the + or - mark. When Totaal is also "30", it records a result through
' resultaat_invoegen and picks a picture and message from the value of op. Labels act as the
' shared state, so the order of the blocks below matters within a single tick.
Partial Public Class slang
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does everything in one pass of ordered If blocks. Later blocks read label texts that earlier
    ''' blocks in the same tick may have just changed.
    ''' </summary>
    Private Sub Timer4000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4000.Tick
        'TIMER 4000 

        Timer4000.Enabled = False
        ' Only the first visible feedback control among goed3, goed1a and goed2a is hidden, along
        ' with its related controls. If none of them is visible, nothing is hidden.
        If goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
            klikX.Visible = False

            ' Only the goed3 case brings btOef back into view. The other two cases just hide the
            ' feedback and the balloon.
            btOef.Visible = True
        ElseIf goed1a.Visible = True Then
            goed1a.Visible = False
            raad1.Visible = False
            ballon.Visible = False

        ElseIf goed2a.Visible = True Then
            goed2a.Visible = False
            raad2.Visible = False
            ballon.Visible = False

        End If

        'AFSPRAKEN met TELWOORD
        If lbTel3.Text = "16" Then
            ' This block runs only while lbTel3 reads exactly "16". Changing it to "16-" stops the
            ' block from running again on later ticks. It also lets the chain below match "16-" in
            ' this same tick, so this block must stay above that chain. It then loads the second
            ' list of words into lb1 to lb16.
            lbTel3.Text = "16-"
            lb1a1.Text = "morst"

            lb1.Text = "snorkt"
            lb2.Text = "glans"
            lb3.Text = "sport"
            lb4.Text = "staart"
            lb5.Text = "smart"
            lb6.Text = "strook"
            lb7.Text = "angst"
            lb8.Text = "kerst"
            lb9.Text = "storm"
            lb10.Text = "sproet"
            lb11.Text = "knort"
            lb12.Text = "proost"
            lb13.Text = "krast"
            lb14.Text = "start"
            lb15.Text = "stort"
            lb16.Text = "grenst"

            ' Clears the answer labels for the second half. lb1a1 keeps "morst" and is not
            ' cleared. lb16a1 and lb16a2 are not touched here.
            lb2a1.Text = ""
            lb3a1.Text = ""
            lb4a1.Text = ""
            lb5a1.Text = ""
            lb6a1.Text = ""
            lb7a1.Text = ""
            lb8a1.Text = ""
            lb9a1.Text = ""
            lb10a1.Text = ""
            lb11a1.Text = ""
            lb12a1.Text = ""
            lb13a1.Text = ""
            lb14a1.Text = ""
            lb15a1.Text = ""

            lb1a2.Text = ""
            lb2a2.Text = ""
            lb3a2.Text = ""
            lb4a2.Text = ""
            lb5a2.Text = ""
            lb6a2.Text = ""
            lb7a2.Text = ""
            lb8a2.Text = ""
            lb9a2.Text = ""
            lb10a2.Text = ""
            lb11a2.Text = ""
            lb12a2.Text = ""
            lb13a2.Text = ""
            lb14a2.Text = ""
            lb15a2.Text = ""

        End If

        If lbTel3.Text = "2" Then
            ' Each value of lbTel3 from "2" to "15" fills exactly one answer label with its word.
            ' For example, "6" puts "angst" into lb6a1. A value of "1", or any value not listed,
            ' leaves every label unchanged.
            lb2a1.Text = "storm"
        ElseIf lbTel3.Text = "3" Then
            lb3a1.Text = "plaats"
        ElseIf lbTel3.Text = "4" Then
            lb4a1.Text = "koorts"
        ElseIf lbTel3.Text = "5" Then
            lb5a1.Text = "melkt"
        ElseIf lbTel3.Text = "6" Then
            lb6a1.Text = "angst"
        ElseIf lbTel3.Text = "7" Then
            lb7a1.Text = "sproet"
        ElseIf lbTel3.Text = "8" Then
            lb8a1.Text = "merkt"
        ElseIf lbTel3.Text = "9" Then
            lb9a1.Text = "proost"
        ElseIf lbTel3.Text = "10" Then
            lb10a1.Text = "speelt"
        ElseIf lbTel3.Text = "11" Then
            lb11a1.Text = "troost"
        ElseIf lbTel3.Text = "12" Then
            lb12a1.Text = "krijst"
        ElseIf lbTel3.Text = "13" Then
            lb13a1.Text = "straf"
        ElseIf lbTel3.Text = "14" Then
            lb14a1.Text = "sprot"
        ElseIf lbTel3.Text = "15" Then
            lb15a1.Text = "strek"

        ElseIf lbTel3.Text = "16-" Then
            ' "16-" only appears after the block above has run. It writes "morst" into lb1a1
            ' again, and does so on every tick while the counter still reads "16-".
            lb1a1.Text = "morst"
        ElseIf lbTel3.Text = "17" Then
            ' For the second half, counter value n fills label lb(n-15)a1. For example, "20" gives
            ' lb5a1 the word "streng" and "30" gives lb15a1 "stroop". The labels of the first half
            ' are reused.
            lb2a1.Text = "stram"
        ElseIf lbTel3.Text = "18" Then
            lb3a1.Text = "strek"
        ElseIf lbTel3.Text = "19" Then
            lb4a1.Text = "stronk"
        ElseIf lbTel3.Text = "20" Then
            lb5a1.Text = "streng"
        ElseIf lbTel3.Text = "21" Then
            lb6a1.Text = "straat"
        ElseIf lbTel3.Text = "22" Then
            lb7a1.Text = "tronk"
        ElseIf lbTel3.Text = "23" Then
            lb8a1.Text = "trots"
        ElseIf lbTel3.Text = "24" Then
            lb9a1.Text = "slang"
        ElseIf lbTel3.Text = "25" Then
            lb10a1.Text = "koorts"
        ElseIf lbTel3.Text = "26" Then
            lb11a1.Text = "strop"
        ElseIf lbTel3.Text = "27" Then
            lb12a1.Text = "strak"
        ElseIf lbTel3.Text = "28" Then
            lb13a1.Text = "stang"
        ElseIf lbTel3.Text = "29" Then
            lb14a1.Text = "proest"
        ElseIf lbTel3.Text = "30" Then
            lb15a1.Text = "stroop"
        End If

        If lbTel6.Text = "1" And lb1x1.Text <> "" And lb1x2.Text <> "" Then
            ' lbTel6 moves forward only when both answer labels of the current row are non-empty.
            ' For example, at "3" with lb3x1 and lb3x2 both filled, the counter becomes "4" and
            ' lb4x shows "grot". If either label is empty, the counter stays where it is.
            lbTel6.Text = "2"
            lb2x.Text = "stap"


        ElseIf lbTel6.Text = "2" And lb2x1.Text <> "" And lb2x2.Text <> "" Then
            lbTel6.Text = "3"
            lb3x.Text = "stok"

        ElseIf lbTel6.Text = "3" And lb3x1.Text <> "" And lb3x2.Text <> "" Then
            lbTel6.Text = "4"
            lb4x.Text = "grot"

        ElseIf lbTel6.Text = "4" And lb4x1.Text <> "" And lb4x2.Text <> "" Then
            lbTel6.Text = "5"
            lb5x.Text = "slip"

        ElseIf lbTel6.Text = "5" And lb5x1.Text <> "" And lb5x2.Text <> "" Then
            lbTel6.Text = "6"
            lb6x.Text = "kort"

        ElseIf lbTel6.Text = "6" And lb6x1.Text <> "" And lb6x2.Text <> "" Then
            lbTel6.Text = "7"
            lb7x.Text = "klas"


        ElseIf lbTel6.Text = "7" And lb7x1.Text <> "" And lb7x2.Text <> "" Then
            lbTel6.Text = "8-"
            ' The "8-" mark is picked up by the block below in the same tick. A plain "8" is
            ' therefore never seen by this chain.
            lb1x.Text = "ronkt"

        ElseIf lbTel6.Text = "9" And lb1x1.Text <> "" And lb1x2.Text <> "" Then
            ' From "9" onward the rows start again at row 1, so counter value n checks row n-8.
            ' For example, "12" with lb4x1 and lb4x2 filled becomes "13" and shows "slang" in
            ' lb5x.
            lbTel6.Text = "10"
            lb2x.Text = "sprot"

        ElseIf lbTel6.Text = "10" And lb2x1.Text <> "" And lb2x2.Text <> "" Then
            lbTel6.Text = "11"
            lb3x.Text = "strek"

        ElseIf lbTel6.Text = "11" And lb3x1.Text <> "" And lb3x2.Text <> "" Then
            lbTel6.Text = "12"
            lb4x.Text = "trots"

        ElseIf lbTel6.Text = "12" And lb4x1.Text <> "" And lb4x2.Text <> "" Then
            lbTel6.Text = "13"
            lb5x.Text = "slang"

        ElseIf lbTel6.Text = "13" And lb5x1.Text <> "" And lb5x2.Text <> "" Then
            lbTel6.Text = "14"
            lb6x.Text = "kroost"

        ElseIf lbTel6.Text = "14" And lb6x1.Text <> "" And lb6x2.Text <> "" Then
            lbTel6.Text = "15"
            lb7x.Text = "sleet"


        ElseIf lbTel6.Text = "15" And lb7x1.Text <> "" And lb7x2.Text <> "" Then
            lbTel6.Text = "16"
            lb8x.Text = "stram"

        ElseIf lbTel6.Text = "16" And lb8x1.Text <> "" And lb8x2.Text <> "" Then
            ' "17" is the end value of this exercise that the evaluation below tests for. That is
            ' why no new word is shown at this step.
            lbTel6.Text = "17"

        End If

        If lbTel6.Text = "8-" Then
            ' Turns "8-" into "9" straight away and loads the second list of words into lb1 to
            ' lb16. This must run after the chain above so that the switch happens in the same
            ' tick as row 7 being finished.
            lbTel6.Text = "9"
            lb1.Text = "sterk"
            lb2.Text = "strook"
            lb3.Text = "leest"
            lb4.Text = "sport"
            lb5.Text = "trams"
            lb6.Text = "glans"
            lb7.Text = "stort"
            lb8.Text = "steel"
            lb9.Text = "kerst"
            lb10.Text = "tronk"
            lb11.Text = "smart"
            lb12.Text = "koorts"
            lb13.Text = "strop"
            lb14.Text = "langs"
            lb15.Text = "knort"
            lb16.Text = "strot"
            lb1x.Text = "ronkt"
            lb2x.Text = ""
            lb3x.Text = ""
            lb4x.Text = ""
            lb5x.Text = ""
            lb6x.Text = ""
            lb7x.Text = ""
            lb8x.Text = ""
            lb9x.Text = ""

            ' Clears both answer columns. This ensures the row checks above, from counter "9"
            ' onward, start again with empty rows.
            lb1x1.Text = ""
            lb2x1.Text = ""
            lb3x1.Text = ""
            lb4x1.Text = ""
            lb5x1.Text = ""
            lb6x1.Text = ""
            lb7x1.Text = ""
            lb8x1.Text = ""
            lb9x1.Text = ""
            lb1x2.Text = ""
            lb2x2.Text = ""
            lb3x2.Text = ""
            lb4x2.Text = ""
            lb5x2.Text = ""
            lb6x2.Text = ""
            lb7x2.Text = ""
            lb8x2.Text = ""
            lb9x2.Text = ""
        End If

        'VOLDOENDE
        If lbTel1.Text = "151" And Totaal = "30" And op >= "34" Or lbTel2.Text = "151" And Totaal = "30" And op >= "34" _
            Or lbTel3.Text = "31" And Totaal = "30" And op >= "34" Or lbTel4.Text = "121" And Totaal = "30" And op >= "34" Or lbTel5.Text = "151" And Totaal = "30" And op >= "34" Or lbTel6.Text = "17" And Totaal = "30" And op >= "34" Then
            ' Because And binds more tightly than Or, the condition above is true when any one of
            ' the six counters is at its end value and Totaal is "30" and op is at least "34". The
            ' "-" mark set here is later passed to resultaat_invoegen, so it must be set before
            ' that call.
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            raad2.Visible = False
            auteur1.Visible = False

            webstek.Visible = False
            goed3.Visible = False
            ' Plays a different sound file through audio1 for the "-" outcome than the one used
            ' for "+".
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"

        ElseIf lbTel1.Text = "151" Or lbTel2.Text = "151" Or lbTel3.Text = "31" Or lbTel4.Text = "121" Or lbTel5.Text = "151" Or lbTel6.Text = "17" Then
            ' This branch only checks whether a counter has reached its end value. It does not
            ' look at Totaal or op, so every finished exercise that does not meet the "-"
            ' condition gets "+".
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            raad2.Visible = False
            auteur1.Visible = False

            webstek.Visible = False
            goed3.Visible = False
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' RESULTAATBESTAND - QUIZ, CIJFERS

        If lbTel1.Text = "151" And Totaal = "30" Then
            ' Because this is an ElseIf chain, at most one result is recorded per tick, with the
            ' first matching exercise in order 1 to 6 winning. Each call passes the exercise
            ' label, tbFam and tbNaam, the values Goed and Fout, and the mark set just above.
            resultaat_invoegen("1-WOORDPAREN-2 SLANG-LANGS--letters aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel2.Text = "151" And Totaal = "30" Then
            resultaat_invoegen("2-WOORDPAREN-2 KOORTS-STROOK--letters aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel3.Text = "31" And Totaal = "30" Then
            resultaat_invoegen("3-WOORDPAREN-2 SLANG--klikken op LANGS", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel4.Text = "121" And Totaal = "30" Then
            resultaat_invoegen("4-WOORDPAREN-2 KORT-TROK-KROT--letters aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel5.Text = "151" And Totaal = "30" Then
            resultaat_invoegen("5-WOORDTRIO-2 RONKT-TRONK-KNORT--letters aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel6.Text = "17" And Totaal = "30" Then
            resultaat_invoegen("6-WOORDTRIO-2 RONKT--klikken op TRONK-KNORT", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If


        ' Picks the picture and message for the finished exercise from op. "30" and "31" show
        ' picBlij, "32" and "33" show picFier, and "34" or more show picSip. A passing result
        ' points the pupil to the next menu number.
        If lbTel1.Text = "151" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."


        ElseIf lbTel1.Text = "151" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."


        ElseIf lbTel1.Text = "151" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."


        ElseIf lbTel1.Text = "151" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."


        ElseIf lbTel1.Text = "151" And Totaal = "30" And op >= "34" Then
            ' With op at "34" or above, the message sends the pupil back to the same menu number,
            ' here 1, instead of the next one.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "151" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."


        ElseIf lbTel2.Text = "151" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."


        ElseIf lbTel2.Text = "151" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."


        ElseIf lbTel2.Text = "151" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."


        ElseIf lbTel2.Text = "151" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "31" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."


        ElseIf lbTel3.Text = "31" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."


        ElseIf lbTel3.Text = "31" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."


        ElseIf lbTel3.Text = "31" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."


        ElseIf lbTel3.Text = "31" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."


        ElseIf lbTel4.Text = "121" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."


        ElseIf lbTel4.Text = "121" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."


        ElseIf lbTel4.Text = "121" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."


        ElseIf lbTel4.Text = "121" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."


        ElseIf lbTel4.Text = "121" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."


        ElseIf lbTel5.Text = "151" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."


        ElseIf lbTel5.Text = "151" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."


        ElseIf lbTel5.Text = "151" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."


        ElseIf lbTel5.Text = "151" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."


        ElseIf lbTel5.Text = "151" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."


        ElseIf lbTel6.Text = "17" And Totaal = "30" And op = "30" Then
            ' Exercise 6 is the last one, so a passing result says the pupil may stop instead of
            ' naming a next menu number.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."


        ElseIf lbTel6.Text = "17" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."


        ElseIf lbTel6.Text = "17" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."


        ElseIf lbTel6.Text = "17" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."


        ElseIf lbTel6.Text = "17" And Totaal = "30" And op >= "34" Then
            ' A failing result in exercise 6 still asks for menu number 6 again, in the same way
            ' as the failing branches of the earlier exercises.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
        End If


    End Sub

End Class
