' Checks the dictation window end to end by driving its controls directly. Each test opens the
' form, fills text boxes, clicks buttons, menu items, syllable labels or letter keys, and ticks
' the form's timers one at a time by hand. The helpers build on one another: Start enters a name,
' ShowAndWrite and ShowAndType each complete one word in one of the two input modes, and
' WriteTheFirstTenWords carries a set up to its keyboard half. Assertions read counters, colours,
' sound paths and the last row of the result database. The two stop tests instead run the program
' and send xdotool command strings that ClickAt and StopItem build.
Imports Xunit

Public Class DicteetelefonerenTests

    ''' <summary>Opens the window and accepts the name Tim Test, as btSluit (O K) does.</summary>
    Private Shared Function Start() As Dictee_telefoneren.dictee_telefoneren
        ' Tim with surname Test passes the name checks shown in the name-entry test. There, too, a
        ' Timer100 tick follows btSluit before naampanel is found hidden.
        Dim f = Open(Of Dictee_telefoneren.dictee_telefoneren)()
        f.tbNaam.Text = "Tim"
        f.tbFam.Text = "Test"
        Click(f.btSluit)
        Tick(f.Timer100)
        Return f
    End Function

    Private Shared Function Named(f As Form, name As String) As Control
        ' Passing True makes Find search nested controls as well, and the first match is taken.
        ' Indexing the empty array throws when no control has the name, so a misspelt name fails
        ' the test at once.
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Clicks the syllables of the word in puz1x in their order, each click followed by a tick.</summary>
    Private Shared Sub ClickSyllables(f As Dictee_telefoneren.dictee_telefoneren)
        ' rest holds the part of the word that has not yet been clicked. Each pass clicks the
        ' label whose text is the longest one that starts rest, so when one piece is a prefix of
        ' another the longer piece wins. For "telefoneren" the clicks are te (puz5), le (puz4), fo
        ' (puz1), ne (puz3), ren (puz2). Every remaining part must start with one of the six
        ' texts, or best stays Nothing.
        Dim rest = f.puz1x.Text
        While rest <> ""
            Dim best As Label = Nothing
            For Each p In {f.puz1, f.puz2, f.puz3, f.puz4, f.puz5, f.puz6}
                If p.Text <> "" AndAlso rest.StartsWith(p.Text) AndAlso (best Is Nothing OrElse p.Text.Length > best.Text.Length) Then best = p
            Next
            Click(best)
            Tick(f.Timer100)
            rest = rest.Substring(best.Text.Length)
        End While
        ' After the last piece, a Timer2000 tick and a Timer100 tick finish the word. The syllable
        ' test finds btOef visible after them.
        Tick(f.Timer2000)
        Tick(f.Timer100)
    End Sub

    ''' <summary>Visual dictation: shows the next word and, once its boxes are up, writes its syllables (the first ten words).</summary>
    Private Shared Function ShowAndWrite(f As Dictee_telefoneren.dictee_telefoneren, row As Integer) As String()
        Click(f.btWoord)
        ' woord is read before the Timer5000 tick, after which the verbeter test finds it hidden.
        Dim syllables = f.woord.Text.Split(" "c)
        Tick(f.Timer5000)
        For k = 1 To syllables.Length
            ' Boxes are named by row and then position, so the third piece in row 2 goes into
            ' woord23.
            Named(f, "woord" & row & k).Text = syllables(k - 1)
        Next
        Tick(f.Timer100)
        Return syllables
    End Function

    Private Shared Sub Verbeter(f As Dictee_telefoneren.dictee_telefoneren)
        Click(f.btVerbeter)
        Tick(f.Timer100)
    End Sub

    ''' <summary>Visual dictation: shows the next whole word and clicks its letters on the keyboard (the last ten words).</summary>
    Private Shared Sub ShowAndType(f As Dictee_telefoneren.dictee_telefoneren)
        Click(f.btWoord)
        Dim word = f.woord.Text
        Tick(f.Timer5000)
        Dim i = 0
        While i < word.Length
            ' "ij" is a single key, so "belachelijk" takes ten clicks. Named finds each key by a
            ' control name that is one letter or "ij".
            Dim key = If(word.Substring(i).StartsWith("ij"), "ij", word.Substring(i, 1))
            Click(Named(f, key))
            Tick(f.Timer100)
            i += key.Length
        End While
        Tick(f.Timer2000)
        Tick(f.Timer100)
    End Sub

    ''' <summary>Starts the set from its menu entry and writes its first ten words with the pieces.</summary>
    Private Shared Sub WriteTheFirstTenWords(f As Dictee_telefoneren.dictee_telefoneren, menu As ToolStripMenuItem)
        Click(menu)
        Tick(f.Timer100)
        For w = 1 To 10
            ' Rows cycle from 1 to 5: words 1 and 6 use row 1, and words 5 and 10 use row 5.
            ShowAndWrite(f, (w - 1) Mod 5 + 1)
            Verbeter(f)
            Tick(f.Timer2000)
            Tick(f.Timer100)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrListedNameAndStartsExercise1()
        Dim f = Open(Of Dictee_telefoneren.dictee_telefoneren)()
        Assert.True(f.naampanel.Visible)
        ' An empty first name and the listed name "ezel" each bring up Raad and keep naampanel
        ' open. btOK only closes the message.
        For Each name In {"", "ezel"}
            f.tbNaam.Text = name
            f.tbFam.Text = "Test"
            Click(f.btSluit)
            Assert.True(f.Raad.Visible)
            Assert.True(f.naampanel.Visible)
            Click(f.btOK)
            Assert.False(f.Raad.Visible)
        Next
        f.tbNaam.Text = "Tim"
        ' An empty surname also keeps the panel open.
        f.tbFam.Text = ""
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbFam.Text = "Test"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.Equal("telefoneren", f.puz1x.Text)
        Assert.StartsWith("Tim,", f.raad0.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Dim f = Start()
        Dim menu = {f.mn1, f.mn2, f.mn3, f.mn4, f.mn5, f.mn6, f.mn7, f.mn8, f.mn9, f.mn10}
        Dim counters = {f.lbTel1, f.lbTel2, f.lbTel3, f.lbTel4, f.lbTel5, f.lbTel6, f.lbTel7, f.lbTel8, f.lbTel9, f.lbTel10}
        Dim audio = {"telefoneren", "verschillende", "geneesmiddelen", "verbetering"}
        For n = 1 To 10
            Click(menu(n - 1))
            Tick(f.Timer100)
            For k = 1 To 10
                ' Only the chosen set's counter reads "1"; the other nine read "0".
                Assert.Equal(If(k = n, "1", "0"), counters(k - 1).Text)
            Next
            Assert.Equal("0", f.lbOp.Text)
            If n <= 2 Then
                Assert.Equal({"telefoneren", "geneesmiddelen"}(n - 1), f.puz1x.Text)
            ElseIf n <= 6 Then
                Assert.True(f.btWoord.Visible)
                Assert.False(f.woord11.Visible)
            Else
                Assert.False(f.btWoord.Visible)
                Assert.True(f.woord11.Visible)
                ' audio(n - 7) maps the seventh to tenth entries onto the four sounds, so n = 9
                ' gives "geneesmiddelen".
                Assert.Equal("C:\Cyrono-cd\Geluiden\" & audio(n - 7) & ".mp3", f.audio.URL)
            End If
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub ClickedSyllablesAreMarkedRightOrWrongAndCounted()
        Dim f = Start()
        Click(f.puz5)  ' te
        Tick(f.Timer100)
        Assert.Equal("te", f.puz1a.Text)
        ' A wrong second piece counts one mistake in lbFout and leaves puz2a empty.
        Click(f.puz1)  ' fo, where le belongs
        Tick(f.Timer100)
        Assert.True(f.raad3.Visible)
        Assert.Equal("", f.puz2a.Text)
        Assert.Equal("1", f.lbFout.Text)
        Click(f.puz4)  ' le
        Click(f.puz1)  ' fo
        Click(f.puz3)  ' ne
        Click(f.puz2)  ' ren
        Tick(f.Timer100)
        Assert.True(f.raad1.Visible)
        Assert.Equal("1", f.lbGoed.Text)
        Assert.Equal("1", f.lbTot.Text)
        ' lbOp is one word plus one mistake. Every test here finds lbOp equal to the number of
        ' words done plus the mistakes made.
        Assert.Equal("2", f.lbOp.Text)
        Tick(f.Timer2000)
        Tick(f.Timer100)
        Assert.True(f.btOef.Visible)
        Click(f.btOef)
        Assert.Equal("gemakkelijke", f.puz1x.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub VerbeterMarksWrongSyllablesAndAcceptsTheCorrectedWord()
        Dim f = Start()
        Click(f.mn3)
        Tick(f.Timer100)
        Dim syllables = ShowAndWrite(f, 1)
        Assert.Equal({"te", "le", "fo", "ne", "ren"}, syllables)
        Assert.False(f.woord.Visible)
        ' "vo" in the third box makes only that box LightSkyBlue, and woordx shows the whole word
        ' in syllables.
        f.woord13.Text = "vo"
        Verbeter(f)
        Assert.Equal(Color.LightSkyBlue, f.woord13.BackColor)
        Assert.NotEqual(Color.LightSkyBlue, f.woord12.BackColor)
        Assert.True(f.woordx.Visible)
        Assert.Equal("te le fo ne ren", f.woordx.Text)
        Assert.Equal("1", f.lbFout.Text)
        Assert.Equal("0", f.lbGoed.Text)
        f.woord13.Text = "fo"
        Verbeter(f)
        Assert.Equal("1", f.lbGoed.Text)
        Assert.Equal("2", f.lbOp.Text)
        Assert.False(f.woordx.Visible)
        Tick(f.Timer2000)
        Assert.True(f.btWoord.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub LetterKeyboardWritesTheLastTenWords()
        Dim f = Start()
        WriteTheFirstTenWords(f, f.mn3)
        Assert.Equal("11+", f.lbTel3.Text)
        Assert.True(f.alfa.Visible)
        Click(f.btWoord)
        Assert.Equal("telefoneren", f.woord.Text)
        Tick(f.Timer5000)
        Assert.True(f.tb1.Visible)
        Click(f.t)
        Tick(f.Timer100)
        Assert.Equal("t", f.tb1.Text)
        Click(f.b)
        Tick(f.Timer100)
        Assert.Equal("1", f.lbFout.Text)
        Assert.Equal(Color.LightSkyBlue, f.tb1.BackColor)
        Assert.Contains("TOON WOORD", f.raad3.Text)
        Click(f.btWoord1)
        Assert.Equal("telefoneren", f.woordy.Text)
        For Each key In {f.e, f.l, f.e, f.f, f.o, f.n, f.e, f.r, f.e, f.n}
            Click(key)
            Tick(f.Timer100)
        Next
        Assert.Equal("telefoneren", f.tb1.Text)
        ' lbGoed counts the ten syllable words plus "telefoneren", making 11. lbOp adds the one
        ' wrong key, making 12.
        Assert.Equal("11", f.lbGoed.Text)
        Assert.Equal("12", f.lbOp.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub LetterKeyboardRefusesAnEWhereTheKOfVerschrikkelijkBelongs()
        Dim f = Start()
        WriteTheFirstTenWords(f, f.mn4)
        ShowAndType(f)
        Click(f.btWoord)
        Tick(f.Timer5000)
        For Each key In {f.v, f.e, f.r, f.s, f.c, f.h, f.r, f.i, f.e}
            Click(key)
            Tick(f.Timer100)
        Next
        ' "verschrikkelijke" starts at code 31. After eight correct keys the counter stands at 31
        ' + 8 = 39, and the refused "e" leaves tb2 at "verschri".
        Assert.Equal("39", f.lbTel4.Text)
        Assert.Equal("verschri", f.tb2.Text)
        Assert.Equal("1", f.lbFout.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EvaluationShowsTheScoreAndWritesAResultRow()
        ' Syllable clicking (menu 1): three mistakes are too many.
        Dim f = Start()
        ' Three wrong clicks before the first word give lbFout 3. With syllable clicking this ends
        ' in "Te veel fouten" and "-".
        For i = 1 To 3
            Click(f.puz1)  ' fo, where te belongs
            Tick(f.Timer100)
        Next
        For w = 1 To 20
            ClickSyllables(f)
            ' btOef is clicked between words only. After the twentieth word the evaluation panel
            ' is expected instead.
            If w < 20 Then Click(f.btOef)
        Next
        Assert.True(f.evaluatiepanel.Visible)
        Assert.True(f.picSip.Visible)
        Assert.StartsWith("Te veel fouten", f.lbEv1.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("1-DICTEE-4 TELEFONEREN--lettergrepen aanklikken", row("proef"))
        ' The keys and the expected values are in the same order, and CStr turns each database
        ' value into text for the comparison.
        Assert.Equal({"20", "3", "-", "Test", "Tim"}, {"goed", "fout", "voldoende", "achternaam", "voornaam"}.Select(Function(k) CStr(row(k))).ToArray())
        f.Close()

        ' Visual dictation (menu 3): three mistakes still pass.
        f = Start()
        Click(f.mn3)
        Tick(f.Timer100)
        For w = 1 To 10
            ShowAndWrite(f, (w - 1) Mod 5 + 1)
            If w = 1 Then
                f.woord11.Text = "de"
                For i = 1 To 3
                    Verbeter(f)
                Next
                f.woord11.Text = "te"
            End If
            Verbeter(f)
            Tick(f.Timer2000)
            Tick(f.Timer100)
        Next
        For w = 11 To 20
            ShowAndType(f)
        Next
        Assert.True(f.evaluatiepanel.Visible)
        Assert.True(f.picFier.Visible)
        Assert.StartsWith("Drie   fouten", f.lbEv1.Text)
        ' With visual dictation the same three mistakes still give "+". lbOp is 20 words plus 3
        ' mistakes, making 23.
        Assert.Equal("23", f.lbOp.Text)
        row = LastResult("taalpunten.sdf")
        Assert.Equal("3-DICTEE-4 TELEFONEREN--visueel dictee", row("proef"))
        Assert.Equal({"20", "3", "+"}, {"goed", "fout", "voldoende"}.Select(Function(k) CStr(row(k))).ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsTheTaalReportProgram()
        Dim f = Start()
        Assert.True(StartsOnClick(f.mnRapport, "Rapport-t.exe"))
        f.Close()
    End Sub

    <Fact>
    Public Sub WebsitePanelOpensAndCloses()
        Dim f = Start()
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub AuthorAndExplanationPanelsOpenAndClose()
        Dim f = Start()
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible)
        Assert.True(f.infopanel.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
        Assert.False(f.infopanel.Visible)
        Click(f.mn3)
        Tick(f.Timer100)
        Click(f.btUitleg)
        Assert.True(f.uitleg.Visible)
        Assert.True(f.auteurspanel.Visible)
        Assert.StartsWith("Klik met de muis", f.uit1.Text)
        Click(f.btgesloten)
        Assert.False(f.auteurspanel.Visible)
        Click(f.btUitleg0)
        Assert.True(f.uitleg0.Visible)
        Click(f.btGesloten0)
        Assert.False(f.auteurspanel.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub CorrectionSoundCanBeSwitchedOffAndOn()
        Dim f = Start()
        For Each p In {f.puz1, f.puz2, f.puz3, f.puz4, f.puz6}  ' fo, ren, ne, le, none, where te belongs
            ' puz1 to puz4 and puz6 are all wrong where "te" belongs. Before the Timer100 tick the
            ' sound path is not goed1.wav; after it, the path is fout1.wav.
            Click(p)
        Next
        Assert.NotEqual("C:\Cyrono-cd\Geluiden\Media\goed1.wav", f.audio1.URL)
        Tick(f.Timer100)
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\fout1.wav", f.audio1.URL)
        Click(f.btAan)
        Assert.True(f.btUit.Visible)
        Assert.False(f.aan.Visible)
        ' Clearing the path first means any new sound would show. With sound switched off, the
        ' path stays empty.
        f.audio1.URL = ""
        Click(f.puz1)
        Tick(f.Timer100)
        Assert.Equal("", f.audio1.URL)
        Click(f.btUit)
        Assert.True(f.aan.Visible)
        Click(f.puz1)
        Tick(f.Timer100)
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\fout1.wav", f.audio1.URL)
        f.Close()
    End Sub

    <Fact>
    Public Sub StopButtonEndsTheProgram()
        ' The strings are xdotool commands that type the name, press Tab and type the surname
        ' before btSluit and btStop are clicked.
        Assert.True(EndsOnClick(Of Dictee_telefoneren.dictee_telefoneren)("C:\Cyrono-cd\taal\16-Dictee-telefoneren.exe",
            Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

    <Fact>
    Public Sub StopMenuEndsTheProgram()
        Assert.True(EndsOnClick(Of Dictee_telefoneren.dictee_telefoneren)("C:\Cyrono-cd\taal\16-Dictee-telefoneren.exe",
            Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) ClickAt(f.MenuStrip1, f.mn0.Bounds), Function(f) StopItem(f)))
    End Sub

    ''' <summary>xdotool's words for a click in the middle of the given bounds of a control.</summary>
    Private Shared Function ClickAt(c As Control, bounds As Rectangle) As String
        ' Integer division finds the middle, so a control with X 10 and width 41 is clicked at 10
        ' + 20 = 30. PointToScreen then turns that point into screen coordinates.
        Dim p = c.PointToScreen(New Point(bounds.X + bounds.Width \ 2, bounds.Y + bounds.Height \ 2))
        Return "mousemove " & p.X & " " & p.Y & " click 1"
    End Function

    ''' <summary>Where mnStop stands once the menu is open.</summary>
    Private Shared Function StopItem(f As Dictee_telefoneren.dictee_telefoneren) As String
        ' mnStop only has bounds within an open drop-down, so the menu is shown and DoEvents lets
        ' it lay out. The menu is then hidden again so the real click sequence starts from a
        ' closed menu.
        f.mn0.ShowDropDown()
        Application.DoEvents()
        Dim words = ClickAt(f.mn0.DropDown, f.mnStop.Bounds)
        f.mn0.HideDropDown()
        Application.DoEvents()
        Return words
    End Function

End Class
