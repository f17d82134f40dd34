' These tests drive the picture-dictation form by setting control texts, clicking controls and
' ticking its timers, then check which panels show, the counters and the last saved result row.
' Klik and Typ play a whole 20-word exercise with a chosen number of mistakes, all on the first
' word. They rely on Letters to split each word into tiles and on Tegel to find a right or wrong
' tile. AssertResultaat then checks the stored score. Each word is finished by a Timer2000 tick
' and a click on the next button, and the next word's checks depend on that order.
Imports Plaatjesdictee_1
Imports Xunit

Public Class PlaatjesdicteeTests

    ' The twenty words of exercises 1 and 3 (clicked, then typed) and of exercises 2 and 4.
    Private ReadOnly Woorden1 As String() = {"kat", "bel", "kip", "zon", "put", "aap", "peer", "vier", "roos", "muur", "bijl", "geit", "boek", "deur", "duif", "pijl", "pauw", "voet", "hout", "muis"}
    Private ReadOnly Woorden2 As String() = {"zwaan", "hert", "bril", "fiets", "trein", "hond", "paard", "lamp", "tent", "broek", "schaar", "muts", "druif", "kaars", "slot", "kerk", "ring", "eend", "taart", "schoen"}

    ' The letters of a word as the tiles and boxes hold them: "ij" is one.
    Private Function Letters(woord As String) As List(Of String)
        Dim lijst As New List(Of String)()
        Dim i As Integer = 0
        ' Walks the word left to right and takes "ij" as one unit: "bijl" gives "b" (i=0), then
        ' "ij" (i=1, i becomes 3), then "l", so three tiles or boxes.
        While i < woord.Length
            If woord.Substring(i).StartsWith("ij") Then
                lijst.Add("ij")
                i += 2
            Else
                lijst.Add(woord.Substring(i, 1))
                i += 1
            End If
        End While
        Return lijst
    End Function

    ''' <summary>
    ''' Looks through puz1 to puz6 for the first non-empty tile whose text equals letter when juist
    ''' is True, or differs from it when False, and returns Nothing if none matches.
    ''' </summary>
    Private Function Tegel(form As Plaatjesdictee_1.plaatjesdictee_1, letter As String, juist As Boolean) As Label
        For n As Integer = 1 To 6
            Dim puz = CType(form.Panel1b.Controls("puz" & n), Label)
            If puz.Text <> "" And (puz.Text = letter) = juist Then Return puz
        Next
        Return Nothing
    End Function

    ' Plays a click exercise (1 or 2) that has just started, with this many wrong clicks on its first letter;
    ' voorElkeLetter, where given, runs before each right tile is clicked.
    Private Sub Klik(form As Plaatjesdictee_1.plaatjesdictee_1, woorden As String(), fouten As Integer, Optional voorElkeLetter As Action(Of String) = Nothing)
        ' The word shown must match woorden(w) at every step, so the arrays have to follow the
        ' form's own word order.
        For w As Integer = 0 To 19
            Assert.Equal(woorden(w), form.woord.Text)
            Dim lijst = Letters(woorden(w))
            ' Mistakes are made only before the first right tile of the first word, so fout in
            ' AssertResultaat equals fouten.
            If w = 0 Then
                For i As Integer = 1 To fouten
                    Click(Tegel(form, lijst(0), False))
                    Tick(form.Timer100)
                Next
            End If
            For Each letter In lijst
                If voorElkeLetter IsNot Nothing Then voorElkeLetter(letter)
                Click(Tegel(form, letter, True))
                Tick(form.Timer100)
            Next
            ' The Timer2000 tick shows btOef, and clicking it moves to the next word; after the
            ' twentieth word the evaluation is expected instead.
            Tick(form.Timer2000)
            Click(form.btOef)
        Next
    End Sub

    ' Types a typing exercise (3 or 4) that has just started, with this many wrong letters in its first box.
    Private Sub Typ(form As Plaatjesdictee_1.plaatjesdictee_1, woorden As String(), fouten As Integer)
        For w As Integer = 0 To 19
            Dim lijst = Letters(woorden(w))
            If w = 0 Then
                For i As Integer = 1 To fouten
                    ' "x" is in none of the forty words, so each such entry in tb1 counts as one
                    ' wrong letter; the form clears it on the Timer100 tick.
                    form.tb1.Text = "x"
                    Tick(form.Timer100)
                Next
            End If
            For k As Integer = 0 To lijst.Count - 1
                ' Letter unit k goes into box tb(k+1), so "bijl" uses tb1 to tb3.
                Dim tb = CType(form.Panel2.Controls("tb" & (k + 1)), TextBox)
                ' Characters are appended one at a time, so an "ij" box first holds "i" and then
                ' "ij" before the tick.
                For Each c As Char In lijst(k)
                    tb.Text &= c
                Next
                Tick(form.Timer100)
            Next
            Tick(form.Timer2000)
            Click(form.btOef1)
        Next
    End Sub

    Private Sub AssertResultaat(proef As String, fout As Integer, voldoende As String)
        Dim row = LastResult("taalpunten.sdf")
        ' goed is always 20 because every word is finally answered right; only fout and voldoende
        ' change between tests.
        Assert.StartsWith(proef, CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(CLng(fout), CLng(row("fout")))
        Assert.Equal(voldoende, row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of Plaatjesdictee_1.plaatjesdictee_1)()
        form.tbNaam.Text = "Tim"
        ' With only a first name, btSluit shows the Raad warning and keeps the name panel open;
        ' btOK hides the warning.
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
        Assert.Equal("kat", form.woord.Text)
        ' The first two tiles read "a" then "k", so puz1 does not hold the word's first letter,
        ' which the next tests use to make a mistake.
        Assert.Equal("ak", form.puz1.Text & form.puz2.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of Plaatjesdictee_1.plaatjesdictee_1)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4}
        ' For menu item i, Panel1c (typing) shows from exercise 3 on, pic1 shows for exercises 1
        ' and 3, and pic21 shows for exercises 2 and 4.
        For i As Integer = 0 To 3
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            ' 1 and 2: click the letters of the word shown; 3 and 4: type the name of the picture
            Assert.Equal(i >= 2, form.Panel1c.Visible)
            Assert.Equal(i Mod 2 = 0, form.pic1.Visible)
            Assert.Equal(i Mod 2 = 1, form.pic21.Visible)
        Next
        ' After the last menu item, exercise 1's counter is back to "0", so starting one exercise
        ' resets the others.
        Assert.Equal("0", form.lbTel1.Text)
        Assert.Equal(Color.LightYellow, form.tb1.BackColor)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongLetterCountsAMistakeRightLettersFormTheWord()
        Dim form = Begin(Of Plaatjesdictee_1.plaatjesdictee_1)()
        ' puz1 holds "a" while "kat" needs "k" first, so this click is the mistake.
        Click(form.puz1)
        Tick(form.Timer100)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel1.Text)
        ' puz2 "k", puz1 "a", then puz3 must hold "t" for the word to come out as "kat".
        Click(form.puz2)
        Click(form.puz1)
        Click(form.puz3)
        Tick(form.Timer100)
        Assert.Equal("kat", form.puz1a.Text & form.puz2a.Text & form.puz3a.Text)
        Assert.True(form.raad1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer2000)
        Assert.True(form.btOef.Visible)
        Click(form.btOef)
        Assert.Equal("bel", form.woord.Text)
        Assert.Equal("", form.puz1a.Text)
        Assert.True(form.pic2.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongTypedLetterIsClearedAndShownRightOnesMoveOn()
        Dim form = Begin(Of Plaatjesdictee_1.plaatjesdictee_1)()
        Click(form.mn3)
        Tick(form.Timer100)
        ' "b" is wrong for "kat": the box is emptied, woord1 shows the expected "k" as a hint, and
        ' the hint goes again once "k" is typed.
        form.tb1.Text = "b"
        Tick(form.Timer100)
        Assert.Equal("", form.tb1.Text)
        Assert.Equal("k", form.woord1.Text)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.lbFout.Text)
        form.tb1.Text = "k"
        Assert.Equal(Color.LightYellow, form.tb2.BackColor)
        Assert.Equal("", form.woord1.Text)
        form.tb2.Text = "a"
        form.tb3.Text = "t"
        Tick(form.Timer100)
        Assert.True(form.goed3.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer2000)
        Assert.True(form.btOef1.Visible)
        Click(form.btOef1)
        ' After the first typed word, the exercise 3 counter reads "11".
        Assert.Equal("11", form.lbTel3.Text)
        Assert.True(form.pic2.Visible)
        Assert.Equal("", form.tb1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithOneMistakeIsStillAllRight()
        Dim form = Begin(Of Plaatjesdictee_1.plaatjesdictee_1)()
        Klik(form, Woorden1, 1)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        AssertResultaat("1-PLAATJESDICTEE", 1, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub OnlyTheTileWithTheNextLetterCountsAsRight()
        Dim form = Begin(Of Plaatjesdictee_1.plaatjesdictee_1)()
        Click(form.mn2)
        Tick(form.Timer100)
        ' Zero mistakes here, so only the lambda's extra clicks are tested, and they must not
        ' count.
        Klik(form, Woorden2, 0, Sub(letter)
                                    For n As Integer = 1 To 6
                                        Dim puz = form.Panel1b.Controls("puz" & n)
                                        Dim stap = form.lbTel2.Text
                                        If puz.Text <> letter Then Click(puz)
                                        Assert.Equal(stap, form.lbTel2.Text)
                                    Next
                                End Sub)
        Assert.True(form.evaluatiepanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseTwoWithTwoMistakesIsProud()
        Dim form = Begin(Of Plaatjesdictee_1.plaatjesdictee_1)()
        Click(form.mn2)
        Tick(form.Timer100)
        Klik(form, Woorden2, 2)
        Assert.True(form.picFier.Visible)
        AssertResultaat("2-PLAATJESDICTEE", 2, "+")
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeTypingMistakesStillPassFourDoNot()
        Dim form = Begin(Of Plaatjesdictee_1.plaatjesdictee_1)()
        Click(form.mn3)
        Tick(form.Timer100)
        Typ(form, Woorden1, 3)
        Assert.True(form.picFier.Visible)
        AssertResultaat("3-PLAATJESDICTEE", 3, "+")
        Click(form.mn4)
        Tick(form.Timer100)
        Typ(form, Woorden2, 4)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picSip.Visible)
        AssertResultaat("4-PLAATJESDICTEE", 4, "-")
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Plaatjesdictee_1.plaatjesdictee_1)()
        ' btAan turns the correction sound off: a wrong click then leaves audio1.URL empty, and
        ' after btUit the same mistake sets a URL ending in fout2.wav.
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
        Dim form = Begin(Of Plaatjesdictee_1.plaatjesdictee_1)()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Plaatjesdictee_1.plaatjesdictee_1)()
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
    ''' The steps fill in both names and close the name panel before btStop is clicked.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Plaatjesdictee_1.plaatjesdictee_1)("C:\Cyrono-cd\taal\07-Plaatjesdictee-zwaan.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                     Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
