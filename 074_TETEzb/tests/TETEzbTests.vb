' Drives the TE_TE_zb.TEplusTEzb form with xUnit the way a pupil would: a test clicks controls,
' ticks the form's timers by hand, and then checks labels, panels and, for finished exercises, the
' last row stored in wiskundepunten.sdf. Kies, Toets and Tegels bundle the click-and-tick steps
' for choosing an exercise, typing digits and picking tiles, and the answer constants above feed
' them. After a click the tests tick Timer100 before asserting, and Timer1500 or Timer4000 before
' the next answer, because the assertions expect the form to move on only on those ticks. Most
' tests open their own form and close it at the end.
Imports Xunit

Public Class TETEzbTests

    ' The right answers of each exercise: the digits of exercises 1, 2, 4 and 6, the tiles (lb1 to lb16) of 3 and 5.
    Private Const Cijfers1 As String = "6532309529797245450744787842151052557573623205635959534540935989878212098199993246407267878"
    ''' <summary>
    ''' For exercises 2, 4 and 6, EveryOtherExerciseRunsToItsEvaluation expects the stored goed
    ''' count to equal the length of the matching string, one right answer per digit.
    ''' </summary>
    Private Const Cijfers2 As String = "3420545435757263056562585843206363669695210626256767344074743777765309595297971670868618787"
    Private Const Cijfers4 As String = "63679597959947499199727882895258868895994249757992979397515985888488636896988288"
    Private Const Cijfers6 As String = "57697959989698649598777789689789498888967596995769887949599697988995969864959898"
    ''' <summary>
    ''' Twenty tile numbers. ExerciseThreeShowsTheStepsOfARightTileAndTheNextSum clicks the first
    ''' one, 5, and then replays the next nine, after which it expects the table to start again.
    ''' </summary>
    Private ReadOnly Tegels3 As Integer() = {5, 9, 12, 1, 8, 7, 14, 2, 13, 10, 3, 5, 6, 12, 4, 16, 12, 6, 15, 11}
    ''' <summary>
    ''' Exercise five runs on the same Panel2 tiles as exercise three. The mistake test uses only
    ''' the first six of these before it clicks a wrong tile.
    ''' </summary>
    Private ReadOnly Tegels5 As Integer() = {7, 14, 16, 4, 16, 10, 16, 5, 12, 16, 4, 11, 14, 14, 6, 12, 12, 8, 15, 12}

    Private Sub Kies(form As TE_TE_zb.TEplusTEzb, menu As ToolStripMenuItem)
        Click(menu)
        ' The chosen exercise's counter reads "1" and its first sum appears only after this tick,
        ' which EachMenuItemStartsItsExercise checks.
        Tick(form.Timer100)
    End Sub

    ' Clicks the digit keys one by one; after each answer Timer1500 clears the marks and asks for the next digit.
    Private Sub Toets(form As TE_TE_zb.TEplusTEzb, cijfers As String)
        For Each c As Char In cijfers
            ' The key is looked up by name in form.Klik.Controls, so every character passed in has
            ' to be a digit with a Klik control of that name. Otherwise the lookup finds no
            ' control.
            Click(form.Klik.Controls("Klik" & c))
            Tick(form.Timer100)
            Tick(form.Timer1500)
        Next
    End Sub

    ' Clicks the tiles one by one; after each right one Timer4000 puts the next sum in its row.
    Private Sub Tegels(form As TE_TE_zb.TEplusTEzb, tegels As Integer())
        For Each t As Integer In tegels
            ' Tiles are found by name in Panel2, so each number has to be the suffix of an
            ' existing lb label on that panel.
            Click(form.Panel2.Controls("lb" & t))
            Tick(form.Timer100)
            Tick(form.Timer4000)
        Next
    End Sub

    <Fact>
    Public Sub WindowOpensOnTheNamePanel()
        Dim form = Open(Of TE_TE_zb.TEplusTEzb)()
        Tick(form.Timer100)
        ' The name panel is the first thing shown, and lbTel1 still reads "0" because no exercise
        ' counter has been set yet.
        Assert.True(form.naampanel.Visible)
        Assert.Equal(New Point(0, 0), form.naampanel.Location)
        Assert.Equal("0", form.lbTel1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of TE_TE_zb.TEplusTEzb)()
        form.tbNaam.Text = "Tim"
        ' With only the first name filled in, closing the name panel is refused: Raad appears and
        ' naampanel stays up.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        ' btOK dismisses the message. The family name is filled in next, and the second try at
        ' btSluit goes through.
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.Panel01a.Visible)
        Assert.Equal("?", form.tien1.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        ' The following tests assume that Begin returns the form with the names Tim and Peeters
        ' entered and exercise one started. ExerciseOneCountsAWrongDigitThenBuildsTheSumStepByStep
        ' clicks a digit at once and finds lbTel1 at "1", and the stored row later carries both
        ' names.
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6}
        ' Exercises 3 and 5 both run on Panel2, so that panel appears twice in the list.
        Dim paneel As Panel() = {form.Panel01a, form.Panel01b, form.Panel2, form.Panel03a, form.Panel2, form.Panel03b}
        For i As Integer = 0 To 5
            Kies(form, menu(i))
            Assert.Equal("1", teller(i).Text)
            Assert.True(paneel(i).Visible)
        Next
        ' After the loop, exercise six is active and exercise one's counter is back at "0". som1a
        ' and tien show exercise six's first sum and its empty tens digit.
        Assert.Equal("0", form.lbTel1.Text)
        Assert.Equal("34 + 23", form.som1a.Text)
        Assert.Equal("?", form.tien.Text)
        ' exercise 1 shows 65 as six tens and five ones
        Kies(form, form.mn1)
        Assert.True(form.tien6a.Visible)
        Assert.False(form.tien7a.Visible)
        Assert.True(form.een5a.Visible)
        Assert.False(form.een6a.Visible)
        Kies(form, form.mn2)
        Assert.Equal("34 + 23", form.oef.Text)
        Assert.Equal("?", form.t1a.Text)
        Kies(form, form.mn3)
        Assert.Equal("43 + 24", form.lb1a.Text)
        Assert.Equal("+20   +4", form.lb5.Text)
        Kies(form, form.mn4)
        Assert.Equal("43 + 24", form.oef1x.Text)
        Assert.Equal("?", form.t1d.Text)
        Kies(form, form.mn5)
        Assert.Equal("67", form.lb7.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneCountsAWrongDigitThenBuildsTheSumStepByStep()
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        ' 1 is wrong for the first digit 6 of Cijfers1: fout1a and raad4 appear, lbFout counts the
        ' mistake, and the counter stays at "1".
        Click(form.Klik1)
        Tick(form.Timer100)
        Assert.True(form.fout1a.Visible)
        Assert.True(form.raad4.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel1.Text)
        ' The right digit fills tien1 and shows KlikX. After one wrong and one right answer the
        ' labels read goed 1, tot 1 and op 2.
        Click(form.Klik6)
        Tick(form.Timer100)
        Assert.Equal("6", form.tien1.Text)
        Assert.True(form.KlikX.Visible)
        Assert.True(form.raad1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer1500)
        Assert.False(form.KlikX.Visible)
        Assert.False(form.fout1a.Visible)
        Assert.Equal("?", form.een1.Text)
        ' the second number comes with its digits, the step + 30 with its own
        Assert.False(form.Panel1a2.Visible)
        ' The slices follow Cijfers1 in order: 6, then 5, 32, 3095297 and 97 make up the thirteen
        ' digits of the first sum, after which lbTel1 reads "21".
        Toets(form, "5")
        Assert.True(form.Panel1a2.Visible)
        Assert.True(form.tien3b.Visible)
        Assert.False(form.tien4b.Visible)
        Assert.False(form.Panel1a3.Visible)
        Toets(form, "32")
        Assert.True(form.Panel1a3.Visible)
        Assert.False(form.Panel1b1.Visible)
        Toets(form, "3095297")
        Assert.True(form.Panel1b1.Visible)
        Assert.Equal("?", form.somtien1.Text)
        ' The last two digits get no Timer1500 tick, so raad3 and the finished sum can still be
        ' checked before the form moves on to the next sum.
        Click(form.Klik9)
        Tick(form.Timer100)
        Click(form.Klik7)
        Tick(form.Timer100)
        Assert.Equal("97", form.somtien1.Text & form.someen1.Text)
        Assert.True(form.raad3.Visible)
        Assert.Equal("21", form.lbTel1.Text)
        ' the next sum is 24 + 54
        Tick(form.Timer1500)
        Assert.True(form.tien2a.Visible)
        Assert.False(form.tien3a.Visible)
        Assert.True(form.een4a.Visible)
        Assert.False(form.een5a.Visible)
        Assert.Equal("?", form.tien1.Text)
        Assert.Equal("", form.someen1.Text)
        Assert.False(form.Panel1a2.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseTwoFillsBothStepsThenTheNextSumFollows()
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        Kies(form, form.mn2)
        Assert.Equal("34 + 23", form.t1c.Text & form.e1c.Text & " + " & form.t2c.Text & form.e2c.Text)
        ' These three slices are the first thirteen digits of Cijfers2, one per right answer,
        ' which is why lbGoed ends at "13".
        Toets(form, "342054")
        Assert.Equal("34 + 20 = 54", form.t1a.Text & form.e1a.Text & " + " & form.t2a.Text & form.e2a.Text & " = " & form.t3a.Text & form.e3a.Text)
        Assert.Equal("?", form.t1b.Text)
        Toets(form, "54357")
        Assert.Equal("54 + 3 = 57", form.t1b.Text & form.e1b.Text & " + " & form.e2b.Text & " = " & form.t3b.Text & form.e3b.Text)
        Toets(form, "57")
        Assert.Equal("21", form.lbTel2.Text)
        Assert.Equal("26 + 32", form.oef.Text)
        Assert.Equal("?", form.t1a.Text)
        Assert.Equal("", form.e3c.Text)
        Assert.Equal("13", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseThreeShowsTheStepsOfARightTileAndTheNextSum()
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        Kies(form, form.mn3)
        ' lb1 is a wrong tile for 43 + 24. lb5, which shows "+20   +4", is the right one and fills
        ' rows lb1a1 to lb1a3.
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.True(form.fout1.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Click(form.lb5)
        Tick(form.Timer100)
        Assert.False(form.fout1.Visible)
        Assert.Equal("2", form.lbTel3.Text)
        Assert.True(form.lb1a1.Visible)
        Assert.Equal("43 + 20   =   63", form.lb1a1.Text)
        Assert.Equal("63 + 4   =   67", form.lb1a2.Text)
        Assert.Equal("43 + 24   =   67", form.lb1a3.Text)
        Tick(form.Timer4000)
        Assert.False(form.goed1.Visible)
        Assert.Equal("65 + 32", form.lb2a.Text)
        ' after ten rows the table starts again
        Tegels(form, {9, 12, 1, 8, 7, 14, 2, 13, 10})
        ' Ten right tiles take lbTel3 from "1" to "11-" rather than "11", and the first row starts
        ' over with 32 + 17.
        Assert.Equal("11-", form.lbTel3.Text)
        Assert.Equal("32 + 17", form.lb1a.Text)
        Assert.Equal("", form.lb2a.Text)
        Assert.False(form.lb1a1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseFiveCountsAWrongResultTileAsAMistake()
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        Kies(form, form.mn5)
        ' Six right tiles bring lbTel5 to "7". lb13 is then wrong for 32 + 67, so lbFout rises and
        ' the counter stays put.
        Tegels(form, Tegels5.Take(6).ToArray())
        Assert.Equal("32 + 67", form.lb7a.Text)
        Click(form.lb13)   ' 89, not 99
        Tick(form.Timer100)
        Assert.True(form.fout1.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("7", form.lbTel5.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseFourFillsBothInBetweenResultsRowByRow()
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        Kies(form, form.mn4)
        ' "636" gives 63 and the tens digit of 67. The last digit 7 finishes the row, moves lbTel4
        ' to "11" and opens the next row with "?".
        Toets(form, "636")
        Assert.Equal("63", form.t1d.Text & form.e1d.Text)
        Assert.Equal("?", form.e1e.Text)
        Toets(form, "7")
        Assert.Equal("67", form.t1e.Text & form.e1e.Text)
        Assert.Equal("11", form.lbTel4.Text)
        Assert.Equal("?", form.t2d.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseSixTakesTensThenOnesAndWritesTheResultBesideTheSum()
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        Kies(form, form.mn6)
        ' 5 fills the tens. 9 is then a wrong ones digit and is counted before Timer1500 lets the
        ' right 7 through, which writes 57 beside the sum.
        Toets(form, "5")
        Assert.Equal("5", form.tien.Text)
        Assert.Equal("?", form.een.Text)
        Click(form.Klik9)
        Tick(form.Timer100)
        Assert.True(form.raad3a.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Tick(form.Timer1500)
        Toets(form, "7")
        Assert.Equal("57", form.Is01.Text)
        Assert.Equal("2", form.lbTel6.Text)
        Assert.Equal("45 + 24", form.som1a.Text)
        Assert.Equal("?", form.tien.Text)
        Assert.Equal("", form.een.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        ' All of Cijfers1 without a wrong digit ends exercise one with lbTel1 at "200" and picBlij
        ' on the evaluation panel.
        Toets(form, Cijfers1)
        Assert.Equal("200", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Tim !", form.lbEv2.Text)
        Assert.Contains("nummer 2", form.lbEv3.Text)
        ' The stored row is expected to have the columns proef, goed, fout, voldoende, voornaam
        ' and achternaam.
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-TE+TE zb -- Optellingen zoals  52 + 37", CStr(row("proef")))
        Assert.Equal(91L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        Kies(form, form.mn3)
        ' Three wrong tiles before a full run still give voldoende "+" and picFier. The second
        ' run, with four wrong tiles, gives "-", picSip and fout 4.
        For i As Integer = 1 To 3
            Click(form.lb1)
            Tick(form.Timer100)
        Next
        Tegels(form, Tegels3)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' Choosing the exercise again hides the evaluation from the first run before the second
        ' one starts.
        Kies(form, form.mn3)
        Assert.False(form.evaluatiepanel.Visible)
        For i As Integer = 1 To 4
            Click(form.lb1)
            Tick(form.Timer100)
        Next
        Tegels(form, Tegels3)
        Assert.True(form.picSip.Visible)
        Assert.Contains("opnieuw  nummer 3", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub EveryOtherExerciseRunsToItsEvaluation()
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        Dim menu = {form.mn2, form.mn3, form.mn4, form.mn5, form.mn6}
        Dim antwoorden = {Cijfers2, "", Cijfers4, "", Cijfers6}
        For i As Integer = 0 To 4
            Kies(form, menu(i))
            ' Positions 1 and 3 are the tile exercises. Their answer strings are empty, so the
            ' goed check below expects 20, the number of tiles.
            If i = 1 Then Tegels(form, Tegels3) Else If i = 3 Then Tegels(form, Tegels5) Else Toets(form, antwoorden(i))
            Assert.True(form.evaluatiepanel.Visible)
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith((i + 2) & "-TE+TE zb", CStr(row("proef")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal(CLng(If(antwoorden(i) = "", 20, antwoorden(i).Length)), CLng(row("goed")))
        Next
        ' Is40 holds 98, the last two digits of Cijfers6. After the sixth exercise lbEv3 tells the
        ' pupil they may stop.
        Assert.Equal("98", form.Is40.Text)
        Assert.Equal("Je mag stoppen.", form.lbEv3.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        ' btAan switches the sound off: the wrong digit that follows leaves audio.URL empty. btUit
        ' switches it back on, and the next wrong digit loads fout1.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.Klik1)
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.Klik1)
        Tick(form.Timer100)
        Assert.EndsWith("fout1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        ' Clicking the report item is expected to launch Rapport-w.exe.
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of TE_TE_zb.TEplusTEzb)()
        ' Both webstek and the mnWebstek menu item open webpanel, and btCyronoStop closes it
        ' again.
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
        ' The steps fill in both names and close the name panel before clicking btStop, so the
        ' program is past the name panel when it is made to end.
        Assert.True(EndsOnClick(Of TE_TE_zb.TEplusTEzb)("C:\Cyrono-cd\wiskunde\24-TE+TE-zb.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                       Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
