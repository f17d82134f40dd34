' Drives a deelwoord5 window through name entry, the four exercises, their evaluation and saved
' result, the sound buttons, the info panels, the report and the stop button. The helpers share
' the field f. Start opens the window and enters a name, Choose picks an exercise from the menu,
' Answer types into a box and checks it, and Play and PlayWithHints repeat these until a round
' ends. After each click the tests tick Timer100, and Timer2000 when it is enabled, before they
' assert anything. Finished rounds are checked against the last row that LastResult reads from
' taalpunten.sdf.
Imports Deelwoord___ontkurkte_fles
Imports Xunit

Public Class DeelwoordOntkurkteFlesTests
    Implements IDisposable

    ''' <summary>
    ''' The form under test. Start and NameEntryRefusesAnEmptyName assign it, and Dispose closes
    ''' whatever is left here after each test, so a test that opens the window must store it in f.
    ''' </summary>
    Private f As deelwoord5

    ' The participles of sentences 1-20: the word to click in exercise 1 and to type in exercise 4.
    Private ReadOnly Deelwoord() As String = {"verwachte", "verbrande", "gelukte", "verbeterde", "doorweekte", "ontsnapte", "ontkurkte", "geredde", "gehaaste", "geparkeerde",
        "gehoorde", "ingebeelde", "uitgebrande", "toegejuichte", "stukgegooide", "neergestorte", "gebraden", "begonnen", "gestolen", "overleden"}

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The check covers tests that never open the window here, such as StopEndsTheProgram,
        ' where f stays Nothing.
        If f IsNot Nothing Then f.Close()
    End Sub

    ''' <summary>Opens the window and enters a name; exercise 1 starts.</summary>
    Private Sub Start()
        f = Open(Of deelwoord5)()
        ' Both name boxes are filled before btSluit is clicked, because an empty first or last
        ' name keeps the name panel open, as NameEntryRefusesAnEmptyName shows.
        f.tbNaam.Text = "Tim"
        f.tbFam.Text = "Peeters"
        Click(f.btSluit)
        Tick(f.Timer100)
    End Sub

    Private Sub Choose(menu As ToolStripMenuItem)
        Click(menu)
        ' The tests check panels and counters only after this Timer100 tick, not right after the
        ' menu click.
        Tick(f.Timer100)
    End Sub

    ''' <summary>The ticks that follow an answer: the score, then the next step.</summary>
    Private Sub Ticks()
        Tick(f.Timer100)
        ' Timer2000 is ticked only when it is enabled, so Ticks can follow any answer, right or
        ' wrong, without forcing a step the form did not schedule.
        If f.Timer2000.Enabled Then Tick(f.Timer2000)
    End Sub

    Private Sub Answer(box As TextBox, text As String)
        ' The text is set before btVerbeter is clicked, so the check sees the typed answer, and
        ' Ticks then applies the score and the next step.
        box.Text = text
        Click(f.btVerbeter)
        Ticks()
    End Sub

    ''' <summary>Exercise 1 or 4 to its end, with this many wrong answers on the first sentence.</summary>
    Private Sub Play(exercise As Integer, fouten As Integer)
        ' Only mn1 and mn4 are used, so any exercise number other than 1 plays exercise 4.
        Choose(If(exercise = 1, f.mn1, f.mn4))
        ' The ten rows are reused: sentence i + 1 goes to the label or box at index i Mod 10, so
        ' sentence 13 (i = 12) uses lb3a or tb3.
        Dim words() As Label = {f.lb1a, f.lb2a, f.lb3a, f.lb4a, f.lb5a, f.lb6a, f.lb7a, f.lb8a, f.lb9a, f.lb10a}
        Dim boxes() As TextBox = {f.tb1, f.tb2, f.tb3, f.tb4, f.tb5, f.tb6, f.tb7, f.tb8, f.tb9, f.tb10}
        ' With fouten = 0 the loop body never runs. Each pass is one wrong answer on sentence 1: a
        ' click on the whole sentence label lb1 instead of its participle lb1a, or "verwacht"
        ' typed without the final e.
        For k As Integer = 1 To fouten
            If exercise = 1 Then
                Click(f.lb1) : Ticks()
            Else
                Answer(f.tb1, "verwacht")
            End If
        Next
        ' Twenty right answers follow. Deelwoord(i) is the participle of sentence i + 1, so i = 12
        ' types "uitgebrande" into tb3.
        For i As Integer = 0 To 19
            If exercise = 1 Then
                Click(words(i Mod 10)) : Ticks()
            Else
                Answer(boxes(i Mod 10), Deelwoord(i))
            End If
        Next
    End Sub

    ''' <summary>Exercise 2 or 3 to its end as a pupil who gets each part wrong first: the empty box is checked, turns blue, and the right part shown above is typed in it.</summary>
    Private Function PlayWithHints(hint As Label, teller As Label, einde As String) As Integer
        ' Gathers the text boxes placed in Panel2 directly or one level down inside a child
        ' container. Boxes nested deeper are not found.
        Dim boxes = f.Panel2.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)().Concat({c})).OfType(Of TextBox)().ToList()
        Dim steps = 0
        ' Stops when the counter label reaches the end text or after 200 passes. The number of
        ' passes is returned, and the tests expect it to equal the number of parts.
        While teller.Text <> einde And steps < 200
            Click(f.btVerbeter) : Ticks()
            ' Find returns Nothing when no box is LightSkyBlue, and Answer then throws, which
            ' fails the test at that step.
            Dim box = boxes.Find(Function(b) b.BackColor = Color.LightSkyBlue)
            Answer(box, hint.Text)
            steps += 1
        End While
        Return steps
    End Function

    <Fact>
    Public Sub NameEntryRefusesAnEmptyName()
        f = Open(Of deelwoord5)()
        ' A Timer100 tick comes before any name is entered, and btSluit is then clicked with both
        ' boxes empty.
        Tick(f.Timer100)
        Click(f.btSluit)
        Assert.True(f.Raad.Visible)
        Click(f.btOK)
        Assert.False(f.Raad.Visible)
        f.tbNaam.Text = "Tim"
        ' With only the first name filled, the name panel stays open because the last name is
        ' still empty.
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbFam.Text = "Peeters"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.True(f.Panel1.Visible)
        ' After a valid name the first counter shows "1", and sentence 1 is loaded with its
        ' participle both on overlay lb1a and inside the full sentence lb1.
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("verwachte", f.lb1a.Text)
        Assert.Contains("verwachte", f.lb1.Text)
        Assert.Equal("Tim, zoek telkens eerst de naamwoorden.", f.raad0.Text)
        Assert.Equal("Tim !", f.lbEv2.Text)
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Start()
        Choose(f.mn2)
        Assert.True(f.Panel2.Visible And f.Panel4.Visible)
        Assert.False(f.Panel1.Visible)
        Assert.Equal("verwachten", f.infini1b.Text)
        Assert.Equal("1", f.lbTel2.Text)
        Choose(f.mn3)
        Assert.False(f.Panel4.Visible)
        Assert.Equal("neerstorten", f.infini1a.Text)
        Assert.Equal("1", f.lbTel3.Text)
        ' Choosing another exercise sets the previous exercise's counter back to "0".
        Assert.Equal("0", f.lbTel2.Text)
        Choose(f.mn4)
        Assert.True(f.Panel3.Visible)
        Assert.Equal("verwachten", f.infinitief.Text)
        Assert.Equal(Color.PaleGoldenrod, f.tb1.BackColor)
        Choose(f.mn1)
        Assert.True(f.Panel1.Visible)
        Assert.False(f.Panel3.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("0", f.lbTel4.Text)
    End Sub

    <Fact>
    Public Sub AnswersGiveFeedbackAndCount()
        Start()
        ' A click on the sentence label lb1 rather than its participle is wrong. The label turns
        ' blue, raad4 shows the participle with its noun, and lbFout counts one.
        Click(f.lb1) : Tick(f.Timer100)
        Assert.Equal(Color.LightSkyBlue, f.lb1.BackColor)
        Assert.True(f.raad4.Visible)
        Assert.Equal("verwachte", f.raad4a.Text)
        Assert.Equal("dag", f.raad4b.Text)
        Assert.Equal("1", f.lbFout.Text)
        ' The right click moves lbTel1 to 2, and lbOp counts both attempts (2) against one right
        ' answer.
        Click(f.lb1a) : Tick(f.Timer100)
        Assert.Equal("2", f.lbTel1.Text)
        Assert.True(f.raad1.Visible)
        Assert.False(f.raad4.Visible)
        Assert.Equal("1", f.lbGoed.Text)
        Assert.Equal("1", f.lbTot.Text)
        Assert.Equal("2", f.lbOp.Text)
        ' Row 2 appears only after the Timer2000 tick.
        Tick(f.Timer2000)
        Assert.True(f.lb2.Visible)
        Assert.Equal("verbrande", f.lb2a.Text)
        ' exercise 2: a wrong part turns blue and shows the right one, which can be wiped and typed
        Choose(f.mn2)
        ' A wrong stem in stam1b turns the box blue and puts the right stem in hulp1b. btWissen
        ' then empties the box so the stem can be typed again.
        Answer(f.stam1b, "verwachte")
        Assert.Equal(Color.LightSkyBlue, f.stam1b.BackColor)
        Assert.Equal("verwacht", f.hulp1b.Text)
        Assert.True(f.raad3.Visible)
        Assert.True(f.btWissen.Visible)
        Click(f.btWissen)
        Assert.Equal("", f.stam1b.Text)
        Answer(f.stam1b, "verwacht")
        Assert.Equal("2", f.lbTel2.Text)
        Assert.False(f.uitgang1y.Visible)
        Assert.Equal("1", f.lbGoed.Text)
        Assert.Equal("1", f.lbFout.Text)
        ' exercise 4: a wrong word shows the right one in parts
        Choose(f.mn4)
        ' A wrong word in tb1 shows the right word split over pv2 and pv3, and the counter stays
        ' at 1 until the right word is typed.
        Answer(f.tb1, "verwacht")
        Assert.Equal("verwacht", f.pv2.Text)
        Assert.Equal("e", f.pv3.Text)
        Assert.Equal("1", f.lbTel4.Text)
        Answer(f.tb1, "verwachte")
        Assert.Equal("2", f.lbTel4.Text)
        Assert.Contains("verbrande", f.lb2b.Text)
    End Sub

    ''' <summary>
    ''' Each row gives the exercise, the wrong answers on sentence 1, the expected mark, the
    ''' evaluation text and the saved proef. Two wrong answers out of twenty still pass, while three
    ''' fail.
    ''' </summary>
    <Theory>
    <InlineData(1, 0, "+", "Alles   juist ! Bravo,", "1. VD BIJ NAAMWOORD -- op vd klikken")>
    <InlineData(1, 2, "+", "Twee fouten ! Toch goed gewerkt,", "1. VD BIJ NAAMWOORD -- op vd klikken")>
    <InlineData(1, 3, "-", "Te veel fouten ! Goed nadenken,", "1. VD BIJ NAAMWOORD -- op vd klikken")>
    <InlineData(4, 1, "+", "Maar één fout ! Flink zo,", "4. VD BIJ NAAMWOORD -- vd invullen")>
    Public Sub EvaluationShowsTheScoreAndWritesAResult(exercise As Integer, fouten As Integer, voldoende As String, tekst As String, proef As String)
        Start()
        Play(exercise, fouten)
        Assert.True(f.evaluatiepanel.Visible)
        Assert.Equal(tekst, f.lbEv1.Text)
        Assert.Equal(voldoende, f.voldoende.Text)
        ' The saved row must hold 20 right answers, the given number of wrong answers, the mark,
        ' and the name typed in Start.
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal(proef, CStr(row("proef")))
        Assert.Equal(20, CInt(row("goed")))
        Assert.Equal(fouten, CInt(row("fout")))
        Assert.Equal(voldoende, CStr(row("voldoende")))
        Assert.Equal("Tim", CStr(row("voornaam")))
        Assert.Equal("Peeters", CStr(row("achternaam")))
    End Sub

    <Theory>
    <InlineData(2, 88, "2. VD BIJ NAAMWOORD -- vd samenstellen")>
    <InlineData(3, 99, "3. VD BIJ NAAMWOORD -- vd samenstellen")>
    Public Sub ComposingExercisesRunToTheirEvaluation(exercise As Integer, parts As Integer, proef As String)
        Start()
        If exercise = 2 Then
            Choose(f.mn2)
            ' Exercise 2 ends when lbTel2 reads "100" and exercise 3 when lbTel3 reads "200". Each
            ' pass of PlayWithHints gives one wrong and one right part, so goed and fout both
            ' equal parts.
            Assert.Equal(parts, PlayWithHints(f.hulp1b, f.lbTel2, "100"))
        Else
            Choose(f.mn3)
            Assert.Equal(parts, PlayWithHints(f.hulp, f.lbTel3, "200"))
        End If
        Assert.True(f.evaluatiepanel.Visible)
        Assert.True(f.picSip.Visible)
        ' A pupil who gets every part wrong first fails the round: the mark is "-" and picSip is
        ' shown.
        Assert.Equal("-", f.voldoende.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal(proef, CStr(row("proef")))
        Assert.Equal(parts, CInt(row("goed")))
        Assert.Equal(parts, CInt(row("fout")))
        Assert.Equal("-", CStr(row("voldoende")))
    End Sub

    <Fact>
    Public Sub CorrectionSoundOnAndOff()
        Start()
        ' After btAan, a right answer leaves audio1 without goed3.wav. After btUit, wrong and
        ' right clicks set fout3.wav and goed3.wav.
        Click(f.btAan)
        Assert.True(f.btUit.Visible And f.uit.Visible)
        Assert.False(f.aan.Visible)
        Click(f.lb1a) : Ticks()
        ' Appending "" turns a Nothing URL into an empty string, so EndsWith can run.
        Assert.False((f.audio1.URL & "").EndsWith("goed3.wav"))
        Click(f.btUit)
        Assert.True(f.btAan.Visible And f.aan.Visible)
        Click(f.lb2) : Tick(f.Timer100)
        Assert.EndsWith("fout3.wav", f.audio1.URL)
        Click(f.lb2a) : Tick(f.Timer100)
        Assert.EndsWith("goed3.wav", f.audio1.URL)
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Start()
        Assert.True(StartsOnClick(f.mnRapport, "Rapport-t.exe"))
    End Sub

    <Fact>
    Public Sub AuthorWebsiteAndHelpPanelsOpenAndClose()
        Start()
        Click(f.mnAuteur)
        ' mnAuteur opens the author and info panels together with btSluiten, and btSluiten closes
        ' both.
        Assert.True(f.auteurspanel.Visible And f.infopanel.Visible And f.btSluiten.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible Or f.infopanel.Visible)
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        ' auteur2 opens the same web panel as mnWebstek.
        Click(f.auteur2)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Choose(f.mn2)
        Click(f.btUitleg)
        Assert.True(f.uitleg.Visible And f.auteurspanel.Visible)
        ' The uitleg text follows the chosen exercise: for exercise 2 it mentions GISTEREN, and
        ' for exercise 4 the infinitive.
        Assert.Contains("GISTEREN", f.uit1.Text)
        Click(f.btgesloten)
        Assert.False(f.uitleg.Visible Or f.auteurspanel.Visible)
        Choose(f.mn4)
        Assert.Contains("infinitief", f.uit1.Text)
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' EndsOnClick gets the executable path and the steps: the name box, typed text, a Tab key,
        ' more text, btSluit, and last btStop, whose click should end the program.
        Assert.True(EndsOnClick(Of deelwoord5)("C:\Cyrono-cd\taal\32-Deelwoord---ontkurkte-fles.exe",
            Function(x) x.tbNaam, Function(x) "type Tim", Function(x) "key Tab", Function(x) "type Test",
            Function(x) x.btSluit, Function(x) x.btStop))
    End Sub

End Class
