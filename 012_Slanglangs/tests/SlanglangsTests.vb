' xUnit tests that drive the slang word-exercise form by setting its text boxes, clicking its
' controls and firing its timers by hand. Each test then checks labels, panels and the last row
' read from taalpunten.sdf. Begin does the name entry that most tests need first. SpelWoorden
' plays the letter-tile exercises through to their evaluation, and KiesWoorden plays the
' word-choice exercises the same way. Letters sorts characters so that two anagrams compare equal,
' and Tegel finds the tile that shows a given letter.
Imports Slang_langs
Imports Xunit

Public Class SlanglangsTests

    ''' <summary>
    ''' Fills in both names, confirms with btSluit and ticks Timer100 once. NameEntry shows that
    ''' this sequence hides the name panel and starts exercise one at counter 1 with the word langs.
    ''' </summary>
    Private Function Begin() As Slang_langs.slang
        Dim form = Open(Of Slang_langs.slang)()
        form.tbNaam.Text = "Tim"
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        Tick(form.Timer100)
        Return form
    End Function

    Private Function Letters(woord As String) As String
        ' Sorting keeps duplicate letters, so langs and slang both become aglns, but words that
        ' differ only in how often a letter appears do not match.
        Return New String(woord.OrderBy(Function(c) c).ToArray())
    End Function

    Private Function Tegel(form As Slang_langs.slang, letter As String) As Label
        ' Compares each tile's text exactly with the letter, and First throws when no tile shows
        ' it, so a missing letter fails the test.
        Return {form.puz1, form.puz2, form.puz3, form.puz4, form.puz5, form.puz6}.First(Function(t) t.Text = letter)
    End Function

    ' Clicks this many wrong letters, then reads each word at the top and clicks its letters ("ij" stands on one tile)
    ' until the evaluation shows.
    Private Sub SpelWoorden(form As Slang_langs.slang, fouten As Integer)
        ' Only the word's first letter is accepted at this point, so any other tile counts as a
        ' mistake. With langs, puz1 shows a instead of l and is picked. puz6 is not considered
        ' here.
        For i As Integer = 1 To fouten
            Click({form.puz1, form.puz2, form.puz3, form.puz4, form.puz5}.First(Function(t) t.Text <> form.puz1x.Text.Substring(0, 1)))
            Tick(form.Timer100)
        Next
        ' 60 words is only an upper bound; the loop normally exits when the evaluation shows, and
        ' if it never shows, the caller's assert fails instead of the loop running on.
        For woord As Integer = 1 To 60
            ' The pattern tries ij before any single character, so vrij yields v, r, ij and Tegel
            ' looks for a tile showing ij.
            For Each letter As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(form.puz1x.Text, "ij|.")
                Click(Tegel(form, letter.Value))
                Tick(form.Timer100)
            Next
            ' An enabled Timer2000 after a word means its pair follows in the same round, as langs
            ' is followed by slang. Otherwise Timer4000 ends the round, and either the evaluation
            ' appears or btOef is clicked to continue.
            If form.Timer2000.Enabled Then
                Tick(form.Timer2000)
            Else
                Tick(form.Timer4000)
                If form.evaluatiepanel.Visible Then Exit For
                Click(form.btOef)
            End If
        Next
    End Sub

    ' Clicks, for the word of the row being filled, the word with the same letters on the right, until the evaluation shows.
    Private Sub KiesWoorden(form As Slang_langs.slang, woord As Func(Of Integer, Control), klaar As Func(Of Integer, Boolean))
        ' Each turn takes the lowest unfinished row, clicks its anagram, and ticks both timers
        ' before checking for the evaluation; 40 turns bound the loop.
        For beurt As Integer = 1 To 40
            ' Picks the first row from 1 to 15 whose word control exists, is non-empty and is not
            ' done according to klaar. First throws if every row is done.
            Dim rij = Enumerable.Range(1, 15).First(Function(n) woord(n) IsNot Nothing AndAlso woord(n).Text <> "" AndAlso Not klaar(n))
            ' Searches lb1 to lb16 in Panel2 for a non-empty word with the same sorted letters as
            ' the row word, so row word langs selects slang.
            Dim keuze = Enumerable.Range(1, 16).Select(Function(k) form.Panel2.Controls("lb" & k)).First(Function(l) l.Text <> "" AndAlso Letters(l.Text) = Letters(woord(rij).Text))
            Click(keuze)
            Tick(form.Timer100)
            Tick(form.Timer4000)
            If form.evaluatiepanel.Visible Then Exit For
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        ' Opened without Begin so that the refused-name path can be checked.
        Dim form = Open(Of Slang_langs.slang)()
        Tick(form.Timer100)
        Assert.Equal(New Point(0, 0), form.naampanel.Location)
        ' With only a first name, btSluit refuses: Raad appears, the name panel stays open, and
        ' btOK dismisses the hint.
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
        Assert.True(form.Panel1.Visible)
        ' Once a family name is given, exercise one starts at step 1 with langs, and the greeting
        ' contains the first name.
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("langs", form.puz1x.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6}
        ' First word of each exercise. Exercises 3 and 6, indexes 2 and 5, show it in lb1a1 or
        ' lb1x instead of on the tiles.
        Dim eerste = {"langs", "morst", "langs", "slot", "ronkt", "part"}
        For i As Integer = 0 To 5
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            ' Only the chosen exercise's counter may be non-zero, so starting an exercise resets
            ' the other counters.
            Assert.Equal(1, teller.Count(Function(t) t.Text <> "0"))
            If i = 2 Then
                Assert.Equal(eerste(i), form.lb1a1.Text)
            ElseIf i = 5 Then
                Assert.Equal(eerste(i), form.lb1x.Text)
            Else
                Assert.Equal(eerste(i), form.puz1x.Text)
                ' the word's letters stand on the tiles
                Assert.Equal(Letters(New String(eerste(i).Distinct().ToArray())), Letters(form.puz1.Text & form.puz2.Text & form.puz3.Text & form.puz4.Text & form.puz5.Text & form.puz6.Text))
            End If
            ' Exercises 3 and 6 use Panel2 instead of Panel1, and only exercise 6 also shows
            ' Panel2a.
            Assert.Equal(i <> 2 And i <> 5, form.Panel1.Visible)
            Assert.Equal(i = 2 Or i = 5, form.Panel2.Visible)
            Assert.Equal(i = 5, form.Panel2a.Visible)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongLetterCountsAMistakeRightLettersSpellTheWordAndShowItsPair()
        Dim form = Begin()
        Click(form.puz1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        ' puz1 shows a while l is expected, so one mistake is counted and raad3 appears, while the
        ' counter stays at 1.
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        ' Clicking the tiles for l, a, n, g, s in this order spells langs in the answer row.
        For Each t In {form.puz5, form.puz1, form.puz2, form.puz4, form.puz3}
            Click(t)
            Tick(form.Timer100)
        Next
        Assert.Equal("langs", form.puz1a.Text & form.puz2a.Text & form.puz3a.Text & form.puz4a.Text & form.puz5a.Text)
        Assert.False(form.raad3.Visible)
        Assert.True(form.raad1.Visible)
        Assert.True(form.klikX.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.Timer2000.Enabled)
        ' The pair word slang only appears after Timer2000 fires.
        Tick(form.Timer2000)
        Assert.Equal("slang", form.puz1x.Text)
        Assert.False(form.klikX.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin()
        ' A run with no mistakes gives 30 right answers and the happy picture.
        SpelWoorden(form, 0)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Assert.Equal("30", form.lbGoed.Text)
        ' The last row must carry the exercise id, the scores, + for a pass, and both names typed
        ' in Begin.
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("1-WOORDPAREN-2 SLANG-LANGS", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Test", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin()
        ' Three mistakes still show picFier and store +. Clicking mn1 restarts exercise one and
        ' hides the evaluation, so four mistakes are tried on a fresh run.
        SpelWoorden(form, 3)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("taalpunten.sdf")("voldoende"))
        Click(form.mn1)
        Tick(form.Timer100)
        Assert.False(form.evaluatiepanel.Visible)
        SpelWoorden(form, 4)
        Assert.True(form.picSip.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub TheOtherLetterExercisesRunToTheirResults()
        Dim form = Begin()
        ' Exercises 2, 4 and 5 use the same tile play as exercise one, and each stored row must
        ' start with its own id.
        For Each oefening In {New With {.menu = form.mn2, .proef = "2-WOORDPAREN"}, New With {.menu = form.mn4, .proef = "4-WOORDPAREN"}, New With {.menu = form.mn5, .proef = "5-WOORDTRIO"}}
            Click(oefening.menu)
            Tick(form.Timer100)
            SpelWoorden(form, 0)
            Assert.True(form.evaluatiepanel.Visible)
            Dim row = LastResult("taalpunten.sdf")
            Assert.StartsWith(oefening.proef, CStr(row("proef")))
            Assert.Equal(30L, CLng(row("goed")))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseThreeClickingTheWordWithTheSameLettersRunsToItsResult()
        Dim form = Begin()
        Click(form.mn3)
        Tick(form.Timer100)
        ' lb5 is not an anagram of langs, so a mistake is counted. lb6 then fills row one's second
        ' cell with slang and shows the balloon.
        Click(form.lb5)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.fout1a.Visible)
        Click(form.lb6)
        Tick(form.Timer100)
        Assert.Equal("slang", form.lb1a2.Text)
        Assert.True(form.ballon.Visible)
        Assert.False(form.fout1a.Visible)
        ' Timer4000 moves on to row two, storm, and hides the balloon.
        Tick(form.Timer4000)
        Assert.Equal("storm", form.lb2a1.Text)
        Assert.False(form.ballon.Visible)
        ' In exercise three a row counts as done once its a2 cell is filled.
        KiesWoorden(form, Function(n) form.Panel2.Controls("lb" & n & "a1"), Function(n) form.Panel2.Controls("lb" & n & "a2").Text <> "")
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("3-WOORDPAREN-2 SLANG", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        ' The single lb5 mistake still appears in the stored row, even though all 30 answers end
        ' up right.
        Assert.Equal(1L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseSixFillsEachRowWithBothWordsAndRunsToItsResult()
        Dim form = Begin()
        Click(form.mn6)
        Tick(form.Timer100)
        ' Each row of exercise six needs two anagrams of its word. After lb11 fills trap, row one
        ' is still open, so lb2x stays empty.
        Click(form.lb11)
        Tick(form.Timer100)
        Tick(form.Timer4000)
        Assert.Equal("trap", form.lb1x1.Text)
        Assert.Equal("", form.lb2x.Text)
        ' Clicking a word that was already used only shows a hint; lbFout stays 0 below.
        Click(form.lb11)
        Assert.StartsWith("Hierop klikte je al", form.raad3.Text)
        ' lb15 adds prat and completes row one, so row two's word stap appears.
        Click(form.lb15)
        Tick(form.Timer100)
        Tick(form.Timer4000)
        Assert.Equal("prat", form.lb1x2.Text)
        Assert.Equal("stap", form.lb2x.Text)
        Assert.Equal("0", form.lbFout.Text)
        ' In this exercise a row counts as done only when both its x1 and x2 cells are filled.
        KiesWoorden(form, Function(n) form.Panel2a.Controls("lb" & n & "x"),
                    Function(n) form.Panel2a.Controls("lb" & n & "x1").Text <> "" And form.Panel2a.Controls("lb" & n & "x2").Text <> "")
        Assert.True(form.evaluatiepanel.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("6-WOORDTRIO-2 RONKT", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin()
        ' btAan turns the sound off, so a wrong click leaves audio1.URL empty. After btUit, a
        ' wrong click sets it to fout2.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.puz1)
        Tick(form.Timer100)
        Assert.Equal("", form.audio1.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.puz1)
        Tick(form.Timer100)
        Assert.EndsWith("fout2.wav", form.audio1.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Dim form = Begin()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin()
        ' webstek and mnWebstek both open the web panel, and btCyronoStop closes it. mnAuteur
        ' shows the author and info panels until btSluiten is clicked.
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

    <Fact>
    Public Sub StopEndsTheProgram()
        ' Types Tim, tabs to the family box, types Test, confirms with btSluit and then clicks
        ' btStop. The test passes when EndsOnClick reports that the program ended.
        Assert.True(EndsOnClick(Of Slang_langs.slang)("C:\Cyrono-cd\taal\08-Slang-langs.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                        Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
