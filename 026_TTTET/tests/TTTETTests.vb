' Drives the TminT form through xUnit facts by clicking its controls and firing its timers by
' hand, so no fact waits for real time. The private helpers Kies, Tegels and Toets bundle the
' click-and-tick sequences the form needs for a menu choice, a tile answer and a digit answer. The
' answer tables feed full runs of each exercise. After such a run, LastResult reads the newest row
' of wiskundepunten.sdf and the facts check its columns. Every fact closes its own form, and the
' facts that use Begin expect it to leave exercise one running for Tim Peeters.
Imports Xunit

Public Class TTTETTests

    ' The right answers of each exercise: the tiles of exercises 1 and 5, the digits of the others.
    Private ReadOnly Tegels1 As Integer() = {6, 4, 1, 8, 15, 7, 11, 3, 12, 2, 9, 1, 16, 11, 14, 2, 7, 10, 12, 6}
    Private ReadOnly Tegels5 As Integer() = {6, 2, 9, 13, 3, 10, 1, 12, 5, 4, 2, 14, 16, 12, 5, 13, 4, 11, 9, 3}
    ''' <summary>
    ''' Each character becomes one click on the key Klik&lt;character&gt;, and
    ''' EveryOtherExerciseRunsToItsEvaluation expects the stored goed count to equal the string
    ''' length, one right answer per key press.
    ''' </summary>
    Private Const Cijfers2 As String = "322050203042206020402550705020522070205035508050305440904050433070304072209020706220802060"
    Private Const Cijfers3 As String = "803050604020706010905040402020502030805030403010907020603030"
    Private Const Cijfers4 As String = "873057644024736013925042412021562036855035483018967026693039"
    Private Const Cijfers6 As String = "10201080306090107050601030805020504070403020206030204010102030105030404010102020"
    Private Const Cijfers7 As String = "13271482296586147156641238775625534468473325215837294914122534164532443619131824"

    ''' <summary>
    ''' The menu click alone is not what the assertions check; every fact that switches exercise
    ''' relies on the single Timer100 tick that follows it.
    ''' </summary>
    Private Sub Kies(form As T_T__TE_T.TminT, menu As ToolStripMenuItem)
        Click(menu)
        Tick(form.Timer100)
    End Sub

    ' Clicks the tiles one by one, with the ticks that show the next sum.
    Private Sub Tegels(form As T_T__TE_T.TminT, tegels As Integer())
        ' The label is looked up by name in Panel1.Controls, so a tile number without a label
        ' lb<number> finds no control to click.
        For Each t As Integer In tegels
            Click(form.Panel1.Controls("lb" & t))
            Tick(form.Timer100)
            Tick(form.Timer3000)
            Tick(form.Timer1500)
        Next
    End Sub

    ' Clicks the digit keys one by one; after each answer the marks are cleared as Timer1500 does.
    Private Sub Toets(form As T_T__TE_T.TminT, cijfers As String)
        ' Only the digits 0 to 9 have a Klik key, so answer strings must hold nothing else; unlike
        ' Tegels, there is no Timer3000 tick here.
        For Each c As Char In cijfers
            Click(form.Klik.Controls("Klik" & c))
            Tick(form.Timer100)
            Tick(form.Timer1500)
        Next
    End Sub

    <Fact>
    Public Sub WindowOpensOnTheNamePanel()
        Dim form = Open(Of T_T__TE_T.TminT)()
        ' One tick places the name panel at the origin; no exercise has started, so lbTel1 still
        ' reads "0".
        Tick(form.Timer100)
        Assert.True(form.naampanel.Visible)
        Assert.Equal(New Point(0, 0), form.naampanel.Location)
        Assert.Equal("0", form.lbTel1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of T_T__TE_T.TminT)()
        ' Only the first name is filled, so btSluit must refuse: the hint Raad appears, the name
        ' panel stays, and btOK then hides the hint.
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        ' With both names present, one Timer100 tick starts exercise 1: counter "1", first sum "60
        ' - 20", and the first name built into raad0.
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("60 - 20", form.lb1a.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of T_T__TE_T.TminT)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7}
        ' Exercises 1 and 5 share Panel1, 3 and 4 share Panel2b, and 6 and 7 share Panel3; only
        ' exercise 2 uses Panel2a.
        Dim paneel As Panel() = {form.Panel1, form.Panel2a, form.Panel2b, form.Panel2b, form.Panel1, form.Panel3, form.Panel3}
        For i As Integer = 0 To 6
            Kies(form, menu(i))
            Assert.Equal("1", teller(i).Text)
            Assert.True(paneel(i).Visible)
        Next
        ' Choosing exercise 7 last has put lbTel1 back to "0", and "23 - 10" is the first sum of
        ' exercise 7.
        Assert.Equal("0", form.lbTel1.Text)
        Assert.Equal("23 - 10", form.som1a.Text)
        ' Choosing 5 and 2 again checks their first sums: exercise 5 starts at "80 - 20", where
        ' exercise 1 starts at "60 - 20".
        Kies(form, form.mn5)
        Assert.Equal("80 - 20", form.lb1a.Text)
        Kies(form, form.mn2)
        Assert.Equal("50 - 30", form.oef.Text)
        ' exercise 4 shows 87: eight tens and seven ones
        Kies(form, form.mn4)
        Assert.True(form.tien9a.Visible)
        Assert.False(form.tien10a.Visible)
        Assert.True(form.een7a.Visible)
        Assert.False(form.een8a.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneCountsAWrongTileThenShowsTheRightOneAndTheNextSum()
        Dim form = Begin(Of T_T__TE_T.TminT)()
        ' lb1 is not the answer to 60 - 20 (Tegels1 starts with 6), so the click counts as a
        ' mistake: fout1 and raad4 show, lbFout becomes 1, and the counter stays at 1.
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.True(form.fout1.Visible)
        Assert.True(form.raad4.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel1.Text)
        ' The right tile lb6 moves the counter to 2 and writes the solved sum into lb1a3; the next
        ' sum appears in lb2a only after the Timer3000 tick.
        Click(form.lb6)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.True(form.raad1.Visible)
        Assert.Equal("  60 - 20   =   40", form.lb1a3.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer3000)
        Assert.Equal("50 - 30", form.lb2a.Text)
        Assert.False(form.goed1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseTwoFillsTheStepsThenTheNextSumFollows()
        Dim form = Begin(Of T_T__TE_T.TminT)()
        Kies(form, form.mn2)
        ' 5 - 3 = 2, so 50 - 30 = 20, and 50 - 20 = 30
        Toets(form, "3220")
        Assert.Equal("3", form.E2.Text)
        Assert.Equal("2", form.somE1.Text)
        Assert.Equal("50", form.T1.Text)
        Assert.Equal("20", form.somT2.Text & form.somE2.Text)
        ' The second line asks for 50 and 20 again, written as tens and ones, before the last
        ' digit completes 30.
        Toets(form, "50203")
        Assert.Equal("50", form.T3.Text & form.E3.Text)
        Assert.Equal("20", form.T4.Text & form.E4.Text)
        Click(form.Klik0)
        Tick(form.Timer100)
        Assert.Equal("30", form.somT3.Text & form.somE3.Text)
        Assert.True(form.goed3b.Visible)
        ' Timer1500 moves on to 60 - 40 and resets the boxes to "?" or empty; 4 + 5 + 1 right
        ' digits give the lbGoed of 10.
        Tick(form.Timer1500)
        Assert.Equal("60 - 40", form.oef.Text)
        Assert.Equal("6", form.E1.Text)
        Assert.Equal("?", form.E2.Text)
        Assert.Equal("", form.somT3.Text & form.somE3.Text)
        Assert.Equal("10", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseFourShowsTheSecondNumberAndTheResultStepByStep()
        Dim form = Begin(Of T_T__TE_T.TminT)()
        Kies(form, form.mn4)
        ' One digit of 87 is not enough: Panel1a2 stays hidden until both digits are typed.
        Toets(form, "8")
        Assert.False(form.Panel1a2.Visible)
        ' 87 given: the second number, 30, is asked next
        Toets(form, "7")
        Assert.True(form.Panel1a2.Visible)
        Assert.True(form.tien3b.Visible)
        Assert.False(form.tien4b.Visible)
        Assert.False(form.Panel1b1.Visible)
        Toets(form, "30")
        Assert.True(form.Panel1b1.Visible)
        ' 87 - 30 gives tens 8 - 3 = 5 and then ones 7, so the keys 5 and 7 finish the sum and the
        ' blocks are redrawn for the next one.
        Toets(form, "5")
        Assert.Equal("5", form.somtien1.Text)
        Assert.Equal(Color.LemonChiffon, form.tien9a.BackColor)
        Toets(form, "7")
        Assert.Equal("11", form.lbTel4.Text)
        ' the next sum is 64 - 40
        Assert.True(form.tien7a.Visible)
        Assert.False(form.tien8a.Visible)
        Assert.Equal(Color.Red, form.tien7a.BackColor)
        Assert.True(form.een4a.Visible)
        Assert.False(form.een5a.Visible)
        Assert.Equal("?", form.tien1.Text)
        Assert.Equal("", form.someen1.Text)
        Assert.False(form.Panel1a2.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseSixWritesTheResultBesideTheSumAndHelpsAfterAMistake()
        Dim form = Begin(Of T_T__TE_T.TminT)()
        Kies(form, form.mn6)
        ' The first digit 1 is right; 5 is wrong, which counts one mistake and shows raad3a with a
        ' help text built on 80 - 50.
        Click(form.Klik1)
        Tick(form.Timer100)
        Assert.Equal("1", form.tien.Text)
        Click(form.Klik5)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3a.Visible)
        Assert.Contains("80 - 50", form.hulp2.Text)
        ' The right digit 0 completes 10 in Is01, and the two right presses make lbGoed 2; only
        ' the Timer1500 tick moves the exercise to sum 2.
        Click(form.Klik0)
        Tick(form.Timer100)
        Assert.Equal("10", form.Is01.Text)
        Assert.Equal("2", form.lbGoed.Text)
        Tick(form.Timer1500)
        Assert.Equal("2", form.lbTel6.Text)
        Assert.Equal("50 - 30", form.som1a.Text)
        Assert.Equal("?", form.tien.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseSevenTakesTensThenOnes()
        Dim form = Begin(Of T_T__TE_T.TminT)()
        Kies(form, form.mn7)
        ' Exercise 7 starts at 23 - 10 = 13: tens 1 then ones 3, after which 57 - 30 is shown and
        ' een is cleared.
        Toets(form, "13")
        Assert.Equal("13", form.Is01.Text)
        Assert.Equal("2", form.lbTel7.Text)
        Assert.Equal("57 - 30", form.som1a.Text)
        Assert.Equal("", form.een.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of T_T__TE_T.TminT)()
        ' Twenty tiles and no mistakes give the happy picture and a result row with goed 20, fout
        ' 0 and a pass mark, stored with both names from Begin.
        Tegels(form, Tegels1)
        Assert.Equal("22", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Tim !", form.lbEv2.Text)
        Assert.Contains("nummer 2", form.lbEv3.Text)
        ' The proef column starts with the exercise number and its title.
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-T-T  TE-T -- Sommen zoals 60 - 20", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of T_T__TE_T.TminT)()
        ' lb5 is not the first answer (6), so each click is a mistake before the run; three
        ' mistakes still pass with picFier, four fail with picSip and a request to redo exercise
        ' 1.
        For i As Integer = 1 To 3
            Click(form.lb5)
            Tick(form.Timer100)
        Next
        Tegels(form, Tegels1)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' Choosing exercise 1 again hides the evaluation and starts fresh counts, so the second
        ' row holds only the four new mistakes.
        Kies(form, form.mn1)
        Assert.False(form.evaluatiepanel.Visible)
        For i As Integer = 1 To 4
            Click(form.lb5)
            Tick(form.Timer100)
        Next
        Tegels(form, Tegels1)
        Assert.True(form.picSip.Visible)
        Assert.Contains("opnieuw  nummer 1", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub EveryOtherExerciseRunsToItsEvaluation()
        Dim form = Begin(Of T_T__TE_T.TminT)()
        Dim menu = {form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7}
        ' Exercise 5 (i = 3) is answered with tiles and has no digit string; its goed count is the
        ' 20 tiles, and the others count one per digit.
        Dim antwoorden = {Cijfers2, Cijfers3, Cijfers4, "", Cijfers6, Cijfers7}
        For i As Integer = 0 To 5
            Kies(form, menu(i))
            If i = 3 Then Tegels(form, Tegels5) Else Toets(form, antwoorden(i))
            Assert.True(form.evaluatiepanel.Visible)
            Dim row = LastResult("wiskundepunten.sdf")
            ' i + 2 maps the loop index 0 to 5 to the exercise numbers 2 to 7.
            Assert.StartsWith((i + 2) & "-T-T  TE-T", CStr(row("proef")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal(CLng(If(i = 3, 20, antwoorden(i).Length)), CLng(row("goed")))
        Next
        ' After the last exercise, the evaluation text says the pupil may stop.
        Assert.Equal("Je mag stoppen.", form.lbEv3.Text)
        Assert.Equal("24", form.Is40.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of T_T__TE_T.TminT)()
        ' btAan turns the sound off: uit and btUit show, and a wrong tile leaves the player URL
        ' empty; btUit turns it back on, and the next mistake loads fout4.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.EndsWith("fout4.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of T_T__TE_T.TminT)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of T_T__TE_T.TminT)()
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        ' btCyronoStop closes the web panel whether it was opened from webstek or from mnWebstek;
        ' the author panel closes with its own btSluiten.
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
        ' The selectors name the steps EndsOnClick is given after the program path: type the first
        ' and family names, click btSluit, then btStop.
        Assert.True(EndsOnClick(Of T_T__TE_T.TminT)("C:\Cyrono-cd\wiskunde\19-T-T--TE-T.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                     Function(f) f.tbFam, Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
