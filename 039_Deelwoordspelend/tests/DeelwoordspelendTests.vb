' Drives the participle-practice form through xUnit as a pupil would: it enters a name, clicks or
' types answers, and advances the form's two timers by hand before each assertion. Started, Answer
' and the two round players build on each other, and the round players feed in the words from
' Infinitives and Participles at the same index. Every step keeps the same order: click or set
' text, tick Timer100 so the answer is judged, then tick Timer2000 so the next item appears.
' Finished rounds are read back through LastResult, and two tests replay the name entry against
' the built program from outside.
Imports Xunit
Imports Spelend = Deelwoord___spelend.deelwoord6

Public Class DeelwoordspelendTests

    ''' <summary>
    ''' Index k in both arrays belongs to the same sentence, and each participle is its infinitive
    ''' plus "d". The capitals in Participles are kept as the form shows them, so lb2a must read
    ''' "Verwachtend".
    ''' </summary>
    Private Shared ReadOnly Infinitives As String() = {"bestraffen", "verwachten", "beschadigen", "ontkurken", "troosten", "joelen", "tekenen", "schaatsen", "slippen", "bibberen"}
    Private Shared ReadOnly Participles As String() = {"bestraffend", "Verwachtend", "beschadigend", "ontkurkend", "troostend", "Joelend", "tekenend", "schaatsend", "Slippend", "bibberend"}

    ''' <summary>Opens the form and enters a name, as a pupil does; round 1 then waits to be set up.</summary>
    Private Function Started() As Spelend
        Dim form = Open(Of Spelend)()
        form.tbNaam.Text = "Tim"
        form.tbFam.Text = "Test"
        ' Closing the name panel takes effect only after Timer100 ticks. The name-entry test shows
        ' the panel hidden and the first item of round 1 on screen after that tick.
        Click(form.btSluit)
        Tick(form.Timer100)
        Return form
    End Function

    ''' <summary>Plays round 1: a wrong click on the sentence first for the first items, then the participle.</summary>
    Private Sub PlayRound1(form As Spelend, mistakes As Integer)
        Dim words = {form.lb1a, form.lb2a, form.lb3a, form.lb4a, form.lb5a, form.lb6a, form.lb7a, form.lb8a, form.lb9a, form.lb10a}
        Dim sentences = {form.lb1, form.lb2, form.lb3, form.lb4, form.lb5, form.lb6, form.lb7, form.lb8, form.lb9, form.lb10}
        ' Round 1 has twenty items, and k Mod 10 uses each of the ten label pairs twice. With
        ' mistakes = 2, items 0 and 1 each get one wrong click first, so the round ends with goed
        ' 20 and fout 2.
        For k As Integer = 0 To 19
            If k < mistakes Then
                ' A click on the sentence counts as wrong and does not move on, so the word click
                ' that follows still scores the item.
                Click(sentences(k Mod 10))
                Tick(form.Timer100)
            End If
            Click(words(k Mod 10))
            Tick(form.Timer100)
            ' The next item is shown only after this tick.
            Tick(form.Timer2000)
        Next
    End Sub

    ''' <summary>Types into a box and checks it with the correction button.</summary>
    Private Sub Answer(form As Spelend, box As TextBox, text As String)
        ' The text is set before the click so the check sees it.
        box.Text = text
        Click(form.btVerbeter)
        Tick(form.Timer100)
    End Sub

    ''' <summary>Plays round 2: stem, ending and participle for ten sentences, a wrong stem first for the first sentences.</summary>
    Private Sub PlayRound2(form As Spelend, mistakes As Integer)
        For k As Integer = 0 To 9
            ' The wrong stem "x" raises fout and leaves the counter where it is. With mistakes = 4
            ' the round ends with goed 30 (three parts for ten sentences) and fout 4.
            If k < mistakes Then Answer(form, form.stam1a, "x")
            ' The stem box expects the whole infinitive. The building test shows "bestrafen"
            ' rejected and "bestraffen" accepted.
            Answer(form, form.stam1a, Infinitives(k))
            Tick(form.Timer2000)
            Answer(form, form.uitgang1a, "d")
            Tick(form.Timer2000)
            Answer(form, form.pv1a, Participles(k))
            Tick(form.Timer2000)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameAndStartsRound1()
        Dim form = Open(Of Spelend)()
        Click(form.btSluit)
        ' An empty name opens the Raad message with btOK and keeps the name panel open. btOK only
        ' closes the message.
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
        Assert.Equal("bestraffend", form.lb1a.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsRound()
        Dim form = Started()
        Dim menus = {form.mn1, form.mn2, form.mn3, form.mn4}
        Dim counters = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4}
        ' Rounds 2 and 3 share Panel2 and read their sentence from zin, while round 4 uses Panel3
        ' and lb1b. Round 3 starts from a different sentence, which is why its first word is
        ' "openend".
        Dim panels = {form.Panel1, form.Panel2, form.Panel2, form.Panel3}
        Dim firsts = {"bestraffend", "bestraffend", "openend", "bestraffend"}
        For i As Integer = 0 To 3
            Click(menus(i))
            Tick(form.Timer100)
            Assert.Equal("1", counters(i).Text)
            Assert.True(panels(i).Visible, "panel of round " & (i + 1))
            Dim sentence = If(i = 0, form.lb1.Text, If(i < 3, form.zin.Text, form.lb1b.Text))
            Assert.Contains(firsts(i), sentence)
            ' Starting one round resets the counters of the other three to "0".
            For j As Integer = 0 To 3
                If j <> i Then Assert.Equal("0", counters(j).Text)
            Next
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ClickingTheParticipleCountsRightAndTheSentenceWrong()
        Dim form = Started()
        Click(form.lb1)
        Tick(form.Timer100)
        ' A wrong click marks the sentence LightSkyBlue and shows raad4 with the infinitive. The
        ' item counter stays at 1.
        Assert.Equal(Color.LightSkyBlue, form.lb1.BackColor)
        Assert.True(form.raad4.Visible)
        Assert.Equal("bestraffen", form.raad4a.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel1.Text)
        Click(form.lb1a)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        ' lbOp counts every judged attempt, so one wrong click plus one right click gives 2, while
        ' lbTot shows 1.
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.raad1.Visible)
        Tick(form.Timer2000)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("Verwachtend", form.lb2a.Text)
        Assert.True(form.lb2a.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub BuildingTheParticipleChecksStemEndingAndWholeWord()
        Dim form = Started()
        Click(form.mn2)
        Tick(form.Timer100)
        ' "bestrafen" is one f short of the infinitive.
        Answer(form, form.stam1a, "bestrafen")
        Assert.Equal(Color.LightSkyBlue, form.stam1a.BackColor)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel2.Text)
        Assert.True(form.btWissen.Visible)
        Click(form.btWissen)
        Assert.Equal("", form.stam1a.Text)
        Answer(form, form.stam1a, "bestraffen")
        Tick(form.Timer2000)
        ' After the correct stem the counter steps from 1 to 2. After the whole sentence it reads
        ' 11, and after ten sentences it reads 100.
        Assert.Equal("2", form.lbTel2.Text)
        Assert.False(form.uitgang1x.Visible)
        Answer(form, form.uitgang1a, "d")
        Tick(form.Timer2000)
        Answer(form, form.pv1a, "bestraffend")
        ' goed is 3 (stem, ending and participle), and op is 4 because the wrong stem is also
        ' counted.
        Assert.Equal("3", form.lbGoed.Text)
        Assert.Equal("4", form.lbOp.Text)
        Tick(form.Timer2000)
        Assert.Equal("11", form.lbTel2.Text)
        Assert.Equal("verwachten", form.infini.Text)
        Assert.Contains("Verwachtend", form.zin.Text)
        Assert.Equal("", form.stam1a.Text)
        Assert.Equal("", form.pv1a.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub TypingTheParticipleShowsItsPartsOnAMistake()
        Dim form = Started()
        Click(form.mn4)
        Tick(form.Timer100)
        ' An empty answer is not judged at all, so op stays at 0.
        Answer(form, form.tb1, "")
        Assert.Equal("0", form.lbOp.Text)
        Answer(form, form.tb1, "bestrafend")
        ' After a mistake the form splits the participle into its stem in pv1 and its ending in
        ' pv2.
        Assert.Equal("bestraffen", form.pv1.Text)
        Assert.Equal("d", form.pv2.Text)
        Assert.Equal(Color.LightSkyBlue, form.tb1.BackColor)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel4.Text)
        Answer(form, form.tb1, "bestraffend")
        Assert.Equal("1", form.lbGoed.Text)
        Tick(form.Timer2000)
        Assert.Equal("2", form.lbTel4.Text)
        Assert.Equal("verwachten", form.infinitief.Text)
        ' On the next sentence the answer box tb2 is highlighted in PaleGoldenrod.
        Assert.Equal(Color.PaleGoldenrod, form.tb2.BackColor)
        form.Close()
    End Sub

    <Fact>
    Public Sub AFinishedRoundIsEvaluatedAndStored()
        Dim form = Started()
        PlayRound1(form, 0)
        ' After twenty items the counter reads 21, one past the last item.
        Assert.Equal("21", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Assert.Equal("20", form.lbGoed.Text)
        ' The stored row holds the round title, the scores, the pass mark and both names.
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("1. ONVOLTOOID DEELWOORD -- op deelwoord klikken", row("proef"))
        Assert.Equal(20, CInt(row("goed")))
        Assert.Equal(0, CInt(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Test", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ClickingRoundPassesWithTwoMistakesAndFailsWithThree()
        Dim form = Started()
        PlayRound1(form, 2)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", form.voldoende.Text)
        Assert.Equal(2, CInt(LastResult("taalpunten.sdf")("fout")))
        form.Close()
        ' A fresh form is opened so that the second run starts from zero scores.
        form = Started()
        PlayRound1(form, 3)
        Assert.True(form.picSip.Visible)
        Assert.Equal("-", form.voldoende.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal(3, CInt(row("fout")))
        Assert.Equal("-", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub BuildingRoundPassesWithFourMistakesAndFailsWithFive()
        Dim form = Started()
        Click(form.mn2)
        Tick(form.Timer100)
        PlayRound2(form, 4)
        Assert.Equal("100", form.lbTel2.Text)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", form.voldoende.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("2. ONVOLTOOID DEELWOORD -- deelwoord samenstellen", row("proef"))
        Assert.Equal(30, CInt(row("goed")))
        Assert.Equal(4, CInt(row("fout")))
        ' Clicking mn2 again restarts round 2 on the same form, and the new result becomes the
        ' latest row.
        Click(form.mn2)
        Tick(form.Timer100)
        PlayRound2(form, 5)
        Assert.True(form.picSip.Visible)
        Assert.Equal("-", LastResult("taalpunten.sdf")("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundCanBeSwitchedOffAndOn()
        Dim form = Started()
        Click(form.lb1a)
        Tick(form.Timer100)
        Assert.EndsWith("goed3.wav", form.audio1.URL)
        Tick(form.Timer2000)
        ' btAan switches the sound off: btUit appears and the aan label is hidden.
        Click(form.btAan)
        Assert.True(form.btUit.Visible)
        Assert.False(form.aan.Visible)
        ' Clearing the URL by hand gives the next check its meaning. If the URL is still empty
        ' after a right answer, no sound was set while the sound was off.
        form.audio1.URL = ""
        Click(form.lb2a)
        Tick(form.Timer100)
        Assert.Equal("", form.audio1.URL)
        Click(form.btUit)
        Assert.True(form.btAan.Visible)
        Assert.True(form.aan.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub AuthorAndExplanationPanelsOpenAndClose()
        Dim form = Open(Of Spelend)()
        Click(form.mnAuteur)
        Assert.True(form.infopanel.Visible)
        Assert.True(form.auteurspanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.infopanel.Visible)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
        form = Started()
        Click(form.mn2)
        Tick(form.Timer100)
        Click(form.btUitleg)
        Assert.True(form.uitleg.Visible)
        Assert.Contains("AL", form.uit1.Text)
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
        ' The webstek label opens the same panel again after it has been closed.
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsTheReportProgram()
        Dim form = Started()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub StopButtonEndsTheProgram()
        ' Controls returned by the lambdas are clicked, and strings are passed on as raw commands.
        ' The sequence focuses tbNaam, types the first name, tabs to the surname, types it, closes
        ' the name panel and then presses btStop.
        Assert.True(EndsOnClick(Of Spelend)("C:\Cyrono-cd\taal\33-Deelwoord---spelend.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) f.btStop))
    End Sub

    <Fact>
    Public Sub StopInTheMenuEndsTheProgram()
        Assert.True(EndsOnClick(Of Spelend)("C:\Cyrono-cd\taal\33-Deelwoord---spelend.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) MenuClick(f.MenuStrip1, f.mn0),
            Function(f) MenuClick(f.mn0.DropDown, f.mnStop)))
    End Sub

    ''' <summary>xdotool's words for a click on a menu entry, where it stands on the in-process form.</summary>
    Private Function MenuClick(strip As ToolStrip, item As ToolStripItem) As String
        ' OwnerItem is set only for items that sit inside a drop-down. For a top-level item, menu
        ' stays Nothing and the strip itself is measured.
        Dim menu = TryCast(item.OwnerItem, ToolStripMenuItem)
        ' The drop-down is shown so it has a place on screen to convert from, and it is hidden
        ' again so the form is left as it was found.
        If menu IsNot Nothing Then menu.ShowDropDown()
        ' Bounds are relative to the strip, so the point lies 20 pixels in from the item's left
        ' edge at its vertical middle. For example, an item at Y 2 with height 22 gives Y 2 + 11 =
        ' 13.
        Dim point = strip.PointToScreen(New Point(item.Bounds.X + 20, item.Bounds.Y + item.Height \ 2))
        If menu IsNot Nothing Then menu.HideDropDown()
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

End Class
