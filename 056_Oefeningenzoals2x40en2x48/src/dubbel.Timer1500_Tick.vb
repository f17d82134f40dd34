' Handles the one-shot tick that follows an answer in the four exercise series of this form. It
' hides whichever correct-answer feedback is showing and resets the work fields. It then reads the
' shared step counters lbTel1 and lbTel3 to write the next exercise into oef0 or oef, or to swap
' the digit buttons. The digit buttons and Timer3000/Timer4000 advance these counters, and
' Timer3000/Timer4000 start this timer when lbTel2 or lbTel4 reaches "41". When a counter reaches
' its end value, the tick shows the evaluation panel, sets the pass mark and sound, stores the
' result through resultaat_invoegen, and picks the picture and messages.
Partial Public Class dubbel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of the three stages matters. The goed3 branches blank oef0 before the exercise
    ''' lookup writes into it, so the new exercise survives. If the lookup came first, the clearing
    ''' would erase the exercise just written.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' The timer is switched off first so that each tick runs only once; the next tick waits
        ' until the timer is enabled again.
        Timer1500.Enabled = False 'deze timer onderbreken
        ' Only the first visible feedback label in this chain is cleared on a tick, so the order
        ' goed1, goed2, g1, goed3 decides which feedback wins when several are visible.
        If goed1.Visible = True Then
            ' goed1 is paired with raad1 and the shared KlikX, and all three are hidden together
            ' so no feedback from the last answer stays visible while the next box is asked.
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
            ' The prompt uses the pupil's first name from tbNaam.
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."
        ElseIf goed2.Visible = True Then
            ' Klik0 and Klik1 show goed2 at the intermediate steps of the doubling series. This
            ' branch only hides it and restores the prompt, leaving the digits already filled in
            ' place.
            goed2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."
        ElseIf g1.Visible = True Then
            ' Unlike the goed1 and goed2 branches, this one leaves raad0 alone, so the prompt
            ' keeps whatever text it had before.
            g1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed3.Visible = True And lbTel1.Text <> 0 Then
            ' Klik0 shows goed3 whenever it moves lbTel1 from a value ending in 5. A non-zero
            ' lbTel1 is tested before lbTel3, so this branch wins whenever both counters are
            ' non-zero.
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' The "?" in fac1 marks the next field the pupil fills in.
            fac1.Text = "?"
            ' Only fac1 receives the "?". The other factor and the product fields are blanked so
            ' the next exercise starts from an empty grid.
            fac2.Text = ""
            prod1.Text = ""
            prod3t.Text = ""
            prod3e.Text = "" 'fouten ook wissen
            oef0.Text = "" 'oefening wissen
            ' Here raad0 switches to the question-mark prompt, while the goed1 and goed2 branches
            ' set the next-box prompt instead.
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."

        ElseIf goed3.Visible = True And lbTel3.Text <> 0 Then
            ' This is reached only when lbTel1 reads as zero, so goed3 here belongs to the
            ' doubling series, for example after Klik0 moves lbTel3 from "89" to "91".
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' In the doubling layout both factors stay fixed at "2", and the "?" moves to the tens
            ' field fac1t.
            fac1.Text = "2"
            fac1t.Text = "?"
            ' Every intermediate digit of the doubling grid is blanked. This includes prod1e and
            ' prod2e, which Klik0 fills with "0", and prod2t and fac4, which Klik1 fills with "1",
            ' so no digits from the last exercise carry over.
            fac1e.Text = "" 'fouten en tussen wissen
            prod1t.Text = ""
            prod1e.Text = ""
            fac3.Text = "2"
            fac4.Text = ""
            prod2t.Text = ""
            prod2e.Text = "" 'fouten en tussen wissen
            prod3t.Text = ""
            prod3e.Text = "" 'fouten ook wissen
            oef0.Text = "" 'oefening wissen
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."

        End If
        '----------------------------------------------------------------------  oefeningen met tussenstappen
        If lbTel1.Text = "4" Then
            ' Each lbTel1 value ending in 4 writes an exercise with intermediate steps into oef0.
            ' It mirrors the series exercise of the same ten: "14" writes "4 x 20", the same
            ' product that "11" puts into oef below.
            oef0.Text = "2 x 30"
        ElseIf lbTel1.Text = "14" Then
            oef0.Text = "4 x 20"
        ElseIf lbTel1.Text = "24" Then
            oef0.Text = "2 x 20"
        ElseIf lbTel1.Text = "33" Then
            ' At "33", "83", "113", "133" and "153" the 10 button gets its label and the 0 and 1
            ' buttons are blanked, and the value ending in 5 in the same ten restores "0" and "1".
            ' These tens hold the exercises whose product is 100: 2 x 50, 50 x 2, 5 x 20 and 20 x
            ' 5.
            Klik10.Text = "10"
            Klik0.Text = ""
            Klik1.Text = ""
        ElseIf lbTel1.Text = "34" Then
            oef0.Text = "2 x 50"
        ElseIf lbTel1.Text = "35" Then
            Klik0.Text = "0"
            Klik1.Text = "1"
        ElseIf lbTel1.Text = "44" Then
            oef0.Text = "3 x 20"
        ElseIf lbTel1.Text = "54" Then
            oef0.Text = "30 x 2"
        ElseIf lbTel1.Text = "64" Then
            oef0.Text = "20 x 4"
        ElseIf lbTel1.Text = "74" Then
            oef0.Text = "20 x 2"
        ElseIf lbTel1.Text = "83" Then
            Klik10.Text = "10"
            Klik0.Text = ""
            Klik1.Text = ""
        ElseIf lbTel1.Text = "84" Then
            oef0.Text = "50 x 2"
        ElseIf lbTel1.Text = "85" Then
            Klik0.Text = "0"
            Klik1.Text = "1"
        ElseIf lbTel1.Text = "94" Then
            oef0.Text = "20 x 3"
        ElseIf lbTel1.Text = "104" Then
            oef0.Text = "3 x 30"
        ElseIf lbTel1.Text = "113" Then
            Klik10.Text = "10"
            Klik0.Text = ""
            Klik1.Text = ""
        ElseIf lbTel1.Text = "114" Then
            oef0.Text = "5 x 20"
        ElseIf lbTel1.Text = "115" Then
            Klik0.Text = "0"
            Klik1.Text = "1"
        ElseIf lbTel1.Text = "124" Then
            oef0.Text = "30 x 3"
        ElseIf lbTel1.Text = "133" Then
            Klik10.Text = "10"
            Klik0.Text = ""
            Klik1.Text = ""
        ElseIf lbTel1.Text = "134" Then
            oef0.Text = "20 x 5"
        ElseIf lbTel1.Text = "135" Then
            Klik0.Text = "0"
            Klik1.Text = "1"

        ElseIf lbTel1.Text = "144" Then
            oef0.Text = "2 x 40"
        ElseIf lbTel1.Text = "153" Then
            Klik10.Text = "10"
            Klik0.Text = ""
            Klik1.Text = ""
        ElseIf lbTel1.Text = "154" Then
            oef0.Text = "50 x 2"
        ElseIf lbTel1.Text = "155" Then
            Klik0.Text = "0"
            Klik1.Text = "1"

        ElseIf lbTel1.Text = "164" Then
            oef0.Text = "2 x 30"
        ElseIf lbTel1.Text = "174" Then
            oef0.Text = "20 x 4"
        ElseIf lbTel1.Text = "184" Then
            oef0.Text = "2 x 20"
        ElseIf lbTel1.Text = "194" Then
            oef0.Text = "40 x 2"

        End If

        '----------------------------------------------------------------------  oefeningen in reeksen
        If lbTel1.Text = "11" Then
            ' Values ending in 1 are reached when Klik0 accepts the answer at the value ending in
            ' 5. Each writes the next series exercise into oef, and "191" writes the last one
            ' before "195" leads to the end value "200".
            oef.Text = "4 x 20"
        ElseIf lbTel1.Text = "21" Then
            oef.Text = "2 x 20"
        ElseIf lbTel1.Text = "31" Then
            oef.Text = "2 x 50"
        ElseIf lbTel1.Text = "41" Then
            oef.Text = "3 x 20"
        ElseIf lbTel1.Text = "51" Then
            oef.Text = "30 x 2"
        ElseIf lbTel1.Text = "61" Then
            oef.Text = "20 x 4"
        ElseIf lbTel1.Text = "71" Then
            oef.Text = "20 x 2"
        ElseIf lbTel1.Text = "81" Then
            oef.Text = "50 x 2"
        ElseIf lbTel1.Text = "91" Then
            oef.Text = "20 x 3"
        ElseIf lbTel1.Text = "101" Then
            oef.Text = "3 x 30"
        ElseIf lbTel1.Text = "111" Then
            oef.Text = "5 x 20"
        ElseIf lbTel1.Text = "121" Then
            oef.Text = "30 x 3"
        ElseIf lbTel1.Text = "131" Then
            oef.Text = "20 x 5"
        ElseIf lbTel1.Text = "141" Then
            oef.Text = "2 x 40"
        ElseIf lbTel1.Text = "151" Then
            oef.Text = "50 x 2"
        ElseIf lbTel1.Text = "161" Then
            oef.Text = "2 x 30"
        ElseIf lbTel1.Text = "171" Then
            oef.Text = "20 x 4"
        ElseIf lbTel1.Text = "181" Then
            oef.Text = "2 x 20"
        ElseIf lbTel1.Text = "191" Then
            oef.Text = "40 x 2"

        End If

        '----------------------------------------------------------------------  verdubbelen oefeningen met tussenstappen
        If lbTel3.Text = "7" Then
            ' This is a separate If chain from the lbTel1 one, so a tick can write oef0 from both
            ' counters, and the lbTel3 text wins because it is written last. The tested values end
            ' in 7 up to "47" and in 8 from "58" on.
            oef0.Text = "2 x 21"
        ElseIf lbTel3.Text = "17" Then
            oef0.Text = "2 x 43"
        ElseIf lbTel3.Text = "27" Then
            oef0.Text = "2 x 34"
        ElseIf lbTel3.Text = "37" Then
            oef0.Text = "2 x 22"
        ElseIf lbTel3.Text = "47" Then
            oef0.Text = "2 x 31"
        ElseIf lbTel3.Text = "58" Then
            oef0.Text = "2 x 36"
        ElseIf lbTel3.Text = "68" Then
            oef0.Text = "2 x 29"
        ElseIf lbTel3.Text = "78" Then
            oef0.Text = "2 x 47"
        ElseIf lbTel3.Text = "88" Then
            oef0.Text = "2 x 25"
        ElseIf lbTel3.Text = "98" Then
            oef0.Text = "2 x 38"

            '----------------------------------------------------------------------  verdubbelen oefeningen in reeksen
        ElseIf lbTel3.Text = "11" Then
            ' Series values ending in 1 share one chain with the step values above, so at most one
            ' of oef0 and oef changes per tick from lbTel3. For example, "11" writes "het dubbel
            ' van  43", the same number that "17" puts into oef0 as "2 x 43".
            oef.Text = "het dubbel van  43"
        ElseIf lbTel3.Text = "21" Then
            oef.Text = "het dubbel van  34"
        ElseIf lbTel3.Text = "31" Then
            oef.Text = "het dubbel van  22"
        ElseIf lbTel3.Text = "41" Then
            oef.Text = "het dubbel van  31"
        ElseIf lbTel3.Text = "51" Then
            oef.Text = "het dubbel van  36"
        ElseIf lbTel3.Text = "61" Then
            oef.Text = "het dubbel van  29"
        ElseIf lbTel3.Text = "71" Then
            oef.Text = "het dubbel van  47"
        ElseIf lbTel3.Text = "81" Then
            oef.Text = "het dubbel van  25"
        ElseIf lbTel3.Text = "91" Then
            oef.Text = "het dubbel van  38"
        End If
        '*********************************************************************************************************************************** stoppen
        If lbTel1.Text = "200" Or lbTel2.Text = "41" Or lbTel3.Text = "100" Or lbTel4.Text = "41" Then
            ' The end values are "200" for lbTel1, "100" for lbTel3 and "41" for lbTel2 and
            ' lbTel4. Every later block tests these same values, so nothing below changes on a
            ' tick where none of them holds.
            evaluatiepanel.Visible = True
            Panel2.Visible = False

        End If
        ' And binds tighter than Or, so each line is one complete test. The messages below treat
        ' op minus Totaal as the error count. For example, Totaal 100 with op 105 means five
        ' errors, which is "too many" and gives "-" and the logoff sound.
        If lbTel1.Text = "200" And Totaal = "100" And op >= "105" Or
        lbTel2.Text = "41" And Totaal = "40" And op >= "45" Or
        lbTel3.Text = "100" And Totaal = "85" And op >= "90" Or
        lbTel4.Text = "41" And Totaal = "40" And op >= "45" Then
            ' tempo and tijd are set to "0" here, and these values are what resultaat_invoegen
            ' stores below.
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            ' The sound comes from a fixed local file path set on audio.URL. The logoff sound
            ' plays only in the too-many-errors case, and the clap plays for every other finish.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "200" Or lbTel2.Text = "41" Or lbTel3.Text = "100" Or lbTel4.Text = "41" Then
            ' This ElseIf repeats the finish test, so any finished series not caught above gets
            ' "+", including one whose Totaal differs from the count its series expects.
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' The result is stored after voldoende is set, so the stored mark matches this evaluation.
        ' Only the first finished counter in this order is stored. The first text identifies the
        ' series and its number.
        If lbTel1.Text = "200" Then
            ' Goed and Fout are passed as they stand, together with the family name from tbFam and
            ' the first name from tbNaam. The series text starting with "1-" marks the
            ' multiplication series with steps.
            resultaat_invoegen("1-OEFN ZOALS 2x40 en 2x48 -- oefeningen zoals  4 x 20  en  30 x 2  oplossen met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)


        ElseIf lbTel2.Text = "41" Then
            resultaat_invoegen("2-OEFN ZOALS 2x40 en 2x48 -- oefn zoals 4x20 en 30x2 in reeksen oplossen zonder tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)


        ElseIf lbTel3.Text = "100" Then
            resultaat_invoegen("3-OEFN ZOALS 2x40 en 2x48 -- oefeningen zoals het dubbel van 28 oplossen met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)


        ElseIf lbTel4.Text = "41" Then
            resultaat_invoegen("4-OEFN ZOALS 2x40 en 2x48 -- oefeningen zoals het dubbel van 28 in reeksen oplossen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        End If
        ' For every series, the picture follows the error count: picBlij for 0 or 1 errors,
        ' picFier for 2 to 4, and picSip for 5 or more. lbEv3 points to the next menu number, or
        ' to the same number to repeat the series. If Totaal does not match, no message is set.
        If lbTel1.Text = "200" And Totaal = "100" And op = "100" Then
            ' The lbTel1 series expects Totaal "100", and op counts upward from there. For
            ' example, op "103" means three errors, which shows picFier and the three-errors
            ' message and points to menu number 2.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "200" And Totaal = "100" And op = "101" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "200" And Totaal = "100" And op = "102" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "200" And Totaal = "100" And op = "103" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "200" And Totaal = "100" And op = "104" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "200" And Totaal = "100" And op >= "105" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' Only the too-many-errors case sends the pupil back to the same menu number, here 1.
            ' Every pass points on to number 2.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "41" And Totaal = "40" And op = "40" Then
            ' The lbTel2 series counts from 40. Op "42" means two errors and shows picFier, and
            ' any pass points to menu number 3.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "41" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "41" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "41" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "41" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "41" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "100" And Totaal = "85" And op = "85" Then
            ' The lbTel3 series expects Totaal "85" even though its counter ends at "100". Op "86"
            ' is one error and still shows picBlij.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "100" And Totaal = "85" And op = "86" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "100" And Totaal = "85" And op = "87" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "100" And Totaal = "85" And op = "88" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "100" And Totaal = "85" And op = "89" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "100" And Totaal = "85" And op >= "90" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "41" And Totaal = "40" And op = "40" Then
            ' The last series points to no further menu number. Every pass ends with "Je mag
            ' stoppen.", and only the too-many-errors case names number 4 again.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel4.Text = "41" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel4.Text = "41" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel4.Text = "41" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel4.Text = "41" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel4.Text = "41" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        End If
    End Sub
End Class
