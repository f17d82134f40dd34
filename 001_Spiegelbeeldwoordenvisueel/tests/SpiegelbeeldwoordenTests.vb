' Drives the spiegelbeeldwoorden form the way a pupil would, by clicking its tiles, word labels,
' menu items and buttons and by ticking its timers by hand. It then checks counter labels, panel
' and picture visibility and the last row stored in taalpunten.sdf. Typ, SpeelLetters and
' SpeelWoorden build on each other: Typ spells one word from the letter tiles, SpeelLetters uses
' it for the ten word-and-mirror pairs of exercises 1 to 4, and SpeelWoorden matches the words of
' exercises 5 to 8. After most clicks the tests tick Timer100 before asserting. Timer2000 and
' Timer4000 are ticked only after asserting that the form enabled them, so each step of an
' exercise is advanced explicitly.
Imports Spiegelbeeldwoorden_visueel
Imports Xunit

Public Class SpiegelbeeldwoordenTests

    ''' <summary>
    ''' Items are in exercise order, so index nr - 1 starts exercise nr in the theories, and index i
    ''' pairs with teller(i) and woord(i) in the menu test.
    ''' </summary>
    Private Function Menu(form As spiegelbeeldwoorden) As ToolStripMenuItem()
        Return {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8}
    End Function

    ' Clicks the letter tiles (a tile may hold "ij", "ui", ...) that spell the word, as a pupil reads it.
    Private Sub Typ(form As spiegelbeeldwoorden, woord As String)
        Dim rest = woord
        While rest <> ""
            ' Only non-empty tiles whose text is a prefix of the rest qualify, longest first, so
            ' "ij" beats "i" when both match: for rest "ijs" the tile "ij" is clicked and rest
            ' becomes "s". Without the non-empty test an empty tile would match every rest, remove
            ' nothing and loop forever; if no tile matches, First throws and the test fails.
            Dim tegel = {form.puz1, form.puz2, form.puz3, form.puz4}.Where(Function(t) t.Text <> "" And rest.StartsWith(t.Text)).OrderByDescending(Function(t) t.Text.Length).First()
            Click(tegel)
            ' The tiles are read again on every pass, after this tick, so each choice uses what
            ' the tiles show once the form has handled the previous click.
            Tick(form.Timer100)
            rest = rest.Substring(tegel.Text.Length)
        End While
    End Sub

    ' Exercises 1-4: each word of the top label, then its mirror word, ten pairs, "ver-der" between them.
    Private Sub SpeelLetters(form As spiegelbeeldwoorden)
        For paar = 1 To 10
            ' puz1x is read twice: the first call types the word shown, and after Timer2000 has
            ' run it holds the mirror word, as the letter test shows with raam and then maar.
            Typ(form, form.puz1x.Text)
            Assert.True(form.Timer2000.Enabled)
            Tick(form.Timer2000)
            Typ(form, form.puz1x.Text)
            Assert.True(form.Timer4000.Enabled)
            Tick(form.Timer4000)
            ' btOef is clicked only between pairs; after the tenth pair the form is left to show
            ' its evaluation, which the theory then checks.
            If paar < 10 Then
                Click(form.btOef)
                Tick(form.Timer100)
            End If
        Next
    End Sub

    ' Exercises 5-8: for each of the twenty words on the left, the word with the same letters on the right,
    ' after this many wrong words at the first one.
    Private Sub SpeelWoorden(form As spiegelbeeldwoorden, fouten As Integer)
        For stap = 1 To 20
            ' (stap - 1) Mod 10 + 1 maps steps 1 to 10 and 11 to 20 onto lb1a1 to lb10a1, so step
            ' 13 reads lb3a1; the left word is read afresh at each step.
            Dim woord = form.Panel2.Controls("lb" & ((stap - 1) Mod 10 + 1) & "a1").Text
            Dim keuzes = Enumerable.Range(1, 16).Select(Function(i) form.Panel2.Controls("lb" & i))
            ' Sorting the characters makes anagrams equal: raam and maar both give aamr, which is
            ' how the matching word is found without a word list.
            Dim letters = Function(w As String) String.Concat(w.OrderBy(Function(c) c))
            If stap = 1 Then
                For i = 1 To fouten
                    ' Mistakes are made only at the first word, each by clicking the first
                    ' non-empty label with different letters, so the fouten clicks may hit the
                    ' same wrong label more than once.
                    Click(keuzes.First(Function(l) l.Text <> "" And letters(l.Text) <> letters(woord)))
                    Tick(form.Timer100)
                Next
            End If
            ' Single fails the test unless exactly one label among lb1 to lb16 holds the anagram;
            ' a placed word is emptied from its label, as the wrong-word test shows, so it cannot
            ' match again.
            Click(keuzes.Single(Function(l) l.Text <> "" And letters(l.Text) = letters(woord)))
            Tick(form.Timer100)
            Assert.True(form.Timer4000.Enabled)
            Tick(form.Timer4000)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of spiegelbeeldwoorden)()
        ' Only the first name is filled, so btSluit must leave the name panel up and show Raad;
        ' once btOK has dismissed that and the family name is filled, the same button closes the
        ' panel and exercise 1 starts with raam.
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("raam", form.puz1x.Text)
        Assert.Contains("Tim", form.raad0.Text)
        Assert.Equal("Tim !", form.lbEv2.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of spiegelbeeldwoorden)()
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8}
        ' the menu's own example names the first word
        Dim woord = {"raam", "kat", "poes", "reep", "raam", "lam", "kuil", "riep"}
        For i As Integer = 0 To 7
            Click(Menu(form)(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            ' Exactly one of the eight counters may differ from "0", so switching exercise must
            ' reset the counter of the previous one.
            Assert.Equal(1, teller.Count(Function(t) t.Text <> "0"))
            ' Exercises 1 to 4 run on Panel1 with letter tiles, 5 to 8 on Panel2 with word labels,
            ' and Panel1 must be hidden while Panel2 shows.
            If i < 4 Then
                Assert.True(form.Panel1.Visible)
                Assert.Equal(woord(i), form.puz1x.Text)
            Else
                Assert.True(form.Panel2.Visible)
                Assert.False(form.Panel1.Visible)
                Assert.Equal(woord(i), form.lb1a1.Text)
            End If
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongLetterCountsAMistakeRightLettersFormTheWordThenItsMirror()
        Dim form = Begin(Of spiegelbeeldwoorden)()
        Click(form.puz3)  ' "m": raam begins with r
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbOp.Text)
        Assert.True(form.raad3.Visible)
        ' After a wrong letter the word can still be spelt in full, and puz1a to puz4a together
        ' then read raam.
        Typ(form, "raam")
        Assert.Equal("raam", form.puz1a.Text & form.puz2a.Text & form.puz3a.Text & form.puz4a.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Tick(form.Timer2000)
        Assert.Contains("laat-ste let-ter", form.puz1y.Text)
        Assert.Equal("maar", form.puz1x.Text)
        Typ(form, "maar")
        Assert.Equal("maar", form.puz1b.Text & form.puz2b.Text & form.puz3b.Text & form.puz4b.Text)
        Assert.Equal("2", form.lbGoed.Text)
        Assert.True(form.raad2.Visible)
        Tick(form.Timer4000)
        Assert.True(form.btOef.Visible)
        ' No Timer100 tick follows: btOef shows the next word and clears the tiles at once.
        Click(form.btOef)
        Assert.Equal("leeg", form.puz1x.Text)
        Assert.Equal("", form.puz1a.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongWordCountsAMistakeTheMirrorWordIsPlacedBesideTheWord()
        Dim form = Begin(Of spiegelbeeldwoorden)()
        Click(form.mn5)
        Tick(form.Timer100)
        Click(form.lb1)  ' raap
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel5.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Click(form.lb12)  ' maar
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel5.Text)
        Assert.Equal("maar", form.lb1a2.Text)
        ' The chosen word moves from lb12 into lb1a2 beside raam, leaving lb12 empty.
        Assert.Equal("", form.lb12.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.raad1.Visible)
        Tick(form.Timer4000)
        Assert.Equal("leeg", form.lb2a1.Text)
        Assert.False(form.raad1.Visible)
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
    Public Sub EachExerciseRunsToItsEvaluationAndResult(nr As Integer)
        Dim form = Begin(Of spiegelbeeldwoorden)()
        Click(Menu(form)(nr - 1))
        Tick(form.Timer100)
        If nr <= 4 Then SpeelLetters(form) Else SpeelWoorden(form, 0)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("al-les juist ! bra-vo,", form.lbEv1.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith(nr & "-SPIEGELBEELDWOORDEN VISUEEL", CStr(row("proef")))
        ' Both kinds of exercise give twenty answers: ten pairs of two words, or twenty single
        ' words.
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    ''' <summary>
    ''' Together with the clean runs, these rows set the thresholds: zero or one mistake gives the
    ''' blij face, two or three give fier, and four give sip with voldoende "-".
    ''' </summary>
    <Theory>
    <InlineData(1, "blij", "+")>
    <InlineData(2, "fier", "+")>
    <InlineData(3, "fier", "+")>
    <InlineData(4, "sip", "-")>
    Public Sub MistakesDecideTheEvaluation(fouten As Integer, gezicht As String, voldoende As String)
        Dim form = Begin(Of spiegelbeeldwoorden)()
        Click(form.mn5)
        Tick(form.Timer100)
        SpeelWoorden(form, fouten)
        Assert.Equal(gezicht = "blij", form.picBlij.Visible)
        Assert.Equal(gezicht = "fier", form.picFier.Visible)
        Assert.Equal(gezicht = "sip", form.picSip.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("5-SPIEGELBEELDWOORDEN VISUEEL", CStr(row("proef")))
        Assert.Equal(CLng(fouten), CLng(row("fout")))
        Assert.Equal(voldoende, row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of spiegelbeeldwoorden)()
        ' btAan turns the correction sound off: it shows uit and btUit, and a wrong letter then
        ' leaves audio.URL empty, while btUit turns the sound back on.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Assert.False(form.aan.Visible)
        Click(form.puz3)
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Assert.True(form.btAan.Visible)
        Click(form.puz3)
        Assert.NotEqual("C:\Cyrono-cd\Geluiden\Media\goed2.wav", form.audio.URL)  ' no praise sound on a wrong letter
        Tick(form.Timer100)
        Assert.EndsWith("fout2.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Dim form = Begin(Of spiegelbeeldwoorden)()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteShowsTheWebPanelFromTheLabelAndTheMenuAndCloses()
        Dim form = Begin(Of spiegelbeeldwoorden)()
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        form.Close()
        ' A fresh form is opened so the menu item is checked on its own, starting with the web
        ' panel closed.
        form = Begin(Of spiegelbeeldwoorden)()
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub AuthorPanelOpensAndCloses()
        Dim form = Begin(Of spiegelbeeldwoorden)()
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Assert.True(form.infopanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        Assert.False(form.infopanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of spiegelbeeldwoorden)("C:\Cyrono-cd\taal\01-Spiegelbeeldwoorden-visueel.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                          Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
