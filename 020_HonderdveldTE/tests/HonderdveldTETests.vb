' Drives the honderdveldTE form through its exercises with simulated clicks and timer ticks, then
' checks the labels, panels, pictures, sound and stored result that each step leaves. The tests
' tick the form's timers themselves instead of waiting, and each assertion comes after the ticks
' that follow a click. Speel2 plays exercise 2 to its end and is shared by the two scoring tests,
' which then check the row LastResult returns from wiskundepunten.sdf. Each test opens its own
' form and closes it at the end, so no test depends on another's state.
Imports Xunit

Public Class HonderdveldTETests

    ' Plays exercise 2 to its end with this many wrong clicks (lb1) first; the right square is the number in Som1 Som2.
    Private Sub Speel2(form As Honderdveld_TE.honderdveldTE, fouten As Integer)
        ' Choosing exercise 2 from the menu and ticking Timer100 puts the first sum into Som1 and
        ' Som2 before any answer is clicked.
        Click(form.mn2)
        Tick(form.Timer100)
        For i As Integer = 1 To fouten
            ' Each wrong click is expected to add one mistake: with fouten = 4, the stored row
            ' reads fout 4 in ThreeMistakesStillPassFourDoNot.
            Click(form.lb1)
            Tick(form.Timer100)
        Next
        ' Forty right answers finish the exercise: lbTel2 starts at 1 and ends at 41, and the
        ' stored row counts goed 40.
        For i As Integer = 1 To 40
            ' The right square is named lb followed by the two digits, so Som1 5 and Som2 2 select
            ' the control lb52 in Panel2a.
            Click(form.Panel2a.Controls("lb" & form.Som1.Text & form.Som2.Text))
            Tick(form.Timer100)
            ' Speel2 clicks no next-question button, so ticking Timer2000 has to bring up the next
            ' sum, as it does for exercise 5 in ExerciseFiveCountsOnByClickingTheSquares.
            Tick(form.Timer2000)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        ' Open is used here so that the name panel still has to be filled in; the other tests
        ' start from Begin.
        Dim form = Open(Of Honderdveld_TE.honderdveldTE)()
        Tick(form.Timer100)
        Assert.Equal(New Point(0, 0), form.naampanel.Location)
        form.tbNaam.Text = "Tim"
        ' With only a first name typed, btSluit is expected to show the Raad warning and keep the
        ' panel open, and btOK then hides the warning.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        ' Once both names are given, btSluit and a tick close the panel and start exercise 1 at
        ' question 1 with Som1 = 2, and the prompt carries the first name.
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("2", form.Som1.Text)
        Assert.True(form.vraagteken.Visible)
        Assert.False(form.KlikX.Visible)
        Assert.True(form.KlikY.Visible)
        Assert.Equal("Tim, klik op het juiste cijfer van de eenheden.", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of Honderdveld_TE.honderdveldTE)()
        ' The three arrays line up by index: menu(i) starts the exercise whose counter is
        ' teller(i) and whose first square holds eerste(i), and an empty entry means that no first
        ' square is checked.
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5}
        Dim eerste = {"", "", "35", "21", "32"}
        For i As Integer = 0 To 4
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            Assert.Equal("0", form.lbGoed.Text)
            ' exercises 2 and 5 are answered on the squares, 1, 3 and 4 with the digit columns
            Assert.Equal(i = 1 Or i = 4, form.Panel2a.Visible)
            ' Exercises 3 and 4 are expected to start on the tens step, with KlikX shown and KlikY
            ' hidden, while exercise 1 starts on the units.
            Assert.Equal(i = 2 Or i = 3, form.KlikX.Visible And Not form.KlikY.Visible)
            If i = 4 Then
                ' Exercise 5 shows its start number in lb32, while exercises 3 and 4 show theirs
                ' in Panel1a, so eerste = 35 checks the control lb135.
                Assert.Equal("32", form.lb32.Text)
            ElseIf i > 1 Then
                Assert.Equal(eerste(i), form.Panel1a.Controls("lb1" & eerste(i)).Text)
            End If
        Next
        ' Starting exercise 2 again must clear the square that exercise 5 had filled, and exercise
        ' 2's first sum is 52.
        Click(form.mn2)
        Tick(form.Timer100)
        Assert.Equal("52", form.Som1.Text & form.Som2.Text)
        Assert.Equal("", form.lb32.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWrongDigitOffersHelpRightDigitFillsTheSquare()
        Dim form = Begin(Of Honderdveld_TE.honderdveldTE)()
        ' The first sum of exercise 1 is 21 (Som1 = 2), so Klik5 is a wrong units digit and Klik1
        ' is the right one.
        Click(form.Klik5)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.fout1.Visible)
        Assert.True(form.raad1.Visible)
        Assert.True(form.raad2.Visible)
        Assert.True(form.btHulp.Visible)
        ' btHulp is expected to write 10 into lb110 before the answer is given.
        Click(form.btHulp)
        Assert.Equal("10", form.lb110.Text)
        Click(form.Klik1)
        Tick(form.Timer100)
        ' The right digit writes 21 into lb121 and spells it across Getal1 to Getal3, and lbGoed
        ' goes to 1 while the earlier wrong click stays counted in lbFout.
        Assert.Equal("21", form.lb121.Text)
        Assert.Equal("één en twintig", form.Getal1.Text & " " & form.Getal2.Text & " " & form.Getal3.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.False(form.fout1.Visible)
        Assert.False(form.btHulp.Visible)
        Assert.True(form.KlikX.Visible)
        ' Exercise 1 waits for btOef after Timer2000, unlike exercise 5, which moves to its next
        ' question on the tick alone.
        Tick(form.Timer2000)
        Assert.True(form.btOef.Visible)
        Click(form.btOef)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("9", form.Som1.Text)
        Assert.False(form.KlikX.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseThreeTakesTheTensThenTheUnits()
        Dim form = Begin(Of Honderdveld_TE.honderdveldTE)()
        Click(form.mn3)
        Tick(form.Timer100)
        ' The first target is 36, so KlikT3 is the right tens digit; lbGoed stays 0 because only
        ' the finished number counts, and Timer1000 must tick before the units step opens.
        Click(form.KlikT3)
        Tick(form.Timer100)
        Assert.True(form.goed1.Visible)
        Assert.True(form.KlikY.Visible)
        Assert.Equal("0", form.lbGoed.Text)
        Assert.True(form.Timer1000.Enabled)
        Tick(form.Timer1000)
        Assert.False(form.KlikX.Visible)
        Assert.Equal("Tim, klik op het juiste cijfer van de eenheden.", form.raad0.Text)
        ' Klik6 completes 36, which appears in lb136 and counts as one right answer.
        Click(form.Klik6)
        Tick(form.Timer100)
        Assert.Equal("36", form.lb136.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.True(form.KlikX.Visible)
        Tick(form.Timer2000)
        Click(form.btOef)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel3.Text)
        ' After btOef the second question's text is in lbInfo, and KlikY is hidden again for its
        ' tens step.
        Assert.Equal("1 minder dan 35", form.lbInfo.Text)
        Assert.False(form.KlikY.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseFiveCountsOnByClickingTheSquares()
        Dim form = Begin(Of Honderdveld_TE.honderdveldTE)()
        Click(form.mn5)
        Tick(form.Timer100)
        ' The start square is 32 and the pupil counts on by 1, so lb34 is wrong and lb33 is right;
        ' no help button is offered in this exercise.
        Click(form.lb34)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.btHulp.Visible)
        Click(form.lb33)
        Tick(form.Timer100)
        Assert.Equal("33", form.lb33.Text)
        Assert.True(form.zon.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        ' Timer2000 alone moves exercise 5 to its second question and hides zon.
        Tick(form.Timer2000)
        Assert.Equal("2", form.lbTel5.Text)
        Assert.False(form.zon.Visible)
        Assert.Equal("Tel per 1 verder.", form.lbInfo.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseTwoWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Honderdveld_TE.honderdveldTE)()
        ' With no mistakes the result picture is picBlij and lbEv3 sends the pupil on to exercise
        ' 3.
        Speel2(form, 0)
        Assert.Equal("41", form.lbTel2.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Kies nu in het menu  nummer 3.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        ' proef is only checked by its prefix, so any text after 2-HONDERDVELD-TE does not affect
        ' the test, and the counts are compared as Long after CLng.
        Assert.StartsWith("2-HONDERDVELD-TE", CStr(row("proef")))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of Honderdveld_TE.honderdveldTE)()
        ' Three mistakes still pass with picFier; the second run in the same form restarts
        ' exercise 2 from mn2, so its four mistakes are counted from zero and fail with picSip.
        Speel2(form, 3)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        Speel2(form, 4)
        Assert.False(form.picFier.Visible)
        Assert.True(form.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 2.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Honderdveld_TE.honderdveldTE)()
        ' Clicking btAan turns the correction sound off: it shows uit and btUit, and a wrong click
        ' then leaves audio.URL empty.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.Klik5)
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.Klik5)
        Tick(form.Timer100)
        ' With the sound back on, the same wrong click loads fout4.wav.
        Assert.EndsWith("fout4.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of Honderdveld_TE.honderdveldTE)()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Honderdveld_TE.honderdveldTE)()
        ' The webstek link and the mnWebstek menu item both open the same webpanel at the window's
        ' corner, and btCyronoStop closes it each time.
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        Assert.Equal(New Point(0, 0), form.webpanel.Location)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Assert.Equal(New Point(0, 0), form.auteurspanel.Location)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Honderdveld_TE.honderdveldTE)("C:\Cyrono-cd\wiskunde\16-Honderdveld-TE.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                     Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
