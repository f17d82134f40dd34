' Drives the persoonsvormen form in-process with clicks and explicit timer ticks in place of
' waiting, then checks its labels, panels, colours, sound URL and saved result. An answer takes
' three steps in order: the click, a Timer100 tick that scores it, and a Timer2000 tick that moves
' on after a right answer. Exercise 3 is played from the Ronden3 table, and its result row is read
' back from the results file. The two stop tests instead give EndsOnClick the built program and a
' script of steps.
Imports Persoonsvormen_tt_vt__herhaling
Imports Xunit

Public Class PersoonsvormenTests

    ' Exercise 3: the labels lbNy that are right in each of its four rounds of ten (tt, vt, then a new set: vt, tt).
    Private ReadOnly Ronden3 As Integer()() = {
        New Integer() {1, 3, 4, 7, 8, 9, 13, 14, 17, 18},
        New Integer() {2, 5, 6, 10, 11, 12, 15, 16, 19, 20},
        New Integer() {2, 5, 6, 9, 10, 14, 15, 16, 19, 20},
        New Integer() {1, 3, 4, 7, 8, 11, 12, 13, 17, 18}}

    ' One answer as the program takes it: the click, Timer100 scores it, Timer2000 shows the next step.
    Private Sub Antwoord(form As persoonsvormen, target As Object)
        Click(target)
        Tick(form.Timer100)
        Tick(form.Timer2000)
    End Sub

    ' Plays exercise 3 to its end with this many wrong picks (lb2y in the first round) first.
    Private Sub Speel3(form As persoonsvormen, fouten As Integer)
        Click(form.mn3)
        Tick(form.Timer100)
        ' Wrong picks come before any right one, so all of them land in round one. lb2y is not in
        ' Ronden3(0) and stays visible after a wrong pick, so it can be picked again; Speel3(form,
        ' 5) therefore records 5 faults.
        For i As Integer = 1 To fouten
            Antwoord(form, form.lb2y)
        Next
        ' Four rounds of ten right picks make 40, the goed value checked in the result row.
        For Each ronde In Ronden3
            For Each n In ronde
                ' Controls finds the label by its name, e.g. n = 13 gives "lb13y".
                Antwoord(form, form.Panel2.Controls("lb" & n & "y"))
            Next
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        ' Open, unlike Begin, leaves the name entry on screen, which this test needs.
        Dim form = Open(Of persoonsvormen)()
        form.tbNaam.Text = "Tim"
        ' With only the first name filled in, closing is refused: the Raad message and the name
        ' panel both stay, and btOK then hides the message.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        ' Hiding the name panel also moves it to the top-left corner.
        Assert.Equal(Point.Empty, form.naampanel.Location)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Contains("brandden", form.lb1.Text)
        Assert.Equal("brandden", form.lb1a.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of persoonsvormen)()
        ' menu, teller and eerste are parallel by index: entry i is exercise i + 1, its counter
        ' label and a word from its first sentence. Exercises 1 and 6 share a first word, as do 2
        ' and 7.
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7}
        Dim eerste = {"brandden", "rustten", "fietst", "liep", "houdt", "brandden", "rustten"}
        For i As Integer = 0 To 6
            Click(menu(i))
            Tick(form.Timer100)
            For k As Integer = 0 To 6
                ' Starting an exercise sets its own counter to "1" and every other counter to "0".
                ' lbGoed returns to "0" even after an earlier exercise has run.
                Assert.Equal(If(k = i, "1", "0"), teller(k).Text)
            Next
            Assert.Equal("0", form.lbGoed.Text)
            Assert.True(form.Panel1.Visible)
            ' Panel layout by exercise: 1–2 use Panel1 only, 3–5 add Panel2, and 6–7 add Panel3
            ' and btVerbeter.
            Assert.Equal(i >= 2 And i <= 4, form.Panel2.Visible)
            Assert.Equal(i >= 5, form.Panel3.Visible)
            Assert.Equal(i >= 5, form.btVerbeter.Visible)
            ' Exercises 1–2 show the pv in lb1a with sentence two hidden. Exercises 3–5 show
            ' sentences in the lbNy labels. Exercises 6–7 give a sentence in lb11 with only the
            ' first input box visible.
            If i <= 1 Then
                Assert.Equal(eerste(i), form.lb1a.Text)
                Assert.False(form.lb2.Visible)
            ElseIf i <= 4 Then
                Assert.Equal(eerste(i), form.lb1y.Text)
            Else
                Assert.Contains(eerste(i), form.lb11.Text)
                Assert.True(form.tb1a.Visible)
                Assert.False(form.tb1b.Visible)
            End If
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ClickingBesideThePvAsksTheQuestionClickingItShowsTheNextSentence()
        Dim form = Begin(Of persoonsvormen)()
        ' lb1 is the sentence beside its pv lb1a. Clicking it counts one fault and shows the
        ' question in two parts: the pv with a capital first letter in raad3a and the rest in
        ' raad3b.
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3a.Visible)
        Assert.Equal("Brandden", form.raad3a.Text)
        Assert.Equal("onze kachels ?", form.raad3b.Text)
        Click(form.lb1a)
        Tick(form.Timer100)
        ' A right pick moves the counter from "1" to "11" and turns the pv red. It also swaps the
        ' hint raad3a for raad1 and sets lbGoed and lbTot to 1 and lbOp to 2.
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal(Color.Red, form.lb1a.ForeColor)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3a.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.Timer2000.Enabled)
        ' Timer2000 is enabled only after the right answer. Ticking it shows sentence two and
        ' hides raad1.
        Tick(form.Timer2000)
        Assert.True(form.lb2.Visible)
        Assert.Equal("begreep", form.lb2a.Text)
        Assert.False(form.raad1.Visible)
        ' a pv already clicked
        Click(form.lb1a)
        Tick(form.Timer100)
        ' The repeat shows raad4 and leaves lbFout at 1, so clicking a pv that was already
        ' answered does not count as a fault.
        Assert.True(form.raad4.Visible)
        Assert.Equal("1", form.lbFout.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SortingTakesOnlyTheTenseAskedThenTheOther()
        Dim form = Begin(Of persoonsvormen)()
        Click(form.mn3)
        Tick(form.Timer100)
        Antwoord(form, form.lb2y)
        Assert.True(form.raad3.Visible)
        Assert.True(form.lb2y.Visible)
        Assert.Equal("1", form.lbFout.Text)
        ' A right pick hides its label and writes the full sentence in lb1x, with the time word in
        ' capitals.
        Antwoord(form, form.lb1y)
        Assert.False(form.lb1y.Visible)
        Assert.Equal("Mijn  broer  fietst  NU  naar  school.", form.lb1x.Text)
        ' Skip(1) leaves out lb1y, which was answered above. After the tenth right pick, lbTel3
        ' goes from 1 to 2, raad0 asks for the past tense, and lb1y is visible again for the next
        ' round.
        For Each n In Ronden3(0).Skip(1)
            Antwoord(form, form.Panel2.Controls("lb" & n & "y"))
        Next
        Assert.Equal("10", form.lbGoed.Text)
        Assert.Equal("2", form.lbTel3.Text)
        Assert.Contains("verleden tijd", form.raad0.Text)
        Assert.True(form.lb1y.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub TypingAWrongPvShowsItsPartsRightOneGoesToTheNextBox()
        Dim form = Begin(Of persoonsvormen)()
        Click(form.mn6)
        Tick(form.Timer100)
        Assert.Equal("branden", form.infinitief.Text)
        ' A wrong pv turns the box light blue and splits the right form into stem and ending in
        ' pv2 and pv3. It also shows the hint raad3 and btWissen and counts one fault.
        form.tb1a.Text = "brandde"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Assert.Equal(Color.LightSkyBlue, form.tb1a.BackColor)
        Assert.Equal("brand", form.pv2.Text)
        Assert.Equal("den", form.pv3.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.btWissen.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Click(form.btWissen)
        Assert.Equal("", form.tb1a.Text)
        ' The right form scores like a right click: the counter becomes "11", lbGoed becomes 1,
        ' and btWissen and the split are cleared. Timer2000 then opens the second box with its
        ' sentence and infinitive.
        form.tb1a.Text = "brandden"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Assert.Equal("11", form.lbTel6.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.False(form.btWissen.Visible)
        Assert.Equal("", form.pv2.Text)
        Tick(form.Timer2000)
        Assert.True(form.tb2a.Visible)
        Assert.Contains("Karel", form.lb12.Text)
        Assert.Equal("begrijpen", form.infinitief.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseThreeWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of persoonsvormen)()
        Speel3(form, 0)
        ' lbTel3 starts at 1 and rises by one per round, so four rounds end at 5.
        Assert.Equal("5", form.lbTel3.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Tim !", form.lbEv2.Text)
        ' The checked columns of the row LastResult reads hold the exercise title, score, faults,
        ' pass mark and the names entered by Begin.
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("3. PV HERHALING", CStr(row("proef")))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesStillPassFiveDoNot()
        Dim form = Begin(Of persoonsvormen)()
        ' Speel3 runs twice on the same form, and the second run clicks mn3 again, which resets
        ' the counters. Zero faults show picBlij, four faults still pass with picFier and "+", and
        ' five fail with picSip and "-".
        Speel3(form, 4)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("taalpunten.sdf")("voldoende"))
        Speel3(form, 5)
        Assert.True(form.picSip.Visible)
        Assert.False(form.picFier.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsTheTaalReport()
        Dim form = Begin(Of persoonsvormen)()
        ' StartsOnClick is given the button and the file name of the report program expected to
        ' start from it.
        Assert.True(StartsOnClick(form.Rapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAuthorAndExplanationPanelsOpenAndClose()
        Dim form = Begin(Of persoonsvormen)()
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        ' Each panel is closed by its own button. The author menu opens auteurspanel together with
        ' infopanel, while btUitleg, reached here from exercise 7, opens it together with uitleg.
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Assert.True(form.infopanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        Assert.False(form.infopanel.Visible)
        Click(form.mn7)
        Tick(form.Timer100)
        Click(form.btUitleg)
        Assert.True(form.auteurspanel.Visible)
        Assert.True(form.uitleg.Visible)
        Assert.Contains("persoonsvorm", form.uit1.Text)
        Click(form.btgesloten)
        Assert.False(form.auteurspanel.Visible)
        Assert.False(form.uitleg.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub CorrectionSoundOffAndOnAgain()
        Dim form = Begin(Of persoonsvormen)()
        Click(form.lb1)
        Tick(form.Timer100)
        ' A wrong click sets the fault sound. With sound switched off by btAan, the right click on
        ' lb1a assigns no new URL, so the fault sound stays. Once btUit turns sound back on, a
        ' right click sets the right-answer sound.
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\fout4.wav", form.audio.URL)
        Click(form.btAan)
        Assert.False(form.aan.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.lb1a)
        Tick(form.Timer100)
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\fout4.wav", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Assert.True(form.btAan.Visible)
        Assert.False(form.btUit.Visible)
        Tick(form.Timer2000)
        Click(form.lb2a)
        Tick(form.Timer100)
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\goed4.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopButtonEndsTheProgram()
        ' EndsOnClick gets the program's path and a list of steps: controls to click and text
        ' commands to type, press keys or move the mouse. Here the steps enter both names, close
        ' the name panel and click btStop.
        Assert.True(EndsOnClick(Of persoonsvormen)("C:\Cyrono-cd\taal\36-Persoonsvormen-tt-vt--herhaling.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                  Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

    <Fact>
    Public Sub StopMenuItemEndsTheProgram()
        ' Menu, then its last entry "Stoppen" (mnStop)
        Assert.True(EndsOnClick(Of persoonsvormen)("C:\Cyrono-cd\taal\36-Persoonsvormen-tt-vt--herhaling.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                  Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit,
                                                  Function(f) "mousemove " & f.MenuStrip1.PointToScreen(f.mn0.Bounds.Location).X + 10 & " " & f.MenuStrip1.PointToScreen(f.mn0.Bounds.Location).Y + 10 & " click 1",
                                                  Function(f) "key Up", Function(f) "key Return"))
    End Sub

End Class
