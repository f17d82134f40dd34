' Drives the football-match exercise form through simulated clicks and timer ticks, and checks its
' panels, counter labels, correction sound and the result row written to taalpunten.sdf. Each test
' gets a form from Open or Begin, acts on it, asserts and closes it. Almost every click is
' followed by a Timer100 tick before anything is asserted. An exercise reaches its evaluation only
' after a Timer2000 tick. Reeks1 is the only shared data: the answer order of exercise 1, used
' both by Speel and by the step-by-step run in
' ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult.
Imports Voetbal_wedstrijd
Imports Xunit

Public Class VoetbalwedstrijdTests

    ' The right word of each of the 30 steps of exercise 1: lb5a at step 1, lb8a at step 2, ...
    Private ReadOnly Reeks1 As Integer() = {5, 8, 11, 1, 12, 2, 9, 3, 10, 4, 6, 10, 9, 1, 12, 2, 5, 11, 3, 7, 8, 6, 12, 10, 1, 11, 2, 4, 5, 7}

    ' Plays exercise 1 to its end with this many wrong clicks (lb6a at step 1) first.
    Private Sub Speel(form As Voetbal_wedstrijd.voetbalwedstrijd, fouten As Integer)
        ' Every wrong click lands at step 1, where lb5a is the right word. So each one adds a
        ' mistake while the step counter stays at 1, which gives exactly fouten mistakes in the
        ' stored row.
        For i As Integer = 1 To fouten
            Click(form.lb6a)
            Tick(form.Timer100)
        Next
        For Each n In Reeks1
            ' The control is found by name, so n = 5 finds lb5a. As in the tests below, each click
            ' gets its Timer100 tick before the next click.
            Click(form.Panel4.Controls("lb" & n & "a"))
            Tick(form.Timer100)
        Next
        ' The Timer2000 tick after the thirtieth right word brings up the evaluation and the
        ' result row that the callers read.
        Tick(form.Timer2000)
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRefusedNameThenStartsExerciseOne()
        Dim form = Open(Of Voetbal_wedstrijd.voetbalwedstrijd)()
        ' Only the first name is filled in and the family name is left empty, so the name is
        ' refused with the Raad message.
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        ' A full name whose first name is refused is also turned away, and the name panel stays
        ' over the form.
        form.tbNaam.Text = "gek"
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        ' tbFam still holds Peeters from above, so only the first name changes and the name is now
        ' accepted. Exercise 1 appears once Timer100 ticks.
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("appel", form.lb1.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of Voetbal_wedstrijd.voetbalwedstrijd)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6}
        ' Worked parse for a menu text of the form "...: appel + boom = appelboom": the text after
        ' the colon, cut at the plus and trimmed, gives appel, and that must equal lb1. The sixth
        ' item's text is not parsed.
        For i As Integer = 0 To 5
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            Assert.True(form.Panel1.Visible)
            ' the menu's own example, "appel + boom = appelboom", names the first word of 1 to 5
            If i < 5 Then Assert.Equal(menu(i).Text.Split(":"c)(1).Split("+"c)(0).Trim(), form.lb1.Text)
        Next
        ' Starting exercise 7 puts the exercise 6 counter back to 0 and swaps Panel1 for Panel2,
        ' as the asserts below check.
        Click(form.mn7)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel7.Text)
        Assert.Equal("0", form.lbTel6.Text)
        Assert.True(form.Panel2.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.True(form.pic1.Visible)
        Assert.True(form.voor2.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongWordCountsAMistakeRightWordFormsTheNewWord()
        Dim form = Begin(Of Voetbal_wedstrijd.voetbalwedstrijd)()
        ' lb6a is wrong at step 1 (lb5a is right there), so the counter stays at 1 and only the
        ' mistake count moves.
        Click(form.lb6a)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.fout1.Visible)
        Click(form.lb5a)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        ' The right word appears as lb1b next to appel in lb1, and the button that gave it, lb5a,
        ' disappears.
        Assert.Equal("boom", form.lb1b.Text)
        Assert.True(form.lb1b.Visible)
        Assert.False(form.lb5a.Visible)
        Assert.False(form.raad3.Visible)
        Assert.False(form.fout1.Visible)
        Assert.True(form.raad1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Voetbal_wedstrijd.voetbalwedstrijd)()
        For i As Integer = 0 To 29
            Click(form.Panel4.Controls("lb" & Reeks1(i) & "a"))
            Tick(form.Timer100)
            ' i = 9 is the tenth right word, lb4a. After it a new round of ten begins, so lb4a is
            ' visible again and lb10b is hidden.
            If i = 9 Then
                ' the second round of ten words
                Assert.Equal("contact", form.lb1.Text)
                Assert.False(form.lb10b.Visible)
                Assert.True(form.lb4a.Visible)
            End If
        Next
        Assert.True(form.Timer2000.Enabled)
        Tick(form.Timer2000)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        ' No name is typed in this test, yet the row must hold Tim and Peeters, so the test relies
        ' on the form that Begin returns.
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("1-VOETBALWEDSTRIJD", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesStillPassFiveDoNot()
        Dim form = Begin(Of Voetbal_wedstrijd.voetbalwedstrijd)()
        ' Four mistakes still give a pass, shown by picFier, where no mistakes showed picBlij.
        ' Clicking mn1 then restarts exercise 1 on the same form.
        Speel(form, 4)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("taalpunten.sdf")("voldoende"))
        Click(form.mn1)
        Tick(form.Timer100)
        ' Five mistakes cross the limit: picSip shows and the stored row has voldoende set to a
        ' minus sign.
        Speel(form, 5)
        Assert.True(form.picSip.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseSevenFormsTheNamesOfThePicturesToTheEnd()
        Dim form = Begin(Of Voetbal_wedstrijd.voetbalwedstrijd)()
        Click(form.mn7)
        Tick(form.Timer100)
        ' first part, then second part of each name: auto + bus, boeken + kast, ...
        Dim delen = {{2, 9}, {12, 2}, {11, 3}, {1, 13}, {7, 10}, {6, 5}, {15, 1}, {4, 14}, {13, 6}, {14, 7}, {5, 15}, {3, 12}, {16, 4}, {8, 11}, {9, 8}}
        ' Clicking na9 before any first part has been chosen counts as one mistake.
        Click(form.na9)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        ' Each name takes two right clicks, so 15 names give the 30 right answers in the row, next
        ' to the one mistake from na9.
        For i As Integer = 0 To 14
            Click(form.Panel2.Controls("voor" & delen(i, 0)))
            Tick(form.Timer100)
            Click(form.Panel2.Controls("na" & delen(i, 1)))
            Tick(form.Timer100)
            If i = 0 Then
                Assert.Equal("autobus", form.deel1.Text & form.deel2.Text)
                Assert.True(form.raad2.Visible)
                Assert.True(form.Timer4000.Enabled)
            End If
            ' The Timer4000 tick moves on to the next picture and clears deel1, so every pair must
            ' be followed by it.
            Tick(form.Timer4000)
            If i = 0 Then
                Assert.True(form.pic2.Visible)
                Assert.False(form.pic1.Visible)
                Assert.Equal("", form.deel1.Text)
            End If
        Next
        Assert.Equal("20", form.lbTel7.Text)
        Tick(form.Timer2000)
        Assert.True(form.evaluatiepanel.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("7-VOETBALWEDSTRIJD", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        Assert.Equal(1L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Voetbal_wedstrijd.voetbalwedstrijd)()
        ' btAan switches the correction sound off, so a wrong click leaves audio1.URL empty. btUit
        ' switches it back on, and the next wrong click loads fout2.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.lb6a)
        Tick(form.Timer100)
        Assert.Equal("", form.audio1.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.lb6a)
        Tick(form.Timer100)
        Assert.EndsWith("fout2.wav", form.audio1.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Dim form = Begin(Of Voetbal_wedstrijd.voetbalwedstrijd)()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Voetbal_wedstrijd.voetbalwedstrijd)()
        ' webstek and mnWebstek open the same webpanel, and btCyronoStop closes it both times.
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        ' mnAuteur shows infopanel along with auteurspanel, but only auteurspanel is checked as
        ' closed afterwards.
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Assert.True(form.infopanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    ''' <summary>
    ''' The Tab key takes focus from tbNaam to the family name field, so the steps enter Tim Peeters
    ''' and confirm with btSluit before btStop is clicked.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Voetbal_wedstrijd.voetbalwedstrijd)("C:\Cyrono-cd\taal\13-Voetbal-wedstrijd.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                                       Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
