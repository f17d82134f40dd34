' Tests drive the division-table form through its menu items, tiles, digit buttons and timers,
' then check counter labels, panels, pictures and the row written to the results file. The helpers
' find controls by name, pick the menu item of a sheet, give a sheet's step count and work out the
' right answer from the task text on screen, so Speel can play a whole sheet without a stored
' answer list. After each click, the tests tick Timer100, and after an answer they also tick
' Timer2400, before the next step or assertion.
Imports Deeltafels_7_8_9
Imports Xunit

Public Class DeeltafelsTests

    Private Function Ctl(form As deeltafels_7, name As String) As Control
        ' Searching with True also looks inside panels; indexing (0) throws
        ' IndexOutOfRangeException when no control has that name.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Function Menu(form As deeltafels_7, blad As Integer) As ToolStripMenuItem
        ' Sheets are numbered from 1, so blad 1 gives mn1, and a value outside 1 to 8 throws.
        Return {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8}(blad - 1)
    End Function

    Private Function Stappen(blad As Integer) As Integer
        ' Sheets 7 and 8 have 40 steps and the rest 20; the result sets Speel's loop length and
        ' the expected count of right answers.
        Return If(blad >= 7, 40, 20)
    End Function

    ' The right answer to step n of the sheet, worked out from the task on screen: on sheets 1, 3 and 5 the tile
    ' "deler x quotiënt" beside the task "a : deler"; on sheets 2, 4, 6 and 7 the button of the quotient; on
    ' sheet 8 ("a : ? = quotiënt") the button of the divisor.
    Private Function Antwoord(form As deeltafels_7, blad As Integer, n As Integer) As Control
        ' On tile sheets the tasks sit in lb1a to lb10a, so step 11 reads lb1a again; other sheets
        ' use lb1 to lb20, so step 21 reads lb1 again.
        Dim rij = If(blad Mod 2 = 1 And blad < 7, Ctl(form, "lb" & ((n - 1) Mod 10 + 1) & "a"), Ctl(form, "lb" & ((n - 1) Mod 20 + 1)))
        ' "21 : 7" splits into "21 " and " 7", and "14 : ? = 2" into three parts; CInt accepts the
        ' surrounding spaces.
        Dim taak = rij.Text.Split(":"c, "="c)
        ' Sheet 8 asks for the divisor, e.g. "54 : ? = 6" gives 54 \ 6 = 9, so Klik9.
        If blad = 8 Then Return Ctl(form, "Klik" & CInt(taak(0)) \ CInt(taak(2)))
        ' For "21 : 7" this gives deler 7 and quotient 3.
        Dim deler = CInt(taak(1)), quotient = CInt(taak(0)) \ deler
        If blad Mod 2 = 0 Or blad = 7 Then Return Ctl(form, "Klik" & quotient)
        For k As Integer = 1 To 20
            ' Spaces are removed so a tile "7 x 3" matches "7x3"; the first matching tile of the
            ' 20 is returned.
            If Ctl(form, "lb" & k & "b").Text.Replace(" ", "") = deler & "x" & quotient Then Return Ctl(form, "lb" & k & "b")
        Next
        ' Nothing when no tile shows the needed product.
        Return Nothing
    End Function

    ' Starts the sheet and answers it to its end (or its first tot steps), with this many wrong clicks (on the tile or button of 0) first.
    Private Sub Speel(form As deeltafels_7, blad As Integer, fouten As Integer, Optional tot As Integer = 0)
        ' Each call restarts through the menu, so a test can play several sheets on one form.
        Click(Menu(form, blad))
        Tick(form.Timer100)
        For i As Integer = 1 To fouten
            ' These clicks count as wrong for step 1, as the tests' lbFout checks show.
            Click(If(blad Mod 2 = 1 And blad < 7, form.lb11b, form.Klik0))
            Tick(form.Timer100)
        Next
        ' With tot 0 the full sheet is played; Speel(form, 8, 0, 19) stops with step 20 still
        ' open.
        For n As Integer = 1 To If(tot = 0, Stappen(blad), tot)
            Click(Antwoord(form, blad, n))
            Tick(form.Timer100)
            Tick(form.Timer2400)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRudeNameThenStartsSheetOne()
        Dim form = Open(Of deeltafels_7)()
        Assert.True(form.naampanel.Visible)
        form.tbNaam.Text = "Tim"
        ' A first name with an empty family name is refused.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbNaam.Text = "gek"
        form.tbFam.Text = "Peeters"
        ' "gek" is refused even with a family name filled in.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        ' Accepting the name starts sheet 1, with its counter on "1".
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("21 : 7", form.lb1a.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSheet()
        Dim form = Begin(Of deeltafels_7)()
        ' The first task of each sheet, read from the list at index blad - 1.
        Dim taken = {"21 : 7", "21 : 7", "16 : 8", "16 : 8", "18 : 9", "18 : 9", "14 : 7", "14 : ? = 2"}
        For blad As Integer = 1 To 8
            Click(Menu(form, blad))
            Tick(form.Timer100)
            For t As Integer = 1 To 8
                ' Only the chosen sheet's counter is "1"; every other counter is reset to "0".
                Assert.Equal(If(t = blad, "1", "0"), Ctl(form, "lbTel" & t).Text)
            Next
            ' sheets 1, 3, 5: match the task with a multiplication tile; the others: click a number
            Dim tegels = blad Mod 2 = 1 And blad < 7
            Assert.Equal(tegels, form.Panel1.Visible)
            Assert.Equal(Not tegels, form.Panel2.Visible)
            Assert.Equal(Not tegels, form.Klik.Visible)
            Assert.Equal(taken(blad - 1), If(tegels, form.lb1a, form.lb1).Text)
            ' the info menu (author, report, website) is offered on sheet 1 only
            Assert.Equal(blad = 1, form.mnInfo.Available)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub MatchingSheetCountsAWrongTileAndShowsTheSumsForTheRightOne()
        Dim form = Begin(Of deeltafels_7)()
        Click(form.lb1b)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        ' A wrong tile counts a mistake but leaves the step counter where it was.
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Click(form.lb14b)   ' 21 : 7 -> 7 x 3
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        ' lbOp moves on with the step, while lbTot counts answered tasks.
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Assert.True(form.lb1a1.Visible)
        Assert.Equal("21  :   7  =  3", form.lb1a1.Text)
        Assert.True(form.Timer2400.Enabled)
        ' Ticking Timer2400 moves the board on to the next task.
        Tick(form.Timer2400)
        Assert.False(form.goed1.Visible)
        Assert.Equal("35 : 5", form.lb2a.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub QuotientSheetCountsAWrongButtonAndMarksTheRightOne()
        Dim form = Begin(Of deeltafels_7)()
        Click(form.mn2)
        Tick(form.Timer100)
        Click(form.Klik1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel2.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.hulp.Visible)
        Click(form.Klik3)   ' 21 : 7 = 3
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel2.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.False(form.hulp.Visible)
        Assert.Contains("21 = 7 x 3", form.lb1.Text)
        Assert.Equal(Color.Aqua, form.lb1.BackColor)
        Tick(form.Timer2400)
        Assert.Equal("35 : 5", form.lb2.Text.Trim())
        form.Close()
    End Sub

    <Fact>
    Public Sub DivisorSheetTakesOnlyTheDivisor()
        Dim form = Begin(Of deeltafels_7)()
        ' Nineteen right answers leave the last task of the first round on lb20.
        Speel(form, 8, 0, 19)
        Assert.Equal("54 : ? = 6", form.lb20.Text.Trim())
        Click(form.Klik0)
        Tick(form.Timer100)
        ' A wrong digit keeps step 20 and counts one mistake.
        Assert.Equal("20", form.lbTel8.Text)
        Assert.Equal("1", form.lbFout.Text)
        Click(form.Klik9)
        Tick(form.Timer100)
        ' The right digit sets the counter to "21-", the text it takes after the first round of 20
        ' tasks.
        Assert.Equal("21-", form.lbTel8.Text)
        Assert.Contains("54 :  9 = 6", form.lb20.Text)
        ' the second round starts on a cleared board
        Tick(form.Timer2400)
        Assert.Equal("28 : ? = 4", form.lb1.Text.Trim())
        Assert.Equal("", form.lb20.Text)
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
        Dim form = Begin(Of deeltafels_7)()
        Speel(form, blad, 0)
        ' A finished sheet sets its counter to "100".
        Assert.Equal("100", Ctl(form, "lbTel" & blad).Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal(If(blad = 8, "Je mag stoppen.", "Kies nu in het menu  nummer " & (blad + 1) & "."), form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith(blad & "-DEELTAFELS 7-8-9", CStr(row("proef")))
        ' Playing with no mistakes stores the step count as right answers and zero wrong.
        Assert.Equal(CLng(Stappen(blad)), CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNotAndFourOnTheLongSheets()
        Dim form = Begin(Of deeltafels_7)()
        ' Picture by mistake count: 1 shows picBlij, 2 and 3 show picFier, 4 shows picSip.
        Dim beeld = {form.picBlij, form.picFier, form.picFier, form.picSip}
        For fouten As Integer = 1 To 4
            Speel(form, 1, fouten)
            Assert.True(beeld(fouten - 1).Visible)
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.Equal(CLng(fouten), CLng(row("fout")))
            ' On a 20-step sheet, three mistakes still pass and four fail.
            Assert.Equal(If(fouten < 4, "+", "-"), row("voldoende"))
        Next
        ' After a failed sheet the message asks to redo that same sheet.
        Assert.Equal("Kies nu in het menu opnieuw  nummer 1.", form.lbEv3.Text)
        ' the sheets of 40 sums allow one more mistake
        Speel(form, 7, 4)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        Speel(form, 7, 5)
        Assert.True(form.picSip.Visible)
        Assert.Equal("-", LastResult("wiskundepunten.sdf")("voldoende"))
        Assert.Equal("Kies nu in het menu opnieuw  nummer 7.", form.lbEv3.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of deeltafels_7)()
        ' btAan switches sound off and shows uit and btUit.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.lb1b)
        Tick(form.Timer100)
        ' With sound off, a wrong tile leaves the audio URL empty.
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.lb1b)
        Tick(form.Timer100)
        ' After btUit, the wrong answer sets the correction sound file.
        Assert.EndsWith("fout2.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of deeltafels_7)()
        ' StartsOnClick is given the report button and the expected executable name.
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of deeltafels_7)()
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        ' btCyronoStop hides the web panel again; the test then reopens it from the menu.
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
        Assert.True(EndsOnClick(Of deeltafels_7)("C:\Cyrono-cd\wiskunde\46-Deeltafels-7-8-9.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                  Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
