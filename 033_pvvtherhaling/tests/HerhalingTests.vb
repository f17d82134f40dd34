' Drives the exercise form in process as a pupil would, through its controls and timers, and
' checks counters, colours, panels and the result row read back through LastResult. Most tests
' begin with Started, then usually follow a click with a Timer100 tick before checking feedback
' and a Timer2000 tick before checking the next item. PlayExercise1 and PlayExercise3 replay whole
' exercises with a chosen number of mistakes so that pass and fail limits can be tested. The two
' stop tests instead give EndsOnClick a program path and xdotool steps, with MenuClick turning
' menu entries into screen positions.
Imports Xunit
Imports Herhaling = pv_vt___herhaling.pv_vt_herhaling

Public Class HerhalingTests

    ' Exercise 3: stem, ending and whole form of each of its twenty verbs.
    Private ReadOnly Reeks3 As String(,) = {
        {"raak", "ten", "raakten"}, {"haast", "ten", "haastten"}, {"zucht", "te", "zuchtte"}, {"snap", "te", "snapte"},
        {"mis", "ten", "misten"}, {"vond", "/", "Vond"}, {"zong", "/", "zong"}, {"keek", "en", "keken"},
        {"leed", "en", "leden"}, {"schoot", "en", "schoten"}, {"wacht", "te", "wachtte"}, {"werk", "te", "werkte"},
        {"smaak", "te", "smaakte"}, {"rust", "ten", "rustten"}, {"kost", "te", "kostte"}, {"zwierf", "/", "zwierf"},
        {"sloot", "/", "sloot"}, {"wierp", "en", "wierpen"}, {"at", "/", "at"}, {"won", "en", "wonnen"}}

    ''' <summary>Opens the form and enters a name, as a pupil does; exercise 1 is then set up.</summary>
    Private Function Started() As Herhaling
        ' Both name boxes must be filled before btSluit closes the name panel; the name-entry test
        ' checks the closed panel and counter "1" only after the Timer100 tick.
        Dim form = Open(Of Herhaling)()
        form.tbNaam.Text = "Tim"
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        Tick(form.Timer100)
        Return form
    End Function

    ''' <summary>Plays exercise 1: for the first items a wrong click on the sentence, then the persoonsvorm.</summary>
    Private Sub PlayExercise1(form As Herhaling, mistakes As Integer)
        Dim verbs = {form.lb1a, form.lb2a, form.lb3a, form.lb4a, form.lb5a, form.lb6a, form.lb7a, form.lb8a, form.lb9a, form.lb10a}
        Dim sentences = {form.lb1, form.lb2, form.lb3, form.lb4, form.lb5, form.lb6, form.lb7, form.lb8, form.lb9, form.lb10}
        ' Thirty items are played, and the ten label pairs are reused through k Mod 10, so k = 13
        ' uses lb4 and lb4a. A mistake is one click on the whole sentence before the right click.
        For k As Integer = 0 To 29
            If k < mistakes Then
                Click(sentences(k Mod 10))
                Tick(form.Timer100)
            End If
            Click(verbs(k Mod 10))
            Tick(form.Timer100)
            Tick(form.Timer2000)
        Next
    End Sub

    ''' <summary>Types one answer into the box and checks it, as a pupil does with the Verbeter button.</summary>
    Private Sub Answer(form As Herhaling, box As TextBox, text As String)
        ' Both ticks follow every answer, right or wrong. A wrong answer leaves the counter on the
        ' same step, so that step is simply answered again.
        box.Text = text
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Tick(form.Timer2000)
    End Sub

    ''' <summary>Plays exercise 3: for the first verbs a wrong stem, then stem, ending and whole form.</summary>
    Private Sub PlayExercise3(form As Herhaling, mistakes As Integer)
        Click(form.mn3)
        Tick(form.Timer100)
        ' Twenty verbs, each answered as stem, ending and whole form, give 60 right answers. Each
        ' mistake is a stem "x" typed before the right stem, so mistakes = 4 yields 60 right and 4
        ' wrong.
        For k As Integer = 0 To 19
            If k < mistakes Then Answer(form, form.stam1a, "x")
            Answer(form, form.stam1a, Reeks3(k, 0))
            Answer(form, form.uitgang1a, Reeks3(k, 1))
            Answer(form, form.pv1a, Reeks3(k, 2))
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameAndStartsExercise1()
        Dim form = Open(Of Herhaling)()
        Click(form.btSluit)
        ' With both names empty, btSluit shows the Raad message and keeps naampanel open. With
        ' only tbNaam filled, the panel still stays open.
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Assert.True(form.naampanel.Visible)
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Contains("raakten", form.lb1.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Started()
        Dim menus = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7}
        Dim counters = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7}
        ' The four tables are read in parallel by exercise index. Exercises 1 and 2 show their
        ' sentence in lb1, exercises 3 to 5 in zin, and exercises 6 and 7 in lb1b.
        Dim panels = {form.Panel1, form.Panel1, form.Panel2, form.Panel2, form.Panel2, form.Panel3, form.Panel3}
        Dim firsts = {"raakten", "schreeuwden", "raakten", "deelde", "ontdekte", "raakten", "schreeuwden"}
        For i As Integer = 0 To 6
            Click(menus(i))
            Tick(form.Timer100)
            Assert.Equal("1", counters(i).Text)
            Assert.True(panels(i).Visible, "panel of exercise " & (i + 1))
            Dim sentence = If(i < 2, form.lb1.Text, If(i < 5, form.zin.Text, form.lb1b.Text))
            Assert.Contains(firsts(i), sentence)
            For j As Integer = 0 To 6
                If j <> i Then Assert.Equal("0", counters(j).Text)
            Next
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ClickingThePersoonsvormCountsRightAndTheSentenceWrong()
        Dim form = Started()
        Click(form.lb1)
        Tick(form.Timer100)
        ' A click on the whole sentence is a mistake: lbFout becomes 1 while lbTel1 stays at 1,
        ' and raad4a shows the right persoonsvorm capitalised.
        Assert.Equal(Color.LightSkyBlue, form.lb1.BackColor)
        Assert.True(form.raad4.Visible)
        Assert.Equal("Raakten", form.raad4a.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel1.Text)
        Click(form.lb1a)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        ' lbOp counts every attempt, so one wrong click and one right click give 2.
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.raad1.Visible)
        Tick(form.Timer2000)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("haastten", form.lb2a.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub BuildingThePersoonsvormChecksStemEndingAndWholeForm()
        Dim form = Started()
        Click(form.mn3)
        Tick(form.Timer100)
        ' Worked trace of the first verb: "rak" is wrong (fout 1), and since lbTel3 reads "1",
        ' btWissen clears stam1a. Then "raak" right, "te" wrong (fout 2, counter "1-"), "ten"
        ' right and "raakten" right give goed 3 and lbOp 5 = 3 + 2.
        form.stam1a.Text = "rak"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Assert.Equal(Color.LightSkyBlue, form.stam1a.BackColor)
        Assert.Equal("raak", form.vb.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.btWissen.Visible)
        Click(form.btWissen)
        Assert.Equal("", form.stam1a.Text)
        Answer(form, form.stam1a, "raak")
        Answer(form, form.uitgang1a, "te")
        Assert.Equal(Color.LightSkyBlue, form.uitgang1a.BackColor)
        Assert.Equal("1-", form.lbTel3.Text)
        Answer(form, form.uitgang1a, "ten")
        form.pv1a.Text = "raakten"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Assert.Equal("3", form.lbGoed.Text)
        Assert.Equal("2", form.lbFout.Text)
        Assert.Equal("5", form.lbOp.Text)
        Tick(form.Timer2000)
        ' After the tick the counter reaches the second verb's stem step "3-", and stam1a is empty
        ' again.
        Assert.Equal("3-", form.lbTel3.Text)
        Assert.Equal("haasten", form.infini.Text)
        Assert.Equal("", form.stam1a.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub TypingThePersoonsvormShowsTheRightSpellingOnAMistake()
        Dim form = Started()
        Click(form.mn6)
        Tick(form.Timer100)
        form.tb1.Text = "raakte"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        ' A wrong typed form splits the right one into stem (pv1) and ending (pv3).
        Assert.Equal("raak", form.pv1.Text)
        Assert.Equal("ten", form.pv3.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel6.Text)
        form.tb1.Text = "raakten"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbGoed.Text)
        Tick(form.Timer2000)
        Assert.Equal("2", form.lbTel6.Text)
        Assert.Equal("haasten", form.infinitief.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub AFinishedExerciseIsEvaluatedAndStored()
        Dim form = Started()
        PlayExercise1(form, 0)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Assert.Equal("30", form.lbGoed.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("1-PV-VT-HERHALING -- op pv klikken", row("proef"))
        Assert.Equal(30, CInt(row("goed")))
        Assert.Equal(0, CInt(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Test", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesInThirtyPassAndFourFail()
        ' Thirty items pass with three mistakes and fail with four; each run uses a fresh form
        ' from Started.
        Dim form = Started()
        PlayExercise1(form, 3)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", form.voldoende.Text)
        Assert.Equal(3, CInt(LastResult("taalpunten.sdf")("fout")))
        form.Close()
        form = Started()
        PlayExercise1(form, 4)
        Assert.True(form.picSip.Visible)
        Assert.Equal("-", form.voldoende.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal(4, CInt(row("fout")))
        Assert.Equal("-", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesInSixtyPassAndFiveFail()
        ' Sixty answers pass with four mistakes and fail with five.
        Dim form = Started()
        PlayExercise3(form, 4)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", form.voldoende.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("3-PV-VT-HERHALING -- pv samenstellen", row("proef"))
        Assert.Equal(60, CInt(row("goed")))
        Assert.Equal(4, CInt(row("fout")))
        form.Close()
        form = Started()
        PlayExercise3(form, 5)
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
        Click(form.btAan)
        Assert.True(form.btUit.Visible)
        Assert.False(form.aan.Visible)
        ' URL is emptied here so the next check can show that, with sound off, a right answer sets
        ' no sound file.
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
        ' The author panel is reached with Open alone, before any name is entered.
        Dim form = Open(Of Herhaling)()
        Click(form.mnAuteur)
        Assert.True(form.infopanel.Visible)
        Assert.True(form.auteurspanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.infopanel.Visible)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
        form = Started()
        Click(form.mn3)
        Tick(form.Timer100)
        Click(form.btUitleg)
        Assert.True(form.uitleg.Visible)
        Assert.Contains("ik-vorm", form.uit1.Text)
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
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub StopButtonEndsTheProgram()
        ' The steps repeat the name entry through the keyboard, with a Tab between the two names
        ' and a click on btSluit, before btStop is clicked.
        Assert.True(EndsOnClick(Of Herhaling)("C:\Cyrono-cd\taal\27-pv-vt---herhaling.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) f.btStop))
    End Sub

    <Fact>
    Public Sub StopInTheMenuEndsTheProgram()
        ' The menu path is given as two MenuClick strings: first mn0 on the strip, then mnStop in
        ' mn0's dropdown.
        Assert.True(EndsOnClick(Of Herhaling)("C:\Cyrono-cd\taal\27-pv-vt---herhaling.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) MenuClick(f.MenuStrip1, f.mn0),
            Function(f) MenuClick(f.mn0.DropDown, f.mnStop)))
    End Sub

    ''' <summary>xdotool's words for a click on a menu entry, where it stands on the in-process form.</summary>
    Private Function MenuClick(strip As ToolStrip, item As ToolStripItem) As String
        ' For an entry inside a dropdown, the dropdown is opened just long enough to read the
        ' entry's place and then closed again. A top-level entry has no owner menu item, so it
        ' needs neither step.
        Dim menu = TryCast(item.OwnerItem, ToolStripMenuItem)
        If menu IsNot Nothing Then menu.ShowDropDown()
        ' The point lies 20 pixels into the entry and halfway down it: an entry at X 0, Y 24 with
        ' Height 22 gives strip point (20, 35), which is then turned into screen coordinates.
        Dim point = strip.PointToScreen(New Point(item.Bounds.X + 20, item.Bounds.Y + item.Height \ 2))
        If menu IsNot Nothing Then menu.HideDropDown()
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

End Class
