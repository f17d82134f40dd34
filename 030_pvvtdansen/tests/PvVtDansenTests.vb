' Tests that drive the pv_vt_dansen window through its controls: they fill in boxes, click buttons
' and menu items, fire timers by hand, and then check labels, colours, visibility and the result
' row that was saved. The helpers build on one another. Start opens the window and logs in. Choose
' starts an exercise. Answer types a reply, corrects it and runs the ticks that follow. Play runs
' a whole exercise with a set number of mistakes. Every helper works on the window held in f, so
' Start (or Open) must come first.
Imports pv_vt___dansen
Imports Xunit

Public Class PvVtDansenTests
    Implements IDisposable

    ''' <summary>
    ''' Holds the window under test. It is set by Start or by the test itself, and it is closed
    ''' again in Dispose.
    ''' </summary>
    Private f As pv_vt_dansen

    ' Stem and ending of sentences 1-10 (exercise 2) and 11-20 (exercise 3), as btVerbeter expects them.
    Private ReadOnly Stam() As String = {"raak", "snap", "mis", "werk", "smaak", "deel", "droom", "schrob", "schreeuw", "luister",
        "ontdek", "vergis", "misluk", "verwittig", "bedoel", "bedreig", "stofzuig", "vergader", "verhuis", "beloof"}
    ''' <summary>
    ''' Entry i belongs with Stam(i), and together they form the past tense. For example, index 0
    ''' gives "raak" &amp; "ten" = "raakten", which is the first verb shown in exercise 1.
    ''' </summary>
    Private ReadOnly Uitgang() As String = {"ten", "te", "ten", "te", "te", "de", "de", "de", "den", "den",
        "te", "te", "ten", "de", "den", "den", "de", "de", "den", "den"}

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards. The guard covers a test
    ''' that failed before the window was opened.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If f IsNot Nothing Then f.Close()
    End Sub

    ''' <summary>Opens the window and enters a name; exercise 1 starts.</summary>
    Private Sub Start()
        ' The name test shows that Panel1 and the first sentence appear only after the Timer100
        ' tick that follows btSluit, so the tick is part of starting.
        f = Open(Of pv_vt_dansen)()
        f.tbNaam.Text = "Tim"
        f.tbFam.Text = "Peeters"
        Click(f.btSluit)
        Tick(f.Timer100)
    End Sub

    ''' <summary>
    ''' As with login, the chosen exercise only shows after one Timer100 tick.
    ''' </summary>
    Private Sub Choose(menu As ToolStripMenuItem)
        Click(menu)
        Tick(f.Timer100)
    End Sub

    ''' <summary>The ticks that follow an answer: the score, then the next step.</summary>
    Private Sub Ticks()
        Tick(f.Timer100)
        ' Timer2000 is ticked only when the answer turned it on, so a step that does not enable it
        ' is not pushed on.
        If f.Timer2000.Enabled Then Tick(f.Timer2000)
    End Sub

    ''' <summary>
    ''' Each reply goes through btVerbeter and the ticks that follow it, so counters and score
    ''' labels are already updated when Answer returns.
    ''' </summary>
    Private Sub Answer(box As TextBox, text As String)
        box.Text = text
        Click(f.btVerbeter)
        Ticks()
    End Sub

    ''' <summary>The past tense of sentence i + 1, with a capital where the sentence begins with it.</summary>
    Private Function Pv(i As Integer) As String
        Dim word = Stam(i) & Uitgang(i)
        ' Indices 6, 9, 13 and 17 are sentences 7, 10, 14 and 18. For i = 6, "droom" & "de"
        ' becomes "Droomde".
        If i = 6 Or i = 9 Or i = 13 Or i = 17 Then word = Char.ToUpper(word(0)) & word.Substring(1)
        Return word
    End Function

    ''' <summary>Plays exercise 1 to 4 to its end, with the given number of wrong answers on the first sentence.</summary>
    Private Sub Play(exercise As Integer, fouten As Integer)
        ' Picks the menu item by exercise minus 1. A number outside 1 to 4 throws
        ' IndexOutOfRangeException.
        Choose({f.mn1, f.mn2, f.mn3, f.mn4}(exercise - 1))
        Dim verbs() As Label = {f.lb1a, f.lb2a, f.lb3a, f.lb4a, f.lb5a, f.lb6a, f.lb7a, f.lb8a, f.lb9a, f.lb10a}
        Dim boxes() As TextBox = {f.tb1, f.tb2, f.tb3, f.tb4, f.tb5, f.tb6, f.tb7, f.tb8, f.tb9, f.tb10}
        ' The wrong answers all land on the first sentence. In exercise 1 that means clicking the
        ' sentence label lb1 rather than the verb label. In exercise 4 it is typing "x" in tb1,
        ' and in exercises 2 and 3 it is typing "x" in stam1a.
        For k As Integer = 1 To fouten
            If exercise = 1 Then
                Click(f.lb1) : Ticks()
            ElseIf exercise = 4 Then
                Answer(f.tb1, "x")
            Else
                Answer(f.stam1a, "x")
            End If
        Next
        ' Exercises 1 and 4 cover all 20 sentences on ten controls, so i Mod 10 reuses them: i =
        ' 13 uses lb4a or tb4. Exercise 2 takes sentences 1 to 10 and exercise 3 takes 11 to 20,
        ' with five answers per sentence, which gives the 50 right steps checked later.
        For i As Integer = 0 To 19
            If exercise = 1 Then
                Click(verbs(i Mod 10)) : Ticks()
            ElseIf exercise = 4 Then
                Answer(boxes(i Mod 10), Pv(i))
            ElseIf (exercise = 2 And i < 10) Or (exercise = 3 And i >= 10) Then
                Answer(f.stam1a, Stam(i))
                Answer(f.uitgang1a, Uitgang(i))
                Answer(f.stam2a, Stam(i))
                Answer(f.uitgang2a, Uitgang(i))
                Answer(f.pv1a, Pv(i))
            End If
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRudeNameThenStartsExerciseOne()
        f = Open(Of pv_vt_dansen)()
        Assert.True(f.naampanel.Visible)
        ' An empty first name and "gek" are both refused. The hint has to be dismissed with btOK
        ' before the name panel can be used again.
        For Each naam In {"", "gek"}
            f.tbNaam.Text = naam
            f.tbFam.Text = "Peeters"
            Click(f.btSluit)
            Assert.True(f.Raad.Visible)
            Click(f.btOK)
            Assert.False(f.Raad.Visible)
            Assert.True(f.naampanel.Visible)
        Next
        f.tbNaam.Text = "Tim"
        ' An empty family name is refused as well, and the name panel stays open.
        f.tbFam.Text = ""
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbFam.Text = "Peeters"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.True(f.Panel1.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("raakten", f.lb1a.Text)
        Assert.Contains("raakten", f.lb1.Text)
        Assert.Equal("Stel telkens de  JA-NEE-vraag, Tim !", f.raad0.Text)
        Assert.Equal({"0", "0", "0", "0"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Start()
        Dim counters() As Label = {f.lbTel1, f.lbTel2, f.lbTel3, f.lbTel4}
        ' Exercises 2 and 3 share Panel2 and the infini label. Only the first verb differs.
        Dim panels() As Panel = {f.Panel1, f.Panel2, f.Panel2, f.Panel3}
        Dim words() As Label = {f.lb1a, f.infini, f.infini, f.infinitief}
        Dim verbs() As String = {"raakten", "raken", "ontdekken", "raken"}
        For i As Integer = 0 To 3
            Choose({f.mn1, f.mn2, f.mn3, f.mn4}(i))
            For j As Integer = 0 To 3
                Assert.Equal(If(i = j, "1", "0"), counters(j).Text)
            Next
            Assert.True(panels(i).Visible)
            Assert.Equal(verbs(i), words(i).Text)
            Assert.Equal(i > 0, f.btVerbeter.Visible)
        Next
        Assert.Equal(New Point(148, 90), f.tb1.Location)
        Assert.Equal("", f.tb2.Text)
    End Sub

    <Fact>
    Public Sub ClickingTheVerbCountsRightAndWrong()
        Start()
        Click(f.lb1)
        Ticks()
        Assert.True(f.raad4.Visible)
        Assert.Equal("Raakten", f.raad4a.Text)
        Assert.Equal("1", f.lbTel1.Text)
        Click(f.lb1a)
        Ticks()
        Assert.Equal("2", f.lbTel1.Text)
        ' One right and one wrong answer. The last label equals the sum of right and wrong, which
        ' matches the 5 + 2 = 7 in the stem-and-ending test.
        Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        Assert.False(f.raad4.Visible)
        Assert.Equal("snapte", f.lb2a.Text)
        Assert.True(f.lb2.Visible)
    End Sub

    <Fact>
    Public Sub ExerciseOneEndsInItsEvaluationAndResult()
        Start()
        Play(1, 0)
        Assert.True(f.evaluatiepanel.Visible)
        Assert.True(f.picBlij.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("1-PV-VT-DANSEN", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
    End Sub

    <Fact>
    Public Sub TwentySentencesPassWithTwoMistakesNotThree()
        Start()
        Play(1, 2)
        Assert.True(f.picFier.Visible)
        Assert.Equal("+", LastResult("taalpunten.sdf")("voldoende"))
        ' Exercise 4 runs on the same window straight after exercise 1 ended, without logging in
        ' again.
        Play(4, 3)
        Assert.True(f.picSip.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("4-PV-VT-DANSEN", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(3L, CLng(row("fout")))
        Assert.Equal("-", row("voldoende"))
    End Sub

    <Fact>
    Public Sub BuildingTheVerbGoesStemEndingStemEndingWhole()
        Start()
        Choose(f.mn2)
        Answer(f.stam1a, "raken")
        Assert.Equal(Color.LightSkyBlue, f.stam1a.BackColor)
        Assert.True(f.raad3.Visible)
        Assert.True(f.btWissen.Visible)
        Click(f.btWissen)
        Assert.Equal("", f.stam1a.Text)
        ' a mouse click on the button takes the focus; Timer80 gives it back to the box
        f.btVerbeter.Focus()
        Click(f.btVerbeter)
        Tick(f.Timer80)
        Assert.Same(f.stam1a, f.ActiveControl)
        Tick(f.Timer100)
        ' The two wrong answers are "raken" and the empty box corrected after btWissen. The
        ' counter stays at 1 until "raak" is accepted.
        Answer(f.stam1a, "raak")
        Assert.Equal("2", f.lbTel2.Text)
        Assert.False(f.uitgang1x.Visible)
        Answer(f.uitgang1a, "ten")
        Answer(f.stam2a, "raak")
        Answer(f.uitgang2a, "ten")
        Answer(f.pv1a, "raakten")
        ' Five right steps finish sentence 1 and move the counter to "6-". The trailing dash marks
        ' the first step of a new sentence, the same value that btWissen matches.
        Assert.Equal("6-", f.lbTel2.Text)
        Assert.Equal("snappen", f.infini.Text)
        Assert.Equal("", f.uitgang1a.Text)
        Assert.Equal({"5", "2", "5", "7"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
    End Sub

    <Fact>
    Public Sub FiftyStepsPassWithFourMistakesNotFive()
        Start()
        Play(2, 4)
        Assert.True(f.picFier.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("2-PV-VT-DANSEN", CStr(row("proef")))
        Assert.Equal(50L, CLng(row("goed")))
        Assert.Equal("+", row("voldoende"))
        ' Exercise 3 runs on the same window after exercise 2. Five mistakes on its first sentence
        ' turn the result to "-".
        Play(3, 5)
        Assert.True(f.picSip.Visible)
        row = LastResult("taalpunten.sdf")
        Assert.StartsWith("3-PV-VT-DANSEN", CStr(row("proef")))
        Assert.Equal(5L, CLng(row("fout")))
        Assert.Equal("-", row("voldoende"))
    End Sub

    <Fact>
    Public Sub TypingAWrongVerbShowsItsParts()
        Start()
        Choose(f.mn4)
        ' "raakte" is one letter short. The window shows the correct stem and ending in pv1 and
        ' pv3 and marks the box in light sky blue.
        Answer(f.tb1, "raakte")
        Assert.Equal({"raak", "ten"}, {f.pv1.Text, f.pv3.Text})
        Assert.Equal(Color.LightSkyBlue, f.tb1.BackColor)
        Assert.True(f.raad3.Visible)
        Answer(f.tb1, "raakten")
        Assert.Equal("2", f.lbTel4.Text)
        Assert.Equal("", f.pv1.Text)
        Assert.Equal(New Point(107, 135), f.tb2.Location)
        Assert.Equal("snappen", f.infinitief.Text)
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Start()
        ' btAan switches the sound off. After that, a wrong click leaves the player URL empty, and
        ' btUit brings the "fout3.wav" sound back.
        Click(f.btAan)
        Assert.True(f.uit.Visible)
        Assert.True(f.btUit.Visible)
        Click(f.lb1)
        Ticks()
        Assert.Equal("", f.audio1.URL)
        Click(f.btUit)
        Assert.True(f.aan.Visible)
        Click(f.lb1)
        Ticks()
        Assert.EndsWith("fout3.wav", f.audio1.URL)
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Start()
        Assert.True(StartsOnClick(f.mnRapport, "Rapport-t.exe"))
    End Sub

    <Fact>
    Public Sub WebsiteAuthorAndExplanationPanelsOpenAndClose()
        Start()
        ' The webstek label and the mnWebstek menu item open the same webpanel, and btCyronoStop
        ' closes it in both cases.
        Click(f.webstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible)
        Assert.True(f.infopanel.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
        Choose(f.mn2)
        ' The explanation opens together with auteurspanel, and btgesloten closes both, which the
        ' last two asserts check.
        Click(f.btUitleg)
        Assert.True(f.uitleg.Visible)
        Assert.Contains("STAM", f.uit1.Text)
        Click(f.btgesloten)
        Assert.False(f.uitleg.Visible)
        Assert.False(f.auteurspanel.Visible)
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of pv_vt_dansen)("C:\Cyrono-cd\taal\23-pv-vt---dansen.exe", Function(x) x.tbNaam, Function(x) "type Tim",
                                                  Function(x) "key Tab", Function(x) "type Peeters", Function(x) x.btSluit, Function(x) x.btStop))
    End Sub

End Class
