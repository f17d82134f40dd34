' Tests drive the spelling-dictation form by clicking its tiles and buttons and firing its timers
' by hand, then check labels, panels, sound URLs and the last row written to taalpunten.sdf.
' Tegel, Puzzel and Dictee carry the play: Tegel finds the tile that fits the remaining word,
' Puzzel plays a letter exercise through twenty words, and Dictee types twenty answers into the
' ten word boxes. Each Tick stands in for time passing, so the order Click, Timer100, then
' Timer2000 follows the order in which the form moves on. The word lists Eeuw and Eu are shared by
' several tests and must keep the form's order.
Imports Dictee_sneeuw
Imports Xunit

Public Class DicteesneeuwTests

    ' The twenty words of exercises 1, 4 and 7 and of exercises 3, 6 and 9.
    Private ReadOnly Eeuw As String() = {"leeuw", "nieuws", "kieuw", "schreeuw", "meeuw", "nieuw", "geeuw", "spreeuw", "duw", "spuw",
        "duwtje", "opnieuw", "zeemeeuw", "ruwbouw", "nieuwjaar", "sneeuwman", "geeuwde", "sneeuwpret", "nieuwtje", "kieuwen"}
    ''' <summary>
    ''' Exercise 3 opens on scheur, and the listening test expects the audio to move to nieuws and
    ''' then dreun, so Eu(0) to Eu(2) must stay in this order.
    ''' </summary>
    Private ReadOnly Eu As String() = {"scheur", "nieuws", "dreun", "schreeuw", "schuw", "fruit", "thuis", "leuk", "buik", "geur",
        "sluwheid", "wijsneus", "sneeuwde", "nieuwtje", "geeuwen", "huismus", "neusbreuk", "duwde", "fluitje", "ruiker"}

    ' The tile that the rest of the word starts with ("ij" is one tile).
    Private Function Tegel(form As Dictee_sneeuw.dictee_sneeuw, rest As String) As Control
        ' The longest fitting text wins: if both an "i" tile and an "ij" tile fit "ijs", the "ij"
        ' tile is chosen. Nothing is returned when no tile fits.
        Dim beste As Control = Nothing
        ' Only puz1 to puz8 are searched, so puz10, the tile that Puzzel clicks as a mistake, is
        ' never picked.
        For k As Integer = 1 To 8
            Dim t = form.Panel1.Controls("puz" & k)
            ' Tiles with empty text are skipped because every string starts with an empty string,
            ' so an empty tile would otherwise fit any rest.
            If t.Text <> "" AndAlso rest.StartsWith(t.Text) AndAlso (beste Is Nothing OrElse t.Text.Length > beste.Text.Length) Then beste = t
        Next
        Return beste
    End Function

    ' Plays a letter exercise (1 to 3) to its end, clicking the empty tile puz10 as a mistake before the first letters.
    Private Function Puzzel(form As Dictee_sneeuw.dictee_sneeuw, fouten As Integer) As List(Of String)
        Dim woorden As New List(Of String)()
        For w As Integer = 1 To 20
            ' The word is read before it is played, because clicking btOef after the word replaces
            ' puz1x with the next word.
            woorden.Add(form.puz1x.Text)
            Dim rest = form.puz1x.Text
            While rest <> ""
                ' One mistake is spent before each letter until none are left. With fouten = 3 the
                ' mistakes all land before the first three letters of the first word.
                If fouten > 0 Then
                    Click(form.puz10)
                    Tick(form.Timer100)
                    fouten -= 1
                End If
                Dim tile = Tegel(form, rest)
                ' The rest loses as many characters as the tile holds, so a two-letter tile uses
                ' up two letters at once.
                rest = rest.Substring(tile.Text.Length)
                Click(tile)
                Tick(form.Timer100)
            End While
            ' Timer2000 closes the finished word; the letter test shows that btOef only appears
            ' after this tick.
            Tick(form.Timer2000)
            ' After the twentieth word the evaluation follows, so there is no next word to ask
            ' for.
            If w < 20 Then Click(form.btOef)
        Next
        Return woorden
    End Function

    ' Plays a dictee (4 to 9) to its end with the given words, typing "x" as a mistake before the first words.
    Private Sub Dictee(form As Dictee_sneeuw.dictee_sneeuw, woorden As String(), visueel As Boolean, fouten As Integer)
        ' The form has only ten answer boxes, so word w goes into box w Mod 10; w = 13, for
        ' example, uses woord4.
        Dim vakken = {form.woord1, form.woord2, form.woord3, form.woord4, form.woord5, form.woord6, form.woord7, form.woord8, form.woord9, form.woord10}
        For w As Integer = 0 To 19
            ' Only the visual dictees (4 to 6) show the word: btWoord shows it and Timer4000 hides
            ' it again before typing.
            If visueel Then
                Click(form.btWoord)
                Assert.Equal(woorden(w), form.woord.Text)
                Tick(form.Timer100)
                Tick(form.Timer4000)
            End If
            Dim vak = vakken(w Mod 10)
            Assert.True(vak.Visible)
            ' A wrong answer "x" is checked first and then overwritten with the right word, so
            ' each mistake costs one extra btVerbeter click.
            If fouten > 0 Then
                vak.Text = "x"
                Click(form.btVerbeter)
                Tick(form.Timer100)
                fouten -= 1
            End If
            vak.Text = woorden(w)
            Click(form.btVerbeter)
            Tick(form.Timer100)
            Tick(form.Timer2000)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        ' Open is used instead of Begin because this test has to start in front of the name panel.
        Dim form = Open(Of Dictee_sneeuw.dictee_sneeuw)()
        form.tbNaam.Text = "Tim"
        ' Only the first name is filled in, so the form must show the Raad warning and keep the
        ' name panel open.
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
        Assert.Equal("leeuw", form.puz1x.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of Dictee_sneeuw.dictee_sneeuw)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8, form.mn9}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8, form.lbTel9}
        ' Exercise i + 1 starts on eerste(i Mod 3); i = 4 (exercise 5), for example, expects
        ' druif.
        Dim eerste = {"leeuw", "druif", "scheur"}
        For i As Integer = 0 To 8
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            ' Panel2 belongs to the dictees, so it is visible from exercise 4 on (i >= 3).
            Assert.Equal(i >= 3, form.Panel2.Visible)
            If i < 3 Then
                ' letters to click
                Assert.Equal(eerste(i), form.puz1x.Text)
            ElseIf i < 6 Then
                ' a word to look at
                Assert.True(form.btWoord.Visible)
                Click(form.btWoord)
                Assert.Equal(eerste(i - 3), form.woord.Text)
            Else
                ' a word to listen to
                Assert.True(form.woord1.Visible)
                Assert.EndsWith(eerste(i - 6) & ".mp3", form.audio.URL)
            End If
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongLetterCountsAMistakeRightLettersFormTheWord()
        Dim form = Begin(Of Dictee_sneeuw.dictee_sneeuw)()
        ' puz1 is not the first letter of leeuw, so this click counts as a mistake.
        Click(form.puz1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.fout1.Visible)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        For Each letter In "leeuw"
            Click(Tegel(form, CStr(letter)))
            Tick(form.Timer100)
        Next
        Assert.Equal("leeuw", form.puz1a.Text & form.puz2a.Text & form.puz3a.Text & form.puz4a.Text & form.puz5a.Text)
        Assert.False(form.fout1.Visible)
        ' The counter goes from 1 to 11 for one finished word, and lbOp moves on to word 2.
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer2000)
        Assert.True(form.btOef.Visible)
        Click(form.btOef)
        Assert.Equal("nieuws", form.puz1x.Text)
        Assert.Equal("", form.puz1a.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Dictee_sneeuw.dictee_sneeuw)()
        ' With no mistakes the twenty words come back in Eeuw order, and the result row shows 20
        ' right, 0 wrong and "+".
        Assert.Equal(Eeuw, Puzzel(form, 0).ToArray())
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("20", form.lbGoed.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("1-DICTEE", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub LetterExercisesPassWithTwoMistakesNotThree()
        Dim form = Begin(Of Dictee_sneeuw.dictee_sneeuw)()
        Click(form.mn3)
        Tick(form.Timer100)
        ' Two mistakes still pass with the proud picture and "+"; the second run, after choosing
        ' the exercise again from the menu, fails with three.
        Assert.Equal(Eu, Puzzel(form, 2).ToArray())
        Assert.True(form.picFier.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("3-DICTEE", CStr(row("proef")))
        Assert.Equal("+", row("voldoende"))
        Click(form.mn3)
        Tick(form.Timer100)
        Puzzel(form, 3)
        Assert.True(form.picSip.Visible)
        row = LastResult("taalpunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(3L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub VisualDicteeShowsTheWordMarksAWrongOneAndClearsIt()
        Dim form = Begin(Of Dictee_sneeuw.dictee_sneeuw)()
        Click(form.mn4)
        Tick(form.Timer100)
        Click(form.btWoord)
        Assert.True(form.woord.Visible)
        Tick(form.Timer100)
        Assert.True(form.Timer4000.Enabled)
        Tick(form.Timer4000)
        Assert.False(form.woord.Visible)
        Assert.True(form.woord1.Visible)
        form.woord1.Text = "leuw"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        ' A wrong word turns its box light blue and shows the right spelling in woordx; btWissen
        ' then empties the box for a new try.
        Assert.Equal(Color.LightSkyBlue, form.woord1.BackColor)
        Assert.Equal("leeuw", form.woordx.Text)
        Assert.True(form.btWissen.Visible)
        Click(form.btWissen)
        Assert.Equal("", form.woord1.Text)
        form.woord1.Text = "leeuw"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        ' Even with a mistake, the counter only goes on by 10 once the word has been spelled
        ' right.
        Assert.Equal("11", form.lbTel4.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer2000)
        Assert.True(form.btWoord.Visible)
        Click(form.btWoord)
        Assert.Equal("nieuws", form.woord.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub DicteesPassWithThreeMistakesNotFour()
        Dim form = Begin(Of Dictee_sneeuw.dictee_sneeuw)()
        Click(form.mn4)
        Tick(form.Timer100)
        ' Dictees allow one more mistake than letter exercises: three still pass, four give "-"
        ' and picSip.
        Dictee(form, Eeuw, True, 3)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picFier.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("4-DICTEE", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(3L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Click(form.mn4)
        Tick(form.Timer100)
        Dictee(form, Eeuw, True, 4)
        Assert.True(form.picSip.Visible)
        Assert.Equal("-", LastResult("taalpunten.sdf")("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ListeningDicteePlaysEachWordToTheEnd()
        Dim form = Begin(Of Dictee_sneeuw.dictee_sneeuw)()
        Click(form.mn9)
        Tick(form.Timer100)
        ' For a listening dictee there is no btWoord step; after Timer2000 the audio URL must
        ' already point to the next word.
        form.woord1.Text = Eu(0)
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Tick(form.Timer2000)
        Assert.True(form.woord2.Visible)
        Assert.EndsWith("nieuws.mp3", form.audio.URL)
        form.woord2.Text = Eu(1)
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Tick(form.Timer2000)
        Assert.EndsWith("dreun.mp3", form.audio.URL)
        Click(form.mn9)
        Tick(form.Timer100)
        ' Starting exercise 9 again from the menu restarts it at the first word, and with no
        ' mistakes it ends happy and passes.
        Dictee(form, Eu, False, 0)
        Assert.True(form.picBlij.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("9-DICTEE", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal("+", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Dictee_sneeuw.dictee_sneeuw)()
        ' btAan turns the correction sound off, so a mistake leaves audio1 without a URL; btUit
        ' turns it back on, and the next mistake sets fout1.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.puz10)
        Tick(form.Timer100)
        Assert.Equal("", form.audio1.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.puz10)
        Tick(form.Timer100)
        Assert.EndsWith("fout1.wav", form.audio1.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Dim form = Begin(Of Dictee_sneeuw.dictee_sneeuw)()
        ' StartsOnClick reports whether clicking btRapport starts Rapport-t.exe.
        Assert.True(StartsOnClick(form.btRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAuthorAndExplanationPanelsOpenAndClose()
        Dim form = Begin(Of Dictee_sneeuw.dictee_sneeuw)()
        ' btCyronoStop closes the web panel both when it was opened from the menu and when it was
        ' opened from the author panel through auteur2.
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Assert.True(form.infopanel.Visible)
        Click(form.auteur2)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        Click(form.mn4)
        Tick(form.Timer100)
        ' The explanation button is tried after choosing exercise 4.
        Click(form.btUitleg)
        Assert.True(form.uitleg.Visible)
        Assert.Contains("TOON", form.uit1.Text)
        Click(form.btgesloten)
        Assert.False(form.uitleg.Visible)
        form.Close()
    End Sub

    ''' <summary>
    ''' EndsOnClick gets the program path and the steps in order: type the first name, Tab to the
    ''' family name, type it, close the name panel, then press btStop.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Dictee_sneeuw.dictee_sneeuw)("C:\Cyrono-cd\taal\12-Dictee-sneeuw.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                     Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
