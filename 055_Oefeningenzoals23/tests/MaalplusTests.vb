' xUnit tests that play the maalplus form the way a pupil would: they click a menu item or answer
' key, then tick Timer100 by hand so its handler sets up the chosen exercise and turns the hidden
' markers into scores, praise and examples. Antwoord does one answer, and Speel chains a menu
' choice, a setup tick, any wrong keys and a whole key sequence. Each Reeks string holds the right
' keys in order, split on spaces. Results are read from form labels and from the last row of
' wiskundepunten.sdf.
Imports Oefeningen_zoals_23
Imports Xunit

Public Class MaalplusTests

    ' The right key of every step of each exercise, from its first step to its end.
    Private ReadOnly Reeks1 As String = "6 4 2 4 7 4 2 8 7 7 4 9 8 7 5 6 4 3 1 2 5 3 1 5 5 8 4 0 6 8 4 8 9 6 5 4 10 6 6 0 3 9 2 7 4 9 3 6 7 2 1 4 8 2 1 6 6 5 3 0 7 5 3 5 4 8 3 2 5 8 4 0 8 7 5 6 9 7 6 3"
    ''' <summary>
    ''' Reeks2 and Reeks4 mix "plus" tokens with digits, and Toets maps those tokens to Klikplus.
    ''' Reeks2 has ten exercises of ten keys, so a clean run scores the 100 goed checked below.
    ''' </summary>
    Private ReadOnly Reeks2 As String = "2 4 2 4 plus 3 2 7 2 7 4 9 4 9 plus 1 5 0 5 0 1 2 1 2 plus 2 1 4 1 4 4 0 4 0 plus 6 4 6 4 6 5 4 5 4 plus 4 5 8 5 8 2 7 2 7 plus 2 2 9 2 9 1 4 1 4 plus 1 1 5 1 5 3 0 3 0 plus 3 3 3 3 3 3 2 3 2 plus 7 3 9 3 9 5 6 5 6 plus 4 6 0 6 0"
    Private ReadOnly Reeks3 As String = "2 9 1 8 3 9 2 7 6 6 3 6 7 6 4 2 9 6 5 4 10 6 6 0 5 7 3 5 6 7 4 2 7 6 4 2 8 6 4 8 8 8 6 4 9 8 7 2 2 7 1 4 3 7 2 1 9 5 4 5 10 5 5 0 8 9 7 2 9 9 8 1 4 5 2 0 5 5 2 5"
    Private ReadOnly Reeks4 As String = "2 1 8 1 8 plus 6 2 4 2 6 6 3 6 3 6 plus 3 3 9 6 3 9 5 4 5 4 plus 2 5 6 9 2 5 3 5 3 5 plus 4 3 9 5 4 7 4 2 4 2 plus 2 4 4 7 2 8 6 4 6 4 plus 4 6 8 8 4 2 1 4 1 4 plus 4 1 8 2 4 9 4 5 4 5 plus 3 4 8 9 3 8 7 2 7 2 plus 1 7 3 8 1 4 2 0 2 0 plus 3 2 3 4 3"
    ''' <summary>
    ''' Each pair of keys answers one som/fac b pair that the tick handler sets for type 5, giving
    ''' quotient then remainder. For example, 75 with 9 gives 8 and 3, and 30 with 7 gives 4 and 2.
    ''' The 20 pairs make the 40 keys checked below.
    ''' </summary>
    Private ReadOnly Reeks5 As String = "8 3 4 2 9 1 7 2 8 1 5 2 6 2 8 3 7 3 6 4 7 1 7 1 2 6 6 3 3 2 8 4 7 3 9 4 7 1 8 6"

    Private Function Toets(form As maalplus, naam As String) As Label
        If naam = "plus" Then Return form.Klikplus
        ' Any key other than "plus" is found by name, "Klik" plus the token, among the controls of
        ' form.Klik.
        Return CType(form.Klik.Controls("Klik" & naam), Label)
    End Function

    ' Answers one key as the pupil does: the click, the tick that scores it, and the delay that shows the next box.
    Private Sub Antwoord(form As maalplus, toets As Label)
        Click(toets)
        Tick(form.Timer100)
        ' Timer1500 is ticked only when a correct answer has enabled it in the tick handler, so a
        ' wrong answer leaves the box unchanged.
        If form.Timer1500.Enabled Then Tick(form.Timer1500)
    End Sub

    ' Plays the chosen exercise to its end with this many wrong keys (minus) first.
    Private Sub Speel(form As maalplus, menu As ToolStripMenuItem, reeks As String, fouten As Integer)
        Click(menu)
        ' This first tick turns the menu's "1+" into "1", which resets all four scores and builds
        ' the exercise before any key is pressed.
        Tick(form.Timer100)
        For i As Integer = 1 To fouten
            Antwoord(form, form.Klikmin)
        Next
        For Each naam In reeks.Split(" "c)
            Antwoord(form, Toets(form, naam))
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of maalplus)()
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        ' With only tbNaam filled, btSluit keeps naampanel open and shows Raad.
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("6 x 4 + 3", form.oef.Text)
        Assert.Equal("Vul in bij het vraagteken, Tim.", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of maalplus)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4}
        Dim oef = {"6 x 4 + 3", "6 x 4 + 3", "24   =   ? x 9 + ?", "24   =   ? x 9 + ?"}
        For i As Integer = 0 To 3
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            Assert.Equal(oef(i), form.oef.Text)
            Assert.True(form.Panel01.Visible)
            ' lbOp reads "0" after every choice because each "1+" pass of the tick handler clears
            ' all four scores.
            Assert.Equal("0", form.lbOp.Text)
        Next
        ' After type 4 is built, its Panel1b pair is the one left showing.
        Assert.True(form.Panel1b1.Visible)
        Click(form.mn5)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel5.Text)
        Assert.Equal("0", form.lbTel4.Text)
        Assert.True(form.Panel02.Visible)
        Assert.False(form.Panel01.Visible)
        Assert.Equal("75", form.som0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongKeyShowsTheExampleRightKeyFillsTheBox()
        Dim form = Begin(Of maalplus)()
        Antwoord(form, form.Klik3)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.hulp.Visible)
        Assert.Equal("Juist voor: 4 x 7   =  28", form.vb2.Text)
        Click(form.Klik6)
        Tick(form.Timer100)
        ' One wrong key followed by one right key gives the scores 1 fout, 1 goed, 1 tot and 2 op.
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("6", form.fac1.Text)
        Assert.True(form.raad1.Visible)
        Assert.True(form.KlikX.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer1500)
        Assert.False(form.KlikX.Visible)
        Assert.Equal("Vul het volgende vakje in, Tim.", form.raad0.Text)
        ' the eighth answer ends the first exercise and shows the next one
        For Each naam In "4 2 4 7 4 2 8".Split(" "c)
            Antwoord(form, Toets(form, naam))
        Next
        ' Each exercise of type 1 takes eight keys. For 6 x 4 + 3 they are 6 4 2 4 for 24 just
        ' before and 7 4 2 8 for 28 just after, so Reeks1 has ten such groups and scores 80.
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal("7 x 7 + 1", form.oef.Text)
        Assert.Equal("?", form.fac1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachExerciseRunsToItsEvaluationAndResult()
        Dim form = Begin(Of maalplus)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5}
        Dim reeks = {Reeks1, Reeks2, Reeks3, Reeks4, Reeks5}
        Dim goed = {80L, 100L, 80L, 110L, 40L}
        For i As Integer = 0 To 4
            ' All five types run on one form. Each new menu choice resets the scores, so every
            ' saved row starts from zero.
            Speel(form, menu(i), reeks(i), 0)
            Assert.True(form.evaluatiepanel.Visible)
            Assert.True(form.picBlij.Visible)
            Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith((i + 1) & "-OEFN ZOALS 23", CStr(row("proef")))
            Assert.Equal(goed(i), CLng(row("goed")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal("+", row("voldoende"))
            Assert.Equal("Tim", row("voornaam"))
            Assert.Equal("Peeters", row("achternaam"))
        Next
        Assert.Equal("Je mag stoppen.", form.lbEv3.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesStillPassFiveDoNot()
        Dim form = Begin(Of maalplus)()
        ' Calling Speel twice on the same form works because the second mn5 click resets the
        ' scores. The runs show that four wrong keys still give "+" and picFier, while five give
        ' "-" and picSip.
        Speel(form, form.mn5, Reeks5, 4)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        Speel(form, form.mn5, Reeks5, 5)
        Assert.True(form.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 5.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of maalplus)()
        ' btAan hides aan, so the tick handler picks no sound and audio.URL stays empty after a
        ' wrong key.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Antwoord(form, form.Klikmin)
        Assert.Equal("", form.audio.URL)
        ' btUit shows aan again, so the next wrong and right keys set fout3.wav and goed3.wav.
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Antwoord(form, form.Klikmin)
        Assert.EndsWith("fout3.wav", form.audio.URL)
        Antwoord(form, form.Klik6)
        Assert.EndsWith("goed3.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of maalplus)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of maalplus)()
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

    <Fact>
    Public Sub StopEndsTheProgram()
        ' The functions run in order as steps: two typed names, a Tab key, btSluit, then btStop,
        ' which must end the process.
        Assert.True(EndsOnClick(Of maalplus)("C:\Cyrono-cd\wiskunde\51-Oefeningen-zoals-23.exe",
            Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
