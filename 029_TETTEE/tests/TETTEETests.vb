' Drives the TEplusT addition form through its menu, digit keys, clickable sums and timers, and
' checks the labels and panels it shows and the result row it stores. Each test acts with Click
' and then fires the form's timers by hand with Tick, because counters, next rows and evaluations
' only change once the right timer has ticked. Kies, Sommen and Toets wrap these click-and-tick
' sequences, and the answer tables below feed them full runs of each exercise. The evaluation
' tests then read the newest row through LastResult to check right and wrong counts and the pass
' mark.
Imports Xunit

Public Class TETTEETests

    ' The right answers of each exercise: the sums of exercises 1 and 6 (lb1 to lb16), the digits of the others.
    Private ReadOnly Sommen1 As Integer() = {4, 2, 2, 4, 8, 6, 7, 9, 15, 10, 15, 5, 9, 9, 14, 16, 6, 3, 8, 11}
    ''' <summary>
    ''' The order must follow the sums exactly as exercise 6 shows them, because one wrong entry
    ''' adds to fout and breaks the fout = 0 check in EveryOtherExerciseRunsToItsEvaluation.
    ''' </summary>
    Private ReadOnly Sommen6 As Integer() = {11, 16, 8, 15, 6, 12, 4, 14, 2, 10, 7, 11, 6, 14, 8, 15, 13, 16, 2, 12}
    ''' <summary>
    ''' Each character is one key press. The string's length is also the goed count that
    ''' EveryOtherExerciseRunsToItsEvaluation expects, so adding or dropping a digit changes that
    ''' check.
    ''' </summary>
    Private Const Cijfers2 As String = "58282532857735023735737352375882503282384843548377530457537575345738843054842969627692887206787"
    Private Const Cijfers3 As String = "4720674724962309262365345084345395130815135423507323528"
    Private Const Cijfers4 As String = "19279821782817891279397295732539459843584835893459"
    Private Const Cijfers5 As String = "2828737337378282484875752929838359598686"
    Private Const Cijfers7 As String = "34525995254367854664498525526693467358943883486636722956499429833892294779882992"

    ''' <summary>
    ''' The single Timer100 tick after the click lets the form finish starting the exercise before
    ''' the test reads its counter and panels.
    ''' </summary>
    Private Sub Kies(form As TE_T__TE_E.TEplusT, menu As ToolStripMenuItem)
        Click(menu)
        Tick(form.Timer100)
    End Sub

    ' Clicks the sums one by one, with the ticks that show the next row and, at the end, the evaluation.
    Private Sub Sommen(form As TE_T__TE_E.TEplusT, sommen As Integer())
        For Each s As Integer In sommen
            ' The control is found by name, so a value of 15 clicks the control named lb15 in
            ' Panel1.
            Click(form.Panel1.Controls("lb" & s))
            Tick(form.Timer100)
            Tick(form.Timer3000)
            Tick(form.Timer1500)
        Next
    End Sub

    ' Clicks the digit keys one by one; after each answer Timer1500 clears the marks and sets what comes next.
    Private Sub Toets(form As TE_T__TE_E.TEplusT, cijfers As String)
        For Each c As Char In cijfers
            ' A character such as '5' clicks the key named Klik5 inside the Klik panel, so these
            ' strings may hold only the characters that have such a key.
            Click(form.Klik.Controls("Klik" & c))
            Tick(form.Timer100)
            Tick(form.Timer1500)
        Next
    End Sub

    <Fact>
    Public Sub WindowOpensOnTheNamePanel()
        Dim form = Open(Of TE_T__TE_E.TEplusT)()
        ' The form is opened without a name, so the counter still reads "0" and the name panel
        ' covers the form from the top-left corner.
        Tick(form.Timer100)
        Assert.True(form.naampanel.Visible)
        Assert.Equal(New Point(0, 0), form.naampanel.Location)
        Assert.Equal("0", form.lbTel1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of TE_T__TE_E.TEplusT)()
        form.tbNaam.Text = "Tim"
        ' Only the first name is filled in here, so the close button is refused: Raad appears and
        ' the name panel stays open until btOK hides Raad.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        ' Once both name fields are set, closing the panel and ticking Timer100 starts exercise
        ' one at counter "1", and raad0 greets the learner by first name.
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("12 + 7", form.lb1a.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7}
        ' The three arrays are read by the same index. Exercises 4 and 5 share Panel2c, and
        ' exercises 1 and 6 share Panel1.
        Dim paneel As Panel() = {form.Panel1, form.Panel2a, form.Panel2b, form.Panel2c, form.Panel2c, form.Panel1, form.Panel3}
        For i As Integer = 0 To 6
            Kies(form, menu(i))
            Assert.Equal("1", teller(i).Text)
            Assert.True(paneel(i).Visible)
        Next
        ' After all seven menu items have been visited, exercise one's counter reads "0" again,
        ' and som1a holds the first sum of exercise 7, the last one chosen.
        Assert.Equal("0", form.lbTel1.Text)
        Assert.Equal("32 + 2", form.som1a.Text)
        Kies(form, form.mn2)
        Assert.Equal("23 + 5", form.oef.Text)
        Kies(form, form.mn4)
        Assert.Equal("12 + 7", form.oef1d.Text)
        Kies(form, form.mn6)
        ' Exercise 6 reuses lb1a with its own spaced "=   ?" layout, unlike the plain "12 + 7"
        ' that exercise one puts there.
        Assert.Equal("76 + 2   =   ?", form.lb1a.Text)
        ' exercise 3 shows 47: four tens and seven ones
        Kies(form, form.mn3)
        Assert.True(form.tien4a.Visible)
        Assert.False(form.tien5a.Visible)
        Assert.True(form.een7a.Visible)
        Assert.False(form.een8a.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneCountsAWrongSumThenShowsTheRightOneAndTheNextSum()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        ' lb1 is a wrong pick for 12 + 7: lbFout rises to 1 while lbTel1 stays at "1", so the same
        ' sum is asked again.
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.True(form.fout1.Visible)
        Assert.True(form.raad4.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel1.Text)
        Click(form.lb4)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.True(form.raad1.Visible)
        Assert.Equal("  12 + 7   =   19", form.lb1a3.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        ' The next sum, 12 + 70, and the hidden goed1 mark appear only after Timer3000. Before
        ' that tick the finished row stays on screen.
        Tick(form.Timer3000)
        Assert.Equal("12 + 70", form.lb2a.Text)
        Assert.False(form.goed1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseTwoFillsTheThreeRowsThenTheNextSumFollows()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        Kies(form, form.mn2)
        ' 3 + 5 = 8, so 23 + 5 = 28, and also 25 + 3 = 28
        Toets(form, "582")
        Assert.Equal("3 + 5 = 8", form.E1.Text & " + " & form.E2.Text & " = " & form.somE1.Text)
        Assert.Equal("23", form.T1.Text)
        Toets(form, "8253")
        Assert.Equal("28", form.somT2.Text & form.somE2.Text)
        Assert.Equal("25", form.T3.Text & form.E3.Text)
        Toets(form, "2")
        ' Klik8 is clicked without Timer1500 so that goed3b and KlikX can still be seen. The
        ' Timer1500 tick that follows clears them and loads 23 + 50.
        Click(form.Klik8)
        Tick(form.Timer100)
        Assert.Equal("28", form.somT3.Text & form.somE3.Text)
        Assert.True(form.goed3b.Visible)
        Assert.True(form.KlikX.Visible)
        Tick(form.Timer1500)
        Assert.False(form.KlikX.Visible)
        Assert.Equal("23 + 50", form.oef.Text)
        Assert.Equal("2", form.E1.Text)
        Assert.Equal("?", form.E2.Text)
        Assert.Equal("", form.somT3.Text & form.somE3.Text)
        ' The count is nine because nine keys were pressed correctly: 3 for "582", 4 for "8253", 1
        ' for "2" and 1 for Klik8.
        Assert.Equal("9", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseThreeShowsTheSecondNumberAndTheResultStepByStep()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        Kies(form, form.mn3)
        Toets(form, "4")
        Assert.False(form.Panel1a2.Visible)
        ' 47 given: the second number, 20, is asked next
        Toets(form, "7")
        Assert.True(form.Panel1a2.Visible)
        Assert.True(form.tien2b.Visible)
        Assert.False(form.tien3b.Visible)
        Assert.False(form.Panel1b1.Visible)
        Toets(form, "20")
        Assert.True(form.Panel1b1.Visible)
        ' the result's tens: the twenty moves over to the 47 in blue
        Toets(form, "6")
        Assert.Equal(Color.Blue, form.tien7a.BackColor)
        Assert.False(form.tien2b.Visible)
        Toets(form, "7")
        Assert.Equal("11", form.lbTel3.Text)
        ' the next sum is 47 + 2
        Assert.True(form.tien4a.Visible)
        Assert.False(form.tien5a.Visible)
        Assert.Equal(Color.Red, form.tien4a.BackColor)
        Assert.True(form.een7a.Visible)
        Assert.False(form.een8a.Visible)
        Assert.Equal("?", form.tien1.Text)
        Assert.Equal("", form.someen1.Text)
        Assert.False(form.Panel1a2.Visible)
        ' at 51 + 3 the three ones move over, and leave the second number
        Toets(form, Cijfers3.Substring(6, 37))
        Assert.Equal("76", form.lbTel3.Text)
        Assert.Equal(Color.Blue, form.een4a.BackColor)
        Assert.False(form.een3b.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseFourAsksTheTensOrOnesThenTheNextSum()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        Kies(form, form.mn4)
        ' Five digits finish the first sum's answer and the ones row. The tens row fills after
        ' "8217", and one more digit completes the sum and moves to the next.
        Toets(form, "19279")
        Assert.Equal("19", form.somT1d.Text & form.somE1d.Text)
        Assert.Equal("2 + 7 = 9", form.E3d.Text & " + " & form.E4d.Text & " = " & form.somE2d.Text)
        Toets(form, "8217")
        Assert.Equal("82", form.somT3d.Text & form.somE3d.Text)
        Assert.Equal("1 + 7", form.T7d.Text & " + " & form.T8d.Text)
        Toets(form, "8")
        Assert.Equal("11", form.lbTel4.Text)
        Assert.Equal("21 + 7", form.oef1d.Text)
        Assert.Equal("21 + 70", form.oef2d.Text)
        Assert.Equal("21 + 7", form.T1d.Text & form.E1d.Text & " + " & form.E2d.Text)
        Assert.Equal("?", form.somT1d.Text)
        Assert.Equal("", form.E3d.Text & form.T7d.Text & form.somT4d.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseFiveShowsEachSumWhenTheOneAboveIsDone()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        Kies(form, form.mn5)
        ' Each row of exercise 5 stays empty until the row above it is answered: T3d is still
        ' blank after one digit and filled after two.
        Toets(form, "2")
        Assert.Equal("", form.T3d.Text)
        Toets(form, "8")
        Assert.Equal("25 + 3", form.T3d.Text & form.E3d.Text & " + " & form.E4d.Text)
        Assert.Equal("", form.T5d.Text)
        Toets(form, "28")
        Assert.Equal("23 + 50", form.T5d.Text & form.E5d.Text & " + " & form.T6d.Text & form.E6d.Text)
        Toets(form, "73")
        Assert.Equal("50 + 23", form.T7d.Text & form.E7d.Text & " + " & form.T8d.Text & form.E8d.Text)
        Toets(form, "73")
        Assert.Equal("11", form.lbTel5.Text)
        Assert.Equal("32 + 5", form.oef1d.Text)
        Assert.Equal("32 + 5", form.T1d.Text & form.E1d.Text & " + " & form.E2d.Text)
        Assert.Equal("", form.T3d.Text & form.T5d.Text & form.T7d.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseSevenTakesTensThenOnesAndHelpsAfterAMistake()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        Kies(form, form.mn7)
        ' Exercise 7 takes the tens digit first. The wrong ones digit 9 then counts a mistake and
        ' shows a hint that contains "37 + 20".
        Toets(form, "3")
        Assert.Equal("3", form.tien.Text)
        Click(form.Klik9)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3a.Visible)
        Assert.Contains("37 + 20", form.hulp3.Text)
        Click(form.Klik4)
        Tick(form.Timer100)
        Assert.Equal("34", form.Is01.Text)
        Assert.Equal("2", form.lbGoed.Text)
        ' The right ones digit gives 34 and a goed count of 2 (tens and ones), but the counter
        ' only moves to 2 and loads 32 + 20 after the Timer1500 tick.
        Tick(form.Timer1500)
        Assert.Equal("2", form.lbTel7.Text)
        Assert.Equal("32 + 20", form.som1a.Text)
        Assert.Equal("?", form.tien.Text)
        Assert.Equal("", form.een.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        ' A clean run of all 20 sums ends on the happy picture. The stored row must hold goed 20,
        ' fout 0 and "+", together with the names entered when the form was started.
        Sommen(form, Sommen1)
        Assert.Equal("100", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Tim !", form.lbEv2.Text)
        Assert.Contains("nummer 2", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-TE+T  TE+E -- Sommen zoals 56 + 30", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        ' These three wrong picks on lb1 come before the first sum is answered. Each one raises
        ' fout without moving on, so Sommen still answers all 20 sums.
        For i As Integer = 1 To 3
            Click(form.lb1)
            Tick(form.Timer100)
        Next
        Sommen(form, Sommen1)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' Choosing exercise one again restarts it and hides the evaluation panel, so the second
        ' run begins with fresh counts.
        Kies(form, form.mn1)
        Assert.False(form.evaluatiepanel.Visible)
        For i As Integer = 1 To 4
            Click(form.lb1)
            Tick(form.Timer100)
        Next
        Sommen(form, Sommen1)
        ' Four mistakes flip the mark to "-" with the sad picture and a message to redo exercise
        ' 1, while three still gave "+", so the pass limit lies between three and four.
        Assert.True(form.picSip.Visible)
        Assert.Contains("opnieuw  nummer 1", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub EveryOtherExerciseRunsToItsEvaluation()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        Dim menu = {form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7}
        Dim antwoorden = {Cijfers2, Cijfers3, Cijfers4, Cijfers5, "", Cijfers7}
        For i As Integer = 0 To 5
            Kies(form, menu(i))
            ' Index 4 is exercise 6, which is answered by clicking sums and not by keys. Its entry
            ' in antwoorden is therefore empty and its expected goed count is fixed at 20.
            If i = 4 Then Sommen(form, Sommen6) Else Toets(form, antwoorden(i))
            Assert.True(form.evaluatiepanel.Visible)
            Dim row = LastResult("wiskundepunten.sdf")
            ' The proef prefix is the exercise number, so i = 0 expects "2-TE+T  TE+E".
            Assert.StartsWith((i + 2) & "-TE+T  TE+E", CStr(row("proef")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal(CLng(If(i = 4, 20, antwoorden(i).Length)), CLng(row("goed")))
        Next
        Assert.Equal("Je mag stoppen.", form.lbEv3.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        ' btAan switches the correction sound off, so the wrong pick that follows leaves audio.URL
        ' empty. After btUit, the same wrong pick loads fout1.wav.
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
        Assert.EndsWith("fout1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of TE_T__TE_E.TEplusT)()
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        ' The menu item and the webstek label open the same panel, and the same stop button closes
        ' it each time.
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
        ' The steps run in the order given: type the first name, Tab, type the family name, close
        ' the name panel, then press stop.
        Assert.True(EndsOnClick(Of TE_T__TE_E.TEplusT)("C:\Cyrono-cd\wiskunde\22-TE+T--TE+E.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                       Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
