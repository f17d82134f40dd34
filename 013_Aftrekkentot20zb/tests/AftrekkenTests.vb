' These tests drive the subtraction form min_tot_20_zb through its name panel, menu series, digit
' keys and timers, then check the labels, panels and stored result rows that follow. Start and
' Kies bring the form to a known series. Antwoord replays a key string, ticking Timer100 after
' every key and Timer1600 then Timer1000 only while they are enabled. The Reeks constants hold
' fault-free key runs, and tests put wrong keys such as "9" in front of them to count faults.
' After a series ends, its saved row is read back from wiskundepunten.sdf with LastResult.
Imports Aftrekken_tot_20_zb
Imports Xunit

Public Class AftrekkenTests

    ' The keys a pupil clicks for a whole series without a fault; "/" is VOLGENDE OEFENING.
    Const Reeks1 As String = "18383515/15454111/17272515/17575212/16363313/19696313/14444010/13232111/19797212/18686212"
    Const Reeks2 As String = "1813108335/1514105441/1712107225/1715107552/1613106333/1916109663/1414104440"
    ''' <summary>
    ''' Five groups of nine keys give 45 keys in all, which matches the 45 "goed" expected in the
    ''' result row once the series runs without a fault.
    ''' </summary>
    Const Reeks5 As String = "044311113/099633316/077522215/088266612/066333313"
    ''' <summary>
    ''' Reeks7 holds no "/", so in series 7 the next exercise must appear without btOef being
    ''' clicked.
    ''' </summary>
    Const Reeks7 As String = "12122112132311142121413341111332121543613161333131547121145"

    ''' <summary>The program after the name is given: series 1 stands open.</summary>
    Private Function Start() As min_tot_20_zb
        ' Both name boxes are filled so btSluit accepts them, and the single Timer100 tick
        ' afterwards brings series 1 on screen.
        Dim form = Open(Of min_tot_20_zb)()
        form.tbNaam.Text = "Ann"
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Tick(form.Timer100)
        Return form
    End Function

    Private Sub Kies(form As min_tot_20_zb, menu As ToolStripMenuItem)
        Click(menu)
        ' As in Start, one Timer100 tick follows the menu click so the chosen series is laid out
        ' before the first key arrives.
        Tick(form.Timer100)
    End Sub

    ''' <summary>Each key is followed by the timers that the program runs before the next key.</summary>
    Private Sub Antwoord(form As min_tot_20_zb, keys As String)
        For Each key As Char In keys
            If key = "/"c Then
                Click(form.btOef)
            Else
                ' Every character other than "/" is turned into a control name such as "Klik7" and
                ' looked up inside the Klik container, so keys must be single digits.
                Click(form.Klik.Controls("Klik" & key))
            End If
            Tick(form.Timer100)
            If form.Timer1600.Enabled Then Tick(form.Timer1600)
            If form.Timer1000.Enabled Then Tick(form.Timer1000)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryNeedsBothNamesThenOpensSeries1()
        Dim form = Open(Of min_tot_20_zb)()
        ' A first tick is needed before naampanel is checked, and it places the panel at the
        ' form's origin.
        Tick(form.Timer100)
        Assert.True(form.naampanel.Visible)
        Assert.Equal(New Point(0, 0), form.naampanel.Location)

        form.tbNaam.Text = "Ann"
        ' With only a first name, btSluit shows the Raad message and keeps naampanel open, and
        ' btOK hides the message again.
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
        Assert.True(form.Panel01.Visible)
        Assert.Equal("?", form.AT.Text)
        Assert.True(form.Geel8.Visible)
        Assert.False(form.Geel9.Visible)
        Assert.Equal("Ann !", form.lbEv2.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsSeries()
        Dim form = Start()
        Dim menu() As ToolStripMenuItem = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7}
        Dim teller() As Label = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7}
        ' Series 1 to 3 share Panel01, series 4 and 5 share Panel02, and series 6 and 7 share
        ' Panel03.
        Dim paneel() As Panel = {form.Panel01, form.Panel01, form.Panel01, form.Panel02, form.Panel02, form.Panel03, form.Panel03}
        For i As Integer = 0 To 6
            Antwoord(form, "9")
            Kies(form, menu(i))
            For j As Integer = 0 To 6
                ' Only the counter of the chosen series reads "1" and all others read "0", so each
                ' menu pick resets the other series.
                Assert.Equal(If(i = j, "1", "0"), teller(j).Text)
            Next
            Assert.True(paneel(i).Visible)
            ' Because a "9" was pressed before the pick, a "0" here shows that choosing a series
            ' clears the fault count.
            Assert.Equal("0", form.lbFout.Text)
            If i = 3 Then Assert.Equal("18 - 5", form.oef.Text)
            If i = 4 Then Assert.Equal("14 - 13", form.oef.Text)
            If i = 4 Then Assert.Equal("1?", form.aftrekker2b.Text)
            If i = 5 Then Assert.True(form.btHier.Visible)
            If i = 6 Then Assert.True(form.tChrono.Enabled)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub RightAnswersStepOnAndScore_WrongAnswerCountsAFault()
        Dim form = Start()
        Antwoord(form, "1")
        Assert.Equal("1", form.AT.Text)
        Assert.Equal("?", form.AE.Text)
        Assert.Equal("Dat is al de 1 van 10.", form.raad0b.Text)

        ' "838" continues the first group of Reeks1 after its "1", and the extra "9" is the wrong
        ' key. It raises lbFout to 1 and shows raad4 with the pupil's name.
        Antwoord(form, "838" & "9")
        Assert.True(form.raad4.Visible)
        Assert.Equal("Fout, Ann !  Probeer opnieuw.", form.raad4.Text)
        Assert.Equal("1", form.lbFout.Text)

        ' "3515" finishes the group, so the fault did not move the step on or block the end of the
        ' exercise.
        Antwoord(form, "3515")
        Assert.Equal("5", form.lbGoed.Text)
        Assert.Equal("5", form.lbTot.Text)
        Assert.Equal("6", form.lbOp.Text)
        Assert.Equal("1", form.verschilT.Text)
        Assert.Equal("5", form.verschilE.Text)
        Assert.True(form.btOef.Visible)

        ' "/" opens the next exercise, AT and verschilE are emptied, btOef hides, and the Geel
        ' labels drop from eight shown to five.
        Antwoord(form, "/")
        Assert.Equal("?", form.AT.Text)
        Assert.Equal("", form.verschilE.Text)
        Assert.True(form.Geel5.Visible)
        Assert.False(form.Geel6.Visible)
        Assert.False(form.btOef.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ZeroKeyAnswersTheZeroSteps()
        Dim form = Start()
        ' A "0" at the start of series 1 counts as a fault, so in the replay the zero key is right
        ' only at the steps that expect it.
        Antwoord(form, "0")
        Assert.Equal("1", form.lbFout.Text)
        Antwoord(form, Reeks1.Substring(0, 62))
        Assert.Equal("71", form.lbTel1.Text)
        Assert.Equal("0", form.verschil.Text)
        Assert.Equal("0", form.verschilE.Text)

        Kies(form, form.mn2)
        Antwoord(form, Reeks2)
        Assert.Equal("71", form.lbTel2.Text)
        Assert.Equal("0", form.tienE.Text)
        Assert.Equal("0", form.verschil0.Text)
        Assert.Equal("42", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub FinishedSeriesShowsTheScoreAndWritesAResultRow()
        Dim form = Start()
        Kies(form, form.mn5)
        Antwoord(form, Reeks5)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Assert.Equal("Kies nu in het menu  nummer 6.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("5-AFTREKKEN TOT 20 ZB", CStr(row("proef")))
        Assert.Equal(45L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", CStr(row("voldoende")))
        Assert.Equal("Ann", CStr(row("voornaam")))
        Assert.Equal("Peeters", CStr(row("achternaam")))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeFaultsPassFourFaultsFail()
        Dim form = Start()
        Kies(form, form.mn5)
        ' Three leading wrong keys still give a pass ("+", picFier), while four give a fail ("-",
        ' picSip) and advice to repeat series 5.
        Antwoord(form, "999" & Reeks5)
        Assert.True(form.picFier.Visible)
        Assert.Equal("Drie   fouten ! Toch goed gewerkt,", form.lbEv1.Text)
        Assert.Equal("+", CStr(LastResult("wiskundepunten.sdf")("voldoende")))

        Kies(form, form.mn5)
        Antwoord(form, "9999" & Reeks5)
        Assert.True(form.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 5.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", CStr(row("voldoende")))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub Series7IsTimedAndWritesItsTime()
        Dim form = Start()
        Kies(form, form.mn7)
        Antwoord(form, "12")
        Assert.Equal("12", form.v1.Text)
        Assert.Equal("14 - 2", form.oefx.Text)
        form.tChrono.Interval = 3600000 ' only the test's own tick counts
        Chrono = 299 ' the next second is the last one that still counts as quick
        ' This tick lifts Chrono from 299 to 300, and 300 is the time later stored in "tijd" with
        ' tempo "+".
        Tick(form.tChrono)
        Assert.True(form.lbTijd1.Visible)
        Assert.Equal(CStr(Chrono), form.lbTijd1.Text)

        ' Substring(2) skips the "12" already typed, so Reeks7 is entered once in full. When it
        ' ends, tChrono stops and evaluatiepanel1a shows.
        Antwoord(form, Reeks7.Substring(2))
        Assert.Equal("42", form.lbTel7.Text)
        Assert.False(form.tChrono.Enabled)
        Assert.True(form.evaluatiepanel1a.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.Ev1.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("7-AFTREKKEN TOT 20 ZB", CStr(row("proef")))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(CLng(Chrono), CLng(row("tijd")))
        Assert.Equal(300L, CLng(row("tijd")))
        Assert.Equal("+", CStr(row("tempo")))
        form.Close()
    End Sub

    <Fact>
    Public Sub Series6ShowsTheExampleOnRequest()
        Dim form = Start()
        Kies(form, form.mn6)
        form.Timer1500.Interval = 3600000 ' only the test's own ticks play the example: a real one could move "500" on before it is checked
        Click(form.btHier)
        ' Timer1500 and Timer100 are ticked in pairs at most twelve times, stopping once btHier2
        ' appears. If twelve rounds are not enough, the assertion after the loop fails.
        For i As Integer = 1 To 12
            If form.btHier2.Visible Then Exit For
            Tick(form.Timer1500)
            Tick(form.Timer100)
        Next
        Assert.True(form.btHier2.Visible)
        Assert.Equal("0", form.lbGoed.Text)
        ' Clicking btHier2 leaves lbTel6 at "500", and btHier1 then sets it back to "1", hides
        ' btHier and shows info1.
        Click(form.btHier2)
        Assert.Equal("500", form.lbTel6.Text)

        Click(form.btHier1)
        Assert.Equal("1", form.lbTel6.Text)
        Assert.False(form.btHier.Visible)
        Assert.True(form.info1.Visible)

        Antwoord(form, "7521751")
        Assert.Equal("1", form.aftrektalT2b.Text)
        Assert.Equal("1", form.verschilT2b.Text)
        Antwoord(form, "2")
        Assert.Equal("12", form.v1.Text)
        Assert.Equal("14 - 2", form.oef0.Text)
        Assert.Equal("2", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsTheReportProgram()
        Dim form = Start()
        ' The report menu is expected to start Rapport-w.exe.
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Start()
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        ' btCyronoStop closes webpanel whether it was opened from the menu or from the webstek
        ' link.
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)

        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        Assert.True(form.punten.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundCanBeSwitchedOffAndOn()
        Dim form = Start()
        form.Timer100.Stop() ' only the test's own ticks, so each key's own sound is seen
        For Each k As Char In "2345678901"
            ' Keys 2 to 9 and 0 are wrong at the first step of series 1. For "1", a right "1" is
            ' answered first so that the next "1" is wrong too. The & "" turns a Nothing URL into
            ' "".
            If k = "1"c Then Antwoord(form, "1")
            form.audio.URL = ""
            Click(form.Klik.Controls("Klik" & k)) ' a wrong key loads no right-answer sound
            Assert.Equal("", form.audio.URL & "")
        Next
        form.Timer100.Start()
        ' btAan hides aan, which is the sound-on switch, so no key loads a sound until btUit shows
        ' aan again.
        Click(form.btAan)
        Assert.False(form.aan.Visible)
        Assert.True(form.btUit.Visible)
        Antwoord(form, "1")
        Assert.Equal("", form.audio.URL & "")
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        ' "8" follows the answered "1" as in Reeks1, so with sound on it loads goed2.wav.
        Antwoord(form, "8")
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\goed2.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' The lambdas give the steps in order: type the first name, press Tab, type the family
        ' name, click btSluit, then click btStop. The test expects the program to end after the
        ' last step.
        Assert.True(EndsOnClick(Of min_tot_20_zb)("C:\Cyrono-cd\wiskunde\09-Aftrekken-tot-20-zb.exe",
                                                  Function(f) f.tbNaam, Function(f) "type Ann", Function(f) "key Tab", Function(f) "type Peeters",
                                                  Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
