' Tests drive the TEplusEisT form through its controls and run its timers by hand in the order the
' form needs: Timer100 to start an exercise or score a click, then Timer1500 after a digit or
' Timer3000 after a label, so no real time passes. Every counter lives in the text of lbTel1 to
' lbTel7, and the tests read those texts to follow progress. The fixed answer lists carry whole
' exercises through to the evaluation panel and to the row written to wiskundepunten.sdf. The
' assertions expect forms from Begin to be in exercise 1 with the names Tim and Peeters.
Imports Xunit

Public Class TEETTests

    ' The right answers of each exercise: the digits of exercises 1, 2, 3 and 7, the labels (lb1 to lb16) of 4, 5 and 6.
    Private Const Cijfers1 As String = "555103771064410288101991073310466101991091110"
    Private Const Cijfers2 As String = "755806377066470228303194087390546604195079180"
    Private Const Cijfers3 As String = "610406343109038781060852210802789104093141060456510405357104073361050644"
    ''' <summary>
    ''' Two digits per sum, the tens and then the ones (Vakken(7) is tien, een), over the forty sums
    ''' of sommen7, which gives 80 digits.
    ''' </summary>
    Private Const Cijfers7 As String = "30507040608030605040305060407080803070903060504070803050604080509070806090407070"
    Private ReadOnly Sommen4 As Integer() = {6, 12, 7, 5, 3, 14, 12, 10, 16, 8, 12, 14, 8, 10, 16, 7, 3, 5, 10, 5}
    Private ReadOnly Sommen5 As Integer() = {3, 2, 5, 3, 5, 2, 8, 7, 6, 4, 6, 3, 4, 2, 9, 5, 3, 6, 1, 7}
    ''' <summary>
    ''' Seven tens of eight sums. Timer3000 moves the counter from 9 to 11 and on to 69, and Som
    ''' maps counter 11 to vragen6(8).
    ''' </summary>
    Private ReadOnly Sommen6 As Integer() = {11, 11, 11, 11, 8, 2, 2, 8, 13, 13, 13, 13, 6, 4, 4, 6, 10, 10, 10, 10, 7, 3, 3, 7, 16, 16, 16, 16, 9, 1, 1, 9,
                                             12, 12, 12, 12, 3, 7, 4, 7, 14, 2, 8, 6, 6, 2, 8, 2, 15, 5, 15, 5, 5, 7, 7, 5}

    ''' <summary>
    ''' mn_Click gives the chosen counter "1+" and sets the others to "0". The Timer100 tick then
    ''' finds "1+" and calls Begin.
    ''' </summary>
    Private Sub Kies(form As TE_E_T.TEplusEisT, menu As ToolStripMenuItem)
        Click(menu)
        Tick(form.Timer100)
    End Sub

    ' Clicks the digit keys one by one; after each right digit Timer1500 clears the marks and sets what comes next.
    Private Sub Toets(form As TE_E_T.TEplusEisT, cijfers As String)
        ' Only right digits belong here, because each loop ends on a Timer1500 tick that moves the
        ' question mark on.
        For Each c As Char In cijfers
            Click(form.Klik.Controls("Klik" & c))
            Tick(form.Timer100)
            Tick(form.Timer1500)
        Next
    End Sub

    ' Clicks the labels one by one. The clicked label must be the answer of the sum in its row: the row worked out
    ' shows it (exercise 4: the passende som, 5 and 6: the number at the question mark).
    Private Sub Sommen(form As TE_E_T.TEplusEisT, teller As Label, sommen As Integer())
        For Each s As Integer In sommen
            ' The row is read before the click. After a right click the counter has gone up by
            ' one, and Opgelost subtracts that one again, so it works out the same row; at counter
            ' 12, for example, the row is lb2a.
            Dim rij As String = "lb" & ((Val(teller.Text) - 1) Mod 10 + 1) & "a"
            Dim vraag As String = form.Panel1.Controls(rij).Text
            Dim antwoord As String = form.Panel1.Controls("lb" & s).Text
            Click(form.Panel1.Controls("lb" & s))
            Tick(form.Timer100)
            If teller Is form.lbTel4 Then
                Assert.StartsWith(antwoord & " = ", form.Panel1.Controls(rij & "2").Text)
            Else
                Assert.Equal(vraag.Replace("?", antwoord), form.Panel1.Controls(rij & "3").Text)
            End If
            ' Timer3000 hides the marks, and it moves exercises 4 and 5 on to their second ten or
            ' ends the exercise before Vraag writes the next row.
            Tick(form.Timer3000)
        Next
    End Sub

    <Fact>
    Public Sub WindowOpensOnTheNamePanel()
        Dim form = Open(Of TE_E_T.TEplusEisT)()
        ' With tbNaam empty the tick only moves the panels to their places and focuses the name
        ' box; every counter is still "0", so no exercise starts.
        Tick(form.Timer100)
        Assert.True(form.naampanel.Visible)
        Assert.Equal(New Point(0, 0), form.naampanel.Location)
        Assert.Equal("0", form.lbTel1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of TE_E_T.TEplusEisT)()
        form.tbNaam.Text = "Tim"
        ' With only the first name filled, the test expects the Raad message and the name panel to
        ' stay, and btOK hides Raad again.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.Panel01a.Visible)
        Assert.Equal("?", form.een1.Text)
        Assert.Contains("Tim", form.raad0.Text)
        ' 5 + 5: five red ones, five blue ones
        Assert.True(form.een5a.Visible)
        ' getal1(0) is 5: NieuweSom shows the red ones blocks while i <= 5 Mod 10, and the blue
        ' ones blocks while i <= 10 - 5, so block 6 of each colour stays hidden.
        Assert.False(form.een6a.Visible)
        Assert.True(form.een5b.Visible)
        Assert.False(form.een6b.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of TE_E_T.TEplusEisT)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7}
        Dim paneel As Panel() = {form.Panel01a, form.Panel01a, form.Panel01b, form.Panel1, form.Panel1, form.Panel1, form.Panel3}
        For i As Integer = 0 To 6
            Kies(form, menu(i))
            Assert.Equal("1", teller(i).Text)
            Assert.True(paneel(i).Visible)
        Next
        ' Choosing mn7 gave every other counter "0", exercise 1 included.
        Assert.Equal("0", form.lbTel1.Text)
        ' Sum 0 of sommen7 with " =" added; the question mark goes in tien, the first box of
        ' Vakken(7).
        Assert.Equal("21 + 9 =", form.som1a.Text)
        Assert.Equal("?", form.tien.Text)
        Kies(form, form.mn3)
        ' getal3(0) is 34, so the sum is 34 + (10 - 4), E1 shows the ones, 4, and E2 is the first
        ' box of Vakken(3).
        Assert.Equal("34 + 6", form.oef.Text)
        Assert.Equal("4", form.E1.Text)
        Assert.Equal("?", form.E2.Text)
        Kies(form, form.mn4)
        ' vragen4(0) up to the "|" with "   =   ?" added; lb6 is labels4(5).
        Assert.Equal("34 + 6   =   ?", form.lb1a.Text)
        Assert.Equal("4 + 6", form.lb6.Text)
        Kies(form, form.mn6)
        ' Vraag turns the bracketed answer of vragen6(0) into a question mark.
        Assert.Equal("34 + 6 = ?", form.lb1a.Text)
        ' exercise 2 shows 75 + 5: seven tens and five ones, and five ones more
        Kies(form, form.mn2)
        ' getal2(0) is 75: seven tens blocks, five red ones blocks and 10 - 5 = 5 blue ones
        ' blocks.
        Assert.True(form.tien7a.Visible)
        Assert.False(form.tien8a.Visible)
        Assert.True(form.een5a.Visible)
        Assert.False(form.een6a.Visible)
        Assert.True(form.een5b.Visible)
        Assert.Equal("?", form.tien1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneCountsAWrongDigitThenFillsTheSumAndTheNextFollows()
        Dim form = Begin(Of TE_E_T.TEplusEisT)()
        ' A wrong digit leaves the counter as it is, and it shows the fout mark and raad4.
        Click(form.Klik3)
        Tick(form.Timer100)
        Assert.True(form.fout1a.Visible)
        Assert.True(form.raad4.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel1.Text)
        Click(form.Klik5)
        Tick(form.Timer100)
        Assert.Equal("5", form.een1.Text)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.True(form.raad1.Visible)
        Assert.True(form.KlikX.Visible)
        Assert.False(form.fout1a.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        ' The counter is now "2", so Timer1500 puts the question mark in step (2 - 1) Mod 10 = 1
        ' of Vakken(1), which is een2.
        Tick(form.Timer1500)
        Assert.False(form.KlikX.Visible)
        Assert.Equal("?", form.een2.Text)
        Toets(form, "5")
        ' From step 2 on, Timer1500 copies een1 into the second row with "   +".
        Assert.Equal("5   +", form.een3.Text)
        Assert.Equal("?", form.een4.Text)
        Toets(form, "51")
        Click(form.Klik0)
        Tick(form.Timer100)
        Assert.Equal("10", form.somtien2.Text & form.someen2.Text)
        Assert.True(form.goed3a.Visible)
        Assert.True(form.raad3.Visible)
        ' goed3a marks the end of the sum, so Timer1500 calls NieuweSom with (11 - 1) \ 10 = 1,
        ' the sum 3 + 7.
        Tick(form.Timer1500)
        ' 3 + 7 follows
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal("?", form.een1.Text)
        Assert.Equal("", form.een2.Text & form.een4.Text & form.somtien2.Text & form.someen2.Text)
        ' getal1(1) is 3: three red ones blocks, and 10 - 3 = 7 blue ones blocks.
        Assert.True(form.een3a.Visible)
        Assert.False(form.een4a.Visible)
        Assert.True(form.een7b.Visible)
        Assert.False(form.een8b.Visible)
        Assert.Equal("5", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseThreeFillsItsRowsAndTakesOnlyTheRightTens()
        Dim form = Begin(Of TE_E_T.TEplusEisT)()
        Kies(form, form.mn3)
        ' 34 + 6: I know 4 + 6 = 10, so 34 + 6 = 40, and also 6 + 34 = 40
        Toets(form, "6104")
        ' "6104" fills E2, somT1, somE1 and somT2; the step-3 digit is the tens of 40.
        Assert.Equal("10", form.somT1.Text & form.somE1.Text)
        Toets(form, "0")
        ' From step 5 on, Timer1500 copies the result, 40, into the "En ook" row and asks for E3.
        Assert.Equal("40", form.somT3.Text & form.somE3.Text)
        Assert.Equal("?", form.E3.Text)
        Toets(form, "63")
        Click(form.Klik4)
        Tick(form.Timer100)
        Assert.Equal("6 + 34", form.E3.Text & " + " & form.T4.Text & form.E4.Text)
        Assert.True(form.goed3b.Visible)
        Tick(form.Timer1500)
        Assert.Equal("87 + 3", form.oef.Text)
        Assert.Equal("?", form.E2.Text)
        ' 31 + 9 = 40: at the tens of 40, a 1 is wrong
        Toets(form, "310903878106085221080278910")
        ' Counter 44 gives sum (44 - 1) \ 10 = 4, which is getal3(4) = 31, and step 43 Mod 10 = 3,
        ' the box somT2 for the tens of 40.
        Assert.Equal("44", form.lbTel3.Text)
        Click(form.Klik1)
        Tick(form.Timer100)
        Assert.True(form.fout1b.Visible)
        Assert.Equal("44", form.lbTel3.Text)
        Toets(form, "4")
        Assert.Equal("4", form.somT2.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseFourShowsTheWorkedRowsAndTurnsToItsSecondTen()
        Dim form = Begin(Of TE_E_T.TEplusEisT)()
        Kies(form, form.mn4)
        ' In the test lb1 counts as wrong for 34 + 6 and lb8 as right.
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.True(form.fout1.Visible)
        Assert.True(form.raad4.Visible)
        Assert.Equal("1", form.lbTel4.Text)
        Click(form.lb8)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel4.Text)
        Assert.True(form.goed1.Visible)
        Assert.Equal("34 + 6 = 40", form.lb1a3.Text)
        Assert.True(form.lb1a3.Visible)
        Tick(form.Timer3000)
        Assert.False(form.goed1.Visible)
        Assert.Equal("57 + 3   =   ?", form.lb2a.Text)
        ' After these nine right clicks the counter reads "11", and Timer3000 makes it "11-" and
        ' loads labels4 16 to 31.
        Sommen(form, form.lbTel4, {12, 7, 5, 3, 14, 12, 10, 16, 8})
        Assert.Equal("11-", form.lbTel4.Text)
        ' Val("11-") is 11, so Vraag writes vragen4(10) into row (10 Mod 10) + 1 = 1.
        Assert.Equal("43 + 7   =   ?", form.lb1a.Text)
        Assert.Equal("", form.lb2a.Text)
        Assert.False(form.lb1a3.Visible)
        ' Labels(4, 1) gives lb12 the text labels4(16 + 11).
        Assert.Equal("3 + 7", form.lb12.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseSixGoesOnToItsNextEightSums()
        Dim form = Begin(Of TE_E_T.TEplusEisT)()
        Kies(form, form.mn6)
        ' Eight right clicks bring the counter to "9", and Timer3000 then makes it 9 + 2.
        Sommen(form, form.lbTel6, {11, 11, 11, 11, 8, 2, 2, 8})
        Assert.Equal("11", form.lbTel6.Text)
        Assert.Equal("53 + 7 = ?", form.lb1a.Text)
        Assert.Equal("", form.lb9a.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of TE_E_T.TEplusEisT)()
        Toets(form, Cijfers1)
        Assert.Equal("100", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Tim !", form.lbEv2.Text)
        Assert.Contains("nummer 2", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-TE+E is T -- Sommen zoals 5 + 5", CStr(row("proef")))
        ' One right digit per box: 9 sums of 5 digits each.
        Assert.Equal(45L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of TE_E_T.TEplusEisT)()
        For i As Integer = 1 To 3
            Click(form.Klik8)
            Tick(form.Timer100)
        Next
        Toets(form, Cijfers1)
        Assert.True(form.picFier.Visible)
        ' Three mistakes still give "+" and the picFier picture.
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' Begin sets Fout back to 0 and hides the evaluation panel, so the next run counts from
        ' zero.
        Kies(form, form.mn1)
        Assert.False(form.evaluatiepanel.Visible)
        Assert.Equal("0", form.lbFout.Text)
        For i As Integer = 1 To 4
            Click(form.Klik8)
            Tick(form.Timer100)
        Next
        Toets(form, Cijfers1)
        ' With four mistakes Evaluatie shows picSip, writes "-" and asks for the same number
        ' again.
        Assert.True(form.picSip.Visible)
        Assert.Contains("opnieuw  nummer 1", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub EveryOtherExerciseRunsToItsEvaluation()
        Dim form = Begin(Of TE_E_T.TEplusEisT)()
        Dim menu = {form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7}
        Dim teller = {form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7}
        Dim cijfers = {Cijfers2, Cijfers3, "", "", "", Cijfers7}
        Dim reeksen = {Nothing, Nothing, Sommen4, Sommen5, Sommen6, Nothing}
        For i As Integer = 0 To 5
            Kies(form, menu(i))
            If reeksen(i) Is Nothing Then Toets(form, cijfers(i)) Else Sommen(form, teller(i), reeksen(i))
            ' This extra tick finds the counter at "100" while the evaluation panel is hidden,
            ' because Begin hid it, and so calls Evaluatie.
            Tick(form.Timer100)
            Assert.Equal("100", teller(i).Text)
            Assert.True(form.evaluatiepanel.Visible)
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith((i + 2) & "-TE+E is T", CStr(row("proef")))
            Assert.Equal(0L, CLng(row("fout")))
            ' Each right digit or label click counts once, so goed equals the length of the answer
            ' list.
            Assert.Equal(CLng(If(reeksen(i) Is Nothing, cijfers(i).Length, reeksen(i).Length)), CLng(row("goed")))
        Next
        ' The last exercise run is number 7, where Evaluatie no longer points to a next number.
        Assert.Equal("Je mag stoppen.", form.lbEv3.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of TE_E_T.TEplusEisT)()
        ' btAan hides aan, so the wrong digit sets no sound and audio.URL stays as it was.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.Klik8)
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.Klik8)
        Tick(form.Timer100)
        Assert.EndsWith("fout1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of TE_E_T.TEplusEisT)()
        ' The test expects the click to start a process for this file through ProcessRapport.
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of TE_E_T.TEplusEisT)()
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        ' The menu item and the webstek control share one handler.
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' mnStop_Click calls End, which ends the whole process, so the test goes through
        ' EndsOnClick with a program path and steps that fill both names, close the name panel and
        ' click btStop.
        Assert.True(EndsOnClick(Of TE_E_T.TEplusEisT)("C:\Cyrono-cd\wiskunde\26-TE+EisT.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                      Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
