' Drives the maal_tot_20 form by clicking its controls and calling Tick on its timers by hand,
' then checks labels, panel visibility and the last row read back from wiskundepunten.sdf. Start
' gives each test a form past the name entry with series 1 open, Kies switches series through the
' menu, and Antwoord feeds a string of keys, ticking the timers after each key so the form moves
' on as it would in real time. Each test ends with Sluit, so its timers are stopped before the
' form closes. The constants hold the keys for a whole series with no fault, and tests use
' Substring when the first keys were already given by hand.
Imports Producten_tot_20
Imports Xunit

Public Class ProductenTests

    ' The keys a pupil clicks for a whole series without a fault; "x" is the times key.
    Const Reeks1 As String = "27214" & "53515" & "34312" & "25210" & "36318" & "45420"
    ''' <summary>
    ''' Eight sums of seven keys each, with the times key always fourth. The series 2 test gives
    ''' "343x" by hand with two faults in between, then Substring(4) goes on from the fifth key.
    ''' </summary>
    Const Reeks2 As String = "343x412" & "252x510" & "363x618" & "272x714" & "626x212" & "535x315" & "444x416" & "333x39"
    ''' <summary>
    ''' Five groups of six keys, 30 keys in all. The series 3 test puts extra "p" faults in front of
    ''' it.
    ''' </summary>
    Const Reeks3 As String = "355315" & "522510" & "433412" & "544520" & "366318"
    ''' <summary>
    ''' Twenty answers, one per sum on the first sheet, in 31 digit keys. With Blad2's 29 digits
    ''' this makes the 60 right keys checked in the series 4 test.
    ''' </summary>
    Const Blad1 As String = "14" & "9" & "15" & "8" & "16" & "8" & "9" & "20" & "4" & "0" & "11" & "18" & "11" & "18" & "18" & "9" & "18" & "9" & "10" & "7"
    Const Blad2 As String = "10" & "7" & "1" & "2" & "9" & "6" & "8" & "12" & "12" & "8" & "12" & "7" & "7" & "12" & "20" & "9" & "20" & "9" & "20" & "16"
    ''' <summary>
    ''' The first key "2" is given on its own in both series 5 tests so tChrono can be checked
    ''' before the rest, and Substring(1) supplies the remainder.
    ''' </summary>
    Const Reeks5 As String = "2868418506379604849310121512181818182014161512201420161220" & "10"

    ''' <summary>The program after the name is given: series 1 stands open.</summary>
    Private Function Start() As maal_tot_20
        ' Only tbNaam and tbFam are filled here. NameEntryNeedsBothNamesThenOpensSeries1 shows
        ' that btSluit with one name left empty keeps the name panel open.
        Dim form = Open(Of maal_tot_20)()
        form.tbNaam.Text = "Tim"
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        ' The name panel is hidden and series 1 is shown only after this Timer100 tick, as the
        ' name entry test checks after its own tick.
        Tick(form.Timer100)
        Return form
    End Function

    ''' <summary>The form holds no Dispose that stops its timers with it, so they are stopped here before it closes.</summary>
    Private Sub Sluit(form As maal_tot_20)
        ' tChrono is in the list because series 5 enables it, and it keeps running until that
        ' series ends.
        For Each timer As Timer In {form.Timer100, form.Timer1000, form.Timer1500, form.tChrono}
            timer.Stop()
        Next
        form.Close()
    End Sub

    Private Sub Kies(form As maal_tot_20, menu As ToolStripMenuItem)
        Click(menu)
        ' One Timer100 tick after the menu click shows the chosen series' panel before the caller
        ' checks it.
        Tick(form.Timer100)
    End Sub

    ''' <summary>Each key ("x" the times key, "p" the plus key) is followed by the timers that run before the next key.</summary>
    Private Sub Antwoord(form As maal_tot_20, keys As String)
        For Each key As Char In keys
            If key = "x"c Then
                Click(form.maal)
            ElseIf key = "p"c Then
                Click(form.plus)
            Else
                ' The digit buttons are looked up by name, "Klik" plus the key, among the controls
                ' of the Klik container.
                Click(form.Klik.Controls("Klik" & key))
            End If
            Tick(form.Timer100)
            ' Only enabled timers are ticked, Timer1500 before Timer1000, so a key that started
            ' neither leaves both untouched.
            If form.Timer1500.Enabled Then Tick(form.Timer1500)
            If form.Timer1000.Enabled Then Tick(form.Timer1000)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryNeedsBothNamesThenOpensSeries1()
        Dim form = Open(Of maal_tot_20)()
        ' The tick comes before any name is typed, and it must already put naampanel at 0, 0.
        Tick(form.Timer100)
        Assert.True(form.naampanel.Visible)
        Assert.Equal(New Point(0, 0), form.naampanel.Location)

        form.tbNaam.Text = "Tim"
        ' With only the first name filled, btSluit shows the Raad message and keeps naampanel
        ' open. btOK then closes only the message.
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
        Assert.True(form.Panel1a7.Visible)
        Assert.Equal("?", form.term7.Text)
        Assert.Equal("Vul in bij het vraagteken, Tim.", form.raad0.Text)
        Assert.Equal("Tim !", form.lbEv2.Text)
        Sluit(form)
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsSeries()
        Dim form = Start()
        Dim menu() As ToolStripMenuItem = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5}
        Dim teller() As Label = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5}
        Dim paneel() As Panel = {form.Panel01, form.Panel2a, form.Panel2b, form.Panel04, form.Panel05}
        For i As Integer = 0 To 4
            ' "p" is a wrong key in every series. lbFout must still be "0" after the menu choice,
            ' so choosing a series clears the fault count.
            Antwoord(form, "p")
            Kies(form, menu(i))
            For j As Integer = 0 To 4
                ' Only the counter of the chosen series reads "1", and the other four read "0".
                Assert.Equal(If(i = j, "1", "0"), teller(j).Text)
                Assert.Equal(i = j, paneel(j).Visible)
            Next
            Assert.Equal("0", form.lbFout.Text)
        Next
        Kies(form, form.mn2)
        Assert.Equal("?", form.fac1a.Text)
        Assert.True(form.h3.Visible)
        Assert.False(form.h4.Visible)
        Kies(form, form.mn3)
        Assert.Equal("?", form.fac1b.Text)
        Kies(form, form.mn4)
        Assert.Equal("7 x 2 = ?", form.lb1.Text)
        Assert.Equal("7 + 2 = ", form.lb2.Text)
        Kies(form, form.mn5)
        Assert.Equal("1 x 2", form.oef0.Text)
        Assert.Equal("?", form.verschil2c.Text)
        Assert.True(form.tChrono.Enabled)
        Sluit(form)
    End Sub

    <Fact>
    Public Sub RightAnswerStepsOnWrongAnswerCountsAFault()
        Dim form = Start()
        ' Series 1 expects "2" first, so "9" records one fault and lbTel1 stays at "1".
        Antwoord(form, "9")
        Assert.True(form.fout1.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)

        ' Klik2 is clicked directly instead of through Antwoord, so Timer1500 is not ticked yet
        ' and goed1 and raad1 can be seen before they clear.
        Click(form.Klik2)
        Tick(form.Timer100)
        Assert.True(form.goed1.Visible)
        Assert.True(form.raad1.Visible)
        Assert.False(form.fout1.Visible)
        Assert.Equal("Juist, Tim !", form.raad1.Text)
        ' The Timer1500 tick hides the right-answer mark and moves on to the next unknown.
        Tick(form.Timer1500)
        Assert.False(form.goed1.Visible)
        Assert.Equal("2", form.term1.Text)
        Assert.Equal("?", form.fac1.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)

        ' the product ends the sum, the next one stands with its three groups
        Antwoord(form, "7214")
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal("?", form.term3.Text)
        Assert.False(form.term4.Visible)
        Assert.False(form.Panel1a4.Visible)
        Assert.Equal("", form.prod1e.Text)
        Sluit(form)
    End Sub

    <Fact>
    Public Sub Series2TakesTheTimesKeyAtItsFourthStep()
        Dim form = Start()
        Kies(form, form.mn2)
        ' The times key before any digit is a fault, and so is "p" at the fourth step. This gives
        ' the two faults saved in the row.
        Antwoord(form, "x")
        Assert.Equal("1", form.lbFout.Text)
        Antwoord(form, "343")
        Assert.Equal("?", form.maal1a.Text)
        Antwoord(form, "p")
        Assert.Equal("2", form.lbFout.Text)
        Antwoord(form, "x")
        Assert.Equal("x", form.maal1a.Text)
        Assert.Equal("?", form.fac4a.Text)
        Assert.Equal("4", form.lbGoed.Text)

        ' "343x" has already been answered, so the series goes on from the fifth key.
        Antwoord(form, Reeks2.Substring(4))
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picFier.Visible)
        Assert.Equal("Twee fouten ! Goed gewerkt,", form.lbEv1.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("2-PRODUCTEN TOT 20", CStr(row("proef")))
        Assert.Equal(55L, CLng(row("goed")))
        Assert.Equal(2L, CLng(row("fout")))
        Sluit(form)
    End Sub

    <Fact>
    Public Sub FinishedSeriesShowsTheScoreAndWritesAResultRow()
        Dim form = Start()
        Antwoord(form, Reeks1)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.False(form.evaluatiepanel1a.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Assert.Equal("Kies nu in het menu  nummer 2.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-PRODUCTEN TOT 20", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", CStr(row("voldoende")))
        Assert.Equal("Tim", CStr(row("voornaam")))
        Assert.Equal("Peeters", CStr(row("achternaam")))
        Sluit(form)
    End Sub

    <Fact>
    Public Sub FourFaultsPassFiveFaultsFail()
        Dim form = Start()
        Kies(form, form.mn3)
        ' Four wrong keys before the series still pass with "+", and the run on mn3 below gives
        ' five and gets "-".
        Antwoord(form, "pppp" & Reeks3)
        Assert.True(form.picFier.Visible)
        Assert.Equal("Vier   fouten ! Toch nog goed gewerkt,", form.lbEv1.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("3-PRODUCTEN TOT 20", CStr(row("proef")))
        Assert.Equal("+", CStr(row("voldoende")))

        ' Choosing mn3 again restarts series 3. The second row records fout 5, not 4 plus 5.
        Kies(form, form.mn3)
        Antwoord(form, "ppppp" & Reeks3)
        Assert.True(form.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 3.", form.lbEv3.Text)
        row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", CStr(row("voldoende")))
        Assert.Equal(5L, CLng(row("fout")))
        Sluit(form)
    End Sub

    <Fact>
    Public Sub Series4FillsTwoSheetsOfSums()
        Dim form = Start()
        Kies(form, form.mn4)
        Antwoord(form, "1")
        ' Typed digits are added before the "?" until the answer is complete. 14 needs "1" and
        ' then "4".
        Assert.Equal("7 x 2 = 1?", form.lb1.Text)
        Antwoord(form, Blad1.Substring(1))
        Assert.Equal("201", form.lbTel4.Text)
        Assert.Equal("2 x 5 = ?", form.lb1.Text)
        Assert.Equal("8 x 2 = ", form.lb20.Text)
        ' The second sheet starts the same way with its first digit, so Blad2 also goes on from
        ' Substring(1).
        Antwoord(form, "1")
        Assert.Equal("2 x 5 = 1?", form.lb1.Text)
        Antwoord(form, Blad2.Substring(1))
        Assert.Equal("8 x 2 = 16", form.lb20.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("4-PRODUCTEN TOT 20", CStr(row("proef")))
        Assert.Equal(60L, CLng(row("goed")))
        Sluit(form)
    End Sub

    <Fact>
    Public Sub Series5IsTimedAndWritesItsTime()
        Dim form = Start()
        Kies(form, form.mn5)
        Assert.True(form.info1a.Visible)
        Antwoord(form, "2")
        Assert.Equal("2", form.p1.Text)
        Assert.Equal("1 x 2  =", form.oef1.Text)
        Assert.Equal("2 x 4", form.oefx.Text)
        Assert.Equal("", form.oef0.Text)
        ' The first tChrono tick shows the time in lbTijd1 and hides the info panel.
        Tick(form.tChrono)
        Assert.True(form.lbTijd1.Visible)
        Assert.False(form.info1a.Visible)
        Assert.Equal(CStr(Chrono), form.lbTijd1.Text)

        Antwoord(form, Reeks5.Substring(1))
        Assert.Equal("10", form.v40.Text)
        Assert.Equal("402", form.lbTel5.Text)
        Assert.False(form.tChrono.Enabled)
        Assert.True(form.evaluatiepanel1a.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.Ev1.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("5-PRODUCTEN TOT 20", CStr(row("proef")))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(CLng(Chrono), CLng(row("tijd")))
        Assert.Equal("+", CStr(row("tempo")))
        Sluit(form)
    End Sub

    <Fact>
    Public Sub Series5FinishedInExactlyFiveMinutesGetsTheTempoMark()
        Dim form = Start()
        Kies(form, form.mn5)
        Antwoord(form, "2")
        form.tChrono.Stop()  ' its ticks come by hand, so no second passes while the rest is answered
        ' Setting Chrono to 299 and then one tick gives 300 seconds, exactly five minutes, and
        ' that time must still earn "+" in the tempo column.
        Chrono = 299
        Tick(form.tChrono)
        Assert.Equal("300", form.lbTijd1.Text)
        Antwoord(form, Reeks5.Substring(1))
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("5-PRODUCTEN TOT 20", CStr(row("proef")))
        Assert.Equal(300L, CLng(row("tijd")))
        Assert.Equal("+", CStr(row("tempo")))
        Sluit(form)
    End Sub

    <Fact>
    Public Sub WrongKeyDoesNotSetTheRightAnswerSound()
        Dim form = Start()
        form.Timer100.Stop()  ' its ticks come by hand, so none clears the cross before it is seen
        ' None of these keys is the "2" that series 1 expects first, so each one must show foutx.
        For Each key As Control In {form.Klik3, form.Klik9, form.Klik0, form.maal}
            Click(key)
            Assert.True(form.foutx.Visible)
            Assert.NotEqual("C:\Cyrono-cd\Geluiden\Media\goed3.wav", form.audio.URL)
            Tick(form.Timer100)
        Next
        Sluit(form)
    End Sub

    <Fact>
    Public Sub ReportStartsTheReportProgram()
        Dim form = Start()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-w.exe"))
        Sluit(form)
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Start()
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)

        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Assert.False(form.punten.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        Assert.True(form.punten.Visible)
        Sluit(form)
    End Sub

    <Fact>
    Public Sub SoundCanBeSwitchedOffAndOn()
        Dim form = Start()
        Click(form.btAan)
        Assert.False(form.aan.Visible)
        Assert.True(form.btUit.Visible)
        Antwoord(form, "9")
        ' Appending "" turns a Nothing URL into "", so both an unset sound and an empty one match
        ' while the sound is off.
        Assert.Equal("", form.audio.URL & "")
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Antwoord(form, "9")
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\fout2.wav", form.audio.URL)
        Antwoord(form, "2")
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\goed3.wav", form.audio.URL)
        Sluit(form)
    End Sub

    <Fact>
    Public Sub StopButtonAndStopMenuEndTheProgram()
        Const Programma = "C:\Cyrono-cd\wiskunde\14-Producten-tot-20.exe"
        ' Each lambda is one step on the running program. Control results are clicked, and strings
        ' are typed text or keys.
        Assert.True(EndsOnClick(Of maal_tot_20)(Programma, Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab",
                                                Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
        ' Menu, then its last entry "Stoppen" (mnStop)
        Assert.True(EndsOnClick(Of maal_tot_20)(Programma, Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab",
                                                Function(f) "type Peeters", Function(f) f.btSluit,
                                                Function(f) "mousemove " & f.MenuStrip1.PointToScreen(f.mn0.Bounds.Location).X + 10 & " " & f.MenuStrip1.PointToScreen(f.mn0.Bounds.Location).Y + 10 & " click 1",
                                                Function(f) "key Up", Function(f) "key Return"))
    End Sub

End Class
