' Handles clicks on the last row of a hundred-number grid (lb90 to lb100) and on the form's menu,
' panel and toggle buttons. Each grid click is judged against the current stage, held as text in
' lbTel2 and lbTel4, and against the shared score Totaal from Module_1, which these handlers read
' but never change. A blanked field shows a hint, a number clicked twice shows a warning, an
' accepted number (only 90 and 93 here) is marked blue with its picture and a worked division, and
' anything else shows the wrong-answer marks fout1 and foutx. When the score reaches a stage
' total, the code checks that certain fields were blanked first. After that the stage counter
' advances, the grid is refilled with 1 to 100 and ten numbers are shown in red. The remaining
' handlers show and hide the name, author and web panels.
Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Serves two stages: with lbTel2 at "4", 90 is an answer (90 = 9 × 10), and with lbTel4 at "4"
    ''' it is a field that must be blanked before lb100 can close the stage. Each branch exits, so
    ''' the order of the tests decides which one wins.
    ''' </summary>
    Private Sub lb90_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb90.Click
        ' A blank text marks a field taken out of play by a finished step, and a click on it only
        ' shows the hint lbRaad2 and pic0.
        If lb90.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        ' This check runs before any score test, so a second click on 90 in this stage only
        ' repeats the warning and never reaches the accept or stage-end branches.
        If lbTel2.Text = "4" And pic90.Visible = True Then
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
        ' And binds tighter than Or, so this is three separate cases, and VB converts the quoted
        ' numbers for the comparison with Totaal. Each case blocks the step while the field before
        ' it, lb81 or lb80, still shows its number; for example, Totaal 40, lbTel4 "4" and lb80
        ' reading "80" gives this warning.
        If Totaal = "40" And lb81.Text <> "" And lbTel2.Text = "4" Or Totaal = "30" And lb81.Text <> "" And lbTel4.Text = "3" Or Totaal = "40" And lb80.Text <> "" And lbTel4.Text = "4" Then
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
        ' Below 39 points the stage is incomplete, so 90 is refused even if it was not clicked
        ' yet. At exactly 39 with pic90 hidden, control passes the stage-end test and reaches the
        ' accept branch further down.
        If Totaal < "39" And lbTel2.Text = "4" Then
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
            ' Both texts address the player by the name in tbNaam and ask for the missing numbers
            ' up to 40 points.
            lbInfo1.Text = tbNaam.Text & ", je hebt niet op alle getallen geklikt die je precies door 9 kan delen. "
            lbInfo2.Text = "Klik op de ontbrekende getallen tot je 40 punten hebt."
            Exit Sub
        End If
        ' Ends this stage. lbTel2 moves to "5" and lb90 is blanked, so later clicks on it stop at
        ' the blank-field hint at the top.
        If Totaal = "40" And lbTel2.Text = "4" Then

            lbTel2.Text = "5"
            lb90.Text = ""
            titel.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False
            lbKlik.Visible = False
            Exit Sub
        End If
        ' Accepts 90 as an answer: pic90 becomes visible, and that is what the already-clicked
        ' test above reads on the next click; lbRaad4 gets the worked division.
        If lbTel2.Text = "4" And pic90.Visible = False Then
            lb90.ForeColor = Color.Blue
            pic90.Visible = True
            lbKlik.Visible = False
            fout1.Visible = False
            goed3.Visible = True
            pic0.Visible = False
            lbRaad4.Text = "90 : 9    =    10"
            goedx.Visible = True
            Exit Sub
        End If
        ' Moves lbTel4 from stage "3" to "4". This branch is reached only when lb81 is already
        ' blank, because otherwise the warning above fires first; the new question in lbKlik asks
        ' for the ten numbers with rest 3 after division by 10.
        If Totaal = "30" And lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            lbKlik.Text = tbNaam.Text & ", klik op de getallen die 3 als rest hebben als je ze door 10 deelt.  Je moet op 10 getallen klikken."
            ' Every field text is rewritten with its own number, which also brings back fields
            ' that were blanked during the finished stage.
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
            lb91.Text = "91"
            lb92.Text = "92"
            lb93.Text = "93"
            lb94.Text = "94"
            lb95.Text = "95"
            lb96.Text = "96"
            lb97.Text = "97"
            lb98.Text = "98"
            lb99.Text = "99"
            lb100.Text = "100"

            ' Each number coloured red is 9 times a whole number plus 3; for example, 84 = 9 × 9 +
            ' 3.
            lb3.ForeColor = Color.Red
            lb12.ForeColor = Color.Red
            lb21.ForeColor = Color.Red
            lb30.ForeColor = Color.Red
            lb39.ForeColor = Color.Red
            lb48.ForeColor = Color.Red
            lb57.ForeColor = Color.Red
            lb66.ForeColor = Color.Red
            lb75.ForeColor = Color.Red
            lb84.ForeColor = Color.Red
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
        ' At 40 points in lbTel4 stage "4", with lb80 already blank, clicking 90 only blanks it.
        ' lb100's skip test reads that blank, so the checks require lb80 blank, then lb90, then
        ' lb100.
        If Totaal = "40" And lbTel4.Text = "4" Then
            lb90.Text = ""
            fout1.Visible = False
            lbRaad5.Visible = False
            lbRaad4.Visible = False
            lbRaad2.Visible = False
            lbInfo2.Visible = False
            lbRaad3.Visible = False
            btHulp.Visible = False
            Exit Sub
        End If
        ' Any click not caught by a branch above counts as wrong and only shows fout1 and foutx.
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Unless its field is blank, a click on 91 always shows the wrong-answer marks; lb92 and lb94
    ''' to lb99 behave the same way.
    ''' </summary>
    Private Sub lb91_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb91.Click
        If lb91.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb92_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb92.Click
        If lb92.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' 93 is an answer in lbTel4 stage "4", since 93 : 10 = 9 rest 3. Its checks mirror lb90's, but
    ''' it has no stage-end step.
    ''' </summary>
    Private Sub lb93_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb93.Click
        If lb93.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If

        ' This test must stay ahead of the accept branch below; once pic93 is visible, every
        ' further click lands here.
        If lbTel4.Text = "4" And pic93.Visible = True Then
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

        ' Below 39 points a click on 93 reports the stage as incomplete, whether or not 93 was
        ' already accepted.
        If Totaal < "39" And lbTel4.Text = "4" Then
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
            lbInfo1.Text = tbNaam.Text & ", je hebt niet op alle getallen geklikt die 3 als rest hebben als je ze door 10 deelt. "
            lbInfo2.Text = "Klik op de ontbrekende getallen tot je 40 punten hebt."
            Exit Sub
        End If

        ' With Totaal at 40 this branch is skipped, so an unmarked 93 then counts as wrong.
        If lbTel4.Text = "4" And Totaal <> "40" And pic93.Visible = False Then
            lb93.ForeColor = Color.Blue
            pic93.Visible = True
            lbKlik.Visible = False
            fout1.Visible = False
            goed3.Visible = True
            pic0.Visible = False
            lbRaad4.Text = "93 : 10    =    9 en rest 3"
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb94_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb94.Click
        If lb94.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb95_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb95.Click
        If lb95.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb96_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb96.Click
        If lb96.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb97_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb97.Click
        If lb97.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb98_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb98.Click
        If lb98.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb99_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb99.Click
        If lb99.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Closes lbTel4 stage "4". At 40 points it first requires lb90 to be blank, then advances the
    ''' stage.
    ''' </summary>
    Private Sub lb100_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb100.Click
        If lb100.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If
        ' lb90 keeps showing "90" until lb90's handler blanks it at 40 points in this stage, so
        ' clicking 100 before 90 gives this warning.
        If Totaal = "40" And lb90.Text <> "" And lbTel4.Text = "4" Then
            lbInfo2.Visible = True
            lbInfo2.Text = "Geen getallen overslaan !"
            pic0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False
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
        ' lbTel4 becomes "5", and the grid is refilled with 1 to 100 in the same way as at the
        ' step from 3 to 4.
        If Totaal = "40" And lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            lb100.Text = ""
            titel.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            fout1.Visible = False
            btHulp.Visible = False
            lbKlik.Visible = False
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
            lb91.Text = "91"
            lb92.Text = "92"
            lb93.Text = "93"
            lb94.Text = "94"
            lb95.Text = "95"
            lb96.Text = "96"
            lb97.Text = "97"
            lb98.Text = "98"
            lb99.Text = "99"
            lb100.Text = "100"

            ' The red numbers are the ten answers of the stage just closed, each with rest 3 after
            ' division by 10; for example, 73 = 7 × 10 + 3.
            lb3.ForeColor = Color.Red
            lb13.ForeColor = Color.Red
            lb23.ForeColor = Color.Red
            lb33.ForeColor = Color.Red
            lb43.ForeColor = Color.Red
            lb53.ForeColor = Color.Red
            lb63.ForeColor = Color.Red
            lb73.ForeColor = Color.Red
            lb83.ForeColor = Color.Red
            lb93.ForeColor = Color.Red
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
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' The author panel and its close button btSluiten are always shown and hidden together.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The name panel closes only when tbNaam is filled and equals none of the listed words and
        ' tbFam is filled; otherwise the Raad message and its OK button appear. Each spelling is
        ' listed separately, so "geit" is rejected but "Geit" does not appear in the list.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And _
            tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And _
            tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And _
            tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And _
            tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And _
            tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' lbTel1 gets "1+" and lbEv2 gets the greeting only after a valid name, so these two
            ' labels still hold their earlier text while the name panel stays open.
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text & " !"
        Else
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides the message again. Focus moves to tbFam only when a first name is present; with an
    ''' empty tbNaam it stays where it was.
    ''' </summary>
    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The address is read from tbCyrono on every click, so this menu item and webstek both open
    ''' whatever that box holds.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit swap visibility with uit and aan, so if one of each pair starts visible,
    ''' exactly one of each stays visible after every click.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub


    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ProcessRapport.Start()
    End Sub
End Class
