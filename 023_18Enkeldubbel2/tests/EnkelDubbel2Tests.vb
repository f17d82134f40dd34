' The tests drive the enkel_dubbel_2 window through its own controls: they open it, fill in a
' name, click buttons and menu items, and call the timer ticks themselves instead of waiting for
' them, then check labels, visibility, colours and the stored result. Start and Answer keep the
' order the form needs: a name accepted by btSluit before the first Timer100 tick, then for each
' answer a VERBETER click, a Timer100 tick that reads goedx or foutx, and a Timer2000 tick only
' when a right answer enabled it.
Imports _18_Enkel_dubbel_2
Imports Xunit

Public Class EnkelDubbel2Tests
    Implements IDisposable

    ''' <summary>
    ''' Holds the window of the current test; Dispose closes it afterwards, and it stays Nothing in
    ''' StopEndsTheProgram, which never opens one here.
    ''' </summary>
    Private f As enkel_dubbel_2

    ' Exercise 8's answers, box tb1e to tb20e, as btVerbeter expects them.
    Private ReadOnly Letters() As String = {"l", "ll", "mm", "m", "rr", "rr", "k", "kk", "s", "ss", "n", "nn", "g", "gg", "bb", "bb", "d", "dd", "ff", "ff"}

    Public Sub Dispose() Implements IDisposable.Dispose
        If f IsNot Nothing Then f.Close()
    End Sub

    ''' <summary>Opens the window and enters a name; exercise 1 starts.</summary>
    Private Sub Start()
        f = Open(Of enkel_dubbel_2)()
        f.tbNaam.Text = "Piet"
        f.tbFam.Text = "Jansen"
        ' The Timer100 tick after btSluit builds exercise 1, so tests start with lbTel1 at "1" and
        ' woord at "mannen".
        Click(f.btSluit)
        Tick(f.Timer100)
    End Sub

    ''' <summary>Types the answer into the box, clicks VERBETER and gives the ticks that follow.</summary>
    Private Sub Answer(box As TextBox, text As String)
        box.Text = text
        ' Timer100 turns goedx or foutx into the counters and, after a right answer, enables
        ' Timer2000; ticking Timer2000 only then moves to the next step, so a wrong answer leaves
        ' the same box to fill.
        Click(f.btVerbeter)
        Tick(f.Timer100)
        If f.Timer2000.Enabled Then Tick(f.Timer2000)
    End Sub

    Private Function Box8(i As Integer) As TextBox
        ' Looks the box up by name among spelgroep4's controls, e.g. i = 3 gives "tb3e".
        Return CType(f.spelgroep4.Controls("tb" & i & "e"), TextBox)
    End Function

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRudeName()
        f = Open(Of enkel_dubbel_2)()
        ' Timer100 moves naampanel to (0, 0) on every tick, which the assertion below relies on.
        Tick(f.Timer100)
        Assert.True(f.naampanel.Visible)
        Assert.Equal(New Point(0, 0), f.naampanel.Location)
        Click(f.btSluit)
        Assert.True(f.Raad.Visible)
        Click(f.btOK)
        Assert.False(f.Raad.Visible)
        ' A rejected name or an empty family name keeps naampanel open; only both filled in with
        ' an accepted name let exercise 1 start.
        f.tbNaam.Text = "gek" : f.tbFam.Text = "Jansen"
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbNaam.Text = "Piet" : f.tbFam.Text = ""
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbFam.Text = "Jansen"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.True(f.spelgroep1.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("mannen", f.woord.Text)
        Assert.Equal("Piet !", f.lbEv2.Text)
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Start()
        ' mn2 sets lbTel2 to "1+" and every other counter to "0"; the tick turns it into "1" and
        ' shows groep3a because n is above 1.
        Click(f.mn2) : Tick(f.Timer100)
        Assert.Equal("1", f.lbTel2.Text)
        Assert.Equal("0", f.lbTel1.Text)
        Assert.True(f.groep3a.Visible)
        Assert.Equal("ballen", f.woord.Text)
        Click(f.mn3) : Tick(f.Timer100)
        Assert.Equal("horen", f.woord.Text)
        Answer(f.tb1c, "ho-ren")
        Assert.Equal("mossel", f.woord.Text)
        Click(f.mn4) : Tick(f.Timer100)
        Assert.True(f.spelgroep2.Visible)
        Assert.Equal(Color.LemonChiffon, f.tb1.BackColor)
        Answer(f.tb1, "vis-sen")
        Assert.Equal("2", f.lbTel4.Text)
        Click(f.mn5) : Tick(f.Timer100)
        ' Starting exercise 5 empties tb1, since Timer100 clears every TextBox in Panel10 and the
        ' other answer groups.
        Assert.Equal("", f.tb1.Text)
        Answer(f.tb1, "kat")
        Assert.Equal("2", f.lbTel5.Text)
        Click(f.mn6) : Tick(f.Timer100)
        Assert.True(f.hulp2.Visible)
        Answer(f.tb1, "trekken.")
        Assert.Equal("2", f.lbTel6.Text)
        Click(f.mn7) : Tick(f.Timer100)
        Assert.True(f.spelgroep3.Visible)
        Answer(f.tb1d, "vlaggen.")
        Assert.Equal("kramen -- krammen", f.woord1.Text)
        Click(f.mn8) : Tick(f.Timer100)
        Assert.True(f.spelgroep4.Visible)
        Assert.Equal("", f.tb1e.Text)
        Answer(f.tb1e, "l")
        Assert.Equal("2", f.lbTel8.Text)
        Click(f.mn1) : Tick(f.Timer100)
        Assert.True(f.spelgroep1.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("0", f.lbTel8.Text)
        ' Each new exercise resets lbGoed and the other score labels to "0".
        Assert.Equal("0", f.lbGoed.Text)
    End Sub

    <Fact>
    Public Sub AnswersGiveFeedbackAndCount()
        Start()
        f.tb1a.Text = "man-nen"
        Click(f.btVerbeter)
        Tick(f.Timer100)
        Assert.True(f.raad1.Visible)
        Assert.Equal("Juist, Piet !", f.raad1.Text)
        Assert.Equal("1", f.lbGoed.Text)
        Tick(f.Timer2000)
        Assert.Equal("poten", f.woord.Text)
        ' The wrong answer takes the foutx path: raad3 and foutgroep1 show, lbFout becomes 1, and
        ' lbTel1 stays at "2" because Timer2000 is not enabled.
        Answer(f.tb1b, "po-tn")
        Assert.True(f.raad3.Visible)
        Assert.True(f.foutgroep1.Visible)
        Assert.Equal("2", f.lbTel1.Text)
        Assert.Equal("1", f.lbFout.Text)
        Answer(f.tb1b, "po-ten")
        Assert.False(f.raad3.Visible)
        Assert.Equal("3", f.lbTel1.Text)
        Assert.Equal("2", f.lbGoed.Text)
        Assert.Equal("2", f.lbTot.Text)
        ' After two right answers and one wrong, lbTot shows 2 while lbOp shows 3.
        Assert.Equal("3", f.lbOp.Text)
        ' Gekleurd vak leeg maken empties the box of the current step.
        Click(f.mn4) : Tick(f.Timer100)
        f.tb1.Text = "vis-en"
        Click(f.btWissen)
        Assert.Equal("", f.tb1.Text)
    End Sub

    <Theory>
    <InlineData(0, "+", "Alles   juist ! Bravo,")>
    <InlineData(2, "+", "Twee fouten ! Toch goed gewerkt,")>
    <InlineData(3, "-", "Te veel fouten ! Goed nadenken,")>
    Public Sub EvaluationShowsTheScoreAndWritesAResult(fouten As Integer, voldoende As String, tekst As String)
        Start()
        Click(f.mn8) : Tick(f.Timer100)
        ' Each wrong "x" stays on tb1e and raises the fault count; the twentieth right answer then
        ' brings the step to "21", where the evaluation runs.
        For i As Integer = 1 To fouten
            Answer(Box8(1), "x")
        Next
        For i As Integer = 1 To 20
            Answer(Box8(i), Letters(i - 1))
        Next
        Assert.True(f.evaluatiepanel.Visible)
        Assert.Equal(tekst, f.lbEv1.Text)
        Assert.Equal(voldoende, f.voldoende.Text)
        ' The stored row must match the run: 20 right, the given faults, and the same "+" or "-"
        ' shown on screen.
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("8-ENKEL-DUBBEL-2", CStr(row("proef")))
        Assert.Equal(20, CInt(row("goed")))
        Assert.Equal(fouten, CInt(row("fout")))
        Assert.Equal(voldoende, CStr(row("voldoende")))
        Assert.Equal("Piet", CStr(row("voornaam")))
        Assert.Equal("Jansen", CStr(row("achternaam")))
    End Sub

    <Fact>
    Public Sub CorrectionSoundOnAndOff()
        Start()
        Click(f.btAan)
        Assert.True(f.btUit.Visible)
        f.tb1a.Text = "man-nen"
        Click(f.btVerbeter)
        Tick(f.Timer100)
        ' Timer100 plays goed1.wav only while aan is visible, so the URL lacks it after btAan and
        ' ends with it after btUit.
        Assert.DoesNotContain("goed1.wav", f.audio.URL)
        Tick(f.Timer2000)
        Click(f.btUit)
        Assert.True(f.btAan.Visible)
        f.tb1b.Text = "po-ten"
        Click(f.btVerbeter)
        Tick(f.Timer100)
        Assert.EndsWith("goed1.wav", f.audio.URL)
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Start()
        Assert.True(StartsOnClick(f.Rapport, "Rapport-t.exe"))
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Start()
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.webstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible)
        Assert.True(f.infopanel.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
        Assert.False(f.infopanel.Visible)
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' btStop is handled by mnStop_Click, whose End statement stops the whole process, so this
        ' test leaves f unset and passes the program's path to EndsOnClick.
        Assert.True(EndsOnClick(Of enkel_dubbel_2)("C:\Cyrono-cd\taal\18-Enkel-dubbel-2.exe",
            Function(x) x.tbNaam, Function(x) "type Tim", Function(x) x.tbFam, Function(x) "type Test",
            Function(x) x.btSluit, Function(x) x.btStop))
    End Sub

End Class
