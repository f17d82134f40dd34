' Drives the min_tot_20_mb form through clicks and timer ticks the way a user would, then reads
' its panels, labels and saved result rows. Most tests start from Open, from Begin (which fills
' both name boxes and confirms), or from Series (which then picks a series from the menu). An
' answer is a click on a Klik number label, then a Timer100 tick, then a tick of the series' step
' timer. So the asserts after each Answer see the next step. Shown counts visible numbered blocks,
' and several tests use it to read the problem off the screen.
Imports Aftrekken_tot_20_mb
Imports Xunit

Public Class AftrekkenTot20MbTests

    ''' <summary>The form with its name entered: series 1 opens, as after a user's OK.</summary>
    Private Shared Function Begin() As min_tot_20_mb
        Dim f = Open(Of min_tot_20_mb)()
        ' Both names are needed. With tbFam empty, btSluit keeps the name panel up and shows Raad,
        ' as NameEntryRefusesAnEmptyNameThenOpensSeries1 checks.
        f.tbNaam.Text = "Ann"
        f.tbFam.Text = "Peeters"
        Click(f.btSluit)
        Tick(f.Timer100)
        Return f
    End Function

    ''' <summary>The form with series n opened from the menu.</summary>
    Private Shared Function Series(n As Integer) As min_tot_20_mb
        Dim f = Begin()
        ' Menu items are looked up by key in the drop-down of mn0, so n must match an item named
        ' mn1 to mn7. An unknown key gives Nothing.
        Click(f.mn0.DropDownItems("mn" & n))
        Tick(f.Timer100)
        Return f
    End Function

    ''' <summary>The number button with this digit.</summary>
    Private Shared Function Knop(f As min_tot_20_mb, n As Integer) As Label
        ' Answers run from 0 to 9, so labels Klik0 to Klik9 are expected inside the Klik
        ' container. A missing key gives Nothing.
        Return CType(f.Klik.Controls("Klik" & n), Label)
    End Function

    ''' <summary>A click on an answer, then the ticks that score it and take the next step.</summary>
    Private Shared Sub Answer(f As min_tot_20_mb, n As Integer, nextStep As Timer)
        Click(Knop(f, n))
        ' The tests read score and feedback after this tick. The step timer differs per series:
        ' Timer1500 in series 1 to 5 and Timer1000 in series 6 and 7.
        Tick(f.Timer100)
        Tick(nextStep)
    End Sub

    Private Shared Function Shown(p As Panel, name As String) As Integer
        ' A missing key gives Nothing and throws here. In WinForms, Visible reads False while a
        ' parent is hidden, so a count only means something with the panel shown.
        Return Enumerable.Range(1, 10).Count(Function(i) p.Controls(name & i).Visible)
    End Function

    <Fact>
    Public Sub OpensWithTheNamePanel()
        Dim f = Open(Of min_tot_20_mb)()
        Tick(f.Timer100)
        Assert.True(f.naampanel.Visible)
        Assert.Equal(New Point(0, 0), f.naampanel.Location)
        Assert.False(f.Panel0.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenOpensSeries1()
        Dim f = Open(Of min_tot_20_mb)()
        f.tbNaam.Text = "Ann"
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        Assert.True(f.Raad.Visible)
        ' btOK only dismisses the Raad message. The name panel stays until tbFam is filled and
        ' btSluit is clicked again.
        Click(f.btOK)
        Assert.False(f.Raad.Visible)
        f.tbFam.Text = "Peeters"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.True(f.Panel01.Visible)
        Assert.Equal("?", f.AT.Text)
        ' Ten Rood and five Geel blocks are the 15 that the series 1 tests answer as 1 and 5.
        Assert.Equal({10, 5}, {Shown(f.panel1a1, "Rood"), Shown(f.Panel1a2, "Geel")})
        f.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsSeries()
        Dim f = Begin()
        ' 3 is wrong for the first step, so each menu click below is seen to put lbFout back to 0.
        Click(Knop(f, 3))
        Tick(f.Timer100)
        For Each s In {(f.mn1, f.lbTel1, f.panel1b), (f.mn2, f.lbTel2, f.panel1b), (f.mn3, f.lbTel3, f.panel1b), (f.mn4, f.lbTel4, f.Panel1d),
                       (f.mn5, f.lbTel5, f.Panel02), (f.mn6, f.lbTel6, f.Panel3a1), (f.mn7, f.lbTel7, f.Panel3b1)}
            Click(s.Item1)
            Tick(f.Timer100)
            Assert.Equal("1", s.Item2.Text)
            Assert.True(s.Item3.Visible)
            Assert.Equal("0", f.lbFout.Text)
        Next
        Assert.False(f.Panel01.Visible)
        ' Series 7 is opened last, so its problem and running clock are what remain.
        Assert.Equal("13 - 4", f.verschil1d.Text)
        Assert.True(f.tChrono.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub Series1AnswersGetFeedbackCountersAndTheNextQuestion()
        Dim f = Begin()
        ' 3 is a wrong tens digit. lbOp counts the attempt with lbFout, while the question counter
        ' stays at 1.
        Click(Knop(f, 3))
        Tick(f.Timer100)
        Assert.True(f.fout1a.Visible)
        Assert.Equal({"0", "1", "1"}, {f.lbGoed.Text, f.lbFout.Text, f.lbOp.Text})
        Assert.Equal("1", f.lbTel1.Text)

        ' 1 is the tens digit of 15. Its hint and KlikX stay until the Timer1500 tick.
        Click(Knop(f, 1))
        Tick(f.Timer100)
        Assert.True(f.raad1.Visible)
        Assert.True(f.KlikX.Visible)
        Assert.False(f.fout1a.Visible)
        Tick(f.Timer1500)
        Assert.False(f.KlikX.Visible)
        Assert.Equal({"1", "?"}, {f.AT.Text, f.AE.Text})

        ' 5 is the ones digit, after which the eight visible blauw blocks make the problem 15 - 8.
        Answer(f, 5, f.Timer1500)
        Assert.Equal(8, Shown(f.Panel1b1, "blauw"))
        Assert.Equal("?", f.aftrekker.Text)
        Answer(f, 8, f.Timer1500)
        Answer(f, 5, f.Timer1500)
        Assert.Equal({"1", "1", "2"}, {f.lbGoed.Text, f.lbTot.Text, f.lbOp.Text})
        Assert.Equal("?", f.tienT.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Series1RunsTenSumsToItsEvaluationAndResult()
        Dim f = Begin()
        For oef = 1 To 10
            ' The problem is read off the screen: a is 10 plus the visible Geel blocks, and b is
            ' the visible blauw count once the tens and ones are answered.
            Dim a = 10 + Shown(f.Panel1a2, "Geel")
            Answer(f, 1, f.Timer1500)
            Answer(f, a - 10, f.Timer1500)
            Dim b = Shown(f.Panel1b1, "blauw")
            ' The answers in order are b, the ones of a, 1 and 0, then b minus those ones twice,
            ' then the difference. For 15 - 8 that is 8, 5, 1, 0, 3, 3, 7.
            For Each n In {b, a - 10, 1, 0, b - a + 10, b - a + 10, a - b}
                Answer(f, n, f.Timer1500)
            Next
            Assert.Equal(CStr(a - b), f.verschil.Text)
            Assert.True(f.btOef.Visible)
            ' btOef is not clicked after the tenth sum. The Timer1000 tick then opens the
            ' evaluation.
            If oef < 10 Then Click(f.btOef)
        Next
        Tick(f.Timer1000)
        Assert.True(f.evaluatiepanel.Visible)
        Assert.True(f.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", f.lbEv1.Text)
        Assert.Equal("Kies nu in het menu  nummer 2.", f.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-AFTREKKEN TOT 20 MB", CStr(row("proef")))
        ' Ten faultless sums are saved as 40 right, 0 wrong and a plus mark, with the names typed
        ' in Begin.
        Assert.Equal({"40", "0", "+", "Peeters", "Ann"}, {CStr(row("goed")), CStr(row("fout")), CStr(row("voldoende")), CStr(row("achternaam")), CStr(row("voornaam"))})
        f.Close()
    End Sub

    <Fact>
    Public Sub Series2ChecksEachSumWithAnAddition()
        Dim f = Series(2)
        ' 17 - 8 runs through the same steps as series 1: 1 and 7, then 8, 7, 1, 0, 1, 1, and the
        ' difference 9.
        For Each n In {1, 7, 8, 7, 1, 0, 1, 1, 9}
            Answer(f, n, f.Timer1500)
        Next
        Click(f.btOef)
        Assert.Equal("Ik doe eerst bij tot 10.", f.Titel.Text)
        Assert.Equal(9, Shown(f.panel1a1, "Rood"))
        Assert.Equal("?", f.term1.Text)
        Answer(f, 9, f.Timer1500)
        Assert.True(f.plus1.Visible)
        Assert.Equal(8, Shown(f.Panel1b1, "blauw"))
        ' The check is 9 + 8, filled in step by step. Its sum 17 appears as somT 1 and then somE
        ' 7.
        For Each n In {8, 1, 1, 0, 7, 7, 1}
            Answer(f, n, f.Timer1500)
        Next
        Assert.Equal({"1", "?"}, {f.somT.Text, f.somE.Text})
        Answer(f, 7, f.Timer1500)
        Assert.Equal("7", f.somE.Text)
        Click(f.btOef)
        Assert.Equal("Ik doe eerst af tot 10.", f.Titel.Text)
        Assert.Equal({10, 5}, {Shown(f.panel1a1, "Rood"), Shown(f.Panel1a2, "Geel")})
        f.Close()
    End Sub

    <Fact>
    Public Sub Series3SwapsAftrekkerAndVerschil()
        Dim f = Series(3)
        ' 13 - 5 = 8 runs through the series 1 steps. raad4 then poses the swapped problem 13 - 8.
        For Each n In {1, 3, 5, 3, 1, 0, 2, 2, 8}
            Answer(f, n, f.Timer1500)
        Next
        Assert.True(f.raad4.Visible)
        Assert.Equal("Proficiat ! ...  13 - 5  =  8  en  13 - 8  =  ?", f.raad4.Text)
        Click(f.btOef)
        Tick(f.Timer100)
        Assert.False(f.raad4.Visible)
        ' The swapped problem starts again from its tens and ones, and its blauw row shows the new
        ' aftrekker 8.
        Answer(f, 1, f.Timer1500)
        Answer(f, 3, f.Timer1500)
        Assert.Equal(8, Shown(f.Panel1b1, "blauw"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Series4OffersHelpAfterAMistake()
        Dim f = Series(4)
        Assert.False(f.btHulp.Visible)
        Assert.False(f.panel1a1.Visible)
        ' 7 is a wrong first answer in series 4, and it is what makes btHulp appear.
        Click(Knop(f, 7))
        Tick(f.Timer100)
        Assert.True(f.btHulp.Visible)
        Click(f.btHulp)
        Assert.True(f.panel1a1.Visible)
        ' These match the 15 - 7 branch of btHulp_Click: Rood9 is marked, and five Geel and seven
        ' blauw blocks stay visible.
        Assert.Equal(Color.DeepSkyBlue, f.Rood9.BackColor)
        Assert.Equal({5, 7}, {Shown(f.Panel1a2, "Geel"), Shown(f.Panel1b1, "blauw")})
        ' 5 comes from the ones, the ten is given as 1 and 0, then 2 and 2 for the part taken from
        ' the ten, and 8 as the difference.
        For Each n In {5, 1, 0, 2, 2, 8}
            Answer(f, n, f.Timer1500)
        Next
        Assert.Equal({"5", "1", "0", "2", "2", "8"}, {f.splits1d1.Text, f.tien1d1.Text, f.een1d1.Text, f.splits1d2.Text, f.splits1d3.Text, f.verschil1d1.Text})
        Assert.True(f.btOef.Visible)
        Assert.False(f.btHulp.Visible)
        Assert.False(f.panel1a1.Visible)
        Click(f.btOef)
        ' 14 - 5 is the next problem, and btHulp_Click has a branch for it as well.
        Assert.Equal({"14", "5", "?"}, {f.aftrektal1d1.Text, f.aftrekker1d1.Text, f.splits1d1.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub Series5HintsAtAWrongStepAndFillsTheSteps()
        Dim f = Series(5)
        Assert.Equal({"12 - 5", "12", "?"}, {f.oef.Text, f.aftrektal1b.Text, f.tot10b.Text})
        ' 12 - 5 starts with 2, 0, 0. The wrong 5 that follows raises the raadx hint and one
        ' error.
        For Each n In {2, 0, 0}
            Answer(f, n, f.Timer1500)
        Next
        Click(Knop(f, 5))
        Tick(f.Timer100)
        Assert.True(f.raadx.Visible)
        Assert.Equal("5  is  2  en  ?", f.raadx.Text)
        Assert.Equal("1", f.lbFout.Text)
        ' 3 completes 5 as 2 and 3 and hides the hint. 7 is then given twice, the second time for
        ' verschil2b.
        Answer(f, 3, f.Timer1500)
        Assert.False(f.raadx.Visible)
        Answer(f, 7, f.Timer1500)
        Assert.Equal({"12", "5", "?"}, {f.aftrektal2b.Text, f.aftrekker2b.Text, f.verschil2b.Text})
        Answer(f, 7, f.Timer1500)
        Assert.True(f.btOef.Visible)
        Assert.Equal("6", f.lbGoed.Text)
        Click(f.btOef)
        Assert.Equal("15 - 9", f.oef.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Series6ShowsTheStepsThenTheNextSum()
        Dim f = Series(6)
        Assert.Equal({"13 - ", "?"}, {f.stap1a.Text, f.stap1b.Text})
        Answer(f, 3, f.Timer1000)
        Assert.Equal({"10 - ", "?"}, {f.stap2a.Text, f.stap2b.Text})
        Answer(f, 1, f.Timer1000)
        Assert.Equal("?", f.verschil2c.Text)
        ' Timer100 scores the 9 at once. The Timer1000 tick then loads 11 - 9 and clears stap2a.
        Click(Knop(f, 9))
        Tick(f.Timer100)
        Assert.Equal({"9", "1"}, {f.v1.Text, f.lbGoed.Text})
        Tick(f.Timer1000)
        Assert.Equal("6", f.lbTel6.Text)
        Assert.Equal({"11 - 9  =", "11 - ", "?", ""}, {f.verschil1c.Text, f.stap1a.Text, f.stap1b.Text, f.stap2a.Text})
        f.Close()
    End Sub

    ''' <summary>Series 7 run through its 40 sums (from the list on screen) with this many mistakes and clock ticks.</summary>
    <Theory>
    <InlineData(0, 0, "+", "Alles   juist ! Bravo,", "+")>
    <InlineData(3, 0, "+", "Drie   fouten ! Toch goed gewerkt,", "+")>
    <InlineData(4, 301, "-", "Te veel fouten ! Goed nadenken,", "-")>
    Public Sub Series7EvaluationTempoAndResult(mistakes As Integer, seconds As Integer, mark As String, message As String, pace As String)
        Dim f = Series(7)
        For k = 1 To 40
            ' Each sum comes from an oef label found anywhere under Panel03 and is split on minus
            ' and equals. CInt ignores the spaces around each term.
            Dim terms = f.Panel03.Controls.Find("oef" & k, True)(0).Text.Split({"-"c, "="c})
            Dim right = CInt(terms(0)) - CInt(terms(1))
            If k <= mistakes Then
                ' Answering 2 when the result is 1, and 1 otherwise, always gives a wrong digit.
                ' So each of the first sums up to mistakes adds one error.
                Click(Knop(f, If(right = 1, 2, 1)))
                Tick(f.Timer100)
            End If
            Assert.Equal(CStr(terms(0)).Trim() & " - " & CStr(terms(1)).Trim(), f.verschil1d.Text)
            Answer(f, right, f.Timer1000)
            If k = 1 Then
                ' The clock is ticked only after the first answer. The 301-tick case also has four
                ' mistakes, and it gets a minus pace and a minus mark.
                For i = 1 To seconds
                    Tick(f.tChrono)
                Next
            End If
        Next
        Assert.True(f.evaluatiepanel.Visible)
        Assert.True(f.evaluatiepanel1a.Visible)
        Assert.Equal(message, f.Ev1.Text)
        Assert.Equal({mark, pace}, {f.voldoende.Text, f.tempo.Text})
        ' The clock is off once the evaluation shows.
        Assert.False(f.tChrono.Enabled)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("7-AFTREKKEN TOT 20 MB", CStr(row("proef")))
        Assert.Equal({"40", CStr(mistakes), mark, pace}, {CStr(row("goed")), CStr(row("fout")), CStr(row("voldoende")), CStr(row("tempo"))})
        f.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsTheMathsReport()
        Dim f = Begin()
        Assert.True(StartsOnClick(f.mnRapport, "Rapport-w.exe"))
        f.Close()
    End Sub

    <Fact>
    Public Sub WebsitePanelOpensAndCloses()
        Dim f = Begin()
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.webstek)
        Assert.True(f.webpanel.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub AuthorPanelOpensAndCloses()
        Dim f = Begin()
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub CorrectionSoundOffAndOn()
        Dim f = Begin()
        ' With btAan clicked, aan is hidden and a right first answer leaves the correct sound
        ' unset. After btUit, aan shows again and the next right answer sets it.
        Click(f.btAan)
        Assert.False(f.aan.Visible)
        Click(Knop(f, 1))
        Assert.NotEqual("C:\Cyrono-cd\Geluiden\Media\goed3.wav", f.audio.URL)
        Click(f.btUit)
        Assert.True(f.aan.Visible)
        Answer(f, 5, f.Timer1500)
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\goed3.wav", f.audio.URL)
        f.Close()
    End Sub

    <Fact>
    Public Sub WrongAnswerPlaysNoCorrectSound()
        Dim f = Begin()
        ' 5 is wrong for the tens step of 15, so fout1a shows without a timer tick and the correct
        ' sound is not loaded.
        Click(Knop(f, 5))
        Assert.True(f.fout1a.Visible)
        Assert.NotEqual("C:\Cyrono-cd\Geluiden\Media\goed3.wav", f.audio.URL)
        f.Close()
    End Sub

    ''' <summary>
    ''' The name panel covers btStop until a name is entered, so the installed program first gets its name typed
    ''' with the X keyboard and OK clicked, then btStop is clicked with the X mouse.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        Assert.True(EndsOnClick(Of min_tot_20_mb)("C:\Cyrono-cd\wiskunde\11-Aftrekken-tot-20-mb.exe",
                                                  Function(f) f.tbNaam, Function(f) "type Ann", Function(f) "key Tab", Function(f) "type Peeters",
                                                  Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
