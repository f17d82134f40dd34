' Drives the times-table form through xUnit facts. Each fact opens the form, stops the timers it
' must control, and moves it on with explicit Click and Tick calls, so every step runs in a fixed
' order. Named gets past the name check into set 1. EndSet1 and EndSet10 build on it to reach the
' evaluation panel with a chosen number of mistakes, and shorten the run by assigning Goed, Fout
' and the set counters directly. The facts then read labels, panels and the newest row that
' LastResult returns from wiskundepunten.sdf to check counters, questions, scores and pass marks.
' Two facts start the program itself and end it with the stop button or the stop menu entry.
Imports Maaltafels_2_3_9
Imports Xunit

Public Class Maaltafels239Tests

    ''' <summary>
    ''' Passed only to EndsOnClick by the two facts that end the running program.
    ''' </summary>
    Private Const Program As String = "C:\Cyrono-cd\wiskunde\37-Maaltafels-2-3-9.exe"

    ' The button (Klik0 .. klik10) with the right product at each step of set 1: 9 x 2 = 18 is Klik9, ...
    Private ReadOnly Reeks1 As Integer() = {9, 6, 2, 7, 3, 8, 0, 5, 1, 4, 10, 6, 9, 3, 7, 4, 8, 5, 10, 0}

    ''' <summary>Opens the window and enters a name (set 1 starts); the timers are ticked by hand from here on.</summary>
    Private Function Named() As maaltafels_1_2_9
        Dim f = Open(Of maaltafels_1_2_9)()
        ' Stopped before anything else, so Timer100 only moves on through the Tick calls below and
        ' the setup never races a real tick.
        f.Timer100.Stop()
        f.tbNaam.Text = "Tim"
        f.tbFam.Text = "Test"
        ' Both name boxes are filled and the first name is not a refused word, so btSluit accepts
        ' the name. The Tick that follows is what lets the form put up the first question of set
        ' 1.
        Click(f.btSluit)
        Tick(f.Timer100)
        Return f
    End Function

    Private Function Klik(f As maaltafels_1_2_9, n As Integer) As Label
        ' Index 10 returns klik10, which is spelled in lower case on the form. Any n outside 0 to
        ' 10 throws IndexOutOfRangeException.
        Return {f.Klik0, f.Klik1, f.Klik2, f.Klik3, f.Klik4, f.Klik5, f.Klik6, f.Klik7, f.Klik8, f.Klik9, f.klik10}(n)
    End Function

    <Fact>
    Public Sub WindowOpensWithNameEntryAndItsCheck()
        Dim f = Open(Of maaltafels_1_2_9)()
        f.Timer100.Stop()
        Assert.True(f.naampanel.Visible)
        ' An empty first name and a word from the refused list are both turned away: the name
        ' panel stays, Raad appears, and btOK hides Raad again.
        For Each name In {"", "gek"}
            f.tbNaam.Text = name
            f.tbFam.Text = "Test"
            Click(f.btSluit)
            Assert.True(f.naampanel.Visible)
            Assert.True(f.Raad.Visible)
            Click(f.btOK)
            Assert.False(f.Raad.Visible)
        Next
        ' An empty family name is refused even with a valid first name. Only the second btSluit
        ' click, after it is filled, closes the panel.
        f.tbNaam.Text = "Tim"
        f.tbFam.Text = ""
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbFam.Text = "Test"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("9 x 2", f.lb1.Text)
        Assert.Equal("Tim, ken je de maaltafel van 2 ?   Ook de omkeringen ?", f.raad0.Text)
        ' Klik9 holds 18, the product of the first question 9 x 2, which matches the first entry 9
        ' in Reeks1.
        Assert.Equal("18", f.Klik9.Text)
        Assert.True(f.Panel1.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Dim f = Named()
        Dim items = {f.mn1, f.mn2, f.mn3, f.mn4, f.mn5, f.mn6, f.mn7, f.mn8, f.mn9, f.mn10}
        Dim counters = {f.lbTel1, f.lbTel2, f.lbTel3, f.lbTel4, f.lbTel5, f.lbTel6, f.lbTel7, f.lbTel8, f.lbTel9, f.lbTel10}
        Dim questions = {"9 x 2", "7 x 2", "3 x 5", "9 x 3", "7 x 3", "9 x 3", "9 x 9", "8 x 9", "9 x 2", "18 = ? x 2"}
        Dim buttons = {"2", "1", "1", "3", "1", "1", "9", "1", "1", "1"}
        For i = 0 To 9
            ' lbOp is given a nonzero value before each menu click, so the last assertion proves
            ' that starting a set resets it to 0.
            f.lbOp.Text = "5"
            Click(items(i))
            Tick(f.Timer100)
            For j = 0 To 9
                ' Only the chosen set's counter reads 1; every other set counter is reset to 0.
                Assert.Equal(If(i = j, "1", "0"), counters(j).Text)
            Next
            ' Sets 3 and 6 (indexes 2 and 5) are typed in Panel2 with the question in oef. The
            ' other eight are clicked in Panel1 with the question in lb1.
            Dim typed = i = 2 OrElse i = 5
            Assert.Equal(questions(i), If(typed, f.oef, f.lb1).Text)
            Assert.Equal(typed, f.Panel2.Visible)
            Assert.Equal(Not typed, f.Panel1.Visible)
            If Not typed Then Assert.Equal(buttons(i), f.Klik1.Text)
            Assert.Equal("0", f.lbOp.Text)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub ClickingTheProductCountsRightAndWrong()
        Dim f = Named()
        ' Klik0 is wrong for 9 x 2: raad3 shows and the counter stays at 1, so the same question
        ' remains.
        Click(f.Klik0)
        Tick(f.Timer100)
        Assert.True(f.raad3.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        ' Klik9 is right. The counter moves to 2, lb1 shows the full sum, and raad1 replaces
        ' raad3.
        Click(f.Klik9)
        Tick(f.Timer100)
        Assert.Equal("2", f.lbTel1.Text)
        Assert.Equal("9 x 2 = 18", f.lb1.Text)
        Assert.True(f.raad1.Visible)
        Assert.False(f.raad3.Visible)
        ' One right and one wrong click: lbTot follows the right answers, and lbOp counts both, 1
        ' + 1 = 2.
        Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        ' Timer1500 brings the next question, 6 x 2, into lb2 and hides the right-answer sign
        ' again.
        Tick(f.Timer1500)
        Assert.Equal("6 x 2", f.lb2.Text)
        Assert.False(f.raad1.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub FormingTheProductTakesTwoDigits()
        Dim f = Named()
        Click(f.mn2)
        Tick(f.Timer100)
        ' Set 2 starts with 7 x 2 = 14, formed digit by digit. Klik1 is the right first digit, so
        ' the counter shows "1-" while it waits and nothing is counted as right yet.
        Click(f.Klik1)
        Tick(f.Timer100)
        Assert.Equal("1-", f.lbTel2.Text)
        Assert.True(f.raad1.Visible)
        Assert.Equal("0", f.lbGoed.Text)
        ' A wrong second digit counts as a mistake, and the counter keeps waiting for the second
        ' digit.
        Click(f.Klik5)
        Tick(f.Timer100)
        Assert.Equal("1-", f.lbTel2.Text)
        Assert.Equal("1", f.lbFout.Text)
        ' Klik4 completes 14: lb1 shows it, the counter moves to 2, and the single right answer is
        ' added to the totals.
        Click(f.Klik4)
        Tick(f.Timer100)
        Assert.Equal("2", f.lbTel2.Text)
        Assert.Equal("14", f.lb1.Text)
        Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub TypingTheStepsOfOneGroupMore()
        Dim f = Named()
        Click(f.mn3)
        Tick(f.Timer100)
        ' 7 is a wrong first factor for 3 x 5. The box turns LightSkyBlue and is emptied, the hint
        ' shows, and one mistake is counted.
        f.fac5.Text = "7"
        Tick(f.Timer100)
        Assert.Equal(Color.LightSkyBlue, f.fac5.BackColor)
        Assert.Equal("", f.fac5.Text)
        Assert.True(f.hulp.Visible)
        Assert.Equal("Ik denk aan de omkeringen van de maaltafel van 2 !  Dus : 2 x 5", f.hulp.Text)
        Assert.Equal("1", f.lbFout.Text)
        ' 3 x 5 is built as 2 x 5 = 10 and then 10 + 5 = 15, and both sums are entered twice. Each
        ' right step is a separate answer.
        Dim steps = {f.fac5, f.T1, f.T2, f.teken, f.groep, f.T3, f.T4}
        Dim answers = {"2", "10", "10", "+", "5", "15", "15"}
        For i = 0 To 6
            steps(i).Text = answers(i)
            Tick(f.Timer100)
            ' After the first six steps the counter reads 2 to 7. After the seventh step it reads
            ' 10, and the Timer1500 that follows moves it to 11 with the next question.
            Assert.Equal(If(i = 6, "10", CStr(i + 2)), f.lbTel3.Text)
            Tick(f.Timer1500)
        Next
        ' Seven right steps plus the one earlier mistake give goed 7, fout 1, tot 7 and op 8.
        Assert.Equal({"7", "1", "7", "8"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        Assert.Equal("11", f.lbTel3.Text)
        Assert.Equal("3 x 6", f.oef.Text)
        Assert.Equal("", f.T4.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClickingAFieldBringsTheCursorBackToTheMarkedOne()
        Dim f = Named()
        Click(f.mn3)
        Tick(f.Timer100)
        f.fac5.Text = "7"
        f.T1.Focus()
        Assert.True(f.T1.Focused)
        f.Timer80.Interval = 3600000 ' only the test's own tick: a real one after 80 ms would switch it off before it is checked
        ' Clicking keer1 enables Timer80. Its single tick gives focus back to fac5, the box still
        ' waiting for an answer, and switches the timer off again.
        Click(f.keer1)
        Assert.True(f.Timer80.Enabled)
        Tick(f.Timer80)
        Assert.True(f.fac5.Focused)
        Assert.False(f.Timer80.Enabled)
        f.Close()
    End Sub

    ''' <summary>Ends set 1 with its 20 right clicks after the given number of wrong ones.</summary>
    Private Function EndSet1(wrong As Integer) As maaltafels_1_2_9
        Dim f = Named()
        For i = 1 To wrong
            ' klik10 shows 20, which is wrong for 9 x 2, so each click adds a mistake without
            ' moving on to the next question.
            Click(f.klik10)
            Tick(f.Timer100)
        Next
        ' Reeks1 names the right button for all 20 questions. The evaluation must stay hidden
        ' after each answer and appear only after the last Timer1500.
        For Each n In Reeks1
            Click(Klik(f, n))
            Tick(f.Timer100)
            Assert.False(f.evaluatiepanel.Visible)
            Tick(f.Timer1500)
        Next
        Assert.True(f.evaluatiepanel.Visible)
        Return f
    End Function

    <Fact>
    Public Sub EvaluationShowsTheScoreAndStoresIt()
        Dim f = EndSet1(0)
        Assert.True(f.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", f.lbEv1.Text)
        Assert.Equal("Tim !", f.lbEv2.Text)
        Assert.Equal("Kies nu in het menu  nummer 2.", f.lbEv3.Text)
        ' LastResult gives the newest row, so this checks the score that the end of set 1 has just
        ' stored.
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("1-MAALTAFELS 1-2-3-9 -- bij 20 producten met factor 2 op de passende productgetallen klikken", row("proef"))
        Assert.Equal({"20", "0", "+", "Test", "Tim"}, {row("goed").ToString(), row("fout").ToString(), row("voldoende"), row("achternaam"), row("voornaam")})
        f.Close()
    End Sub

    <Fact>
    Public Sub TwoMistakesPassAndThreeFailInTheClickingSets()
        ' In the clicking sets, 2 mistakes still pass (+, picFier). 3 mistakes fail (-, picSip)
        ' and send the pupil back to set 1.
        Dim f = EndSet1(2)
        Assert.True(f.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        f.Close()
        f = EndSet1(3)
        Assert.True(f.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 1.", f.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal({"20", "3", "-"}, {row("goed").ToString(), row("fout").ToString(), row("voldoende")})
        f.Close()
    End Sub

    ''' <summary>Ends set 10 with its last right click after 39 right answers and the given mistakes.</summary>
    Private Function EndSet10(wrong As Short) As maaltafels_1_2_9
        Dim f = Named()
        Click(f.mn10)
        Tick(f.Timer100)
        ' Puts set 10 at its last question: counter 40 and 39 right answers, so one more right
        ' click ends the set with 40.
        f.lbTel10.Text = "40"
        Goed = 39
        Fout = wrong
        ' Klik2 is the right factor for the question shown first in set 10, 18 = ? x 2.
        Click(f.Klik2)
        Tick(f.Timer100)
        Tick(f.Timer1500)
        Assert.True(f.evaluatiepanel.Visible)
        Return f
    End Function

    <Fact>
    Public Sub OneMistakeIsBlijFourPassAndFiveFailInTheLastSet()
        ' Set 10 is more lenient than set 1: 1 mistake still gives picBlij, 4 pass with picFier,
        ' and 5 fail with picSip.
        Dim f = EndSet10(1)
        Assert.True(f.picBlij.Visible)
        Assert.Equal("Je mag stoppen.", f.lbEv3.Text)
        f.Close()
        f = EndSet10(4)
        Assert.True(f.picFier.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("10-MAALTAFELS 1-2-3-9 -- bij 40 producten met factor 2-3-9 de ontbrekende factor aanklikken", row("proef"))
        Assert.Equal({"40", "4", "+"}, {row("goed").ToString(), row("fout").ToString(), row("voldoende")})
        f.Close()
        f = EndSet10(5)
        Assert.True(f.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 10.", f.lbEv3.Text)
        Assert.Equal("-", LastResult("wiskundepunten.sdf")("voldoende"))
        f.Close()
    End Sub

    <Fact>
    Public Sub TypedSetEndsWithItsOwnResult()
        Dim f = Named()
        Click(f.mn3)
        Tick(f.Timer100)
        ' Counter 88 and Goed 69 put set 3 at its last step. The right T3 answer raises goed to 70
        ' with no mistakes and ends the set.
        f.lbTel3.Text = "88"
        Goed = 69
        f.T3.Text = "24"
        Tick(f.Timer100)
        Tick(f.Timer1500)
        Assert.True(f.evaluatiepanel.Visible)
        Assert.True(f.picBlij.Visible)
        Assert.Equal("Kies nu in het menu  nummer 4.", f.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("3-MAALTAFELS 1-2-3-9 -- bij producten met factor 3 de producten vinden via een groepje meer", row("proef"))
        Assert.Equal({"70", "0", "+"}, {row("goed").ToString(), row("fout").ToString(), row("voldoende")})
        f.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsTheMathsReport()
        Dim f = Named()
        Assert.True(StartsOnClick(f.Rapport, "Rapport-w.exe"))
        f.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAuthorAndSoundPanels()
        Dim f = Named()
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.webstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible)
        Assert.True(f.infopanel.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
        Click(f.btAan)
        Assert.False(f.aan.Visible)
        Assert.True(f.uit.Visible)
        Assert.True(f.btUit.Visible)
        Click(f.btUit)
        Assert.True(f.aan.Visible)
        Assert.False(f.uit.Visible)
        ' with the sound on, a wrong button (set 1 asks for Klik9) gives no right-answer sound
        For Each n In {0, 1, 2, 3, 4, 5, 6, 7, 8, 10}
            Click(Klik(f, n))
            Assert.NotEqual("C:\Cyrono-cd\Geluiden\Media\goed4.wav", f.audio.URL)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub StopButtonEndsTheProgram()
        ' Each lambda gives either input words or a control to click. Both names are typed with a
        ' Tab between them, btSluit confirms, and clicking btStop must end the program.
        Assert.True(EndsOnClick(Of maaltafels_1_2_9)(Program, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test",
                                                     Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

    ''' <summary>A click at the middle of a menu entry, given as xdotool words.</summary>
    Private Function At(strip As ToolStrip, item As ToolStripItem) As String
        ' Item bounds are relative to the strip, so the centre is converted with PointToScreen.
        ' Integer division rounds down: X 10 with width 45 gives 10 + 22 = 32.
        Dim point = strip.PointToScreen(New Point(item.Bounds.X + item.Bounds.Width \ 2, item.Bounds.Y + item.Bounds.Height \ 2))
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

    <Fact>
    Public Sub StopMenuEndsTheProgram()
        Assert.True(EndsOnClick(Of maaltafels_1_2_9)(Program, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test",
                                                     Function(f) f.btSluit, Function(f) At(f.MenuStrip1, f.mn0),
                                                     Function(f)
                                                         ' The drop-down is opened only to measure where
                                                         ' mnStop lies and is hidden again before the click
                                                         ' sequence runs.
                                                         f.mn0.ShowDropDown()
                                                         Dim stopAt = At(f.mn0.DropDown, f.mnStop)
                                                         f.mn0.HideDropDown()
                                                         Return stopAt
                                                     End Function))
    End Sub

End Class
