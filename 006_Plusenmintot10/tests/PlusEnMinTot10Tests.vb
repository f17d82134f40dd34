' Drives the plus_min_10 form from xUnit tests by setting text, clicking controls and firing its
' timers by hand, then checking labels, panels, counters, sound and the saved result row. Begin
' and Oefening take a fresh form past the name panel and into an exercise. Speel replays a key
' string from Reeksen one click at a time, so a whole exercise can be played without waiting on
' real timers. Every test except the stop test opens its own form and closes it at the end; the
' stop test hands a list of steps to EndsOnClick.
Imports Plus_en_min_tot_10
Imports Xunit

''' <summary>
''' Reeksen(n - 1) is the full mistake-free play of exercise n: a digit d clicks lbdx, and playing
''' the whole string ends in the evaluation panel.
''' </summary>
Public Class PlusEnMinTot10Tests

    ' The right answer label (lb1x ... lb8x) of each step of exercises 1 to 6; "/" is VOLGENDE OEFENING.
    Private ReadOnly Reeksen As String() = {
        "4251352413/5241342513/3251452314/5231432514",
        "3142531524/3152431425/4132541523/4152341325",
        "3241532514/3251432415/4231542513/4251342315",
        "4132551324/5132441325/3142551423/5142331425",
        "876867678867768876867786876687/876867678867768876867786876687/876867678867768876867786876687",
        "8778877868866886/8778877868866886/8778877868866886/8778877868866886/8778877868866886"}

    ''' <summary>
    ''' Both names are typed before btSluit because, as the first test shows, btSluit with only
    ''' tbNaam filled keeps the name panel open and shows Raad instead.
    ''' </summary>
    Private Function Begin() As plus_min_10
        Dim form = Open(Of plus_min_10)()
        form.tbNaam.Text = "Tim"
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        Tick(form.Timer100)
        Return form
    End Function

    ''' <summary>
    ''' The menu item is looked up by name, so n from 1 to 6 picks mn1 to mn6, and the Timer100 tick
    ''' finishes the switch, as in the loop of the evaluation test.
    ''' </summary>
    Private Function Oefening(n As Integer) As plus_min_10
        Dim form = Begin()
        Click(form.mn0.DropDownItems("mn" & n))
        Tick(form.Timer100)
        Return form
    End Function

    ' Each key is followed by the timers that the program runs before the next key.
    Private Sub Speel(form As plus_min_10, keys As String)
        ' Slot 0 is Nothing so that Val of a digit indexes its label directly: key "4" gives
        ' form.lb4x.
        Dim x() As Label = {Nothing, form.lb1x, form.lb2x, form.lb3x, form.lb4x, form.lb5x, form.lb6x, form.lb7x, form.lb8x}
        For Each key As Char In keys
            ' Speel clicks btOef1a while Panel1 shows, as it does for exercises 1 to 4, and clicks
            ' btOef1b otherwise.
            If key = "/" Then
                Click(If(form.Panel1.Visible, form.btOef1a, form.btOef1b))
            Else
                Click(x(Val(key)))
            End If
            Tick(form.Timer100)
            ' Timer1600 is ticked only when it is enabled. The wrong-answer test shows that a
            ' right answer enables it, and that its tick hides goed1a and klikX again.
            If form.Timer1600.Enabled Then Tick(form.Timer1600)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of plus_min_10)()
        Tick(form.Timer100)
        ' After one Timer100 tick the name panel sits at the form's origin, before any name is
        ' entered.
        Assert.Equal(New Point(0, 0), form.naampanel.Location)
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        ' With both names entered, exercise 1 starts: lbTel1 becomes 1 and the first sum shows 2
        ' in lb4x.
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.Panel1.Visible)
        Assert.False(form.klikX.Visible)
        Assert.Equal("2", form.lb4x.Text)
        Assert.Contains("kleinste getal, Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Dim form = Begin()
        Speel(form, "4")
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6}
        ' Menus are clicked from 6 down to 1, so each click must reset the counter set to 1 by the
        ' click before it, as well as lbGoed, which the earlier right answer raised. The loop ends
        ' on exercise 1.
        For i As Integer = 5 To 0 Step -1
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("0", form.lbGoed.Text)
            For j As Integer = 0 To 5
                Assert.Equal(If(i = j, "1", "0"), teller(j).Text)
            Next
            Assert.Equal(i <= 3, form.Panel1.Visible)
            Assert.Equal(i >= 4, form.Panel2.Visible)
        Next
        Assert.Equal("", form.lb1a.Text)
        Assert.Equal("+", form.lb2x.Text)
        ' No Timer100 tick follows this click, so the click alone changes the operator in lb2x to
        ' minus for exercise 3.
        Click(form.mn3)
        Assert.Equal("-", form.lb2x.Text)
        Assert.Contains("grootste", form.raad0.Text)
        Click(form.mn5)
        Assert.Equal("7", form.lb8x.Text)
        Assert.Equal("=", form.lb2.Text)
        Assert.Equal("-", form.lb49.Text)
        Click(form.mn6)
        Assert.Equal("=", form.lb8x.Text)
        Assert.Equal("?", form.lb12.Text)
        Assert.Equal("3", form.lb11.Text)
        Assert.Equal("", form.lb2.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongAnswerCountsAMistakeRightAnswerTakesTheNextStep()
        Dim form = Begin()
        Speel(form, "1")
        Assert.True(form.fout1a.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbOp.Text)
        Click(form.lb4x)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("2", form.lb1a.Text)
        Assert.False(form.fout1a.Visible)
        Assert.True(form.goed1a.Visible)
        Assert.True(form.raad1.Visible)
        Assert.True(form.klikX.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.Timer1600.Enabled)
        Tick(form.Timer1600)
        Assert.False(form.goed1a.Visible)
        Assert.False(form.klikX.Visible)

        ' The end of a sum waits for VOLGENDE OEFENING, which brings the next sum.
        Speel(form, "251352413")
        Assert.True(form.btOef1a.Visible)
        Assert.True(form.klikX.Visible)
        Speel(form, "/")
        Assert.Equal("3", form.lb5x.Text)
        Assert.False(form.klikX.Visible)

        ' Exercise 2, sum 4 (10 = 4 + 6): at the step of the 6 the 10 is wrong.
        Click(form.mn2)
        ' The first 37 keys are the three full sums plus the first four steps of sum 4, which ends
        ' just before the step where 3 is right.
        Speel(form, Reeksen(1).Substring(0, 37))
        ' Clicking 4 here leaves lbTel2 at 35 and lb5a empty, so the step is not taken.
        Speel(form, "4")
        Assert.Equal("35", form.lbTel2.Text)
        Assert.Equal("", form.lb5a.Text)
        Assert.Equal("1", form.lbFout.Text)

        ' Exercises 5 and 6: a wrong number shows the example.
        Click(form.mn5)
        Speel(form, "6")
        Assert.True(form.fout1b.Visible)
        Assert.True(form.hulp1b.Visible)
        Speel(form, "8")
        Assert.Equal("7", form.lb1.Text)
        Assert.False(form.fout1b.Visible)
        Assert.False(form.hulp1b.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachExerciseWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin()
        ' The totals are the number of steps in each Reeksen string: exercises 1 to 4 have four
        ' sums of 10, exercise 5 has three of 30 and exercise 6 has five of 16.
        Dim totaal = {40, 40, 40, 40, 90, 80}
        For n As Integer = 1 To 6
            Click(form.mn0.DropDownItems("mn" & n))
            Tick(form.Timer100)
            Speel(form, Reeksen(n - 1))
            Assert.True(form.evaluatiepanel.Visible)
            Assert.True(form.picBlij.Visible)
            Assert.Equal(CStr(totaal(n - 1)), form.lbGoed.Text)
            Assert.Equal(If(n = 6, "Je mag stoppen.", "Kies nu in het menu  nummer " & n + 1 & "."), form.lbEv3.Text)
            ' The row from LastResult must name the exercise in proef, for example 3-PLUS EN MIN
            ' TOT 10 when n is 3, and must hold the full total with no mistakes.
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith(n & "-PLUS EN MIN TOT 10", CStr(row("proef")))
            Assert.Equal(CLng(totaal(n - 1)), CLng(row("goed")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal("+", row("voldoende"))
            Assert.Equal("Tim", row("voornaam"))
            Assert.Equal("Test", row("achternaam"))
            If n = 3 Then Assert.Equal("10", form.lb11a.Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Oefening(1)
        ' Three wrong clicks on 1 at the first step, where 4 is right, followed by the full run
        ' still give + and picFier.
        Speel(form, "111" & Reeksen(0))
        Assert.True(form.picFier.Visible)
        Assert.Equal("Kies nu in het menu  nummer 2.", form.lbEv3.Text)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        Click(form.mn1)
        ' A fourth wrong click turns the result to -, shows picSip and asks for exercise 1 again,
        ' and the saved row counts all 4 mistakes.
        Speel(form, "1111" & Reeksen(0))
        Assert.True(form.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 1.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin()
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        ' With the sound off, a right answer leaves audio.URL empty. After btUit, a wrong 1 and
        ' then the right 2 on step two set fout1.wav and then goed1.wav.
        Speel(form, "4")
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Speel(form, "1")
        Assert.EndsWith("fout1.wav", form.audio.URL)
        Speel(form, "2")
        Assert.EndsWith("goed1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin()
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Assert.True(form.btSluiten.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' The steps type Tim, press Tab, type Test and click btSluit before btStop, so the stop
        ' button is pressed while exercise 1 is running.
        Assert.True(EndsOnClick(Of plus_min_10)("C:\Cyrono-cd\wiskunde\05-Plus-en-min-tot-10.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
