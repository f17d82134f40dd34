' Drives the helft form through its four exercise sets the way a pupil would, by clicking controls
' and ticking the form's timers by hand, then checks the screen and the last saved result row. The
' Reeks arrays hold the right digit for every answer box of a set, in order, and their lengths
' equal the set's Totaal: 90, 30, 85 and 40. Kies, Antwoord and Speel build on one another. Kies
' starts a set, Antwoord gives one digit and lets the started timers fire, and Speel adds a chosen
' number of mistakes before a full set, so the grade from op minus Totaal can be checked.
Imports Oefeningen_zoals_de_helft_van_56
Imports Xunit

Public Class HelftTests

    ' The right digit of each step of the four sets (the Klik0 .. Klik10 labels).
    Private ReadOnly Reeks1 As Integer() = {6, 3, 2, 2, 0, 8, 2, 4, 4, 0, 4, 2, 2, 2, 0, 10, 5, 2, 2, 0, 6, 2, 3, 3, 0, 9, 3, 3, 3, 0, 8, 4, 2, 2, 0, 7, 7, 1, 1, 0, 10, 2, 5, 5, 0, 9, 9, 1, 1, 0, 8, 2, 4, 4, 10, 5, 2, 2, 9, 3, 3, 3, 10, 2, 5, 5, 6, 3, 2, 2, 10, 5, 2, 2, 8, 4, 2, 2, 4, 2, 2, 2, 9, 1, 9, 9, 6, 2, 3, 3}
    ''' <summary>
    ''' The first twenty digits are the two-digit quotients of the first ten sums of set 1 (60 : 3 =
    ''' 20, so 2 then 0). The last ten are the one-digit quotients of 80 : 20 through 60 : 20.
    ''' </summary>
    Private ReadOnly Reeks2 As Integer() = {2, 0, 4, 0, 2, 0, 2, 0, 3, 0, 3, 0, 2, 0, 1, 0, 5, 0, 1, 0, 4, 2, 3, 5, 2, 2, 2, 2, 9, 3}
    ''' <summary>
    ''' Set 3 splits each number into tens and a rest. For 72, the digits 6,0,3,0 give 60 : 2 = 30,
    ''' then 1,2,6 give 12 : 2 = 6, then 3,6 give 36. The first five sums take eight digits each and
    ''' the last five take nine.
    ''' </summary>
    Private ReadOnly Reeks3 As Integer() = {4, 0, 2, 0, 2, 1, 2, 1, 8, 0, 4, 0, 6, 3, 4, 3, 6, 0, 3, 0, 8, 4, 3, 4, 4, 0, 2, 0, 4, 2, 2, 2, 6, 0, 3, 0, 2, 1, 3, 1, 6, 0, 3, 0, 1, 2, 6, 3, 6, 4, 0, 2, 0, 1, 8, 9, 2, 9, 8, 0, 4, 0, 1, 4, 7, 4, 7, 2, 0, 1, 0, 1, 4, 7, 1, 7, 6, 0, 3, 0, 1, 6, 8, 3, 8}
    Private ReadOnly Reeks4 As Integer() = {2, 1, 4, 3, 3, 4, 2, 2, 3, 1, 2, 4, 3, 3, 4, 2, 1, 3, 4, 4, 3, 6, 2, 9, 4, 7, 1, 7, 3, 8, 2, 5, 1, 6, 4, 9, 1, 8, 4, 5}

    ''' <summary>
    ''' Every check after choosing a set follows this Timer100 tick, so the set's counter and first
    ''' exercise are read after it.
    ''' </summary>
    Private Sub Kies(form As helft, menu As ToolStripMenuItem)
        Click(menu)
        Tick(form.Timer100)
    End Sub

    ' Clicks a digit, then gives the timers that the click started their tick, as the program's clock does.
    Private Sub Antwoord(form As helft, cijfer As Integer)
        ' The digit button is looked up by name inside the Klik container, so 10 reaches Klik10
        ' the same way 5 reaches Klik5.
        Click(form.Klik.Controls("Klik" & cijfer))
        Tick(form.Timer100)
        ' Only timers that are still enabled after the click get a tick, in the order 3000, 4000,
        ' 1500. The Timer1500 handler disables itself, then clears the last answer's feedback and
        ' may show the next exercise or the evaluation.
        If form.Timer3000.Enabled Then Tick(form.Timer3000)
        If form.Timer4000.Enabled Then Tick(form.Timer4000)
        If form.Timer1500.Enabled Then Tick(form.Timer1500)
    End Sub

    Private Sub Speel(form As helft, reeks As Integer(), fouten As Integer)
        ' 7 is a wrong first digit for every set, since they start with 6, 2, 4 and 2. Each pass
        ' therefore adds one mistake; with Reeks2 and fouten 5 the grade ends at op 35 against
        ' Totaal 30.
        For i As Integer = 1 To fouten
            Antwoord(form, 7)
        Next
        For Each cijfer In reeks
            Antwoord(form, cijfer)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRudeNameThenStartsSetOne()
        Dim form = Open(Of helft)()
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        ' The test has not filled in tbFam yet, so this first attempt is refused even though a
        ' first name is given.
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        ' btOK hides the Raad message, so the next attempt can show it again.
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbNaam.Text = "gek"
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Click(form.btOK)
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        ' Acceptance is checked after a Timer100 tick, when lbTel1 is 1 and the first exercise is
        ' asked.
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("60 : 3", form.oef.Text)
        Assert.Equal("Vul in bij het vraagteken, Tim.", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Dim form = Begin(Of helft)()
        ' Choosing a set resets the other sets' counters to 0, as lbTel1 shows here and lbTel4
        ' shows after mn1. Sets 1 and 3 use Panel1, and sets 2 and 4 use Panel2.
        Kies(form, form.mn2)
        Assert.Equal("1", form.lbTel2.Text)
        Assert.Equal("0", form.lbTel1.Text)
        Assert.True(form.Panel2.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.Equal("60 : 3", form.lb1a.Text)
        Kies(form, form.mn3)
        Assert.Equal("1", form.lbTel3.Text)
        Assert.True(form.Panel1.Visible)
        Assert.False(form.Panel2.Visible)
        Assert.True(form.lbStap2.Visible)
        Assert.Equal("de helft van 42", form.oef.Text)
        Kies(form, form.mn4)
        Assert.Equal("1", form.lbTel4.Text)
        Assert.True(form.Panel2.Visible)
        Assert.Equal("de helft van 42", form.lb1a.Text)
        Kies(form, form.mn1)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("0", form.lbTel4.Text)
        Assert.True(form.Panel1.Visible)
        Assert.False(form.lbStap2.Visible)
        Assert.Equal("60 : 3", form.oef.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongDigitShowsTheExampleRightDigitFillsTheStep()
        Dim form = Begin(Of helft)()
        ' 5 is wrong for the first step of 60 : 3, whose tens digit is 6. The counter stays at 1
        ' and the help with the worked result appears.
        Click(form.Klik5)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("?", form.fac1.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.hulp.Visible)
        Assert.Equal(" En dus: 60 : 3    =    20", form.vb3.Text)
        Assert.Equal("1", form.lbFout.Text)
        Click(form.Klik6)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("6", form.fac1.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Assert.False(form.hulp.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTot.Text)
        ' lbOp counts every click, so one wrong and one right answer give 2, while lbTot counts
        ' only the right one.
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.Timer1500.Enabled)
        ' This tick hides raad1 and goed1 again; Antwoord does the same tick on its own.
        Tick(form.Timer1500)
        Assert.False(form.raad1.Visible)
        Assert.False(form.goed1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SetOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of helft)()
        ' 90 right digits with no mistakes give goed 90 and op equal to Totaal, which is the
        ' all-right grade.
        For i As Integer = 0 To Reeks1.Length - 1
            Antwoord(form, Reeks1(i))
            If i = 3 Then Assert.Equal("60 : 3", form.oef0.Text)
            If i = 4 Then
                ' the first sum is done: 60 : 3 = 20, and the next one is asked
                Assert.Equal("80 : 2", form.oef.Text)
                Assert.Equal("?", form.fac1.Text)
            End If
        Next
        Assert.Equal("201", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Assert.Equal("Kies nu in het menu  nummer 2.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-OEFN ZOALS DE HELFT VAN 56", CStr(row("proef")))
        Assert.Equal(90L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetTwoShowsEachSolutionRowAndGradesOneFourAndFiveMistakes()
        Dim form = Begin(Of helft)()
        Kies(form, form.mn2)
        ' One wrong digit before the first answer makes op 31 against Totaal 30, which gives the
        ' one-mistake message.
        Antwoord(form, 7)
        Antwoord(form, 2)
        Antwoord(form, 0)
        Assert.True(form.lb1a3.Visible)
        Assert.Equal("60 : 3       =       20", form.lb1a3.Text)
        Assert.Equal("80 : 2", form.lb2a.Text)
        Assert.Equal("", form.t0.Text)
        ' Indexes 2 to 19 finish the ten two-digit sums; indexes 0 and 1 were given just above.
        For i As Integer = 2 To 19
            Antwoord(form, Reeks2(i))
        Next
        ' the second round starts on an empty sheet
        Assert.Equal("80 : 20", form.lb1a.Text)
        Assert.Equal("", form.lb2a.Text)
        Assert.False(form.lb1a3.Visible)
        For i As Integer = 20 To Reeks2.Length - 1
            Antwoord(form, Reeks2(i))
        Next
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Maar één fout ! Flink zo,", form.lbEv1.Text)
        Assert.Equal("Kies nu in het menu  nummer 3.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("2-OEFN", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        Assert.Equal("+", row("voldoende"))
        Kies(form, form.mn2)
        ' Four mistakes make op 34, still below Totaal plus five, so picFier is shown and the
        ' grade stays +.
        Speel(form, Reeks2, 4)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        Kies(form, form.mn2)
        ' Five mistakes reach op 35, so the grade turns to - and the pupil is sent back to number
        ' 2.
        Speel(form, Reeks2, 5)
        Assert.True(form.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 2.", form.lbEv3.Text)
        row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetThreeHalvesInTwoStepsToItsResult()
        Dim form = Begin(Of helft)()
        Kies(form, form.mn3)
        ' This wrong 5 is the first of the two mistakes the set ends with.
        Antwoord(form, 5)
        Assert.Equal(" En    dus: 76 : 2  =  38", form.vb4.Text)
        For i As Integer = 0 To Reeks3.Length - 1
            If i = 80 Then
                ' 76 = 60 + 16: the second step starts with the 1 of 16, a 6 is wrong
                Antwoord(form, 6)
                Assert.Equal("", form.deel2e.Text)
                Assert.Equal("2", form.lbFout.Text)
            End If
            Antwoord(form, Reeks3(i))
            If i = 7 Then
                ' 42 = 40 + 2: 20 + 1 = 21, then the next sum
                Assert.Equal("de helft van 86", form.oef.Text)
                Assert.Equal("?", form.deel1t.Text)
            End If
        Next
        Assert.Equal("101", form.lbTel3.Text)
        Assert.True(form.evaluatiepanel.Visible)
        ' Two mistakes give op 87 against Totaal 85, which shows picFier and points to number 4.
        Assert.True(form.picFier.Visible)
        Assert.Equal("Twee fouten ! Goed gewerkt,", form.lbEv1.Text)
        Assert.Equal("Kies nu in het menu  nummer 4.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("3-OEFN", CStr(row("proef")))
        Assert.Equal(85L, CLng(row("goed")))
        Assert.Equal(2L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetFourHalvesInRowsToItsResult()
        Dim form = Begin(Of helft)()
        Kies(form, form.mn4)
        ' Set 4 has no steps: the two digits of the half, 2 then 1, complete a row at once.
        Antwoord(form, 2)
        Antwoord(form, 1)
        Assert.Equal("de  helft  van  42  is   21", form.lb1a3.Text)
        Assert.True(form.lb1a3.Visible)
        Assert.Equal("de helft van 86", form.lb2a.Text)
        ' The remaining 38 digits finish the rows; with no mistakes, goed stays at 40 and fout at
        ' 0.
        For i As Integer = 2 To Reeks4.Length - 1
            Antwoord(form, Reeks4(i))
        Next
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Je mag stoppen.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("4-OEFN", CStr(row("proef")))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of helft)()
        ' btAan switches the correction sound off, so the wrong answer that follows leaves
        ' audio.URL unset.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Assert.False(form.aan.Visible)
        Antwoord(form, 5)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Assert.True(form.btAan.Visible)
        Antwoord(form, 5)
        ' After btUit, the wrong 5 plays the mistake sound and the right 6 plays the correct
        ' sound.
        Assert.EndsWith("fout3.wav", form.audio.URL)
        Antwoord(form, 6)
        Assert.EndsWith("goed3.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of helft)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of helft)()
        ' Both the webstek button and the mnWebstek menu item open the same panel, and one stop
        ' button closes it.
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Assert.True(form.btSluiten.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of helft)("C:\Cyrono-cd\wiskunde\55-Oefeningen-zoals-de-helft-van-56.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                          Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
