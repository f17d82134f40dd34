' xUnit tests drive the form in-process: the helpers Click and Tick fire a control's click or a
' timer's tick directly, so each test chooses the exact order of timer steps. Started opens the
' form, fills in both name boxes, confirms them and ticks once so that exercise 1 is open. Answer
' runs the click-and-tick sequence that scores one right answer and brings the next sum. The tests
' check counters, scores, visible panels, evaluation texts and the last row that LastResult reads
' back from the results database. The last two tests run the built program and send it typed keys
' and mouse clicks.
Imports Aftrekken_tot_20_mb_zb
Imports Xunit

Public Class Aftrekkentot20mbzbTests

    ''' <summary>Opens the form and enters the name; exercise 1 then opens on the next Timer100 tick.</summary>
    Private Shared Function Started() As min_tot_20_mb_zb
        Dim f = Open(Of min_tot_20_mb_zb)()
        ' Both boxes are filled because the name check refuses the name when either box is empty,
        ' as the first test shows.
        f.tbNaam.Text = "Anna" : f.tbFam.Text = "Peeters"
        Click(f.btSluit)
        ' After this one tick, exercise 1 is on its first sum, with lbTel1 at "1".
        Tick(f.Timer100)
        Return f
    End Function

    ''' <summary>One click on a tile, then the ticks that score it, end the step and bring the next sum.</summary>
    Private Shared Sub Answer(f As min_tot_20_mb_zb, tile As Label, stepTimer As Timer)
        ' The order matters. Timer100 scores the goedx signal and enables the step timer. The step
        ' timer hides the goed label and enables Timer1200. Timer1200 then brings the next sum. A
        ' wrong answer needs only the click and one Timer100 tick.
        Click(tile)
        Tick(f.Timer100)
        Tick(stepTimer)
        Tick(f.Timer1200)
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenOpensExercise1()
        Using f = Open(Of min_tot_20_mb_zb)()
            ' With only the family name filled in, the refusal message and btOK appear; btOK hides
            ' them again.
            f.tbFam.Text = "Peeters"
            Click(f.btSluit)
            Assert.True(f.Raad.Visible And f.btOK.Visible And f.naampanel.Visible)
            Click(f.btOK)
            Assert.False(f.Raad.Visible Or f.btOK.Visible)
            ' The opposite case, with only the first name filled in, is refused the same way.
            f.tbNaam.Text = "Anna" : f.tbFam.Text = ""
            Click(f.btSluit)
            Assert.True(f.Raad.Visible And f.naampanel.Visible)
            Click(f.btOK)
            f.tbFam.Text = "Peeters"
            Click(f.btSluit)
            Tick(f.Timer100)
            Assert.False(f.naampanel.Visible)
            ' The evaluation label lbEv2 receives the first name followed by " !".
            Assert.Equal("Anna !", f.lbEv2.Text)
            Assert.True(f.Panel1.Visible)
            Assert.Equal("1", f.lbTel1.Text)
            Assert.Equal("20 - ?   =   10", f.lb1a.Text)
        End Using
    End Sub

    ''' <summary>Each menu item opens its set; the tile that answers its first sum moves the counter on.</summary>
    <Theory>
    <InlineData(1, "20 - ?   =   10", 10, "10", "2")>
    <InlineData(2, "16 - 4", 11, "16 - 12", "2")>
    <InlineData(3, "12 - 4", 3, "-2   -2", "2")>
    <InlineData(4, "15 - 3", 0, "", "1")>
    <InlineData(5, "15 - 3   =   ?", 12, "12", "2")>
    <InlineData(6, "15 - 3", 2, "3 + 12", "1-")>
    Public Sub EachMenuItemOpensItsSet(n As Integer, firstSum As String, tile As Integer, tileText As String, counterAfter As String)
        Using f = Started()
            Dim menus = {f.mn1, f.mn2, f.mn3, f.mn4, f.mn5, f.mn6}
            Dim counters = {f.lbTel1, f.lbTel2, f.lbTel3, f.lbTel4, f.lbTel5, f.lbTel6}
            Click(menus(n - 1))
            Tick(f.Timer100)
            For i As Integer = 0 To 5
                ' Only the chosen exercise's counter reads "1"; all the others stay at "0".
                Assert.Equal(If(i = n - 1, "1", "0"), counters(i).Text)
            Next
            Assert.Equal(n = 4, f.Panel2.Visible)
            Assert.Equal(n <> 4, f.Panel1.Visible)
            Assert.Equal("0", f.lbGoed.Text)
            If n = 4 Then
                Assert.Equal(firstSum, f.oef1.Text)
                Assert.Equal({"15", "3", "19", "13", "14", "6"}, {f.tb2a1.Text, f.tb2a2.Text, f.tb3b1.Text, f.tb3b2.Text, f.tb3c1.Text, f.tb3c2.Text})
                Assert.Equal(Color.LightYellow, f.tb3c3.BackColor)
                ' In exercise 4, typing the right "5" into tb1a1 moves the counter to "2" without
                ' any tick, so the tile and tileText values are unused for that case.
                f.tb1a1.Text = "5"
            Else
                Assert.Equal(firstSum, f.lb1a.Text)
                ' The tile is looked up by name on Panel1; for example, tile 10 becomes the key
                ' "lb10".
                Dim t = CType(f.Panel1.Controls("lb" & tile), Label)
                Assert.Equal(tileText, t.Text)
                Click(t)
            End If
            ' The counter moves on the click itself, before any tick. In exercise 6 the first of
            ' the two plus sums only moves it to "1-".
            Assert.Equal(If(n = 4, "2", counterAfter), counters(n - 1).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnswersGiveFeedbackAndCountAndBringTheNextSum()
        Using f = Started()
            ' lb11 is wrong for 20 - ? = 10. fout1 appears at once on the click, but the scores
            ' change only on the next tick.
            Click(f.lb11)
            Assert.True(f.fout1.Visible)
            Tick(f.Timer100)
            Assert.True(f.raad4.Visible)
            Assert.Equal("1", f.lbTel1.Text)
            ' After one wrong try, tot is still 0 while op is 1. After the right answer the scores
            ' read goed 1, fout 1, tot 1, op 2.
            Assert.Equal({"0", "1", "0", "1"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
            Click(f.lb10)
            Assert.True(f.goed1.Visible)
            Tick(f.Timer100)
            Assert.False(f.raad4.Visible Or f.fout1.Visible)
            Assert.True(f.raad1.Visible And f.Timer2400.Enabled)
            Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
            Tick(f.Timer2400)
            Assert.False(f.goed1.Visible Or f.raad1.Visible)
            Assert.True(f.Timer1200.Enabled)
            Tick(f.Timer1200)
            Assert.Equal("2", f.lbTel1.Text)
            ' The second sum appears in the next answer row, lb2a, while lb1a keeps the first.
            Assert.Equal("17 - ?   =   10", f.lb2a.Text)
        End Using
    End Sub

    ''' <summary>Exercise 1 to its end with 2 or 3 mistakes: from 3 mistakes the result is insufficient.</summary>
    <Theory>
    <InlineData(2, "+", "Twee fouten ! Toch goed gewerkt,")>
    <InlineData(3, "-", "Te veel fouten ! Goed nadenken,")>
    Public Sub Exercise1EndsWithTheEvaluationAndAResultRow(mistakes As Integer, enough As String, verdict As String)
        Using f = Started()
            ' All the mistakes are made on the first sum, which stays open until it is answered
            ' right.
            For i As Integer = 1 To mistakes
                Click(f.lb11)
                Tick(f.Timer100)
            Next
            ' There are twenty tiles, one per sum. After the counter passes "11-", the rows start
            ' again at lb1a with the second ten sums.
            Dim tiles = {f.lb10, f.lb7, f.lb3, f.lb9, f.lb2, f.lb8, f.lb8, f.lb1, f.lb10, f.lb1,
                         f.lb2, f.lb4, f.lb4, f.lb6, f.lb9, f.lb5, f.lb3, f.lb5, f.lb6, f.lb7}
            For Each tile In tiles
                Answer(f, tile, f.Timer2400)
                If f.lbTel1.Text = "11-" Then Assert.Equal("12 - 10   =   ?", f.lb1a.Text)
            Next
            Assert.Equal("22", f.lbTel1.Text)
            Assert.True(f.evaluatiepanel.Visible)
            ' picSip is expected only when the result is insufficient.
            Assert.Equal(enough = "-", f.picSip.Visible)
            Assert.Equal(verdict, f.lbEv1.Text)
            ' The row saved for this run records 20 right, the number of mistakes, and "+" or "-"
            ' for whether the result is sufficient.
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith("1-AFTREKKEN TOT 20 MB-ZB", CStr(row("proef")))
            Assert.Equal({"20", CStr(mistakes), enough, "Anna", "Peeters"},
                         {CStr(row("goed")), CStr(row("fout")), CStr(row("voldoende")), CStr(row("voornaam")), CStr(row("achternaam"))})
        End Using
    End Sub

    ''' <summary>Exercise 4: typed answers are checked box by box through five sums of three rows to the evaluation.</summary>
    <Fact>
    Public Sub Exercise4ChecksTypedAnswersToTheEnd()
        ' There are 90 entries: five rounds of the 18 fill-in boxes, each round covering three
        ' sums.
        Dim answers = {"5", "3", "2", "12", "19", "10", "9", "9", "3", "6", "6", "14", "4", "10", "10", "2", "8", "8",
                       "9", "7", "2", "12", "17", "10", "7", "7", "4", "3", "3", "11", "1", "10", "10", "3", "7", "7",
                       "10", "4", "6", "16", "16", "10", "6", "6", "2", "4", "4", "16", "6", "10", "10", "3", "7", "7",
                       "8", "5", "3", "13", "15", "10", "5", "5", "1", "4", "4", "12", "2", "10", "10", "5", "5", "5",
                       "10", "3", "7", "17", "20", "10", "10", "10", "6", "4", "4", "13", "3", "10", "10", "2", "8", "8"}
        Using f = Started()
            Click(f.mn4)
            Tick(f.Timer100)
            Dim boxes = {f.tb1a1, f.tb1a2, f.tb1a3, f.tb2a3, f.tb1b1, f.tb1b2, f.tb1b3, f.tb2b1, f.tb2b2, f.tb2b3, f.tb3b3,
                         f.tb1c1, f.tb1c2, f.tb1c3, f.tb2c1, f.tb2c2, f.tb2c3, f.tb3c3}
            ' A wrong "4" is wiped at once, vb shows the expected "5" and the box turns
            ' LightSkyBlue. The mistake is counted on the next Timer100 tick.
            f.tb1a1.Text = "4"
            Assert.Equal("", f.tb1a1.Text)
            Assert.Equal("5", f.vb.Text)
            Assert.Equal(Color.LightSkyBlue, f.tb1a1.BackColor)
            Tick(f.Timer100)
            Assert.Equal("1", f.lbFout.Text)
            For i As Integer = 0 To answers.Length - 1
                ' Using i Mod 18 reuses the same 18 boxes in each round. Every right entry turns
                ' its box LemonChiffon, and the Timer100 tick then enables Timer1200.
                boxes(i Mod 18).Text = answers(i)
                Assert.Equal(Color.LemonChiffon, boxes(i Mod 18).BackColor)
                Tick(f.Timer100)
                Assert.True(f.Timer1200.Enabled)
                Tick(f.Timer1200)
                If f.lbTel4.Text = "21" Then Assert.Equal({"19 - 7", "", "19"}, {f.oef1.Text, f.tb1a1.Text, f.tb2a1.Text})
            Next
            ' Exercise 4 ends with its counter at "101", not at the "22" used by the other
            ' exercises.
            Assert.Equal("101", f.lbTel4.Text)
            Assert.True(f.evaluatiepanel.Visible And f.picBlij.Visible)
            ' A single mistake gives the happy picture and the one-mistake text.
            Assert.Equal("Maar één fout ! Flink zo,", f.lbEv1.Text)
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith("4-AFTREKKEN TOT 20 MB-ZB", CStr(row("proef")))
            Assert.Equal({"90", "1", "+"}, {CStr(row("goed")), CStr(row("fout")), CStr(row("voldoende"))})
        End Using
    End Sub

    ''' <summary>Exercise 6 wants both plus sums of each minus sum; a tile already taken counts as wrong, and three mistakes still pass.</summary>
    <Fact>
    Public Sub Exercise6TakesTwoPlusSumsPerSumToTheEnd()
        Using f = Started()
            Click(f.mn6)
            Tick(f.Timer100)
            ' lb2 holds "3 + 12". Once it is taken, its text is emptied, so clicking it again
            ' counts as a mistake.
            Answer(f, f.lb2, f.Timer4000)
            Assert.Equal("1-", f.lbTel6.Text)
            Assert.Equal("", f.lb2.Text)
            Answer(f, f.lb2, f.Timer4000)
            ' lb1, "2 + 15", is wrong both times. That makes three mistakes while the counter
            ' stays at "1-".
            Answer(f, f.lb1, f.Timer4000)
            Answer(f, f.lb1, f.Timer4000)
            Assert.Equal("1-", f.lbTel6.Text)
            Assert.Equal("3", f.lbFout.Text)
            ' "12 + 3" completes the first sum, and the counter moves to "2".
            Answer(f, f.lb9, f.Timer4000)
            Assert.Equal("2", f.lbTel6.Text)
            Assert.Equal("19 - 14", f.lb2a.Text)
            ' These 38 tiles answer the remaining 19 sums, two tiles each.
            Dim pairs = {f.lb4, f.lb13, f.lb6, f.lb11, f.lb3, f.lb12, f.lb5, f.lb15,
                         f.lb4, f.lb8, f.lb6, f.lb12, f.lb3, f.lb7, f.lb1, f.lb16, f.lb5, f.lb11,
                         f.lb7, f.lb9, f.lb2, f.lb14, f.lb4, f.lb12, f.lb1, f.lb5, f.lb6, f.lb8,
                         f.lb3, f.lb16, f.lb7, f.lb8, f.lb4, f.lb6, f.lb1, f.lb14, f.lb2, f.lb5}
            For Each tile In pairs
                Answer(f, tile, f.Timer4000)
                If f.lbTel6.Text = "6" Then Assert.Equal("15 - 6", f.lb6a.Text)
            Next
            Assert.Equal("22", f.lbTel6.Text)
            Assert.True(f.evaluatiepanel.Visible And f.picFier.Visible)
            Assert.Equal("Drie   fouten ! Toch goed gewerkt,", f.lbEv1.Text)
            ' 20 sums times 2 plus sums gives 40 right, and op counts 40 + 3 = 43 attempts.
            Assert.Equal({"40", "3", "43"}, {f.lbGoed.Text, f.lbFout.Text, f.lbOp.Text})
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith("6-AFTREKKEN TOT 20 MB-ZB", CStr(row("proef")))
            Assert.Equal({"40", "3", "+"}, {CStr(row("goed")), CStr(row("fout")), CStr(row("voldoende"))})
        End Using
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Using f = Started()
            ' StartsOnClick is expected to report that clicking the report item starts the named
            ' report executable.
            Assert.True(StartsOnClick(f.mnRapport, "Rapport-w.exe"))
        End Using
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Using f = Started()
            Click(f.mnWebstek)
            Assert.True(f.webpanel.Visible)
            Click(f.btCyronoStop)
            Assert.False(f.webpanel.Visible)
            ' The web panel opens both from the menu item and from the webstek control, and
            ' btCyronoStop closes it in both cases.
            Click(f.webstek)
            Assert.True(f.webpanel.Visible)
            Click(f.btCyronoStop)
            Click(f.mnAuteur)
            Assert.True(f.auteurspanel.Visible And f.btSluiten.Visible)
            Click(f.btSluiten)
            Assert.False(f.auteurspanel.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CorrectionSoundGoesOffAndOn()
        Using f = Started()
            ' btAan turns the sound off by hiding aan. A wrong answer then leaves the URL empty,
            ' because the tick sets a sound only while aan is visible.
            Click(f.btAan)
            Assert.True(f.btUit.Visible And f.uit.Visible)
            Assert.False(f.aan.Visible Or f.btAan.Visible)
            f.audio.URL = ""
            Click(f.lb11)
            Tick(f.Timer100)
            Assert.Equal("", f.audio.URL)
            ' btUit turns the sound back on, so a wrong answer and then a right one set their two
            ' sound files.
            Click(f.btUit)
            Assert.True(f.aan.Visible And f.btAan.Visible)
            Click(f.lb11)
            Tick(f.Timer100)
            Assert.Equal("C:\Cyrono-cd\Geluiden\Media\fout3.wav", f.audio.URL)
            Click(f.lb10)
            Tick(f.Timer100)
            Assert.Equal("C:\Cyrono-cd\Geluiden\Media\goed3.wav", f.audio.URL)
        End Using
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' The built program is launched, the name is typed with Tab between the two boxes, and the
        ' name is confirmed. Clicking btStop is expected to end the process.
        Assert.True(EndsOnClick(Of min_tot_20_mb_zb)("C:\Cyrono-cd\wiskunde\13-Aftrekken-tot-20-mb-zb.exe",
                                                     Function(f) "type Anna", Function(f) "key Tab", Function(f) "type Peeters",
                                                     Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

    ''' <summary>An X click in the middle of a menu strip item.</summary>
    Private Shared Function AtItem(item As ToolStripItem) As String
        ' The item's centre is taken in its owner's coordinates and converted to screen
        ' coordinates. The \ operator divides as whole numbers, so a width of 41 gives an offset
        ' of 20.
        Dim p = item.Owner.PointToScreen(New Point(item.Bounds.X + item.Bounds.Width \ 2, item.Bounds.Y + item.Bounds.Height \ 2))
        Return "mousemove " & p.X & " " & p.Y & " click 1"
    End Function

    <Fact>
    Public Sub MenuStopEndsTheProgram()
        ' After the click on mn0 opens its menu, Up and then Return choose one of its entries,
        ' which the test expects to end the program.
        Assert.True(EndsOnClick(Of min_tot_20_mb_zb)("C:\Cyrono-cd\wiskunde\13-Aftrekken-tot-20-mb-zb.exe",
                                                     Function(f) "type Anna", Function(f) "key Tab", Function(f) "type Peeters",
                                                     Function(f) f.btSluit, Function(f) AtItem(f.mn0), Function(f) "key Up Return"))
    End Sub

End Class
