' Drives the deeltafels_3 form from xUnit facts by clicking its controls and ticking its timers by
' hand, then checks label texts, which panels and pictures are visible, and the last row written
' to wiskundepunten.sdf. Antwoord replays one answer in the order the form needs: a click, then
' Timer100, then Timer2400. Speel1 and Speel8 build whole runs from it. Getallen2 and Getallen8
' hold the right number per step and serve as indexes into Knoppen, while Reeks1 lists the right
' label per step of exercise 1. Facts that finish an exercise then read that run's result row.
Imports Deeltafels_3_4_6
Imports Xunit

Public Class Deeltafels346Tests

    ' The right number of each step of exercise 2 (6 : 2 = 3, 15 : 3 = 5, ...) and exercise 8 (12 : ? = 3 gives 4, ...).
    Private ReadOnly Getallen2 As Integer() = {3, 5, 3, 1, 3, 6, 2, 9, 3, 3, 3, 10, 3, 0, 4, 3, 3, 7, 8, 3}
    ''' <summary>
    ''' Entry i answers step i + 1, forty steps in all, and is used as an index into Knoppen; entry
    ''' 0 gives Klik4 and entry 39 gives Klik5 for the last step.
    ''' </summary>
    Private ReadOnly Getallen8 As Integer() = {4, 5, 8, 9, 7, 3, 4, 6, 3, 2, 3, 4, 6, 7, 8, 6, 4, 7, 6, 3,
                                               2, 3, 6, 9, 3, 6, 9, 8, 4, 5, 4, 6, 3, 2, 6, 4, 3, 6, 4, 5}

    ' The multiplication that goes with each step of exercise 1: 6 : 2 with 2 x 3, 15 : 3 with 3 x 5, ...
    Private Function Reeks1(form As deeltafels_3) As Label()
        ' Entry i is the label to click at step i + 1, so Speel1 and the exercise-one facts answer
        ' in exactly this order; a label out of place would count as a mistake and leave the step
        ' where it is.
        Return {form.lb2b, form.lb15b, form.lb7b, form.lb12b, form.lb8b, form.lb16b, form.lb13b, form.lb19b, form.lb6b, form.lb1b,
                form.lb9b, form.lb20b, form.lb3b, form.lb11b, form.lb14b, form.lb5b, form.lb10b, form.lb17b, form.lb18b, form.lb4b}
    End Function

    Private Function Knoppen(form As deeltafels_3) As Label()
        ' Position n holds the button for number n, from Klik0 to klik10, so all eleven entries
        ' are needed in this order for the answer 10 in Getallen2 to reach klik10.
        Return {form.Klik0, form.Klik1, form.Klik2, form.Klik3, form.Klik4, form.Klik5, form.Klik6, form.Klik7, form.Klik8, form.Klik9, form.klik10}
    End Function

    ' One answer as the program takes it: the click, the 10 ms timer, then the 2.4 s timer that sets the next step.
    Private Sub Antwoord(form As deeltafels_3, keuze As Control)
        Click(keuze)
        ' Timer100 is ticked before Timer2400, the order in which the timers would fire; the
        ' exercise-one facts see the counter and scores updated after Timer100 and the next
        ' division only after Timer2400.
        Tick(form.Timer100)
        Tick(form.Timer2400)
    End Sub

    ' Plays exercise 1 to its end with this many wrong clicks (lb1b at step 1) first.
    Private Sub Speel1(form As deeltafels_3, fouten As Integer)
        ' With fouten = 0 the loop body is skipped and the run is clean; lb1b is wrong at step 1,
        ' where 6 : 2 goes with lb2b, so each pass only adds a mistake.
        For i As Integer = 1 To fouten
            Antwoord(form, form.lb1b)
        Next
        For Each keuze In Reeks1(form)
            Antwoord(form, keuze)
        Next
    End Sub

    ' Plays exercise 8 to its end with this many wrong clicks (0 at step 1) first.
    Private Sub Speel8(form As deeltafels_3, fouten As Integer)
        ' Speel8 opens exercise 8 itself through mn8 and a Timer100 tick, so it can follow a
        ' finished exercise directly, whereas Speel1 relies on exercise 1 already being open.
        Click(form.mn8)
        Tick(form.Timer100)
        For i As Integer = 1 To fouten
            Antwoord(form, form.Klik0)
        Next
        For Each n In Getallen8
            Antwoord(form, Knoppen(form)(n))
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRudeNameThenStartsExerciseOne()
        ' Open leaves the name panel up, so this fact types and confirms the name itself before
        ' any exercise starts.
        Dim form = Open(Of deeltafels_3)()
        form.tbNaam.Text = "Tim"
        ' With only a first name, btSluit keeps the name panel up and shows Raad; btOK hides Raad,
        ' but the panel stays for another try.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbNaam.Text = "gek"
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Click(form.btOK)
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("6 : 2", form.lb1a.Text)
        Assert.Equal("2 x 3", form.lb2b.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of deeltafels_3)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8}
        Dim eerste = {"6 : 2", "6 : 2", "12 : 3", "12 : 3", "12 : 2", "12 : 2", "12 : 4", "12 : ?  =  3"}
        For i As Integer = 0 To 7
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            ' 1, 3 and 5 link the division to a multiplication, the others ask for the number
            If i < 6 AndAlso i Mod 2 = 0 Then
                Assert.True(form.Panel1.Visible)
                Assert.False(form.Panel2.Visible)
                Assert.Equal(eerste(i), form.lb1a.Text)
            Else
                Assert.True(form.Panel2.Visible)
                Assert.False(form.Panel1.Visible)
                Assert.Equal(eerste(i), form.lb1.Text)
            End If
        Next
        ' By the time exercise 8 is open, the counter of exercise 1 has been set back to "0",
        ' while lb4b keeps its text.
        Assert.Equal("0", form.lbTel1.Text)
        Assert.Equal("4 x 6", form.lb4b.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongMultiplicationCountsAMistakeRightOneShowsTheSumAndTheNextDivision()
        Dim form = Begin(Of deeltafels_3)()
        ' The wrong click goes through both timers, yet lbTel1 stays "1": the mistake is counted
        ' but the step does not move.
        Antwoord(form, form.lb1b)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.vb.Visible)
        Click(form.lb2b)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Assert.True(form.lb1a1.Visible)
        Assert.Contains("=  3", form.lb1a1.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer2400)
        Assert.False(form.raad1.Visible)
        Assert.Equal("15 : 3", form.lb2a.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of deeltafels_3)()
        Dim reeks = Reeks1(form)
        For i As Integer = 0 To 19
            Antwoord(form, reeks(i))
            If i = 9 Then
                ' the second round of ten divisions in the same boxes
                Assert.Equal("27 : 9", form.lb1a.Text)
                Assert.False(form.lb1a1.Visible)
                Assert.Equal("", form.lb2a.Text)
            End If
        Next
        Assert.True(form.evaluatiepanel.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Contains("nummer 2", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-DEELTAFELS 3-4-6", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub NumberExerciseTakesOnlyTheQuotientAndShowsTheGridOnAMistake()
        Dim form = Begin(Of deeltafels_3)()
        Click(form.mn2)
        Tick(form.Timer100)
        For i As Integer = 0 To 19
            If i = 13 Then
                ' 0 : 3 is 0, not 3
                Assert.Equal("0 : 3", form.lb14.Text.Trim())
                ' One wrong try at step 14: lbTel2 stays "14" while hulp opens and lbFout counts
                ' it. The loop then clicks Knoppen(0) for the same step, so the row stores 20
                ' right and 1 wrong.
                Antwoord(form, form.Klik3)
                Assert.Equal("14", form.lbTel2.Text)
                Assert.True(form.hulp.Visible)
                Assert.Equal("1", form.lbFout.Text)
            End If
            Antwoord(form, Knoppen(form)(Getallen2(i)))
            If i = 0 Then
                Assert.Contains("6 = 2 x 3", form.lb1.Text)
                Assert.Equal("15 : 3", form.lb2.Text)
            End If
        Next
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("2-DEELTAFELS 3-4-6", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(1L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesOfTwentyAndFourOfFortyStillPassOneMoreDoesNot()
        Dim form = Begin(Of deeltafels_3)()
        ' Three wrong clicks before 20 right answers still give "+" and picFier, while four give
        ' "-" and picSip. Over the forty steps of exercise 8, four wrong still pass and five do
        ' not.
        Speel1(form, 3)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' Speel1 does not open exercise 1, so mn1 and a Timer100 tick restart it after the first
        ' run has ended.
        Click(form.mn1)
        Tick(form.Timer100)
        Speel1(form, 4)
        Assert.True(form.picSip.Visible)
        Assert.Contains("opnieuw  nummer 1", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        Speel8(form, 4)
        Assert.True(form.picFier.Visible)
        row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("8-DEELTAFELS 3-4-6", CStr(row("proef")))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal("+", row("voldoende"))
        Speel8(form, 5)
        Assert.True(form.picSip.Visible)
        Assert.False(form.picFier.Visible)
        row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of deeltafels_3)()
        ' Clicking btAan shows uit and btUit and hides aan; only after btUit brings back aan and
        ' btAan do wrong and right answers load fout1.wav and goed1.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Assert.False(form.aan.Visible)
        Antwoord(form, form.lb1b)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Assert.True(form.btAan.Visible)
        Antwoord(form, form.lb1b)
        Assert.EndsWith("fout1.wav", form.audio.URL)
        Antwoord(form, form.lb2b)
        Assert.EndsWith("goed1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of deeltafels_3)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of deeltafels_3)()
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
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of deeltafels_3)("C:\Cyrono-cd\wiskunde\45-Deeltafels-3-4-6.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                  Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
