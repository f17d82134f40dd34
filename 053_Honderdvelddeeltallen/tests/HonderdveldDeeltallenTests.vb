' Drives the form through whole sets with simulated clicks and timer ticks, then checks the
' counters, the cell texts, the feedback controls, the sound and the stored result row. Klik
' always follows a cell click with a Timer100 tick, because lbCel_Click only raises goedx or foutx
' and the tick does the counting. Kies and Speel build on Klik to play the target phase and then
' the clearing phase of each round. Except for the name-entry test, the tests start from Begin and
' expect set 1 to be running already for Tim Peeters.
Imports Xunit

Public Class HonderdveldDeeltallenTests

    ' Per set (lbTel1 to lbTel4): round k divides by k + Deler; the ten numbers to click leave Rest after that division.
    Private ReadOnly Deler As Integer() = {1, 5, 2, 6}
    Private ReadOnly Rest As Integer() = {0, 0, 1, 3}

    ''' <summary>
    ''' Cells are found by name in Panel2a, so the numbers 1 to 100 map straight onto lb1 to lb100.
    ''' </summary>
    Private Function Cel(form As Honderdveld_deeltallen.honderdveld_deeltallen, n As Integer) As Label
        Return CType(form.Panel2a.Controls("lb" & n), Label)
    End Function

    Private Sub Klik(form As Honderdveld_deeltallen.honderdveld_deeltallen, n As Integer)
        ' Without this tick, goedx and foutx would still be pending, and lbGoed, lbFout and lbTot
        ' would not yet show the click.
        Click(Cel(form, n))
        Tick(form.Timer100)
    End Sub

    ' Clicks the ten numbers of round k of set rij; then Timer3000 leaves the multiples to clear.
    Private Sub Kies(form As Honderdveld_deeltallen.honderdveld_deeltallen, rij As Integer, k As Integer)
        ' For a set of multiples, m runs from 1 to 10 and gives d to 10d. With a remainder, m runs
        ' from 0 to 9: set 3 in round 1 clicks 1, 4 and so on up to 28.
        For m As Integer = If(Rest(rij) = 0, 1, 0) To If(Rest(rij) = 0, 10, 9)
            Klik(form, Rest(rij) + m * (k + Deler(rij)))
        Next
        ' The assertions after this tick show that Timer3000 leaves only the multiples on the
        ' board, for example an empty 11 and a visible 12 in set 1.
        Tick(form.Timer3000)
    End Sub

    ' Plays set rij (0 to 3) to its end, with this many wrong clicks (on 1 or 2, numbers no round of the set asks) first.
    Private Sub Speel(form As Honderdveld_deeltallen.honderdveld_deeltallen, rij As Integer, fouten As Integer)
        For i As Integer = 1 To fouten
            ' Set 1 uses 1 because 2 is one of its own targets. In sets 2 to 4, 2 is never a
            ' multiple of d and never Rest more than one.
            Klik(form, If(rij = 0, 1, 2))
        Next
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4}(rij)
        For k As Integer = 1 To 4
            Assert.Equal(CStr(k), teller.Text)
            Kies(form, rij, k)
            ' Totaal runs on over the rounds of a set, so after round k it stands at 10 * k.
            Assert.Equal(CStr(10 * k), form.lbTot.Text)
            For m As Integer = 1 To 10
                ' Multiples are cleared in ascending order, so the no-skip rule never fires. The
                ' click on 10 * d starts the next round, or after round 4 sets the counter to "5".
                Klik(form, m * (k + Deler(rij)))
            Next
        Next
        Tick(form.Timer100)
        Assert.Equal("6", teller.Text)
        Tick(form.Timer3000)
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSetOne()
        Dim form = Open(Of Honderdveld_deeltallen.honderdveld_deeltallen)()
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        ' With only a first name filled in, btSluit is refused and the Raad warning appears. btOK
        ' closes the warning, not the name panel.
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        ' Round 1 of set 1 divides by 2, so cells 1 to 20 are filled and 21 stays empty.
        Assert.StartsWith("Tim, klik op de getallen die je precies door 2 kan delen.", form.lbKlik.Text)
        Assert.Equal("20", Cel(form, 20).Text)
        Assert.Equal("", Cel(form, 21).Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Dim form = Begin(Of Honderdveld_deeltallen.honderdveld_deeltallen)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4}
        Dim taak = {"je precies door 2 kan delen", "je precies door 6 kan delen", "1 als rest hebben als je ze door 3 deelt", "3 als rest hebben als je ze door 7 deelt"}
        ' This right answer is given first, so the test can check that each menu start resets
        ' lbGoed to 0 and hides pic2 again.
        Klik(form, 2)
        For rij As Integer = 0 To 3
            Click(menu(rij))
            Tick(form.Timer100)
            Assert.Equal("1", teller(rij).Text)
            Assert.Contains(taak(rij), form.lbKlik.Text)
            ' The last cell of round 1 is 20, 60, 30 and 70 for the four sets.
            Dim laatste = 10 * (1 + Deler(rij))
            Assert.Equal(CStr(laatste), Cel(form, laatste).Text)
            Assert.Equal("", Cel(form, laatste + 1).Text)
            Assert.Equal("0", form.lbGoed.Text)
            Assert.False(form.pic2.Visible)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub RightAndWrongClicksAreCountedWithTheirFeedback()
        Dim form = Begin(Of Honderdveld_deeltallen.honderdveld_deeltallen)()
        Klik(form, 3)
        Assert.True(form.fout1.Visible)
        Assert.True(form.lbRaad0.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Klik(form, 2)
        Assert.True(form.goed1.Visible)
        Assert.True(form.lbRaad2.Visible)
        Assert.Equal("2 : 2    =    1", form.lbRaad2.Text)
        Assert.Equal(Color.Blue, Cel(form, 2).ForeColor)
        Klik(form, 12)
        Assert.True(form.goed2.Visible)
        Assert.Equal("12 : 2    =    6", form.lbRaad4.Text)
        Klik(form, 12)
        ' The repeat on 12 and the early click on 20 count as neither right nor wrong, so the
        ' counts stay at two right and one wrong.
        Assert.Equal("Op dat getal klikte je al.", form.lbRaad2.Text)
        Klik(form, 20)
        Assert.Equal("Klik op de ontbrekende getallen tot je 10 punten hebt.", form.lbInfo2.Text)
        Assert.Equal("2", form.lbGoed.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("2", form.lbTot.Text)
        Assert.Equal("3", form.lbOp.Text)
        ' set 3: the numbers that leave 1, not the multiples
        Click(form.mn3)
        Tick(form.Timer100)
        ' 12 does not leave 1 after division by 3, so in set 3 it is a wrong answer.
        Klik(form, 12)
        Assert.Equal("1", form.lbFout.Text)
        Klik(form, 13)
        Assert.Equal("13 : 3    =    4 en rest 1", form.lbRaad2.Text)
        Assert.Equal("1", form.lbGoed.Text)
        ' round 2 (rest 1 by 4): a second click on 9 is no mistake
        Click(form.mn3)
        Tick(form.Timer100)
        ' This plays round 1 of set 3, and clearing the multiples of 3 up to 30 starts round 2,
        ' which asks for rest 1 by 4.
        Kies(form, 2, 1)
        For m As Integer = 1 To 10
            Klik(form, 3 * m)
        Next
        ' 9 = 1 + 2 * 4 is a target of round 2. The second click gets the already-clicked message,
        ' and lbFout stays at 0 after the reset from mn3.
        Klik(form, 9)
        Klik(form, 9)
        Assert.Equal("Op dat getal klikte je al.", form.lbRaad2.Text)
        Assert.Equal("0", form.lbFout.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub AtTheRoundsPointsTheMultiplesAreClearedInOrderThenTheNextRoundStarts()
        Dim form = Begin(Of Honderdveld_deeltallen.honderdveld_deeltallen)()
        Kies(form, 0, 1)
        Assert.Equal("", Cel(form, 11).Text)
        Assert.Equal("12", Cel(form, 12).Text)
        Assert.StartsWith("Tim, lees de getallen die je precies door 2 kan delen", form.lbInfo1.Text)
        Klik(form, 2)
        ' Clearing 6 straight after 2 skips 4, so the click is refused and 6 keeps its text.
        Klik(form, 6)
        Assert.Equal("Geen getallen overslaan !", form.lbInfo2.Text)
        Assert.Equal("6", Cel(form, 6).Text)
        For m As Integer = 2 To 9
            Klik(form, 2 * m)
            Assert.Equal("", Cel(form, 2 * m).Text)
        Next
        Klik(form, 20)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("30", Cel(form, 30).Text)
        Assert.Contains("door 3 kan delen", form.lbKlik.Text)
        ' The ten clearing clicks add no points, so lbGoed stays at the ten targets of round 1.
        Assert.Equal("10", form.lbGoed.Text)
        Assert.Equal("0", form.lbFout.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachSetPlayedWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Honderdveld_deeltallen.honderdveld_deeltallen)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4}
        For rij As Integer = 0 To 3
            Click(menu(rij))
            Tick(form.Timer100)
            Speel(form, rij, 0)
            Assert.True(form.evaluatiepanel.Visible)
            Assert.True(form.picBlij.Visible)
            ' The row is read back after each set in turn, so every set stores its own result with
            ' its set number at the front of proef.
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith((rij + 1) & "-HONDERDVELD DEELTALLEN", CStr(row("proef")))
            Assert.Equal(40L, CLng(row("goed")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal("+", row("voldoende"))
            Assert.Equal("Tim", row("voornaam"))
            Assert.Equal("Peeters", row("achternaam"))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of Honderdveld_deeltallen.honderdveld_deeltallen)()
        ' Three wrong clicks still give "+" with picFier, and four give "-" with picSip. This
        ' places the pass limit between three and four mistakes.
        Speel(form, 0, 3)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' Starting the set again from the menu hides the evaluation panel through the reset in
        ' Timer100.
        Click(form.mn1)
        Tick(form.Timer100)
        Assert.False(form.evaluatiepanel.Visible)
        Speel(form, 0, 4)
        Assert.True(form.picSip.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Honderdveld_deeltallen.honderdveld_deeltallen)()
        ' btAan hides aan, and Timer100 only sets a sound while aan is shown, so the wrong click
        ' leaves audio.URL empty.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Klik(form, 3)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Klik(form, 3)
        Assert.EndsWith("fout4.wav", form.audio.URL)
        Klik(form, 2)
        Assert.EndsWith("goed4.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of Honderdveld_deeltallen.honderdveld_deeltallen)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Honderdveld_deeltallen.honderdveld_deeltallen)()
        ' The website panel opens from both webstek and mnWebstek, and btCyronoStop closes it in
        ' both cases.
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Honderdveld_deeltallen.honderdveld_deeltallen)("C:\Cyrono-cd\wiskunde\49-Honderdveld-deeltallen.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
