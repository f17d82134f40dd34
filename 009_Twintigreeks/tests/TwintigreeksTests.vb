' Drives the Twintigreeks form through its nine menu series by clicking tiles, typing into boxes
' and ticking its timers by hand, then checks counters, panels and the newest saved result row.
' Each answer follows one pattern: an action, then a Timer100 tick, after which the asserts see
' the answer applied, then a Timer1500 tick before the next answer. Tegels plays rounds of tile
' clicks split by "|". Vakjes fills text boxes over four rounds with answers from a callback.
' AssertResult reads the last row of wiskundepunten.sdf and expects the name Tim Peeters.
Imports Xunit

Public Class TwintigreeksTests

    ''' <summary>
    ''' The series' first counter value and panels are only checked after this Timer100 tick, so
    ''' callers assert after Kies returns, not between its two steps.
    ''' </summary>
    Private Sub Kies(form As Global.Twintigreeks.twintigreeks, menu As ToolStripMenuItem)
        Click(menu)
        Tick(form.Timer100)
    End Sub

    ''' <summary>
    ''' Searches nested containers too, because of the True argument, and takes the first match; a
    ''' name that matches nothing throws IndexOutOfRangeException rather than returning Nothing.
    ''' </summary>
    Private Function Zoek(form As Global.Twintigreeks.twintigreeks, naam As String) As Control
        Return form.Controls.Find(naam, True)(0)
    End Function

    ' Clicks, word by word, the tile that shows the word; "|" ends a round and clicks the next round's button.
    Private Sub Tegels(form As Global.Twintigreeks.twintigreeks, rondes As String)
        ' Tiles are listed in order one to twenty; the eleventh is named lb011, so the array must
        ' use that name as it stands.
        Dim tegel() As Label = {form.lb1, form.lb2, form.lb3, form.lb4, form.lb5, form.lb6, form.lb7, form.lb8, form.lb9, form.lb10,
                                form.lb011, form.lb12, form.lb13, form.lb14, form.lb15, form.lb16, form.lb17, form.lb18, form.lb19, form.lb20}
        Dim ronde = rondes.Split("|"c)
        For r As Integer = 0 To ronde.Length - 1
            ' Tiles are found by the text they show, so First throws InvalidOperationException
            ' when no tile shows a word. "---" can appear several times in a round because a
            ' correctly clicked tile is emptied (lb7 in
            ' WrongTileCountsAMistakeRightTileFillsTheSlot), so the next search finds another one.
            For Each woord In ronde(r).Split(" "c)
                Click(tegel.First(Function(t) t.Text = woord))
                Tick(form.Timer100)
                ' The Timer1500 tick hides the feedback of the last answer before the next word,
                ' as raad1 disappears after it in the wrong-tile test.
                Tick(form.Timer1500)
            Next
            ' Between rounds btOef1a must be visible and is clicked; after the last round nothing
            ' is clicked, so the evaluation stays on screen for the caller.
            If r < ronde.Length - 1 Then
                Assert.True(form.btOef1a.Visible)
                Click(form.btOef1a)
            End If
        Next
    End Sub

    ' Types the answer into the box of the row that waits for one (shown, not yet answered), round after round.
    Private Sub Vakjes(form As Global.Twintigreeks.twintigreeks, rij As String, volgende As Button, antwoord As Func(Of TextBox, Integer, String))
        ' Four rounds of boxes named tb<i><rij> with i from 1 to 10; the round number r is handed
        ' to the callback so it can pick that round's answer.
        For r As Integer = 0 To 3
            For i As Integer = 1 To 10
                Dim vak = CType(Zoek(form, "tb" & i & rij), TextBox)
                ' LemonChiffon marks a box already answered, and hidden boxes are skipped too.
                ' Visibility is checked at the moment each index is reached, so a higher box
                ' revealed by answering a lower one is filled in the same pass.
                If vak.Visible And vak.BackColor <> Color.LemonChiffon Then
                    vak.Text = antwoord(vak, r)
                    Tick(form.Timer100)
                    Tick(form.Timer1500)
                End If
            Next
            ' No click after the fourth round, so the end of the series is left for the caller's
            ' checks.
            If r < 3 Then Click(volgende)
        Next
    End Sub

    Private Sub AssertResult(proef As String, goed As Long, fout As Long, voldoende As String)
        ' Only the newest row is read, so each call checks the series just finished; proef is
        ' matched as a prefix of the stored text.
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith(proef, CStr(row("proef")))
        Assert.Equal(goed, CLng(row("goed")))
        Assert.Equal(fout, CLng(row("fout")))
        Assert.Equal(voldoende, row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSeriesOne()
        ' Open instead of Begin, so the name panel is still on screen.
        Dim form = Open(Of Global.Twintigreeks.twintigreeks)()
        form.tbNaam.Text = "Tim"
        ' With only a first name, btSluit shows Raad and keeps the name panel, which btOK then
        ' dismisses.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        ' With both names filled in, one Timer100 tick closes the panel and series 1 starts:
        ' counter 1, lb1 showing 2, and raad0 greeting Tim.
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("2", form.lb1.Text)
        Assert.Equal("", form.lb1a.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSeriesWithClearedScores()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        ' One wrong click first makes lbFout 1, so each menu choice can be seen to reset it to 0.
        Click(form.lb2)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8, form.mn9}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8, form.lbTel9}
        For i As Integer = 0 To 8
            Kies(form, menu(i))
            Assert.Equal("1", teller(i).Text)
            Assert.Equal("0", form.lbFout.Text)
            ' Index 6 is mn7 and index 7 is mn8: those series use Panel2a and Panel3a, every other
            ' one Panel1a.
            Assert.Equal(i <> 6 And i <> 7, form.Panel1a.Visible)
            Assert.Equal(i = 6, form.Panel2a.Visible)
            Assert.Equal(i = 7, form.Panel3a.Visible)
        Next
        ' After the loop the form is on series 9, whose first number on lab1 is 13.
        Assert.True(form.Panel1h.Visible)
        Assert.Equal("13", form.lab1.Text)
        ' Series 3 shows the number to find on lbgetal, starting at 5; series 4 puts "<" on lb16
        ' and leaves lb1 empty.
        Kies(form, form.mn3)
        Assert.True(form.lbgetal.Visible)
        Assert.Equal("5", form.lbgetal.Text)
        Kies(form, form.mn4)
        Assert.Equal("<", form.lb16.Text)
        Assert.Equal("", form.lb1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongTileCountsAMistakeRightTileFillsTheSlot()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        ' lb5 is wrong for the first slot: lbFout counts it, raad3 shows and lbTel1 stays 1. lb7
        ' is right, so its text moves to lb1a, lb7 empties, and lbTel1 becomes 2.
        Click(form.lb5)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Click(form.lb7)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("1", form.lb1a.Text)
        Assert.Equal("", form.lb7.Text)
        Assert.False(form.raad3.Visible)
        Assert.True(form.raad1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        ' Timer1500 hides raad1; the next right tile, lb1, fills lb2a with 2 and shows raad2.
        Tick(form.Timer1500)
        Assert.False(form.raad1.Visible)
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.Equal("3", form.lbTel1.Text)
        Assert.Equal("2", form.lb2a.Text)
        Assert.True(form.raad2.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesOneAndTwoPlayTheirRoundsToTheEvaluationAndResult()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        ' Five rounds of 20+20+20+10+10 = 80 words with no mistake, which gives goed 80, fout 0
        ' and "+".
        Tegels(form, "1 2 3 4 5 6 7 8 9 10 11 12 13 14 15 16 17 18 19 20" &
                     "|1 --- 3 --- 5 --- 7 --- 9 10 11 --- 13 --- 15 16 17 --- 19 20" &
                     "|--- 2 --- 4 --- --- --- 8 --- --- --- 12 --- 14 --- --- --- 18 --- 20" &
                     "|2 4 6 8 10 12 14 16 18 20|1 3 6 8 10 12 14 16 17 19")
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        AssertResult("1-TWINTIGREEKS", 80, 0, "+")
        ' Choosing series 2 hides the evaluation panel; its rounds count down, again 80 words.
        Kies(form, form.mn2)
        Assert.False(form.evaluatiepanel.Visible)
        Tegels(form, "20 19 18 17 16 15 14 13 12 11 10 9 8 7 6 5 4 3 2 1" &
                     "|20 19 --- 17 16 15 --- 13 --- 11 10 9 --- 7 --- 5 --- 3 --- 1" &
                     "|20 --- 18 --- --- --- 14 --- 12 --- --- --- 8 --- --- --- 4 --- 2 ---" &
                     "|20 18 16 14 12 10 8 6 4 2|19 17 16 14 12 10 8 6 3 1")
        Assert.True(form.evaluatiepanel.Visible)
        AssertResult("2-TWINTIGREEKS", 80, 0, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesFourToSixOrderWithTheSymbols()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        Kies(form, form.mn4)
        ' Each round is nine words, five numbers and four symbols, so three rounds give 27 and
        ' series 6, with four rounds, gives 36.
        Tegels(form, "13 < 15 < 16 < 18 < 20|11 < 13 < 14 < 16 < 18|13 < 15 < 16 < 18 < 20")
        AssertResult("4-TWINTIGREEKS", 27, 0, "+")
        Kies(form, form.mn5)
        Tegels(form, "20 > 18 > 16 > 15 > 13|18 > 16 > 14 > 13 > 11|20 > 18 > 16 > 15 > 13")
        AssertResult("5-TWINTIGREEKS", 27, 0, "+")
        Kies(form, form.mn6)
        Tegels(form, "13 < 15 < 16 < 18 < 20|20 > 18 > 16 > 15 > 13|18 > 17 > 15 > 14 > 12|12 < 14 < 15 < 17 < 18")
        Assert.True(form.picBlij.Visible)
        AssertResult("6-TWINTIGREEKS", 36, 0, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        ' The same rounds with three and then four wrong clicks on lb1 first. goed stays 27 and
        ' the pass mark flips between them: picFier and "+" at 3, picSip and "-" at 4.
        For Each fouten In {3, 4}
            Kies(form, form.mn4)
            For i As Integer = 1 To fouten
                Click(form.lb1)
                Tick(form.Timer100)
            Next
            Tegels(form, "13 < 15 < 16 < 18 < 20|11 < 13 < 14 < 16 < 18|13 < 15 < 16 < 18 < 20")
            Assert.Equal(fouten = 3, form.picFier.Visible)
            Assert.Equal(fouten = 4, form.picSip.Visible)
            AssertResult("4-TWINTIGREEKS", 27, fouten, If(fouten = 3, "+", "-"))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesThreeFindsEachNumberOnTheTwintigveld()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        Kies(form, form.mn3)
        ' lb1a is clicked while lbgetal shows 5, so it counts as the one mistake.
        Click(form.lb1a)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        For i As Integer = 1 To 40
            ' Each answer is the tile named lb<number>a for the number shown. Forty answers take
            ' lbTel3 from 1 to 41, giving 40 right and the earlier 1 wrong.
            Click(Zoek(form, "lb" & form.lbgetal.Text & "a"))
            Tick(form.Timer100)
            Tick(form.Timer1500)
        Next
        Assert.Equal("41", form.lbTel3.Text)
        Assert.True(form.evaluatiepanel.Visible)
        AssertResult("3-TWINTIGREEKS", 40, 1, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesSevenFillsTheNumbersBeforeAfterAndBetween()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        Kies(form, form.mn7)
        ' The box that waits for an answer is LightYellow.
        Assert.Equal(Color.LightYellow, form.tb1.BackColor)
        form.Timer80.Enabled = False
        form.Timer80.Interval = 3600000 ' only the test's own tick: a real one after 80 ms would switch it off before it is checked
        ' Clicking tb1x must enable Timer80.
        Click(form.tb1x)
        Assert.True(form.Timer80.Enabled)
        ' 15 is wrong for tb1: getal then shows 16 and lbFout becomes 1.
        form.tb1.Text = "15"
        Tick(form.Timer100)
        Assert.Equal("16", form.getal.Text)
        Assert.Equal("1", form.lbFout.Text)
        ' Thirty answers, one for each box tb1 to tb30 in order.
        Dim antwoord = "16 18 18 15 17 16 17 19 20 20 18 13 14 16 17 17 19 14 15 17 15 16 17 16 18 19 12 13 15 16".Split(" "c)
        For i As Integer = 1 To 30
            Dim vak = Zoek(form, "tb" & i)
            vak.Text = antwoord(i - 1).Substring(1)  ' the units first are no wrong answer yet
            Assert.Equal(antwoord(i - 1).Substring(1), vak.Text)
            ' The full number is entered next; after both ticks the following box must be
            ' LightYellow, which shows the form moved on.
            vak.Text = antwoord(i - 1)
            Tick(form.Timer100)
            Tick(form.Timer1500)
            If i < 30 Then Assert.Equal(Color.LightYellow, Zoek(form, "tb" & (i + 1)).BackColor)
        Next
        Assert.True(form.evaluatiepanel.Visible)
        AssertResult("7-TWINTIGREEKS", 30, 1, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesEightFillsTheBoxesOverTheirMarksOnTheNumberLine()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        Kies(form, form.mn8)
        ' forwards, backwards, backwards, forwards
        Dim getallen = {"12 14 16 18 11 13 15 17 19", "19 17 15 13 11 18 16 14 12 10", "19 16 13 20 15", "12 14 18 13 16 19"}
        ' stap walks through the current round's list and wraps to 0 after its last entry, so the
        ' callback relies on the form asking the numbers in list order.
        Dim stap As Integer = 0
        Vakjes(form, "a", form.btOef,
               Function(vak, r)
                   Dim getal = CInt(getallen(r).Split(" "c)(stap))
                   stap = If(stap = getallen(r).Split(" "c).Length - 1, 0, stap + 1)
                   ' The mark is v(getal-10) on forward rounds and v(21-getal) on backward ones;
                   ' boxes 1 to 5 use the a marks, later boxes the b marks. Example: 16 in tb3a in
                   ' round 0 gives v6a, and 19 in tb7a in round 1 gives v2b.
                   Dim streep = Zoek(form, "v" & If(r = 0 Or r = 3, getal - 10, 21 - getal) & If(CInt(vak.Name.Substring(2, vak.Name.Length - 3)) <= 5, "a", "b"))
                   ' The box's centre must lie within one pixel of its mark's centre, both
                   ' computed with integer halves.
                   Assert.InRange(vak.Left + vak.Width \ 2 - streep.Left - streep.Width \ 2, -1, 1)
                   Assert.Equal(r = 0 Or r = 3, form.v0.Visible)
                   Assert.Equal(r = 1 Or r = 2, form.v0c.Visible)
                   Return CStr(getal)
               End Function)
        ' The four lists hold 9+10+5+6 = 30 numbers, which matches goed 30 in the result; lbTel8
        ' still ends at 100.
        Assert.Equal("100", form.lbTel8.Text)
        Assert.True(form.evaluatiepanel.Visible)
        AssertResult("8-TWINTIGREEKS", 30, 0, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesNineAsksTensThenUnitsOfTheNumbers()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        Kies(form, form.mn9)
        ' 3 is wrong for the first box: lbFout becomes 1, and tiental and eenheid together read
        ' 13.
        form.tb1b.Text = "3"
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("13", form.tiental.Text & form.eenheid.Text)
        ' Even rounds ask the tens and odd rounds the units of the number on the lab label with
        ' the box's index. Example: lab4 showing 17 is answered 1 in round 0 and 7 in round 1.
        Vakjes(form, "b", form.btOef1a,
               Function(vak, r)
                   Dim getal = CInt(Zoek(form, "lab" & vak.Name.Substring(2, vak.Name.Length - 3)).Text)
                   Assert.Equal(If(r Mod 2 = 0, "Hoeveel tientallen ?", "Hoeveel eenheden ?"), form.Titel.Text)
                   Return CStr(If(r Mod 2 = 0, getal \ 10, getal Mod 10))
               End Function)
        Assert.Equal("100", form.lbTel9.Text)
        AssertResult("9-TWINTIGREEKS -- Bij een gegeven getal", 40, 1, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub HelpShowsAndHidesTheSeriesDownward()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        ' bthulp is hidden in series 1 and shown in series 2; each click toggles hulp.
        Assert.False(form.bthulp.Visible)
        Kies(form, form.mn2)
        Assert.True(form.bthulp.Visible)
        Click(form.bthulp)
        Assert.True(form.hulp.Visible)
        Click(form.bthulp)
        Assert.False(form.hulp.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        ' btAan switches sound off, showing uit and btUit, and a wrong answer then leaves the
        ' player's URL empty; after btUit a wrong answer sets fout1.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.lb2)
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.lb2)
        Tick(form.Timer100)
        Assert.EndsWith("fout1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Global.Twintigreeks.twintigreeks)()
        ' webstek and mnWebstek both open webpanel, which btCyronoStop closes; mnAuteur's panel
        ' closes with btSluiten.
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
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
        ' The steps run in order: type Tim into tbNaam, Tab, type Peeters, close the name panel
        ' with btSluit, then click btStop.
        Assert.True(EndsOnClick(Of Global.Twintigreeks.twintigreeks)("C:\Cyrono-cd\wiskunde\06-Twintigreeks.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                                 Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
