' These xUnit tests drive the structuurreeksen_lat form as a pupil would: they set text boxes,
' click tiles and menu items, and tick the form's timers by hand so that each delayed step runs at
' a known point. The helpers build on each other. Tegel picks a tile by its letter, Antwoord
' clicks it and advances the timers, and Speel opens a series and answers every word in it. The
' tests check counters, label texts, panel visibility and the last row saved in taalpunten.sdf.
' One form keeps its state across calls, so the order of Speel calls inside a test matters.
Imports Structuurreeksen_lat
Imports Xunit

Public Class StructuurreeksenlatTests

    ' The letter tile lb1..lb8 that shows the first letter of the word (right), or another one (wrong).
    Private Function Tegel(form As Structuurreeksen_lat.structuurreeksen_lat, juist As Boolean) As Label
        For i As Integer = 1 To 8
            Dim lb = form.Panel1.Controls.Find("lb" & i, True)(0)
            ' The word is shown with a space between letters, for example "b a l", so Substring(0,
            ' 1) is its first letter. With juist False this returns the first tile that differs
            ' from that letter, and with True the tile that matches it.
            If (lb.Text = form.woord.Text.Substring(0, 1)) = juist Then Return CType(lb, Label)
        Next
        Return Nothing
    End Function

    ' One answer as the program takes it: the click, the 0.1 s tick, then the pause that brings the next word.
    Private Sub Antwoord(form As Structuurreeksen_lat.structuurreeksen_lat, juist As Boolean)
        Click(Tegel(form, juist))
        Tick(form.Timer100)
        ' Each timer is ticked only if the answer enabled it, so one helper covers both the short
        ' pause before the next word and the longer one.
        If form.Timer2000.Enabled Then Tick(form.Timer2000)
        If form.Timer8000.Enabled Then Tick(form.Timer8000)
    End Sub

    ' Plays the series of this menu item to its end, with this many wrong tiles at its first word.
    Private Sub Speel(form As Structuurreeksen_lat.structuurreeksen_lat, menu As ToolStripMenuItem, fouten As Integer)
        Click(menu)
        Tick(form.Timer100)
        ' All wrong answers land on the series' first word, because a wrong tile does not move the
        ' series on to the next word.
        For i As Integer = 1 To fouten
            Antwoord(form, False)
        Next
        ' Forty-eight right answers finish a series, and the tests expect the evaluation to show
        ' after the last one.
        For i As Integer = 1 To 48
            Antwoord(form, True)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSeriesOne()
        Dim form = Open(Of Structuurreeksen_lat.structuurreeksen_lat)()
        form.tbNaam.Text = "Tim"
        ' With only a first name filled in, btSluit shows the Raad message and keeps the name
        ' panel open. btOK closes that message.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        ' The first word appears only after a Timer100 tick.
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("b a l", form.woord.Text)
        Assert.Equal("b", form.lb3.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSeriesTheLastFiveWithTheirSound()
        ' Tim and Peeters are not typed in these tests, so the saved names come from the form as
        ' Begin returns it.
        Dim form = Begin(Of Structuurreeksen_lat.structuurreeksen_lat)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8, form.mn9, form.mn10}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8, form.lbTel9, form.lbTel10}
        Dim woorden = {"bal", "bok", "dan", "pet", "bim"}
        For i As Integer = 0 To 9
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            ' For i = 9 the index wraps to lbTel1, so starting series 10 must put the counter of
            ' series 1 back to "0".
            Assert.Equal("0", teller((i + 1) Mod 10).Text)
            ' Series i and i + 5 share a word list. For example, mn7 (i = 6) starts with
            ' woorden(1), which is "bok".
            Assert.Equal(woorden(i Mod 5), form.woord.Text.Replace(" ", ""))
            ' Only the last five series show Panel2 and load the word's mp3.
            Assert.Equal(i >= 5, form.Panel2.Visible)
            If i >= 5 Then Assert.EndsWith(woorden(i Mod 5) & ".mp3", form.audio.URL)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongLetterCountsAMistakeRightLetterStartsTheWordAndBringsTheNext()
        Dim form = Begin(Of Structuurreeksen_lat.structuurreeksen_lat)()
        ' In "b a l" the b sits on lb3, so lb1 counts as a mistake and the word counter stays at
        ' 1.
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Click(form.lb3)
        Tick(form.Timer100)
        Assert.Equal("b", form.b1.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        ' Timer2000 brings the next word and moves the counter to 2.
        Tick(form.Timer2000)
        Assert.Equal("d a l", form.woord.Text)
        Assert.Equal("2", form.lbTel1.Text)
        form.Close()
    End Sub

    <Theory>
    <InlineData(5)>
    <InlineData(10)>
    Public Sub OnlyTheFirstLetterOfTheWordCountsAsRight(nr As Integer)
        Dim form = Begin(Of Structuurreeksen_lat.structuurreeksen_lat)()
        Dim teller = If(nr = 5, form.lbTel5, form.lbTel10)
        Click(If(nr = 5, form.mn5, form.mn10))
        Tick(form.Timer100)
        For i As Integer = 1 To 48
            For j As Integer = 1 To 8
                Dim lb = form.Panel1.Controls.Find("lb" & j, True)(0)
                Dim stap = teller.Text
                ' Every wrong tile is clicked at every word, and the counter must not change, so
                ' only the right tile moves the series forward.
                If lb.Text <> form.woord.Text.Substring(0, 1) Then Click(lb)
                Assert.Equal(stap, teller.Text)
            Next
            Antwoord(form, True)
        Next
        ' Both series 5 and series 10 end with their counter at "101".
        Assert.Equal("101", teller.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Structuurreeksen_lat.structuurreeksen_lat)()
        For i As Integer = 1 To 48
            Antwoord(form, True)
            If i = 8 Then
                ' after eight words the next block of words begins with empty letter boxes
                Assert.Equal("11", form.lbTel1.Text)
                Assert.Equal("b a m", form.woord.Text)
                Assert.Equal("", form.b1.Text)
            End If
        Next
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Contains("num-mer 2", form.lbEv3.Text)
        ' LastResult gives the newest saved row, and the test reads its proef, goed, fout,
        ' voldoende and name columns.
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("1-STRUCTUURREEKSEN", CStr(row("proef")))
        Assert.Equal(48L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub LookedSeriesFailFromFiveMistakesListenedSeriesFromSeven()
        Dim form = Begin(Of Structuurreeksen_lat.structuurreeksen_lat)()
        ' A looked series (mn1) still passes with 4 mistakes and fails with 5. A listened series
        ' (mn6) passes with 6 and fails with 7.
        Speel(form, form.mn1, 4)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("taalpunten.sdf")("voldoende"))
        Speel(form, form.mn1, 5)
        Assert.True(form.picSip.Visible)
        Assert.Contains("op-nieuw  num-mer 1", form.lbEv3.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("-", row("voldoende"))
        ' fout holds only the five wrong clicks. The 48 right answers go to goed.
        Assert.Equal(5L, CLng(row("fout")))
        Speel(form, form.mn6, 6)
        Assert.True(form.picFier.Visible)
        row = LastResult("taalpunten.sdf")
        Assert.StartsWith("6-STRUCTUURREEKSEN", CStr(row("proef")))
        Assert.Equal("+", row("voldoende"))
        Speel(form, form.mn6, 7)
        Assert.True(form.picSip.Visible)
        Assert.Equal("-", LastResult("taalpunten.sdf")("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Structuurreeksen_lat.structuurreeksen_lat)()
        ' btAan switches the correction sound off, so a wrong click does not load fout2.wav into
        ' audio1. btUit switches it on again.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.DoesNotContain("fout2.wav", form.audio1.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.EndsWith("fout2.wav", form.audio1.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Dim form = Begin(Of Structuurreeksen_lat.structuurreeksen_lat)()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Structuurreeksen_lat.structuurreeksen_lat)()
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        ' btCyronoStop closes the web panel whether it was opened from the webstek label or from
        ' the mnWebstek menu item.
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        ' The web panel is closed first, before the author panel is opened.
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
        Assert.True(EndsOnClick(Of Structuurreeksen_lat.structuurreeksen_lat)("C:\Cyrono-cd\taal\03-Structuurreeksen-lat.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
