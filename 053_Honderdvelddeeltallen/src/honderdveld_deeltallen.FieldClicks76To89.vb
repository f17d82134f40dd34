' Handles clicks on cells 76 through 89 of the hundred-square grid on this form. Each handler
' first checks for a blank cell (empty Text), which shows lbRaad2 and pic0 and stops. Otherwise it
' either accepts an expected answer or shows the fout1 and foutx markers. Cells 80, 81, 83 and 84
' hold exercise logic keyed on lbTel2 and lbTel4, which act as text stage counters for two
' exercise sequences, and on Totaal thresholds of 20, 29, 30 and 40. Visibility of pic80, pic81,
' pic83 and pic84 records that a cell was already accepted. Every If block ends in Exit Sub, so
' the order of the checks decides which outcome wins.
Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A blank cell only shows lbRaad2 and pic0. A non-blank 76 is wrong in every stage, because no
    ''' exercise checked in this handler accepts it.
    ''' </summary>
    Private Sub lb76_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb76.Click
        If lb76.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True

    End Sub

    ''' <summary>
    ''' Same two outcomes as cell 76: a blank cell shows lbRaad2 and pic0, and anything else shows
    ''' fout1 and foutx.
    ''' </summary>
    Private Sub lb77_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb77.Click
        If lb77.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Same two outcomes as cell 76: a blank cell shows lbRaad2 and pic0, and anything else shows
    ''' fout1 and foutx.
    ''' </summary>
    Private Sub lb78_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb78.Click
        If lb78.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Same two outcomes as cell 76: a blank cell shows lbRaad2 and pic0, and anything else shows
    ''' fout1 and foutx.
    ''' </summary>
    Private Sub lb79_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb79.Click
        If lb79.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Cell 80 belongs to the lbTel2 stage 3 exercise and to stages 2 and 4 of the lbTel4 sequence.
    ''' The checks run in a fixed order: repeated click, skipped number, score too low, stage
    ''' advance, correct answer, other-sequence advance, final blanking, then the fallback wrong
    ''' answer. These handlers read Totaal but never change it, so the score thresholds only decide
    ''' which branch runs.
    ''' </summary>
    Private Sub lb80_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb80.Click
        If lb80.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        ' Once pic80 is showing in stage 3, a second click on 80 earns nothing and shows the
        ' message that this number was already clicked. This check comes first so a repeat click
        ' can never trigger the stage advance below.
        If lbTel2.Text = "3" And pic80.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
            Exit Sub
        End If
        ' And binds tighter than Or, so this is three separate cases, each pairing a score with a
        ' stage and a still-filled cell (lb72 or lb70). Because this check exits first, the
        ' advance blocks below with the same score and stage are reached only after that cell has
        ' been blanked.
        If Totaal = "30" And Not lb72.Text = "" And lbTel2.Text = "3" Or Totaal = "20" And Not lb72.Text = "" And lbTel4.Text = "2" Or Totaal = "40" And Not lb70.Text = "" And lbTel4.Text = "4" Then
            lbInfo2.Visible = True
            lbInfo2.Text = "Geen getallen overslaan !"
            pic0.Visible = False
            lbKlik.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            Exit Sub
        End If
        ' In stage 3 a score below 29 means some multiples of 8 are still unclicked. The player is
        ' told to click the missing ones until the score reaches 30, and the stage does not
        ' change.
        If Totaal < "29" And lbTel2.Text = "3" Then
            lbInfo1.Visible = True
            lbInfo2.Visible = True
            fout1.Visible = False
            btHulp.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbKlik.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            lbInfo1.Text = tbNaam.Text & ", je hebt niet op alle getallen geklikt die je precies door 8 kan delen. "
            lbInfo2.Text = "Klik op de ontbrekende getallen tot je 30 punten hebt."
            Exit Sub
        End If
        ' Reaching 30 points in stage 3 with lb72 already blank moves lbTel2 to 4 and switches the
        ' task to multiples of 9. This click on 80 is not marked as an answer, because this block
        ' exits before the correct-answer block below.
        If Totaal = "30" And lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            lb80.ForeColor = Color.Red
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            lbKlik.Text = tbNaam.Text & ", klik op de getallen die je precies door 9 kan delen.  Je moet op 10 getallen klikken."
            ' Advancing the stage rewrites every label 1 to 90 with its own number. This restores
            ' any cells that earlier branches blanked by setting Text to empty, so they become
            ' clickable again.
            lb1.Text = "1"
            lb2.Text = "2"
            lb3.Text = "3"
            lb4.Text = "4"
            lb5.Text = "5"
            lb6.Text = "6"
            lb7.Text = "7"
            lb8.Text = "8"
            lb9.Text = "9"
            lb10.Text = "10"
            lb11.Text = "11"
            lb12.Text = "12"
            lb13.Text = "13"
            lb14.Text = "14"
            lb15.Text = "15"
            lb16.Text = "16"
            lb17.Text = "17"
            lb18.Text = "18"
            lb19.Text = "19"
            lb20.Text = "20"
            lb21.Text = "21"
            lb22.Text = "22"
            lb23.Text = "23"
            lb24.Text = "24"
            lb25.Text = "25"
            lb26.Text = "26"
            lb27.Text = "27"
            lb28.Text = "28"
            lb29.Text = "29"
            lb30.Text = "30"
            lb31.Text = "31"
            lb32.Text = "32"
            lb33.Text = "33"
            lb34.Text = "34"
            lb35.Text = "35"
            lb36.Text = "36"
            lb37.Text = "37"
            lb38.Text = "38"
            lb39.Text = "39"
            lb40.Text = "40"
            lb41.Text = "41"
            lb42.Text = "42"
            lb43.Text = "43"
            lb44.Text = "44"
            lb45.Text = "45"
            lb46.Text = "46"
            lb47.Text = "47"
            lb48.Text = "48"
            lb49.Text = "49"
            lb50.Text = "50"
            lb51.Text = "51"
            lb52.Text = "52"
            lb53.Text = "53"
            lb54.Text = "54"
            lb55.Text = "55"
            lb56.Text = "56"
            lb57.Text = "57"
            lb58.Text = "58"
            lb59.Text = "59"
            lb60.Text = "60"
            lb61.Text = "61"
            lb62.Text = "62"
            lb63.Text = "63"
            lb64.Text = "64"
            lb65.Text = "65"
            lb66.Text = "66"
            lb67.Text = "67"
            lb68.Text = "68"
            lb69.Text = "69"
            lb70.Text = "70"
            lb71.Text = "71"
            lb72.Text = "72"
            lb73.Text = "73"
            lb74.Text = "74"
            lb75.Text = "75"
            lb76.Text = "76"
            lb77.Text = "77"
            lb78.Text = "78"
            lb79.Text = "79"
            lb80.Text = "80"
            lb81.Text = "81"
            lb82.Text = "82"
            lb83.Text = "83"
            lb84.Text = "84"
            lb85.Text = "85"
            lb86.Text = "86"
            lb87.Text = "87"
            lb88.Text = "88"
            lb89.Text = "89"
            lb90.Text = "90"
            btHulp.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            Exit Sub
        End If
        ' Correct answer for stage 3: 80 divided by 8 is exactly 10. The cell turns blue, pic80
        ' becomes visible so the repeat check above catches a second click, and the result appears
        ' in lbRaad4 with goed3. Unlike the stage-4 answers, lbKlik is hidden here.
        If lbTel2.Text = "3" And pic80.Visible = False Then
            lb80.ForeColor = Color.Blue
            pic80.Visible = True
            lbKlik.Visible = False
            fout1.Visible = False
            goed3.Visible = True
            pic0.Visible = False
            lbRaad4.Text = "80 : 8    =    10"
            goedx.Visible = True
            Exit Sub
        End If
        ' In the lbTel4 sequence, 20 points at stage 2 (only reachable with lb72 blank) moves
        ' lbTel4 to 3. The instruction changes to numbers that leave remainder 3 when divided by
        ' 9, and the grid texts are reset the same way as above.
        If Totaal = "20" And lbTel4.Text = "2" Then
            lbTel4.Text = "3"

            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            lbKlik.Text = tbNaam.Text & ", klik op de getallen die 3 als rest hebben als je ze door 9 deelt.  Je moet op 10 getallen klikken."
            lb1.Text = "1"
            lb2.Text = "2"
            lb3.Text = "3"
            lb4.Text = "4"
            lb5.Text = "5"
            lb6.Text = "6"
            lb7.Text = "7"
            lb8.Text = "8"
            lb9.Text = "9"
            lb10.Text = "10"
            lb11.Text = "11"
            lb12.Text = "12"
            lb13.Text = "13"
            lb14.Text = "14"
            lb15.Text = "15"
            lb16.Text = "16"
            lb17.Text = "17"
            lb18.Text = "18"
            lb19.Text = "19"
            lb20.Text = "20"
            lb21.Text = "21"
            lb22.Text = "22"
            lb23.Text = "23"
            lb24.Text = "24"
            lb25.Text = "25"
            lb26.Text = "26"
            lb27.Text = "27"
            lb28.Text = "28"
            lb29.Text = "29"
            lb30.Text = "30"
            lb31.Text = "31"
            lb32.Text = "32"
            lb33.Text = "33"
            lb34.Text = "34"
            lb35.Text = "35"
            lb36.Text = "36"
            lb37.Text = "37"
            lb38.Text = "38"
            lb39.Text = "39"
            lb40.Text = "40"
            lb41.Text = "41"
            lb42.Text = "42"
            lb43.Text = "43"
            lb44.Text = "44"
            lb45.Text = "45"
            lb46.Text = "46"
            lb47.Text = "47"
            lb48.Text = "48"
            lb49.Text = "49"
            lb50.Text = "50"
            lb51.Text = "51"
            lb52.Text = "52"
            lb53.Text = "53"
            lb54.Text = "54"
            lb55.Text = "55"
            lb56.Text = "56"
            lb57.Text = "57"
            lb58.Text = "58"
            lb59.Text = "59"
            lb60.Text = "60"
            lb61.Text = "61"
            lb62.Text = "62"
            lb63.Text = "63"
            lb64.Text = "64"
            lb65.Text = "65"
            lb66.Text = "66"
            lb67.Text = "67"
            lb68.Text = "68"
            lb69.Text = "69"
            lb70.Text = "70"
            lb71.Text = "71"
            lb72.Text = "72"
            lb73.Text = "73"
            lb74.Text = "74"
            lb75.Text = "75"
            lb76.Text = "76"
            lb77.Text = "77"
            lb78.Text = "78"
            lb79.Text = "79"
            lb80.Text = "80"
            lb81.Text = "81"
            lb82.Text = "82"
            lb83.Text = "83"
            lb84.Text = "84"
            lb85.Text = "85"
            lb86.Text = "86"
            lb87.Text = "87"
            lb88.Text = "88"
            lb89.Text = "89"
            lb90.Text = "90"
            ' Colours ten labels red, starting at 3 and stepping by 8 (3, 11, 19 up to 75), after
            ' the grid texts are reset.
            lb3.ForeColor = Color.Red
            lb11.ForeColor = Color.Red
            lb19.ForeColor = Color.Red
            lb27.ForeColor = Color.Red
            lb35.ForeColor = Color.Red
            lb43.ForeColor = Color.Red
            lb51.ForeColor = Color.Red
            lb59.ForeColor = Color.Red
            lb67.ForeColor = Color.Red
            lb75.ForeColor = Color.Red
            btHulp.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False

            Exit Sub
        End If
        ' At 40 points in stage 4 of the lbTel4 sequence, clicking 80 blanks the cell and shows
        ' lbInfo1 instead of scoring. A blank cell then falls into the first check of this handler
        ' on the next click.
        If Totaal = "40" And lbTel4.Text = "4" Then
            lb80.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False
            Exit Sub
        End If
        ' Any case not matched above, for example a click on 80 in a stage where 80 is not an
        ' answer, counts as wrong.
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    ''' <summary>
    ''' Cell 81 is an answer in lbTel2 stage 4 (multiples of 9) and is blanked at 30 points in
    ''' lbTel4 stage 3. The repeat check runs before the score checks for the same reason as in cell
    ''' 80.
    ''' </summary>
    Private Sub lb81_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb81.Click
        If lb81.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        ' A second click on 81 in stage 4, once pic81 is showing, only shows the message that this
        ' number was already clicked.
        If lbTel2.Text = "4" And pic81.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
            Exit Sub
        End If

        ' Two And-groups joined by Or. At 40 points in lbTel2 stage 4, or at 30 points in lbTel4
        ' stage 3, a still-filled lb72 means a number was skipped. The player is warned and the
        ' later blocks for those same scores are not reached.
        If Totaal = "40" And Not lb72.Text = "" And lbTel2.Text = "4" Or Totaal = "30" And Not lb72.Text = "" And lbTel4.Text = "3" Then
            lbInfo2.Visible = True
            lbInfo2.Text = "Geen getallen overslaan !"
            pic0.Visible = False
            lbKlik.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            Exit Sub
        End If
        ' Reached only when Totaal is 40 and lb72 is blank: cell 81 is cleared and turned red, and
        ' lbInfo1 is shown, which ends the stage without another scoring click.
        If Totaal = "40" And lbTel2.Text = "4" Then
            lb81.Text = ""
            lb81.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
            Exit Sub
        End If
        ' Correct answer for stage 4: 81 divided by 9 is exactly 9. This marks the cell blue,
        ' shows pic81 and goed1, and keeps lbKlik visible so the instruction stays on screen while
        ' the player continues.
        If lbTel2.Text = "4" And pic81.Visible = False Then
            lb81.ForeColor = Color.Blue
            pic81.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "81 : 9    =    9"
            goedx.Visible = True
            Exit Sub
        End If

        ' Reached only with lb72 blank: at 30 points in lbTel4 stage 3, cell 81 is blanked and
        ' lbInfo1 is shown, in the same way cell 80 is handled at 40 points in stage 4.
        If Totaal = "30" And lbTel4.Text = "3" Then
            lb81.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False
            Exit Sub
        End If
        ' Any other non-blank click on 81 counts as wrong.
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    ''' <summary>
    ''' Same two outcomes as cell 76: a blank cell shows lbRaad2 and pic0, and anything else shows
    ''' fout1 and foutx.
    ''' </summary>
    Private Sub lb82_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb82.Click
        If lb82.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Cell 83 is an answer only in lbTel4 stage 4. Every other stage falls through to the
    ''' wrong-answer markers.
    ''' </summary>
    Private Sub lb83_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb83.Click
        If lb83.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        ' A repeat click on 83 in stage 4 also hides lbInfo1 and lbInfo2 before showing the
        ' message that this number was already clicked.
        If lbTel4.Text = "4" And pic83.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
            Exit Sub
        End If

        ' Accepts 83 in stage 4 while the score is not yet 40: 83 divided by 10 gives 8 with
        ' remainder 3, which is the text written to lbRaad2. At 40 points a first click on 83 is
        ' counted as wrong instead.
        If lbTel4.Text = "4" And Totaal <> "40" And pic83.Visible = False Then
            lb83.ForeColor = Color.Blue
            pic83.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "83 : 10    =    8 en rest 3"
            goedx.Visible = True
            Exit Sub
        End If

        ' Reached for a non-blank 83 outside stage 4, or in stage 4 once the score is 40.
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Cell 84 is an answer only in lbTel4 stage 3, the remainder-3-after-dividing-by-9 task. It
    ''' follows the same order as cell 80: repeat check, score-too-low check, then the answer.
    ''' </summary>
    Private Sub lb84_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb84.Click
        If lb84.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        ' A repeat click on 84 in stage 3, once pic84 is showing, only shows the message that this
        ' number was already clicked.
        If lbTel4.Text = "3" And pic84.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
            Exit Sub
        End If
        ' When stage 3 is reached with a score still below 29, the player is told which numbers
        ' are missing and to keep clicking until the score reaches 30.
        If Totaal < "29" And lbTel4.Text = "3" Then
            lbInfo1.Visible = True
            lbInfo2.Visible = True
            fout1.Visible = False
            btHulp.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbKlik.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            lbInfo1.Text = tbNaam.Text & ", je hebt niet op alle getallen geklikt die 3 als rest hebben als je ze door 9 deelt. "
            lbInfo2.Text = "Klik op de ontbrekende getallen tot je 30 punten hebt."
            Exit Sub
        End If
        ' Worked check: 9 times 9 is 81, and 84 minus 81 leaves 3, so 84 fits the stage 3 task.
        ' The answer is shown in lbRaad4 with goed3, in the same layout as cell 80 uses. At
        ' exactly 30 points the click is not accepted here.
        If lbTel4.Text = "3" And Totaal <> "30" And pic84.Visible = False Then
            lb84.ForeColor = Color.Blue
            pic84.Visible = True
            lbKlik.Visible = False
            fout1.Visible = False
            goed3.Visible = True
            pic0.Visible = False
            lbRaad4.Text = "84 : 9    =    9 en rest 3"
            goedx.Visible = True
            Exit Sub
        End If
        ' Any other non-blank click on 84 counts as wrong.
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Same two outcomes as cell 76: a blank cell shows lbRaad2 and pic0, and anything else shows
    ''' fout1 and foutx.
    ''' </summary>
    Private Sub lb85_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb85.Click
        If lb85.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    ''' <summary>
    ''' Same two outcomes as cell 76: a blank cell shows lbRaad2 and pic0, and anything else shows
    ''' fout1 and foutx.
    ''' </summary>
    Private Sub lb86_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb86.Click
        If lb86.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Same two outcomes as cell 76: a blank cell shows lbRaad2 and pic0, and anything else shows
    ''' fout1 and foutx.
    ''' </summary>
    Private Sub lb87_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb87.Click
        If lb87.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Same two outcomes as cell 76: a blank cell shows lbRaad2 and pic0, and anything else shows
    ''' fout1 and foutx.
    ''' </summary>
    Private Sub lb88_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb88.Click
        If lb88.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Same two outcomes as cell 76: a blank cell shows lbRaad2 and pic0, and anything else shows
    ''' fout1 and foutx.
    ''' </summary>
    Private Sub lb89_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb89.Click
        If lb89.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

End Class
