' Runs the puzzle form through its screens as xUnit facts: each test opens the form, gets past the
' name panel, then clicks labels and fires the form's timers by hand so each delayed step runs at
' once. Begin, Leg and Speel build on one another: Begin passes the name panel, Leg fills one row
' of answer slots from the letter tiles, and Speel does that for both words of all 15 pairs.
' Outcomes are read from control visibility, counter labels and the newest row in the scores
' database. After a tile, word or menu click the tests tick Timer100 before asserting.
Imports Knip_pink
Imports Xunit

Public Class KnippinkTests

    ''' <summary>
    ''' Both name boxes are filled before btSluit, since the first fact shows that a first name
    ''' alone keeps the name panel up; the one Timer100 tick then leaves exercise 1 with its first
    ''' word and tiles.
    ''' </summary>
    Private Function Begin() As Knip_pink.PuzzleForm
        Dim form = Open(Of Knip_pink.PuzzleForm)()
        form.NameTextBox.Text = "Tim"
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Tick(form.Timer100)
        Return form
    End Function

    ' Lays the word shown above with the letter tiles, letter by letter, into the row of the given slots.
    Private Sub Leg(form As Knip_pink.PuzzleForm, ParamArray rij As Label())
        ' Each pass clicks one tile, so a word of up to six tiles fits in the loop, and it stops
        ' once the row's text is as long as the word.
        Dim woord = form.PuzzleWordLabel.Text
        Dim tegels = {form.Puzzle1Label, form.Puzzle2Label, form.Puzzle3Label, form.Puzzle4Label, form.PuzzleLabel5}
        For i As Integer = 1 To 6
            ' The letters already laid are cut off the word: for "sleep" with "s" and "l" in the
            ' row, the joined text has length 2 and rest is "eep".
            Dim rest = woord.Substring(String.Concat(rij.Select(Function(l) l.Text)).Length)
            If rest = "" Then Exit For
            ' Empty tiles are skipped because any text starts with "", and the longest match wins
            ' so a merged "ee" tile is taken before a single "e"; with no match First throws and
            ' the test fails.
            Click(tegels.Where(Function(t) t.Text <> "" AndAlso rest.StartsWith(t.Text)).OrderByDescending(Function(t) t.Text.Length).First())
            Tick(form.Timer100)
        Next
    End Sub

    ' Plays a letter exercise (menu 1, 2, 4, 5, 7, 8) to its end with this many wrong clicks (the first tile at step 1) first.
    Private Sub Speel(form As Knip_pink.PuzzleForm, fouten As Integer)
        ' Each mistake clicks the first tile at the start of the first word, which is wrong there
        ' for exercise 1 (that tile holds "i" in "knip").
        For i As Integer = 1 To fouten
            Click(form.Puzzle1Label)
            Tick(form.Timer100)
        Next
        ' Per pair, the first word goes in row a, Timer2000 brings its partner word, that goes in
        ' row b, and Timer4000 ends the pair; the 15th pair gets no ExerciseButton click, so the
        ' run ends in the evaluation.
        For paar As Integer = 1 To 15
            Leg(form, form.Puzzle1aLabel, form.Puzzle2aLabel, form.PuzzleLabel3A, form.PuzzleLabel4A, form.PuzzleLabel5A)
            Assert.True(form.goed1.Visible)
            Tick(form.Timer2000)
            Tick(form.Timer100)
            Leg(form, form.Puzzle1bLabel, form.Puzzle2bLabel, form.Puzzle3bLabel, form.Puzzle4bLabel, form.PuzzleLabel5B)
            Assert.True(form.goed2.Visible)
            Tick(form.Timer4000)
            Tick(form.Timer100)
            If paar < 15 Then
                Click(form.ExerciseButton)
                Tick(form.Timer100)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sorting the characters makes words with the same letters compare equal: "knip" and "pink"
    ''' both give "iknp".
    ''' </summary>
    Private Function Gesorteerd(woord As String) As String
        Return New String(woord.OrderBy(Function(c) c).ToArray())
    End Function

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        ' A name without the family name shows the Raad warning and keeps the name panel; btOK
        ' only hides that warning.
        Dim form = Open(Of Knip_pink.PuzzleForm)()
        form.NameTextBox.Text = "Tim"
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
        Assert.Equal("1", form.SeriesCounter1.Text)
        Assert.Equal("knip", form.PuzzleWordLabel.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin()
        Dim menu = {form.MenuItem1, form.MenuItem2, form.MenuItem3, form.MenuItem4, form.MenuItem5, form.MenuItem6, form.MenuItem7, form.MenuItem8, form.MenuItem9}
        Dim teller = {form.SeriesCounter1, form.SeriesCounter2, form.SeriesCounter3, form.SeriesCounter4, form.SeriesCounter5, form.SeriesCounter6, form.SeriesCounter7, form.SeriesCounter8, form.SeriesCounter9}
        Dim woord = {"knip", "brak", "knip", "sleep", "kaart", "sleep", "stoep", "spaar", "stoep"}
        For i As Integer = 0 To 8
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            ' At i = 8 this wraps to counter 1, so it also shows that starting exercise 9 leaves
            ' counter 1 at 0 again.
            Assert.Equal("0", teller((i + 1) Mod 9).Text)
            ' True for i = 2, 5 and 8.
            If i Mod 3 = 2 Then
                ' 3, 6 and 9: click the word with the same letters
                Assert.True(form.Panel2.Visible)
                Assert.False(form.Panel1.Visible)
                Assert.Equal(woord(i), form.AnswerTopLabel1.Text)
            Else
                Assert.True(form.Panel1.Visible)
                Assert.False(form.Panel2.Visible)
                Assert.Equal(woord(i), form.PuzzleWordLabel.Text)
                ' The tiles hold a doubled vowel as one tile, so "sleep" is compared as "slep"
                ' against all five tiles' text; for four-letter words the fifth tile must add
                ' nothing.
                Assert.Equal(Gesorteerd(woord(i).Replace("ee", "e").Replace("aa", "a")),
                             Gesorteerd(form.Puzzle1Label.Text & form.Puzzle2Label.Text & form.Puzzle3Label.Text & form.Puzzle4Label.Text & form.PuzzleLabel5.Text))
            End If
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongLetterCountsAMistakeRightLettersFormTheWordThenItsPair()
        Dim form = Begin()
        ' The first tile holds "i" (the click order below spells k-n-i-p as tiles 2, 4, 1, 3), so
        ' as a first letter it counts as a mistake without moving the series counter.
        Click(form.Puzzle1Label)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.fout1.Visible)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.SeriesCounter1.Text)
        For Each tegel In {form.Puzzle2Label, form.Puzzle4Label, form.Puzzle1Label, form.Puzzle3Label}
            Click(tegel)
            Tick(form.Timer100)
        Next
        Assert.Equal("knip", form.Puzzle1aLabel.Text & form.Puzzle2aLabel.Text & form.PuzzleLabel3A.Text & form.PuzzleLabel4A.Text)
        Assert.True(form.goed1.Visible)
        Assert.True(form.raad1.Visible)
        Assert.False(form.fout1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.TotalCountLabel.Text)
        Assert.Equal("2", form.OperationCountLabel.Text)
        ' After the first word is right, this tick replaces the word above the tiles with its
        ' partner and hides goed1.
        Tick(form.Timer2000)
        Assert.Equal("pink", form.PuzzleWordLabel.Text)
        Assert.False(form.goed1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin()
        Speel(form, 0)
        Assert.Equal("121", form.SeriesCounter1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Kies nu in het menu  nummer 2.", form.EvaluationLabel3.Text)
        ' 30 right answers is 15 pairs times two words, laid with no mistakes.
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("1-WOORDPAREN-1 KNIP-PINK", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin()
        Speel(form, 3)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("taalpunten.sdf")("voldoende"))
        Click(form.MenuItem1)
        Tick(form.Timer100)
        Speel(form, 4)
        Assert.True(form.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 1.", form.EvaluationLabel3.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseThreeClicksTheWordsWithTheSameLettersToTheEnd()
        Dim form = Begin()
        Click(form.MenuItem3)
        Tick(form.Timer100)
        Dim boven = {form.AnswerTopLabel1, form.AnswerTopLabel2, form.AnswerTopLabel3, form.AnswerTopLabel4, form.AnswerTopLabel5,
                     form.AnswerTopLabel6, form.AnswerTopLabel7, form.AnswerTopLabel8, form.AnswerTopLabel9, form.AnswerTopLabel10,
                     form.AnswerTopLabel11, form.AnswerTopLabel12, form.AnswerTopLabel13, form.AnswerTopLabel14, form.AnswerTopLabel15}
        Dim woorden = {form.ClueLabel1, form.ClueLabel2, form.ClueLabel3, form.ClueLabel4, form.ClueLabel5, form.ClueLabel6, form.ClueLabel7, form.ClueLabel8,
                       form.ClueLabel9, form.ClueLabel10, form.ClueLabel11, form.ClueLabel12, form.ClueLabel13, form.ClueLabel14, form.ClueLabel15, form.ClueLabel16}
        ' A wrong clue counts one mistake and keeps its text.
        Click(form.ClueLabel1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.Equal("lost", form.ClueLabel1.Text)
        ' Each round the current word is the last filled top label, and exactly one other
        ' non-empty clue with the same letters must exist or Single throws.
        For i As Integer = 1 To 30
            Dim woord = boven.Last(Function(l) l.Text <> "").Text
            Click(woorden.Single(Function(l) l.Text <> "" AndAlso l.Text <> woord AndAlso Gesorteerd(l.Text) = Gesorteerd(woord)))
            Tick(form.Timer100)
            If i = 1 Then
                Assert.Equal("pink", form.AnswerBottomLabel1.Text)
                ' The clicked clue (which held "pink") is emptied, so it can't be picked again.
                Assert.Equal("", form.ClueLabel15.Text)
                Assert.True(form.raad1.Visible)
                Assert.Equal("1", form.lbGoed.Text)
            End If
            Tick(form.Timer4000)
            Tick(form.Timer100)
            If i = 1 Then Assert.Equal("stop", form.AnswerTopLabel2.Text)
            ' Round 15 starts at "brak", the first word exercise 2 also uses.
            If i = 15 Then Assert.Equal("brak", form.AnswerTopLabel1.Text)
        Next
        Assert.Equal("31", form.SeriesCounter3.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("3-WOORDPAREN-1 KNIP--klikken op PINK", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        ' The single wrong clue click before the loop still leaves the result passing.
        Assert.Equal(1L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin()
        ' With sound off a wrong tile leaves the player's URL empty; after OffButton the same
        ' mistake loads fout2.wav.
        Click(form.OnButton)
        Assert.True(form.OffButton.Visible)
        Assert.True(form.OffLabel.Visible)
        Assert.False(form.OnPicture.Visible)
        Click(form.Puzzle1Label)
        Tick(form.Timer100)
        Assert.Equal("", form.audio1.URL)
        Click(form.OffButton)
        Assert.True(form.OnButton.Visible)
        Assert.True(form.OnPicture.Visible)
        Click(form.Puzzle1Label)
        Tick(form.Timer100)
        Assert.EndsWith("fout2.wav", form.audio1.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Dim form = Begin()
        ' The report menu item must start the named report program.
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin()
        ' Both the webstek label and the mnWebstek menu item open the web panel, and btCyronoStop
        ' closes it each time.
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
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

    ''' <summary>
    ''' The steps type the first name, tab to the family-name box, type it and close the name panel
    ''' before btStop is clicked.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Knip_pink.PuzzleForm)("C:\Cyrono-cd\taal\06-Knip-pink.exe", Function(f) f.NameTextBox, Function(f) "type Tim",
                                                         Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
