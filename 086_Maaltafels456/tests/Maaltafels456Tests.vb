' Drives the multiplication-tables form in process and checks what each set shows, counts and
' stores. Timer100 is stopped right after opening. Each test then ticks it, and Timer1500 or
' Timer80, by hand after a click or a typed answer, so answers are judged and questions move on
' only when the test says. Named() is the shared start that lands in set 1. EndSet1 and EndSet10
' run a set to its evaluation panel, after which LastResult reads the row stored in
' wiskundepunten.sdf. Only the two stop tests start the built program, and they steer it with
' xdotool words.
Imports Maaltafels_4_5_6
Imports Xunit

Public Class Maaltafels456Tests

    ''' <summary>
    ''' Used only by the two stop tests, which start this program itself instead of an in-process
    ''' form.
    ''' </summary>
    Private Const Program As String = "C:\Cyrono-cd\wiskunde\36-Maaltafels-4-5-6.exe"

    ' The button (Klik0 .. klik10) with the right product at each step of set 1: 9 x 5 = 45 is Klik9, ...
    Private ReadOnly Reeks1 As Integer() = {9, 6, 2, 7, 3, 8, 0, 5, 1, 4, 10, 6, 9, 3, 7, 4, 8, 2, 10, 0}

    ''' <summary>Opens the window and enters a name (set 1 starts); the timers are ticked by hand from here on.</summary>
    Private Function Named() As Maaltafels_4_5_6.maaltafels_4_5_6
        Dim f = Open(Of Maaltafels_4_5_6.maaltafels_4_5_6)()
        ' Stopped first so the timer never fires between steps; the tick after btSluit is the one
        ' that accepts the name and starts set 1.
        f.Timer100.Stop()
        f.tbNaam.Text = "Tim"
        f.tbFam.Text = "Test"
        Click(f.btSluit)
        Tick(f.Timer100)
        Return f
    End Function

    ''' <summary>
    ''' Index n picks the label that holds the wanted product, e.g. Reeks1(0) = 9 gives Klik9; the
    ''' last entry is spelled klik10, and n above 10 throws.
    ''' </summary>
    Private Function Klik(f As Maaltafels_4_5_6.maaltafels_4_5_6, n As Integer) As Label
        Return {f.Klik0, f.Klik1, f.Klik2, f.Klik3, f.Klik4, f.Klik5, f.Klik6, f.Klik7, f.Klik8, f.Klik9, f.klik10}(n)
    End Function

    <Fact>
    Public Sub WindowOpensWithNameEntryAndItsCheck()
        Dim f = Open(Of Maaltafels_4_5_6.maaltafels_4_5_6)()
        f.Timer100.Stop()
        Assert.True(f.naampanel.Visible)
        ' An empty first name and "gek" are both refused: btSluit leaves naampanel up and shows
        ' Raad, which btOK hides again.
        For Each name In {"", "gek"}
            f.tbNaam.Text = name
            f.tbFam.Text = "Test"
            Click(f.btSluit)
            Assert.True(f.naampanel.Visible)
            Assert.True(f.Raad.Visible)
            Click(f.btOK)
            Assert.False(f.Raad.Visible)
        Next
        ' An empty family name is refused too; only with both names filled does the Timer100 tick
        ' close naampanel and start set 1.
        f.tbNaam.Text = "Tim"
        f.tbFam.Text = ""
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbFam.Text = "Test"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("9 x 5", f.lb1.Text)
        Assert.Equal("Tim, ken je de maaltafel van 5 ?   Ook de omkeringen ?", f.raad0.Text)
        Assert.Equal("45", f.Klik9.Text)
        Assert.True(f.Panel1.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Dim f = Named()
        Dim items = {f.mn1, f.mn2, f.mn3, f.mn4, f.mn5, f.mn6, f.mn7, f.mn8, f.mn9, f.mn10}
        Dim counters = {f.lbTel1, f.lbTel2, f.lbTel3, f.lbTel4, f.lbTel5, f.lbTel6, f.lbTel7, f.lbTel8, f.lbTel9, f.lbTel10}
        Dim questions = {"9 x 5", "7 x 5", "6 x 4", "9 x 6", "7 x 6", "4 x 3", "9 x 4", "7 x 4", "3 x 5", "15 = ? x 5"}
        Dim buttons = {"5", "1", "1", "6", "1", "1", "4", "1", "1", "1"}
        For i = 0 To 9
            ' lbOp is set to 5 before each choice so the check at the end of the loop shows that
            ' starting a set resets it to 0.
            f.lbOp.Text = "5"
            Click(items(i))
            Tick(f.Timer100)
            ' Choosing a set puts only its own counter at 1 and all nine others at 0.
            For j = 0 To 9
                Assert.Equal(If(i = j, "1", "0"), counters(j).Text)
            Next
            ' Sets 3 and 6 are typed sets that show their question in oef on Panel2; the others
            ' use lb1 on Panel1 and put answer labels up, checked here through Klik1.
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
        ' A wrong product comes first: raad3 shows and the counter stays at 1, so the step is not
        ' passed.
        Click(f.Klik0)
        Tick(f.Timer100)
        Assert.True(f.raad3.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        ' The right product then counts as 1 right beside the earlier mistake, moves the counter
        ' to 2 and completes the equation in lb1.
        Click(f.Klik9)
        Tick(f.Timer100)
        Assert.Equal("2", f.lbTel1.Text)
        Assert.Equal("9 x 5 = 45", f.lb1.Text)
        Assert.True(f.raad1.Visible)
        Assert.False(f.raad3.Visible)
        Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        ' Only the Timer1500 tick hides raad1 and puts the next question, 6 x 5, in lb2.
        Tick(f.Timer1500)
        Assert.Equal("6 x 5", f.lb2.Text)
        Assert.False(f.raad1.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub AWrongProductWithSoundOnGetsNoRightAnswerSound()
        Dim f = Named()
        Assert.True(f.aan.Visible)
        ' Klik0, Klik2 and Klik3 are all wrong for 9 x 5. foutx shows at the click itself, but the
        ' wrong-answer sound is set only at the Timer100 tick, and the right-answer sound is never
        ' loaded in between.
        For Each n In {0, 2, 3}
            Click(Klik(f, n))
            Assert.True(f.foutx.Visible)
            Assert.False(f.audio.URL.EndsWith("goed4.wav"))
            Tick(f.Timer100)
            Assert.EndsWith("fout4.wav", f.audio.URL)
        Next
        ' Three mistakes leave the step at 1 and lbFout at 3.
        Assert.Equal({"1", "3"}, {f.lbTel1.Text, f.lbFout.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub FormingTheProductTakesTwoDigits()
        Dim f = Named()
        Click(f.mn2)
        Tick(f.Timer100)
        ' In set 2 the product 35 is clicked digit by digit. The right first digit 3 counts as
        ' right and marks the counter 1- while the step waits for a second digit.
        Click(f.Klik3)
        Tick(f.Timer100)
        Assert.Equal("1-", f.lbTel2.Text)
        Assert.True(f.raad1.Visible)
        Assert.Equal("1", f.lbGoed.Text)
        ' A wrong second digit counts a mistake but keeps 1-, so the pupil can still finish the
        ' same product.
        Click(f.Klik4)
        Tick(f.Timer100)
        Assert.Equal("1-", f.lbTel2.Text)
        Assert.Equal("1", f.lbFout.Text)
        ' The 5 completes 35, so lbGoed reaches 2, one for each right digit (3 and 5), beside the
        ' one wrong 4.
        Click(f.Klik5)
        Tick(f.Timer100)
        Assert.Equal("2", f.lbTel2.Text)
        Assert.Equal("35", f.lb1.Text)
        Assert.Equal({"2", "1", "2", "3"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub AWrongDigitOrFactorIsRefused()
        Dim f = Named()
        Click(f.mn5)
        Tick(f.Timer100)
        ' Putting set 5 at step 3 brings the product 36 into play: the first digit 3 is taken and
        ' the 4 is refused, leaving 3- and one mistake.
        f.lbTel5.Text = "3"
        Click(f.Klik3)
        Tick(f.Timer100)
        Click(f.Klik4)
        Tick(f.Timer100)
        Assert.Equal({"3-", "1"}, {f.lbTel5.Text, f.lbFout.Text})
        ' Klik6 completes 36 in lb3 and moves the step to 4.
        Click(f.Klik6)
        Tick(f.Timer100)
        Assert.Equal({"4", "36"}, {f.lbTel5.Text, f.lb3.Text})
        ' With set 5's counter at 0 and set 10's at 28, the click is judged for set 10. There 4 is
        ' a wrong factor, so the step stays 28 and lbFout goes to 2.
        f.lbTel5.Text = "0"
        f.lbTel10.Text = "28"
        Click(f.Klik4)
        Tick(f.Timer100)
        Assert.Equal({"28", "2"}, {f.lbTel10.Text, f.lbFout.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub TypingTheStepsOfOneGroupMore()
        Dim f = Named()
        Click(f.mn3)
        Tick(f.Timer100)
        ' A wrong first factor: the tick colours fac5 LightSkyBlue, empties it, shows the hint
        ' toward 5 x 4 and counts one mistake.
        f.fac5.Text = "7"
        Tick(f.Timer100)
        Assert.Equal(Color.LightSkyBlue, f.fac5.BackColor)
        Assert.Equal("", f.fac5.Text)
        Assert.True(f.hulp.Visible)
        Assert.Equal("Ik denk aan de omkeringen van de maaltafel van 5 !    Dus : 5 x 4", f.hulp.Text)
        Assert.Equal("1", f.lbFout.Text)
        ' The seven boxes of one exercise get filled in order: 6 x 4 is found as 5 x 4 = 20, plus
        ' one more group of 4, giving 24.
        Dim steps = {f.fac5, f.T1, f.T2, f.teken, f.groep, f.T3, f.T4}
        Dim answers = {"5", "20", "20", "+", "4", "24", "24"}
        For i = 0 To 6
            steps(i).Text = answers(i)
            Tick(f.Timer100)
            ' Each right step moves the counter one on, from 2 to 7, but the last box jumps it to
            ' 10. The Timer1500 tick after it makes 11, puts up 6 x 6 and empties T4.
            Assert.Equal(If(i = 6, "10", CStr(i + 2)), f.lbTel3.Text)
            Tick(f.Timer1500)
        Next
        Assert.Equal({"7", "1", "7", "8"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        Assert.Equal("11", f.lbTel3.Text)
        Assert.Equal("6 x 6", f.oef.Text)
        Assert.Equal("", f.T4.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TheFirstSwapExerciseOfStep6KeepsTheCursorInItsBox()
        Dim f = Named()
        ' Timer1500 is not stopped like Timer100, so an hour's interval keeps it from firing on
        ' its own between the hand ticks.
        f.Timer1500.Interval = 3600000
        Click(f.mn6)
        Tick(f.Timer100)
        ' Step 37 with T4 = 32 finishes an exercise; the two ticks move the set to step 41 and the
        ' swap exercise 8 x 4.
        f.lbTel6.Text = "37"
        f.T4.Text = "32"
        Tick(f.Timer100)
        Tick(f.Timer1500)
        Assert.Equal({"41", "8 x 4"}, {f.lbTel6.Text, f.oef.Text})
        ' With the cursor moved away to T1, the next Timer100 tick puts it back in fac3.
        f.T1.Focus()
        Tick(f.Timer100)
        Assert.True(f.fac3.Focused)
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
        ' fac5 holds a wrong 7 and no tick has run yet. Clicking keer2 only starts Timer80, whose
        ' single tick moves the cursor from T1 to fac5 and switches Timer80 off.
        Click(f.keer2)
        Assert.True(f.Timer80.Enabled)
        Tick(f.Timer80)
        Assert.True(f.fac5.Focused)
        Assert.False(f.Timer80.Enabled)
        f.Close()
    End Sub

    ''' <summary>Ends set 1 with its 20 right clicks after the given number of wrong ones.</summary>
    Private Function EndSet1(wrong As Integer) As Maaltafels_4_5_6.maaltafels_4_5_6
        Dim f = Named()
        ' klik10 is never the answer to 9 x 5, so each of these clicks is one mistake at step 1;
        ' with wrong = 0 the loop does not run.
        For i = 1 To wrong
            Click(f.klik10)
            Tick(f.Timer100)
        Next
        ' Reeks1 gives the right label for each of the 20 steps. The panel must stay hidden until
        ' the Timer1500 tick after the 20th step, when the counter reads 21.
        For i = 0 To 19
            Click(Klik(f, Reeks1(i)))
            Tick(f.Timer100)
            Assert.Equal(CStr(i + 2), f.lbTel1.Text)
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
        ' The stored row holds the set title, the counts, + for a pass and both names typed by
        ' Named.
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("1-MAALTAFELS 4-5-6 -- bij 20 producten met factor 5 op de passende productgetallen klikken", row("proef"))
        Assert.Equal({"20", "0", "+", "Test", "Tim"}, {row("goed").ToString(), row("fout").ToString(), row("voldoende"), row("achternaam"), row("voornaam")})
        f.Close()
    End Sub

    <Fact>
    Public Sub TwoMistakesPassAndThreeFailInTheClickingSets()
        ' Two mistakes still pass, with picFier and a +. Three fail, showing picSip, asking for
        ' set 1 again and storing a -.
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
    Private Function EndSet10(wrong As Short) As Maaltafels_4_5_6.maaltafels_4_5_6
        Dim f = Named()
        Click(f.mn10)
        Tick(f.Timer100)
        ' Jumps straight to the last of set 10's 40 exercises with 39 right so far, so the one
        ' right click makes 40.
        f.lbTel10.Text = "40"
        Goed = 39
        Fout = wrong
        Click(f.Klik9)
        Tick(f.Timer100)
        Tick(f.Timer1500)
        Assert.True(f.evaluatiepanel.Visible)
        Return f
    End Function

    <Fact>
    Public Sub OneMistakeIsBlijFourPassAndFiveFailInTheLastSet()
        ' In the last set one mistake still gives picBlij and the message to stop, four pass with
        ' picFier, and five fail with picSip.
        Dim f = EndSet10(1)
        Assert.True(f.picBlij.Visible)
        Assert.Equal("Je mag stoppen.", f.lbEv3.Text)
        f.Close()
        f = EndSet10(4)
        Assert.True(f.picFier.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("10-MAALTAFELS 4-5-6 -- bij 40 producten met factor 4-5-6 de ontbrekende factor aanklikken", row("proef"))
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
        ' Set 3 is forced to its last step with 69 right; one right T3 makes 70 right with no
        ' mistakes, a pass and a pointer to set 4.
        f.lbTel3.Text = "88"
        Goed = 69
        f.T3.Text = "48"
        Tick(f.Timer100)
        Tick(f.Timer1500)
        Assert.True(f.evaluatiepanel.Visible)
        Assert.True(f.picBlij.Visible)
        Assert.Equal("Kies nu in het menu  nummer 4.", f.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("3-MAALTAFELS 4-5-6 -- bij producten met factor 6 de productgetallen vinden via een groepje meer", row("proef"))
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
        ' webpanel opens from the menu and from the webstek label alike, and btCyronoStop closes
        ' it each time.
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.webstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        ' The author panel brings infopanel up with it.
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible)
        Assert.True(f.infopanel.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
        ' btAan switches the sound off and shows uit and btUit; btUit turns the sound back on.
        Click(f.btAan)
        Assert.False(f.aan.Visible)
        Assert.True(f.uit.Visible)
        Assert.True(f.btUit.Visible)
        Click(f.btUit)
        Assert.True(f.aan.Visible)
        Assert.False(f.uit.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub StopButtonEndsTheProgram()
        ' Starts the program itself, types both names with a Tab between them, clicks btSluit and
        ' then btStop, and passes when the program ends.
        Assert.True(EndsOnClick(Of Maaltafels_4_5_6.maaltafels_4_5_6)(Program, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test",
                                                     Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

    ''' <summary>A click at the middle of a menu entry, given as xdotool words.</summary>
    Private Function At(strip As ToolStrip, item As ToolStripItem) As String
        ' Bounds are relative to the strip, so the centre is found there and then turned into
        ' screen coordinates; e.g. X 10 and width 41 give 10 + 20 = 30, since \ drops the half.
        Dim point = strip.PointToScreen(New Point(item.Bounds.X + item.Bounds.Width \ 2, item.Bounds.Y + item.Bounds.Height \ 2))
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

    <Fact>
    Public Sub StopMenuEndsTheProgram()
        ' Same start as the button test, then a click on mn0 and one on mnStop in its drop-down.
        Assert.True(EndsOnClick(Of Maaltafels_4_5_6.maaltafels_4_5_6)(Program, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test",
                                                     Function(f) f.btSluit, Function(f) At(f.MenuStrip1, f.mn0),
                                                     Function(f)
                                                         ' The drop-down is opened only long enough to
                                                         ' measure where mnStop lies, then closed again.
                                                         f.mn0.ShowDropDown()
                                                         Dim stopAt = At(f.mn0.DropDown, f.mnStop)
                                                         f.mn0.HideDropDown()
                                                         Return stopAt
                                                     End Function))
    End Sub

End Class
