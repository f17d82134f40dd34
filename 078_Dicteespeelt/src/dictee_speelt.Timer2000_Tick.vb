' Runs once after each judged word to move a dictation exercise on: it clears the feedback from
' the previous answer, prepares the next step for the active exercise, and, when a series ends,
' rates and stores the result. The counter labels lbTel1 to lbTel6 each belong to one exercise,
' and whichever is not "0" steers every branch. Exercises 1 and 2 go back to btOef, 3 and 4 offer
' btWoord, and 5 and 6 show Panel2a and load a sound. The same counter also picks which of the ten
' answer boxes is revealed next, empties the row at 101 or 201, and marks the series finished at
' 300 or 200. After that, Totaal and op choose the pass mark and sound, the stored result via
' resultaat_invoegen, and the evaluation message, in that order.
Imports System.Data.SqlServerCe

Partial Public Class dictee_speelt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The timer is switched off first, so each Start produces exactly one pass through this
    ''' handler after a word is judged.
    ''' </summary>
    Private Sub Timer2000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2000.Tick
        Timer2000.Enabled = False
        ' And binds tighter than Or, so this reads (goed2 shown and box 10 holds "lamp") or (goed2
        ' shown and box 10 holds "morst"). Those are the sounds loaded at counter 291 of exercise
        ' 5 and counter 191 of exercise 6, the last word of each series, so no next-word button is
        ' offered. This branch must stay ahead of the goed2 branches below, which would also match
        ' here.
        If goed2.Visible = True And woord10.Text = "lamp" Or goed2.Visible = True And woord10.Text = "morst" Then
            ' After the last word of exercise 5 or 6 there is no next word to fetch, so the prompt
            ' is emptied and focus moves to webstek, away from the answer boxes. goed2 stays
            ' visible here; the completion check further down hides it if the counter then reads
            ' 300 or 200.
            btWoord.Visible = False
            raad2.Visible = False
            raad2.Visible = False
            raad0.Text = ""
            webstek.Focus()
        ElseIf goed1.Visible = True And lbTel3.Text <> "0" Or goed1.Visible = True And lbTel4.Text <> "0" Then
            ' Visual exercises 3 and 4: the goed1 and raad1 pair from the last answer is hidden,
            ' raad0 is emptied and btWoord is shown for the next word. The prompt block further
            ' down refills raad0 for these exercises.
            btWoord.Visible = True
            goed1.Visible = False
            raad1.Visible = False
            raad0.Text = ""
        ElseIf goed2.Visible = True And lbTel3.Text <> "0" Or goed2.Visible = True And lbTel4.Text <> "0" Then
            btWoord.Visible = True
            goed2.Visible = False
            raad2.Visible = False
            raad0.Text = ""

        ElseIf goed1.Visible = True And lbTel5.Text <> "0" Or goed1.Visible = True And lbTel6.Text <> "0" Then
            ' Auditory exercises 5 and 6 get Panel2a instead of btWoord. raad0 is not emptied here
            ' because the prompt block below overwrites it for these exercises anyway.
            goed1.Visible = False
            raad1.Visible = False
            Panel2a.Visible = True
        ElseIf goed2.Visible = True And lbTel5.Text <> "0" Or goed2.Visible = True And lbTel6.Text <> "0" Then
            goed2.Visible = False
            raad2.Visible = False
            Panel2a.Visible = True

        ElseIf goed1.Visible = True Then
            ' Reached only when goed1 is showing and none of lbTel3 to lbTel6 differs from "0",
            ' which leaves exercises 1 and 2. They get btOef and no typed prompt. If neither goed1
            ' nor goed2 is visible, no branch of this chain runs.
            goed1.Visible = False
            raad1.Visible = False
            btOef.Visible = True
            raad0.Text = ""

        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
            btOef.Visible = True
            raad0.Text = ""
        End If

        '-------------------------------------------------------
        If lbTel3.Text = "101" Or lbTel3.Text = "201" Or lbTel4.Text = "101" Or lbTel4.Text = "201" Or lbTel5.Text = "101" Or lbTel5.Text = "201" Or lbTel6.Text = "101" Or lbTel6.Text = "201" Then
            ' A counter of 101 or 201 starts a new row of ten words. The text of every box and
            ' woordx is emptied, and all boxes, woord and the nr labels are hidden. The reveal
            ' block below then shows only box 1 again.
            Panel2a.Visible = False
            woord1.Text = ""
            woord2.Text = ""
            woord3.Text = ""
            woord4.Text = ""
            woord5.Text = ""
            woord6.Text = ""
            woord7.Text = ""
            woord8.Text = ""
            woord9.Text = ""
            woord10.Text = ""
            woordx.Text = ""
            woord.Visible = False
            woordx.Visible = False
            woord1.Visible = False
            woord2.Visible = False
            woord3.Visible = False
            woord4.Visible = False
            woord5.Visible = False
            woord6.Visible = False
            woord7.Visible = False
            woord8.Visible = False
            woord9.Visible = False
            woord10.Visible = False
            nr1.Visible = False
            nr2.Visible = False
            nr3.Visible = False
            nr4.Visible = False
            nr5.Visible = False
            nr6.Visible = False
            nr7.Visible = False
            nr8.Visible = False
            nr9.Visible = False
            nr10.Visible = False
            ' The light-yellow colour marks the box currently being filled in. Only box 1 gets it
            ' at a reset, and the reveal below gives it to each newly shown box.
            woord1.BackColor = Color.LightYellow
            woord2.BackColor = Color.LemonChiffon
            woord3.BackColor = Color.LemonChiffon
            woord4.BackColor = Color.LemonChiffon
            woord5.BackColor = Color.LemonChiffon
            woord6.BackColor = Color.LemonChiffon
            woord7.BackColor = Color.LemonChiffon
            woord8.BackColor = Color.LemonChiffon
            woord9.BackColor = Color.LemonChiffon
            woord10.BackColor = Color.LemonChiffon
        End If
        ' The reset above hides Panel2a for every exercise. The auditory exercises still need it
        ' for the next word, so it is shown again here.
        If lbTel5.Text = "101" Or lbTel5.Text = "201" Or lbTel6.Text = "101" Or lbTel6.Text = "201" Then
            Panel2a.Visible = True
        End If

        ' The counter value selects the sound of the word to be typed next. Only one line can
        ' match, since the label holds a single value. Exercise 5 uses 29 sounds (11 to 291) and
        ' exercise 6 uses 19 (11 to 191). Each file must exist at the given path, or nothing
        ' plays.
        If lbTel5.Text = "11" Then audio.URL() = "C:\Cyrono-cd\Geluiden\slak.mp3"
        If lbTel5.Text = "21" Then audio.URL() = "C:\Cyrono-cd\Geluiden\stuk.mp3"
        If lbTel5.Text = "31" Then audio.URL() = "C:\Cyrono-cd\Geluiden\kust.mp3"
        If lbTel5.Text = "41" Then audio.URL() = "C:\Cyrono-cd\Geluiden\knip.mp3"
        If lbTel5.Text = "51" Then audio.URL() = "C:\Cyrono-cd\Geluiden\pink.mp3"
        If lbTel5.Text = "61" Then audio.URL() = "C:\Cyrono-cd\Geluiden\vlok.mp3"
        If lbTel5.Text = "71" Then audio.URL() = "C:\Cyrono-cd\Geluiden\volk.mp3"
        If lbTel5.Text = "81" Then audio.URL() = "C:\Cyrono-cd\Geluiden\plus.mp3"
        If lbTel5.Text = "91" Then audio.URL() = "C:\Cyrono-cd\Geluiden\spul.mp3"
        ' At 101 and 201 exercise 5 has just had its row reset above, so toets and speelt are the
        ' words typed into box 1 of the new row.
        If lbTel5.Text = "101" Then audio.URL() = "C:\Cyrono-cd\Geluiden\toets.mp3"
        If lbTel5.Text = "111" Then audio.URL() = "C:\Cyrono-cd\Geluiden\stoet.mp3"
        If lbTel5.Text = "121" Then audio.URL() = "C:\Cyrono-cd\Geluiden\eens.mp3"
        If lbTel5.Text = "131" Then audio.URL() = "C:\Cyrono-cd\Geluiden\snee.mp3"
        If lbTel5.Text = "141" Then audio.URL() = "C:\Cyrono-cd\Geluiden\niets.mp3"
        If lbTel5.Text = "151" Then audio.URL() = "C:\Cyrono-cd\Geluiden\niest.mp3"
        If lbTel5.Text = "161" Then audio.URL() = "C:\Cyrono-cd\Geluiden\trek.mp3"
        If lbTel5.Text = "171" Then audio.URL() = "C:\Cyrono-cd\Geluiden\rekt.mp3"
        If lbTel5.Text = "181" Then audio.URL() = "C:\Cyrono-cd\Geluiden\stoep.mp3"
        If lbTel5.Text = "191" Then audio.URL() = "C:\Cyrono-cd\Geluiden\poets.mp3"
        If lbTel5.Text = "201" Then audio.URL() = "C:\Cyrono-cd\Geluiden\speelt.mp3"
        If lbTel5.Text = "211" Then audio.URL() = "C:\Cyrono-cd\Geluiden\spleet.mp3"
        If lbTel5.Text = "221" Then audio.URL() = "C:\Cyrono-cd\Geluiden\plaats.mp3"
        If lbTel5.Text = "231" Then audio.URL() = "C:\Cyrono-cd\Geluiden\slaapt.mp3"
        If lbTel5.Text = "241" Then audio.URL() = "C:\Cyrono-cd\Geluiden\droom.mp3"
        If lbTel5.Text = "251" Then audio.URL() = "C:\Cyrono-cd\Geluiden\moord.mp3"
        If lbTel5.Text = "261" Then audio.URL() = "C:\Cyrono-cd\Geluiden\stronk.mp3"
        If lbTel5.Text = "271" Then audio.URL() = "C:\Cyrono-cd\Geluiden\snorkt.mp3"
        If lbTel5.Text = "281" Then audio.URL() = "C:\Cyrono-cd\Geluiden\palm.mp3"
        ' 291 is the last sound of exercise 5. By the box formula below, 290 / 10 = 29, 29 mod 10
        ' = 9, so its word goes into box 10, the box the first branch of this handler checks for
        ' "lamp".
        If lbTel5.Text = "291" Then audio.URL() = "C:\Cyrono-cd\Geluiden\lamp.mp3"

        ' Exercise 6 chooses its sound from lbTel6 in the same way. Both lists are plain If
        ' statements, so if lbTel5 and lbTel6 each held a listed value, the lbTel6 assignment
        ' would run last and win.
        If lbTel6.Text = "11" Then audio.URL() = "C:\Cyrono-cd\Geluiden\stap.mp3"
        If lbTel6.Text = "21" Then audio.URL() = "C:\Cyrono-cd\Geluiden\spat.mp3"
        If lbTel6.Text = "31" Then audio.URL() = "C:\Cyrono-cd\Geluiden\leest.mp3"
        If lbTel6.Text = "41" Then audio.URL() = "C:\Cyrono-cd\Geluiden\steel.mp3"
        If lbTel6.Text = "51" Then audio.URL() = "C:\Cyrono-cd\Geluiden\sleet.mp3"
        If lbTel6.Text = "61" Then audio.URL() = "C:\Cyrono-cd\Geluiden\strook.mp3"
        If lbTel6.Text = "71" Then audio.URL() = "C:\Cyrono-cd\Geluiden\koorts.mp3"
        If lbTel6.Text = "81" Then audio.URL() = "C:\Cyrono-cd\Geluiden\kroost.mp3"
        If lbTel6.Text = "91" Then audio.URL() = "C:\Cyrono-cd\Geluiden\angst.mp3"
        ' At 101 lbTel6 also triggers the row reset above, so kerst is typed into box 1 of the
        ' second row.
        If lbTel6.Text = "101" Then audio.URL() = "C:\Cyrono-cd\Geluiden\kerst.mp3"
        If lbTel6.Text = "111" Then audio.URL() = "C:\Cyrono-cd\Geluiden\sterk.mp3"
        If lbTel6.Text = "121" Then audio.URL() = "C:\Cyrono-cd\Geluiden\strek.mp3"
        If lbTel6.Text = "131" Then audio.URL() = "C:\Cyrono-cd\Geluiden\slang.mp3"
        If lbTel6.Text = "141" Then audio.URL() = "C:\Cyrono-cd\Geluiden\glans.mp3"
        If lbTel6.Text = "151" Then audio.URL() = "C:\Cyrono-cd\Geluiden\langs.mp3"
        If lbTel6.Text = "161" Then audio.URL() = "C:\Cyrono-cd\Geluiden\straat.mp3"
        If lbTel6.Text = "171" Then audio.URL() = "C:\Cyrono-cd\Geluiden\staart.mp3"
        If lbTel6.Text = "181" Then audio.URL() = "C:\Cyrono-cd\Geluiden\storm.mp3"
        ' 191 is the last sound of exercise 6. 190 / 10 = 19, 19 mod 10 = 9, so box 10 receives
        ' it, and the first branch of this handler checks that box for "morst".
        If lbTel6.Text = "191" Then audio.URL() = "C:\Cyrono-cd\Geluiden\morst.mp3"

        ' raad0 was cleared above. For exercises 3 to 6 it is refilled here with the pupil's first
        ' name and a look or listen prompt. It stays empty only for exercises 1 and 2.
        If lbTel3.Text <> "0" Or lbTel4.Text <> "0" Then
            ' The name is joined in front unchanged, so an empty tbNaam leaves the prompt starting
            ' with the comma.
            raad0.Text = tbNaam.Text + ", kijk aandachtig naar het woord en schrijf het zonder fouten."
        ElseIf lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
            raad0.Text = tbNaam.Text + ", luister aandachtig naar het woord en schrijf het zonder fouten."
        End If

        ' The counter's tens digit picks the next box to reveal and focus: box = ((counter − 1) /
        ' 10 mod 10) + 1. For example, 131 gives 13 mod 10 = 3, so box 4. A value of 101 or 201
        ' lands on box 1, matching the row reset above.
        If lbTel5.Text = "101" Or lbTel5.Text = "201" Or lbTel6.Text = "101" Then
            ' Each branch recolours, shows and focuses one box and leaves the earlier boxes of the
            ' row as they are. Values not listed in any branch, such as 300 or 200 at the end of a
            ' series, reveal no box.
            woord1.BackColor = Color.LightYellow
            nr1.Visible = True
            woord1.Visible = True
            ' Focus goes to the new box so the child can type at once without clicking.
            woord1.Focus()
        ElseIf lbTel5.Text = "11" Or lbTel5.Text = "111" Or lbTel5.Text = "211" Or lbTel6.Text = "11" Or lbTel6.Text = "111" Then
            ' Example: exercise 5 at 211 (spleet) gives 210 / 10 = 21, 21 mod 10 = 1, so box 2,
            ' the same box as 11 and 111.
            woord2.BackColor = Color.LightYellow
            nr2.Visible = True
            woord2.Visible = True
            woord2.Focus()
        ElseIf lbTel5.Text = "21" Or lbTel5.Text = "121" Or lbTel5.Text = "221" Or lbTel6.Text = "21" Or lbTel6.Text = "121" Then
            woord3.BackColor = Color.LightYellow
            nr3.Visible = True
            woord3.Visible = True
            woord3.Focus()
        ElseIf lbTel5.Text = "31" Or lbTel5.Text = "131" Or lbTel5.Text = "231" Or lbTel6.Text = "31" Or lbTel6.Text = "131" Then
            woord4.BackColor = Color.LightYellow
            nr4.Visible = True
            woord4.Visible = True
            woord4.Focus()
        ElseIf lbTel5.Text = "41" Or lbTel5.Text = "141" Or lbTel5.Text = "241" Or lbTel6.Text = "41" Or lbTel6.Text = "141" Then
            woord5.BackColor = Color.LightYellow
            nr5.Visible = True
            woord5.Visible = True
            woord5.Focus()
        ElseIf lbTel5.Text = "51" Or lbTel5.Text = "151" Or lbTel5.Text = "251" Or lbTel6.Text = "51" Or lbTel6.Text = "151" Then
            woord6.BackColor = Color.LightYellow
            nr6.Visible = True
            woord6.Visible = True
            woord6.Focus()
        ElseIf lbTel5.Text = "61" Or lbTel5.Text = "161" Or lbTel5.Text = "261" Or lbTel6.Text = "61" Or lbTel6.Text = "161" Then
            woord7.BackColor = Color.LightYellow
            nr7.Visible = True
            woord7.Visible = True
            woord7.Focus()
        ElseIf lbTel5.Text = "71" Or lbTel5.Text = "171" Or lbTel5.Text = "271" Or lbTel6.Text = "71" Or lbTel6.Text = "171" Then
            woord8.BackColor = Color.LightYellow
            nr8.Visible = True
            woord8.Visible = True
            woord8.Focus()
        ElseIf lbTel5.Text = "81" Or lbTel5.Text = "181" Or lbTel5.Text = "281" Or lbTel6.Text = "81" Or lbTel6.Text = "181" Then
            woord9.BackColor = Color.LightYellow
            nr9.Visible = True
            woord9.Visible = True
            woord9.Focus()
        ElseIf lbTel5.Text = "91" Or lbTel5.Text = "191" Or lbTel5.Text = "291" Or lbTel6.Text = "91" Or lbTel6.Text = "191" Then
            ' Box 10 takes the values ending in 91. For 191 and 291 these are the final sounds of
            ' exercises 6 and 5, whose typed words the first branch of the handler tests.
            woord10.BackColor = Color.LightYellow
            nr10.Visible = True
            woord10.Visible = True
            woord10.Focus()
        End If

        ' A series is finished when its counter reaches 300 (the 30-word exercises 1, 3 and 5) or
        ' 200 (the 20-word exercises 2, 4 and 6). The evaluation panel shown here is reused by
        ' every rating branch further down.
        If lbTel1.Text = "300" Or lbTel2.Text = "200" Or lbTel3.Text = "300" Or lbTel4.Text = "200" Or lbTel5.Text = "300" Or lbTel6.Text = "200" Then
            evaluatiepanel.Visible = True
            ' goed2 is hidden here for every finished series, because the last-word branch at the
            ' top leaves it on screen for exercises 5 and 6.
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            goed2.Visible = False
            Panel2.Visible = False
        End If

        '---------------------------------------------------------------------------------
        '     voldoende
        '--------------------------------------------------------------------
        If lbTel1.Text = "300" And Totaal = "30" And op >= "35" Or lbTel2.Text = "200" And Totaal = "20" And op >= "24" Or lbTel3.Text = "300" And Totaal = "30" And op >= "35" Or lbTel4.Text = "200" And Totaal = "20" And op >= "24" Or lbTel5.Text = "300" And Totaal = "30" And op >= "35" Or lbTel6.Text = "200" And Totaal = "20" And op >= "24" Then
            ' Too many errors gives "-" and the logoff sound. The thresholds are 35 for the
            ' 30-word series and 24 for the 20-word ones, which match the "Te veel fouten"
            ' branches of the message ladder below. Example: exercise 3 ends with Totaal "30" and
            ' op "36", so "-" is set and stored.
            voldoende.Text = "-" : audio1.URL() = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "300" Or lbTel2.Text = "200" Or lbTel3.Text = "300" Or lbTel4.Text = "200" Or lbTel5.Text = "300" Or lbTel6.Text = "200" Then
            ' Every other finished series gets "+" and the clapping sound through audio1, which is
            ' separate from the word player audio.
            voldoende.Text = "+" : audio1.URL() = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        '------------------------------------- file  resulaat  insert ---------------------------------------------------------------------
        If lbTel1.Text = "300" And Totaal = "30" Then
            resultaat_invoegen("1-DICTEE-1 KLAS-SLAK--letters aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("2-DICTEE-1 PAST-STAP-SPAT--letters aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "300" And Totaal = "30" Then
            resultaat_invoegen("3-DICTEE-1 KLAS-SLAK--visueel dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("4-DICTEE-1 PAST-STAP-SPAT--visueel dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel5.Text = "300" And Totaal = "30" Then
            resultaat_invoegen("5-DICTEE-1 KLAS-SLAK--auditief dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel6.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("6-DICTEE-1 PAST-STAP-SPAT--auditief dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        End If
        '-------------------------------------------------------------------------------------------------------------------------------------


        If lbTel1.Text = "300" And Totaal = "30" And op = "30" Then
            ' No evaluatiepanel line is needed here: the completion check above has already shown
            ' it for every finished series.
            picBlij.Visible = True
            ' The messages read op minus Totaal as the number of errors. Here "30" means none, and
            ' each step up to "34" adds one, so "33" with Totaal "30" prints "Drie fouten".
            lbEv1.Text = "Alles  juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "300" And Totaal = "30" And op = "31" Then
            evaluatiepanel.Visible = True
            ' The three pictures grade the result: picBlij for zero or one error, picFier for two
            ' to four (two or three in a 20-word series), and picSip for too many.
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "300" And Totaal = "30" And op = "32" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "300" And Totaal = "30" And op = "33" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "300" And Totaal = "30" And op = "34" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "300" And Totaal = "30" And op >= "35" Then
            ' At five or more errors the child is sent back to the same menu number, here 1,
            ' instead of on to the next exercise.
            evaluatiepanel.Visible = True
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "200" And Totaal = "20" And op = "20" Then
            ' The 20-word ladder maps 20 to 23 onto zero to three errors, and from 24 up counts as
            ' too many, one error earlier than the 30-word ladder.
            evaluatiepanel.Visible = True
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "20" And op = "21" Then
            evaluatiepanel.Visible = True
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "20" And op = "22" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "20" And op = "23" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "20" And op >= "24" Then
            evaluatiepanel.Visible = True
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "300" And Totaal = "30" And op = "30" Then
            ' Exercise 3 uses the same ladder as exercise 1, pointing on to menu 4 or back to 3.
            evaluatiepanel.Visible = True
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "300" And Totaal = "30" And op = "31" Then
            evaluatiepanel.Visible = True
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "300" And Totaal = "30" And op = "32" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "300" And Totaal = "30" And op = "33" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "300" And Totaal = "30" And op = "34" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "300" And Totaal = "30" And op >= "35" Then
            evaluatiepanel.Visible = True
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "200" And Totaal = "20" And op = "20" Then
            ' Exercise 4 uses the 20-word ladder of exercise 2, pointing on to menu 5 or back to
            ' 4.
            evaluatiepanel.Visible = True
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = "20" And op = "21" Then
            evaluatiepanel.Visible = True
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = "20" And op = "22" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = "20" And op = "23" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = "20" And op >= "24" Then
            evaluatiepanel.Visible = True
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "300" And Totaal = "30" And op = "30" Then
            ' Exercise 5 uses the 30-word ladder, pointing on to menu 6 or back to 5.
            evaluatiepanel.Visible = True
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "300" And Totaal = "30" And op = "31" Then
            evaluatiepanel.Visible = True
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "300" And Totaal = "30" And op = "32" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "300" And Totaal = "30" And op = "33" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "300" And Totaal = "30" And op = "34" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "300" And Totaal = "30" And op >= "35" Then
            evaluatiepanel.Visible = True
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "200" And Totaal = "20" And op = "20" Then
            ' Exercise 6 is the last in the menu, so a passing result tells the child they may
            ' stop instead of naming a next number.
            evaluatiepanel.Visible = True
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "200" And Totaal = "20" And op = "21" Then
            evaluatiepanel.Visible = True
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "200" And Totaal = "20" And op = "22" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "200" And Totaal = "20" And op = "23" Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "200" And Totaal = "20" And op >= "24" Then
            evaluatiepanel.Visible = True
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' A failed exercise 6 points back to menu 6, like every other failing branch that
            ' sends the child back to the same exercise.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
        End If

        '-------------------------------------------------------------------------------------------------------------------------------------

    End Sub

End Class
