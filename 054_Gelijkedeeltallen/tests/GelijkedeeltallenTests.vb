' Drives the gelijke_deeltallen form through simulated clicks, typed text and manual timer ticks,
' then checks the labels, panels, colours and saved result rows that follow. Antwoord is the basic
' step for exercise 1: it clicks one number-pad button and then ticks Timer100 and Timer3000 in
' that order, so the answer is judged and the next sum is shown before the next click. Speel
' builds on it to play a whole exercise, and every end-of-exercise check depends on Reeks1 holding
' exactly the right buttons in order.
Imports Gelijke_deeltallen
Imports Xunit

Public Class GelijkedeeltallenTests

    ' The right button (Klik0..klik12) of each of the 48 steps of exercise 1: 6 : 1 -> 6, 6 : 6 -> 1, ...
    Private ReadOnly Reeks1 As Integer() = {6, 1, 2, 3, 6, 2, 4, 3, 6, 4, 8, 3, 4, 1, 2, 8, 2, 4, 8, 1, 2, 4, 9, 2,
                                            6, 3, 10, 3, 6, 5, 9, 1, 3, 4, 9, 6, 10, 1, 2, 5, 10, 2, 4, 5, 10, 4, 8, 5}

    ''' <summary>
    ''' The button is looked up by name inside the Klik container. Timer100 judges the click and
    ''' Timer3000 shows the next sum; the number-pad test shows lb2 only changes after the Timer3000
    ''' tick.
    ''' </summary>
    Private Sub Antwoord(form As Gelijke_deeltallen.gelijke_deeltallen, knop As Integer)
        Click(form.Klik.Controls("Klik" & knop))
        Tick(form.Timer100)
        Tick(form.Timer3000)
    End Sub

    ' Plays exercise 1 to its end with this many wrong clicks (Klik0 at step 1) first.
    Private Sub Speel(form As Gelijke_deeltallen.gelijke_deeltallen, fouten As Integer)
        ' Wrong clicks all land on step 1. A wrong click leaves the counter unchanged, as Klik3
        ' does in the number-pad test, so the 48 right answers still follow in order.
        For i As Integer = 1 To fouten
            Antwoord(form, 0)
        Next
        For Each n In Reeks1
            Antwoord(form, n)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of Gelijke_deeltallen.gelijke_deeltallen)()
        form.tbNaam.Text = "Tim"
        ' Only a first name is filled in, so btSluit shows the Raad warning and keeps naampanel
        ' open. btOK dismisses the warning before the family name is typed.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        ' The exercise starts on the Timer100 tick, not on the click, so the panel and counter
        ' checks must come after it.
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("6 : 1", form.lb1.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of Gelijke_deeltallen.gelijke_deeltallen)()
        ' The three arrays are parallel: index i pairs a menu item with its counter label and
        ' panel. The first three menu items share Panel1.
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8, form.mn9}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8, form.lbTel9}
        Dim paneel = {form.Panel1, form.Panel1, form.Panel1, form.Panel1a, form.Panel2, form.Panel2, form.Panel3a, form.Panel3b, form.Panel3c}
        For i As Integer = 0 To 8
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            Assert.True(paneel(i).Visible)
            ' Only the first four exercises show the Klik number pad.
            Assert.Equal(i < 4, form.Klik.Visible)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ClickingTheNumberPadCountsWrongAndRightAnswers()
        Dim form = Begin(Of Gelijke_deeltallen.gelijke_deeltallen)()
        ' Klik3 is wrong for 6 : 1: lbFout rises, the counter stays at 1 and raad3 shows.
        Antwoord(form, 3)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        ' Klik6 is clicked directly, not through Antwoord, so the state between Timer100 and
        ' Timer3000 can be checked. The solved sum and its multiplication are written to lb1,
        ' raad3 is hidden and raad1 shown.
        Click(form.Klik6)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("    6 : 1 = 6     6 = 1 x 6", form.lb1.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer3000)
        Assert.Equal("6 : 6", form.lb2.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseFivePairsTheDivisionWithItsMultiplication()
        Dim form = Begin(Of Gelijke_deeltallen.gelijke_deeltallen)()
        Click(form.mn5)
        Tick(form.Timer100)
        Assert.Equal("1 x 6", form.lb5b.Text)
        ' lb5b holds the matching multiplication, so clicking lb1b counts a mistake and shows vb.
        ' Clicking lb5b then empties it and writes the full pair into lb1a2.
        Click(form.lb1b)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.vb.Visible)
        Click(form.lb5b)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel5.Text)
        Assert.Equal("", form.lb5b.Text)
        Assert.Equal("  6  =  1  x  6", form.lb1a2.Text)
        Assert.Equal("1", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseSevenJudgesTypedAnswersAndAClickLeadsBackToTheBox()
        Dim form = Begin(Of Gelijke_deeltallen.gelijke_deeltallen)()
        Click(form.mn7)
        Tick(form.Timer100)
        ' Typed answers are judged on a Timer100 tick. The step only moves on after the Timer1000
        ' tick.
        form.quot1a.Text = "10"
        Tick(form.Timer100)
        Assert.Equal("1", form.lbGoed.Text)
        Tick(form.Timer1000)
        Assert.Equal("2", form.lbTel7.Text)
        ' 7 is wrong here, so the box is emptied and turned SkyBlue.
        form.fac1a1.Text = "7"
        Tick(form.Timer100)
        Assert.Equal("", form.fac1a1.Text)
        Assert.Equal(Color.SkyBlue, form.fac1a1.BackColor)
        Assert.Equal("1", form.lbFout.Text)
        ' a click in another box brings the cursor back to the box to answer
        form.Timer80.Interval = 3600000 ' only the test's own tick: a real one after 80 ms would switch it off before it is checked
        ' A click in any box only enables Timer80. It is the Timer80 tick that moves focus back to
        ' fac1a1, the box still waiting for an answer.
        Click(form.quot2a)
        Assert.True(form.Timer80.Enabled)
        Tick(form.Timer80)
        Assert.Same(form.fac1a1, form.ActiveControl)
        form.fac1a1.Text = "1"
        Tick(form.Timer100)
        Tick(form.Timer1000)
        Assert.Equal("3", form.lbTel7.Text)
        Assert.Equal("2", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Gelijke_deeltallen.gelijke_deeltallen)()
        Speel(form, 0)
        ' On a clean run, 48 right answers take lbTel1 from 1 to 61.
        Assert.Equal("61", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Kies nu in het menu  nummer 2.", form.lbEv3.Text)
        ' The result row is read back from wiskundepunten.sdf. goed equals the 48 steps of Reeks1,
        ' and the name fields hold the first and last name entered at start.
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-GELIJKE DEELTALLEN", CStr(row("proef")))
        Assert.Equal(48L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesStillPassFiveDoNot()
        Dim form = Begin(Of Gelijke_deeltallen.gelijke_deeltallen)()
        ' Four wrong clicks still give a pass (+) and picFier. Five give a fail (-) and picSip, so
        ' the pass limit lies between four and five mistakes.
        Speel(form, 4)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' Exercise 1 is restarted from the menu, so the second run begins again at step 1.
        Click(form.mn1)
        Tick(form.Timer100)
        Speel(form, 5)
        Assert.True(form.picSip.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Gelijke_deeltallen.gelijke_deeltallen)()
        ' After btAan, a wrong answer leaves audio.URL empty. After btUit, a wrong answer loads
        ' fout2.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Antwoord(form, 0)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Antwoord(form, 0)
        Assert.EndsWith("fout2.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of Gelijke_deeltallen.gelijke_deeltallen)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Gelijke_deeltallen.gelijke_deeltallen)()
        ' The webstek link and the mnWebstek menu item both open webpanel, and btCyronoStop closes
        ' it each time.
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
    ''' Name entry is replayed as typed text with a Tab key between the two fields, because the name
    ''' panel must be closed before btStop can be clicked.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Gelijke_deeltallen.gelijke_deeltallen)("C:\Cyrono-cd\wiskunde\50-Gelijke-deeltallen.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                     Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
