' Drives the deel_rest form through its five exercise series by clicking its controls and raising
' its timers' ticks directly, then checks labels, panels, sound and the stored result rows. The
' helpers Toets, Speel and SpeelTegels turn the constant key strings and the tile list into
' clicks, each followed by the ticks that the form's steps wait on. Pass limits are checked at
' their boundary: four mistakes pass and five fail for series 1, and three pass and four fail for
' the tile series. Every test closes or ends its form at the end.
Imports Oefeningen_zoals_32_gedeeld_door_5
Imports Xunit

Public Class DeelRestTests

    ' The right keys of each series, step by step ("x" is the times key, "-" the minus key).
    Private Const Reeks1 As String = "3065x630" & "3056x530" & "5678x756" & "2446x424" & "4977x749" &
                                     "2045x420" & "6397x963" & "4868x648" & "4868x648" & "7289x872"
    ''' <summary>
    ''' Ten steps of eleven characters each (five digits, the minus key, five digits), 110 keys in
    ''' all, matching the goed of 110 expected for series 2.
    ''' </summary>
    Private Const Reeks2 As String = "18919-18191" & "24627-24363" & "64870-64686" & "36640-36464" & "12613-12161" &
                                     "54654-54060" & "36938-36292" & "18620-18262" & "42746-42474" & "45948-45393"
    ''' <summary>
    ''' Forty digit keys with no separators, matching the goed of 40 expected for series 3.
    ''' </summary>
    Private Const Reeks3 As String = "6252724371" & "4391606384" & "9163866461" & "6092627493"
    ' The right tile of each of the 20 steps of series 4 and 5.
    Private ReadOnly Tegels As Integer() = {5, 9, 2, 13, 16, 14, 1, 7, 3, 10, 8, 5, 12, 1, 14, 3, 11, 16, 6, 2}

    ''' <summary>
    ''' Maps a key character to its button: 'x' and '-' have their own fields, and any other
    ''' character is looked up by name as "Klik" plus the character among the controls of form.Klik.
    ''' A character with no such control gives Nothing, because the string indexer of a
    ''' ControlCollection returns null for an unknown key.
    ''' </summary>
    Private Function Toets(form As deel_rest, c As Char) As Control
        If c = "x"c Then Return form.Klikmaal
        If c = "-"c Then Return form.Klikmin
        Return form.Klik.Controls("Klik" & c)
    End Function

    ' Plays a series of the digit keys to its end, with this many wrong keys (the plus key) first.
    Private Sub Speel(form As deel_rest, reeks As String, fouten As Integer)
        ' Each wrong key gets only a Timer100 tick, while each right key below also gets a
        ' Timer1500 tick, the timer the tests see enabled only after a right key.
        For i As Integer = 1 To fouten
            Click(form.Klikplus)
            Tick(form.Timer100)
        Next
        For Each c In reeks
            Click(Toets(form, c))
            Tick(form.Timer100)
            Tick(form.Timer1500)
        Next
    End Sub

    ' Plays series 4 or 5 to its end, with this many wrong tiles (lb15 at step 1) first.
    Private Sub SpeelTegels(form As deel_rest, fouten As Integer)
        ' lb15 is not the step-1 tile (Tegels(0) is 5), so each of these clicks counts as a
        ' mistake; every right tile then gets a Timer100 and a Timer5000 tick.
        For i As Integer = 1 To fouten
            Click(form.lb15)
            Tick(form.Timer100)
        Next
        For Each n In Tegels
            Click(form.Panel2.Controls("lb" & n))
            Tick(form.Timer100)
            Tick(form.Timer5000)
        Next
        ' One Timer1500 tick after the twentieth tile; the tests read the evaluation panel and the
        ' stored row only after it.
        Tick(form.Timer1500)
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSeriesOne()
        ' This test fills in the names itself. A first name alone is refused and shows the Raad
        ' hint, which btOK hides again; only once the surname is filled in does btSluit, after a
        ' Timer100 tick, close the name panel.
        Dim form = Open(Of deel_rest)()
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
        Assert.Equal("32 : 5  =  ? , rest ?", form.oef.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSeries()
        Dim form = Begin(Of deel_rest)()
        ' Clicking menu item i must set counter i to "1" and each other counter to "0", checked
        ' for all five in turn.
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5}
        For i As Integer = 0 To 4
            Click(menu(i))
            Tick(form.Timer100)
            For j As Integer = 0 To 4
                Assert.Equal(If(i = j, "1", "0"), teller(j).Text)
            Next
        Next
        Click(form.mn2)
        Tick(form.Timer100)
        Assert.True(form.Panel01.Visible)
        Assert.Equal("19 : 2", form.oef.Text)
        Assert.True(form.tip.Visible)
        Click(form.mn3)
        Tick(form.Timer100)
        Assert.True(form.Panel1b.Visible)
        Assert.False(form.Panel01.Visible)
        Assert.Equal("32", form.deeltal0.Text)
        Assert.Equal("76", form.deeltal10.Text)
        Click(form.mn4)
        Tick(form.Timer100)
        Assert.True(form.Panel2.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.False(form.Klik.Visible)
        ' Series 4 and 5 swap the two sides: 5 x 6 + 2 is 32, so lb1a and lb5 show the same value,
        ' in one order for series 4 and the other for series 5.
        Assert.Equal("32 : 5", form.lb1a.Text)
        Assert.Equal("5 x 6 + 2", form.lb5.Text)
        Click(form.mn5)
        Tick(form.Timer100)
        Assert.Equal("5 x 6 + 2", form.lb1a.Text)
        Assert.Equal("32 : 5", form.lb5.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongKeyCountsAMistakeRightKeyFillsTheStep()
        Dim form = Begin(Of deel_rest)()
        ' Klik9 is wrong at step 1 (Reeks1 starts with 3), so it counts one mistake and leaves the
        ' step counter at 1.
        Click(form.Klik9)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        ' After the right key lbTot counts right answers only (1), while lbOp counts all tries,
        ' right and wrong (2).
        Click(form.Klik3)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("3", form.t1.Text)
        Assert.False(form.raad3.Visible)
        Assert.True(form.raad1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.Timer1500.Enabled)
        Tick(form.Timer1500)
        Assert.False(form.raad1.Visible)
        Assert.False(form.KlikX.Visible)
        ' a wrong tile tints the right one: lb5 belongs to step 1 of series 4
        Click(form.mn4)
        Tick(form.Timer100)
        Click(form.lb9)
        Tick(form.Timer100)
        Assert.Equal(Color.LemonChiffon, form.lb5.BackColor)
        Assert.Equal("1", form.lbTel4.Text)
        Assert.True(form.raad3.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesOneFourMistakesPassFiveDoNot()
        Dim form = Begin(Of deel_rest)()
        ' Only the first step's eight keys; afterwards the next division, 32 : 6, shows and t1 is
        ' back to "?".
        Speel(form, Reeks1.Substring(0, 8), 0)
        Assert.Equal("32 : 6  =  ? , rest ?", form.oef.Text)
        Assert.Equal("?", form.t1.Text)
        Click(form.mn1)
        Tick(form.Timer100)
        ' mn1 restarts series 1 before the full run; 80 right keys with 4 wrong ones still give
        ' "+".
        Speel(form, Reeks1, 4)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picFier.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-OEFN ZOALS 32:5", CStr(row("proef")))
        Assert.Equal(80L, CLng(row("goed")))
        Assert.Equal(4L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        Click(form.mn1)
        Tick(form.Timer100)
        Assert.False(form.evaluatiepanel.Visible)
        ' Five mistakes cross the limit, so the sad picture and "-" are expected.
        Speel(form, Reeks1, 5)
        Assert.True(form.picSip.Visible)
        row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesTwoAndThreeEndInTheirOwnResult()
        Dim form = Begin(Of deel_rest)()
        Click(form.mn2)
        Tick(form.Timer100)
        Speel(form, Reeks2, 0)
        Assert.True(form.picBlij.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("2-OEFN", CStr(row("proef")))
        Assert.Equal(110L, CLng(row("goed")))
        Click(form.mn3)
        Tick(form.Timer100)
        ' One mistake in series 3 still gives "+".
        Speel(form, Reeks3, 1)
        Assert.Equal("3", form.rest20b.Text)
        Assert.True(form.evaluatiepanel.Visible)
        row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("3-OEFN", CStr(row("proef")))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(1L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub TileSeriesThreeMistakesPassFourDoNot()
        Dim form = Begin(Of deel_rest)()
        Click(form.mn4)
        Tick(form.Timer100)
        ' Only the first ten tiles; the counter then reads "11-" and the tiles show the second
        ' round, where 2 x 9 + 1 is 19 for 19 : 2.
        For i As Integer = 0 To 9
            Click(form.Panel2.Controls("lb" & Tegels(i)))
            Tick(form.Timer100)
            Tick(form.Timer5000)
        Next
        ' the second round of ten
        Assert.Equal("11-", form.lbTel4.Text)
        Assert.Equal("19 : 2", form.lb1a.Text)
        Assert.Equal("2 x 9 + 1", form.lb8.Text)
        Click(form.mn4)
        Tick(form.Timer100)
        ' Three wrong tiles before twenty right ones pass; four fail in series 5 below.
        SpeelTegels(form, 3)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picFier.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("4-OEFN", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal("+", row("voldoende"))
        Click(form.mn5)
        Tick(form.Timer100)
        SpeelTegels(form, 4)
        Assert.True(form.picSip.Visible)
        row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("5-OEFN", CStr(row("proef")))
        Assert.Equal(4L, CLng(row("fout")))
        Assert.Equal("-", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of deel_rest)()
        ' btAan turns the correction sound off, so a wrong key leaves the audio URL empty; after
        ' btUit the same wrong key sets the wrong-answer sound file.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.Klikplus)
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.Klikplus)
        Tick(form.Timer100)
        Assert.EndsWith("fout3.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of deel_rest)()
        ' Clicking Rapport must start the report program named here.
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of deel_rest)()
        ' Both the webstek button and the mnWebstek menu item open the web panel; the stop button
        ' closes it, and btSluiten closes the author panel.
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
    ''' The steps fill in both names through typed keys and a Tab before btSluit, and only then
    ''' click btStop, which must end the program.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of deel_rest)("C:\Cyrono-cd\wiskunde\52-Oefeningen-zoals-32-gedeeld-door-5.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                               Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
