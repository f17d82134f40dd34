' Runs once per pause in a hundred-square counting exercise and moves the exercise to its next
' step, keeping all progress in label captions instead of variables. The counter labels lbTel1 to
' lbTel5 each follow one exercise: lbTel2 selects the next number pair shown in Som1 and Som2, and
' lbTel5 is advanced here together with its instruction text in lbInfo. The later blocks decide
' whether the btOef button or the click prompt appears. Once any counter reads "41", the form
' shows the evaluation panel, grades the run from the Totaal and op fields, picks a sound, and
' stores the result through resultaat_invoegen.
Option Strict Off
Option Explicit On
Partial Public Class honderdveldTE
    Inherits System.Windows.Forms.Form

    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' The timer is switched off first, so each Tick runs only once; the next step waits until
        ' other code enables Timer2000 again.
        Timer2000.Enabled = False
        ' Chooses the next pair of digits for the item selected by lbTel2 and puts them in Som1
        ' and Som2. For example, when lbTel2 reads "3", Som1 becomes "8" and Som2 becomes "2".
        ' This block does not change lbTel2, and a caption outside "2" to "40" leaves Som1 and
        ' Som2 as they were.
        If lbTel2.Text = "2" Then
            Som1.Text = "3"
            Som2.Text = "2"
        ElseIf lbTel2.Text = "3" Then
            Som1.Text = "8"
            Som2.Text = "2"
        ElseIf lbTel2.Text = "4" Then
            Som1.Text = "4"
            Som2.Text = "6"
            ' Besides giving the next pair, some cases blank a few grid cells before the next item
            ' is shown; here the captions of lb32, lb52 and lb82 are cleared.
            lb32.Text = ""
            lb52.Text = ""
            lb82.Text = ""
        ElseIf lbTel2.Text = "5" Then
            Som1.Text = "9"
            Som2.Text = "6"
        ElseIf lbTel2.Text = "6" Then
            Som1.Text = "6"
            Som2.Text = "6"
        ElseIf lbTel2.Text = "7" Then
            Som1.Text = "7"
            Som2.Text = "9"
            lb46.Text = ""
            lb96.Text = ""
            lb66.Text = ""
        ElseIf lbTel2.Text = "8" Then
            Som1.Text = "2"
            Som2.Text = "9"
        ElseIf lbTel2.Text = "9" Then
            Som1.Text = "5"
            Som2.Text = "9"
        ElseIf lbTel2.Text = "10" Then
            Som1.Text = "8"
            Som2.Text = "9"
        ElseIf lbTel2.Text = "11" Then
            Som1.Text = "2"
            Som2.Text = "8"
            ' This case clears four cells at once (lb79, lb29, lb59 and lb89) instead of the three
            ' used in most other clearing cases.
            lb79.Text = ""
            lb29.Text = ""
            lb59.Text = ""
            lb89.Text = ""
        ElseIf lbTel2.Text = "12" Then
            Som1.Text = "2"
            Som2.Text = "4"
        ElseIf lbTel2.Text = "13" Then
            Som1.Text = "2"
            Som2.Text = "2"
        ElseIf lbTel2.Text = "14" Then
            Som1.Text = "6"
            Som2.Text = "4"
            lb28.Text = ""
            lb24.Text = ""
            lb22.Text = ""
        ElseIf lbTel2.Text = "15" Then
            Som1.Text = "6"
            Som2.Text = "9"
        ElseIf lbTel2.Text = "16" Then
            Som1.Text = "6"
            Som2.Text = "1"
        ElseIf lbTel2.Text = "17" Then
            Som1.Text = "9"
            Som2.Text = "7"
            lb64.Text = ""
            lb69.Text = ""
            lb61.Text = ""
        ElseIf lbTel2.Text = "18" Then
            Som1.Text = "9"
            Som2.Text = "2"
        ElseIf lbTel2.Text = "19" Then
            Som1.Text = "9"
            Som2.Text = "5"
        ElseIf lbTel2.Text = "20" Then
            Som1.Text = "9"
            Som2.Text = "8"
        ElseIf lbTel2.Text = "21" Then
            Som1.Text = "2"
            Som2.Text = "3"
            lb97.Text = ""
            lb92.Text = ""
            lb95.Text = ""
            lb98.Text = ""
        ElseIf lbTel2.Text = "22" Then
            Som1.Text = "5"
            Som2.Text = "6"
            lb23.Text = ""
        ElseIf lbTel2.Text = "23" Then
            Som1.Text = "8"
            Som2.Text = "7"
            lb56.Text = ""
        ElseIf lbTel2.Text = "24" Then
            Som1.Text = "4"
            Som2.Text = "2"
            lb87.Text = ""
        ElseIf lbTel2.Text = "25" Then
            Som1.Text = "7"
            Som2.Text = "5"
            lb42.Text = ""
        ElseIf lbTel2.Text = "26" Then
            Som1.Text = "9"
            Som2.Text = "4"
            lb75.Text = ""
        ElseIf lbTel2.Text = "27" Then
            Som1.Text = "6"
            Som2.Text = "3"
            ' This is the only item in the lbTel2 sequence that also hides the goed1 picture,
            ' apart from blanking lb94.
            goed1.Visible = False
            lb94.Text = ""
        ElseIf lbTel2.Text = "28" Then
            Som1.Text = "3"
            Som2.Text = "9"
            lb63.Text = ""
        ElseIf lbTel2.Text = "29" Then
            Som1.Text = "8"
            Som2.Text = "6"
            lb39.Text = ""
        ElseIf lbTel2.Text = "30" Then
            Som1.Text = "4"
            Som2.Text = "4"
            lb86.Text = ""
        ElseIf lbTel2.Text = "31" Then
            Som1.Text = "9"
            Som2.Text = "1"
            lb44.Text = ""
        ElseIf lbTel2.Text = "32" Then
            Som1.Text = "1"
            Som2.Text = "9"
        ElseIf lbTel2.Text = "33" Then
            Som1.Text = "4"
            Som2.Text = "5"
            lb91.Text = ""
            lb19.Text = ""
        ElseIf lbTel2.Text = "34" Then
            Som1.Text = "5"
            Som2.Text = "4"
        ElseIf lbTel2.Text = "35" Then
            Som1.Text = "7"
            Som2.Text = "2"
            lb45.Text = ""
            lb54.Text = ""
        ElseIf lbTel2.Text = "36" Then
            Som1.Text = "2"
            Som2.Text = "7"
        ElseIf lbTel2.Text = "37" Then
            Som1.Text = "3"
            Som2.Text = "8"
            lb72.Text = ""
            lb27.Text = ""
        ElseIf lbTel2.Text = "38" Then
            Som1.Text = "8"
            Som2.Text = "3"
        ElseIf lbTel2.Text = "39" Then
            Som1.Text = "6"
            Som2.Text = "7"
            lb38.Text = ""
            lb83.Text = ""
        ElseIf lbTel2.Text = "40" Then
            Som1.Text = "7"
            Som2.Text = "6"
        End If

        'tellen tot 40 per 1 en per 10
        If lbTel5.Text = "1" Then
            ' Each case moves lbTel5 up by exactly one and sets the instruction for the new step,
            ' so a caption of "39" becomes "40". Because this is an ElseIf chain, only one case
            ' runs per tick. This block never writes "41", so the end-of-exercise checks below
            ' only see lbTel5 at "41" if other code sets it.
            lbTel5.Text = "2"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "9"
            ' At this step the instruction changes from counting by 1 to counting by 10, starting
            ' from 32.
            lbInfo.Text = "Tel per 10 verder van 32 af."
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            ' At the change from "14" to "15", cell lb23 gets its number and an aqua background as
            ' the new starting cell. The cells of the previous run are then cleared: lb32 to lb40
            ' in the row, and lb42, lb52, and so on to lb92 in the column.
            lb23.Text = "23"
            lb23.BackColor = Color.Aqua
            lbInfo.Text = "Tel per 10 verder."
            lb32.Text = ""
            lb33.Text = ""
            lb34.Text = ""
            lb35.Text = ""
            lb36.Text = ""
            lb37.Text = ""
            lb38.Text = ""
            lb39.Text = ""
            lb40.Text = ""
            lb42.Text = ""
            lb52.Text = ""
            lb62.Text = ""
            lb72.Text = ""
            lb82.Text = ""
            lb92.Text = ""
            ' Only lb32 gets its LemonChiffon colour back; the other cells cleared above keep
            ' whatever background they had.
            lb32.BackColor = Color.LemonChiffon
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            ' The instruction switches back to counting by 1, now starting from 23.
            lbInfo.Text = "Tel per 1 verder van 23 af."
        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "26" Then
            lbTel5.Text = "27"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "29"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "29" Then
            lbTel5.Text = "30"
            ' At the change from "29" to "30", lb54 becomes the aqua starting cell. The cells of
            ' the run from 23 are cleared: the column lb23 to lb93 and the row lb24 to lb31. lb23
            ' then gets its LemonChiffon background back.
            lb54.Text = "54"
            lb54.BackColor = Color.Aqua
            lbInfo.Text = "Tel per 1 verder."
            lb23.Text = ""
            lb33.Text = ""
            lb43.Text = ""
            lb53.Text = ""
            lb63.Text = ""
            lb73.Text = ""
            lb83.Text = ""
            lb93.Text = ""
            lb24.Text = ""
            lb25.Text = ""
            lb26.Text = ""
            lb27.Text = ""
            lb28.Text = ""
            lb29.Text = ""
            lb30.Text = ""
            lb31.Text = ""
            lb23.BackColor = Color.LemonChiffon
        ElseIf lbTel5.Text = "30" Then
            lbTel5.Text = "31"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            lbInfo.Text = "Tel per 1 verder."
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37"
            ' The last run counts by 10 again, starting from 54, until lbTel5 reaches "40".
            lbInfo.Text = "Tel per 10 verder van 54 af."
        ElseIf lbTel5.Text = "37" Then
            lbTel5.Text = "38"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "38" Then
            lbTel5.Text = "39"
            lbInfo.Text = "Tel per 10 verder."
        ElseIf lbTel5.Text = "39" Then
            lbTel5.Text = "40"
            lbInfo.Text = "Tel per 10 verder."
        End If

        ' With Option Strict Off, comparing the caption with the number 0 is numeric, so "0"
        ' counts as zero. While zon is visible and the counter is not zero, the instruction label
        ' is shown and the number pair set above is blanked again. In this mode the pupil works
        ' from lbInfo instead of Som1 and Som2.
        If zon.Visible = True And Not lbTel5.Text = 0 Then
            lbInfo.Visible = True
            Som1.Text = ""
            Som2.Text = ""
        End If

        ' The text-to-number comparisons here are numeric as well. The branches are tried in
        ' order, so the first one that matches decides. If goed2 is visible and lbTel1 is above
        ' zero, the continue button appears.
        If goed2.Visible = True And lbTel1.Text > 0 Then
            btOef.Visible = True
        ElseIf goed1.Visible = True And lbTel1.Text > 9 And lbTel1.Text < 31 Then
            btOef.Visible = True
        ElseIf goed2.Visible = True And Not lbTel3.Text = 0 Or goed2.Visible = True And Not lbTel4.Text = 0 Then
            btOef.Visible = True
        ElseIf zon.Visible = True Then
            raad0.Text = tbNaam.Text + ", klik in het juiste vakje van het honderdveld."
            Getal1.Text = ""
            Getal2.Text = ""
            Getal3.Text = ""
            zon.Visible = False
            raad1.Visible = False
            raad2.Visible = False
        End If

        ' These are plain text comparisons with "41", so a caption like " 41" would not match. Any
        ' finished exercise hides goed2, but only while goed2 is visible.
        If goed2.Visible = True And lbTel1.Text = "41" Or goed2.Visible = True And lbTel2.Text = "41" Or goed2.Visible = True And lbTel3.Text = "41" Or goed2.Visible = True And lbTel4.Text = "41" Or goed2.Visible = True And lbTel5.Text = "41" Then
            goed2.Visible = False
        End If

        ' This block runs after the button logic above, so on the final step it overrides any
        ' earlier btOef.Visible = True and shows the evaluation panel in place of the title.
        If lbTel1.Text = "41" Or lbTel2.Text = "41" Or lbTel3.Text = "41" Or lbTel4.Text = "41" Or lbTel5.Text = "41" Then
            btOef.Visible = False
            titel.Visible = False
            evaluatiepanel.Visible = True
        End If

        ' Grading depends on op compared with the text "44" while Totaal is "40". The first branch
        ' covers too many errors and marks the run "-"; any other finished run falls to the ElseIf
        ' and gets "+". Both branches set tempo and tijd to "0" and choose a different sound file
        ' for the audio control.
        If lbTel1.Text = "41" And Totaal = "40" And op >= "44" Or lbTel2.Text = "41" And Totaal = "40" And op >= "44" Or lbTel3.Text = "41" And Totaal = "40" And op >= "44" Or lbTel4.Text = "41" And Totaal = "40" And op >= "44" Or lbTel5.Text = "41" And Totaal = "40" And op >= "44" Then
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "41" Or lbTel2.Text = "41" Or lbTel3.Text = "41" Or lbTel4.Text = "41" Or lbTel5.Text = "41" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' The first counter found at "41" decides which exercise description is saved. The pupil's
        ' family name, first name, the Goed and Fout fields, the verdict, tijd converted to an
        ' integer, and tempo are passed along. Because tijd was just set to "0", the stored time
        ' is 0 here.
        If lbTel1.Text = "41" Then
            resultaat_invoegen("1-HONDERDVELD-TE -- het cijfer van de E of van de T of beide cijfers invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel2.Text = "41" Then
            resultaat_invoegen("2-HONDERDVELD-TE -- voor het gegeven getal in het juiste vakje klikken op het honderdveld ", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel3.Text = "41" Then
            resultaat_invoegen("3-HONDERDVELD-TE -- getallen rondom een gegeven getal: 1 meer of minder en 10 meer of minder", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel4.Text = "41" Then
            resultaat_invoegen("4-HONDERDVELD-TE -- tellen per 1 en per 10 door de getallen te vormen met klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel5.Text = "41" Then
            resultaat_invoegen("5-HONDERDVELD-TE -- tellen per 1 en per 10 door op het honderdveld te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        End If

        ' The feedback chain checks exercise 1 to 5 in that order. The messages tie op to the
        ' error count: "40" means no errors, "41" one, "42" two, "43" three, and "44" or higher
        ' too many. For example, op "42" shows picFier with the two-errors message.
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

        ElseIf lbTel5.Text = "41" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "41" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "41" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "41" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "41" And Totaal = "40" And op >= "44" Then
            ' Only the too-many-errors case of exercise 5 sends the pupil back, to menu number 5.
            ' If op does not fit any case, no picture or message is set.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        End If

    End Sub

End Class
