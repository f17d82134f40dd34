' Drives the exercise form through its whole flow, with no real user, by clicking its controls and
' firing its timers one tick at a time. Begin and Exercise bring the form to the start of an
' exercise. RightAnswer reads the sum on screen and picks the control that answers it. Play and
' Settle repeat that until the evaluation panel shows. The facts then check the counters, the
' feedback and the saved result row. Each test opens its own form and closes it at the end, so no
' state carries from one test to the next.
Imports Min_tot_100__alles
Imports Xunit

Public Class MinTot100AllesTests

    ''' <summary>The form with its name entered: exercise 1 opens, as after a user's OK.</summary>
    Private Shared Function Begin() As min_tot_100_alles
        ' Both name boxes are filled before the button is clicked, because the form refuses to
        ' start while either one is empty. The one tick of Timer100 is what shows the first sum.
        Dim f = Open(Of min_tot_100_alles)()
        f.tbNaam.Text = "Tim"
        f.tbFam.Text = "Test"
        Click(f.btSluit)
        Tick(f.Timer100)
        Return f
    End Function

    ''' <summary>Exercise n from the menu.</summary>
    Private Shared Function Exercise(n As Integer) As min_tot_100_alles
        Dim f = Begin()
        ' Menu items are zero-based, so exercise n is item n - 1.
        Click(Menu(f)(n - 1))
        Tick(f.Timer100)
        Return f
    End Function

    Private Shared Function Menu(f As min_tot_100_alles) As ToolStripMenuItem()
        Return {f.mn1, f.mn2, f.mn3, f.mn4, f.mn5, f.mn6, f.mn7, f.mn8, f.mn9, f.mn10, f.mn11, f.mn12}
    End Function

    Private Shared Function Counters(f As min_tot_100_alles) As Label()
        Return {f.lbTel1, f.lbTel2, f.lbTel3, f.lbTel4, f.lbTel5, f.lbTel6, f.lbTel7, f.lbTel8, f.lbTel9, f.lbTel10, f.lbTel11, f.lbTel12}
    End Function

    Private Shared Function Keys(f As min_tot_100_alles) As Label()
        ' Thirteen keys: for 0 to 9 the index equals the digit that key enters, so RightAnswer can
        ' index by digit. klik12 is the "-" key that Play uses as its wrong click.
        Return {f.Klik0, f.Klik1, f.Klik2, f.Klik3, f.Klik4, f.Klik5, f.Klik6, f.Klik7, f.Klik8, f.Klik9, f.klik10, f.klik11, f.klik12}
    End Function

    Private Shared Function Find(f As min_tot_100_alles, name As String) As Control
        ' Searches nested controls too. It throws when no control has that name, so a wrong name
        ' fails the test at once.
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>The value of a sum as shown, e.g. "90 - 40" gives 50.</summary>
    Private Shared Function DifferenceOf(text As String) As Integer
        Dim terms = text.Split("-"c)
        ' Only works for exactly one "-": a solved tile text such as "73-50  =  23" is excluded by
        ' RightAnswer before it gets here.
        Return CInt(terms(0)) - CInt(terms(1))
    End Function

    ''' <summary>The ticks that score an answer and take the steps the program's timers take after it.</summary>
    Private Shared Sub Settle(f As min_tot_100_alles)
        ' Timer100 scores the click first. Timer1500 or Timer3000 is then enabled for the
        ' feedback, each followed by a Timer100 tick. Three passes leave room for a feedback step
        ' and a move to the next sum before the next click.
        Tick(f.Timer100)
        For i = 1 To 3
            If f.Timer1500.Enabled Then Tick(f.Timer1500)
            If f.Timer3000.Enabled Then Tick(f.Timer3000)
            Tick(f.Timer100)
        Next
    End Sub

    ''' <summary>
    ''' What a pupil clicks next in exercise n, worked out from the sum on screen: in 1 to 9 the tens digit, then
    ''' (counter "N-") the units digit; in 10 and 11 the key with the result; in 12 a tile with the round's result.
    ''' </summary>
    Private Shared Function RightAnswer(f As min_tot_100_alles, n As Integer) As Control
        Dim counter = Counters(f)(n - 1).Text
        If n = 12 Then
            ' The round number in lbTel12 indexes this list, so round 1 wants tiles giving 23 and
            ' round 2 tiles giving 32, as the exercise 12 test shows.
            Dim target = {23, 32, 56, 45, 54, 65}(CInt(counter) - 1)
            ' A tile with "=" has already been solved and is skipped; First throws if no unsolved
            ' tile of the twenty matches.
            Return Enumerable.Range(1, 20).Select(Function(i) Find(f, "lb" & i)).First(Function(c) Not c.Text.Contains("=") AndAlso DifferenceOf(c.Text) = target)
        End If
        ' Val takes only the leading number, so "1-" reads as 1 where CInt would throw. The Mod
        ' maps sums 1 to 10, 11 to 20 and so on onto lb1a to lb10a. For example, counter "12"
        ' gives (12 - 1) Mod 10 + 1 = 2, so lb2a.
        Dim s = DifferenceOf(Find(f, "lb" & ((CInt(Val(counter)) - 1) Mod 10 + 1) & "a").Text)
        ' Worked through for the first sum "90 - 40": s = 50, so counter "1" picks Klik5 and
        ' counter "1-" picks Klik0.
        If n <= 9 Then Return Keys(f)(If(counter.EndsWith("-"), s Mod 10, s \ 10))
        ' In exercises 10 and 11 a key's text is the whole result, as the "0" to "100" keys of
        ' exercise 10 show.
        Return Keys(f).First(Function(k) k.Text = CStr(s))
    End Function

    ''' <summary>Plays exercise n to its end: first the given number of wrong clicks ("-" is never right), then right ones.</summary>
    Private Shared Sub Play(f As min_tot_100_alles, n As Integer, wrong As Integer)
        For i = 1 To wrong
            Click(f.klik12)
            Tick(f.Timer100)
        Next
        ' The bound of 100 stops a test that never reaches the evaluation from looping forever;
        ' the loop normally ends on the evaluation panel.
        For i = 1 To 100
            If f.evaluatiepanel.Visible Then Exit For
            Click(RightAnswer(f, n))
            Settle(f)
        Next
    End Sub

    <Fact>
    Public Sub OpensWithTheNamePanel()
        Dim f = Open(Of min_tot_100_alles)()
        Tick(f.Timer100)
        Assert.True(f.naampanel.Visible)
        Assert.Equal(New Point(0, 0), f.naampanel.Location)
        Assert.Equal("0", f.lbTel1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExercise1()
        Dim f = Open(Of min_tot_100_alles)()
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        Assert.True(f.Raad.Visible)
        ' With the first name still empty, btSluit only shows the Raad hint, and btOK hides it
        ' again. A first name alone is still refused.
        Click(f.btOK)
        Assert.False(f.Raad.Visible)
        f.tbNaam.Text = "Tim"
        Click(f.btSluit)
        Assert.True(f.Raad.Visible)
        Click(f.btOK)
        f.tbFam.Text = "Test"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("90 - 40", f.lb1a.Text)
        Assert.Equal("Tim, vorm het juiste antwoord in twee keer.", f.raad0.Text)
        Assert.Equal("Tim !", f.lbEv2.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim f = Begin()
        ' A wrong click first makes lbFout 1, so the loop below also proves that each menu choice
        ' resets the mistake counter to "0".
        Click(f.klik12)
        Tick(f.Timer100)
        Dim first = {"90 - 40", "90 - 4", "94 - 40", "94 - 4", "97 - 4", "97 - 47", "97 - 45", "97 - 9", "97 - 59", "47 - 17", "59 - 3"}
        For n = 1 To 12
            Click(Menu(f)(n - 1))
            Tick(f.Timer100)
            ' Only the chosen exercise's counter reads "1"; all eleven others read "0".
            Assert.Equal(Enumerable.Range(1, 12).Select(Function(i) If(i = n, "1", "0")), Counters(f).Select(Function(c) c.Text))
            Assert.Equal("0", f.lbFout.Text)
            Assert.Equal(n = 12, f.Panel2.Visible)
            If n <= 11 Then Assert.Equal(first(n - 1), f.lb1a.Text)
        Next
        Assert.Equal("Tim, klik op de  zes  sommen die  23  als uitkomst hebben.", f.raad0.Text)
        Click(f.mn10)
        Tick(f.Timer100)
        Assert.Equal({"0", "10", "20", "30", "40", "50", "60", "70", "80", "90", "100"}, Keys(f).Take(11).Select(Function(k) k.Text))
        f.Close()
    End Sub

    <Fact>
    Public Sub Exercise1TakesTheTensThenTheUnitsWithFeedbackAndCounters()
        Dim f = Begin()
        ' The tens digit of 90 - 40 is 5, so Klik9 is wrong.
        Click(f.Klik9)
        Tick(f.Timer100)
        Assert.True(f.raad3.Visible)
        Assert.True(f.hulp.Visible)
        ' The order is good, wrong, total, clicks. lbOp counts every click, lbGoed only right
        ' ones.
        Assert.Equal({"0", "1", "0", "1"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})

        Click(f.Klik5)
        Tick(f.Timer100)
        ' After a right tens digit the counter gets a trailing "-"; it becomes "2" only when the
        ' units digit completes the sum.
        Assert.Equal("1-", f.lbTel1.Text)
        Assert.Equal("5", f.t0.Text)
        Assert.True(f.raad1.Visible)
        Assert.False(f.raad3.Visible)
        Assert.False(f.hulp.Visible)
        Assert.True(f.Timer1500.Enabled)
        Tick(f.Timer1500)
        Assert.False(f.raad1.Visible)

        Click(f.Klik0)
        Tick(f.Timer100)
        Assert.Equal("2", f.lbTel1.Text)
        Assert.True(f.raad2.Visible)
        Assert.Equal("90 - 40     =     50", f.lb1a3.Text)
        Assert.True(f.lb1a3.Visible)
        Assert.Equal({"2", "1", "2", "3"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        Assert.True(f.Timer3000.Enabled)
        ' Timer3000 ends the completed sum and shows the next one in lb2a.
        Tick(f.Timer3000)
        Assert.False(f.raad2.Visible)
        Assert.Equal("100 - 30", f.lb2a.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Exercise12CountsEachTileOnceAndGoesToTheNextRoundAfterSix()
        Dim f = Exercise(12)
        Click(f.lb2)
        Tick(f.Timer100)
        Assert.True(f.raad3.Visible)
        Assert.Equal("1", f.lbFout.Text)
        Click(f.lb1)
        Settle(f)
        Assert.Equal("73-50  =  23", f.lb1.Text)
        Assert.Equal(Color.Aqua, f.lb1.BackColor)
        ' A second click on a solved tile shows raadx. The counters asserted next show that it is
        ' neither scored nor counted as a click.
        Click(f.lb1)
        Tick(f.Timer100)
        Assert.True(f.raadx.Visible)
        Assert.Equal({"1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbOp.Text})
        For i = 2 To 6
            Click(RightAnswer(f, 12))
            Settle(f)
        Next
        Assert.Equal("2", f.lbTel12.Text)
        Assert.Equal("Tim, klik op de  zes  sommen die  32  als uitkomst hebben.", f.raad0.Text)
        ' After six right tiles a new round starts, and the tiles show their sums unsolved again.
        Assert.Equal("73 - 50", f.lb1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EveryExerciseRunsToItsEvaluationAndResultRow()
        For n = 1 To 12
            Dim f = Exercise(n)
            Play(f, n, 0)
            Assert.True(f.evaluatiepanel.Visible)
            Assert.True(f.picBlij.Visible)
            Assert.Equal("Alles   juist ! Bravo,", f.lbEv1.Text)
            Assert.Equal(If(n = 12, "Je mag stoppen.", "Kies nu in het menu  nummer " & (n + 1) & "."), f.lbEv3.Text)
            ' Each completed exercise leaves a row in the results file: 40 right answers, the
            ' mistake count, a pass mark and the entered names.
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith(n & "-MIN TOT 100 ALLES", CStr(row("proef")))
            Assert.Equal({"40", "0", "+", "Test", "Tim"}, {CStr(row("goed")), CStr(row("fout")), CStr(row("voldoende")), CStr(row("achternaam")), CStr(row("voornaam"))})
            f.Close()
        Next
    End Sub

    ''' <summary>Four mistakes still pass, five fail: the evaluation and the saved mark agree.</summary>
    <Theory>
    <InlineData(4, "+", "Vier   fouten ! Toch nog goed gewerkt,", "Kies nu in het menu  nummer 2.")>
    <InlineData(5, "-", "Te veel fouten ! Goed nadenken,", "Kies nu in het menu opnieuw  nummer 1.")>
    Public Sub EvaluationPassesUpToFourMistakes(wrong As Integer, mark As String, ev1 As String, ev3 As String)
        Dim f = Begin()
        Play(f, 1, wrong)
        Assert.Equal(ev1, f.lbEv1.Text)
        Assert.Equal(ev3, f.lbEv3.Text)
        ' Exactly one of the two pictures shows, according to whether the mistakes stay within the
        ' pass limit.
        Assert.Equal(wrong = 4, f.picFier.Visible)
        Assert.Equal(wrong = 5, f.picSip.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal({"40", CStr(wrong), mark}, {CStr(row("goed")), CStr(row("fout")), CStr(row("voldoende"))})
        f.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim f = Begin()
        Assert.True(StartsOnClick(f.Rapport, "Rapport-w.exe"))
        f.Close()
    End Sub

    <Fact>
    Public Sub WebsitePanelOpensAndCloses()
        Dim f = Begin()
        ' The menu item and the label both open the same panel, and btCyronoStop closes it each
        ' time.
        For Each opener As Object In {f.mnWebstek, f.webstek}
            Click(opener)
            Assert.True(f.webpanel.Visible)
            Assert.True(f.btCyronoStop.Visible)
            Click(f.btCyronoStop)
            Assert.False(f.webpanel.Visible)
        Next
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
    Public Sub SoundGoesOffAndOn()
        Dim f = Begin()
        ' Clicking btAan turns sound off. A wrong click then sets no audio URL, and btUit turns
        ' sound on again.
        Click(f.btAan)
        Assert.True(f.btUit.Visible)
        Assert.False(f.aan.Visible)
        Click(f.klik12)
        Tick(f.Timer100)
        Assert.Equal("", f.audio.URL)
        Click(f.btUit)
        Assert.True(f.btAan.Visible)
        Click(f.klik12)
        Tick(f.Timer100)
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\fout3.wav", f.audio.URL)
        Click(f.Klik5)
        Tick(f.Timer100)
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\goed3.wav", f.audio.URL)
        f.Close()
    End Sub

    <Fact>
    Public Sub StopButtonEndsTheProgram()
        ' The steps run in order against the running program: type the first name, tab, type the
        ' family name, start, then click stop.
        Assert.True(EndsOnClick(Of min_tot_100_alles)("C:\Cyrono-cd\wiskunde\35-Min-tot-100--alles.exe",
            Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

    <Fact>
    Public Sub StopMenuEndsTheProgram()
        Assert.True(EndsOnClick(Of min_tot_100_alles)("C:\Cyrono-cd\wiskunde\35-Min-tot-100--alles.exe",
            Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) ClickAt(f.MenuStrip1, f.mn0.Bounds), Function(f) StopItem(f)))
    End Sub

    ''' <summary>xdotool's words for a click in the middle of the given bounds of a control.</summary>
    Private Shared Function ClickAt(c As Control, bounds As Rectangle) As String
        ' Bounds are relative to c, so the centre is turned into screen coordinates. For example,
        ' bounds (10, 20, 30, 8) give the point (25, 24) within c before the conversion.
        Dim p = c.PointToScreen(New Point(bounds.X + bounds.Width \ 2, bounds.Y + bounds.Height \ 2))
        Return "mousemove " & p.X & " " & p.Y & " click 1"
    End Function

    ''' <summary>Where mnStop stands once the menu is open.</summary>
    Private Shared Function StopItem(f As min_tot_100_alles) As String
        ' The drop-down has to be shown, with DoEvents letting it lay out, before mnStop's Bounds
        ' and the drop-down's screen position can be read.
        f.mn0.ShowDropDown()
        Application.DoEvents()
        Dim words = ClickAt(f.mn0.DropDown, f.mnStop.Bounds)
        ' It is hidden again so that the form is back as it was before the click words are used.
        f.mn0.HideDropDown()
        Application.DoEvents()
        Return words
    End Function

End Class
