' xUnit tests that drive the division-table form for divisors 1, 2, 5 and 10 through its controls,
' menu items and timers. They check name entry, the start of each of the eight sheets, how wrong
' and right answers are scored, the evaluation after a full sheet and the stored result row. Timer
' ticks are fired by hand: each click is followed by a Timer100 tick so the form scores it, and a
' right answer also needs a Timer2400 tick to move to the next task. Ctl, Menu, Antwoord and Speel
' find controls by name, choose a sheet, read the right answer from the screen and play a whole
' sheet.
Imports Deeltafels_1_2_5_10
Imports Xunit

Public Class DeeltafelsTests

    Private Function Ctl(form As deeltafels_1, name As String) As Control
        ' Searches child controls recursively and takes the first match; a name with no matching
        ' control throws instead of returning Nothing.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Function Menu(form As deeltafels_1, blad As Integer) As ToolStripMenuItem
        ' blad runs from 1 to 8 and maps onto mn1 to mn8; any other value falls outside the array.
        Return {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8}(blad - 1)
    End Function

    ' The right answer to step n of the sheet, worked out from the task on screen: on odd sheets the tile
    ' "deler x quotiënt" beside the task "a : deler", on even sheets the button of the quotient.
    Private Function Antwoord(form As deeltafels_1, blad As Integer, n As Integer) As Control
        ' On odd sheets steps 11 to 20 read lb1a to lb10a again, because (n - 1) Mod 10 + 1 wraps
        ' them, so n = 13 gives lb3a; even sheets read lb1 to lb20 directly.
        Dim taak = If(blad Mod 2 = 1, Ctl(form, "lb" & ((n - 1) Mod 10 + 1) & "a"), Ctl(form, "lb" & n)).Text.Split(":"c)
        ' Splitting "14 : 2" on the colon gives "14 " and " 2", which CInt reads as 14 and 2, so
        ' the quotient is 7.
        Dim deler = CInt(taak(1)), quotient = CInt(taak(0)) \ deler
        If blad Mod 2 = 0 Then Return Ctl(form, "Klik" & quotient)
        ' With deler 2 and quotient 7 the loop looks among lb1b to lb20b for the tile whose text,
        ' with spaces removed, is "2x7"; if no tile matches, the result is Nothing.
        For k As Integer = 1 To 20
            If Ctl(form, "lb" & k & "b").Text.Replace(" ", "") = deler & "x" & quotient Then Return Ctl(form, "lb" & k & "b")
        Next
        Return Nothing
    End Function

    ' Plays the sheet to its end, with this many wrong clicks (on the tile or button of 0) first.
    Private Sub Speel(form As deeltafels_1, blad As Integer, fouten As Integer)
        Click(Menu(form, blad))
        Tick(form.Timer100)
        For i As Integer = 1 To fouten
            ' Each wrong click gets its own Timer100 tick, so the form scores it before the next
            ' click.
            Click(If(blad Mod 2 = 1, form.lb11b, form.Klik0))
            Tick(form.Timer100)
        Next
        For n As Integer = 1 To 20
            ' Timer100 scores the answer, then Timer2400 shows the next task; without the second
            ' tick Antwoord would read the task just answered.
            Click(Antwoord(form, blad, n))
            Tick(form.Timer100)
            Tick(form.Timer2400)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRudeNameThenStartsSheetOne()
        Dim form = Open(Of deeltafels_1)()
        Assert.True(form.naampanel.Visible)
        form.tbNaam.Text = "Tim"
        ' An empty family name is refused in the same way as the rude first name later: Raad shows
        ' and btOK dismisses it.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbNaam.Text = "gek"
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        ' The accepted name starts sheet 1 only after Timer100 has run.
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("7 : 1", form.lb1a.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSheet()
        Dim form = Begin(Of deeltafels_1)()
        ' Sheets come in pairs per divisor (1, 2, 5, 10), so both sheets of a pair open with the
        ' same first task.
        Dim taken = {"7 : 1", "7 : 1", "14 : 2", "14 : 2", "35 : 5", "35 : 5", "70 : 10", "70 : 10"}
        For blad As Integer = 1 To 8
            Click(Menu(form, blad))
            Tick(form.Timer100)
            For t As Integer = 1 To 8
                ' Choosing a sheet sets its own counter to "1" and every other counter to "0",
                ' even after earlier sheets were chosen.
                Assert.Equal(If(t = blad, "1", "0"), Ctl(form, "lbTel" & t).Text)
            Next
            ' odd sheets: match the task with a multiplication tile; even sheets: click the quotient
            Assert.Equal(blad Mod 2 = 1, form.Panel1.Visible)
            Assert.Equal(blad Mod 2 = 0, form.Panel2.Visible)
            Assert.Equal(blad Mod 2 = 0, form.Klik.Visible)
            Assert.Equal(taken(blad - 1), If(blad Mod 2 = 1, form.lb1a, form.lb1).Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub MatchingSheetCountsAWrongTileAndShowsTheSumsForTheRightOne()
        Dim form = Begin(Of deeltafels_1)()
        ' lb1b is a wrong tile for 7 : 1, so the step counter stays at 1 while the mistake is
        ' counted.
        Click(form.lb1b)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Click(form.lb17b)   ' 7 : 1 -> 1 x 7
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        ' After one mistake and one right answer, lbTot reads 1 and lbOp reads 2.
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Assert.True(form.lb1a1.Visible)
        Assert.Equal("7  :   1  =  7", form.lb1a1.Text.Trim())
        Assert.True(form.Timer2400.Enabled)
        ' The praise stays until Timer2400 ticks, which hides it and brings up the second task.
        Tick(form.Timer2400)
        Assert.False(form.goed1.Visible)
        Assert.Equal("7 : 7", form.lb2a.Text.Trim())
        form.Close()
    End Sub

    <Fact>
    Public Sub QuotientSheetCountsAWrongButtonAndMarksTheRightOne()
        Dim form = Begin(Of deeltafels_1)()
        Click(form.mn2)
        Tick(form.Timer100)
        Click(form.Klik1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel2.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Click(form.Klik7)   ' 7 : 1 = 7
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel2.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.Contains("7 = 1 x 7", form.lb1.Text)
        Assert.Equal(Color.Aqua, form.lb1.BackColor)
        Tick(form.Timer2400)
        Assert.Equal("7 : 7", form.lb2.Text.Trim())
        form.Close()
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    <InlineData(6)>
    <InlineData(7)>
    <InlineData(8)>
    Public Sub EverySheetPlaysToItsEvaluationAndResult(blad As Integer)
        Dim form = Begin(Of deeltafels_1)()
        Speel(form, blad, 0)
        ' Twenty right answers take the counter from 1 to 100.
        Assert.Equal("100", Ctl(form, "lbTel" & blad).Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal(If(blad = 8, "Je mag stoppen.", "Kies nu in het menu  nummer " & (blad + 1) & "."), form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith(blad & "-DEELTAFELS 1-2-5-10", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of deeltafels_1)()
        ' The picture depends on the number of mistakes: one gives picBlij, two or three give
        ' picFier and four give picSip.
        Dim beeld = {form.picBlij, form.picFier, form.picFier, form.picSip}
        For fouten As Integer = 1 To 4
            ' Each round replays sheet 1 on the same form through its menu item, so the result row
            ' read next belongs to that round.
            Speel(form, 1, fouten)
            Assert.True(beeld(fouten - 1).Visible)
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.Equal(CLng(fouten), CLng(row("fout")))
            Assert.Equal(If(fouten < 4, "+", "-"), row("voldoende"))
        Next
        Assert.Equal("Kies nu in het menu opnieuw  nummer 1.", form.lbEv3.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of deeltafels_1)()
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        ' The URL is still empty here because no sound has played on this form yet, and a wrong
        ' click with the sound off leaves it that way.
        Click(form.lb1b)
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.lb1b)
        Tick(form.Timer100)
        Assert.EndsWith("fout1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of deeltafels_1)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of deeltafels_1)()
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

    ''' <summary>
    ''' The script fills in the first name, tabs to the family name and closes the name panel before
    ''' it clicks btStop.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of deeltafels_1)("C:\Cyrono-cd\wiskunde\44-Deeltafels-1-2-5-10.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                  Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
