' Moves a step-based arithmetic drill forward after a short pause. Each tick of a one-shot timer
' first clears the feedback left from the previous answer. It then reads the counters in lbTel1
' and lbTel3 to pick the next prompt for oef0 or oef and to decide whether the Klik answer buttons
' are reset. When any of the four counters reaches its end value, the same tick shows the
' evaluation panel, grades the run from Totaal and op, stores the result through
' resultaat_invoegen and shows a matching picture and message. All progress lives in control texts
' and the Goed, Fout, Totaal and op values, so the order of the If blocks decides which text ends
' up shown.
Partial Public Class helft
    Inherits System.Windows.Forms.Form

    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' The timer is switched off first, so each start gives exactly one tick. Another tick only
        ' comes when other code enables Timer1500 again.
        Timer1500.Enabled = False
        ' At most one feedback branch runs per tick, chosen by which feedback control is visible.
        ' The goed1 and goed2 branches also reset the raad0 instruction to ask for the next box,
        ' while g1 only hides its controls.
        If goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " + tbNaam.Text + "."
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " + tbNaam.Text + "."
        ElseIf g1.Visible = True Then
            g1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed3.Visible = True And lbTel1.Text <> 0 Then
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            fac1.Text = "?"
            fac2.Text = ""
            prod1t.Text = ""
            prod3t.Text = ""
            prod3e.Text = ""
            oef0.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
        ElseIf goed3.Visible = True And lbTel3.Text <> 0 Then
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            fac2.Text = "2"
            fac4.Text = "2"
            deel1t.Text = "?"
            deel1e.Text = ""
            deel2t.Text = ""
            deel2e.Text = ""
            prod1t.Text = ""
            prod1e.Text = ""
            prod2t.Text = ""
            prod2e.Text = ""
            prod3t.Text = ""
            prod3e.Text = ""
            oef0.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
        End If

        ' lbTel1 steps through fixed values, and each value ending in 4 loads the next division
        ' into oef0; for example, 14 shows 80 : 2 and 24 shows 40 : 2. Other values only change
        ' Klik captions: 31, 81, 111, 131 and 151 blank Klik0 and Klik1 and the next value
        ' restores 0 and 1, while 74 and 94 blank Klik10 and 75 and 95 put 10 back.
        If lbTel1.Text = "4" Then '                       bij 60 : 3 

            oef0.Text = "60 : 3"

        ElseIf lbTel1.Text = "14" Then ' bij 80 : 2 

            oef0.Text = "80 : 2"

        ElseIf lbTel1.Text = "24" Then ' bij 40 : 2 

            oef0.Text = "40 : 2"

        ElseIf lbTel1.Text = "31" Then ' zet alle klikvakjes op 

            ' This chain is separate from the oef chain further down. At 31 both run in the same
            ' tick, so the buttons are reset and oef shows 100 : 5.
            Klik10.Text = "10"
            Klik0.Text = ""
            Klik1.Text = ""

        ElseIf lbTel1.Text = "32" Then ' corrigeer het juist aangeklikte vakje

            Klik0.Text = "0"
            Klik1.Text = "1"

        ElseIf lbTel1.Text = "34" Then ' bij 100 : 5 

            oef0.Text = "100 : 5"

        ElseIf lbTel1.Text = "44" Then ' bij 60 : 2 

            oef0.Text = "60 : 2"

        ElseIf lbTel1.Text = "54" Then ' bij 90 : 3 

            oef0.Text = "90 : 3"

        ElseIf lbTel1.Text = "64" Then ' bij 80 : 4 

            oef0.Text = "80 : 4"

        ElseIf lbTel1.Text = "74" Then ' bij 70 : 7 

            oef0.Text = "70 : 7"
            Klik10.Text = ""

        ElseIf lbTel1.Text = "75" Then ' zet alle klikvakjes op 

            Klik10.Text = "10"

        ElseIf lbTel1.Text = "81" Then

            Klik0.Text = ""
            Klik1.Text = ""

        ElseIf lbTel1.Text = "82" Then

            Klik0.Text = "0"
            Klik1.Text = "1"

        ElseIf lbTel1.Text = "84" Then ' bij 100 : 2 

            oef0.Text = "100 : 2"

        ElseIf lbTel1.Text = "94" Then ' bij 90 : 9 

            oef0.Text = "90 : 9"
            Klik10.Text = ""

        ElseIf lbTel1.Text = "95" Then ' zet alle klikvakjes op 

            Klik10.Text = "10"

        ElseIf lbTel1.Text = "104" Then ' bij 80 : 20 

            oef0.Text = "80 : 20"

        ElseIf lbTel1.Text = "111" Then

            Klik0.Text = ""
            Klik1.Text = ""

        ElseIf lbTel1.Text = "112" Then

            Klik0.Text = "0"
            Klik1.Text = "1"

        ElseIf lbTel1.Text = "114" Then ' bij 100 : 50

            oef0.Text = "100 : 50"

        ElseIf lbTel1.Text = "124" Then ' bij 90 : 30 

            oef0.Text = "90 : 30"

        ElseIf lbTel1.Text = "131" Then

            Klik10.Text = "10"
            Klik0.Text = ""
            Klik1.Text = ""

        ElseIf lbTel1.Text = "132" Then ' corrigeer het juist aangeklikte vakje

            Klik0.Text = "0"
            Klik1.Text = "1"

        ElseIf lbTel1.Text = "134" Then ' bij 100 : 20 

            oef0.Text = "100 : 20"

        ElseIf lbTel1.Text = "144" Then ' bij 60 : 30 

            oef0.Text = "60 : 30"


        ElseIf lbTel1.Text = "151" Then

            Klik10.Text = "10"
            Klik0.Text = ""
            Klik1.Text = ""

        ElseIf lbTel1.Text = "152" Then

            Klik0.Text = "0"
            Klik1.Text = "1"

        ElseIf lbTel1.Text = "154" Then ' bij 100 : 50

            oef0.Text = "100 : 50"

        ElseIf lbTel1.Text = "164" Then ' bij 80 : 40 

            oef0.Text = "80 : 40"


        ElseIf lbTel1.Text = "174" Then ' bij 40 : 20 

            oef0.Text = "40 : 20"


        ElseIf lbTel1.Text = "184" Then ' bij 90 : 10 

            oef0.Text = "90 : 10"

        ElseIf lbTel1.Text = "194" Then ' bij 60 : 20 

            oef0.Text = "60 : 20"


        End If


        ' The lbTel3 series only halves numbers: values ending in 7, then from 58 on values ending
        ' in 8, put the next sum into oef0, each one divided by 2. For example, 17 shows 86 : 2.
        ' Between those, tip is shown at 51 and hidden again at 57.
        If lbTel3.Text = "7" Then '     42 : 2 

            oef0.Text = "42 : 2"

        ElseIf lbTel3.Text = "17" Then '     86 : 2 

            oef0.Text = "86 : 2"

        ElseIf lbTel3.Text = "27" Then '     68 : 2 

            oef0.Text = "68 : 2"

        ElseIf lbTel3.Text = "37" Then '     44 : 2 

            oef0.Text = "44 : 2"

        ElseIf lbTel3.Text = "47" Then '     62 : 2 

            oef0.Text = "62 : 2"

        ElseIf lbTel3.Text = "51" Then

            tip.Visible = True

        ElseIf lbTel3.Text = "57" Then

            tip.Visible = False

        ElseIf lbTel3.Text = "58" Then '     72 : 2 

            oef0.Text = "72 : 2"

        ElseIf lbTel3.Text = "68" Then '     58 : 2 

            oef0.Text = "58 : 2"

        ElseIf lbTel3.Text = "78" Then '     94 : 2 

            oef0.Text = "94 : 2"

        ElseIf lbTel3.Text = "88" Then '     34 : 2 

            oef0.Text = "34 : 2"

        ElseIf lbTel3.Text = "98" Then '     76 : 2 

            oef0.Text = "76 : 2"

        End If

        ' A second lbTel1 chain, keyed on values ending in 1, fills oef one stage before the
        ' matching oef0 value ending in 4. For example, 11 shows 80 : 2 in oef and 14 later shows
        ' it in oef0.
        If lbTel1.Text = "11" Then ' bij 80 : 2 

            oef.Text = "80 : 2"


        ElseIf lbTel1.Text = "21" Then ' bij 40 : 2 

            oef.Text = "40 : 2"


        ElseIf lbTel1.Text = "31" Then ' bij 100 : 5 

            oef.Text = "100 : 5"


        ElseIf lbTel1.Text = "41" Then ' bij 60 : 2 

            oef.Text = "60 : 2"


        ElseIf lbTel1.Text = "51" Then ' bij 90 : 3 

            oef.Text = "90 : 3"


        ElseIf lbTel1.Text = "61" Then ' bij 80 : 4 

            oef.Text = "80 : 4"


        ElseIf lbTel1.Text = "71" Then ' bij 70 : 7 

            oef.Text = "70 : 7"

        ElseIf lbTel1.Text = "81" Then ' bij 100 : 2 

            oef.Text = "100 : 2"


        ElseIf lbTel1.Text = "91" Then ' bij 90 : 9 

            oef.Text = "90 : 9"

        ElseIf lbTel1.Text = "101" Then ' bij 80 : 20 

            oef.Text = "80 : 20"


        ElseIf lbTel1.Text = "111" Then ' bij 100 : 50 

            oef.Text = "100 : 50"


        ElseIf lbTel1.Text = "121" Then ' bij 90 : 30 

            oef.Text = "90 : 30"

        ElseIf lbTel1.Text = "131" Then ' bij 100 : 20 

            oef.Text = "100 : 20"


        ElseIf lbTel1.Text = "141" Then ' bij 60 : 30

            oef.Text = "60 : 30"


        ElseIf lbTel1.Text = "151" Then ' bij 100 : 50 

            oef.Text = "100 : 50"


        ElseIf lbTel1.Text = "161" Then ' bij 80 : 40 

            oef.Text = "80 : 40"


        ElseIf lbTel1.Text = "171" Then ' bij 40 : 20 

            oef.Text = "40 : 20"


        ElseIf lbTel1.Text = "181" Then ' bij 90 : 10 

            oef.Text = "90 : 10"


        ElseIf lbTel1.Text = "191" Then ' bij 60 : 20 

            oef.Text = "60 : 20"

        End If


        ' For lbTel3 the oef label asks the question in words. For example, 21 gives de helft van
        ' 68, and the 68 : 2 sum follows in oef0 at 27.
        If lbTel3.Text = "11" Then '     de helft van 86

            oef.Text = "de helft van 86"

        ElseIf lbTel3.Text = "21" Then '     de helft van 68

            oef.Text = "de helft van 68"

        ElseIf lbTel3.Text = "31" Then '     de helft van 44

            oef.Text = "de helft van 44"

        ElseIf lbTel3.Text = "41" Then '     de helft van 62

            oef.Text = "de helft van 62"

        ElseIf lbTel3.Text = "51" Then '     de helft van 72

            ' At 51 vb0 appears in the same tick in which the earlier lbTel3 chain made tip
            ' visible.
            vb0.Visible = True
            oef.Text = "de helft van 72"

        ElseIf lbTel3.Text = "61" Then '     de helft van 58

            oef.Text = "de helft van 58"

        ElseIf lbTel3.Text = "71" Then '     de helft van 94

            oef.Text = "de helft van 94"

        ElseIf lbTel3.Text = "81" Then '     de helft van 34 

            oef.Text = "de helft van 34"
            ' Klik10 is blanked while the half of 34 is worked, and its 10 caption returns at 85.
            Klik10.Text = ""

        ElseIf lbTel3.Text = "85" Then '     de helft van 34 

            Klik10.Text = "10"

        ElseIf lbTel3.Text = "91" Then '     de helft van 76

            oef.Text = "de helft van 76"

        End If


        ' A run ends when lbTel1, lbTel2 or lbTel4 reaches 201 or lbTel3 reaches 101. Any of these
        ' swaps Panel2 for the evaluation panel.
        If lbTel1.Text = "201" Or lbTel2.Text = "201" Or lbTel3.Text = "101" Or lbTel4.Text = "201" Then
            evaluatiepanel.Visible = True
            Panel2.Visible = False

        End If

        ' Grading reads op above Totaal as the mistake count, judging by the messages below. Each
        ' exercise kind has its own Totaal (90, 30, 85 or 40), and five or more above it gives a
        ' minus. The minus test comes first, so the plus branch only catches finished runs under
        ' that limit. Example: lbTel2 at 201, Totaal 30 and op 32 fails op >= 35 and gets a plus
        ' with the clap sound.
        If lbTel1.Text = "201" And Totaal = "90" And op >= "95" Or lbTel2.Text = "201" And Totaal = "30" And op >= "35" Or lbTel3.Text = "101" And Totaal = "85" And op >= "90" Or lbTel4.Text = "201" And Totaal = "40" And op >= "45" Then
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"

            ' Failing and passing runs get different sound files through the audio control's URL.
            Me.audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "201" Or lbTel2.Text = "201" Or lbTel3.Text = "101" Or lbTel4.Text = "201" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            Me.audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If


        ' start met database
        '--------------------------vullen database
        If lbTel1.Text = "201" Then
            ' Storing has to come after the grading block. voldoende, tijd and tempo are passed as
            ' their current text, so the record gets the plus or minus and the zeros written just
            ' above. The first argument names which of the four exercise kinds finished, and Goed
            ' and Fout are passed as they stand.
            resultaat_invoegen("1-OEFN ZOALS DE HELFT VAN 56 -- oefeningen zoals 60 : 3 en 60 : 30 oplossen met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "201" Then
            resultaat_invoegen("2-OEFN ZOALS DE HELFT VAN 56 -- oefeningen zoals 60 : 3 en 60 : 30 in reeksen oplossen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "101" Then
            resultaat_invoegen("3-OEFN ZOALS DE HELFT VAN 56 -- oplossen met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "201" Then
            resultaat_invoegen("4-OEFN ZOALS DE HELFT VAN 56 -- in reeksen oplossen zonder tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If
        'end database

        If lbTel1.Text = "201" And Totaal = "90" And op = "90" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "201" And Totaal = "90" And op = "91" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "201" And Totaal = "90" And op = "92" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "201" And Totaal = "90" And op = "93" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "201" And Totaal = "90" And op = "94" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "201" And Totaal = "90" And op >= "95" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "201" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "201" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "201" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "201" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "201" And Totaal = "30" And op = "34" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "201" And Totaal = "30" And op >= "35" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "101" And Totaal = "85" And op = "85" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "101" And Totaal = "85" And op = "86" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "101" And Totaal = "85" And op = "87" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "101" And Totaal = "85" And op = "88" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "101" And Totaal = "85" And op = "89" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "101" And Totaal = "85" And op >= "90" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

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
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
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
