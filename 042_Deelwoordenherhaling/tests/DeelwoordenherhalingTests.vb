' Drives the form in-process with xUnit as a pupil would: setting text, clicking controls and
' firing timer ticks through the Click and Tick helpers. The form reacts only on timer ticks, so
' each click is followed by a Timer100 tick before anything is asserted, and a Timer2000 tick
' moves on to the next sentence or board. Shared helpers start the form with a name and play whole
' exercises. Finished exercises are checked in the last stored result row read by LastResult. The
' two stop tests give EndsOnClick the program's path and a list of steps, each a control to click
' or a command string.
Imports Xunit
Imports Herhaling = Deelwoorden__herhaling.deelwoord8

Public Class DeelwoordenherhalingTests

    ''' <summary>The cells lbNx to click in each step of exercise 2: onvoltooide, voltooide, then the same on the next board.</summary>
    Private Shared ReadOnly SortSteps As Integer()() = {
        New Integer() {1, 4, 5, 9, 10, 11, 14, 16, 19, 20},
        New Integer() {2, 3, 6, 7, 8, 12, 13, 15, 17, 18},
        New Integer() {1, 3, 5, 6, 8, 11, 15, 17, 18, 20},
        New Integer() {2, 4, 7, 9, 10, 12, 13, 14, 16, 19}}

    ''' <summary>Opens the form and enters a name, as a pupil does; exercise 1 is then laid out.</summary>
    Private Function Started() As Herhaling
        Dim form = Open(Of Herhaling)()
        form.tbNaam.Text = "Tim"
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        ' One Timer100 tick is needed after btSluit, because the button only marks lbTel1 "1+".
        Tick(form.Timer100)
        Return form
    End Function

    Private Sub ClickAndScore(form As Herhaling, target As Object)
        ' The Timer100 tick is when goedx and foutx become score labels and messages; asserting
        ' straight after Click would see the old scores.
        Click(target)
        Tick(form.Timer100)
    End Sub

    ''' <summary>Clicks the participles of the twenty sentences in order; Timer2000 shows each next sentence.</summary>
    Private Sub PlayExercise1(form As Herhaling)
        ' There are 28 clicks on the first board, where rows 2 and 8 have two words, and 32 on the
        ' second, where rows 5 and 8 have a d word. That makes 60 in all, the count the
        ' finished-exercise test expects as lbGoed and as the stored goed.
        Dim order = {form.lb1a, form.lb1b, form.lb1c, form.lb2a, form.lb2b, form.lb3a, form.lb3b, form.lb3c, form.lb4a, form.lb4b, form.lb4c,
            form.lb5a, form.lb5b, form.lb5c, form.lb6a, form.lb6b, form.lb6c, form.lb7a, form.lb7b, form.lb7c, form.lb8a, form.lb8b,
            form.lb9a, form.lb9b, form.lb9c, form.lb10a, form.lb10b, form.lb10c,
            form.lb1a, form.lb1b, form.lb1c, form.lb2a, form.lb2b, form.lb2c, form.lb3a, form.lb3b, form.lb3c, form.lb4a, form.lb4b, form.lb4c,
            form.lb5a, form.lb5b, form.lb5c, form.lb5d, form.lb6a, form.lb6b, form.lb6c, form.lb7a, form.lb7b, form.lb7c,
            form.lb8a, form.lb8b, form.lb8c, form.lb8d, form.lb9a, form.lb9b, form.lb9c, form.lb10a, form.lb10b, form.lb10c}
        For Each word In order
            ClickAndScore(form, word)
            Tick(form.Timer2000)
        Next
    End Sub

    Private Function Cell(form As Herhaling, n As Integer) As Label
        ' Looks the cell up by name in Panel2; a number outside 1 to 20 finds no control and gives
        ' Nothing.
        Return CType(form.Panel2.Controls("lb" & n & "x"), Label)
    End Function

    ''' <summary>Plays exercise 2 from its start: first a wrong cell a number of times, then the four steps of ten.</summary>
    Private Sub PlayExercise2(form As Herhaling, mistakes As Integer)
        ' Cell 2 holds a completed form, which is wrong in the first step, so each click adds one
        ' mistake; with four mistakes the stored row has 40 right and 4 wrong.
        For k As Integer = 1 To mistakes
            ClickAndScore(form, Cell(form, 2))
        Next
        For Each stepCells In SortSteps
            For Each n In stepCells
                ClickAndScore(form, Cell(form, n))
            Next
            ' One Timer2000 tick after each ten moves to the next step; after the fourth step the
            ' evaluation is shown.
            Tick(form.Timer2000)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameAndStartsExercise1()
        Dim form = Open(Of Herhaling)()
        ' With both names empty, btSluit refuses: the hint shows and the name panel stays open;
        ' btOK then hides the hint.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.btOK.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbNaam.Text = "Tim"
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Contains("tekenende", form.lb1.Text)
        Assert.Equal("tekenende", form.lb1a.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Started()
        Dim menus = {form.mn1, form.mn2, form.mn3, form.mn4}
        Dim counters = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4}
        ' Exercises 2 and 3 share Panel2 and exercise 4 uses Panel3, and each first word is read
        ' from the label where that exercise puts it.
        Dim panels = {form.Panel1, form.Panel2, form.Panel2, form.Panel3}
        Dim firsts = {form.lb1a, form.lb1x, form.lb1x, form.lb11}
        Dim words = {"tekenende", "tekenend", "geglimlacht", "tekenende"}
        For i As Integer = 0 To 3
            Click(menus(i))
            Tick(form.Timer100)
            Assert.Equal("1", counters(i).Text)
            Assert.True(panels(i).Visible, "panel of exercise " & (i + 1))
            Assert.Contains(words(i), firsts(i).Text)
            For j As Integer = 0 To 3
                If j <> i Then Assert.Equal("0", counters(j).Text)
            Next
        Next
        ' The loop ends with exercise 4, so the panels of exercises 1 to 3 must have been hidden
        ' again by its reset.
        Assert.False(form.Panel1.Visible)
        Assert.False(form.Panel2.Visible)
        Assert.Equal("tekenen", form.infinitief.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ClickingTheParticiplesInOrderCountsRightAndOtherWordsWrong()
        Dim form = Started()
        ' Clicking the sentence label counts as wrong, and clicking the second participle before
        ' the first only shows the skip warning and is not counted as right.
        ClickAndScore(form, form.lb1)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.lbFout.Text)
        ClickAndScore(form, form.lb1b)
        Assert.True(form.raad4.Visible)
        Assert.Contains("overslaan", form.raad4.Text)
        Assert.Equal("1", form.lbTel1.Text)
        ClickAndScore(form, form.lb1a)
        Assert.True(form.raad1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.Timer2000.Enabled)
        ' A second click on a word already counted shows the already-clicked message and is not
        ' counted again: after b and c, lbGoed is 3, not 4.
        ClickAndScore(form, form.lb1a)
        Assert.StartsWith("Daarop klikte je al", form.raad4.Text)
        ClickAndScore(form, form.lb1b)
        ClickAndScore(form, form.lb1c)
        Tick(form.Timer2000)
        Assert.Equal("11", form.lbTel1.Text)
        Assert.True(form.lb2.Visible)
        Assert.Equal("wachtende", form.lb2a.Text)
        Assert.Equal("3", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SortingFillsTheRightWordsAndMovesOnAfterTen()
        Dim form = Started()
        Click(form.mn2)
        Tick(form.Timer100)
        ' A wrong click keeps the cell text, while a right click in the first step rewrites it,
        ' here to "al tekenend".
        ClickAndScore(form, form.lb2x)
        Assert.Equal("verbrand", form.lb2x.Text)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.lbFout.Text)
        ClickAndScore(form, form.lb1x)
        Assert.Equal("al tekenend", form.lb1x.Text)
        Assert.Equal("1", form.lbGoed.Text)
        For Each n In SortSteps(0).Skip(1)
            ClickAndScore(form, Cell(form, n))
        Next
        ' After ten right clicks, the Timer2000 tick starts the second step on the same board with
        ' the plain words back; scores carry on, so one more right click makes 11.
        Tick(form.Timer2000)
        Assert.Equal("2", form.lbTel2.Text)
        Assert.Contains("voltooide", form.raad0.Text)
        Assert.Equal("tekenend", form.lb1x.Text)
        ClickAndScore(form, form.lb2x)
        Assert.Equal("Ik ben verbrand.", form.lb2x.Text)
        Assert.Equal("11", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub TypingTheParticipleIsCheckedAndCanBeCleared()
        Dim form = Started()
        Click(form.mn4)
        Tick(form.Timer100)
        ' "tekenend" lacks the final e and is refused: the box turns LightSkyBlue, pv2 and pv3 get
        ' "tekenen" and "de", and one mistake is counted.
        form.tb1a.Text = "tekenend"
        ClickAndScore(form, form.btVerbeter)
        Assert.Equal(Color.LightSkyBlue, form.tb1a.BackColor)
        Assert.Equal("tekenen", form.pv2.Text)
        Assert.Equal("de", form.pv3.Text)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.lbFout.Text)
        ' btWissen empties the box at once, without a tick.
        Click(form.btWissen)
        Assert.Equal("", form.tb1a.Text)
        form.tb1a.Text = "tekenende"
        ClickAndScore(form, form.btVerbeter)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("", form.pv2.Text)
        ' After a right answer, the Timer2000 tick moves to the next word: the infinitive becomes
        ' "verbranden" and box b gets the highlight.
        Tick(form.Timer2000)
        Assert.Equal("2", form.lbTel4.Text)
        Assert.Equal("verbranden", form.infinitief.Text)
        Assert.Equal(Color.PaleGoldenrod, form.tb1b.BackColor)
        form.Close()
    End Sub

    <Fact>
    Public Sub AFinishedExerciseIsEvaluatedAndStored()
        Dim form = Started()
        PlayExercise1(form)
        ' After all 60 clicks, lbTel1 reads "200" and the evaluation shows picBlij. The last row
        ' in taalpunten.sdf holds the exercise title, the scores, "+" and both names.
        Assert.Equal("200", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Assert.Equal("60", form.lbGoed.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("1. DEELWOORDEN HERHALING -- op deelwoorden klikken in zinnen", row("proef"))
        Assert.Equal(60, CInt(row("goed")))
        Assert.Equal(0, CInt(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Test", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SortingPassesWithFourMistakesAndFailsWithFive()
        Dim form = Started()
        Click(form.mn2)
        Tick(form.Timer100)
        PlayExercise2(form, 4)
        Assert.Equal("5", form.lbTel2.Text)
        Assert.True(form.picFier.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("2. DEELWOORDEN HERHALING", CStr(row("proef")))
        Assert.Equal(40, CInt(row("goed")))
        Assert.Equal(4, CInt(row("fout")))
        Assert.Equal("+", row("voldoende"))
        ' The praise flag from the last right click is still up, so one more Timer100 tick must
        ' leave Timer2000 off because the evaluation panel is shown.
        Assert.True(form.goed1.Visible Or form.goed2.Visible)
        Tick(form.Timer100)
        Assert.False(form.Timer2000.Enabled, "a further Timer2000 tick would store the result again")
        ' Choosing exercise 2 again resets the scores and hides the evaluation, so the second play
        ' starts from zero and five mistakes store "-".
        Click(form.mn2)
        Tick(form.Timer100)
        Assert.False(form.evaluatiepanel.Visible)
        PlayExercise2(form, 5)
        Assert.True(form.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 2.", form.lbEv3.Text)
        row = LastResult("taalpunten.sdf")
        Assert.Equal(5, CInt(row("fout")))
        Assert.Equal("-", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundCanBeSwitchedOffAndOn()
        Dim form = Started()
        ClickAndScore(form, form.lb1a)
        ' The first right click sets the right-answer sound file.
        Assert.EndsWith("goed4.wav", form.audio.URL)
        Click(form.btAan)
        Assert.True(form.btUit.Visible)
        Assert.False(form.aan.Visible)
        ' The URL is cleared by hand, so the next assertion shows that no file was set while the
        ' sound is off.
        form.audio.URL = ""
        ClickAndScore(form, form.lb1b)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.btAan.Visible)
        Assert.True(form.aan.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub AuthorAndExplanationPanelsOpenAndClose()
        Dim form = Open(Of Herhaling)()
        ' mnAuteur opens infopanel and auteurspanel together, and btSluiten closes both.
        Click(form.mnAuteur)
        Assert.True(form.infopanel.Visible)
        Assert.True(form.auteurspanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.infopanel.Visible)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
        form = Started()
        Click(form.mn4)
        Tick(form.Timer100)
        Click(form.btUitleg)
        Assert.True(form.uitleg.Visible)
        Assert.Contains("deelwoord", form.uit1.Text)
        Click(form.btgesloten)
        Assert.False(form.uitleg.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsitePanelOpensAndCloses()
        Dim form = Started()
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsTheReportProgram()
        Dim form = Started()
        ' StartsOnClick reports whether clicking Rapport starts a program with that file name.
        Assert.True(StartsOnClick(form.Rapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub StopButtonEndsTheProgram()
        ' The steps focus the name box, type the first name, tab to the family name, type it,
        ' accept, and then click stop.
        Assert.True(EndsOnClick(Of Herhaling)("C:\Cyrono-cd\taal\35-Deelwoorden--herhaling.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) f.btStop))
    End Sub

    <Fact>
    Public Sub StopInTheMenuEndsTheProgram()
        ' The menu stop needs two steps: open mn0 from the menu strip, then click mnStop in its
        ' drop-down.
        Assert.True(EndsOnClick(Of Herhaling)("C:\Cyrono-cd\taal\35-Deelwoorden--herhaling.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) MenuClick(f.MenuStrip1, f.mn0),
            Function(f) MenuClick(f.mn0.DropDown, f.mnStop)))
    End Sub

    ''' <summary>xdotool's words for a click on a menu entry, where it stands on the in-process form.</summary>
    Private Function MenuClick(strip As ToolStrip, item As ToolStripItem) As String
        ' For an item inside a drop-down, its owner menu is shown while the bounds are read and
        ' hidden again afterwards; a top-level item has no owner menu and is read as it is.
        Dim menu = TryCast(item.OwnerItem, ToolStripMenuItem)
        If menu IsNot Nothing Then menu.ShowDropDown()
        ' The point is 20 pixels into the item and halfway down it; for bounds at x 0, y 24 with
        ' height 22, that is 20, 35 on the strip before PointToScreen.
        Dim point = strip.PointToScreen(New Point(item.Bounds.X + 20, item.Bounds.Y + item.Height \ 2))
        If menu IsNot Nothing Then menu.HideDropDown()
        ' Returns one command string: move the mouse to that point, then click button 1.
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

End Class
