' xUnit tests that drive the dictation form the way a pupil would, through simulated clicks on its
' menus, tiles, boxes and buttons, and then check its labels, panels, sounds and the last result
' row in "taalpunten.sdf". The tests tick the timers by hand after each action, because the form's
' Timer100 handler only turns a click's visible signal into scores, messages and stage changes
' when it ticks. Kies starts a set. Volg follows one answer through Timer100 and, when that tick
' has enabled it, Timer2000. Puzzel and Dictee build on these to play a whole letter set or
' dictation set with a chosen number of first mistakes.
Imports Dictee_dwergmuts
Imports Xunit

''' <summary>
''' Each test opens its own form and closes it at the end. Woorden1 is the only state the tests
''' share, and no test writes to it.
''' </summary>
Public Class DicteedwergmutsTests

    ' The ten words of sets 1, 4 and 7, in their two parts.
    Private ReadOnly Woorden1 As String() = {"melk", "fles", "dwerg", "muts", "fiets", "pomp", "fruit", "schaal", "nacht", "rust",
                                             "zwem", "broek", "verf", "kwast", "vilt", "stift", "klets", "praat", "schoon", "schrift"}

    ''' <summary>
    ''' The single Timer100 tick lets the handler apply the start of the chosen set: it resets the
    ''' boxes and scores and changes the set's counter from its start marker to "1", as
    ''' EachMenuItemStartsItsSet asserts.
    ''' </summary>
    Private Sub Kies(form As Dictee_dwergmuts.dictee_dwergmuts, menu As ToolStripMenuItem)
        Click(menu)
        Tick(form.Timer100)
    End Sub

    ' One answer: Timer100 counts it, and where it starts Timer2000, that tick follows as it does 2 seconds later.
    Private Sub Volg(form As Dictee_dwergmuts.dictee_dwergmuts)
        ' Timer100 must tick first, because that tick is what enables Timer2000 after a right word
        ' part or the end of a set. When no such answer was given, Timer2000 is only ticked if it
        ' is already enabled.
        Tick(form.Timer100)
        If form.Timer2000.Enabled Then Tick(form.Timer2000)
    End Sub

    ''' <summary>
    ''' A new array is built on each call, with the ten tiles in order. Tiles beyond the word's
    ''' distinct letters hold "", so for "melkfles" only puz1 to puz6 carry a letter.
    ''' </summary>
    Private Function Tegels(form As Dictee_dwergmuts.dictee_dwergmuts) As Label()
        Return {form.puz1, form.puz2, form.puz3, form.puz4, form.puz5, form.puz6, form.puz7, form.puz8, form.puz9, form.puz10}
    End Function

    ' Plays the letter set that is running to its end as a pupil does: click the tile of the word's next letter,
    ' after a word "Volgend woord". The first letter is first missed this many times.
    Private Sub Puzzel(form As Dictee_dwergmuts.dictee_dwergmuts, fouten As Integer)
        ' The k-th letter of the word must land in box vakken(k), which is checked after each
        ' click. The thirteen boxes therefore limit words to thirteen letters.
        Dim vakken = {form.puz1a, form.puz2a, form.puz3a, form.puz4a, form.puz5a, form.puz6a, form.puz7a, form.puz8a, form.puz9a, form.puz10a, form.puz11a, form.puz12a, form.puz13a}
        For w As Integer = 1 To 10
            Dim woord = form.puz1x.Text
            For k As Integer = 0 To woord.Length - 1
                Dim letter = woord(k).ToString()
                ' Mistakes are made only before the first letter of the first word, so the set's
                ' mistake count equals fouten. Each wrong click gets its own Volg, so each one is
                ' counted. The wrong tile is the first non-empty tile whose letter differs; for
                ' "melkfles" that is puz1, "k".
                If w = 1 And k = 0 Then
                    For i As Integer = 1 To fouten
                        Click(Tegels(form).First(Function(t) t.Text <> "" And t.Text <> letter))
                        Volg(form)
                    Next
                End If
                ' Every letter sits on one tile, so a repeated letter, such as the second "l" in
                ' "melkfles", is clicked on the same tile again.
                Click(Tegels(form).First(Function(t) t.Text = letter))
                Volg(form)
                Assert.Equal(letter, vakken(k).Text)
            Next
            ' A letter set has ten words. After the tenth word no next-word button is expected,
            ' and the callers check the evaluation instead.
            If w < 10 Then
                Assert.True(form.btOef.Visible)
                Click(form.btOef)
            End If
        Next
    End Sub

    ' The box of step n: woordN / woordNa for the parts of word 1-10, woordNb for the whole words (steps 21-30).
    Private Function Vak(form As Dictee_dwergmuts.dictee_dwergmuts, n As Integer) As TextBox
        ' Steps 1 to 20 alternate between the first and second part of each word, and steps 21 to
        ' 30 use one box per whole word. For example, n=1 gives woord1, n=2 gives woord1a, n=3
        ' gives woord2, and n=21 gives woord1b. The box is looked up by name among Panel2's
        ' controls.
        Dim naam = If(n > 20, "woord" & (n - 20) & "b", If(n Mod 2 = 1, "woord" & (n + 1) \ 2, "woord" & n \ 2 & "a"))
        Return CType(form.Panel2.Controls(naam), TextBox)
    End Function

    Private Function Antwoord(woorden As String(), n As Integer) As String
        ' For steps 21 to 30, two adjacent parts are joined. For example, n=21 gives "melk" &
        ' "fles" = "melkfles", and n=30 gives woorden(18) & woorden(19) = "schoonschrift".
        Return If(n > 20, woorden(2 * (n - 21)) & woorden(2 * (n - 21) + 1), woorden(n - 1))
    End Function

    ' Plays a dictation set (4-9) to its end: show the word where the set offers it, write it in the coloured box,
    ' Verbeter. The first box is first written wrong this many times.
    Private Sub Dictee(form As Dictee_dwergmuts.dictee_dwergmuts, teller As Label, woorden As String(), fouten As Integer)
        ' A dictation set has thirty steps. The counter label reads the step number before each
        ' step and "100" after the last one.
        For n As Integer = 1 To 30
            Assert.Equal(CStr(n), teller.Text)
            ' Only the shown-word sets offer btWoord. Clicking it shows the word, the Timer100
            ' tick enables Timer5000 because the word is visible, and ticking Timer5000 hides the
            ' word and opens the boxes.
            If form.btWoord.Visible Then
                Click(form.btWoord)
                Tick(form.Timer100)
                Tick(form.Timer5000)
            End If
            Dim box = Vak(form, n)
            Assert.True(box.Visible)
            ' The text "x" never matches a word part, so each of these tries counts as one mistake
            ' while the counter stays at 1.
            If n = 1 Then
                For i As Integer = 1 To fouten
                    box.Text = "x"
                    Click(form.btVerbeter)
                    Volg(form)
                Next
            End If
            box.Text = Antwoord(woorden, n)
            Click(form.btVerbeter)
            Volg(form)
        Next
        Assert.Equal("100", teller.Text)
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRudeNameThenStartsSetOne()
        Dim form = Open(Of Dictee_dwergmuts.dictee_dwergmuts)()
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        form.tbNaam.Text = "gek"
        Click(form.btSluit)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("melkfles", form.puz1x.Text)
        Assert.Equal("m", form.puz4.Text)
        Assert.StartsWith("Tim,", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        ' The shown sets run in menu order, in three groups: letter sets 1 to 3, shown-word sets 4
        ' to 6 and heard-word sets 7 to 9. lbGoed reads "0" after each choice, which shows that
        ' every new set resets the score.
        Dim form = Begin(Of Dictee_dwergmuts.dictee_dwergmuts)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8, form.mn9}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8, form.lbTel9}
        For i As Integer = 0 To 8
            Kies(form, menu(i))
            Assert.Equal("1", teller(i).Text)
            Assert.Equal("0", form.lbGoed.Text)
            ' the menu names the first word of its set: "... zoals    m e l k f l e s     ..."
            Dim eerste = menu(i).Text.Split({"    "}, StringSplitOptions.RemoveEmptyEntries)(1).Replace(" ", "")
            If i < 3 Then
                Assert.Equal(eerste, form.puz1x.Text)           ' letters to click
                Assert.False(form.Panel2.Visible)
            ElseIf i < 6 Then
                Assert.True(form.btWoord.Visible)                ' the word is shown
                Click(form.btWoord)
                Assert.Equal(eerste, form.woord.Text.Replace(" ", ""))
            Else
                Assert.True(form.woord1.Visible)                 ' the word is heard
                Assert.True(form.Panel2a.Visible)
                Assert.EndsWith(eerste & ".mp3", form.audio.URL)
            End If
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongTileCountsAMistakeRightTilesBuildTheWord()
        Dim form = Begin(Of Dictee_dwergmuts.dictee_dwergmuts)()
        ' Five wrong clicks before a single tick leave one visible error signal, so the tick below
        ' counts them as one mistake.
        form.Timer100.Stop() ' only the test's own ticks: a real one between the wrong tiles would count each of them
        For Each t In {form.puz1, form.puz2, form.puz5, form.puz9, form.puz10}    ' "k", "e", "l", none, none: the word starts with "m"
            Click(t)
        Next
        ' No sound is chosen before Timer100 ticks.
        Assert.NotEqual("C:\Cyrono-cd\Geluiden\Media\goed1.wav", form.audio1.URL) ' no right-answer sound
        Tick(form.Timer100)
        Assert.True(form.fout1.Visible)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("", form.puz1a.Text)
        ' One tick follows each click, so each right letter is handled before the next one is
        ' clicked.
        For Each t In {form.puz4, form.puz2, form.puz5, form.puz1}    ' m e l k
            Click(t)
            Tick(form.Timer100)
        Next
        Assert.Equal("melk", form.puz1a.Text & form.puz2a.Text & form.puz3a.Text & form.puz4a.Text)
        Assert.False(form.fout1.Visible)
        Assert.True(form.raad1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        ' These values, 1 and 2 after one right part and one mistake, fix what TotaalScore and
        ' OpScore currently return.
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer2000)
        Assert.False(form.raad1.Visible)
        For Each t In {form.puz3, form.puz5, form.puz2, form.puz6}    ' f l e s
            Click(t)
            Tick(form.Timer100)
        Next
        ' Each right word part adds one to lbGoed, so ten words give the 20 points asserted for a
        ' whole letter set.
        Assert.Equal("2", form.lbGoed.Text)
        Assert.True(form.raad2.Visible)
        Tick(form.Timer2000)
        Assert.True(form.btOef.Visible)
        ' Choosing the next word loads "dwergmuts", empties the letter boxes and hides the button
        ' again.
        Click(form.btOef)
        Assert.Equal("dwergmuts", form.puz1x.Text)
        Assert.Equal("", form.puz1a.Text)
        Assert.False(form.btOef.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SetOneWithoutMistakesEndsInItsEvaluationAndResult()
        ' Playing without mistakes should give the happy picture and "Alles…" on the evaluation
        ' panel. The result row should store the test label, 20 right and 0 wrong, the "+" pass
        ' mark and the pupil's name.
        Dim form = Begin(Of Dictee_dwergmuts.dictee_dwergmuts)()
        Puzzel(form, 0)
        Assert.Equal("100", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.StartsWith("Alles", form.lbEv1.Text)
        Assert.Equal("20", form.lbGoed.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("1-DICTEE-3 MELKFLES--letters aanklikken", row("proef"))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub LetterSetsPassWithThreeMistakesNotWithFour()
        ' A letter set still passes with three mistakes, showing picFier and "+", but fails with
        ' four, showing picSip and "-", and the evaluation then tells the pupil to redo set 3.
        ' Choosing mn3 again restarts the set on the same form.
        Dim form = Begin(Of Dictee_dwergmuts.dictee_dwergmuts)()
        Kies(form, form.mn3)
        Puzzel(form, 3)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", form.voldoende.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("3-DICTEE-3 BERGGIDS--letters aanklikken", row("proef"))
        Assert.Equal(3L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Kies(form, form.mn3)
        Puzzel(form, 4)
        Assert.True(form.picSip.Visible)
        Assert.Contains("opnieuw  nummer 3", form.lbEv3.Text)
        row = LastResult("taalpunten.sdf")
        Assert.Equal(4L, CLng(row("fout")))
        Assert.Equal("-", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ShownWordDictationMarksAWrongPartAndCanBeClearedThenRunsToItsResult()
        ' A wrong part turns its box LightSkyBlue, shows the right part in woordx, counts a
        ' mistake and keeps the counter at 1. After the clear button is used and the part is
        ' corrected, the counter moves to 2 and the clear button is hidden. Once Timer2000 has
        ' ticked, the second-part box gets the yellow highlight.
        Dim form = Begin(Of Dictee_dwergmuts.dictee_dwergmuts)()
        Kies(form, form.mn4)
        Click(form.btWoord)
        Assert.True(form.woord.Visible)
        Assert.Equal("melk fles", form.woord.Text)
        Tick(form.Timer100)
        Assert.True(form.Timer5000.Enabled)
        Tick(form.Timer5000)
        Assert.False(form.woord.Visible)
        Assert.True(form.woord1.Visible)
        Assert.True(form.woord1a.Visible)
        form.woord1.Text = "melc"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Assert.Equal(Color.LightSkyBlue, form.woord1.BackColor)
        Assert.Equal("melk", form.woordx.Text)
        Assert.True(form.woordx.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel4.Text)
        Assert.True(form.btWissen.Visible)
        Click(form.btWissen)
        Assert.Equal("", form.woord1.Text)
        form.woord1.Text = "melk"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel4.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.False(form.btWissen.Visible)
        Tick(form.Timer2000)
        Assert.Equal(Color.LightYellow, form.woord1a.BackColor)
        Kies(form, form.mn4)
        ' The set is chosen again, which zeroes the score, so the full run below starts at step 1
        ' and should end with 30 right.
        Dictee(form, form.lbTel4, Woorden1, 0)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("4-DICTEE-3 MELKFLES--visueel dictee", row("proef"))
        Assert.Equal(30L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub DictationSetsPassWithFourMistakesNotWithFive()
        ' Dictation sets allow one mistake more than letter sets: four still pass and five fail.
        Dim form = Begin(Of Dictee_dwergmuts.dictee_dwergmuts)()
        Kies(form, form.mn4)
        Dictee(form, form.lbTel4, Woorden1, 4)
        Assert.True(form.picFier.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal(4L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Kies(form, form.mn4)
        Dictee(form, form.lbTel4, Woorden1, 5)
        Assert.True(form.picSip.Visible)
        row = LastResult("taalpunten.sdf")
        Assert.Equal(5L, CLng(row("fout")))
        Assert.Equal("-", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub HeardWordDictationPlaysEachWordAndRunsToItsResult()
        ' Heard sets have no show-word button. After a right first part, the second-part panel
        ' stays open. After both parts, the player switches to the next word's sound file and the
        ' next box appears.
        Dim form = Begin(Of Dictee_dwergmuts.dictee_dwergmuts)()
        Kies(form, form.mn7)
        Assert.EndsWith("melkfles.mp3", form.audio.URL)
        Assert.False(form.btWoord.Visible)
        form.woord1.Text = "melk"
        Click(form.btVerbeter)
        Volg(form)
        Assert.True(form.Panel2a.Visible)
        form.woord1a.Text = "fles"
        Click(form.btVerbeter)
        Volg(form)
        Assert.EndsWith("dwergmuts.mp3", form.audio.URL)
        Assert.True(form.woord2.Visible)
        Kies(form, form.mn7)
        ' One mistake in a heard set still gives the happy picture, and the result row records 30
        ' right and 1 wrong.
        Dictee(form, form.lbTel7, Woorden1, 1)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("7-DICTEE-3 MELKFLES--auditief dictee", row("proef"))
        Assert.Equal(30L, CLng(row("goed")))
        Assert.Equal(1L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        ' Clicking btAan hides aan, which switches the correction sound off, so a wrong tile
        ' leaves audio1 empty. Clicking btUit shows aan again, and the next wrong tile selects
        ' fout1.wav.
        Dim form = Begin(Of Dictee_dwergmuts.dictee_dwergmuts)()
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Assert.False(form.aan.Visible)
        Click(form.puz2)
        Tick(form.Timer100)
        Assert.Equal("", form.audio1.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Assert.True(form.btAan.Visible)
        Click(form.puz2)
        Tick(form.Timer100)
        Assert.EndsWith("fout1.wav", form.audio1.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Dim form = Begin(Of Dictee_dwergmuts.dictee_dwergmuts)()
        ' The report menu item is expected to start Rapport-t.exe.
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAuthorAndHelpPanelsOpenAndClose()
        ' The website, author and help panels each open from their menu item or link and close
        ' with their own button. The help text for set 4 starts with "Klik", because it describes
        ' the show-word button.
        Dim form = Begin(Of Dictee_dwergmuts.dictee_dwergmuts)()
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
        Kies(form, form.mn4)
        Click(form.btUitleg)
        Assert.True(form.uitleg.Visible)
        Assert.StartsWith("Klik", form.uit1.Text)
        Click(form.btgesloten)
        Assert.False(form.uitleg.Visible)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given; TAB, as the panel tells the pupil, moves to the family name
        Assert.True(EndsOnClick(Of Dictee_dwergmuts.dictee_dwergmuts)("C:\Cyrono-cd\taal\15-Dictee-dwergmuts.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                     Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
