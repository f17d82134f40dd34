' Tests drive the participle-drill window through its controls and timers to check name entry,
' menu switching, per-answer feedback and counting, the end-of-exercise evaluation and its stored
' result, the correction sound and the side panels. Each test calls Start or opens the form
' itself, then alternates clicks or typed answers with explicit timer ticks, because the form
' advances only when Timer100, Timer2000 or Timer80 fire. Play feeds a whole exercise with a
' chosen number of leading mistakes. The stop tests launch the built program instead and drive it
' with scripted keystrokes and mouse moves.
Imports Deelwoord___geroepen_genomen
Imports Xunit

Public Class DeelwoordGeroepenGenomenTests
    Implements IDisposable

    ''' <summary>
    ''' Form under test. xUnit builds a fresh class instance per test and calls Dispose afterwards,
    ''' so each test gets its own window.
    ''' </summary>
    Private f As deelwoord4

    ' Infinitives of sentences 1-10 (exercise 2, ge + infinitive) and the stems after "ge" of exercise 3.
    Private ReadOnly Infinitief() As String = {"zien", "vallen", "roepen", "lopen", "lezen", "braden", "bakken", "lachen", "dragen", "varen"}
    ''' <summary>
    ''' Eleven stems: Play answers the first seven with "ge" and the last four (begrepen,
    ''' vertrokken, overleden, ontgonnen) without it.
    ''' </summary>
    Private ReadOnly Stam3() As String = {"zongen", "grepen", "floten", "vochten", "zwommen", "troffen", "kozen", "begrepen", "vertrokken", "overleden", "ontgonnen"}
    ' The participles that exercise 4 asks for, sentences 1-20.
    Private ReadOnly Deelwoord() As String = {"gezien", "gevallen", "geroepen", "gelopen", "gelezen", "gebraden", "gebakken", "gelachen", "gedragen", "gevaren",
        "gezongen", "gegrepen", "gefloten", "gevochten", "gezwommen", "getroffen", "gekozen", "begrepen", "vertrokken", "overleden"}

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The two stop tests never assign f, so the Nothing check keeps Dispose from failing
        ' there.
        If f IsNot Nothing Then f.Close()
    End Sub

    ''' <summary>Opens the window and enters a name; exercise 1 starts.</summary>
    Private Sub Start()
        ' Name and family name are both filled and acceptable, so btSluit closes the name panel,
        ' and one Timer100 tick shows the first sentence of exercise 1.
        f = Open(Of deelwoord4)()
        f.tbNaam.Text = "Piet"
        f.tbFam.Text = "Jansen"
        Click(f.btSluit)
        Tick(f.Timer100)
    End Sub

    Private Sub Choose(menu As ToolStripMenuItem)
        ' One Timer100 tick after the menu click is needed before the new panel's texts can be
        ' asserted.
        Click(menu)
        Tick(f.Timer100)
    End Sub

    ''' <summary>The ticks that follow an answer: the score, then the next step.</summary>
    Private Sub Ticks()
        Tick(f.Timer100)
        ' Timer2000 is ticked only when the form has armed it, so the step to the next sentence
        ' happens only when the form scheduled one.
        If f.Timer2000.Enabled Then Tick(f.Timer2000)
    End Sub

    Private Sub Answer(box As TextBox, text As String)
        box.Text = text
        ' btVerbeter checks whatever box was just filled, and Ticks then lets the score and any
        ' next step appear.
        Click(f.btVerbeter)
        Ticks()
    End Sub

    ''' <summary>Plays exercise 1 to 4 to its end, with the given number of wrong answers on the first sentence.</summary>
    Private Sub Play(exercise As Integer, fouten As Integer)
        ' Exercise must be 1 to 4; any other value indexes outside the four-menu array and throws.
        Choose({f.mn1, f.mn2, f.mn3, f.mn4}(exercise - 1))
        Dim verbs() As Label = {f.lb1a, f.lb2a, f.lb3a, f.lb4a, f.lb5a, f.lb6a, f.lb7a, f.lb8a, f.lb9a, f.lb10a}
        Dim boxes() As TextBox = {f.tb1, f.tb2, f.tb3, f.tb4, f.tb5, f.tb6, f.tb7, f.tb8, f.tb9, f.tb10}
        ' All mistakes land on the first sentence: a click on the sentence label lb1 instead of
        ' its verb in exercise 1, the misspelling "gezein" in exercise 4, and "x" in the first
        ' stem box otherwise.
        For k As Integer = 1 To fouten
            If exercise = 1 Then
                Click(f.lb1) : Ticks()
            ElseIf exercise = 4 Then
                Answer(f.tb1, "gezein")
            Else
                Answer(f.stam1a, "x")
            End If
        Next
        If exercise = 1 Then
            ' Twenty sentences reuse the ten verb labels, so i Mod 10 picks the label; for
            ' example, i = 13 clicks lb4a.
            For i As Integer = 0 To 19
                Click(verbs(i Mod 10)) : Ticks()
            Next
        ElseIf exercise = 4 Then
            ' Participles 0-9 go into tb1 to tb10, and participles 10-19 go into the same ten
            ' boxes a second time.
            For i As Integer = 0 To 19
                Answer(boxes(i Mod 10), Deelwoord(i))
            Next
        ElseIf exercise = 2 Then
            ' Four parts per sentence over ten infinitives give the 40 right answers that the
            ' exercise-2 test row expects.
            For Each stam In Infinitief
                Answer(f.stam1a, stam)
                Answer(f.ge2, "ge")
                Answer(f.stam2a, stam)
                Answer(f.pv1a, "ge" & stam)
            Next
        Else
            ' Seven stems with four parts and four stems with three parts give 28 + 12 = 40 right
            ' answers, the count in the exercise-3 row.
            For i As Integer = 0 To 10
                Answer(f.stam1a, Stam3(i))
                If i < 7 Then Answer(f.ge2, "ge")
                Answer(f.stam2a, Stam3(i))
                ' For i = 7 this types "begrepen" without a prefix.
                Answer(f.pv1a, If(i < 7, "ge", "") & Stam3(i))
            Next
        End If
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRudeName()
        f = Open(Of deelwoord4)()
        ' Before the tick the name panel may not yet be in place; the tick positions it at the
        ' top-left corner.
        Tick(f.Timer100)
        Assert.True(f.naampanel.Visible)
        Assert.Equal(New Point(0, 0), f.naampanel.Location)
        Click(f.btSluit)
        Assert.True(f.Raad.Visible)
        Assert.True(f.btOK.Visible)
        Click(f.btOK)
        Assert.False(f.Raad.Visible)
        ' A word from the refused list keeps the name panel up, and so does an empty family name.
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
        Assert.Equal("gezien", f.lb1a.Text)
        Assert.Contains("gezien", f.lb1.Text)
        Assert.False(f.lb2.Visible)
        ' The evaluation greeting is the first name followed by " !".
        Assert.Equal("Piet !", f.lbEv2.Text)
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Start()
        Choose(f.mn2)
        Assert.True(f.Panel2.Visible)
        Assert.False(f.Panel1.Visible)
        Assert.Equal("zien", f.infini.Text)
        Assert.Contains("gezien", f.zin.Text)
        Answer(f.stam1a, "zien")
        Assert.Equal("2", f.lbTel2.Text)
        Assert.False(f.ge2x.Visible)
        Choose(f.mn3)
        Assert.Equal("0", f.lbTel2.Text)
        Assert.Equal("zingen", f.infini.Text)
        Assert.Contains("gezongen", f.zin.Text)
        Assert.True(f.ge2x.Visible)
        Answer(f.stam1a, "zongen")
        Assert.Equal("2", f.lbTel3.Text)
        Choose(f.mn4)
        Assert.True(f.Panel3.Visible)
        Assert.Equal("zien", f.infinitief.Text)
        Answer(f.tb1, "gezien")
        Assert.Equal("2", f.lbTel4.Text)
        Assert.Contains("gevallen", f.lb2b.Text)
        Assert.Equal(Color.PaleGoldenrod, f.tb2.BackColor)
        Choose(f.mn1)
        Assert.True(f.Panel1.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("0", f.lbTel4.Text)
        Assert.Equal("0", f.lbGoed.Text)
    End Sub

    <Fact>
    Public Sub AnswersGiveFeedbackAndCount()
        Start()
        ' A wrong click shows the right participle in raad4 and raises lbFout, but the sentence
        ' counter stays at 1.
        Click(f.lb1) : Tick(f.Timer100)
        Assert.True(f.raad4.Visible)
        Assert.Equal("gezien ?", f.raad4b.Text)
        Assert.Equal("1", f.lbFout.Text)
        Assert.Equal("1", f.lbTel1.Text)
        Click(f.lb1a) : Tick(f.Timer100)
        Assert.True(f.raad1.Visible)
        Assert.False(f.raad4.Visible)
        Assert.Equal("Flink zo, Piet !   Doe zo voort.", f.raad1.Text)
        Assert.Equal("1", f.lbGoed.Text)
        Assert.False(f.lb2.Visible)
        ' The next sentence appears only after Timer2000, not on the correct click itself.
        Tick(f.Timer2000)
        Assert.True(f.lb2.Visible)
        Assert.Equal("gevallen", f.lb2a.Text)
        ' exercise 2: a wrong part turns blue, shows the right one, gets the cursor and can be wiped
        Choose(f.mn2)
        Answer(f.stam1a, "zien")
        Answer(f.ge2, "gi")
        Assert.Equal(Color.LightSkyBlue, f.ge2.BackColor)
        Assert.Equal("ge", f.hulp.Text)
        Assert.True(f.raad3.Visible)
        Assert.True(f.btWissen.Visible)
        ' Focus is moved away first, so the assertion shows that the Timer80 tick itself brings
        ' the cursor back to the wrong box.
        f.btVerbeter.Focus()
        Tick(f.Timer80)
        Assert.Same(f.ge2, f.ActiveControl)
        Click(f.btWissen)
        Assert.Equal("", f.ge2.Text)
        Answer(f.ge2, "ge")
        Assert.False(f.raad3.Visible)
        Assert.Equal("3", f.lbTel2.Text)
        Assert.Equal("2", f.lbGoed.Text)
        ' Counts restart with the menu choice: had the exercise-1 mistake carried over, lbFout
        ' would read 2.
        Assert.Equal("1", f.lbFout.Text)
        Assert.Equal("2", f.lbTot.Text)
        Assert.Equal("3", f.lbOp.Text)
        ' exercise 4: a wrong word shows the right one
        Choose(f.mn4)
        Answer(f.tb1, "gezein")
        Assert.Equal("ge", f.pv1.Text)
        Assert.Equal("zien", f.pv2.Text)
        Assert.Equal("1", f.lbTel4.Text)
    End Sub

    ''' <summary>
    ''' Rows give exercise, leading mistakes, pass mark, evaluation text, stored test name and right
    ''' count. Two mistakes still pass exercise 4 while three fail, and four pass exercise 2 while
    ''' five fail exercise 3.
    ''' </summary>
    <Theory>
    <InlineData(1, 0, "+", "Alles   juist ! Bravo,", "1. VD GELACHEN, GEBONDEN EN BEGREPEN -- op vd klikken", 20)>
    <InlineData(4, 2, "+", "Twee fouten ! Toch goed gewerkt,", "4. VD GELACHEN, GEBONDEN EN BEGREPEN -- vd invullen", 20)>
    <InlineData(4, 3, "-", "Te veel fouten ! Goed nadenken,", "4. VD GELACHEN, GEBONDEN EN BEGREPEN -- vd invullen", 20)>
    <InlineData(2, 4, "+", "Vier   fouten ! Toch nog goed gewerkt,", "2. VD GEBAKKEN -- vd samenstellen", 40)>
    <InlineData(3, 5, "-", "Te veel fouten ! Goed nadenken,", "3. VD GENOMEN -- vd samenstellen", 40)>
    Public Sub EvaluationShowsTheScoreAndWritesAResult(exercise As Integer, fouten As Integer, voldoende As String, tekst As String, proef As String, goed As Integer)
        Start()
        Play(exercise, fouten)
        Assert.True(f.evaluatiepanel.Visible)
        Assert.Equal(tekst, f.lbEv1.Text)
        Assert.Equal(voldoende, f.voldoende.Text)
        ' The last stored row must carry the same test name, counts, pass mark and both names.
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
        ' While btAan's state is active, a correct click must not load goed3.wav; the & "" turns a
        ' Nothing URL into text before EndsWith.
        Click(f.btAan)
        Assert.True(f.btUit.Visible)
        Click(f.lb1a) : Ticks()
        Assert.False((f.audio1.URL & "").EndsWith("goed3.wav"))
        Click(f.btUit)
        Assert.True(f.btAan.Visible)
        ' After btUit, a wrong click loads fout3.wav and a right click loads goed3.wav.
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
        Choose(f.mn3)
        Click(f.btUitleg)
        Assert.True(f.uitleg.Visible)
        Assert.Contains("wij-vorm", f.uit1.Text)
        Click(f.btgesloten)
        Assert.False(f.uitleg.Visible)
        Choose(f.mn4)
        Assert.Contains("infinitief", f.uit1.Text)
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' Both names are typed, then confirmed with btSluit, and the program must end on the
        ' btStop click.
        Assert.True(EndsOnClick(Of deelwoord4)("C:\Cyrono-cd\taal\31-Deelwoord---geroepen-genomen.exe",
            Function(x) x.tbNaam, Function(x) "type Tim", Function(x) x.tbFam, Function(x) "type Test",
            Function(x) x.btSluit, Function(x) x.btStop))
    End Sub

    <Fact>
    Public Sub MenuStopEndsTheProgram()
        Assert.True(EndsOnClick(Of deelwoord4)("C:\Cyrono-cd\taal\31-Deelwoord---geroepen-genomen.exe",
            Function(x) x.tbNaam, Function(x) "type Tim", Function(x) x.tbFam, Function(x) "type Test",
            Function(x) x.btSluit, Function(x) MenuClick(x), Function(x) "key Up Return"))
    End Sub

    ''' <summary>xdotool's words for a click on the menu title "Menu".</summary>
    Private Shared Function MenuClick(x As deelwoord4) As String
        ' The title's centre is taken in MenuStrip coordinates and converted to the screen; with X
        ' 0 and width 50, x becomes 25 by integer division.
        Dim b = x.mn0.Bounds
        Dim point = x.MenuStrip1.PointToScreen(New Point(b.X + b.Width \ 2, b.Y + b.Height \ 2))
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

End Class
