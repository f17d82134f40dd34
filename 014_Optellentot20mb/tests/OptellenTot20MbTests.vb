' Drives the addition-to-20 form through its own controls in xUnit tests. Each test opens the
' form, enters a name to reach series 1, then clicks answer labels and fires the form's timers by
' hand, so the delayed steps run at once and in a fixed order. Begin, Answer and Series4 chain
' these clicks and ticks in the order the form expects. Assertions then read label texts,
' visibility, the audio URL and the result row stored for the series. As in Answer, a click is
' followed by a Timer100 tick to score it and by Timer1500 or Timer1000 to take the next step.
Imports Optellen_tot_20_mb
Imports Xunit

Public Class OptellenTot20MbTests

    ''' <summary>The form with its name entered: series 1 opens, as after a user's OK.</summary>
    Private Shared Function Begin() As plus_tot_20_mb
        ' Both name boxes are filled before btSluit, because the name-entry test shows that a
        ' click with only tbNaam filled keeps the name panel and shows Raad; the Timer100 tick
        ' then brings up series 1.
        Dim f = Open(Of plus_tot_20_mb)()
        f.tbNaam.Text = "Ann"
        f.tbFam.Text = "Peeters"
        Click(f.btSluit)
        Tick(f.Timer100)
        Return f
    End Function

    ''' <summary>The answer button with this number (Klik0 is the 10).</summary>
    Private Shared Function Knop(f As plus_tot_20_mb, n As Integer) As Label
        ' n Mod 10 maps 10 to Klik0 and leaves 1 to 9 unchanged; a value above 10 would wrap, so
        ' 13 would give Klik3.
        Return CType(f.Klik.Controls("Klik" & (n Mod 10)), Label)
    End Function

    ''' <summary>A click on an answer, then the ticks that score it and take the next step.</summary>
    Private Shared Sub Answer(f As plus_tot_20_mb, n As Integer, nextStep As Timer)
        ' nextStep differs by series: series 5 and 6 pass Timer1000, the others Timer1500.
        Click(Knop(f, n))
        Tick(f.Timer100)
        Tick(nextStep)
    End Sub

    ''' <summary>Series 4 at its first step, after a click on btNee.</summary>
    Private Shared Function Series4() As plus_tot_20_mb
        Dim f = Begin()
        Click(f.mn4)
        Tick(f.Timer100)
        ' btNee is clicked after series 4 opens, and Timer100 then Timer1500 are ticked so the
        ' first step is on screen before the tests click.
        Click(f.btNee)
        Tick(f.Timer100)
        Tick(f.Timer1500)
        Return f
    End Function

    Private Shared Function Shown(p As Panel, name As String) As Integer
        ' Counts the visible controls named name1 to name10, so 8 red blocks shown gives 8; all
        ' ten names must exist in the panel, because the string indexer yields Nothing for a
        ' missing key.
        Return Enumerable.Range(1, 10).Count(Function(i) p.Controls(name & i).Visible)
    End Function

    <Fact>
    Public Sub OpensWithTheNamePanel()
        Dim f = Open(Of plus_tot_20_mb)()
        Tick(f.Timer100)
        Assert.True(f.naampanel.Visible)
        Assert.Equal(New Point(0, 0), f.naampanel.Location)
        Assert.False(f.Panel0.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenOpensSeries1()
        ' The first btSluit click has only the first name, so the panel must stay and Raad must
        ' show until btOK hides it.
        Dim f = Open(Of plus_tot_20_mb)()
        f.tbNaam.Text = "Ann"
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        Assert.True(f.Raad.Visible)
        Click(f.btOK)
        Assert.False(f.Raad.Visible)
        f.tbFam.Text = "Peeters"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.True(f.Panel01.Visible)
        Assert.Equal("?", f.lbTerm1.Text)
        Assert.Equal(8, Shown(f.panel1a1, "Rood"))
        f.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsSeries()
        Dim f = Begin()
        ' A wrong 3 first sets lbFout to 1, so the loop can check that every menu item resets it
        ' to 0.
        Click(Knop(f, 3))
        Tick(f.Timer100)
        ' Each tuple holds the menu item, that series' counter label and its first panel; series 1
        ' and 2 share Panel01.
        For Each s In {(f.mn1, f.lbTel1, f.Panel01), (f.mn2, f.lbTel2, f.Panel01), (f.mn3, f.lbTel3, f.Panel1e),
                       (f.mn4, f.lbTel4, f.Panel02), (f.mn5, f.lbTel5, f.Panel3a1), (f.mn6, f.lbTel6, f.Panel3c1)}
            Click(s.Item1)
            Tick(f.Timer100)
            Assert.Equal("1", s.Item2.Text)
            Assert.True(s.Item3.Visible)
            Assert.Equal("0", f.lbFout.Text)
        Next
        Assert.False(f.Panel01.Visible)
        Assert.True(f.tChrono.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub Series1AnswersGetFeedbackCountersAndTheNextQuestion()
        Dim f = Begin()
        ' 3 is wrong for the first question, so raad4 shows and lbFout and lbOp each reach 1 while
        ' lbTel1 stays at 1.
        Click(Knop(f, 3))
        Tick(f.Timer100)
        Assert.True(f.raad4.Visible)
        Assert.Equal({"0", "1", "1"}, {f.lbGoed.Text, f.lbFout.Text, f.lbOp.Text})
        Assert.Equal("1", f.lbTel1.Text)

        ' A right answer shows raad1 until the Timer1500 tick, which fills lbTerm1 with the answer
        ' and asks for the second term.
        Click(Knop(f, 8))
        Tick(f.Timer100)
        Assert.True(f.raad1.Visible)
        Assert.False(f.raad4.Visible)
        Tick(f.Timer1500)
        Assert.False(f.raad1.Visible)
        Assert.Equal("8", f.lbTerm1.Text)
        Assert.True(f.lbTerm2.Visible)
        Assert.Equal("?", f.lbTerm2.Text)

        Answer(f, 5, f.Timer1500)
        Answer(f, 2, f.Timer1500)
        Assert.Equal({"1", "1", "2"}, {f.lbGoed.Text, f.lbTot.Text, f.lbOp.Text})
        Assert.Equal("?", f.lbTiental.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Series1RunsTenSumsToItsEvaluationAndResult()
        Dim f = Begin()
        f.Timer1000.Interval = 3600000 ' only the test's own tick ends the series: a real one left from an earlier sum could end it before btOef is checked
        For oef = 1 To 10
            ' The red and yellow counts give the two terms, e.g. a = 8 and b = 5 answer 8, 5, 2,
            ' 1, 10, 3, 3, 1, 3 in turn; 10 reaches Klik0 through Knop.
            Dim a = Shown(f.panel1a1, "Rood")
            Answer(f, a, f.Timer1500)
            Dim b = Shown(f.Panel1b1, "Geel")
            For Each n In {b, 10 - a, 1, 10, a + b - 10, a + b - 10, 1, a + b - 10}
                Answer(f, n, f.Timer1500)
            Next
            Assert.True(f.btOef.Visible)
            ' btOef opens the next sum for the first nine; after the tenth, the Timer1000 tick
            ' ends the series.
            If oef < 10 Then Click(f.btOef)
        Next
        Tick(f.Timer1000)
        Assert.True(f.evaluatiepanel.Visible)
        Assert.Equal("Alles   juist ! Bravo,", f.lbEv1.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-OPTELLEN TOT 20 MB", CStr(row("proef")))
        ' The names stored in the row are the ones Begin typed.
        Assert.Equal({"40", "0", "+", "Peeters", "Ann"}, {CStr(row("goed")), CStr(row("fout")), CStr(row("voldoende")), CStr(row("achternaam")), CStr(row("voornaam"))})
        f.Close()
    End Sub

    <Fact>
    Public Sub Series2AsksWhetherToSwapTheTerms()
        Dim f = Begin()
        Click(f.mn2)
        Tick(f.Timer100)
        Answer(f, 4, f.Timer1500)
        Answer(f, 8, f.Timer1500)
        Assert.True(f.btJa.Visible)
        ' btNee is refused with a hint, and lbTel2 stays at 3 until btJa is clicked.
        Click(f.btNee)
        Assert.Equal("Klik op de JA-knop.", f.raad0b.Text)
        Assert.Equal("3", f.lbTel2.Text)
        Click(f.btJa)
        Tick(f.Timer100)
        Tick(f.Timer1500)
        ' After btJa and both ticks the terms are swapped, 4 and 8 becoming 8 and 4.
        Assert.Equal({"8", "4"}, {f.lbTerm1.Text, f.lbTerm2.Text})
        Assert.False(f.btJa.Visible)
        Assert.Equal("?", f.lbTot10.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Series3OffersHelpAfterAMistake()
        Dim f = Begin()
        Click(f.mn3)
        Tick(f.Timer100)
        Assert.False(f.btHulp.Visible)
        ' btHulp stays hidden until a wrong answer, here 9.
        Click(Knop(f, 9))
        Tick(f.Timer100)
        Assert.True(f.btHulp.Visible)
        Click(f.btHulp)
        ' Help colours Rood9 and shows 7 yellow blocks.
        Assert.Equal(Color.SandyBrown, f.Rood9.BackColor)
        Assert.Equal(7, Shown(f.Panel1b1, "Geel"))
        For Each n In {2, 1, 10, 5, 5, 1, 5}
            Answer(f, n, f.Timer1500)
        Next
        Assert.Equal({"1", "0", "1", "5"}, {f.Tiental.Text, f.Eenh0.Text, f.SomT.Text, f.SomE.Text})
        Assert.True(f.btOef.Visible)
        Assert.False(f.btHulp.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub Series4HintsAtAWrongFirstStep()
        Dim f = Series4()
        ' A wrong 9 at the first step shows the hint and counts one mistake.
        Click(Knop(f, 9))
        Tick(f.Timer100)
        Assert.Equal("Ik doe bij tot 10 !", f.lbRaad5.Text)
        Assert.Equal("1", f.lbFout.Text)
        For Each n In {3, 10, 10, 2, 1, 2, 1, 2}
            Answer(f, n, f.Timer1500)
        Next
        Assert.Equal({"7", "5", "1", "2"}, {f.lTermA.Text, f.lTermB.Text, f.lSomT2.Text, f.lSomE2.Text})
        Assert.Equal("6", f.lbGoed.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Series4Key2ShowsItsHintAtAWrongFirstStep()
        Dim f = Series4()
        ' No Timer100 tick follows, so key 2 must show the hint on the click itself.
        Click(Knop(f, 2))
        Assert.True(f.lbRaad5.Visible)
        Assert.Equal("Ik doe bij tot 10 !", f.lbRaad5.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Series5ShowsTheStepsThenTheNextSum()
        Dim f = Begin()
        Click(f.mn5)
        Tick(f.Timer100)
        Answer(f, 4, f.Timer1000)
        Assert.Equal({"4", "10 +", "?"}, {f.lbStap2.Text, f.lbStap3.Text, f.lbStap4.Text})
        Answer(f, 4, f.Timer1000)
        Answer(f, 1, f.Timer1000)
        Assert.Equal("1", f.T1.Text)
        Click(Knop(f, 4))
        Tick(f.Timer100)
        Assert.Equal({"1", "4", "4"}, {f.lbSom2.Text, f.lbSom3.Text, f.E1.Text})
        Tick(f.Timer1000)
        Assert.Equal("9 + 4 =", f.lbSom1.Text)
        Assert.Equal("1", f.lbGoed.Text)
        ' lbTel5 and goed3c are set by hand to reach a later state without playing to it; after
        ' the tick and a wrong 7 the counter reads 71 and lbFout 1.
        f.lbTel5.Text = "70"
        f.goed3c.Visible = True
        Tick(f.Timer1000)
        Assert.Equal("4 + 8 =", f.lbSom1.Text)
        Click(Knop(f, 7))
        Tick(f.Timer100)
        Assert.Equal({"71", "1"}, {f.lbTel5.Text, f.lbFout.Text})
        f.Close()
    End Sub

    ''' <summary>Series 6 run through its 40 sums (from the list on screen) with this many mistakes.</summary>
    <Theory>
    <InlineData(0, "+", "Alles    juist ! Bravo,")>
    <InlineData(3, "+", "Drie   fouten ! Toch goed gewerkt,")>
    <InlineData(4, "-", "Te veel fouten ! Goed nadenken,")>
    Public Sub Series6EvaluationAndResult(mistakes As Integer, mark As String, message As String)
        Dim f = Begin()
        Click(f.mn6)
        Tick(f.Timer100)
        For k = 1 To 40
            ' Each Oef label has the form first+second=, and the answer is their sum less 10, so
            ' 9+4= gives 3.
            Dim terms = f.Panel03.Controls("Oef" & k).Text.Split({"+"c, "="c})
            Dim right = CInt(terms(0)) + CInt(terms(1)) - 10
            If k <= mistakes Then
                ' The wrong key is 2 when the right answer is 1 and 1 otherwise, so it never
                ' equals the answer; the right answer follows, so lbGoed still ends at 40.
                Click(Knop(f, If(right = 1, 2, 1)))
                Tick(f.Timer100)
            End If
            Answer(f, right, f.Timer1000)
        Next
        Assert.True(f.evaluatiepanel.Visible)
        Assert.Equal(message, f.Ev1.Text)
        Assert.Equal(mark, f.voldoende.Text)
        Assert.False(f.tChrono.Enabled)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("6-OPTELLEN TOT 20 MB", CStr(row("proef")))
        ' The tempo column is "+" for all three mistake counts.
        Assert.Equal({"40", CStr(mistakes), mark, "+"}, {CStr(row("goed")), CStr(row("fout")), CStr(row("voldoende")), CStr(row("tempo"))})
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
        ' The webpanel's stop button hides it, and the webstek control shows it again.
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
        ' With btAan clicked and aan hidden, a wrong answer must not set fout2.
        Click(f.btAan)
        Assert.False(f.aan.Visible)
        Click(Knop(f, 3))
        Tick(f.Timer100)
        Assert.NotEqual("C:\Cyrono-cd\Geluiden\Media\fout2.wav", f.audio.URL)
        Click(f.btUit)
        Assert.True(f.aan.Visible)
        ' With the sound back on, every wrong key leaves goed2 unset on the click and sets fout2
        ' only after the Timer100 tick.
        For Each n In {1, 2, 3, 4, 5, 6, 7, 9, 10}
            Click(Knop(f, n))
            Assert.NotEqual("C:\Cyrono-cd\Geluiden\Media\goed2.wav", f.audio.URL)
            Tick(f.Timer100)
            Assert.Equal("C:\Cyrono-cd\Geluiden\Media\fout2.wav", f.audio.URL)
        Next
        ' The right key 8 sets goed2 on the click itself, before any tick.
        Click(Knop(f, 8))
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\goed2.wav", f.audio.URL)
        f.Close()
    End Sub

    ''' <summary>
    ''' The name panel covers btStop until a name is entered, so (unlike EndsOnClick) the installed program first
    ''' gets its name typed with the X keyboard and OK clicked, then btStop is clicked with the X mouse. Mono gives
    ''' the form's window no process id, so it is found by its title.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        ' The steps run in the order given: first name, family name, btSluit, and only then
        ' btStop.
        Assert.True(EndsOnClick(Of plus_tot_20_mb)("C:\Cyrono-cd\wiskunde\10-Optellen-tot-20-mb.exe",
                                                   Function(f) f.tbNaam, Function(f) "type Ann", Function(f) "key Tab", Function(f) "type Peeters",
                                                   Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
