' After an answer has been shown, one tick of Timer1500 hides the feedback for a correct answer,
' empties the worksheet boxes and marks the next open box with "?", then loads the next exercise
' text. At the end of a series it also shows a verdict, plays a sound and stores a result through
' Module_1.resultaat_invoegen. Progress is read only from the texts of the counter labels lbTel1
' to lbTel5, one per series, together with Module_1.Totaal and Module_1.op, which the end checks
' compare. Inside the tick the work runs in a fixed order: feedback reset, exercise loading by
' counter value, the "+" or "-" verdict, the stored record, and finally the message with a
' picture.
Partial Public Class maalplus
    Inherits System.Windows.Forms.Form

#Region "Timer1500"

    ''' <summary>
    ''' The tick grades nothing itself: it only reads counters and visibility flags that other code
    ''' sets, and reacts to them. Each section below is its own If chain, so one tick can clear
    ''' feedback, load an exercise and close a series all together.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' Switched off first so the delay fires only once. Whatever shows the next answer has to
        ' start the timer again.
        Timer1500.Enabled = False
        'hulpzinnen bij goed antwoord verbergen
        If goed1.Visible = True Then
            ' goed1 is tested first, so when more than one feedback label is visible only goed1 is
            ' hidden on this tick. The boxes keep their content here, and only the prompt in raad0
            ' changes.
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."
        ElseIf goed2.Visible = True Then
            ' Same handling as goed1 but with raad2. The boxes already filled in stay on screen
            ' for the following step.
            goed2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."
        ElseIf goed3.Visible = True And lbTel1.Text = "0" = False Or goed3.Visible = True And lbTel3.Text = "0" = False Then
            ' The condition reads as goed3 shown while lbTel1 or lbTel3 is not "0": each text
            ' comparison gives a Boolean that is then compared with False, and And binds before
            ' Or. Because this branch comes first, a non-zero lbTel1 or lbTel3 takes it even when
            ' lbTel2 or lbTel4 is also non-zero.
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' The "?" marks the box the pupil fills next, and the other boxes are emptied for the
            ' new exercise.
            fac1.Text = "?"
            fac2.Text = ""
            fac3.Text = ""
            fac4.Text = ""
            t1.Text = ""
            e1.Text = ""
            t2.Text = ""
            e2.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
        ElseIf goed3.Visible = True And lbTel2.Text = "0" = False Then
            ' Series 2 layout: t1 becomes the open box, and the worked steps t0 to e3, oef0 and
            ' maal2 are emptied. fac1 and fac2 are left alone because the lbTel2 chain below
            ' refills them on its X1 steps in this same tick.
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            fac4.Text = ""
            t1.Text = "?"
            e1.Text = ""
            t2.Text = ""
            e2.Text = ""
            t3.Text = ""
            e3.Text = ""
            t0.Text = ""
            e0.Text = ""
            oef0.Text = ""
            maal2.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
        ElseIf goed3.Visible = True And lbTel4.Text = "0" = False Then
            ' Series 4 layout: the intermediate boxes, som, term, oef0 and maal2 are emptied. fac1
            ' and fac2 are not touched here, because on the X1 steps of lbTel4 the chain below
            ' sets fac1 back to "?" and fac2 to the factor during this same tick.
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            fac3.Text = ""
            fac4.Text = ""
            fac5.Text = ""
            fac6.Text = ""
            t0.Text = ""
            e0.Text = ""
            t1.Text = ""
            e1.Text = ""
            t2.Text = ""
            e2.Text = ""
            som.Text = ""
            term.Text = ""
            oef0.Text = ""
            maal2.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
        ElseIf picG1.Visible = True Then
            ' The picG branches come after every goed check, so they run only when no goed label
            ' is visible. They work on a separate set of boxes (plus1x, term1x, fac1x, vb0a to
            ' vb3a) and bring back the general prompt raad0a.
            picG1.Visible = False
            raad0a.Visible = True
            raad1a.Visible = False
            KlikX.Visible = False
            ' After picG1 the open box is term1x. After picG2 below it moves to fac1x.
            plus1x.Text = "+"
            term1x.Text = "?"
            vb0a.Text = ""
            vb1a.Text = ""
            vb2a.Text = ""
            vb3a.Text = ""
        ElseIf picG2.Visible = True Then
            ' plus1x and term1x, which the picG1 step filled with "+" and "?", are emptied here,
            ' so only one "?" stays on screen.
            picG2.Visible = False
            raad0a.Visible = True
            raad2a.Visible = False
            KlikX.Visible = False
            plus1x.Text = ""
            term1x.Text = ""
            fac1x.Text = "?"
            vb0a.Text = ""
            vb1a.Text = ""
            vb2a.Text = ""
            vb3a.Text = ""
        End If

#Region "toetsen werkblad"

        ' tweede stap enkel oefening
        If lbTel1.Text = "11" Then
            ' These steps run on every tick after the feedback branch, whatever it cleared.
            ' Counters are compared as text, so only the exact strings listed match. Any other
            ' value leaves the current exercise as it is.
            oef.Text = "7 x 7 + 1"
        ElseIf lbTel1.Text = "21" Then
            oef.Text = "4 x 3 + 2"
        ElseIf lbTel1.Text = "31" Then
            oef.Text = "5 x 8 + 6"
        ElseIf lbTel1.Text = "41" Then
            oef.Text = "9 x 6 + 4"
        ElseIf lbTel1.Text = "51" Then
            oef.Text = "3 x 9 + 2"
        ElseIf lbTel1.Text = "61" Then
            oef.Text = "7 x 2 + 1"
        ElseIf lbTel1.Text = "71" Then
            oef.Text = "6 x 5 + 3"
        ElseIf lbTel1.Text = "81" Then
            oef.Text = "4 x 8 + 7"
        ElseIf lbTel1.Text = "91" Then
            ' "91" loads the last exercise of series 1. The counter then runs on to "100", the
            ' value the end checks below wait for.
            oef.Text = "8 x 7 + 4"
        End If
        ' eerste stap oplossing door onderverdeling
        If lbTel2.Text = "9" Then
            ' Each X9 step repeats in oef0 the exercise that the X1 step of the same ten put in
            ' oef. For example, "11" and "19" both give 7 x 7 + 1.
            oef0.Text = "6 x 4 + 3"
        ElseIf lbTel2.Text = "11" Then
            ' X1 steps also copy both factors into fac1 and fac2, and these must agree with the
            ' text in oef.
            oef.Text = "7 x 7 + 1"
            fac1.Text = "7"
            fac2.Text = "7"
        ElseIf lbTel2.Text = "19" Then
            oef0.Text = "7 x 7 + 1"
        ElseIf lbTel2.Text = "21" Then
            oef.Text = "4 x 3 + 2"
            fac1.Text = "4"
            fac2.Text = "3"
        ElseIf lbTel2.Text = "29" Then
            ' Eight steps after "21" put 4 x 3 + 2 in oef with fac1 4 and fac2 3, "29" puts the
            ' same text in oef0.
            oef0.Text = "4 x 3 + 2"
        ElseIf lbTel2.Text = "31" Then
            oef.Text = "5 x 8 + 6"
            fac1.Text = "5"
            fac2.Text = "8"
        ElseIf lbTel2.Text = "39" Then
            oef0.Text = "5 x 8 + 6"
        ElseIf lbTel2.Text = "41" Then
            oef.Text = "9 x 6 + 4"
            fac1.Text = "9"
            fac2.Text = "6"
        ElseIf lbTel2.Text = "49" Then
            oef0.Text = "9 x 6 + 4"
        ElseIf lbTel2.Text = "51" Then
            oef.Text = "3 x 9 + 2"
            fac1.Text = "3"
            fac2.Text = "9"
        ElseIf lbTel2.Text = "59" Then
            oef0.Text = "3 x 9 + 2"
        ElseIf lbTel2.Text = "61" Then
            oef.Text = "7 x 2 + 1"
            fac1.Text = "7"
            fac2.Text = "2"
        ElseIf lbTel2.Text = "69" Then
            oef0.Text = "7 x 2 + 1"
        ElseIf lbTel2.Text = "71" Then
            oef.Text = "6 x 5 + 3"
            fac1.Text = "6"
            fac2.Text = "5"
        ElseIf lbTel2.Text = "79" Then
            oef0.Text = "6 x 5 + 3"
        ElseIf lbTel2.Text = "81" Then
            oef.Text = "4 x 8 + 7"
            fac1.Text = "4"
            fac2.Text = "8"
        ElseIf lbTel2.Text = "89" Then
            oef0.Text = "4 x 8 + 7"
        ElseIf lbTel2.Text = "91" Then
            oef.Text = "8 x 7 + 4"
            fac1.Text = "8"
            fac2.Text = "7"
        ElseIf lbTel2.Text = "99" Then
            ' After this last repeat at "99", series 2 ends one step further than series 1, at
            ' "101".
            oef0.Text = "8 x 7 + 4"
        End If

        ' tweede stap enkel vraagteken
        If lbTel3.Text = "11" Then
            ' Worked example: 39 = 6 x 6 + 3 and 56 = 9 x 6 + 2.
            oef.Text = "39   =   ? x 6 + ?"
        ElseIf lbTel3.Text = "21" Then
            oef.Text = "56   =   ? x 6 + ?"
        ElseIf lbTel3.Text = "31" Then
            ' Here 39 = 5 x 7 + 4, since 5 x 7 = 35 and 39 - 35 = 4.
            oef.Text = "39   =   ? x 7 + ?"
        ElseIf lbTel3.Text = "41" Then
            oef.Text = "44   =   ? x 6 + ?"
        ElseIf lbTel3.Text = "51" Then
            oef.Text = "68   =   ? x 8 + ?"
        ElseIf lbTel3.Text = "61" Then
            oef.Text = "18   =   ? x 7 + ?"
        ElseIf lbTel3.Text = "71" Then
            oef.Text = "48   =   ? x 5 + ?"
        ElseIf lbTel3.Text = "81" Then
            oef.Text = "73   =   ? x 9 + ?"
        ElseIf lbTel3.Text = "91" Then
            ' Nine exercises in all, at 11 to 91. Series 4 shows the same nine, in the same order,
            ' at 21, 41 and on up to 181.
            oef.Text = "23   =   ? x 5 + ?"
        End If
        ' eerste stap oplossing door onderverdeling
        If lbTel4.Text = "10" Then
            ' Each X0 step puts the number and factor of the exercise from the X1 step ten below
            ' into som and fac6. For example, "21" shows 39 = ? x 6 + ? and "30" sets 39 and 6.
            ' "10" has no X1 step before it in this list.
            som.Text = "24"
            fac6.Text = "9"
        ElseIf lbTel4.Text = "21" Then
            ' fac1 stays "?" as the open box, and fac2 gets the factor from oef.
            oef.Text = "39   =   ? x 6 + ?"
            fac1.Text = "?"
            fac2.Text = "6"
        ElseIf lbTel4.Text = "30" Then
            som.Text = "39"
            fac6.Text = "6"
        ElseIf lbTel4.Text = "41" Then
            oef.Text = "56   =   ? x 6 + ?"
            fac1.Text = "?"
            fac2.Text = "6"
        ElseIf lbTel4.Text = "50" Then
            som.Text = "56"
            fac6.Text = "6"
        ElseIf lbTel4.Text = "61" Then
            oef.Text = "39   =   ? x 7 + ?"
            fac1.Text = "?"
            fac2.Text = "7"
        ElseIf lbTel4.Text = "70" Then
            som.Text = "39"
            fac6.Text = "7"
        ElseIf lbTel4.Text = "81" Then
            oef.Text = "44   =   ? x 6 + ?"
            fac1.Text = "?"
            fac2.Text = "6"
        ElseIf lbTel4.Text = "90" Then
            som.Text = "44"
            fac6.Text = "6"
        ElseIf lbTel4.Text = "101" Then
            ' The counter of this series passes 100 and ends at "200" in the end checks below, so
            ' the step of twenty per exercise simply continues at 101, 121 and so on.
            oef.Text = "68   =   ? x 8 + ?"
            fac1.Text = "?"
            fac2.Text = "8"
        ElseIf lbTel4.Text = "110" Then
            som.Text = "68"
            fac6.Text = "8"
        ElseIf lbTel4.Text = "121" Then
            oef.Text = "18   =   ? x 7 + ?"
            fac1.Text = "?"
            fac2.Text = "7"
        ElseIf lbTel4.Text = "130" Then
            som.Text = "18"
            fac6.Text = "7"
        ElseIf lbTel4.Text = "141" Then
            oef.Text = "48   =   ? x 5 + ?"
            fac1.Text = "?"
            fac2.Text = "5"
        ElseIf lbTel4.Text = "150" Then
            som.Text = "48"
            fac6.Text = "5"
        ElseIf lbTel4.Text = "161" Then
            oef.Text = "73   =   ? x 9 + ?"
            fac1.Text = "?"
            fac2.Text = "9"
        ElseIf lbTel4.Text = "170" Then
            som.Text = "73"
            fac6.Text = "9"
        ElseIf lbTel4.Text = "181" Then
            oef.Text = "23   =   ? x 5 + ?"
            fac1.Text = "?"
            fac2.Text = "5"
        ElseIf lbTel4.Text = "190" Then
            som.Text = "23"
            ' Last pair of series 4. The counter then runs on to "200" before the end checks fire.
            fac6.Text = "5"
        End If
        ' zonder tussenstap
        If lbTel5.Text = "3" Then
            ' Series 5 only uses the odd steps 3 to 39. som0 and fac0b hold the number and the
            ' factor directly, e.g. 30 with 7 gives 30 = 4 x 7 + 2.
            som0.Text = "30"
            fac0b.Text = "7"
        ElseIf lbTel5.Text = "5" Then
            ' Worked example: 19 with 2 gives 19 = 9 x 2 + 1.
            som0.Text = "19"
            fac0b.Text = "2"
        ElseIf lbTel5.Text = "7" Then
            som0.Text = "44"
            fac0b.Text = "6"
        ElseIf lbTel5.Text = "9" Then
            som0.Text = "25"
            fac0b.Text = "3"
        ElseIf lbTel5.Text = "11" Then
            som0.Text = "27"
            fac0b.Text = "5"
        ElseIf lbTel5.Text = "13" Then
            som0.Text = "50"
            fac0b.Text = "8"
        ElseIf lbTel5.Text = "15" Then
            som0.Text = "35"
            fac0b.Text = "4"
        ElseIf lbTel5.Text = "17" Then
            som0.Text = "52"
            fac0b.Text = "7"
        ElseIf lbTel5.Text = "19" Then
            som0.Text = "58"
            fac0b.Text = "9"
        ElseIf lbTel5.Text = "21" Then
            som0.Text = "57"
            fac0b.Text = "8"
        ElseIf lbTel5.Text = "23" Then
            som0.Text = "22"
            fac0b.Text = "3"
        ElseIf lbTel5.Text = "25" Then
            som0.Text = "24"
            fac0b.Text = "9"
        ElseIf lbTel5.Text = "27" Then
            som0.Text = "39"
            fac0b.Text = "6"
        ElseIf lbTel5.Text = "29" Then
            som0.Text = "14"
            fac0b.Text = "4"
        ElseIf lbTel5.Text = "31" Then
            som0.Text = "60"
            fac0b.Text = "7"
        ElseIf lbTel5.Text = "33" Then
            som0.Text = "38"
            fac0b.Text = "5"
        ElseIf lbTel5.Text = "35" Then
            ' Here 85 with 9 gives 85 = 9 x 9 + 4, since 9 x 9 = 81.
            som0.Text = "85"
            fac0b.Text = "9"
        ElseIf lbTel5.Text = "37" Then
            som0.Text = "15"
            fac0b.Text = "2"
        ElseIf lbTel5.Text = "39" Then
            som0.Text = "70"
            ' Step 39 is the nineteenth and last exercise of series 5, and the series ends when
            ' lbTel5 reaches "41".
            fac0b.Text = "8"
        End If
#End Region

        ' eindoordeel en evaluatie
#Region "eindoordeel en evaluatie"


        ' And binds tighter than Or, so each series forms one group: the end value of its counter,
        ' the expected Totaal, and op at least Totaal + 5. The number of errors is op minus
        ' Totaal, as the texts below show: op 83 against Totaal 80 is three errors. Five or more
        ' gives "-".
        If lbTel1.Text = "100" And Module_1.Totaal = "80" And Module_1.op >= "85" Or lbTel2.Text = "101" And Module_1.Totaal = "100" And Module_1.op >= "105" Or lbTel3.Text = "100" And Module_1.Totaal = "80" And Module_1.op >= "85" Or lbTel4.Text = "200" And Module_1.Totaal = "110" And Module_1.op >= "115" Or lbTel5.Text = "41" And Module_1.Totaal = "40" And Module_1.op >= "45" Then
            ' Too many errors, so "-" is shown. Both verdict branches reset tempo and tijd, so
            ' every later read of them in this tick sees "0".
            voldoende.Text = "-"
            ' CInt(tijd.Text) in the save below relies on this "0".
            tempo.Text = "0"
            tijd.Text = "0"
            evaluatiepanel.Visible = True
            ' With the player's default autoStart, assigning URL starts the sound.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "100" Or lbTel2.Text = "101" Or lbTel3.Text = "100" Or lbTel4.Text = "200" Or lbTel5.Text = "41" Then
            ' Reached whenever a counter is at its end value and the group above did not match.
            ' That covers op below Totaal + 5, but also a Totaal that differs from the value
            ' listed for that series.
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            evaluatiepanel.Visible = True
            ' A different sound from the "-" branch, started through the same URL assignment.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' This uses the same end values as the verdict above, and that verdict must run first
        ' because voldoende.Text is saved as it was set there. The ElseIf means only one record is
        ' written per tick.
        If lbTel1.Text = "100" Then
            ' Arguments: a description naming the series, the family name and first name from
            ' tbFam and tbNaam, the Goed and Fout values, the verdict, the time as Integer and the
            ' tempo. Since the verdict step sets tijd and tempo to "0" on every end value, each
            ' record written here carries 0 and "0".
            Module_1.resultaat_invoegen("1-OEFN ZOALS 23=?x5+? -- oefeningen zoals 6 x 4 + 3 = ?  situeren tussen 2 maaltafelproducten", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel2.Text = "101" Then
            Module_1.resultaat_invoegen("2-OEFN ZOALS 23=?x5+? -- oefeningen zoals 6 x 4 + 3 = ?  oplossen met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel3.Text = "100" Then
            Module_1.resultaat_invoegen("3-OEFN ZOALS 23=?x5+? -- oefeningen zoals 27 = ? x 4 + ?  situeren tussen 2 maaltafelproducten", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel4.Text = "200" Then
            Module_1.resultaat_invoegen("4-OEFN ZOALS 23=?x5+? -- oefeningen zoals 27 = ? x 4 + ?  oplossen met tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel5.Text = "41" Then
            ' Series 5 description. Its end value "41" matches the last group of the verdict step
            ' above.
            Module_1.resultaat_invoegen("5-OEFN ZOALS 23=?x5+? -- oefn zoals 27 = ? x 4 + ? in reeksen oplossen zonder tussenstappen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        End If

        ' nieuw eindoordeel
        If lbTel1.Text = "100" And Module_1.Totaal = "80" And Module_1.op = 80 Then
            ' Message chain: op equal to Totaal plus 0 or 1 shows picBlij, plus 2 to 4 shows
            ' picFier, and plus 5 or more shows picSip. If op is below Totaal, or Totaal is not
            ' the listed value, no branch matches, and lbEv1, lbEv3 and the pictures keep what
            ' they had.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Module_1.Totaal = "80" And Module_1.op = 81 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            ' On a pass the menu hint points to the next series, so series 1 leads to number 2.
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Module_1.Totaal = "80" And Module_1.op = 82 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Module_1.Totaal = "80" And Module_1.op = 83 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Module_1.Totaal = "80" And Module_1.op = 84 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Module_1.Totaal = "80" And Module_1.op >= 85 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' With too many errors the hint sends the pupil back to the same series, here number
            ' 1, which agrees with the "-" set above for op >= 85.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "101" And Module_1.Totaal = "100" And Module_1.op = 100 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Module_1.Totaal = "100" And Module_1.op = 101 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Module_1.Totaal = "100" And Module_1.op = 102 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Module_1.Totaal = "100" And Module_1.op = 103 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Module_1.Totaal = "100" And Module_1.op = 104 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "101" And Module_1.Totaal = "100" And Module_1.op >= 105 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' Series 2 compares against Totaal 100, so op 105 here means five errors, the same
            ' limit as 85 against 80 in series 1.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "100" And Module_1.Totaal = "80" And Module_1.op = 80 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Module_1.Totaal = "80" And Module_1.op = 81 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Module_1.Totaal = "80" And Module_1.op = 82 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Module_1.Totaal = "80" And Module_1.op = 83 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Module_1.Totaal = "80" And Module_1.op = 84 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Module_1.Totaal = "80" And Module_1.op >= 85 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "200" And Module_1.Totaal = "110" And Module_1.op = 110 Then
            ' Series 4 compares against Totaal 110 although its counter ends at "200". The number
            ' of errors is still op minus 110, so op 112 gives two.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Module_1.Totaal = "110" And Module_1.op = 111 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Module_1.Totaal = "110" And Module_1.op = 112 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Module_1.Totaal = "110" And Module_1.op = 113 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Module_1.Totaal = "110" And Module_1.op = 114 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Module_1.Totaal = "110" And Module_1.op >= 115 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        ElseIf lbTel5.Text = "41" And Module_1.Totaal = "40" And Module_1.op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' Series 5 is the last, so a pass ends with permission to stop instead of a menu
            ' number.
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "41" And Module_1.Totaal = "40" And Module_1.op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "41" And Module_1.Totaal = "40" And Module_1.op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "41" And Module_1.Totaal = "40" And Module_1.op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "41" And Module_1.Totaal = "40" And Module_1.op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "41" And Module_1.Totaal = "40" And Module_1.op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' Only the failing case of series 5 names a menu number, and it sends the pupil back
            ' to number 5.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        End If
#End Region

    End Sub

#End Region

End Class
