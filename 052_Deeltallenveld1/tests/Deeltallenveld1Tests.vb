' Drives the form in process the way a pupil would, by clicking digit, menu and panel controls.
' The tests tick the form's timers by hand, so each follow-up step happens at a known point. Toets
' presses one digit and runs its timers, and Speel plays a full exercise after a chosen number of
' wrong presses. The exercise tests then check counters, highlighted cells, marks and the last row
' in wiskundepunten.sdf. The two stop tests instead launch the program's executable and drive it
' from outside, with MenuClick turning a menu entry into screen coordinates.
Imports Xunit

Public Class Deeltallenveld1Tests

    ' The right digits of every step of exercise 1 (40 : 10 = 4 gives 4 and 0, ...) and of exercise 4
    ' (18 : 6 = 3 gives 1, 8, then 6 x 3, then 18 : 3 = 6 gives 1, 8, then 3 x 6, ...).
    Private Const Reeks1 As String = "4040707010105050808030301001020209090606020205050353515154545303010102535554040"
    Private Const Reeks4 As String = "1863183648684886246424465469549630653056122612624267427648684886244624643666661"

    ''' <summary>
    ''' The digit button is found by name inside the Klik container. Timer100 runs the follow-up of
    ''' every press. Timer4000 is ticked only when it is enabled; after a completed answer it is
    ''' what moves on to the next question, as the wrong-digit test shows.
    ''' </summary>
    Private Sub Toets(form As Deeltallenveld_1.deeltallenveld_1, cijfer As Char)
        Click(form.Klik.Controls("Klik" & cijfer))
        Tick(form.Timer100)
        If form.Timer4000.Enabled Then Tick(form.Timer4000)
    End Sub

    ' Plays a whole exercise with this many wrong digits (9 at the first step) first.
    Private Sub Speel(form As Deeltallenveld_1.deeltallenveld_1, reeks As String, fouten As Integer)
        ' 9 is wrong at the first step of both sequences, which begin with 4 and 1. So each press
        ' adds one mistake and leaves the step where it is.
        For i As Integer = 1 To fouten
            Toets(form, "9"c)
        Next
        For Each cijfer In reeks
            Toets(form, cijfer)
        Next
        ' The tests that call Speel check the evaluation panel and the result row straight after
        ' it, so they depend on this tick after the last digit.
        Tick(form.Timer1200)
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        ' Open leaves the name panel up, unlike Begin. A first name alone is refused with the Raad
        ' message, which OK closes. Only with the family name filled in does btSluit, followed by
        ' a Timer100 tick, close the panel and start exercise 1 on step 1.
        Dim form = Open(Of Deeltallenveld_1.deeltallenveld_1)()
        form.tbNaam.Text = "Tim"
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
        Assert.Equal(Color.Aqua, form.lb40.BackColor)
        Assert.True(form.vraagteken.Visible)
        Assert.Contains("Tim", form.raad0.Text)
        Assert.Equal("0", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of Deeltallenveld_1.deeltallenveld_1)()
        ' The three arrays run in parallel by exercise. Worked example for i = 3: mn4 sets lbTel4
        ' to 1 and the other counters to 0, and lb26 turns aqua while lb27 stays LemonChiffon.
        ' Panel1b2 then shows ? with deler1 as : 6 and quot1 as 3. For i = 6, Mod 7 wraps the
        ' second check round to lb40.
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7}
        ' the first cell: 40 = 4 x 10, 6 = 3 x 2, 5 = 5 x 1, then 18 = 3 x 6, 21 = 3 x 7, 24 = 3 x 8, 27 = 3 x 9
        Dim eerste = {form.lb40, form.lb22, form.lb41, form.lb26, form.lb27, form.lb28, form.lb29}
        For i As Integer = 0 To 6
            Click(menu(i))
            Tick(form.Timer100)
            For j As Integer = 0 To 6
                Assert.Equal(If(i = j, "1", "0"), teller(j).Text)
            Next
            Assert.Equal(Color.Aqua, eerste(i).BackColor)
            Assert.Equal(Color.LemonChiffon, eerste((i + 1) Mod 7).BackColor)
            If i < 3 Then
                Assert.True(form.Panel1a1.Visible)
                Assert.False(form.Panel1b2.Visible)
                Assert.True(form.vraagteken.Visible)
            Else
                Assert.False(form.Panel1a1.Visible)
                Assert.True(form.Panel1b2.Visible)
                Assert.Equal("?", eerste(i).Text)
                Assert.Equal(": " & (i + 3), form.deler1.Text)
                Assert.Equal("3", form.quot1.Text)
            End If
            ' the title is the menu's own, "De deeltafels van 5 en 10 plus de omkeringen", ...
            Assert.Equal(menu(i).Text.Split(":"c)(0).Substring(5).Replace("  ", " ").Trim(), form.titel.Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongDigitCountsAMistakeRightDigitsFormTheDividend()
        Dim form = Begin(Of Deeltallenveld_1.deeltallenveld_1)()
        ' At step 1, lbTel1 is 1 and every other counter is 0. Klik7 has no branch for any of
        ' these values, so the press falls through to the crosses.
        Click(form.Klik7)
        Tick(form.Timer100)
        Assert.True(form.fout1.Visible)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel1.Text)
        Click(form.Klik4)
        Tick(form.Timer100)
        Assert.Equal("4", form.Som1.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Assert.False(form.fout1.Visible)
        Click(form.Klik0)
        Tick(form.Timer100)
        Assert.Equal("40", form.lb40.Text)
        Assert.True(form.raad2.Visible)
        Assert.True(form.raadx.Visible)
        Assert.True(form.KlikX.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        ' four seconds later the next dividend, 40 = 10 x 4, gets the question mark
        Assert.True(form.Timer4000.Enabled)
        Tick(form.Timer4000)
        Tick(form.Timer100)
        Assert.Equal("4", form.lbTel1.Text)
        Assert.Equal(Color.Aqua, form.lb94.BackColor)
        Assert.False(form.KlikX.Visible)
        Assert.False(form.raad2.Visible)
        Assert.True(form.raad0.Visible)
        Assert.Equal("", form.Som1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub TwentyStartsWithTwoNotThree()
        Dim form = Begin(Of Deeltallenveld_1.deeltallenveld_1)()
        ' The first 29 digits of Reeks1 bring lbTel1 to step 43 with lb20 highlighted. There, 3 is
        ' refused and 2 is accepted as the first digit.
        For Each cijfer In Reeks1.Substring(0, 29)
            Toets(form, cijfer)
        Next
        Assert.Equal("43", form.lbTel1.Text)
        Assert.Equal(Color.Aqua, form.lb20.BackColor)
        Click(form.Klik3)
        Tick(form.Timer100)
        Assert.Equal("43", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Click(form.Klik2)
        Tick(form.Timer100)
        Assert.Equal("44", form.lbTel1.Text)
        Assert.Equal("2", form.Som1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseFourShowsTheProductAndTheReverseDivision()
        Dim form = Begin(Of Deeltallenveld_1.deeltallenveld_1)()
        Click(form.mn4)
        Tick(form.Timer100)
        ' The 8 of 18 arrives at step 2 and goes through the Klik8 branch that writes 18 into
        ' lb26. In 6318 the closing 8 comes at step 6 and writes lb53.
        For Each cijfer In "18"
            Toets(form, cijfer)
        Next
        Assert.Equal("18", form.lb26.Text)
        Assert.True(form.Panel1b1.Visible)
        Assert.Equal("18", form.prod1.Text)
        For Each cijfer In "6318"
            Toets(form, cijfer)
        Next
        Assert.Equal(": 3", form.deler2.Text)
        Assert.Equal("18", form.lb53.Text)
        Assert.True(form.Panel1b4.Visible)
        ' 6 before 3 in 18 = 3 x 6 only gives a hint, no mistake
        Click(form.Klik6)
        Tick(form.Timer100)
        Assert.True(form.raad4.Visible)
        Assert.Equal("7", form.lbTel4.Text)
        Assert.Equal("0", form.lbFout.Text)
        For Each cijfer In "36"
            Toets(form, cijfer)
        Next
        ' the next division, 48 : 6 = 8
        Assert.False(form.raad4.Visible)
        Assert.Equal("11", form.lbTel4.Text)
        Assert.Equal("?", form.lb76.Text)
        Assert.Equal("8", form.quot1.Text)
        Assert.False(form.Panel1b1.Visible)
        Assert.Equal("4", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseFourWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Deeltallenveld_1.deeltallenveld_1)()
        Click(form.mn4)
        Tick(form.Timer100)
        ' Reeks4 with no wrong presses carries lbTel4 to 101 and records 40 right answers and 0
        ' mistakes with a pass.
        Speel(form, Reeks4, 0)
        Assert.Equal("101", form.lbTel4.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Kies nu in het menu  nummer 5.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("4-DEELTALLENVELD-1", CStr(row("proef")))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of Deeltallenveld_1.deeltallenveld_1)()
        ' Three wrong presses still record a pass (+), and four record a fail (-). The second run
        ' still records all 40 right answers, so the mistakes alone decide the result. The mn1
        ' click in between hides the evaluation so the exercise can be played again.
        Speel(form, Reeks1, 3)
        Assert.Equal("120", form.lbTel1.Text)
        Assert.True(form.picFier.Visible)
        Assert.Equal("Kies nu in het menu  nummer 2.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-DEELTALLENVELD-1", CStr(row("proef")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal(3L, CLng(row("fout")))
        Click(form.mn1)
        Tick(form.Timer100)
        Assert.False(form.evaluatiepanel.Visible)
        Speel(form, Reeks1, 4)
        Assert.True(form.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 1.", form.lbEv3.Text)
        row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundOffKeepsTheAnswersSilent()
        Dim form = Begin(Of Deeltallenveld_1.deeltallenveld_1)()
        ' btAan hides aan, which the answer handlers check before setting the URL. So with sound
        ' off even a right digit leaves the URL empty, and btUit shows aan again.
        Click(form.btAan)
        Assert.False(form.aan.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.Klik4)
        Assert.True(String.IsNullOrEmpty(form.audio.URL))
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        ' 40 waits for its 0: every other digit is wrong and plays no sound
        For Each cijfer In "123456789"
            Click(form.Klik.Controls("Klik" & cijfer))
        Next
        Assert.True(String.IsNullOrEmpty(form.audio.URL))
        Click(form.Klik0)
        Assert.EndsWith("goed2.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of Deeltallenveld_1.deeltallenveld_1)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Deeltallenveld_1.deeltallenveld_1)()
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
    Public Sub StopButtonEndsTheProgram()
        ' Each step is either a control to click or an xdotool command string. The first name is
        ' typed, Tab moves to the next field, and btSluit closes the name panel before btStop is
        ' clicked.
        Assert.True(EndsOnClick(Of Deeltallenveld_1.deeltallenveld_1)("C:\Cyrono-cd\wiskunde\47-Deeltallenveld-1.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) f.btStop))
    End Sub

    <Fact>
    Public Sub StopInTheMenuEndsTheProgram()
        Assert.True(EndsOnClick(Of Deeltallenveld_1.deeltallenveld_1)("C:\Cyrono-cd\wiskunde\47-Deeltallenveld-1.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) MenuClick(f.MenuStrip1, f.mn0),
            Function(f) MenuClick(f.mn0.DropDown, f.mnStop)))
    End Sub

    ''' <summary>xdotool's words for a click on a menu entry, where it stands on the in-process form.</summary>
    Private Function MenuClick(strip As ToolStrip, item As ToolStripItem) As String
        ' The drop-down has to be open for the item to have real bounds, so it is opened for the
        ' measurement and then closed again, leaving the opening to the clicks themselves. An item
        ' placed straight on the strip has no OwnerItem, so nothing opens for it. Worked example:
        ' bounds at X 10, Y 2 with height 21 give the point (30, 12), since 21 \ 2 is 10.
        ' PointToScreen then turns that point into screen coordinates.
        Dim menu = TryCast(item.OwnerItem, ToolStripMenuItem)
        If menu IsNot Nothing Then menu.ShowDropDown()
        Dim point = strip.PointToScreen(New Point(item.Bounds.X + 20, item.Bounds.Y + item.Height \ 2))
        If menu IsNot Nothing Then menu.HideDropDown()
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

End Class
