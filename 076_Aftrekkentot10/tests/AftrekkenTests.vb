' Tests for the subtraction-to-ten form. They run a whole session by hand: fields are filled,
' buttons are clicked and timers are ticked in the order the program itself would run them. Start
' and Reeks bring the form to the first question of a series. Antwoord then plays a string of
' keys, and the tests check labels, panel visibility and the last saved result row. All tests
' except the last open their own form and close it at the end, so no test depends on another's
' window state.
Imports Aftrekken_tot_10
Imports Xunit

Public Class AftrekkenTests

    ' The keys of a whole series without a mistake, one exercise between two "/" (VOLGENDE OEFENING).
    Private ReadOnly Reeksen As String() = {
        "6 2 4 6 4 2 4 2/7 3 4 7 4 3 4 3/10 10 3 7 7 3 7 3/4 4 0 4 4 0 4 0/8 4 4 8 4 4 4 4",
        "8 3 8 3 5/8 5 8 5 3/10 8 10 8 2/10 2 10 2 8/5 5 5 5 0/5 0 5 0 5/9 3 9 3 6/9 6 9 6 3",
        "8 5 3 8 3 5 3 8 3 5/5 4 1 5 1 4 1 5 1 4/10 6 4 10 4 6 4 10 4 6/7 5 2 7 2 5 2 7 2 5/6 6 0 6 0 6 0 6 0 6",
        "9 7 2 2 7 9 9 2 7 7 2 9/5 3 2 2 3 5 5 2 3 3 2 5/10 6 4 4 6 10 10 4 6 6 4 10/8 7 1 1 7 8 8 1 7 7 1 8",
        "2 5 2 2 7 2 5/3 2 3 3 5 3 2/2 6 2 2 8 2 6/7 3 7 7 10 7 3/2 4 2 2 6 2 4/5 5 10 5 5",
        "3 4 2 0 8 8 2 6 1 0 6 3 3 7 4 5 5 2 3 3 4 4 1 2 2 7 5 2 2 5 6 6 4 1 0 3 1 0 4 1"}

    ''' <summary>The program after the name is given: series 1 offers its example.</summary>
    Private Function Start() As min_tot_10
        ' Both the first and the last name are filled before btSluit is clicked, because with only
        ' a first name the form shows Raad and keeps the name panel open. The Timer100 tick then
        ' puts series 1 at counter 1.
        Dim form = Open(Of min_tot_10)()
        form.tbNaam.Text = "Tim"
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        Tick(form.Timer100)
        Return form
    End Function

    ''' <summary>Series n from its menu item, started without the example.</summary>
    Private Function Reeks(n As Integer) As min_tot_10
        Dim form = Start()
        ' The menu item is found by the name "mn" & n, so n must be 1 to 6 to match mn1 to mn6.
        Click(form.mn0.DropDownItems("mn" & n))
        Tick(form.Timer100)
        ' btHier1 starts the series without the example, so the next key counts for the pupil.
        Click(form.btHier1)
        Return form
    End Function

    ''' <summary>Each key is followed by the timers that the program runs before the next key.</summary>
    Private Sub Antwoord(form As min_tot_10, keys As String)
        ' Padding "/" with spaces makes it its own token even when it sits between keys with no
        ' space, and RemoveEmptyEntries drops the doubled spaces. For example, "6 2/7" becomes 6,
        ' 2, /, 7.
        For Each key In keys.Replace("/", " / ").Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            If key = "/" Then
                Click(form.btOef)
            Else
                ' Key "10" finds the control named Klik10 inside the Klik container, so any key
                ' from 0 to 10 in a string must have a matching button.
                Click(form.Klik.Controls("Klik" & key))
            End If
            Tick(form.Timer100)
            ' Timer1600 is ticked only when the program has enabled it, so a right answer and a
            ' wrong answer each take their own timer path.
            If form.Timer1600.Enabled Then Tick(form.Timer1600)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenOffersTheExample()
        Dim form = Open(Of min_tot_10)()
        Tick(form.Timer100)
        ' The name panel is placed at the window's corner on the first tick.
        Assert.Equal(New Point(0, 0), form.naampanel.Location)
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.btHier.Visible)
        Assert.True(form.btHier1.Visible)
        Click(form.btHier1)
        Assert.False(form.btHier1.Visible)
        Assert.True(form.Panel01.Visible)
        Assert.Equal("?", form.som1.Text)
        Assert.True(form.leren6.Visible)
        Assert.False(form.kat1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsSeriesAtItsFirstQuestion()
        Dim form = Start()
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6}
        Dim paneel = {form.Panel01, form.Panel02, form.Panel03, form.Panel03, form.Panel05, form.Panel06}
        Dim vraag = {form.som1, form.get1, form.lbAftrektal1, form.lbAftrektal1, form.spl1, form.somy}
        For n As Integer = 1 To 6
            Click(form.mn0.DropDownItems("mn" & n))
            Tick(form.Timer100)
            Assert.Equal("1", teller(n - 1).Text)
            Assert.True(form.raad4.Visible)
            Assert.True(paneel(n - 1).Visible)
            Assert.Equal("?", vraag(n - 1).Text)
        Next
        ' After the loop series 6 is the open one, so the series 1 panel is hidden and series 6
        ' shows its own question text.
        Assert.False(form.Panel01.Visible)
        Assert.Equal("5 - 2", form.somx.Text)
        Click(form.mn3)
        Tick(form.Timer100)
        Assert.True(form.Panel3b.Visible)
        Assert.False(form.Panel3c.Visible)
        Assert.True(form.Rood8.Visible)
        Assert.False(form.Rood9.Visible)
        Assert.True(form.Geel5.Visible)
        Click(form.mn5)
        Tick(form.Timer100)
        Assert.Equal("7 - 2", form.oef.Text)
        Assert.True(form.spl2_5.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongKeyCountsAMistakeRightKeyFillsTheFieldAndAsksTheNext()
        Dim form = Reeks(1)
        Antwoord(form, "5")
        ' After a wrong 5 the counter stays at 1 and one mistake is counted. The right 6 then
        ' moves the counter from 1 to 3, because it fills both som1 and aftrektal1.
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad2.Visible)
        Click(form.Klik6)
        Tick(form.Timer100)
        Assert.Equal("3", form.lbTel1.Text)
        Assert.Equal("6", form.som1.Text)
        Assert.Equal("6", form.aftrektal1.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad2.Visible)
        Assert.True(form.KlikX.Visible)
        Tick(form.Timer1600)
        Assert.False(form.KlikX.Visible)
        Assert.Equal("?", form.aftrekker1.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        ' 6 = 4 + 2: the 2 first is no mistake, but a hint
        Antwoord(form, "2 4 6 4 2 2")
        Assert.True(form.raad5.Visible)
        Assert.Equal("8", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        ' The first exercise has 8 keys, but only 8 are scored at this point: the opening 6, then
        ' 4 6 4 2 2 after the hint 2, then 4 2. The hint is not counted in lbGoed.
        Antwoord(form, "4 2")
        Assert.Equal("10", form.lbTel1.Text)
        Assert.True(form.btOef.Visible)
        Assert.Equal("8", form.lbGoed.Text)
        ' Each exercise takes counter values 1 to 10, so the next exercise starts at 11 with its
        ' fields cleared.
        Click(form.btOef)
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal("?", form.som1.Text)
        Assert.Equal("", form.term1.Text)
        Assert.True(form.lief7.Visible)
        Assert.False(form.leren1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ThePicturesThatGoLeaveAnEmptyPlace()
        Dim form = Reeks(2)
        Assert.True(form.ernst8.Visible)
        Assert.False(form.Panel2a.Visible)
        Antwoord(form, "8")
        Assert.True(form.Panel2a.Visible)
        Assert.False(form.Panel2b.Visible)
        Assert.True(form.ernst5.Visible)
        Assert.False(form.ernst6.Visible)
        Assert.True(form.af6.Visible)
        Assert.True(form.af8.Visible)
        Assert.False(form.af5.Visible)
        Antwoord(form, "3")
        Assert.True(form.Panel2b.Visible)
        Assert.Equal("?", form.get3.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub TheExampleShowsTheFirstExerciseWithoutScoringThenThePupilBegins()
        Dim form = Start()
        Click(form.btHier)
        Assert.False(form.btHier.Visible)
        ' There are eight rounds, one for each key of series 1's first exercise. Each round lets
        ' the program press one key itself.
        For i As Integer = 1 To 8
            Tick(form.Timer1500)
            Tick(form.Timer100)
            If i = 1 Then Assert.Equal("6", form.som1.Text)
            Tick(form.Timer1600)
        Next
        Assert.Equal("10", form.lbTel1.Text)
        Assert.False(form.btOef.Visible)
        ' One more Timer1500 tick ends the example and resets the counter to 1 and lbGoed to 0.
        ' This is why the example never adds to the score.
        Tick(form.Timer1500)
        Assert.Equal("0", form.lbTel.Text)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("?", form.som1.Text)
        Assert.Equal("", form.term2.Text)
        Assert.Equal("0", form.lbGoed.Text)
        Assert.True(form.btHier2.Visible)
        Antwoord(form, "6")
        Assert.Equal("1", form.lbGoed.Text)
        Assert.False(form.btHier2.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub EverySeriesEndsInItsEvaluationAndResult()
        ' Every key string in Reeksen has 40 keys. Series 1, for example, has 5 exercises of 8
        ' keys, so a run with no mistakes saves 40 right and 0 wrong.
        For n As Integer = 1 To 6
            Dim form = Reeks(n)
            Antwoord(form, Reeksen(n - 1))
            Assert.True(form.evaluatiepanel.Visible)
            Assert.True(form.picBlij.Visible)
            Assert.False(form.btOef.Visible)
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith(n & "-MIN TOT 10", CStr(row("proef")))
            Assert.Equal(40L, CLng(row("goed")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal("+", row("voldoende"))
            Assert.Equal("Tim", row("voornaam"))
            Assert.Equal("Test", row("achternaam"))
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Reeks(6)
        ' The first answer of series 6 is 3, so each 9 counts as one mistake. Three mistakes still
        ' save "+" with picFier, while four save "-" with picSip.
        Antwoord(form, "9 9 9 " & Reeksen(5))
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' The series is restarted on the same form through its menu item and btHier1, and this
        ' hides the evaluation panel from the earlier run.
        Click(form.mn6)
        Tick(form.Timer100)
        Click(form.btHier1)
        Assert.False(form.evaluatiepanel.Visible)
        Antwoord(form, "9 9 9 9 " & Reeksen(5))
        Assert.True(form.picSip.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Reeks(1)
        ' btAan turns the sound off (uit is shown), so the right answer 6 that follows leaves the
        ' audio URL empty.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Antwoord(form, "6")
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        ' Sound is back on, and 2 is the next right key of the first exercise, so the correction
        ' sound is set.
        Antwoord(form, "2")
        Assert.EndsWith("goed1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub AWrongKeyPlaysNoRightAnswerSound()
        Dim form = Reeks(1)
        Assert.True(form.aan.Visible)
        ' Neither 5 nor 4 is the expected 6, so no sound is set even though the sound is on.
        Antwoord(form, "5 4")
        Assert.True(form.raad2.Visible)
        Assert.Equal("", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Start()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Start()
        ' The web panel can be opened from both mnWebstek and auteur2, and btCyronoStop closes it
        ' in both cases.
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.auteur2)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    ''' <summary>
    ''' This is the only test that opens no form of its own. It passes EndsOnClick the program path
    ''' and a series of steps: name, Tab to the last-name box, last name, btSluit, and then btStop.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of min_tot_10)("C:\Cyrono-cd\wiskunde\04-Aftrekken-tot-10.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                 Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
