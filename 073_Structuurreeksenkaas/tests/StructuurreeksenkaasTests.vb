' Drives the series-practice form through its controls and timers, then checks counters, shown
' words, panels and saved result rows. The tests click controls and advance named timers by hand,
' so each step where the form waits on a timer is followed by a Tick of that timer before any
' assertion. Knoppen, Juist and Speel build on each other. Knoppen gathers the eight letter
' buttons, Juist answers one item correctly, and Speel plays a whole series through Juist with
' optional wrong clicks. Several tests reuse one form across series, so each series starts from
' the state the previous one left.
Imports Xunit
Imports Kaas = Structuurreeksen_kaas.structuurreeksen_kaas

Public Class StructuurreeksenkaasTests

    Private Function Knoppen(form As Kaas) As Label()
        ' The order lb1 to lb8 matters to Speel, which takes the first button whose text differs
        ' from the wanted letter.
        Return {form.lb1, form.lb2, form.lb3, form.lb4, form.lb5, form.lb6, form.lb7, form.lb8}
    End Function

    ' Clicks the button with the first letter of the shown word, then lets the pause that follows end.
    Private Sub Juist(form As Kaas)
        ' The word is shown with spaces between letters, so index 0 of the split is its first
        ' letter: "h a a k" gives "h".
        Dim letter = form.woord.Text.Split(" "c)(0)
        ' Single throws unless exactly one letter button shows that letter, so a missing or
        ' repeated button letter fails the test here.
        Click(Knoppen(form).Single(Function(lb) lb.Text = letter))
        Tick(form.Timer100)
        ' The 8000 pause is ticked whenever goed3 or goed4 shows after the answer; otherwise the
        ' 2000 pause ends the item.
        If form.goed3.Visible Or form.goed4.Visible Then Tick(form.Timer8000) Else Tick(form.Timer2000)
    End Sub

    ' Starts a series from the menu and plays it to its end, with this many wrong clicks at step 14.
    Private Sub Speel(form As Kaas, menu As ToolStripMenuItem, teller As Label, fouten As Integer)
        Click(menu)
        Tick(form.Timer100)
        ' The loop is capped at 100 steps so a series that never reaches its evaluation panel
        ' cannot hang the test, and each wrong click uses up one step.
        For i As Integer = 1 To 100
            If form.evaluatiepanel.Visible Then Exit For
            ' All wrong clicks are made at item 14, since a wrong click does not advance the
            ' counter, as the test on wrong letters shows.
            If teller.Text = "14" And fouten > 0 Then
                Dim letter = form.woord.Text.Split(" "c)(0)
                ' First picks the lowest-numbered button whose letter differs from the wanted one.
                Click(Knoppen(form).First(Function(lb) lb.Text <> letter))
                Tick(form.Timer100)
                fouten -= 1
            Else
                Juist(form)
            End If
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSeriesOne()
        ' The name panel must still be showing here, because this test fills the names in itself.
        Dim form = Open(Of Kaas)()
        form.tbNaam.Text = "Tim"
        ' With only a first name, closing is refused and the warning stays until OK hides it.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("h a a k", form.woord.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSeries()
        Dim form = Begin(Of Kaas)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6}
        Dim eerste = {"h a a k", "b u u r", "h i e l", "h a a k", "b u u r", "h i e l"}
        ' This wrong click leaves a mistake counted, so the later checks that lbFout reads 0 show
        ' that every menu item resets it.
        Click(form.lb1)
        Tick(form.Timer100)
        For i As Integer = 0 To 5
            Click(menu(i))
            Tick(form.Timer100)
            For j As Integer = 0 To 5
                ' Only the chosen series reads 1, and the other five read 0.
                Assert.Equal(If(i = j, "1", "0"), teller(j).Text)
            Next
            Assert.Equal("0", form.lbFout.Text)
            Assert.Equal(eerste(i), form.woord.Text)
            ' series 4 to 6 are heard: the player covers the word
            Assert.Equal(i >= 3, form.Panel2.Visible)
            ' The sound file is the word without spaces: "h a a k" gives "haak.mp3".
            If i >= 3 Then Assert.EndsWith(eerste(i).Replace(" ", "") & ".mp3", form.audio.URL)
            Juist(form)
            Assert.Equal("2", teller(i).Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongLetterCountsAMistakeRightLetterFillsTheWord()
        Dim form = Begin(Of Kaas)()
        ' lb1 is a wrong letter for "h a a k", so the counter stays at 1 while lbFout becomes 1.
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.Equal(Color.LightSkyBlue, form.lb1.BackColor)
        Click(form.lb4)
        Tick(form.Timer100)
        Assert.Equal("h", form.b1.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        ' lbOp counts attempts (one wrong plus one right gives 2), while lbTot counts only right
        ' answers.
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Tick(form.Timer2000)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("j a ak", form.woord.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachSeriesWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Kaas)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6}
        For i As Integer = 0 To 5
            Speel(form, menu(i), teller(i), 0)
            Assert.True(form.evaluatiepanel.Visible)
            Assert.True(form.picBlij.Visible)
            Assert.Equal("101", teller(i).Text)
            ' The evaluation names the next series, "num-mer 2" after series 1, and the last
            ' series says "stop-pen".
            Assert.Contains(If(i = 5, "stop-pen", "num-mer " & (i + 2)), form.lbEv3.Text)
            Dim row = LastResult("taalpunten.sdf")
            Assert.StartsWith((i + 1) & "-STRUCTUURREEKSEN-2", CStr(row("proef")))
            ' A faultless run stores 40 right answers for series 1 and 4 and 48 for the others.
            Assert.Equal(If(i = 0 Or i = 3, 40L, 48L), CLng(row("goed")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal("+", row("voldoende"))
            Assert.Equal("Tim", row("voornaam"))
            Assert.Equal("Peeters", row("achternaam"))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub EachSeriesHasItsLimitOfMistakes()
        Dim form = Begin(Of Kaas)()
        ' series 1: three mistakes pass, four fail; series 2 and 4: four and five; series 5: five and six
        Dim gevallen = {Tuple.Create(form.mn1, form.lbTel1, 3), Tuple.Create(form.mn2, form.lbTel2, 4),
                        Tuple.Create(form.mn4, form.lbTel4, 4), Tuple.Create(form.mn5, form.lbTel5, 5)}
        For Each geval In gevallen
            ' Each case plays its series twice. At the limit it still passes with picFier; one
            ' wrong click more fails it with picSip and a retry message.
            Speel(form, geval.Item1, geval.Item2, geval.Item3)
            Assert.True(form.picFier.Visible)
            Assert.Equal("+", LastResult("taalpunten.sdf")("voldoende"))
            Speel(form, geval.Item1, geval.Item2, geval.Item3 + 1)
            Assert.True(form.picSip.Visible)
            Assert.Contains("op-nieuw", form.lbEv3.Text)
            Dim row = LastResult("taalpunten.sdf")
            ' The stored fout equals exactly the wrong clicks made.
            Assert.Equal(CLng(geval.Item3 + 1), CLng(row("fout")))
            Assert.Equal("-", row("voldoende"))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Kaas)()
        ' With btAan clicked, a wrong answer leaves the correction player without a URL; after
        ' btUit it loads fout2.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.Equal("", form.audio1.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.EndsWith("fout2.wav", form.audio1.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Dim form = Begin(Of Kaas)()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Kaas)()
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        ' webstek and mnWebstek open the same panel, and btCyronoStop closes it in both cases.
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Assert.True(form.infopanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Kaas)("C:\Cyrono-cd\taal\04-Structuurreeksen-kaas.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                         Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
