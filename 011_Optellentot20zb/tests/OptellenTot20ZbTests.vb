' These tests drive the exercise form only through its controls. Each test opens the form, usually
' through Start, clicks labels and buttons, and advances the timers by hand. It then asserts on
' panels, counters and the result row stored at the end of a series. Play turns a script of
' answers into clicks, and after every click Run advances the timers so the form reaches its next
' state before the next answer. The form is held in f, and Dispose closes it after each test.
Imports Optellen_tot_20_zb
Imports Xunit

Public Class OptellenTot20ZbTests
    Implements IDisposable

    ''' <summary>
    ''' Set by Start or by a test itself; StopEndsTheProgram never assigns it.
    ''' </summary>
    Private f As plus_tot_20_zb

    ' The answers of one series, as the Klik handlers expect them: a digit is its key, J and N are JA and NEEN,
    ' O is VOLGENDE OEFENING.
    Private Const Reeks3 As String = "8 5 3 5 3 8 1 8 3 1 5 O 9 7 2 7 2 9 1 9 2 1 7 O 9 2 7 2 7 9 1 9 7 1 2 O " &
                                     "7 3 4 3 4 7 1 7 4 1 3 O 9 4 5 4 5 9 1 9 5 1 4"
    ''' <summary>
    ''' TimedSeriesStoresTimeAndTempo cuts the first four characters ("1 7 ") with Substring(4),
    ''' because it plays those two answers separately to read the timer between them.
    ''' </summary>
    Private Const Reeks6 As String = "1 7 1 7 1 8 1 8 1 7 1 4 1 6 1 6 1 8 1 6 1 5 1 7 1 5 1 5 1 5 1 9 1 8 1 8 1 3 1 9 " &
                                     "1 4 1 9 1 9 1 9 1 6 1 6 1 7 1 8 1 7 1 9 1 6 1 9 1 5 1 9 1 5 1 9 1 8 1 8 1 9 1 6"

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The guard covers tests that never opened a form here.
        If f IsNot Nothing Then f.Close()
    End Sub

    ''' <summary>Opens the window and enters a name; exercise 1 starts.</summary>
    Private Sub Start()
        f = Open(Of plus_tot_20_zb)()
        f.tbNaam.Text = "Piet"
        f.tbFam.Text = "Jansen"
        ' Both names are filled in, so this click is accepted, unlike the refused cases in
        ' NameEntryRefusesAnEmptyOrRudeName; Run then lets the timers show exercise 1.
        Click(f.btSluit)
        Run()
    End Sub

    ''' <summary>The ticks that follow a click: the polling timer, then the step timers it switched on.</summary>
    Private Sub Run()
        Tick(f.Timer100)
        ' Timer100 is ticked first because it is what switches the step timers on; each step timer
        ' is ticked only when enabled, so a state that did not ask for it is not advanced.
        If f.Timer1600.Enabled Then Tick(f.Timer1600)
        If f.Timer1000.Enabled Then Tick(f.Timer1000)
    End Sub

    Private Sub Play(script As String)
        ' The array index equals the digit, so token "7" becomes keys(7), Klik7. Any token other
        ' than J, N or O must be a single digit 0 to 9, or CInt or the index fails.
        Dim keys() As Label = {f.Klik0, f.Klik1, f.Klik2, f.Klik3, f.Klik4, f.Klik5, f.Klik6, f.Klik7, f.Klik8, f.Klik9}
        For Each t In script.Split(" "c)
            Select Case t
                Case "J" : Click(f.btJa)
                Case "N" : Click(f.btNee)
                Case "O" : Click(f.btOef)
                Case Else : Click(keys(CInt(t)))
            End Select
            Run()
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRudeName()
        f = Open(Of plus_tot_20_zb)()
        Assert.True(f.naampanel.Visible)
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        Assert.True(f.Raad.Visible)
        Click(f.btOK)
        Assert.False(f.Raad.Visible)
        f.tbNaam.Text = "gek" : f.tbFam.Text = "Jansen"
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbNaam.Text = "Piet" : f.tbFam.Text = ""
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbFam.Text = "Jansen"
        Click(f.btSluit)
        Run()
        Assert.False(f.naampanel.Visible)
        Assert.True(f.Panel01.Visible)
        Assert.Equal("?", f.termT1a1.Text)
        Assert.Equal("Piet !", f.Ev2.Text)
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Start()
        ' Each menu click is followed by Run because the chosen set is only shown after the timer
        ' ticks.
        Click(f.mn2) : Run()
        Assert.Equal("?", f.term1a2.Text)
        Click(f.mn3) : Run()
        Assert.True(f.Panel02.Visible)
        Assert.Equal("15 + 3", f.oef2a.Text)
        Assert.Equal("?", f.splits2a0.Text)
        Click(f.mn4) : Run()
        Assert.Equal("2 + 16", f.oef2a.Text)
        Assert.Equal("?", f.termT2b1.Text)
        Click(f.mn5) : Run()
        Assert.True(f.Panel03.Visible)
        Assert.True(f.btHier.Visible)
        Click(f.mn6) : Run()
        Assert.Equal("?", f.somT3b1.Text)
        Assert.True(f.tChrono.Enabled)
        Click(f.mn1) : Run()
        Assert.True(f.Panel01.Visible)
        Assert.Equal("?", f.termT1a1.Text)
        Assert.Equal("1", f.lbTel1.Text)
    End Sub

    <Fact>
    Public Sub AnswersGiveFeedbackAndCount()
        Start()
        ' "1" is the right first answer; "9" and "0" are wrong, which is why lbFout reaches 2
        ' after them.
        Play("1")
        Assert.Equal("1", f.termT1a1.Text)
        Assert.Equal("Juist, Piet !", f.raad1.Text)
        Play("9")
        Assert.True(f.raad4.Visible)
        Assert.Equal("Fout, Piet !", f.raad4.Text)
        Assert.Equal("2", f.lbTel1.Text)
        Play("0")
        Assert.Equal("2", f.lbFout.Text)
        Play("5 3 5")
        Assert.Equal("1", f.lbGoed.Text)
        Assert.Equal("1", f.lbTot.Text)
        Assert.Equal("3", f.lbOp.Text)
    End Sub

    <Fact>
    Public Sub NextSumButtonSetsUpTheNextSum()
        Start()
        ' These eight answers finish the first sum and bring up btOef; after it, "1 7 2" moves the
        ' step counter to 14.
        Play("1 5 3 5 3 8 1 8")
        Assert.True(f.btOef.Visible)
        Click(f.btOef)
        Assert.False(f.btOef.Visible)
        Assert.Equal("?", f.termT1a1.Text)
        Assert.Equal("", f.somE1a1.Text)
        Assert.True(f.Geel7.Visible)
        Assert.False(f.Geel8.Visible)
        Assert.Equal(Color.SandyBrown, f.Geel6.BackColor)
        Play("1 7 2")
        Assert.Equal("14", f.lbTel1.Text)
        Assert.Equal("2", f.term1a2.Text)
    End Sub

    <Fact>
    Public Sub SwapIsRightOnlyWhenTheSmallerNumberComesFirst()
        Start()
        Click(f.mn2) : Run()
        ' After "5 1 3" the form asks about swapping: here N counts as a fault and J moves on.
        ' After "1 1 6" it is the reverse, J adds a fault and leaves lbTel2 at 34 while N moves it
        ' to 35.
        Play("5 1 3")
        Assert.True(f.btJa.Visible)
        Play("N")
        Assert.Equal("1", f.lbFout.Text)
        Assert.Equal("4", f.lbTel2.Text)
        Play("J")
        Assert.Equal("5", f.lbTel2.Text)
        Assert.False(f.btJa.Visible)
        Assert.Equal("?", f.term1b1.Text)
        Assert.True(f.Panel1c1.Left < f.term1a2.Left)
        Assert.True(f.Geel3.Visible)
        Assert.False(f.Geel4.Visible)
        Assert.True(f.paars5.Visible)
        Play("3 5 8 1 8 O 7 1 2 J 2 7 9 1 9 O 2 1 7 J 7 2 9 1 9 O 1 1 6")
        Assert.Equal("34", f.lbTel2.Text)
        Play("J")
        Assert.Equal("34", f.lbTel2.Text)
        Assert.Equal("2", f.lbFout.Text)
        Play("N")
        Assert.Equal("35", f.lbTel2.Text)
        Play("1")
        Assert.Equal("36", f.lbTel2.Text)
    End Sub

    <Theory>
    <InlineData(0, "+", "picBlij")>
    <InlineData(3, "+", "picFier")>
    <InlineData(4, "-", "picSip")>
    Public Sub SeriesEndRatesAndWritesAResult(errors As Integer, voldoende As String, picture As String)
        Start()
        Click(f.mn3) : Run()
        ' Each "0" played before the series is a wrong answer, so the stored fout equals errors; 0
        ' and 3 faults rate "+", 4 rate "-".
        For i As Integer = 1 To errors
            Play("0")
        Next
        ' Reeks3 holds five groups of 11 digits, 55 answers in all, which matches the stored goed
        ' of 55.
        Play(Reeks3)
        Assert.True(f.evaluatiepanel.Visible)
        Assert.True(f.Controls.Find(picture, True)(0).Visible)
        Assert.Equal(voldoende, f.voldoende.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("3-OPTELLEN TOT 20 ZB -- type 15 + 3 met splitskaarten", row("proef"))
        Assert.Equal(55, CInt(row("goed")))
        Assert.Equal(errors, CInt(row("fout")))
        Assert.Equal(voldoende, row("voldoende"))
        Assert.Equal("Piet", row("voornaam"))
        Assert.Equal("Jansen", row("achternaam"))
    End Sub

    <Theory>
    <InlineData(120, "+")>
    <InlineData(301, "-")>
    Public Sub TimedSeriesStoresTimeAndTempo(seconds As Integer, tempo As String)
        Start()
        Click(f.mn6) : Run()
        ' tChrono is stopped so only these ticks count: the loop gives seconds - 1 ticks and the
        ' tick after "1 7" adds one, for example 119 + 1 = 120 shown in lbTijd1. 120 seconds rates
        ' tempo "+", and 301 rates "-".
        f.tChrono.Stop()
        For i As Integer = 2 To seconds
            Tick(f.tChrono)
        Next
        Assert.False(f.lbTijd1.Visible)
        Play("1 7") : Tick(f.tChrono)
        Assert.True(f.lbTijd1.Visible)
        Assert.Equal(CStr(seconds), f.lbTijd1.Text)
        Play(Reeks6.Substring(4))
        Assert.True(f.evaluatiepanel1a.Visible)
        Assert.Equal(tempo, f.tempo.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("6-OPTELLEN TOT 20 ZB", CStr(row("proef")))
        Assert.Equal(40, CInt(row("goed")))
        Assert.Equal(seconds, CInt(row("tijd")))
        Assert.Equal(tempo, row("tempo"))
    End Sub

    <Fact>
    Public Sub ExampleButtonsPlayOrSkipTheWorkedExample()
        Start()
        Click(f.mn5) : Run()
        ' Timer1500 is stopped so the worked example moves only on these ticks. btHier sets lbTel5
        ' to 500, and nine ticks bring it to 510 without scoring in lbGoed.
        f.Timer1500.Stop()
        Click(f.btHier)
        Assert.Equal("500", f.lbTel5.Text)
        For i As Integer = 1 To 9
            Tick(f.Timer1500) : Run()
        Next
        Assert.Equal("510", f.lbTel5.Text)
        Assert.Equal("0", f.lbGoed.Text)
        Assert.True(f.btHier2.Visible)
        ' btHier2 resets the example to 500, while btHier1 skips it: three ticks reach step 1 and
        ' show hulp1, and "6" then advances to 2.
        Click(f.btHier2)
        Assert.Equal("500", f.lbTel5.Text)
        Click(f.btHier1)
        For i As Integer = 1 To 3
            Tick(f.Timer1500)
        Next
        Assert.Equal("1", f.lbTel5.Text)
        Assert.False(f.btHier1.Visible)
        Assert.True(f.hulp1.Visible)
        Play("6")
        Assert.Equal("2", f.lbTel5.Text)
    End Sub

    <Fact>
    Public Sub SoundOffStopsTheCorrectionSound()
        Start()
        f.Timer100.Stop() ' only the test's own ticks, so each key's own sound is seen
        For Each k In {f.Klik2, f.Klik3, f.Klik4, f.Klik5, f.Klik6, f.Klik7, f.Klik8, f.Klik9, f.Klik1}
            ' Klik1 is the right first answer, so "1" is played first; after that, Klik1 is also a
            ' wrong key.
            If k Is f.Klik1 Then Play("1")
            f.audio.URL = ""
            Click(k) ' a wrong key loads no right-answer sound
            Assert.Equal("", f.audio.URL)
        Next
        f.Timer100.Start()
        Play("0")
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\fout2.wav", f.audio.URL)
        ' Once btAan hides aan, a wrong answer leaves audio.URL empty; btUit shows aan and btAan
        ' again.
        Click(f.btAan)
        Assert.False(f.aan.Visible)
        f.audio.URL = ""
        Play("0")
        Assert.Equal("", f.audio.URL)
        Click(f.btUit)
        Assert.True(f.aan.Visible)
        Assert.True(f.btAan.Visible)
    End Sub

    <Fact>
    Public Sub ReportStartsTheReportProgram()
        Start()
        ' Passes when clicking mnRapport starts the named report program.
        Assert.True(StartsOnClick(f.mnRapport, "Rapport-w.exe"))
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Start()
        ' The web panel is reached both from the menu item and from the webstek control, and
        ' btCyronoStop closes it each time.
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.webstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' The program path comes first, then the steps: name typed into tbNaam, Tab, last name,
        ' btSluit to confirm, then btStop, which should end the program.
        Assert.True(EndsOnClick(Of plus_tot_20_zb)("C:\Cyrono-cd\wiskunde\08-Optellen-tot-20-zb.exe",
                                                   Function(f) f.tbNaam, Function(f) "type Piet", Function(f) "key Tab", Function(f) "type Jansen",
                                                   Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
