' Runs the one-shot timer that follows each answer. It clears the right/wrong feedback, prepares
' the next step of the exercise in progress, and closes an exercise once its counter reaches its
' end value. The nine counter labels lbTel1 to lbTel9, one per numbered exercise, are only read
' here. Exercise 3 uses its counter to choose the next number shown in lbgetal, while exercises 7,
' 8 and 9 use theirs to choose which input box to reveal, tint and focus. At the end value, Totaal
' and op decide a plus or minus verdict with a sound, the result is passed to resultaat_invoegen
' with tbFam and tbNaam, and a picture and message name the next menu choice.
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Media
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports AxWMPLib

Partial Public Class twintigreeks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The blocks run top to bottom in a single pass and mostly do not depend on each other. The
    ''' one exception is the verdict block, which writes voldoende, tijd and tempo before the save
    ''' block reads them. Totaal and op are compared throughout but never changed in this handler.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' Switched off first so that one start of the timer gives exactly one tick. If it kept
        ' running, the handler would repeat every interval, moving the focus again and calling
        ' resultaat_invoegen again for the same finished exercise.
        Timer1500.Enabled = False
        ' Only the first visible feedback group is hidden, tested in the order 2, 1, 3. klikX and
        ' klikY are hidden in each of these branches, but stay as they are when no goed picture is
        ' showing.
        If goed2a.Visible = True Or goed2.Visible = True Then
            klikX.Visible = False
            klikY.Visible = False
            goed2a.Visible = False
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed1a.Visible = True Or goed1.Visible = True Then
            ' Group 1 is only reached when neither goed2 nor goed2a is visible, so if two groups
            ' showed at once the later one would stay on screen after this tick.
            klikX.Visible = False
            klikY.Visible = False
            goed1a.Visible = False
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed3a.Visible = True Or goed3.Visible = True Then
            klikX.Visible = False
            klikY.Visible = False
            goed3a.Visible = False
            goed3.Visible = False
            raad2.Visible = False
            '##########################################################voor twintigreeks 1stel volgende juiste getallen toe
        End If
        ' Drives exercise 3. lbTel3 holds the step number, and each step from 2 to 40 writes the
        ' next number to offer into lbgetal as text. Any other value, including "1" and the end
        ' value "41", matches no branch and leaves lbgetal as it was.
        If lbTel3.Text = "2" Then
            lbgetal.Text = "9"
            ' Most steps blank the label whose name carries the number lbgetal held one step
            ' earlier. For example, step 2 offers 9, so step 3 blanks lb9a while offering 7.
            lb5a.Text = ""
        ElseIf lbTel3.Text = "3" Then
            lbgetal.Text = "7"
            lb9a.Text = ""
        ElseIf lbTel3.Text = "4" Then
            lbgetal.Text = "3"
            lb7a.Text = ""
        ElseIf lbTel3.Text = "5" Then
            ' Step 5 blanks nothing. Step 6 then blanks lb3a and lb13a together, covering the
            ' numbers offered at steps 4 and 5. Steps 10 and 11 repeat this deferred pattern with
            ' lb6a and lb16a.
            lbgetal.Text = "13"
        ElseIf lbTel3.Text = "6" Then
            lbgetal.Text = "17"
            lb3a.Text = ""
            lb13a.Text = ""
        ElseIf lbTel3.Text = "7" Then
            lbgetal.Text = "15"
            lb17a.Text = ""
        ElseIf lbTel3.Text = "8" Then
            lbgetal.Text = "19"
            lb15a.Text = ""
        ElseIf lbTel3.Text = "9" Then
            lbgetal.Text = "6"
            lb19a.Text = ""
        ElseIf lbTel3.Text = "10" Then
            lbgetal.Text = "16"
        ElseIf lbTel3.Text = "11" Then
            lbgetal.Text = "10"
            lb6a.Text = ""
            lb16a.Text = ""
        ElseIf lbTel3.Text = "12" Then
            lbgetal.Text = "18"
            lb10a.Text = ""
        ElseIf lbTel3.Text = "13" Then
            lbgetal.Text = "4"
            lb18a.Text = ""
        ElseIf lbTel3.Text = "14" Then
            lbgetal.Text = "12"
            lb4a.Text = ""
        ElseIf lbTel3.Text = "15" Then
            lbgetal.Text = "8"
            lb12a.Text = ""
        ElseIf lbTel3.Text = "16" Then
            lbgetal.Text = "2"
            lb8a.Text = ""
        ElseIf lbTel3.Text = "17" Then
            lbgetal.Text = "14"
            lb2a.Text = ""
        ElseIf lbTel3.Text = "18" Then
            lbgetal.Text = "20"
            lb14a.Text = ""
        ElseIf lbTel3.Text = "19" Then
            lbgetal.Text = "16"
            lb20a.Text = ""
        ElseIf lbTel3.Text = "20" Then
            lbgetal.Text = "9"
            lb16a.Text = ""
            '##############################################################twintigreeks 2 stel volgende getallen toe
        ElseIf lbTel3.Text = "21" Then
            ' Steps 21 to 40 form the second run. Step 21 blanks lb9a because step 20 offered 9,
            ' so the two runs chain on without a break.
            lbgetal.Text = "3"
            lb9a.Text = ""
        ElseIf lbTel3.Text = "22" Then
            lbgetal.Text = "13"
            lb3a.Text = ""
        ElseIf lbTel3.Text = "23" Then
            lbgetal.Text = "6"
            lb13a.Text = ""
        ElseIf lbTel3.Text = "24" Then
            lbgetal.Text = "19"
            lb6a.Text = ""
        ElseIf lbTel3.Text = "25" Then
            lbgetal.Text = "8"
            lb19a.Text = ""
        ElseIf lbTel3.Text = "26" Then
            lbgetal.Text = "18"
            lb8a.Text = ""
        ElseIf lbTel3.Text = "27" Then
            lbgetal.Text = "4"
            lb18a.Text = ""
        ElseIf lbTel3.Text = "28" Then
            lbgetal.Text = "12"
            lb4a.Text = ""
        ElseIf lbTel3.Text = "29" Then
            lbgetal.Text = "14"
            lb12a.Text = ""
        ElseIf lbTel3.Text = "30" Then
            lbgetal.Text = "2"
            lb14a.Text = ""
        ElseIf lbTel3.Text = "31" Then
            lbgetal.Text = "20"
            lb2a.Text = ""
        ElseIf lbTel3.Text = "32" Then
            lbgetal.Text = "5"
            lb20a.Text = ""
        ElseIf lbTel3.Text = "33" Then
            lbgetal.Text = "10"
            lb5a.Text = ""
        ElseIf lbTel3.Text = "34" Then
            lbgetal.Text = "15"
            lb10a.Text = ""
        ElseIf lbTel3.Text = "35" Then
            lbgetal.Text = "7"
            lb15a.Text = ""
        ElseIf lbTel3.Text = "36" Then
            lbgetal.Text = "4"
            lb7a.Text = ""
        ElseIf lbTel3.Text = "37" Then
            lbgetal.Text = "14"
            lb4a.Text = ""
        ElseIf lbTel3.Text = "38" Then
            lbgetal.Text = "11"
            lb14a.Text = ""
        ElseIf lbTel3.Text = "39" Then
            lbgetal.Text = "1"
            lb11a.Text = ""
        ElseIf lbTel3.Text = "40" Then
            ' Step 40 is the last step that sets lbgetal. Reaching 41 is handled only by the
            ' verdict, save and message blocks below.
            lbgetal.Text = "17"
            lb1a.Text = ""
        End If
        '############################################ bij fout focus zetten op 1ste foute antwoord
        If lbTel7.Text = "2" Then
            ' Exercise 7: the value in lbTel7, from 2 to 30, names the box tbN with the same
            ' number, which is tinted and focused so typing continues there. LightYellow resolves
            ' through the System.Drawing.Color import. Other values, such as "1" or the end value
            ' "100", match no branch and move no focus.
            tb2.BackColor = LightYellow
            tb2.Focus()
        ElseIf lbTel7.Text = "3" Then
            tb3.BackColor = LightYellow
            tb3.Focus()
        ElseIf lbTel7.Text = "4" Then
            tb4.BackColor = LightYellow
            tb4.Focus()
        ElseIf lbTel7.Text = "5" Then
            tb5.BackColor = LightYellow
            tb5.Focus()
        ElseIf lbTel7.Text = "6" Then
            tb6.BackColor = LightYellow
            tb6.Focus()
        ElseIf lbTel7.Text = "7" Then
            tb7.BackColor = LightYellow
            tb7.Focus()
        ElseIf lbTel7.Text = "8" Then
            tb8.BackColor = LightYellow
            tb8.Focus()
        ElseIf lbTel7.Text = "9" Then
            tb9.BackColor = LightYellow
            tb9.Focus()
        ElseIf lbTel7.Text = "10" Then
            tb10.BackColor = LightYellow
            tb10.Focus()
        ElseIf lbTel7.Text = "11" Then
            tb11.BackColor = LightYellow
            tb11.Focus()
        ElseIf lbTel7.Text = "12" Then
            tb12.BackColor = LightYellow
            tb12.Focus()
        ElseIf lbTel7.Text = "13" Then
            tb13.BackColor = LightYellow
            tb13.Focus()
        ElseIf lbTel7.Text = "14" Then
            tb14.BackColor = LightYellow
            tb14.Focus()
        ElseIf lbTel7.Text = "15" Then
            tb15.BackColor = LightYellow
            tb15.Focus()
        ElseIf lbTel7.Text = "16" Then
            tb16.BackColor = LightYellow
            tb16.Focus()
        ElseIf lbTel7.Text = "17" Then
            tb17.BackColor = LightYellow
            tb17.Focus()
        ElseIf lbTel7.Text = "18" Then
            tb18.BackColor = LightYellow
            tb18.Focus()
        ElseIf lbTel7.Text = "19" Then
            tb19.BackColor = LightYellow
            tb19.Focus()
        ElseIf lbTel7.Text = "20" Then
            tb20.BackColor = LightYellow
            tb20.Focus()
        ElseIf lbTel7.Text = "21" Then
            tb21.BackColor = LightYellow
            tb21.Focus()
        ElseIf lbTel7.Text = "22" Then
            tb22.BackColor = LightYellow
            tb22.Focus()
        ElseIf lbTel7.Text = "23" Then
            tb23.BackColor = LightYellow
            tb23.Focus()
        ElseIf lbTel7.Text = "24" Then
            tb24.BackColor = LightYellow
            tb24.Focus()
        ElseIf lbTel7.Text = "25" Then
            tb25.BackColor = LightYellow
            tb25.Focus()
        ElseIf lbTel7.Text = "26" Then
            tb26.BackColor = LightYellow
            tb26.Focus()
        ElseIf lbTel7.Text = "27" Then
            tb27.BackColor = LightYellow
            tb27.Focus()
        ElseIf lbTel7.Text = "28" Then
            tb28.BackColor = LightYellow
            tb28.Focus()
        ElseIf lbTel7.Text = "29" Then
            tb29.BackColor = LightYellow
            tb29.Focus()
        ElseIf lbTel7.Text = "30" Then
            tb30.BackColor = LightYellow
            tb30.Focus()
        End If
        ' Exercise 8 maps lbTel8 to the ten boxes tb1a to tb10a in an irregular way, with several
        ' step values sharing one box. For example, 5, 16, 24 and 34 all open tb6a. Values not
        ' listed, such as 1, 10 or 26, leave every box untouched.
        If lbTel8.Text = "11" Or lbTel8.Text = "21" Or lbTel8.Text = "31" Then
            tb1a.BackColor = LightYellow
            ' Visible is set before Focus because a hidden control cannot take the focus. Swapping
            ' these two lines would leave the caret where it was.
            tb1a.Visible = True
            tb1a.Focus()
        ElseIf lbTel8.Text = "2" Or lbTel8.Text = "12" Or lbTel8.Text = "22" Or lbTel8.Text = "32" Then
            tb2a.BackColor = LightYellow
            tb2a.Visible = True
            tb2a.Focus()
        ElseIf lbTel8.Text = "3" Or lbTel8.Text = "13" Or lbTel8.Text = "23" Or lbTel8.Text = "33" Then
            tb3a.BackColor = LightYellow
            tb3a.Visible = True
            tb3a.Focus()
        ElseIf lbTel8.Text = "4" Or lbTel8.Text = "14" Then
            tb4a.BackColor = LightYellow
            tb4a.Visible = True
            tb4a.Focus()
        ElseIf lbTel8.Text = "15" Then
            tb5a.BackColor = LightYellow
            tb5a.Visible = True
            tb5a.Focus()
        ElseIf lbTel8.Text = "5" Or lbTel8.Text = "16" Or lbTel8.Text = "24" Or lbTel8.Text = "34" Then
            tb6a.BackColor = LightYellow
            tb6a.Visible = True
            tb6a.Focus()
        ElseIf lbTel8.Text = "6" Or lbTel8.Text = "17" Or lbTel8.Text = "25" Or lbTel8.Text = "35" Then
            tb7a.BackColor = LightYellow
            tb7a.Visible = True
            tb7a.Focus()
        ElseIf lbTel8.Text = "7" Or lbTel8.Text = "18" Or lbTel8.Text = "36" Then
            tb8a.BackColor = LightYellow
            tb8a.Visible = True
            tb8a.Focus()
        ElseIf lbTel8.Text = "8" Or lbTel8.Text = "19" Then
            tb9a.BackColor = LightYellow
            tb9a.Visible = True
            tb9a.Focus()
        ElseIf lbTel8.Text = "9" Or lbTel8.Text = "20" Then
            tb10a.BackColor = LightYellow
            tb10a.Visible = True
            tb10a.Focus()
        End If
        ' Exercise 9 picks the box by the last digit of lbTel9 across 1 to 40, with a final 0
        ' going to tb10b. For example, step 27 opens tb7b and step 30 opens tb10b.
        If lbTel9.Text = "1" Or lbTel9.Text = "11" Or lbTel9.Text = "21" Or lbTel9.Text = "31" Then
            tb1b.Visible = True
            tb1b.Focus()
            ' Here the tint comes after the focus call. The order of these two lines does not
            ' matter; only Visible has to come first.
            tb1b.BackColor = LightYellow
        ElseIf lbTel9.Text = "2" Or lbTel9.Text = "12" Or lbTel9.Text = "22" Or lbTel9.Text = "32" Then
            tb2b.Visible = True
            tb2b.Focus()
            tb2b.BackColor = LightYellow
        ElseIf lbTel9.Text = "3" Or lbTel9.Text = "13" Or lbTel9.Text = "23" Or lbTel9.Text = "33" Then
            tb3b.Visible = True
            tb3b.Focus()
            tb3b.BackColor = LightYellow
        ElseIf lbTel9.Text = "4" Or lbTel9.Text = "14" Or lbTel9.Text = "24" Or lbTel9.Text = "34" Then
            tb4b.Visible = True
            tb4b.Focus()
            tb4b.BackColor = LightYellow
        ElseIf lbTel9.Text = "5" Or lbTel9.Text = "15" Or lbTel9.Text = "25" Or lbTel9.Text = "35" Then
            tb5b.Visible = True
            tb5b.Focus()
            tb5b.BackColor = LightYellow
        ElseIf lbTel9.Text = "6" Or lbTel9.Text = "16" Or lbTel9.Text = "26" Or lbTel9.Text = "36" Then
            tb6b.Visible = True
            tb6b.Focus()
            tb6b.BackColor = LightYellow
        ElseIf lbTel9.Text = "7" Or lbTel9.Text = "17" Or lbTel9.Text = "27" Or lbTel9.Text = "37" Then
            tb7b.Visible = True
            tb7b.Focus()
            tb7b.BackColor = LightYellow
        ElseIf lbTel9.Text = "8" Or lbTel9.Text = "18" Or lbTel9.Text = "28" Or lbTel9.Text = "38" Then
            tb8b.Visible = True
            tb8b.Focus()
            tb8b.BackColor = LightYellow
        ElseIf lbTel9.Text = "9" Or lbTel9.Text = "19" Or lbTel9.Text = "29" Or lbTel9.Text = "39" Then
            tb9b.Visible = True
            tb9b.Focus()
            tb9b.BackColor = LightYellow
        ElseIf lbTel9.Text = "10" Or lbTel9.Text = "20" Or lbTel9.Text = "30" Or lbTel9.Text = "40" Then
            tb10b.Visible = True
            tb10b.Focus()
            tb10b.BackColor = LightYellow
        End If
        ' Minus verdict. And binds tighter than Or, so each line is one exercise: its counter at
        ' the end value, Totaal at that exercise's expected tally, and op at least Totaal plus 4.
        ' The message block treats op minus Totaal as the error count, so this means four or more
        ' errors. Example: exercise 4 ends with lbTel4 = "31", and with Totaal 27 and op 31 this
        ' branch is taken.
        If lbTel1.Text = "81" And Totaal = "80" And op >= "84" _
        Or lbTel2.Text = "81" And Totaal = "80" And op >= "84" _
         Or lbTel3.Text = "41" And Totaal = "40" And op >= "44" _
         Or lbTel4.Text = "31" And Totaal = "27" And op >= "31" _
         Or lbTel5.Text = "31" And Totaal = "27" And op >= "31" _
         Or lbTel6.Text = "41" And Totaal = "36" And op >= "40" _
         Or lbTel7.Text = "100" And Totaal = "30" And op >= "34" _
         Or lbTel8.Text = "100" And Totaal = "30" And op >= "34" _
         Or lbTel9.Text = "100" And Totaal = "40" And op >= "44" Then
            ' tempo and tijd are set to "0" in both verdict branches, so the save block always
            ' passes "0" for them.
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            ' The panel is made visible in both branches. The picture and texts inside it are
            ' chosen later by the message block.
            evaluatiepanel.Visible = True
            ' Setting URL on the Windows Media Player control points it at this fixed sound file.
            ' The plus branch uses a different file.
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\logoff.wav")
        ElseIf lbTel1.Text = "81" Or lbTel2.Text = "81" _
        Or lbTel3.Text = "41" Or lbTel4.Text = "31" Or lbTel5.Text = "31" Or lbTel6.Text = "41" _
          Or lbTel7.Text = "100" Or lbTel8.Text = "100" Or lbTel9.Text = "100" Then
            ' Reached when some counter is at its end value but the minus test failed in any of
            ' its parts. For example, exercise 4 with Totaal 27 and op 29, two errors, lands here.
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            evaluatiepanel.Visible = True
            ' The applause plays for every plus verdict, including results with up to three
            ' errors.
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\Clap.wav")
        End If

        '#################################################### opbergen testresultaten in tabel RESULTAAT
        '################## opbergen testresultaten in tabel RESULTAAT
        ' vb.    Call resultaat_invoegen(test_beschrijving,   tbFam, tbNaam, -, -, + or -, tijd, tempo)
        If lbTel1.Text = "81" Then
            ' Each condition in this chain is also part of the plus-verdict ElseIf above, so
            ' voldoende, tijd and tempo are always filled before they are passed. The first
            ' matching counter wins, so at most one call to resultaat_invoegen happens per tick,
            ' even if two counters sit at their end values.
            Call resultaat_invoegen("1-TWINTIGREEKS -- getallen ordenen van minder naar meer", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "81" Then
            Call resultaat_invoegen("2-TWINTIGREEKS -- getallen ordenen van meer naar minder", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "41" Then
            Call resultaat_invoegen("3-TWINTIGREEKS -- getallen op het twintigveld invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "31" Then
            Call resultaat_invoegen("4-TWINTIGREEKS -- getallen ordenen van minder naar meer met <", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "31" Then
            Call resultaat_invoegen("5-TWINTIGREEKS -- getallen ordenen van meer naar minder met >", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "41" Then
            Call resultaat_invoegen("6-TWINTIGREEKS -- van meer naar minder en omgekeerd met < en >", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel7.Text = "100" Then
            ' Exercises 7, 8 and 9 end at 100 rather than one past their tally. Exercises 1 to 6
            ' end at 81, 81, 41, 31, 31 and 41.
            Call resultaat_invoegen("7-TWINTIGREEKS -- getallen voor, na en tussen invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel8.Text = "100" Then
            Call resultaat_invoegen("8-TWINTIGREEKS -- stijgend en dalend getallen vinden op een getallenas", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel9.Text = "100" Then
            Call resultaat_invoegen("9-TWINTIGREEKS -- Bij een gegeven getal het aantal T of E invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If
        '############################ aangepast beeldscherm naargelang van juistheid van antwoorden
        If lbTel1.Text = "81" And Totaal = "80" And op = "80" Then
            ' The gap between op and Totaal picks the picture and text. Zero or one error gives
            ' picBlij, two or three give picFier, and four or more give picSip with a prompt to
            ' redo the same menu number; otherwise lbEv3 points to the next number. Example:
            ' lbTel2 at 81, Totaal 80 and op 82 shows picFier and points to menu 3.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "81" And Totaal = "80" And op = "81" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "81" And Totaal = "80" And op = "82" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "81" And Totaal = "80" And op = "83" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "81" And Totaal = "80" And op >= "84" Then
            ' The last branch of each exercise uses >= so any count of four or more errors lands
            ' here, matching the minus verdict above.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "81" And Totaal = "80" And op = "80" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "80" And op = "81" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "80" And op = "82" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "80" And op = "83" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "80" And op >= "84" Then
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
        ElseIf lbTel4.Text = "31" And Totaal = "27" And op = "27" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "31" And Totaal = "27" And op = "28" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "31" And Totaal = "27" And op = "29" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "31" And Totaal = "27" And op = "30" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "31" And Totaal = "27" And op >= "31" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        ElseIf lbTel5.Text = "31" And Totaal = "27" And op = "27" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "31" And Totaal = "27" And op = "28" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "31" And Totaal = "27" And op = "29" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "31" And Totaal = "27" And op = "30" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "31" And Totaal = "27" And op >= "31" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        ElseIf lbTel6.Text = "41" And Totaal = "36" And op = "36" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "41" And Totaal = "36" And op = "37" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "41" And Totaal = "36" And op = "38" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "41" And Totaal = "36" And op = "39" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "41" And Totaal = "36" And op >= "40" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."
        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "100" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."
        ElseIf lbTel9.Text = "100" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "100" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "100" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "100" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "100" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 9."
        End If
    End Sub

End Class
