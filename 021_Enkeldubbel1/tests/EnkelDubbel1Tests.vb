' Drives the exercise form through its own controls as a pupil would, calling Tick on its timers
' directly so that the delayed judging and the word changes run at once. The helpers build on each
' other. Start clicks a menu item and runs one Timer100 tick, and Antwoord clicks one answer and
' runs the ticks that judge it and move on. Speel and Raster replay whole exercises from answer
' keys or from grid word numbers. Uitslag then checks the last stored result row. Each test opens
' its own form and closes it at the end, so no state is shared between tests.
Imports Enkel_dubbel_1
Imports Xunit

Public Class EnkelDubbel1Tests

    ' The right button at each of the 20 words: k = short vowel, l = long vowel (exercise 1),
    ' l = long as in "ge-daan", o = long as in "va-der" (exercises 3 and 5).
    Private Const Sleutel1 As String = "lkklklkkkllllkkklkll"
    Private Const Sleutel3 As String = "lkoolllkokookklokklo"
    Private Const Sleutel5 As String = "lklklkkoooloklokkloo"

    ''' <summary>
    ''' Searches all nested controls and takes the first match. An unknown name gives an empty array
    ''' and the (0) index throws, so a renamed grid label fails the test here.
    ''' </summary>
    Private Function Vak(form As Enkel_dubbel_1.enkel_dubbel_1, naam As String) As Control
        Return form.Controls.Find(naam, True)(0)
    End Function

    ' Clicks one answer as the pupil does and lets the timers judge it and move on.
    Private Sub Antwoord(form As Enkel_dubbel_1.enkel_dubbel_1, doel As Object)
        Click(doel)
        ' Timer100 is ticked twice before Timer2000 is checked. Timer2000 is ticked only if it is
        ' enabled, so the helper serves both answers that move on to a new word and answers that
        ' do not.
        Tick(form.Timer100)
        Tick(form.Timer100)
        If form.Timer2000.Enabled Then Tick(form.Timer2000)
    End Sub

    Private Sub Start(form As Enkel_dubbel_1.enkel_dubbel_1, menu As ToolStripMenuItem)
        Click(menu)
        ' One Timer100 tick after the menu click is what EachMenuItemStartsItsExercise relies on
        ' to see the counter at 1 and the first word shown.
        Tick(form.Timer100)
    End Sub

    ' Exercises 1, 3 and 5: one button a word, given by the key, after this many wrong clicks on the first word.
    Private Sub Speel(form As Enkel_dubbel_1.enkel_dubbel_1, sleutel As String, fouten As Integer)
        ' Exercises 3 and 5 show Panel1a with three buttons, so the map switches to kk1, lk1 and
        ' lk4 whenever that panel is visible. A key letter missing from the map throws
        ' KeyNotFoundException, so an "o" can only be played on Panel1a.
        Dim knop = New Dictionary(Of Char, Object) From {{"k"c, form.kk}, {"l"c, form.lk}}
        If form.Panel1a.Visible Then knop = New Dictionary(Of Char, Object) From {{"k"c, form.kk1}, {"l"c, form.lk1}, {"o"c, form.lk4}}
        For i As Integer = 1 To fouten
            ' Each mistake presses the button for the opposite of the first word's answer. For
            ' example, Sleutel1 starts with "l", so fouten = 3 clicks kk three times before the 20
            ' correct answers. The tests expect every such click to add one fout.
            Antwoord(form, knop(If(sleutel(0) = "k"c, "l"c, "k"c)))
        Next
        For Each c In sleutel
            Antwoord(form, knop(c))
        Next
    End Sub

    ' Exercises 2, 4 and 6: the grid words of the first stage (long vowel), then those of the second (short vowel).
    Private Sub Raster(form As Enkel_dubbel_1.enkel_dubbel_1, ParamArray woorden As Integer())
        ' A number n is looked up as the label lb{n}x, so 13 finds lb13x.
        For Each n In woorden
            Antwoord(form, Vak(form, "lb" & n & "x"))
        Next
    End Sub

    Private Sub Uitslag(proef As String, goed As Long, fout As Long, voldoende As String)
        ' The proef value is checked with StartsWith, so the stored name may carry extra text
        ' after the exercise code. The goed and fout columns are converted with CLng to match the
        ' Long arguments.
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith(proef, CStr(row("proef")))
        Assert.Equal(goed, CLng(row("goed")))
        Assert.Equal(fout, CLng(row("fout")))
        Assert.Equal(voldoende, row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of Enkel_dubbel_1.enkel_dubbel_1)()
        form.tbNaam.Text = "Tim"
        ' With only a first name filled in, the close button must keep the name panel open and
        ' show the Raad hint. btOK then hides that hint.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        ' After both names are accepted, one Timer100 tick must bring up exercise 1 with counter 1
        ' and its first word.
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("poten", form.lb1.Text)
        Assert.StartsWith("Tim,", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of Enkel_dubbel_1.enkel_dubbel_1)()
        ' The arrays are parallel: index i belongs to exercise i+1. Exercises 2, 4 and 6 share
        ' Panel2 and lb1x, and exercises 3 and 5 share Panel1a and lb1.
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8}
        Dim paneel = {form.Panel1, form.Panel2, form.Panel1a, form.Panel2, form.Panel1a, form.Panel2, form.Panel3, form.Panel4}
        Dim eerste = {form.lb1, form.lb1x, form.lb1, form.lb1x, form.lb1, form.lb1x, form.woord2, form.woord2a}
        Dim woord = {"poten", "wetten", "bestraal", "bestraal", "beloof", "beloof", "vlagen.", "ll"}
        For i As Integer = 0 To 7
            Start(form, menu(i))
            For j As Integer = 0 To 7
                ' Starting an exercise must reset every other counter to 0. For example, after mn3
                ' only lbTel3 reads 1.
                Assert.Equal(If(i = j, "1", "0"), teller(j).Text)
            Next
            Assert.True(paneel(i).Visible)
            Assert.Equal(woord(i), eerste(i).Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneJudgesTheVowelAndCounts()
        Dim form = Begin(Of Enkel_dubbel_1.enkel_dubbel_1)()
        ' A wrong click adds one fout and shows raad3 but keeps the counter at 1. The correct
        ' click then moves the counter to 2 and shows raad1 until Timer2000 brings the next word.
        Click(form.kk)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Click(form.lk)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Contains("Ik hoor oo.", form.lb1.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer2000)
        Assert.False(form.raad1.Visible)
        Assert.Equal("tonnen", form.lb2.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Enkel_dubbel_1.enkel_dubbel_1)()
        ' All 20 answers right must end on the evaluation panel with picBlij, and store 20 goed, 0
        ' fout and "+".
        Speel(form, Sleutel1, 0)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Contains("nummer 2", form.lbEv3.Text)
        Uitslag("1-ENKEL-DUBBEL-1", 20, 0, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub TwoMistakesStillPassThreeDoNot()
        Dim form = Begin(Of Enkel_dubbel_1.enkel_dubbel_1)()
        ' Two mistakes still pass with picFier and "+", while three give picSip and "-". The
        ' second run restarts the same form with mn1, so the restart must reset the counts.
        Speel(form, Sleutel1, 2)
        Assert.True(form.picFier.Visible)
        Uitslag("1-ENKEL-DUBBEL-1", 20, 2, "+")
        Start(form, form.mn1)
        Speel(form, Sleutel1, 3)
        Assert.True(form.picSip.Visible)
        Assert.Contains("opnieuw  nummer 1", form.lbEv3.Text)
        Uitslag("1-ENKEL-DUBBEL-1", 20, 3, "-")
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseTwoTakesTenLongThenTenShortVowelWords()
        Dim form = Begin(Of Enkel_dubbel_1.enkel_dubbel_1)()
        Start(form, form.mn2)
        ' Clicking lb1x in the long-vowel stage counts as a fout. The ten long-vowel words are 2,
        ' 3, 6, 8, 9, 13, 15, 18, 19 and 20, and the tenth moves lbTel2 to 2.
        Antwoord(form, form.lb1x)
        Assert.Equal("1", form.lbFout.Text)
        Raster(form, 2, 3, 6, 8, 9, 13, 15, 18, 19)
        Assert.Equal("1", form.lbTel2.Text)
        Raster(form, 20)
        Assert.Equal("2", form.lbTel2.Text)
        Assert.Contains("korte klinker", form.raad0.Text)
        Assert.Equal("wetten", form.lb1x.Text)
        Raster(form, 1)
        ' Clicking lb1x again after it was accepted shows raadx and leaves goed at 11 and fout at
        ' 1, so a repeated word is not counted twice. The nine words that follow complete the 20
        ' goed.
        Antwoord(form, form.lb1x)
        Assert.True(form.raadx.Visible)
        Assert.Equal("11", form.lbGoed.Text)
        Assert.Equal("1", form.lbFout.Text)
        Raster(form, 4, 5, 7, 10, 11, 12, 14, 16, 17)
        Assert.Equal("3", form.lbTel2.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picFier.Visible)
        Uitslag("2-ENKEL-DUBBEL-1", 20, 1, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub ExercisesFourAndSixTakeThirteenLongThenSevenShortWords()
        Dim form = Begin(Of Enkel_dubbel_1.enkel_dubbel_1)()
        Start(form, form.mn4)
        ' In exercise 4 the thirteenth correct long-vowel word moves the counter to 2. Exercise 6
        ' splits the same 20 labels differently.
        Raster(form, 1, 3, 4, 5, 6, 7, 9, 11, 12, 15, 16, 19, 20)
        Assert.Equal("2", form.lbTel4.Text)
        Raster(form, 2, 8, 10, 13, 14, 17, 18)
        Assert.True(form.picBlij.Visible)
        Uitslag("4-ENKEL-DUBBEL-1", 20, 0, "+")
        Start(form, form.mn6)
        Raster(form, 1, 3, 5, 8, 9, 10, 11, 12, 14, 15, 18, 19, 20)
        Assert.Equal("2", form.lbTel6.Text)
        Raster(form, 2, 4, 6, 7, 13, 16, 17)
        Assert.True(form.evaluatiepanel.Visible)
        Uitslag("6-ENKEL-DUBBEL-1", 20, 0, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub ExercisesThreeAndFiveSortShortAndTwoKindsOfLongVowels()
        Dim form = Begin(Of Enkel_dubbel_1.enkel_dubbel_1)()
        Start(form, form.mn3)
        ' On Panel1a, lk4 is wrong for the first word of exercise 3: it adds a fout while the
        ' counter stays at 1. Speel then plays all 20, giving 20 goed and 1 fout with picFier.
        Antwoord(form, form.lk4)
        Assert.Equal("1", form.lbTel3.Text)
        Assert.Equal("1", form.lbFout.Text)
        Speel(form, Sleutel3, 0)
        Assert.True(form.picFier.Visible)
        Uitslag("3-ENKEL-DUBBEL-1", 20, 1, "+")
        Start(form, form.mn5)
        Speel(form, Sleutel5, 0)
        Assert.True(form.picBlij.Visible)
        Uitslag("5-ENKEL-DUBBEL-1", 20, 0, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseSevenPicksTheWordThatFitsEachSentence()
        Dim form = Begin(Of Enkel_dubbel_1.enkel_dubbel_1)()
        Start(form, form.mn7)
        ' woord1 is wrong for the first sentence and woord3 is right. The right answer fills lb1b
        ' and loads the next sentence's choices. The 19-character string then supplies the rest,
        ' making 20 correct in all, so lbTel7 ends at 21.
        Antwoord(form, form.woord1)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Antwoord(form, form.woord3)
        Assert.Equal("vlaggen.", form.lb1b.Text)
        Assert.Equal("kramen.", form.woord2.Text)
        For Each c In "2323223322332322223"
            Antwoord(form, If(c = "2"c, form.woord2, form.woord3))
        Next
        Assert.Equal("21", form.lbTel7.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Uitslag("7-ENKEL-DUBBEL-1", 20, 1, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseEightFillsInSingleOrDoubleLetters()
        Dim form = Begin(Of Enkel_dubbel_1.enkel_dubbel_1)()
        Start(form, form.mn8)
        ' woord2a is wrong for the first word and woord1a writes "l" into tb1e. The 19-character
        ' string plays the other words, and the counter ends at 21. One fout still gives "Je mag
        ' stoppen.".
        Antwoord(form, form.woord2a)
        Assert.Equal("1", form.lbFout.Text)
        Antwoord(form, form.woord1a)
        Assert.Equal("l", form.tb1e.Text)
        For Each c In "2212212121212221222"
            Antwoord(form, If(c = "1"c, form.woord1a, form.woord2a))
        Next
        Assert.Equal("mm", form.tb3e.Text)
        Assert.Equal("ff", form.tb20e.Text)
        Assert.Equal("21", form.lbTel8.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.Equal("Je mag stoppen.", form.lbEv3.Text)
        Uitslag("8-ENKEL-DUBBEL-1", 20, 1, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Enkel_dubbel_1.enkel_dubbel_1)()
        ' After btAan, a wrong click leaves audio1.URL empty. After btUit, the next wrong click
        ' loads fout1.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.kk)
        Tick(form.Timer100)
        Assert.Equal("", form.audio1.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.kk)
        Tick(form.Timer100)
        Assert.EndsWith("fout1.wav", form.audio1.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Dim form = Begin(Of Enkel_dubbel_1.enkel_dubbel_1)()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Enkel_dubbel_1.enkel_dubbel_1)()
        ' auteur2 opens the same web panel as the menu item, and btCyronoStop closes it in both
        ' cases.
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

    <Fact>
    Public Sub StopButtonAndStopMenuEndTheProgram()
        Const Programma = "C:\Cyrono-cd\taal\17-Enkel-dubbel-1.exe"
        ' Each step is a lambda that returns either a control to click or an input command string.
        ' The first run ends with btStop. The second run clicks 10 pixels inside mn0's top-left
        ' corner in screen coordinates, then Up and Return pick the menu entry.
        Assert.True(EndsOnClick(Of Enkel_dubbel_1.enkel_dubbel_1)(Programma, Function(f) f.tbNaam, Function(f) "type Tim",
                                                              Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
        ' Menu, then its last entry "Stoppen" (mnStop)
        Assert.True(EndsOnClick(Of Enkel_dubbel_1.enkel_dubbel_1)(Programma, Function(f) f.tbNaam, Function(f) "type Tim",
                                                              Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit,
                                                              Function(f) "mousemove " & f.MenuStrip1.PointToScreen(f.mn0.Bounds.Location).X + 10 & " " & f.MenuStrip1.PointToScreen(f.mn0.Bounds.Location).Y + 10 & " click 1",
                                                              Function(f) "key Up", Function(f) "key Return"))
    End Sub

End Class
