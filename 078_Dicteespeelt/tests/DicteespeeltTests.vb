' Drives the dictee form through its own controls in xUnit tests and checks its counters, labels,
' colours, sounds and stored result rows. The helpers Tegels and Vakken gather the letter tiles
' and answer boxes, and Leg, SpeelLetters and SpeelTikken play whole exercises with them, so each
' test can reach a given state in a few lines. The form's timers are ticked by hand after each
' action, so that state set in a timer handler is in place before the asserts run. Every test
' closes its form at the end, except the last one, which only checks that the Stop button ends the
' program.
Imports Dictee_speelt
Imports Xunit

Public Class DicteespeeltTests

    ''' <summary>
    ''' Tiles come back in a fixed order from puz1 to puz6. Leg finds a tile by its text, but the
    ''' tests that click puz1 to puz4 directly depend on which letter each tile holds.
    ''' </summary>
    Private Function Tegels(form As Dictee_speelt.dictee_speelt) As Label()
        Return {form.puz1, form.puz2, form.puz3, form.puz4, form.puz5, form.puz6}
    End Function

    ''' <summary>
    ''' Ten boxes. SpeelTikken picks one with i Mod 10, so the eleventh word (i = 10) is typed into
    ''' woord1 again.
    ''' </summary>
    Private Function Vakken(form As Dictee_speelt.dictee_speelt) As TextBox()
        Return {form.woord1, form.woord2, form.woord3, form.woord4, form.woord5, form.woord6, form.woord7, form.woord8, form.woord9, form.woord10}
    End Function

    ' Clicks the letters of the shown word (puz1x) on their tiles, one at a time.
    Private Sub Leg(form As Dictee_speelt.dictee_speelt)
        For Each letter In form.puz1x.Text
            ' First throws if no tile holds the letter. A letter that appears twice clicks the
            ' same first tile both times.
            Click(Tegels(form).First(Function(t) t.Text = letter))
            Tick(form.Timer100)
        Next
    End Sub

    ' Plays a letter exercise to its end: all words right, next word after each.
    Private Sub SpeelLetters(form As Dictee_speelt.dictee_speelt, woorden As Integer)
        ' The last word gets no btOef click, so the form is left at the end of the exercise, where
        ' its evaluation shows.
        For i As Integer = 1 To woorden
            Leg(form)
            ' The Timer2000 tick comes before btOef, because the next-word button only shows after
            ' that tick, as the WrongLetter test checks.
            Tick(form.Timer2000)
            If i < woorden Then Click(form.btOef)
        Next
    End Sub

    ' Plays a typing exercise to its end, with this many wrong answers at the first word. The word is the one that
    ' the show-word button shows (3 and 4) or the one that the sound names (5 and 6).
    Private Sub SpeelTikken(form As Dictee_speelt.dictee_speelt, woorden As Integer, fouten As Integer)
        For i As Integer = 0 To woorden - 1
            Dim woord As String
            ' Exercises with a visible show-word button read the word from the form. For the
            ' others the word is the sound's file name, so a URL ending in "klas.mp3" gives
            ' "klas".
            If form.btWoord.Visible Then
                Click(form.btWoord)
                woord = form.woord.Text
                Tick(form.Timer3000)
            Else
                woord = IO.Path.GetFileNameWithoutExtension(form.audio.URL)
            End If
            Dim vak = Vakken(form)(i Mod 10)
            ' Only the first word gets wrong tries. For i > 0 the range is 1 To 0, so the loop
            ' does not run. With fouten = 3, "klasx" is sent three times before "klas".
            For f As Integer = 1 To If(i = 0, fouten, 0)
                vak.Text = woord & "x"
                Click(form.btVerbeter)
                Tick(form.Timer100)
            Next
            vak.Text = woord
            Click(form.btVerbeter)
            Tick(form.Timer100)
            ' Timer100 processes the answer and Timer2000 moves on to the next word, in that
            ' order.
            Tick(form.Timer2000)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAMissingNameThenStartsExerciseOne()
        ' Open is used here instead of Begin, and the test fills the name panel itself.
        Dim form = Open(Of Dictee_speelt.dictee_speelt)()
        form.tbNaam.Text = "Tim"
        ' Only the first name is filled in, so the click is refused: Raad and the name panel stay
        ' on screen.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        ' The exercise is only laid out after a Timer100 tick, so the asserts below need it.
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("klas", form.puz1x.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of Dictee_speelt.dictee_speelt)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6}
        ' Menu items come in pairs: i \ 2 = 0 for the letter exercises, 1 for the visual dictee
        ' and 2 for the auditive one. Within each pair, i Mod 2 chooses the first word, "klas" or
        ' "past". Only the chosen counter reads "1".
        For i As Integer = 0 To 5
            Click(menu(i))
            Tick(form.Timer100)
            For j As Integer = 0 To 5
                Assert.Equal(If(i = j, "1", "0"), teller(j).Text)
            Next
            Assert.Equal("0", form.lbOp.Text)
            Dim eerste = If(i Mod 2 = 0, "klas", "past")
            Select Case i \ 2
                Case 0 ' letters to click
                    Assert.Equal(eerste, form.puz1x.Text)
                    Assert.True(form.puz1.Visible)
                    Assert.False(form.Panel2.Visible)
                Case 1 ' visual dictee: the word shows for a while, then its box
                    Assert.True(form.btWoord.Visible)
                    Click(form.btWoord)
                    Assert.Equal(eerste, form.woord.Text)
                    Assert.True(form.woord.Visible)
                    Tick(form.Timer3000)
                    Assert.False(form.woord.Visible)
                    Assert.True(form.woord1.Visible)
                Case 2 ' auditive dictee: the sound of the word and its box
                    Assert.EndsWith(eerste & ".mp3", form.audio.URL)
                    Assert.True(form.woord1.Visible)
                    Assert.False(form.btWoord.Visible)
            End Select
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongLetterCountsAMistakeRightLettersFormTheWord()
        Dim form = Begin(Of Dictee_speelt.dictee_speelt)()
        ' A wrong tile leaves the counter at "1" and adds one mistake.
        Click(form.puz1) ' "a", but "klas" starts with k
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Click(form.puz2) ' k
        Tick(form.Timer100)
        Assert.Equal("k", form.puz1a.Text)
        Assert.False(form.raad3.Visible)
        Assert.Equal("0", form.lbGoed.Text)
        Click(form.puz4) ' l
        Click(form.puz1) ' a
        Click(form.puz3) ' s
        Tick(form.Timer100)
        Assert.Equal("klas", form.puz1a.Text & form.puz2a.Text & form.puz3a.Text & form.puz4a.Text)
        ' One finished word takes the counter from 1 to 11.
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.raad1.Visible)
        Tick(form.Timer2000)
        Assert.True(form.btOef.Visible)
        Click(form.btOef)
        Assert.Equal("slak", form.puz1x.Text)
        Assert.Equal("", form.puz1a.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Dictee_speelt.dictee_speelt)()
        ' Thirty words without a mistake are expected to give picBlij and "+". The stored row must
        ' show 30 right and 0 wrong.
        SpeelLetters(form, 30)
        Assert.Equal("300", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("+", form.voldoende.Text)
        ' The row is read from taalpunten.sdf, and its columns are checked by name.
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("1-DICTEE", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongTypedWordTurnsBlueShowsTheWordAndCanBeClearedAndMended()
        Dim form = Begin(Of Dictee_speelt.dictee_speelt)()
        Click(form.mn3)
        Tick(form.Timer100)
        Click(form.btWoord)
        Tick(form.Timer3000)
        ' "klass" has one letter too many, so it must count as wrong.
        form.woord1.Text = "klass"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        ' A wrong word turns LightSkyBlue and shows the right spelling in woordx. After the mend
        ' below, the box turns LemonChiffon.
        Assert.Equal(Color.LightSkyBlue, form.woord1.BackColor)
        Assert.True(form.woordx.Visible)
        Assert.Equal("klas", form.woordx.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel3.Text)
        Assert.True(form.btWissen.Visible)
        Click(form.btWissen)
        Assert.Equal("", form.woord1.Text)
        form.woord1.Text = "klas"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Assert.Equal("11", form.lbTel3.Text)
        Assert.Equal(Color.LemonChiffon, form.woord1.BackColor)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.False(form.woordx.Visible)
        Tick(form.Timer2000)
        Assert.True(form.btWoord.Visible)
        Click(form.btWoord)
        Assert.Equal("slak", form.woord.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesOfTwentyStillPassFourDoNot()
        Dim form = Begin(Of Dictee_speelt.dictee_speelt)()
        Click(form.mn6)
        Tick(form.Timer100)
        SpeelTikken(form, 20, 3)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picFier.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("6-DICTEE", CStr(row("proef")))
        Assert.Equal(3L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Click(form.mn4)
        Tick(form.Timer100)
        SpeelTikken(form, 20, 4)
        Assert.True(form.picSip.Visible)
        row = LastResult("taalpunten.sdf")
        Assert.StartsWith("4-DICTEE", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(4L, CLng(row("fout")))
        Assert.Equal("-", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Dictee_speelt.dictee_speelt)()
        ' btAan turns the correction sound off, so a wrong tile leaves audio1.URL empty. After
        ' btUit, the same wrong tile loads fout1.wav.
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
        Assert.EndsWith("fout1.wav", form.audio1.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub AWrongLetterPlaysNoRightAnswerSound()
        Dim form = Begin(Of Dictee_speelt.dictee_speelt)()
        Assert.True(form.aan.Visible)
        ' There is no tick between the clicks, so the URL is checked straight after each wrong
        ' click.
        For Each tegel In {form.puz1, form.puz3, form.puz4} ' a, s and l, but "klas" starts with k
            Click(tegel)
            Assert.False(form.audio1.URL.EndsWith("goed1.wav"))
        Next
        Assert.True(form.fout1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Dim form = Begin(Of Dictee_speelt.dictee_speelt)()
        ' The Report menu item is expected to start Rapport-t.exe.
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAuthorAndExplanationPanelsOpenAndClose()
        Dim form = Begin(Of Dictee_speelt.dictee_speelt)()
        ' Both the webstek control and the mnWebstek menu item open the same panel, and
        ' btCyronoStop closes it.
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
        ' The explanation is checked in exercise 5, where uit1 must mention "ZEG".
        Click(form.mn5)
        Tick(form.Timer100)
        Click(form.btUitleg)
        Assert.True(form.uitleg.Visible)
        Assert.Contains("ZEG", form.uit1.Text)
        Click(form.btgesloten)
        Assert.False(form.uitleg.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Dictee_speelt.dictee_speelt)("C:\Cyrono-cd\taal\11-Dictee-speelt.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                                 Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
