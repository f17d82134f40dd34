' Tests that drive the delen_tot_20 form in the same process: each one opens the form, stops
' Timer100 and then ticks the timers by hand, clicks controls, and checks label texts, panel
' visibility and the last row saved to wiskundepunten.sdf. Named gives a form that is past the
' name entry. EndSet1 writes a counter label and sets the shared Goed and Fout counts so that set
' 1 is two answers from its end. Only StopEndsTheProgram starts the installed program at Program.
Imports Delingen_tot_20
Imports Xunit

Public Class DelingenTot20Tests

    ''' <summary>
    ''' Only StopEndsTheProgram uses this path, so the other tests can run without the program being
    ''' installed.
    ''' </summary>
    Private Const Program As String = "C:\Cyrono-cd\wiskunde\15-Delingen-tot-20.exe"

    ''' <summary>Opens the window and enters a name; Timer100 is ticked by hand from here on.</summary>
    Private Function Named() As delen_tot_20
        Dim f = Open(Of delen_tot_20)()
        ' Once Timer100 is stopped it cannot fire by itself, so each later Tick is the only thing
        ' that moves the form on, and the assertions see a fixed state.
        f.Timer100.Stop()
        f.tbNaam.Text = "Tim"
        f.tbFam.Text = "Test"
        Click(f.btSluit)
        Tick(f.Timer100)
        Return f
    End Function

    <Fact>
    Public Sub WindowOpensWithNameEntryAndItsCheck()
        Dim f = Open(Of delen_tot_20)()
        f.Timer100.Stop()
        Assert.True(f.naampanel.Visible)
        Assert.Equal(9, f.mn0.DropDownItems.Count)
        ' An empty first name and "gek" are both refused: the name panel stays and Raad shows
        ' until btOK hides it.
        For Each name In {"", "gek"}
            f.tbNaam.Text = name
            f.tbFam.Text = "Test"
            Click(f.btSluit)
            Assert.True(f.naampanel.Visible)
            Assert.True(f.Raad.Visible)
            Click(f.btOK)
            Assert.False(f.Raad.Visible)
        Next
        f.tbNaam.Text = "Tim"
        ' An empty family name is refused as well, even with a valid first name.
        f.tbFam.Text = ""
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbFam.Text = "Test"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("Vul in bij het vraagteken, Tim.", f.raad0.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Dim f = Named()
        ' The three arrays are read with the same index, so menu item i must set its own counter
        ' to "1", leave the other seven at "0" and show panels(i); mn1 and mn2 share Panel01, and
        ' mn3 and mn4 share Panel03.
        Dim items = {f.mn1, f.mn2, f.mn3, f.mn4, f.mn5, f.mn6, f.mn7, f.mn8}
        Dim counters = {f.lbTel1, f.lbTel2, f.lbTel3, f.lbTel4, f.lbTel5, f.lbTel6, f.lbTel7, f.lbTel8}
        Dim panels As Control() = {f.Panel01, f.Panel01, f.Panel03, f.Panel03, f.Panel05, f.Panel4a, f.Panel0, f.Panel08}
        For i = 0 To 7
            Click(items(i))
            Tick(f.Timer100)
            For j = 0 To 7
                Assert.Equal(If(i = j, "1", "0"), counters(j).Text)
            Next
            Assert.True(panels(i).Visible)
        Next
        Assert.True(f.tChrono.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub RightAndWrongAnswersAreCountedAndShown()
        Dim f = Named()
        ' Klik1 is the right answer to the first task and moves the counter to 2, while Klik9 is
        ' wrong and leaves it at 2; the goed1 and KlikX marks last only until Timer1500 is ticked.
        Click(f.Klik1)
        Tick(f.Timer100)
        Assert.True(f.goed1.Visible)
        Assert.True(f.raad1.Visible)
        Assert.True(f.KlikX.Visible)
        Assert.Equal("1", f.prod1t.Text)
        Assert.Equal("2", f.lbTel1.Text)
        Tick(f.Timer1500)
        Assert.False(f.goed1.Visible)
        Assert.False(f.KlikX.Visible)
        Click(f.Klik9)
        Tick(f.Timer100)
        Assert.True(f.raad3.Visible)
        Assert.Equal("Hoeveel  clowns  zie  je ?", f.raad3a.Text)
        Assert.Equal("2", f.lbTel1.Text)
        Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        f.Close()
    End Sub

    ''' <summary>Answers the last two tasks of set 1 after the given earlier counts, then lets the timers run.</summary>
    Private Function EndSet1(goodBefore As Short, wrongBefore As Short) As delen_tot_20
        Dim f = Named()
        ' "57" puts set 1 two tasks from its end, and Klik5 and Klik4 both count as right, so a
        ' goodBefore of 46 becomes the stored goed of 48.
        f.lbTel1.Text = "57"
        Goed = goodBefore
        Fout = wrongBefore
        Click(f.Klik5)
        Tick(f.Timer100)
        Tick(f.Timer1500)
        Click(f.Klik4)
        Tick(f.Timer100)
        ' The evaluation is delayed: it stays hidden right after the last answer and only shows
        ' after Timer1500 and then Timer1000.
        Assert.False(f.evaluatiepanel.Visible)
        Tick(f.Timer1500)
        Tick(f.Timer1000)
        Assert.True(f.evaluatiepanel.Visible)
        Return f
    End Function

    <Fact>
    Public Sub EvaluationShowsTheScoreAndStoresIt()
        Dim f = EndSet1(46, 0)
        Assert.Equal("Alles   juist ! Bravo,", f.lbEv1.Text)
        Assert.True(f.picBlij.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("1-DELINGEN TOT 20 -- verdelingsdelingen met verzamelingen", row("proef"))
        Assert.Equal({"48", "0", "+", "Test", "Tim"}, {row("goed").ToString(), row("fout").ToString(), row("voldoende"), row("achternaam"), row("voornaam")})
        f.Close()
    End Sub

    <Fact>
    Public Sub FourErrorsPassAndFiveFail()
        ' The pass mark lies between 4 and 5 errors: 4 gives picFier and "+", while 5 gives
        ' picSip, a message to redo set 1 and "-".
        Dim f = EndSet1(46, 4)
        Assert.True(f.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        f.Close()
        f = EndSet1(46, 5)
        Assert.True(f.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 1.", f.lbEv3.Text)
        Assert.Equal("-", LastResult("wiskundepunten.sdf")("voldoende"))
        f.Close()
    End Sub

    <Fact>
    Public Sub TimedSetStoresItsTimeAndPace()
        Dim f = Named()
        Click(f.mn8)
        Tick(f.Timer100)
        ' With 39 right and this counter, one right Klik2 completes the 40 tasks; lbTijd1 is set
        ' to 301 along with Chrono, and the stored tijd is 301.
        f.lbTel8.Text = "40"
        Goed = 39
        Chrono = 301
        f.lbTijd1.Text = "301"
        Click(f.Klik2)
        Tick(f.Timer100)
        Tick(f.Timer100)
        Assert.Equal({"42", "2"}, {f.lbTel8.Text, f.v40.Text})
        Tick(f.Timer1000)
        Assert.True(f.evaluatiepanel1a.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("5-DELINGEN TOT 20 -- veertig quotiënten invullen met tijdopname", row("proef"))
        Assert.Equal({"40", "-", "301"}, {row("goed").ToString(), row("tempo"), row("tijd").ToString()})
        f.Close()
    End Sub

    <Fact>
    Public Sub CardSetGoesOnIntoItsSecondSeries()
        Dim f = Named()
        Click(f.mn6)
        Tick(f.Timer100)
        ' At "15" the right card l7 moves the counter to "50"; after Timer3000 the second series
        ' shows "20 : 4", and its right card l13 sets the counter to "17".
        f.lbTel6.Text = "15"
        Click(f.l7)
        Tick(f.Timer100)
        Assert.Equal("50", f.lbTel6.Text)
        Tick(f.Timer3000)
        Assert.Equal("20 : 4", f.lab1.Text)
        Click(f.l13)
        Assert.Equal("17", f.lbTel6.Text)
        Assert.True(f.goed1.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub SignSetGoesOnIntoItsSecondTwentyTasks()
        Dim f = Named()
        Click(f.mn7)
        Tick(f.Timer100)
        ' From "191", two right Klik5 answers carry lbTel7 to "211", and the second one shows
        ' goed2.
        f.lbTel7.Text = "191"
        Click(f.Klik5)
        Tick(f.Timer100)
        Tick(f.Timer1500)
        Click(f.Klik5)
        Assert.Equal("211", f.lbTel7.Text)
        Assert.True(f.goed2.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsTheMathsReport()
        ' The report menu is clicked without any name having been entered.
        Dim f = Open(Of delen_tot_20)()
        Assert.True(StartsOnClick(f.mnRapport, "Rapport-w.exe"))
        f.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAuthorAndSoundPanels()
        Dim f = Named()
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.webstek)
        Assert.True(f.webpanel.Visible)
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
        Click(f.btAan)
        Assert.False(f.aan.Visible)
        Assert.True(f.uit.Visible)
        Click(f.btUit)
        Assert.True(f.aan.Visible)
        Assert.False(f.uit.Visible)
        ' With aan visible again after btUit, none of these controls is a right answer to the
        ' first task, so none may set the good-answer sound; only Klik1 does.
        For Each k In {f.Klik0, f.Klik2, f.Klik3, f.Klik4, f.Klik5, f.Klik6, f.Klik7, f.Klik8, f.Klik9,
                        f.l1, f.l2, f.l3, f.l4, f.l5, f.l6, f.l7, f.l8, f.l9, f.l10, f.l11, f.l12, f.l13, f.l14, f.l15, f.l16}
            Click(k)
            Assert.NotEqual("C:\Cyrono-cd\Geluiden\Media\goed3.wav", f.audio.URL)
        Next
        Click(f.Klik1)
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\goed3.wav", f.audio.URL)
        f.Close()
    End Sub

    ''' <summary>
    ''' The name panel covers the whole window at the start, so the installed program is first given a name with
    ''' the X keyboard and mouse; then its stop button is clicked.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        Assert.True(EndsOnClick(Of delen_tot_20)(Program, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test",
                                                 Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
