' Runs a multiplication drill with four exercises, steered by the text of four counter labels,
' lbTel1 to lbTel4, which say which exercise is active and which question it has reached. A menu
' item or an accepted name entry puts "1+" in one counter and sets the others to "0". The next
' Timer100 tick then resets the form, starts that exercise and sets its counter to 1. Each answer
' button checks the counters against the values for which it is right. On a match it advances the
' counter and raises goedx; otherwise it raises foutx. Timer100 turns those flags into scores,
' messages and sound, and after a right answer it enables Timer1500.
Partial Public Class overige_producten
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every 10 ms: places the panels, starts the exercise whose counter holds "1+", counts each
    ''' answer once (goedx, foutx), shows the praise or the error message, and fills the boxes of
    ''' exercise 3. Timer1500 then shows the next question.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' These are set on every tick, so the panels always sit at these points, whatever position
        ' they had before.
        evaluatiepanel.Location = New System.Drawing.Point(10, 30)
        webpanel.Location = New System.Drawing.Point(0, 0)
        naampanel.Location = New System.Drawing.Point(0, 0)
        auteurspanel.Location = New System.Drawing.Point(0, 0)

        ' Because this runs on every tick, focus keeps coming back to the first-name box until
        ' something is typed in it.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' Common reset for starting any exercise.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
            ' The praise and error texts are rebuilt with the current first name each time an
            ' exercise starts.
            raad1.Text = "Juist, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Goed, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !  Probeer opnieuw."
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            auteurspanel.Visible = False
            Panel1.Visible = False
            Panel1a.Visible = False
            Panel2.Visible = False
            KlikX.Visible = False
            ' Every caption goes back to its own index (klik12 shows 100). This undoes the
            ' products that exercise 1 writes, so exercises 2, 3 and 4 can read the clicked button
            ' as a digit or a factor.
            Klik0.Text = "0"
            Klik1.Text = "1"
            Klik2.Text = "2"
            Klik3.Text = "3"
            Klik4.Text = "4"
            Klik5.Text = "5"
            Klik6.Text = "6"
            Klik7.Text = "7"
            Klik8.Text = "8"
            Klik9.Text = "9"
            klik10.Text = "10"
            klik11.Text = "11"
            klik12.Text = "100"
            ' Clears the question rows lb2 to lb20. Exercises 1, 2 and 4 rewrite lb1 in their
            ' branches below.
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
            lb11.Text = ""
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
            lb17.Text = ""
            lb18.Text = ""
            lb19.Text = ""
            lb20.Text = ""
            ' In exercise 2, e0 receives the clicked units digit (see Klik9_Click).
            t0.Text = ""
            e0.Text = ""
            fout1.Visible = False
            fout1a.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' The score labels and the fields behind them both go to zero, so the score functions
            ' called further down count only this exercise.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' The evaluation and its three pictures are hidden again, so an earlier result does
            ' not stay over the new exercise.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        ' After a menu item only one counter holds "1+", so only one branch runs. Replacing "1+"
        ' with "1" makes the start happen once, because the next tick finds no "1+".
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            raad0.Text = tbNaam.Text + ", klik op het product van de laatste oefening."
            Panel1.Visible = True
            lb1.Text = "7 x 1"
            ' The first block of exercise 1 shows these products on the buttons.
            Klik4.Text = "5"
            Klik5.Text = "7"
            Klik6.Text = "14"
            Klik7.Text = "15"
            Klik8.Text = "21"
            Klik9.Text = "25"
            klik10.Text = "27"
            klik11.Text = "28"
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            ' Each product takes two clicks, the tens digit and then the units digit. For 2 x 7 =
            ' 14 that is Klik1, then Klik4.
            raad0.Text = tbNaam.Text + ", klik eerst het cijfer van de tientallen, dan dat van de eenheden."
            Panel1.Visible = True
            Panel1a.Visible = True
            lb1.Text = "2 x 7"
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            Panel2.Visible = True
            titel.Visible = True
            ' The first row asks 14 = 2 x ?. The other boxes start empty and are filled one by one
            ' as right answers come in.
            prod1d1.Text = "14"
            fac1d.Text = "2"
            fac2d.Text = "?"
            fac3d.Text = ""
            fac4d.Text = ""
            prod1d2.Text = ""
            fac5d.Text = ""
            fac6d.Text = ""
            fac7d.Text = ""
            fac8d.Text = ""
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = tbNaam.Text + ", klik op de factor die ontbreekt."
            Panel1.Visible = True
            ' The missing factor is 7, and after the reset above Klik7 shows 7.
            lb1.Text = "? x 1 =   7"
        End If

        ' A sound is set only while aan is visible. btAan hides aan and btUit shows it again,
        ' which turns the correction sound off and on.
        If goedx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If

        ' goedx and foutx are hidden here, so each answer counts once.
        If goedx.Visible Then
            goedx.Visible = False
            ' The error marks are cleared, so an earlier wrong click on this question no longer
            ' shows once the pupil gets it right.
            fout1.Visible = False
            fout1a.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible Then
            ' A wrong click leaves the counter where it was, so the same question stays on screen
            ' with the error text raad3.
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = True
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' A right answer shows the praise and covers the buttons until Timer1500 shows the next question.
        If goed1.Visible Or goed1a.Visible Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            KlikX.Visible = True
            Timer1500.Enabled = True
        ElseIf goed2.Visible Or goed2a.Visible Or goed3.Visible Or goed3a.Visible Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            KlikX.Visible = True
            Timer1500.Enabled = True
        End If

        ' Exercise 3: each right answer shows its factor and puts the question mark in the next box.
        ' After the sixth box the counter goes on to the next pair of rows (7 to 11, ..., 97 to 101).
        Select Case Val(lbTel3.Text) Mod 10
            ' This runs on every tick, so each case writes only values that stay the same when
            ' repeated. When exercise 3 is inactive its counter is "0", which matches no case. The
            ' text operands of / are turned into numbers, so 14 / 2 puts 7 in fac2d.
            Case 2 : fac2d.Text = prod1d1.Text / fac1d.Text : fac3d.Text = "?"
            ' The found factor is repeated in the turned-round product: 14 = 7 x 2.
            Case 3 : fac3d.Text = fac2d.Text : fac4d.Text = "?"
            ' The first factor completes the turned-round product. The question mark then moves to
            ' fac6d in the second row, where fac5d holds the known factor.
            Case 4 : fac4d.Text = fac1d.Text : fac6d.Text = "?"
            ' The second row uses the same steps: 15 / 3 = 5 goes in fac6d.
            Case 5 : fac6d.Text = prod1d2.Text / fac5d.Text : fac7d.Text = "?"
            Case 6 : fac7d.Text = fac6d.Text : fac8d.Text = "?"
            ' From 7 the counter jumps to 11, whose last digit matches no case, so the boxes stay
            ' as they are until the next answer. Likewise 17 goes to 21, and so on.
            Case 7 : fac8d.Text = fac5d.Text : lbTel3.Text = Val(lbTel3.Text) + 4
        End Select
    End Sub

    ''' <summary>
    ''' The answer buttons 9 to 12 follow the scheme of Klik0 to Klik8.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        ' The first matching condition decides, checked in the order lbTel1, lbTel2, lbTel3,
        ' lbTel4. The menus set the inactive counters to "0", so only the active exercise can
        ' match. Each listed value is a question whose answer is this button. A match moves the
        ' counter to the next question, shows goed1, goed2 or goed3 (goed1a to goed3a in exercise
        ' 3) to choose the praise, and raises goedx so that Timer100 counts it.
        If lbTel1.Text = "18" Then
            lbTel1.Text = "19" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "39" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "49" Then
            lbTel1.Text = "50" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "38" Then
            ' In exercise 2 an even counter is the units click, so the 9 goes into e0 as the units
            ' digit of the product.
            lbTel2.Text = "39" : e0.Text = "9" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            ' Exercise 3 accepts the same button on two counters in a row, such as 14 then 15,
            ' because the two boxes asked at those steps hold the same factor.
            lbTel3.Text = "15" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "82" Then
            lbTel3.Text = "83" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "49" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "53" Then
            lbTel4.Text = "54" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "59" Then
            lbTel4.Text = "60" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "60" Then
            lbTel4.Text = "61" : goed3.Visible = True : goedx.Visible = True
        Else
            ' Any other counter value counts as a mistake and leaves the counter unchanged. This
            ' includes a button that is right for a different question.
            fout1.Visible = True : fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same scheme as Klik9_Click, for the questions whose answer is the caption klik10
    ''' shows at that point.
    ''' </summary>
    Private Sub klik10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik10.Click
        If lbTel1.Text = "12" Then
            lbTel1.Text = "13" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "59" Then
            lbTel1.Text = "60" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "85" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "38" Then
            lbTel4.Text = "39" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53" : goed2.Visible = True : goedx.Visible = True
        Else
            fout1.Visible = True : fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub

    Private Sub klik11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik11.Click
        ' Only lbTel1 is tested here, so in exercises 2, 3 and 4 this button always counts as a
        ' mistake.
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lbTel1.Text = "70" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54" : goed1.Visible = True : goedx.Visible = True
        Else
            fout1.Visible = True : fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub

    ' No question has this button's product or factor as its answer.
    Private Sub klik12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik12.Click
        fout1.Visible = True : fout1a.Visible = True : foutx.Visible = True
    End Sub

    ''' <summary>
    ''' This only makes a request; the next Timer100 tick does the reset and the start. The other
    ''' counters go to "0", so the button handlers and the exercise-3 step in Timer100 ignore them.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without raising the form's closing events.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' This ends the program at once, in the same way as the Stop menu item.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The entry is accepted only when both a first name and a family name are given and the
        ' first name is none of the listed refused words. And does not short-circuit, so every
        ' comparison is evaluated. On acceptance the name panel is hidden and lbTel1 gets "1+", so
        ' the next Timer100 tick starts exercise 1.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text + " " + "!"
        Else
            ' A refused entry shows the Raad message with btOK, and the name panel stays open.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the family-name box only when a first name exists. Otherwise Timer100
        ' keeps pulling focus back to tbNaam.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    ''' <summary>
    ''' This handles both the menu item and the webstek control. The browser goes to the address
    ''' held in tbCyrono.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click, webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' Clicking btAan turns the correction sound off: with aan hidden, Timer100 no longer sets a
    ''' sound.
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
