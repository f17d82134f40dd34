' Runs each time Timer4000 fires and moves the word-pair exercises one step on. It first hides or
' reveals the feedback controls left by the last answer, then writes the answer word for the
' current count of exercises 3, 6 and 9 from their series counters. When one of those counters
' reaches 16, it empties the answer labels and loads the second page of clue words, marking the
' counter "16-" so the change happens once. When any of the nine series counters reaches its end
' value, it grades the run "+" or "-", shows the evaluation panel with a sound, passes the result
' to resultaat_invoegen and picks a picture and message that point to the next menu exercise or
' back to the same one. All state lives in the form's controls and the fields Totaal, op, Goed and
' Fout, so most decisions here are string comparisons on their current values.
Imports AxWMPLib.AxWindowsMediaPlayer
Imports System.Media
Imports System.Data.SqlServerCe

Partial Public Class PuzzleForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sections run in a fixed order: feedback, word fill, page change, grading, recording,
    ''' evaluation. Later sections read values that earlier ones set, such as voldoende.Text, so the
    ''' order must be kept.
    ''' </summary>
    Private Sub Timer4000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4000.Tick
        ' Turning the timer off first makes it a one-shot delay: it fires once and must be enabled
        ' again to fire again, so the steps below do not repeat at every interval.
        Timer4000.Enabled = False
        ' Only the first visible control of goed2, goed1a and goed2a is handled. For example, with
        ' goed2 and goed1a both visible, ExerciseButton is shown and goed1a stays visible after
        ' this step.
        If goed2.Visible = True Then
            ExerciseButton.Visible = True
        ElseIf goed1a.Visible = True Then
            ' goed1a is hidden together with raad1, and goed2a below with raad2; the page change
            ' further down also hides goed1a and raad1 to raad3.
            goed1a.Visible = False
            raad1.Visible = False
        ElseIf goed2a.Visible = True Then
            goed2a.Visible = False
            raad2.Visible = False
        End If
        ' SeriesCounter3 drives exercise 3, SeriesCounter6 exercise 6 and SeriesCounter9 exercise 9, as the
        ' result names below show. Counts 2 to 15 fill AnswerTopLabel2 to 15 on the first page,
        ' and counts 17 to 30 fill AnswerTopLabel2 to 15 again on the second page (label = count -
        ' 15). For example, count "20" writes AnswerTopLabel5. Count 16 has no word here because
        ' it is the page change below.
        If SeriesCounter3.Text = "2" Then
            AnswerTopLabel2.Text = "stop"
        ElseIf SeriesCounter3.Text = "3" Then
            AnswerTopLabel3.Text = "plus"
        ElseIf SeriesCounter3.Text = "4" Then
            AnswerTopLabel4.Text = "stem"
        ElseIf SeriesCounter3.Text = "5" Then
            AnswerTopLabel5.Text = "slot"
        ElseIf SeriesCounter3.Text = "6" Then
            AnswerTopLabel6.Text = "stip"
        ElseIf SeriesCounter3.Text = "7" Then
            AnswerTopLabel7.Text = "spar"
        ElseIf SeriesCounter3.Text = "8" Then
            AnswerTopLabel8.Text = "spat"
        ElseIf SeriesCounter3.Text = "9" Then
            AnswerTopLabel9.Text = "snel"
        ElseIf SeriesCounter3.Text = "10" Then
            AnswerTopLabel10.Text = "snep"
        ElseIf SeriesCounter3.Text = "11" Then
            AnswerTopLabel11.Text = "stok"
        ElseIf SeriesCounter3.Text = "12" Then
            AnswerTopLabel12.Text = "krip"
        ElseIf SeriesCounter3.Text = "13" Then
            AnswerTopLabel13.Text = "stuk"
        ElseIf SeriesCounter3.Text = "14" Then
            AnswerTopLabel14.Text = "stam"
        ElseIf SeriesCounter3.Text = "15" Then
            AnswerTopLabel15.Text = "slip"
        ElseIf SeriesCounter3.Text = "17" Then
            AnswerTopLabel2.Text = "dorp"
        ElseIf SeriesCounter3.Text = "18" Then
            AnswerTopLabel3.Text = "stak"
        ElseIf SeriesCounter3.Text = "19" Then
            AnswerTopLabel4.Text = "glas"
        ElseIf SeriesCounter3.Text = "20" Then
            AnswerTopLabel5.Text = "grot"
        ElseIf SeriesCounter3.Text = "21" Then
            AnswerTopLabel6.Text = "klap"
        ElseIf SeriesCounter3.Text = "22" Then
            AnswerTopLabel7.Text = "kram"
        ElseIf SeriesCounter3.Text = "23" Then
            AnswerTopLabel8.Text = "plas"
        ElseIf SeriesCounter3.Text = "24" Then
            AnswerTopLabel9.Text = "klem"
        ElseIf SeriesCounter3.Text = "25" Then
            AnswerTopLabel10.Text = "vlak"
        ElseIf SeriesCounter3.Text = "26" Then
            AnswerTopLabel11.Text = "vlok"
        ElseIf SeriesCounter3.Text = "27" Then
            AnswerTopLabel12.Text = "klom"
        ElseIf SeriesCounter3.Text = "28" Then
            AnswerTopLabel13.Text = "klis"
        ElseIf SeriesCounter3.Text = "29" Then
            AnswerTopLabel14.Text = "stik"
        ElseIf SeriesCounter3.Text = "30" Then
            AnswerTopLabel15.Text = "pret"
        End If
        ' This is an independent If, not an ElseIf of the block above. It writes only when
        ' SeriesCounter6 holds one of these exact strings, so the "16-" marker and "31" match nothing
        ' here.
        If SeriesCounter6.Text = "2" Then
            AnswerTopLabel2.Text = "klos"
        ElseIf SeriesCounter6.Text = "3" Then
            AnswerTopLabel3.Text = "klep"
        ElseIf SeriesCounter6.Text = "4" Then
            AnswerTopLabel4.Text = "paars"
        ElseIf SeriesCounter6.Text = "5" Then
            AnswerTopLabel5.Text = "eens"
        ElseIf SeriesCounter6.Text = "6" Then
            AnswerTopLabel6.Text = "last"
        ElseIf SeriesCounter6.Text = "7" Then
            AnswerTopLabel7.Text = "truus"
        ElseIf SeriesCounter6.Text = "8" Then
            AnswerTopLabel8.Text = "palm"
        ElseIf SeriesCounter6.Text = "9" Then
            AnswerTopLabel9.Text = "nors"
        ElseIf SeriesCounter6.Text = "10" Then
            AnswerTopLabel10.Text = "toets"
        ElseIf SeriesCounter6.Text = "11" Then
            AnswerTopLabel11.Text = "trees"
        ElseIf SeriesCounter6.Text = "12" Then
            AnswerTopLabel12.Text = "glas"
        ElseIf SeriesCounter6.Text = "13" Then
            AnswerTopLabel13.Text = "rots"
        ElseIf SeriesCounter6.Text = "14" Then
            AnswerTopLabel14.Text = "graat"
        ElseIf SeriesCounter6.Text = "15" Then
            AnswerTopLabel15.Text = "klas"
        ElseIf SeriesCounter6.Text = "17" Then
            AnswerTopLabel2.Text = "blij"
        ElseIf SeriesCounter6.Text = "18" Then
            AnswerTopLabel3.Text = "weet"
        ElseIf SeriesCounter6.Text = "19" Then
            AnswerTopLabel4.Text = "roest"
        ElseIf SeriesCounter6.Text = "20" Then
            AnswerTopLabel5.Text = "bult"
        ElseIf SeriesCounter6.Text = "21" Then
            AnswerTopLabel6.Text = "kreet"
        ElseIf SeriesCounter6.Text = "22" Then
            AnswerTopLabel7.Text = "ruikt"
        ElseIf SeriesCounter6.Text = "23" Then
            AnswerTopLabel8.Text = "steel"
        ElseIf SeriesCounter6.Text = "24" Then
            AnswerTopLabel9.Text = "fort"
        ElseIf SeriesCounter6.Text = "25" Then
            AnswerTopLabel10.Text = "rekt"
        ElseIf SeriesCounter6.Text = "26" Then
            AnswerTopLabel11.Text = "rilt"
        ElseIf SeriesCounter6.Text = "27" Then
            AnswerTopLabel12.Text = "niets"
        ElseIf SeriesCounter6.Text = "28" Then
            AnswerTopLabel13.Text = "pels"
        ElseIf SeriesCounter6.Text = "29" Then
            AnswerTopLabel14.Text = "kruip"
        ElseIf SeriesCounter6.Text = "30" Then
            AnswerTopLabel15.Text = "ster"
        End If
        ' Like the two blocks above, this chain stands alone and matches only exact counts. For
        ' example, SeriesCounter9 "20" writes "eerst" into AnswerTopLabel5, while "16-" and "31"
        ' write nothing.
        If SeriesCounter9.Text = "2" Then
            AnswerTopLabel2.Text = "kerm"
        ElseIf SeriesCounter9.Text = "3" Then
            AnswerTopLabel3.Text = "rots"
        ElseIf SeriesCounter9.Text = "4" Then
            AnswerTopLabel4.Text = "pint"
        ElseIf SeriesCounter9.Text = "5" Then
            AnswerTopLabel5.Text = "kruk"
        ElseIf SeriesCounter9.Text = "6" Then
            AnswerTopLabel6.Text = "droom"
        ElseIf SeriesCounter9.Text = "7" Then
            AnswerTopLabel7.Text = "pest"
        ElseIf SeriesCounter9.Text = "8" Then
            AnswerTopLabel8.Text = "spat"
        ElseIf SeriesCounter9.Text = "9" Then
            AnswerTopLabel9.Text = "slot"
        ElseIf SeriesCounter9.Text = "10" Then
            AnswerTopLabel10.Text = "stel"
        ElseIf SeriesCounter9.Text = "11" Then
            AnswerTopLabel11.Text = "trap"
        ElseIf SeriesCounter9.Text = "12" Then
            AnswerTopLabel12.Text = "stak"
        ElseIf SeriesCounter9.Text = "13" Then
            AnswerTopLabel13.Text = "pink"
        ElseIf SeriesCounter9.Text = "14" Then
            AnswerTopLabel14.Text = "kost"
        ElseIf SeriesCounter9.Text = "15" Then
            AnswerTopLabel15.Text = "mast"
        ElseIf SeriesCounter9.Text = "17" Then
            AnswerTopLabel2.Text = "stuur"
        ElseIf SeriesCounter9.Text = "18" Then
            AnswerTopLabel3.Text = "speel"
        ElseIf SeriesCounter9.Text = "19" Then
            AnswerTopLabel4.Text = "stoet"
        ElseIf SeriesCounter9.Text = "20" Then
            AnswerTopLabel5.Text = "eerst"
        ElseIf SeriesCounter9.Text = "21" Then
            AnswerTopLabel6.Text = "traag"
        ElseIf SeriesCounter9.Text = "22" Then
            AnswerTopLabel7.Text = "twee"
        ElseIf SeriesCounter9.Text = "23" Then
            AnswerTopLabel8.Text = "stoer"
        ElseIf SeriesCounter9.Text = "24" Then
            AnswerTopLabel9.Text = "keert"
        ElseIf SeriesCounter9.Text = "25" Then
            AnswerTopLabel10.Text = "raakt"
        ElseIf SeriesCounter9.Text = "26" Then
            AnswerTopLabel11.Text = "kruit"
        ElseIf SeriesCounter9.Text = "27" Then
            AnswerTopLabel12.Text = "leest"
        ElseIf SeriesCounter9.Text = "28" Then
            AnswerTopLabel13.Text = "niest"
        ElseIf SeriesCounter9.Text = "29" Then
            AnswerTopLabel14.Text = "pruik"
        ElseIf SeriesCounter9.Text = "30" Then
            AnswerTopLabel15.Text = "poets"
        End If
        ' The page change runs when any one of the three click-exercise counters is exactly "16".
        ' It comes after the word chains, which write nothing at 16, and before the per-exercise
        ' blocks below, so the labels are emptied before the second page is loaded.
        If SeriesCounter3.Text = "16" Or SeriesCounter6.Text = "16" Or SeriesCounter9.Text = "16" Then
            goed1a.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' AnswerTopLabel1 is left out of the clearing because the matching block below
            ' overwrites it with the new page's first word; labels 2 to 15 stay empty until counts
            ' 17 to 30 refill them through the chains above.
            AnswerTopLabel2.Text = ""
            AnswerTopLabel3.Text = ""
            AnswerTopLabel4.Text = ""
            AnswerTopLabel5.Text = ""
            AnswerTopLabel6.Text = ""
            AnswerTopLabel7.Text = ""
            AnswerTopLabel8.Text = ""
            AnswerTopLabel9.Text = ""
            AnswerTopLabel10.Text = ""
            AnswerTopLabel11.Text = ""
            AnswerTopLabel12.Text = ""
            AnswerTopLabel13.Text = ""
            AnswerTopLabel14.Text = ""
            AnswerTopLabel15.Text = ""
            ' All fifteen bottom answer labels are emptied as well; nothing in this method writes
            ' them again.
            AnswerBottomLabel1.Text = ""
            AnswerBottomLabel2.Text = ""
            AnswerBottomLabel3.Text = ""
            AnswerBottomLabel4.Text = ""
            AnswerBottomLabel5.Text = ""
            AnswerBottomLabel6.Text = ""
            AnswerBottomLabel7.Text = ""
            AnswerBottomLabel8.Text = ""
            AnswerBottomLabel9.Text = ""
            AnswerBottomLabel10.Text = ""
            AnswerBottomLabel11.Text = ""
            AnswerBottomLabel12.Text = ""
            AnswerBottomLabel13.Text = ""
            AnswerBottomLabel14.Text = ""
            AnswerBottomLabel15.Text = ""
        End If
        ' Each of the three blocks below loads one exercise's second page. The counter is renamed,
        ' AnswerTopLabel1 gets a new first word and ClueLabel1 to 16 get the new clue words. Only
        ' a block whose counter is exactly "16" runs.
        If SeriesCounter3.Text = "16" Then
            ' Rewriting "16" as "16-" at once keeps the next tick from repeating the page change
            ' and this block, because every "16" test in this method then fails for this counter.
            SeriesCounter3.Text = "16-"
            AnswerTopLabel1.Text = "brak"
            ClueLabel1.Text = "slag"
            ClueLabel2.Text = "drop"
            ClueLabel3.Text = "plak"
            ClueLabel4.Text = "slik"
            ClueLabel5.Text = "melk"
            ClueLabel6.Text = "kelk"
            ClueLabel7.Text = "molk"
            ClueLabel8.Text = "slap"
            ClueLabel9.Text = "krab"
            ClueLabel10.Text = "kist"
            ClueLabel11.Text = "kast"
            ClueLabel12.Text = "mark"
            ClueLabel13.Text = "trog"
            ClueLabel14.Text = "valk"
            ClueLabel15.Text = "volk"
            ClueLabel16.Text = "rept"
        End If
        ' Same set-up for exercise 6: "kaart" goes into AnswerTopLabel1, and sixteen new clue
        ' words replace those of the first page.
        If SeriesCounter6.Text = "16" Then
            SeriesCounter6.Text = "16-"
            AnswerTopLabel1.Text = "kaart"
            ClueLabel1.Text = "blut"
            ClueLabel2.Text = "spel"
            ClueLabel3.Text = "niest"
            ClueLabel4.Text = "trof"
            ClueLabel5.Text = "bijl"
            ClueLabel6.Text = "keert"
            ClueLabel7.Text = "leert"
            ClueLabel8.Text = "trek"
            ClueLabel9.Text = "stoer"
            ClueLabel10.Text = "leest"
            ClueLabel11.Text = "tril"
            ClueLabel12.Text = "raakt"
            ClueLabel13.Text = "rest"
            ClueLabel14.Text = "twee"
            ClueLabel15.Text = "kruit"
            ClueLabel16.Text = "pruik"
        End If
        ' Same set-up for exercise 9, with "spaar" as the first word of the second page.
        If SeriesCounter9.Text = "16" Then
            SeriesCounter9.Text = "16-"
            AnswerTopLabel1.Text = "spaar"
            ClueLabel1.Text = "sleep"
            ClueLabel2.Text = "roest"
            ClueLabel3.Text = "kaart"
            ClueLabel4.Text = "steel"
            ClueLabel5.Text = "kreet"
            ClueLabel6.Text = "ruikt"
            ClueLabel7.Text = "paars"
            ClueLabel8.Text = "niets"
            ClueLabel9.Text = "kruip"
            ClueLabel10.Text = "trees"
            ClueLabel11.Text = "stoep"
            ClueLabel12.Text = "weet"
            ClueLabel13.Text = "truus"
            ClueLabel14.Text = "graat"
            ClueLabel15.Text = "groot"
            ClueLabel16.Text = "toets"
        End If


        ' VB evaluates And before Or, so this test is nine separate groups, one per exercise. Each
        ' group needs its counter at its end value, Totaal = "30" and op >= "34". Exercises 1, 2,
        ' 4, 5, 7 and 8 end at "121"; exercises 3, 6 and 9 end at "31". For example,
        ' SeriesCounter6 "31" with Totaal "30" and op "36" takes this branch.
        If SeriesCounter1.Text = "121" And Totaal = "30" And op >= "34" Or SeriesCounter2.Text = "121" And Totaal = "30" And op >= "34" Or SeriesCounter3.Text = "31" And Totaal = "30" And op >= "34" Or SeriesCounter4.Text = "121" And Totaal = "30" And op >= "34" Or SeriesCounter5.Text = "121" And Totaal = "30" And op >= "34" Or SeriesCounter6.Text = "31" And Totaal = "30" And op >= "34" Or SeriesCounter7.Text = "121" And Totaal = "30" And op >= "34" Or SeriesCounter8.Text = "121" And Totaal = "30" And op >= "34" Or SeriesCounter9.Text = "31" And Totaal = "30" And op >= "34" Then
            ' The "-" grade is stored in voldoende.Text before the recording step below reads it.
            ' It belongs to the same op >= "34" case that later shows picSip and "Te veel fouten".
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            Panel1.Visible = False
            Panel2.Visible = False
            ' Assigning URL gives the media player control the sound file to use: logoff.wav goes
            ' with a failed run here, and Clap.wav with a passed one below.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf SeriesCounter1.Text = "121" Or SeriesCounter2.Text = "121" Or SeriesCounter3.Text = "31" Or SeriesCounter4.Text = "121" Or SeriesCounter5.Text = "121" Or SeriesCounter6.Text = "31" Or SeriesCounter7.Text = "121" Or SeriesCounter8.Text = "121" Or SeriesCounter9.Text = "31" Then
            ' Reached when a counter is at its end but the test above failed, so op does not meet
            ' >= "34" or Totaal is not "30"; this branch checks neither. For example,
            ' SeriesCounter2 "121", Totaal "30" and op "32" give "+" and Clap.wav. If Totaal is
            ' not "30", the panel still appears, but no result is recorded and no evaluation
            ' message is set, because both chains below require Totaal = "30".
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            Panel1.Visible = False
            Panel2.Visible = False
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' Resultaat
        If SeriesCounter1.Text = "121" And Totaal = "30" Then
            ' This ElseIf chain records at most one result per tick; the first exercise whose
            ' counter is at its end with Totaal = "30" wins. Each call passes a fixed exercise
            ' label, tbFam.Text, NameTextBox.Text, Goed, Fout and the grade in voldoende.Text,
            ' which the grading step above has already set.
            resultaat_invoegen("1-WOORDPAREN-1 KNIP-PINK--letters aanklikken", tbFam.Text, NameTextBox.Text, Goed, Fout, voldoende.Text)
        ElseIf SeriesCounter2.Text = "121" And Totaal = "30" Then
            resultaat_invoegen("2-WOORDPAREN-1 BRAK-KRAB--letters aanklikken", tbFam.Text, NameTextBox.Text, Goed, Fout, voldoende.Text)
        ElseIf SeriesCounter3.Text = "31" And Totaal = "30" Then
            ' Exercises 3, 6 and 9 are tested against "31", the count after their second page
            ' ends, instead of "121".
            resultaat_invoegen("3-WOORDPAREN-1 KNIP--klikken op PINK", tbFam.Text, NameTextBox.Text, Goed, Fout, voldoende.Text)
        ElseIf SeriesCounter4.Text = "121" And Totaal = "30" Then
            resultaat_invoegen("4-WOORDPAREN-1 SLEEP-SPEEL--letters aanklikken", tbFam.Text, NameTextBox.Text, Goed, Fout, voldoende.Text)
        ElseIf SeriesCounter5.Text = "121" And Totaal = "30" Then
            resultaat_invoegen("5-WOORDPAREN-1 KAART-RAAKT--letters aanklikken", tbFam.Text, NameTextBox.Text, Goed, Fout, voldoende.Text)
        ElseIf SeriesCounter6.Text = "31" And Totaal = "30" Then
            resultaat_invoegen("6-WOORDPAREN-1 SLEEP--klikken op SPEEL", tbFam.Text, NameTextBox.Text, Goed, Fout, voldoende.Text)
        ElseIf SeriesCounter7.Text = "121" And Totaal = "30" Then
            resultaat_invoegen("7-WOORDPAREN-1 STOEP-POETS--letters aanklikken", tbFam.Text, NameTextBox.Text, Goed, Fout, voldoende.Text)
        ElseIf SeriesCounter8.Text = "121" And Totaal = "30" Then
            resultaat_invoegen("8-WOORDPAREN-1 SPAAR-PAARS--letters aanklikken", tbFam.Text, NameTextBox.Text, Goed, Fout, voldoende.Text)
        ElseIf SeriesCounter9.Text = "31" And Totaal = "30" Then
            ' Exercise 9 is the last entry. If no counter is at its end, or if Totaal is not "30",
            ' nothing is recorded.
            resultaat_invoegen("9-WOORDPAREN-1 STOEP--klikken op POETS", tbFam.Text, NameTextBox.Text, Goed, Fout, voldoende.Text)
        End If
        ' Evaluatie
        If SeriesCounter1.Text = "121" And Totaal = "30" And op = "30" Then
            ' op is read against Totaal = "30": op "30" means no mistakes, "31" one, "32" two and
            ' "33" three. For example, op "32" gives "Twee fouten" and sends the pupil on to the
            ' next exercise. The pictures are graded too: picBlij for 0 or 1 mistake, picFier for
            ' 2 or 3, and picSip for more.
            picBlij.Visible = True
            ' The whole evaluation is one ElseIf chain of nine five-branch groups, so at most one
            ' picture and one pair of messages are set per tick.
            EvaluationLabel1.Text = "Alles  juist !  Bravo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 2."
        ElseIf SeriesCounter1.Text = "121" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            EvaluationLabel1.Text = "Maar één fout !  Flink zo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 2."
        ElseIf SeriesCounter1.Text = "121" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Twee fouten !  Goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 2."
        ElseIf SeriesCounter1.Text = "121" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Drie   fouten !  Toch goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 2."
        ElseIf SeriesCounter1.Text = "121" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            EvaluationLabel1.Text = "Te veel fouten ! Goed nadenken,"
            ' A failed run sends the pupil back to the same menu number, here 1. Every passing
            ' branch of a group names the next number, so exercise 1 points on to 2.
            EvaluationLabel3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf SeriesCounter2.Text = "121" And Totaal = "30" And op = "30" Then
            ' Exercise 2 follows the same pattern: its passing branches name menu number 3, and
            ' the op >= "34" branch names 2 again.
            picBlij.Visible = True
            EvaluationLabel1.Text = "Alles  juist !  Bravo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 3."
        ElseIf SeriesCounter2.Text = "121" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            EvaluationLabel1.Text = "Maar één fout !  Flink zo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 3."
        ElseIf SeriesCounter2.Text = "121" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Twee fouten !  Goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 3."
        ElseIf SeriesCounter2.Text = "121" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Drie   fouten !  Toch goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 3."
        ElseIf SeriesCounter2.Text = "121" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            EvaluationLabel1.Text = "Te veel fouten ! Goed nadenken,"
            EvaluationLabel3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf SeriesCounter3.Text = "31" And Totaal = "30" And op = "30" Then
            ' Exercise 3 ends at "31" rather than "121", matching its two pages of word clicks.
            ' Passes point on to 4, and a failure points back to 3.
            picBlij.Visible = True
            EvaluationLabel1.Text = "Alles  juist !  Bravo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 4."
        ElseIf SeriesCounter3.Text = "31" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            EvaluationLabel1.Text = "Maar één fout !  Flink zo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 4."
        ElseIf SeriesCounter3.Text = "31" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Twee fouten !  Goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 4."
        ElseIf SeriesCounter3.Text = "31" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Drie   fouten !  Toch goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 4."
        ElseIf SeriesCounter3.Text = "31" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            EvaluationLabel1.Text = "Te veel fouten ! Goed nadenken,"
            EvaluationLabel3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf SeriesCounter4.Text = "121" And Totaal = "30" And op = "30" Then
            ' Exercise 4, for example with op "33": picFier is shown, the message reads "Drie
            ' fouten" and the pupil is sent to menu number 5.
            picBlij.Visible = True
            EvaluationLabel1.Text = "Alles  juist !  Bravo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 5."
        ElseIf SeriesCounter4.Text = "121" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            EvaluationLabel1.Text = "Maar één fout !  Flink zo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 5."
        ElseIf SeriesCounter4.Text = "121" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Twee fouten !  Goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 5."
        ElseIf SeriesCounter4.Text = "121" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Drie   fouten !  Toch goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 5."
        ElseIf SeriesCounter4.Text = "121" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            EvaluationLabel1.Text = "Te veel fouten ! Goed nadenken,"
            EvaluationLabel3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf SeriesCounter5.Text = "121" And Totaal = "30" And op = "30" Then
            ' Exercise 5 points on to 6, or back to 5 after too many mistakes.
            picBlij.Visible = True
            EvaluationLabel1.Text = "Alles  juist !  Bravo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 6."
        ElseIf SeriesCounter5.Text = "121" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            EvaluationLabel1.Text = "Maar één fout !  Flink zo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 6."
        ElseIf SeriesCounter5.Text = "121" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Twee fouten !  Goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 6."
        ElseIf SeriesCounter5.Text = "121" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Drie   fouten !  Toch goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 6."
        ElseIf SeriesCounter5.Text = "121" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            EvaluationLabel1.Text = "Te veel fouten ! Goed nadenken,"
            EvaluationLabel3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf SeriesCounter6.Text = "31" And Totaal = "30" And op = "30" Then
            ' Exercise 6 ends at "31" like exercise 3. It points on to 7, or back to 6.
            picBlij.Visible = True
            EvaluationLabel1.Text = "Alles  juist !  Bravo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 7."
        ElseIf SeriesCounter6.Text = "31" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            EvaluationLabel1.Text = "Maar één fout !  Flink zo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 7."
        ElseIf SeriesCounter6.Text = "31" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Twee fouten !  Goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 7."
        ElseIf SeriesCounter6.Text = "31" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Drie   fouten !  Toch goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 7."
        ElseIf SeriesCounter6.Text = "31" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            EvaluationLabel1.Text = "Te veel fouten ! Goed nadenken,"
            EvaluationLabel3.Text = "Kies nu in het menu opnieuw  nummer 6."

        ElseIf SeriesCounter7.Text = "121" And Totaal = "30" And op = "30" Then
            ' Exercise 7 points on to 8, or back to 7.
            picBlij.Visible = True
            EvaluationLabel1.Text = "Alles  juist !  Bravo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 8."
        ElseIf SeriesCounter7.Text = "121" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            EvaluationLabel1.Text = "Maar één fout !  Flink zo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 8."
        ElseIf SeriesCounter7.Text = "121" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Twee fouten !  Goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 8."
        ElseIf SeriesCounter7.Text = "121" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Drie   fouten !  Toch goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 8."
        ElseIf SeriesCounter7.Text = "121" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            EvaluationLabel1.Text = "Te veel fouten ! Goed nadenken,"
            EvaluationLabel3.Text = "Kies nu in het menu opnieuw  nummer 7."

        ElseIf SeriesCounter8.Text = "121" And Totaal = "30" And op = "30" Then
            ' Exercise 8 points on to 9, or back to 8.
            picBlij.Visible = True
            EvaluationLabel1.Text = "Alles  juist !  Bravo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 9."
        ElseIf SeriesCounter8.Text = "121" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            EvaluationLabel1.Text = "Maar één fout !  Flink zo,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 9."
        ElseIf SeriesCounter8.Text = "121" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Twee fouten !  Goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 9."
        ElseIf SeriesCounter8.Text = "121" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Drie   fouten !  Toch goed gewerkt,"
            EvaluationLabel3.Text = "Kies nu in het menu  nummer 9."
        ElseIf SeriesCounter8.Text = "121" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            EvaluationLabel1.Text = "Te veel fouten ! Goed nadenken,"
            EvaluationLabel3.Text = "Kies nu in het menu opnieuw  nummer 8."

        ElseIf SeriesCounter9.Text = "31" And Totaal = "30" And op = "30" Then
            ' Exercise 9 is the last one. Its passing branches tell the pupil to stop instead of
            ' naming a menu number.
            picBlij.Visible = True
            EvaluationLabel1.Text = "Alles  juist !  Bravo,"
            EvaluationLabel3.Text = "Je mag stoppen."
        ElseIf SeriesCounter9.Text = "31" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            EvaluationLabel1.Text = "Maar één fout !  Flink zo,"
            EvaluationLabel3.Text = "Je mag stoppen."
        ElseIf SeriesCounter9.Text = "31" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Twee fouten !  Goed gewerkt,"
            EvaluationLabel3.Text = "Je mag stoppen."
        ElseIf SeriesCounter9.Text = "31" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            EvaluationLabel1.Text = "Drie   fouten !  Toch goed gewerkt,"
            EvaluationLabel3.Text = "Je mag stoppen."
        ElseIf SeriesCounter9.Text = "31" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            EvaluationLabel1.Text = "Te veel fouten ! Goed nadenken,"
            ' A failed exercise 9 still points back to menu number 9, unlike its passing branches.
            EvaluationLabel3.Text = "Kies nu in het menu opnieuw  nummer 9."
        End If
    End Sub
End Class
