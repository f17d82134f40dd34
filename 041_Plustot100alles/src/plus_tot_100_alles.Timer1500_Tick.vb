' Drives the click-the-sums exercises of this form each time Timer1500 fires. It works only
' through the text, colour and visibility of the form's controls and the fields Goed, Totaal, op
' and Fout. One tick runs a fixed sequence: it resets the exercise-10 answer row at the start of a
' block, moves exercise 11 to its next target sum, fills one exercise-10 answer slot, and hides
' the feedback markers. Then, if any counter lbTel1 to lbTel11 has reached its end value, it shows
' the evaluation panel, picks the verdict and sound, records the result through
' resultaat_invoegen, and shows a message and picture chosen by op. The order matters because
' later steps read label texts that earlier steps have just changed in the same tick.
Option Strict Off
Option Explicit On
Imports System.Data.SqlServerCe

Partial Public Class plus_tot_100_alles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' sender and e are never read, so what a tick does depends only on the counter labels lbTel1
    ''' to lbTel11 and on the fields Goed, Totaal, op and Fout.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' Switching the timer off first means each enabling produces a single tick, so the steps
        ' below run once rather than repeating at the timer interval until something enables it
        ' again.
        Timer1500.Enabled = False
        ' raadx is hidden on every tick, whichever branches below apply.
        raadx.Visible = False

        ' The values ending in "+" mark the first item of each block of ten in exercise 10 ("11+",
        ' "21+", "31+"). The ten answer slots are reset here before the lbTel10 chain further down
        ' writes lb1a, so a new block starts with one filled slot and nine empty ones.
        If lbTel10.Text = "11+" Or lbTel10.Text = "21+" Or _
        lbTel10.Text = "31+" Then
            ' The slots get the same LemonChiffon background and Blue text that the sum labels lb1
            ' to lb20 receive when an exercise-11 round starts, wiping whatever colours the
            ' previous block left.
            lb1a.BackColor = Color.LemonChiffon
            lb2a.BackColor = Color.LemonChiffon
            lb3a.BackColor = Color.LemonChiffon
            lb4a.BackColor = Color.LemonChiffon
            lb5a.BackColor = Color.LemonChiffon
            lb6a.BackColor = Color.LemonChiffon
            lb7a.BackColor = Color.LemonChiffon
            lb8a.BackColor = Color.LemonChiffon
            lb9a.BackColor = Color.LemonChiffon
            lb10a.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Blue
            lb2a.ForeColor = Color.Blue
            lb3a.ForeColor = Color.Blue
            lb4a.ForeColor = Color.Blue
            lb5a.ForeColor = Color.Blue
            lb6a.ForeColor = Color.Blue
            lb7a.ForeColor = Color.Blue
            lb8a.ForeColor = Color.Blue
            lb9a.ForeColor = Color.Blue
            lb10a.ForeColor = Color.Blue
            ' Each slot N has three companion labels, lbNa1 to lbNa3. All thirty are hidden so
            ' nothing shown for the previous block stays on screen.
            lb1a1.Visible = False
            lb1a2.Visible = False
            lb1a3.Visible = False
            lb2a1.Visible = False
            lb2a2.Visible = False
            lb2a3.Visible = False
            lb3a1.Visible = False
            lb3a2.Visible = False
            lb3a3.Visible = False
            lb4a1.Visible = False
            lb4a2.Visible = False
            lb4a3.Visible = False
            lb5a1.Visible = False
            lb5a2.Visible = False
            lb5a3.Visible = False
            lb6a1.Visible = False
            lb6a2.Visible = False
            lb6a3.Visible = False
            lb7a1.Visible = False
            lb7a2.Visible = False
            lb7a3.Visible = False
            lb8a1.Visible = False
            lb8a2.Visible = False
            lb8a3.Visible = False
            lb9a1.Visible = False
            lb9a2.Visible = False
            lb9a3.Visible = False
            lb10a1.Visible = False
            lb10a2.Visible = False
            lb10a3.Visible = False

            ' The texts are cleared last. lb1a is refilled a few steps later in this same tick by
            ' the "11+", "21+" or "31+" case.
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

        ' Exercise 11 steps through its target sums. Each branch needs Goed at the next multiple
        ' of ten and lbTel11 at the matching step. For example, Goed "10" with lbTel11 "1" sets
        ' lbTel11 to "2". On a later tick with Goed still "10", the first branch fails on lbTel11
        ' and the second on Goed, so a round never advances twice.
        If Goed = "10" And lbTel11.Text = "1" Then
            ' lbTel11 runs "1", "2", "3", "4" and then "41", the end value the evaluation step
            ' below tests for.
            lbTel11.Text = "2"
            ' The prompt puts the learner's name from tbNaam first. Of the twenty sums below,
            ' exactly ten give 54: lb2, lb3, lb6, lb7, lb9, lb11, lb14, lb16, lb17 and lb18. The
            ' other ten give 45, the first of the four targets named in the exercise-11 record
            ' title.
            raad0.Text = tbNaam.Text + ", klik op de  tien  sommen die  54  als uitkomst hebben."
            ' Several sums appear with their addends swapped on another label, as 50 + 4 on lb2
            ' and 4 + 50 on lb3, and 40 + 5 on lb1 and 5 + 40 on lb4.
            lb1.Text = "40 + 5"
            lb2.Text = "50 + 4"
            lb3.Text = "4 + 50"
            lb4.Text = "5 + 40"
            lb5.Text = "25 + 20"
            lb6.Text = "24 + 30"
            lb7.Text = "28 + 26"
            lb8.Text = "30 + 15"
            lb9.Text = "2 + 52"
            lb10.Text = "43 + 2"
            lb11.Text = "22 + 32"
            lb12.Text = "3 + 42"
            lb13.Text = "23 + 22"
            lb14.Text = "46 + 8"
            lb15.Text = "38 + 7"
            lb16.Text = "6 + 48"
            lb17.Text = "35 + 19"
            lb18.Text = "20 + 34"
            lb19.Text = "9 + 36"
            lb20.Text = "27 + 18"
            ' All twenty sum labels get LemonChiffon and Blue again, so colours left from the
            ' previous round are gone before the new round is shown.
            lb1.BackColor = Color.LemonChiffon
            lb2.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon
            lb5.BackColor = Color.LemonChiffon
            lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon
            lb8.BackColor = Color.LemonChiffon
            lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
            lb11.BackColor = Color.LemonChiffon
            lb12.BackColor = Color.LemonChiffon
            lb13.BackColor = Color.LemonChiffon
            lb14.BackColor = Color.LemonChiffon
            lb15.BackColor = Color.LemonChiffon
            lb16.BackColor = Color.LemonChiffon
            lb17.BackColor = Color.LemonChiffon
            lb18.BackColor = Color.LemonChiffon
            lb19.BackColor = Color.LemonChiffon
            lb20.BackColor = Color.LemonChiffon
            lb1.ForeColor = Color.Blue
            lb2.ForeColor = Color.Blue
            lb3.ForeColor = Color.Blue
            lb4.ForeColor = Color.Blue
            lb5.ForeColor = Color.Blue
            lb6.ForeColor = Color.Blue
            lb7.ForeColor = Color.Blue
            lb8.ForeColor = Color.Blue
            lb9.ForeColor = Color.Blue
            lb10.ForeColor = Color.Blue
            lb11.ForeColor = Color.Blue
            lb12.ForeColor = Color.Blue
            lb13.ForeColor = Color.Blue
            lb14.ForeColor = Color.Blue
            lb15.ForeColor = Color.Blue
            lb16.ForeColor = Color.Blue
            lb17.ForeColor = Color.Blue
            lb18.ForeColor = Color.Blue
            lb19.ForeColor = Color.Blue
            lb20.ForeColor = Color.Blue

        ElseIf Goed = "20" And lbTel11.Text = "2" Then
            ' The second step moves lbTel11 to "3" once Goed reaches "20".
            lbTel11.Text = "3"
            ' The target is now 56. Ten labels give 56 (lb2, lb5, lb6, lb7, lb10, lb11, lb12,
            ' lb16, lb17, lb19) and the other ten give 65.
            raad0.Text = tbNaam.Text + ", klik op de  tien  sommen die  56  als uitkomst hebben."
            ' Relabelling all twenty labels means none of the 54-round sums carries over, even on
            ' labels whose slot number is reused.
            lb1.Text = "60 + 5"
            lb2.Text = "50 + 6"
            lb3.Text = "5 + 60"
            lb4.Text = "35 + 30"
            lb5.Text = "6 + 50"
            lb6.Text = "26 + 30"
            lb7.Text = "20 + 36"
            lb8.Text = "40 + 25"
            lb9.Text = "63 + 2"
            lb10.Text = "52 + 4"
            lb11.Text = "3 + 53"
            lb12.Text = "24 + 32"
            lb13.Text = "49 + 16"
            lb14.Text = "23 + 42"
            lb15.Text = "58 + 7"
            lb16.Text = "48 + 8"
            lb17.Text = "9 + 47"
            lb18.Text = "9 + 56"
            lb19.Text = "27 + 29"
            lb20.Text = "38 + 27"
            lb1.BackColor = Color.LemonChiffon
            lb2.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon
            lb5.BackColor = Color.LemonChiffon
            lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon
            lb8.BackColor = Color.LemonChiffon
            lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
            lb11.BackColor = Color.LemonChiffon
            lb12.BackColor = Color.LemonChiffon
            lb13.BackColor = Color.LemonChiffon
            lb14.BackColor = Color.LemonChiffon
            lb15.BackColor = Color.LemonChiffon
            lb16.BackColor = Color.LemonChiffon
            lb17.BackColor = Color.LemonChiffon
            lb18.BackColor = Color.LemonChiffon
            lb19.BackColor = Color.LemonChiffon
            lb20.BackColor = Color.LemonChiffon
            lb1.ForeColor = Color.Blue
            lb2.ForeColor = Color.Blue
            lb3.ForeColor = Color.Blue
            lb4.ForeColor = Color.Blue
            lb5.ForeColor = Color.Blue
            lb6.ForeColor = Color.Blue
            lb7.ForeColor = Color.Blue
            lb8.ForeColor = Color.Blue
            lb9.ForeColor = Color.Blue
            lb10.ForeColor = Color.Blue
            lb11.ForeColor = Color.Blue
            lb12.ForeColor = Color.Blue
            lb13.ForeColor = Color.Blue
            lb14.ForeColor = Color.Blue
            lb15.ForeColor = Color.Blue
            lb16.ForeColor = Color.Blue
            lb17.ForeColor = Color.Blue
            lb18.ForeColor = Color.Blue
            lb19.ForeColor = Color.Blue
            lb20.ForeColor = Color.Blue

        ElseIf Goed = "30" And lbTel11.Text = "3" Then
            ' The third step reuses exactly the twenty sums of the 56 round; only the prompt
            ' changes. The targets become the ten labels that gave 65 there: lb1, lb3, lb4, lb8,
            ' lb9, lb13, lb14, lb15, lb18 and lb20.
            lbTel11.Text = "4"
            ' Keep these twenty texts in step with the 56 round above. Changing one there without
            ' changing it here breaks the exact ten-and-ten split for one of the two targets.
            raad0.Text = tbNaam.Text + ", klik op de  tien  sommen die  65  als uitkomst hebben."
            lb1.Text = "60 + 5"
            lb2.Text = "50 + 6"
            lb3.Text = "5 + 60"
            lb4.Text = "35 + 30"
            lb5.Text = "6 + 50"
            lb6.Text = "26 + 30"
            lb7.Text = "20 + 36"
            lb8.Text = "40 + 25"
            lb9.Text = "63 + 2"
            lb10.Text = "52 + 4"
            lb11.Text = "3 + 53"
            lb12.Text = "24 + 32"
            lb13.Text = "49 + 16"
            lb14.Text = "23 + 42"
            lb15.Text = "58 + 7"
            lb16.Text = "48 + 8"
            lb17.Text = "9 + 47"
            lb18.Text = "9 + 56"
            lb19.Text = "27 + 29"
            lb20.Text = "38 + 27"
            lb1.BackColor = Color.LemonChiffon
            lb2.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon
            lb5.BackColor = Color.LemonChiffon
            lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon
            lb8.BackColor = Color.LemonChiffon
            lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
            lb11.BackColor = Color.LemonChiffon
            lb12.BackColor = Color.LemonChiffon
            lb13.BackColor = Color.LemonChiffon
            lb14.BackColor = Color.LemonChiffon
            lb15.BackColor = Color.LemonChiffon
            lb16.BackColor = Color.LemonChiffon
            lb17.BackColor = Color.LemonChiffon
            lb18.BackColor = Color.LemonChiffon
            lb19.BackColor = Color.LemonChiffon
            lb20.BackColor = Color.LemonChiffon
            lb1.ForeColor = Color.Blue
            lb2.ForeColor = Color.Blue
            lb3.ForeColor = Color.Blue
            lb4.ForeColor = Color.Blue
            lb5.ForeColor = Color.Blue
            lb6.ForeColor = Color.Blue
            lb7.ForeColor = Color.Blue
            lb8.ForeColor = Color.Blue
            lb9.ForeColor = Color.Blue
            lb10.ForeColor = Color.Blue
            lb11.ForeColor = Color.Blue
            lb12.ForeColor = Color.Blue
            lb13.ForeColor = Color.Blue
            lb14.ForeColor = Color.Blue
            lb15.ForeColor = Color.Blue
            lb16.ForeColor = Color.Blue
            lb17.ForeColor = Color.Blue
            lb18.ForeColor = Color.Blue
            lb19.ForeColor = Color.Blue
            lb20.ForeColor = Color.Blue

        ElseIf Goed = "40" And lbTel11.Text = "4" Then
            ' When Goed reaches "40", lbTel11 jumps straight to "41". The end check below runs
            ' later in this same tick, so the evaluation opens without waiting for another tick.
            lbTel11.Text = "41"
        End If

        ' For exercise 10, lbTel10 selects exactly one answer slot to fill. The slot number is the
        ' counter's last digit, with 0 meaning slot 10, and the "+" values open slot 1 of a new
        ' block. For example, "14" writes "20 + 34" into lb4a and "30" writes "6 + 48" into lb10a.
        ' Any value not listed, including "41", leaves all slots unchanged. Slots filled on
        ' earlier ticks keep their text until the next "+" value clears the row.
        If lbTel10.Text = "2" Then
            ' The first block mixes results of 45, 54, 56 and 65, e.g. 50 + 4 = 54 here and 5 + 40
            ' = 45 in slot 3.
            lb2a.Text = "50 + 4"
        ElseIf lbTel10.Text = "3" Then
            lb3a.Text = "5 + 40"
        ElseIf lbTel10.Text = "4" Then
            lb4a.Text = "4 + 50"
        ElseIf lbTel10.Text = "5" Then
            lb5a.Text = "25 + 20"
        ElseIf lbTel10.Text = "6" Then
            lb6a.Text = "24 + 30"
        ElseIf lbTel10.Text = "7" Then
            lb7a.Text = "50 + 6"
        ElseIf lbTel10.Text = "8" Then
            lb8a.Text = "60 + 5"
        ElseIf lbTel10.Text = "9" Then
            lb9a.Text = "6 + 50"
        ElseIf lbTel10.Text = "10" Then
            lb10a.Text = "5 + 60"

        ElseIf lbTel10.Text = "11+" Then
            ' "11+" is matched only after the reset block at the top has emptied the row, so lb1a
            ' is the only filled slot when this block begins.
            lb1a.Text = "26 + 30"
        ElseIf lbTel10.Text = "12" Then
            lb2a.Text = "35 + 30"
        ElseIf lbTel10.Text = "13" Then
            lb3a.Text = "30 + 15"
        ElseIf lbTel10.Text = "14" Then
            lb4a.Text = "20 + 34"
        ElseIf lbTel10.Text = "15" Then
            lb5a.Text = "43 + 2"
        ElseIf lbTel10.Text = "16" Then
            lb6a.Text = "51 + 3"
        ElseIf lbTel10.Text = "17" Then
            lb7a.Text = "3 + 42"
        ElseIf lbTel10.Text = "18" Then
            lb8a.Text = "2 + 52"
        ElseIf lbTel10.Text = "19" Then
            lb9a.Text = "20 + 36"
        ElseIf lbTel10.Text = "20" Then
            lb10a.Text = "40 + 25"

        ElseIf lbTel10.Text = "21+" Then
            ' The block from "21+" again mixes the four results: 52 + 4 = 56, 38 + 27 = 65, 23 +
            ' 22 = 45 and 22 + 32 = 54 in slots 1, 4, 5 and 6.
            lb1a.Text = "52 + 4"
        ElseIf lbTel10.Text = "22" Then
            lb2a.Text = "40 + 16"
        ElseIf lbTel10.Text = "23" Then
            lb3a.Text = "3 + 53"
        ElseIf lbTel10.Text = "24" Then
            lb4a.Text = "38 + 27"
        ElseIf lbTel10.Text = "25" Then
            lb5a.Text = "23 + 22"
        ElseIf lbTel10.Text = "26" Then
            lb6a.Text = "22 + 32"
        ElseIf lbTel10.Text = "27" Then
            lb7a.Text = "38 + 7"
        ElseIf lbTel10.Text = "28" Then
            lb8a.Text = "46 + 8"
        ElseIf lbTel10.Text = "29" Then
            lb9a.Text = "9 + 36"
        ElseIf lbTel10.Text = "30" Then
            lb10a.Text = "6 + 48"

        ElseIf lbTel10.Text = "31+" Then
            ' The last block, from "31+", ends at "40". After that, "41" matches nothing in this
            ' chain but is the end value for exercise 10 in the checks below.
            lb1a.Text = "24 + 32"
        ElseIf lbTel10.Text = "32" Then
            lb2a.Text = "23 + 42"
        ElseIf lbTel10.Text = "33" Then
            lb3a.Text = "48 + 8"
        ElseIf lbTel10.Text = "34" Then
            lb4a.Text = "58 + 7"
        ElseIf lbTel10.Text = "35" Then
            lb5a.Text = "9 + 47"
        ElseIf lbTel10.Text = "36" Then
            lb6a.Text = "9 + 56"
        ElseIf lbTel10.Text = "37" Then
            lb7a.Text = "27 + 18"
        ElseIf lbTel10.Text = "38" Then
            lb8a.Text = "35 + 19"
        ElseIf lbTel10.Text = "39" Then
            lb9a.Text = "28 + 26"
        ElseIf lbTel10.Text = "40" Then
            lb10a.Text = "27 + 29"
        End If

        ' Clears the marker from the previous answer. The branches exclude each other: when goed1a
        ' is showing, only goed1a, raad1 and KlikX are hidden, and goed3a, goed3 and raad2 are
        ' left as they are. KlikX is hidden in both cases.
        If goed1a.Visible = True Then
            goed1a.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed3a.Visible = True Or goed3.Visible = True Then
            goed3a.Visible = False
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
        End If

        '  BELONING
        If lbTel1.Text = "21" Or lbTel2.Text = "21" Or lbTel3.Text = "21" Or lbTel4.Text = "21" Or _
        lbTel5.Text = "21" Or lbTel6.Text = "21" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Or _
        lbTel9.Text = "41" Or lbTel10.Text = "41" Or lbTel11.Text = "41" Then
            ' Exercises 1 to 8 finish when their counter reads "21"; exercises 9 to 11 finish at
            ' "41". Any one finished counter hides the three working panels and goed3, then shows
            ' evaluatiepanel.
            Panel1.Visible = False
            Panel2.Visible = False
            Panel1a.Visible = False
            goed3.Visible = False
            evaluatiepanel.Visible = True
        End If

        ' And binds tighter than Or in Visual Basic, so each line is one whole clause: a finished
        ' counter, Totaal equal to 40 and op at least 45. For example, lbTel5 "21" with Totaal 40
        ' and op 46 takes this branch. The same with op 44, or with Totaal 39, falls to the ElseIf
        ' and gets "+".
        If lbTel1.Text = "21" And Totaal = 40 And op >= 45 _
                 Or lbTel2.Text = "21" And Totaal = 40 And op >= 45 _
                 Or lbTel3.Text = "21" And Totaal = 40 And op >= 45 _
                 Or lbTel4.Text = "21" And Totaal = 40 And op >= 45 _
                 Or lbTel5.Text = "21" And Totaal = 40 And op >= 45 _
                 Or lbTel6.Text = "21" And Totaal = 40 And op >= 45 _
                 Or lbTel7.Text = "21" And Totaal = 40 And op >= 45 _
                 Or lbTel8.Text = "21" And Totaal = 40 And op >= 45 _
                 Or lbTel9.Text = "41" And Totaal = 40 And op >= 45 _
                 Or lbTel10.Text = "41" And Totaal = 40 And op >= 45 _
                 Or lbTel11.Text = "41" And Totaal = 40 And op >= 45 Then
            ' tempo and tijd are set to "0" before the resultaat_invoegen call further down reads
            ' their text, so the recorded row receives these values.
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            ' The minus verdict points the audio control at the logoff sound using an absolute
            ' path; the plus verdict uses the clap sound instead.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"

        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "21" Or lbTel3.Text = "21" Or lbTel4.Text = "21" Or _
        lbTel5.Text = "21" Or lbTel6.Text = "21" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Or _
        lbTel9.Text = "41" Or lbTel10.Text = "41" Or lbTel11.Text = "41" Then
            ' Every finished exercise not caught above gets "+", including when Totaal is not 40.
            ' The minus verdict therefore needs both Totaal at 40 and op at least 45.
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            ' Both verdict branches reset tempo and tijd identically; only voldoende and the sound
            ' differ.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' Writes one result per finished exercise. The ElseIf chain picks the lowest-numbered
        ' finished counter, and its title's leading number matches that counter. The call passes
        ' the family and first name from tbFam and tbNaam, Goed, Fout, and the verdict, time and
        ' tempo texts just set above.
        If lbTel1.Text = "21" Then
            ' Exercise titles are fixed strings passed as the first argument. Changing one changes
            ' how the stored result is labelled.
            resultaat_invoegen("1-PLUS TOT 100 ALLES -- bij oefn zoals 50+30, 50+3, 3+50 de sommen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "21" Then
            resultaat_invoegen("2-PLUS TOT 100 ALLES -- bij oefn zoals 63+5 en 7+42 de sommen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "21" Then
            resultaat_invoegen("3-PLUS TOT 100 ALLES -- bij oefn zoals 53+20 en 30+57 de sommen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4-PLUS TOT 100 ALLES -- bij oefn zoals 62+35 de sommen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "21" Then
            resultaat_invoegen("5-PLUS TOT 100 ALLES -- bij oefn zoals 87+3 en 6+34 de sommen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "21" Then
            resultaat_invoegen("6-PLUS TOT 100 ALLES -- bij oefn zoals 56+7 en 8+64 de sommen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel7.Text = "21" Then
            resultaat_invoegen("7-PLUS TOT 100 ALLES -- bij oefn zoals 52+38 de sommen vormen door passend te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel8.Text = "21" Then
            resultaat_invoegen("8-PLUS TOT 100 ALLES -- bij oefn zoals 37+29 de sommen vormen door passend te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel9.Text = "41" Then
            ' From exercise 9 on, the end value is "41" rather than "21", the same as in the panel
            ' and verdict checks above.
            resultaat_invoegen("9-PLUS TOT 100 ALLES -- bij oefn zoals 53+37 op de passende uitkomst klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel10.Text = "41" Then
            resultaat_invoegen("10-PLUS TOT 100 ALLES -- bij optellingen van allerlei types op de passende uitkomst klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel11.Text = "41" Then
            ' Exercise 11's title lists 45, 54, 56 and 65, the targets the lbTel11 branches near
            ' the top step through.
            resultaat_invoegen("11-PLUS TOT 100 ALLES -- op de sommen klikken die 45, 54, 56, 65 als uitkomst hebben", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If

        ' This block only sets anything when Totaal equals 40. With any other Totaal, or with op
        ' below 40, evaluatiepanel appears without this block setting a picture or lbEv1 and
        ' lbEv3. The messages treat op minus 40 as the number of mistakes: 40 means none, 44 means
        ' four, 45 or more means too many. For example, lbTel3 "21", Totaal 40 and op 42 shows
        ' picFier, "Twee fouten" and menu number 4.
        If lbTel1.Text = "21" And Totaal = 40 And op = 40 Then
            ' picBlij is shown for zero or one mistake, picFier for two to four, and picSip for
            ' five or more. A tick only makes one of them visible; none is hidden here.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 40 And op = 42 Then
            ' op 42 to 44 all show picFier, with wording that changes per count.
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' Too many mistakes send the learner back to the same menu number; every lower count
            ' points to the next number.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "21" And Totaal = 40 And op = 40 Then
            ' Exercise 2 repeats the six op cases of exercise 1. Success points to menu number 3
            ' and failure repeats number 2. Each group below follows the same pattern with its own
            ' numbers.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "21" And Totaal = 40 And op = 40 Then
            ' Exercise 3 group: success points to number 4, failure back to 3.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "21" And Totaal = 40 And op = 40 Then
            ' Exercise 4 group: success points to number 5, failure back to 4.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "21" And Totaal = 40 And op = 40 Then
            ' Exercise 5 group: success points to number 6, failure back to 5.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "21" And Totaal = 40 And op = 40 Then
            ' Exercise 6 group: success points to number 7, failure back to 6.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."

        ElseIf lbTel7.Text = "21" And Totaal = 40 And op = 40 Then
            ' Exercise 7 group: success points to number 8, failure back to 7.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."

        ElseIf lbTel8.Text = "21" And Totaal = 40 And op = 40 Then
            ' Exercise 8 group, the last one that finishes at "21": success points to number 9,
            ' failure back to 8.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."

        ElseIf lbTel9.Text = "41" And Totaal = 40 And op = 40 Then
            ' Exercise 9 tests "41" like the checks above, so a lbTel9 value of "21" matches none
            ' of these branches.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "41" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "41" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "41" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "41" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "41" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 9."

        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 40 Then
            ' Exercise 10 finishes when lbTel10 reads "41", the value just past its last answer
            ' slot "40" in the chain above.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 11."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 11."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 11."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 11."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 11."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 10."

        ElseIf lbTel11.Text = "41" And Totaal = 40 And op = 40 Then
            ' Exercise 11 is the last, so the success texts tell the learner they may stop instead
            ' of naming a next number.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel11.Text = "41" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel11.Text = "41" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel11.Text = "41" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel11.Text = "41" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel11.Text = "41" And Totaal = 40 And op >= 45 Then
            ' Last branch of the chain. Only the too-many-mistakes case for exercise 11 names a
            ' menu item, sending the learner back to number 11.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 11."
        End If


    End Sub

End Class
