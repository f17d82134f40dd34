' These tests drive the participle exercise window through name entry, the four exercises,
' feedback, the final evaluation, the sound buttons, the help panels and exiting. Each test checks
' visible controls, counters and the saved result row. The field f holds the window a test opened,
' and Dispose closes it. The helpers build on each other: Start must run first, Choose picks a
' set, Answer types a reply, presses btVerbeter and calls Ticks, and Play uses the three word
' tables to finish a whole set.
Imports Deelwoord___spelend_kind
Imports Xunit

Public Class DeelwoordSpelendKindTests
    Implements IDisposable

    ''' <summary>
    ''' Stays Nothing in tests that never open the window, such as the two stop tests, which is why
    ''' Dispose checks it first.
    ''' </summary>
    Private f As deelwoord7

    ' Infinitive, ending and noun of sentences 1-10 (exercise 2) and 11-20 (exercise 3); the participle is infinitive & ending.
    Private ReadOnly Stam() As String = {"vermoeien", "verwachten", "beslissen", "vervelen", "ontsnappen", "troosten", "redden", "vechten", "slippen", "niezen",
        "blaffen", "terugkeren", "razen", "juichen", "aanmeren", "doorstappen", "spelen", "vertrekken", "winnen", "genieten"}
    ''' <summary>
    ''' The three tables are parallel, so index i of each belongs to one sentence: 0-9 is exercise 2
    ''' and 10-19 is exercise 3. For example, index 3 gives "vervelen" &amp; "d" = "vervelend" with
    ''' the noun "werkje".
    ''' </summary>
    Private ReadOnly Uitgang() As String = {"de", "de", "de", "d", "d", "de", "de", "de", "de", "d",
        "de", "de", "de", "de", "de", "de", "de", "de", "de", "de"}
    Private ReadOnly Naamwoord() As String = {"reis", "ogen", "wedstrijd", "werkje", "gas", "woorden", "engel", "jongens", "vrachtwagen", "meisje",
        "hond", "klacht", "man", "menigte", "boot", "wandelaars", "kleuters", "trein", "ploeg", "oudjes"}

    Public Sub Dispose() Implements IDisposable.Dispose
        If f IsNot Nothing Then f.Close()
    End Sub

    ''' <summary>Opens the window and enters a name; exercise 1 starts.</summary>
    Private Sub Start()
        ' Start ends with exercise 1 on sentence 1. NameEntryRefusesAnEmptyOrRudeName checks that
        ' state after the same steps.
        f = Open(Of deelwoord7)()
        f.tbNaam.Text = "Piet"
        f.tbFam.Text = "Jansen"
        ' Panel1 only replaces the name panel after the Timer100 tick that follows btSluit.
        Click(f.btSluit)
        Tick(f.Timer100)
    End Sub

    Private Sub Choose(menu As ToolStripMenuItem)
        Click(menu)
        Tick(f.Timer100)
    End Sub

    ''' <summary>The ticks that follow an answer: the score, then the next step.</summary>
    Private Sub Ticks()
        Tick(f.Timer100)
        ' Timer2000 is ticked only when it is enabled, so Ticks also works after answers that
        ' leave it stopped.
        If f.Timer2000.Enabled Then Tick(f.Timer2000)
    End Sub

    Private Sub Answer(box As TextBox, text As String)
        box.Text = text
        Click(f.btVerbeter)
        Ticks()
    End Sub

    ''' <summary>Plays exercise 1 to 4 to its end, with the given number of wrong answers on the first sentence.</summary>
    Private Sub Play(exercise As Integer, fouten As Integer)
        ' Indexing the literal by exercise - 1 picks the menu item; for example, exercise 3 picks
        ' mn3. Values outside 1 to 4 throw.
        Choose({f.mn1, f.mn2, f.mn3, f.mn4}(exercise - 1))
        Dim words() As Label = {f.lb1a, f.lb2a, f.lb3a, f.lb4a, f.lb5a, f.lb6a, f.lb7a, f.lb8a, f.lb9a, f.lb10a}
        Dim boxes() As TextBox = {f.tb1, f.tb2, f.tb3, f.tb4, f.tb5, f.tb6, f.tb7, f.tb8, f.tb9, f.tb10}
        ' All wrong answers go to the first sentence before any right one. In exercise 1, clicking
        ' the sentence label lb1 instead of the word lb1a counts as wrong. In exercises 2 and 3,
        ' "x" is typed as the infinitive, and in exercise 4, "x" is typed in tb1. A count of zero
        ' skips the loop.
        For k As Integer = 1 To fouten
            If exercise = 1 Then
                Click(f.lb1) : Ticks()
            ElseIf exercise = 4 Then
                Answer(f.tb1, "x")
            Else
                Answer(f.stam1a, "x")
            End If
        Next
        If exercise = 1 Then
            For i As Integer = 0 To 19
                ' i Mod 10 walks lb1a to lb10a twice, so i = 12 clicks lb3a. The 20 right clicks
                ' match goed = 20 in the theory data.
                Click(words(i Mod 10)) : Ticks()
            Next
        ElseIf exercise = 4 Then
            For i As Integer = 0 To 19
                ' Each box gets infinitive & ending; for example, i = 13 types "juichende" into
                ' tb4.
                Answer(boxes(i Mod 10), Stam(i) & Uitgang(i))
            Next
        Else
            ' Exercise 2 covers indexes 0-9 and exercise 3 covers 10-19. Each sentence takes four
            ' answers in the same first-row boxes, so ten sentences give the 40 right answers in
            ' the theory data.
            For i As Integer = (exercise - 2) * 10 To (exercise - 2) * 10 + 9
                Answer(f.stam1a, Stam(i))
                Answer(f.uitgang1a, Uitgang(i))
                Answer(f.naamw1, Naamwoord(i))
                Answer(f.pv1a, Stam(i) & Uitgang(i))
            Next
        End If
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRudeName()
        f = Open(Of deelwoord7)()
        Tick(f.Timer100)
        Assert.True(f.naampanel.Visible)
        Click(f.btSluit)
        Assert.True(f.Raad.Visible)
        Assert.True(f.btOK.Visible)
        ' btOK hides the Raad advice again and leaves the name panel open.
        Click(f.btOK)
        Assert.False(f.Raad.Visible)
        ' A refused first name and an empty surname each keep naampanel open. Only the last
        ' attempt, with both names acceptable, gets through.
        f.tbNaam.Text = "ezel" : f.tbFam.Text = "Jansen"
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbNaam.Text = "Piet" : f.tbFam.Text = ""
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbFam.Text = "Jansen"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.True(f.Panel1.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("vermoeiende", f.lb1a.Text)
        Assert.Contains("vermoeiende", f.lb1.Text)
        Assert.Equal("Piet !", f.lbEv2.Text)
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Start()
        Choose(f.mn2)
        Assert.True(f.Panel2.Visible)
        Assert.False(f.Panel1.Visible)
        Assert.Equal("vermoeien", f.infini.Text)
        Answer(f.stam1a, "vermoeien")
        Assert.Equal("2", f.lbTel2.Text)
        Assert.False(f.uitgang1x.Visible)
        ' mn3 reuses the exercise 2 panel for sentences 11-20. It resets lbTel2 to "0" and shows
        ' uitgang1x, which exercise 2 keeps hidden.
        Choose(f.mn3)
        Assert.Equal("0", f.lbTel2.Text)
        Assert.Equal("blaffen", f.infini.Text)
        Assert.Contains("blaffende", f.zin.Text)
        Assert.True(f.uitgang1x.Visible)
        Answer(f.stam1a, "blaffen")
        Assert.Equal("2", f.lbTel3.Text)
        Choose(f.mn4)
        Assert.True(f.Panel3.Visible)
        Assert.Equal("vermoeien", f.infinitief.Text)
        Answer(f.tb1, "vermoeiende")
        Assert.Equal("2", f.lbTel4.Text)
        Assert.Contains("verwachtende", f.lb2b.Text)
        ' After a right participle, the next sentence is shown and its box tb2 gets the
        ' PaleGoldenrod colour.
        Assert.Equal(Color.PaleGoldenrod, f.tb2.BackColor)
        ' Returning to exercise 1 restarts its counter at "1" and zeroes lbTel4 and lbGoed.
        Choose(f.mn1)
        Assert.True(f.Panel1.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("0", f.lbTel4.Text)
        Assert.Equal("0", f.lbGoed.Text)
    End Sub

    <Fact>
    Public Sub AnswersGiveFeedbackAndCount()
        Start()
        ' A click on the sentence instead of the participle counts one fault. raad4 then shows the
        ' infinitive and ending, and lbTel1 stays at "1".
        Click(f.lb1) : Tick(f.Timer100)
        Assert.True(f.raad4.Visible)
        Assert.Equal("vermoeien", f.raad4a.Text)
        Assert.Equal("de", f.raad4b.Text)
        Assert.Equal("1", f.lbFout.Text)
        Assert.Equal("1", f.lbTel1.Text)
        Click(f.lb1a) : Tick(f.Timer100)
        Assert.True(f.raad1.Visible)
        Assert.False(f.raad4.Visible)
        Assert.Equal("Flink zo, Piet !   Doe zo voort.", f.raad1.Text)
        Assert.Equal("1", f.lbGoed.Text)
        ' The next sentence stays hidden until Timer2000 ticks.
        Assert.False(f.lb2.Visible)
        Tick(f.Timer2000)
        Assert.True(f.lb2.Visible)
        Assert.Equal("verwachtende", f.lb2a.Text)
        ' exercise 2: a wrong infinitive turns blue and can be wiped
        Choose(f.mn2)
        Answer(f.stam1a, "vermoei")
        Assert.Equal(Color.LightSkyBlue, f.stam1a.BackColor)
        Assert.True(f.raad3.Visible)
        Assert.True(f.btWissen.Visible)
        Click(f.btWissen)
        Assert.Equal("", f.stam1a.Text)
        Answer(f.stam1a, "vermoeien")
        Assert.False(f.raad3.Visible)
        Assert.Equal("2", f.lbTel2.Text)
        Assert.Equal("1", f.lbGoed.Text)
        Assert.Equal("1", f.lbFout.Text)
        Assert.Equal("1", f.lbTot.Text)
        Assert.Equal("2", f.lbOp.Text)
        ' exercise 4: an empty box is no answer; a wrong word shows the infinitive and ending
        Choose(f.mn4)
        ' lbFout was reset to "0" by choosing mn4, and an empty box leaves it there.
        Answer(f.tb1, "")
        Assert.Equal("0", f.lbFout.Text)
        Answer(f.tb1, "vermoeide")
        Assert.Equal("vermoeien", f.pv1.Text)
        Assert.Equal("de", f.pv2.Text)
        Assert.Equal("1", f.lbFout.Text)
        Assert.Equal("1", f.lbTel4.Text)
    End Sub

    <Theory>
    <InlineData(1, 0, "+", "Alles   juist ! Bravo,", "picBlij", "1. OD BIJ NAAMWOORD -- op vd klikken", 20)>
    <InlineData(4, 2, "+", "Twee fouten ! Toch goed gewerkt,", "picFier", "4. OD BIJ NAAMWOORD -- vd invullen", 20)>
    <InlineData(1, 3, "-", "Te veel fouten ! Goed nadenken,", "picSip", "1. OD BIJ NAAMWOORD -- op vd klikken", 20)>
    <InlineData(2, 1, "+", "Maar één fout ! Flink zo,", "picBlij", "2. OD BIJ NAAMWOORD -- vd samenstellen: een dansend kind", 40)>
    <InlineData(3, 4, "+", "Vier   fouten ! Toch nog goed gewerkt,", "picFier", "3. OD BIJ NAAMWOORD -- vd samenstellen: de juichende mensen", 40)>
    <InlineData(2, 5, "-", "Te veel fouten ! Goed nadenken,", "picSip", "2. OD BIJ NAAMWOORD -- vd samenstellen: een dansend kind", 40)>
    Public Sub EvaluationShowsTheScoreAndWritesAResult(exercise As Integer, fouten As Integer, voldoende As String, tekst As String, pic As String, proef As String, goed As Integer)
        ' For 20-answer sets, 0 or 2 faults pass and 3 fail. For 40-answer sets, 1 or 4 pass and 5
        ' fail. The fout column must equal fouten because only the first sentence got wrong
        ' answers.
        Start()
        Play(exercise, fouten)
        Assert.True(f.evaluatiepanel.Visible)
        Assert.Equal(tekst, f.lbEv1.Text)
        ' Single throws unless exactly one of the three pictures is visible.
        Assert.Equal(pic, {f.picBlij, f.picFier, f.picSip}.Single(Function(p) p.Visible).Name)
        Assert.Equal(voldoende, f.voldoende.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal(proef, CStr(row("proef")))
        Assert.Equal(goed, CInt(row("goed")))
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
        Click(f.lb1a) : Ticks()
        ' Appending "" lets EndsWith run even when URL is Nothing. While btUit is shown, a right
        ' answer does not set goed3.wav.
        Assert.False((f.audio1.URL & "").EndsWith("goed3.wav"))
        Click(f.btUit)
        Assert.True(f.btAan.Visible)
        ' After btUit, a wrong answer sets fout3.wav and a right one sets goed3.wav.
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
    Public Sub HelpWebsiteAndAuthorPanelsOpenAndClose()
        Start()
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible)
        Assert.True(f.infopanel.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
        Assert.False(f.infopanel.Visible)
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.webstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Choose(f.mn2)
        Click(f.btUitleg)
        Assert.True(f.uitleg.Visible)
        Assert.Contains("noemvorm", f.uit1.Text)
        Click(f.btgesloten)
        Assert.False(f.uitleg.Visible)
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' The arguments pair a control selector with the input sent to it: the two names are
        ' typed, btSluit closes the name panel, and btStop is clicked last.
        Assert.True(EndsOnClick(Of deelwoord7)("C:\Cyrono-cd\taal\34-Deelwoord---spelend-kind.exe",
            Function(x) x.tbNaam, Function(x) "type Tim", Function(x) x.tbFam, Function(x) "type Test",
            Function(x) x.btSluit, Function(x) x.btStop))
    End Sub

    <Fact>
    Public Sub MenuStopEndsTheProgram()
        Assert.True(EndsOnClick(Of deelwoord7)("C:\Cyrono-cd\taal\34-Deelwoord---spelend-kind.exe",
            Function(x) x.tbNaam, Function(x) "type Tim", Function(x) x.tbFam, Function(x) "type Test",
            Function(x) x.btSluit, Function(x) MenuClick(x), Function(x) "key Up Return"))
    End Sub

    ''' <summary>xdotool's words for a click on the menu title "Menu".</summary>
    Private Shared Function MenuClick(x As deelwoord7) As String
        Dim b = x.mn0.Bounds
        ' The centre of mn0 is converted from MenuStrip1 client coordinates to screen coordinates.
        ' For example, bounds at X 4, Y 2 with width 40 and height 20 give the client point (24,
        ' 12).
        Dim point = x.MenuStrip1.PointToScreen(New Point(b.X + b.Width \ 2, b.Y + b.Height \ 2))
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

End Class
