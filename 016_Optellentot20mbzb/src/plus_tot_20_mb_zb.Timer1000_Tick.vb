' Runs when a one-shot timer fires. It first clears the feedback marks from the last answer. It
' then uses the counter in lbTel4 to reset the grid of entry boxes at the start of each block,
' move focus to the next box and load that block's three sums. When any of the six exercise
' counters reaches its end value, it grades the run, shows the evaluation panel, plays a sound,
' stores the result through resultaat_invoegen and shows a picture and message chosen by the
' values of Totaal and op. Every test compares label texts and fields as strings.
Partial Public Class plus_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    Private Sub Timer1000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1000.Tick
        ' The handler turns its own timer off, so it runs once per start. Whatever enables
        ' Timer1000 again decides when the next tick happens.
        Timer1000.Enabled = False
        ' These controls are the raad, goed and goed…a marks shown for the previous answer. They
        ' are hidden before the next step starts.
        raad1.Visible = False
        raad2.Visible = False
        raad3.Visible = False

        goed1.Visible = False
        goed2.Visible = False
        goed3.Visible = False

        goed1a.Visible = False
        goed2a.Visible = False
        goed3a.Visible = False

        ' Counter values 21, 41, 61 and 81 start a new block of twenty steps. At these values
        ' every entry box in the grid gets its background back and is emptied. tb1c1 is the one
        ' exception: it gets LemonChiffon and is not cleared, because the branch below fills it
        ' with a given operand.
        If lbTel4.Text = "21" Or lbTel4.Text = "41" Or lbTel4.Text = "61" Or lbTel4.Text = "81" Then
            tb1a1.BackColor = Color.LightYellow
            tb1a2.BackColor = Color.LightYellow
            tb1a3.BackColor = Color.LightYellow
            tb2a3.BackColor = Color.LightYellow
            tb1b3.BackColor = Color.LightYellow
            tb1b4.BackColor = Color.LightYellow

            tb2b1.BackColor = Color.LightYellow
            tb2b2.BackColor = Color.LightYellow
            tb2b3.BackColor = Color.LightYellow
            tb3b3.BackColor = Color.LightYellow
            tb1c1.BackColor = Color.LemonChiffon
            tb1c2.BackColor = Color.LightYellow
            tb1c3.BackColor = Color.LightYellow
            tb2c1.BackColor = Color.LightYellow
            tb2c2.BackColor = Color.LightYellow
            tb2c3.BackColor = Color.LightYellow
            tb3c3.BackColor = Color.LightYellow


            ' Focus goes to tb1a1 first, because it is the box for step 1 of each new block. The
            ' chain below only covers steps 2 to 16.
            tb1a1.Focus()
            tb1a1.Text = ""
            tb1a2.Text = ""
            tb1a3.Text = ""
            tb2a3.Text = ""
            tb1b3.Text = ""
            tb1b4.Text = ""

            tb2b1.Text = ""
            tb2b2.Text = ""
            tb2b3.Text = ""
            tb3b3.Text = ""
            tb1c2.Text = ""
            tb1c3.Text = ""
            tb2c1.Text = ""
            tb2c2.Text = ""
            tb2c3.Text = ""
            tb3c3.Text = ""
        End If

        ' Each branch matches five counter values that are twenty apart, so the step within the
        ' block picks the box to focus. For example, 47 is 40 + 7, so it matches the "47" test and
        ' focus goes to tb2b1. Steps 17 to 20 have no branch, so focus stays where it was. Values
        ' outside the lists leave focus unchanged.
        If lbTel4.Text = "2" Or lbTel4.Text = "22" Or lbTel4.Text = "42" Or lbTel4.Text = "62" Or lbTel4.Text = "82" Then
            tb1a2.Focus()
        ElseIf lbTel4.Text = "3" Or lbTel4.Text = "23" Or lbTel4.Text = "43" Or lbTel4.Text = "63" Or lbTel4.Text = "83" Then
            tb1a3.Focus()
        ElseIf lbTel4.Text = "4" Or lbTel4.Text = "24" Or lbTel4.Text = "44" Or lbTel4.Text = "64" Or lbTel4.Text = "84" Then
            tb2a3.Focus()
        ElseIf lbTel4.Text = "5" Or lbTel4.Text = "25" Or lbTel4.Text = "45" Or lbTel4.Text = "65" Or lbTel4.Text = "85" Then
            tb1b3.Focus()
        ElseIf lbTel4.Text = "6" Or lbTel4.Text = "26" Or lbTel4.Text = "46" Or lbTel4.Text = "66" Or lbTel4.Text = "86" Then
            tb1b4.Focus()
        ElseIf lbTel4.Text = "7" Or lbTel4.Text = "27" Or lbTel4.Text = "47" Or lbTel4.Text = "67" Or lbTel4.Text = "87" Then
            tb2b1.Focus()
        ElseIf lbTel4.Text = "8" Or lbTel4.Text = "28" Or lbTel4.Text = "48" Or lbTel4.Text = "68" Or lbTel4.Text = "88" Then
            tb2b2.Focus()
        ElseIf lbTel4.Text = "9" Or lbTel4.Text = "29" Or lbTel4.Text = "49" Or lbTel4.Text = "69" Or lbTel4.Text = "89" Then
            tb2b3.Focus()
        ElseIf lbTel4.Text = "10" Or lbTel4.Text = "30" Or lbTel4.Text = "50" Or lbTel4.Text = "70" Or lbTel4.Text = "90" Then
            tb3b3.Focus()
        ElseIf lbTel4.Text = "11" Or lbTel4.Text = "31" Or lbTel4.Text = "51" Or lbTel4.Text = "71" Or lbTel4.Text = "91" Then
            tb1c2.Focus()
        ElseIf lbTel4.Text = "12" Or lbTel4.Text = "32" Or lbTel4.Text = "52" Or lbTel4.Text = "72" Or lbTel4.Text = "92" Then
            tb1c3.Focus()
        ElseIf lbTel4.Text = "13" Or lbTel4.Text = "33" Or lbTel4.Text = "53" Or lbTel4.Text = "73" Or lbTel4.Text = "93" Then
            tb2c1.Focus()
        ElseIf lbTel4.Text = "14" Or lbTel4.Text = "34" Or lbTel4.Text = "54" Or lbTel4.Text = "74" Or lbTel4.Text = "94" Then
            tb2c2.Focus()
        ElseIf lbTel4.Text = "15" Or lbTel4.Text = "35" Or lbTel4.Text = "55" Or lbTel4.Text = "75" Or lbTel4.Text = "95" Then
            tb2c3.Focus()
        ElseIf lbTel4.Text = "16" Or lbTel4.Text = "36" Or lbTel4.Text = "56" Or lbTel4.Text = "76" Or lbTel4.Text = "96" Then
            tb3c3.Focus()
        End If


        ' Only the block-start counters reload the sums. oef1 to oef3 show the three sums as text,
        ' and their operands are copied into the fixed boxes tb2a1/tb2a2, tb1b1/tb1b2, tb3b1/tb3b2
        ' and tb1c1/tb3c1/tb3c2. The learner fills in the remaining boxes that were cleared above.
        If lbTel4.Text = "21" Then

            oef1.Text = "12 + 7"
            oef2.Text = "3 + 14"
            oef3.Text = "7 + 4"
            tb2a1.Text = "12"
            tb2a2.Text = "7"
            tb1b1.Text = "3"
            tb1b2.Text = "14"
            tb3b1.Text = "3"
            tb3b2.Text = "14"
            tb1c1.Text = "7"
            tb3c1.Text = "7"
            tb3c2.Text = "4"
        ElseIf lbTel4.Text = "41" Then

            oef1.Text = "16 + 4"
            oef2.Text = "2 + 15"
            oef3.Text = "9 + 7"
            tb2a1.Text = "16"
            tb2a2.Text = "4"
            tb1b1.Text = "2"
            tb1b2.Text = "15"
            tb3b1.Text = "2"
            tb3b2.Text = "15"
            tb1c1.Text = "9"
            tb3c1.Text = "9"
            tb3c2.Text = "7"
        ElseIf lbTel4.Text = "61" Then

            oef1.Text = "13 + 5"
            oef2.Text = "4 + 12"
            oef3.Text = "6 + 5"
            tb2a1.Text = "13"
            tb2a2.Text = "5"
            tb1b1.Text = "4"
            tb1b2.Text = "12"
            tb3b1.Text = "4"
            tb3b2.Text = "12"
            tb1c1.Text = "6"
            tb3c1.Text = "6"
            tb3c2.Text = "5"
        ElseIf lbTel4.Text = "81" Then

            oef1.Text = "17 + 3"
            oef2.Text = "5 + 15"
            oef3.Text = "4 + 9"
            tb2a1.Text = "17"
            tb2a2.Text = "3"
            tb1b1.Text = "5"
            tb1b2.Text = "15"
            tb3b1.Text = "5"
            tb3b2.Text = "15"
            tb1c1.Text = "9"
            tb3c1.Text = "4"
            tb3c2.Text = "9"
        End If

        ' This checks whether an exercise has ended with a failing score. Because And binds
        ' tighter than Or, each continued line is its own group. Exercises 1, 2, 3 and 5 end at
        ' counter "22" with Totaal "20", exercise 4 at "101" with Totaal "80", and exercise 6 at
        ' "22" with Totaal "40". The op thresholds are compared as strings, not numbers.
        If lbTel1.Text = "22" And Totaal = "20" And op >= "23" _
        Or lbTel2.Text = "22" And Totaal = "20" And op >= "23" _
        Or lbTel3.Text = "22" And Totaal = "20" And op >= "23" _
        Or lbTel4.Text = "101" And Totaal = "80" And op >= "84" _
        Or lbTel5.Text = "22" And Totaal = "20" And op >= "23" _
        Or lbTel6.Text = "22" And Totaal = "40" And op >= "44" Then

            ' On a failing run the grade is "-", tempo and tijd are set to "0", the evaluation
            ' panel is shown and a sound file is played through audio.URL.
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            evaluatiepanel.Visible = True
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\logoff.wav")

        ElseIf lbTel1.Text = "22" Or lbTel2.Text = "22" Or lbTel3.Text = "22" _
        Or lbTel4.Text = "101" Or lbTel5.Text = "22" Or lbTel6.Text = "22" Then

            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            evaluatiepanel.Visible = True
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\Clap.wav")
        End If

        ' The result is stored with a description of the finished exercise. The first counter
        ' found at its end value decides which description is used, so only one record is written
        ' per tick. Goed and Fout are passed as they are, and voldoende, tijd and tempo carry the
        ' values set just above.
        If lbTel1.Text = "22" Then
            resultaat_invoegen("1-OPTELLEN TOT 20 MB-ZB -- bijdoen tot  20  --  17 + ?   =  20" _
                              , tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "22" Then
            resultaat_invoegen("2-OPTELLEN TOT 20 MB-ZB -- omgekeerde sommen : 14 + 2  --  2 + 14" _
                              , tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "22" Then
            resultaat_invoegen("3-OPTELLEN TOT 20 MB-ZB -- bij sommen zoals 8+5 de passende stappen (+2  +3) aanklikken" _
                              , tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "101" Then
            resultaat_invoegen("4-OPTELLEN TOT 20 MB-ZB -- drie soorten plussommen in stappen oplossen" _
                              , tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "22" Then
            resultaat_invoegen("5-OPTELLEN TOT 20 MB-ZB -- bij drie soorten plussommen de uitkomsten aanklikken" _
                              , tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "22" Then
            resultaat_invoegen("6-OPTELLEN TOT 20 MB-ZB -- bij plussommen telkens de twee corresponderende minsommen vinden" _
                              , tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If


        ' This picks the picture and the two message lines. For Totaal "20", op equal to "20",
        ' "21" or "22" gives zero, one or two mistakes. For example, lbTel1 "22" with op "21"
        ' shows picFier and "Maar één fout". Any op from "23" on shows picSip and sends the
        ' learner back to the same menu number. The other messages point to the next menu number.
        If lbTel1.Text = "22" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "22" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "22" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "22" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "22" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "22" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "22" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "22" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "22" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "22" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "22" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "22" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "101" And Totaal = "80" And op = "80" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "80" And op = "81" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "80" And op = "82" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "80" And op = "83" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "80" And op >= "84" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "22" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "22" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "22" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "22" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "22" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "22" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "22" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "22" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "22" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
        End If


    End Sub

End Class
