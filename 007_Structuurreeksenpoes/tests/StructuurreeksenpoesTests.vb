' Drives the poes form through xUnit facts by clicking its controls and ticking its timers by
' hand, so each step of a series runs without waiting. Knop finds a letter button by its text,
' Juist makes one right pick and ends the pause that follows, and Speel repeats right picks to the
' evaluation while putting a set number of mistakes at step 14. The facts check the counters, the
' shown word, the panels and pictures, and the last row that LastResult reads from taalpunten.sdf.
Imports Xunit
Imports Poes = Structuurreeksen_poes.structuurreeksen_poes

Public Class StructuurreeksenpoesTests

    ' The letter button that shows this letter.
    Private Function Knop(form As Poes, letter As String) As Label
        ' Single throws when no label or more than one label shows the letter, so every letter a
        ' test asks for must sit on exactly one of the eight buttons.
        Return {form.lb1, form.lb2, form.lb3, form.lb4, form.lb5, form.lb6, form.lb7, form.lb8}.Single(Function(lb) lb.Text = letter)
    End Function

    ' Clicks the first letter of the shown word, then lets the pause that follows end.
    Private Sub Juist(form As Poes)
        ' Splitting on spaces turns "b o e l" into its letters, and element 0, "b", is the button
        ' clicked.
        Click(Knop(form, form.woord.Text.Split(" "c)(0)))
        Tick(form.Timer100)
        ' Timer8000 is ticked when goed3 or goed4 shows and Timer2000 otherwise, so the pause that
        ' ends is the one that matches the feedback on screen.
        If form.goed3.Visible Or form.goed4.Visible Then Tick(form.Timer8000) Else Tick(form.Timer2000)
    End Sub

    ' Plays the series to its end, with this many clicks on "d" at "k o e n" (step 14).
    Private Sub Speel(form As Poes, teller As Label, fouten As Integer)
        ' The cap of 100 passes keeps a series that never reaches its evaluation from looping
        ' forever; the caller's assertions then fail.
        For i As Integer = 1 To 100
            If form.evaluatiepanel.Visible Then Exit For
            ' A miss ticks only Timer100, so the counter is expected to stay at "14" and the next
            ' pass can add another mistake until fouten is zero.
            If teller.Text = "14" And fouten > 0 Then
                Click(Knop(form, "d"))
                Tick(form.Timer100)
                fouten -= 1
            Else
                Juist(form)
            End If
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSeriesOne()
        Dim form = Open(Of Poes)()
        ' Only the first name is filled in, so the first btSluit click must be refused and show
        ' the Raad hint.
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        ' The name panel is checked as closed only after Timer100 has ticked.
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("b o e l", form.woord.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSeries()
        Dim form = Begin(Of Poes)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6}
        ' Series i and i+3 start on the same word: 1 and 4 on "b o e l", 2 and 5 on "b u i s", 3
        ' and 6 on "b o e k".
        Dim eerste = {"b o e l", "b u i s", "b o e k", "b o e l", "b u i s", "b o e k"}
        ' This first pick is a miss, so lbFout is not "0" before the loop and each "0" check below
        ' shows that the menu item reset the mistake count.
        Click(form.lb1)
        Tick(form.Timer100)
        For i As Integer = 0 To 5
            Click(menu(i))
            Tick(form.Timer100)
            For j As Integer = 0 To 5
                ' Only the chosen series' counter reads "1"; all the others read "0".
                Assert.Equal(If(i = j, "1", "0"), teller(j).Text)
            Next
            Assert.Equal("0", form.lbFout.Text)
            Assert.Equal(eerste(i), form.woord.Text)
            ' series 4 to 6 are heard: the player covers the word
            Assert.Equal(i >= 3, form.Panel2.Visible)
            ' The sound file is the word without spaces plus ".mp3", so "b o e l" gives a URL
            ' ending in "boel.mp3".
            If i >= 3 Then Assert.EndsWith(eerste(i).Replace(" ", "") & ".mp3", form.audio.URL)
            Juist(form)
            Assert.Equal("2", teller(i).Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongLetterCountsAMistakeRightLetterFillsTheWord()
        Dim form = Begin(Of Poes)()
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.Equal(Color.LightSkyBlue, form.lb1.BackColor)
        ' lb7 holds "b", the first letter of "b o e l", which fills b1.
        Click(form.lb7)
        Tick(form.Timer100)
        Assert.Equal("b", form.b1.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Tick(form.Timer2000)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("d o e l", form.woord.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Poes)()
        For i As Integer = 1 To 8
            Juist(form)
        Next
        ' the second group of words: new letters, the list is emptied
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal("b o e n", form.woord.Text)
        Assert.Equal("", form.b8.Text)
        Speel(form, form.lbTel1, 0)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Contains("num-mer 2", form.lbEv3.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("1-STRUCTUURREEKSEN", CStr(row("proef")))
        ' A run with no mistakes stores 56 right, 0 wrong and "+".
        Assert.Equal(56L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SeeingAllowsFourMistakesHearingSix()
        Dim form = Begin(Of Poes)()
        ' Series 1 passes with 4 mistakes and fails with 5; series 4 passes with 6 and fails with
        ' 7. Each run is restarted from its menu item first.
        Speel(form, form.lbTel1, 4)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("taalpunten.sdf")("voldoende"))
        Click(form.mn1)
        Tick(form.Timer100)
        Speel(form, form.lbTel1, 5)
        Assert.True(form.picSip.Visible)
        Assert.Equal("-", LastResult("taalpunten.sdf")("voldoende"))
        Click(form.mn4)
        Tick(form.Timer100)
        Speel(form, form.lbTel4, 6)
        Assert.True(form.picFier.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("4-STRUCTUURREEKSEN", CStr(row("proef")))
        Assert.Equal(6L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Click(form.mn4)
        Tick(form.Timer100)
        Speel(form, form.lbTel4, 7)
        Assert.True(form.picSip.Visible)
        Assert.Equal("-", LastResult("taalpunten.sdf")("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Poes)()
        ' After btAan a miss leaves audio1.URL empty; after btUit the same miss loads fout2.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.Equal("", form.audio1.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.EndsWith("fout2.wav", form.audio1.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Dim form = Begin(Of Poes)()
        ' Passes when a click on mnRapport starts Rapport-t.exe.
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Poes)()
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
    ''' The steps type the first name, tab to the family name field, type it, confirm with btSluit
    ''' and only then click btStop.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Poes)("C:\Cyrono-cd\taal\05-Structuurreeksen-poes.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                         Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
