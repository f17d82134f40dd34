' Drives the subtraction form only through its controls. Each fact opens a form, clicks buttons,
' keys and menu items, and raises timer ticks by hand. Every typed answer follows the same order:
' the click, then a Timer100 tick, then a Timer1500 tick, and Toets repeats this once per digit.
' Progress is read back from the step counters lbTel1 to lbTel9, one per series. A finished series
' is checked in the last row LastResult reads from wiskundepunten.sdf.
Imports Xunit

Public Class TETEmbTests

    ' The right digits of series 1 (six sums of 15 steps) and series 6 (ten sums of 4 steps).
    Private Const Reeks1 As String = "432820238320515512320313130228563930269620317634740237320416855650356530129722720527250545"
    Private Const Reeks6 As String = "5759262934353338181922274145555742481618"

    ' Clicks the digit keys one by one; after each answer the marks are cleared as Timer1500 does.
    Private Sub Toets(form As TE_TE_mb.TE_min_TE_mb, cijfers As String)
        For Each c As Char In cijfers
            ' The key is looked up by its control name inside the Klik container, so every
            ' character must be a digit: "7" finds Klik7.
            Click(form.Klik.Controls("Klik" & c))
            Tick(form.Timer100)
            Tick(form.Timer1500)
        Next
        Tick(form.Timer100)
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSeriesOne()
        ' Open leaves the name panel for this test to fill in; the other facts use Begin and never
        ' type a name.
        Dim form = Open(Of TE_TE_mb.TE_min_TE_mb)()
        form.tbNaam.Text = "Tim"
        ' With a first name but no family name, btSluit keeps naampanel open and shows Raad; btOK
        ' then only hides Raad.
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
        Assert.Equal("43 - 28", form.oef.Text)
        Assert.Contains("Tim", form.raad0.Text)
        ' the picture of 43: four tens, three ones
        Assert.True(form.tien4a.Visible)
        Assert.False(form.tien5a.Visible)
        Assert.True(form.een3a.Visible)
        Assert.False(form.een4a.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSeries()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8, form.mn9}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8, form.lbTel9}
        ' Series share panels in pairs: 1 and 2 on Panel01a, 3 and 4 on Panel01b, 5 and 6 on
        ' Panel01c, 7 and 8 on Panel02, and series 9 alone on Panel03.
        Dim paneel = {form.Panel01a, form.Panel01a, form.Panel01b, form.Panel01b, form.Panel01c, form.Panel01c, form.Panel02, form.Panel02, form.Panel03}
        Dim som = {"43 - 28", "78 - 39", "75 - 28", "95 - 37"}
        For i As Integer = 0 To 8
            Click(menu(i))
            Tick(form.Timer100)
            ' Series 8 begins at step 2 rather than 1, with its first sum already in lb2a.
            Assert.Equal(If(i = 7, "2", "1"), teller(i).Text)
            Assert.True(paneel(i).Visible)
            If i <= 3 Then Assert.Equal(som(i), form.oef.Text)
            Assert.Equal(i <= 3, form.oef.Visible)
            ' two steps in series 4: no third step
            If i = 2 Or i = 3 Then Assert.Equal(i = 2, form.Panel2a3.Visible)
        Next
        ' Once the other series have been opened, lbTel1 reads "0" rather than its starting "1".
        Assert.Equal("0", form.lbTel1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongDigitCountsAMistakeRightDigitFillsItsField()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        ' Klik9 is wrong for the first step of 43 - 28, so the counter stays at 1 while lbFout,
        ' fout1a and raad2 record the mistake.
        Click(form.Klik9)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.fout1a.Visible)
        Assert.True(form.raad2.Visible)
        Click(form.Klik4)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("4", form.t1.Text)
        Assert.True(form.raad1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        ' lbOp counts both clicks, while lbGoed and lbTot count only the right one.
        Assert.Equal("2", form.lbOp.Text)
        ' Timer1500 hides the marks of both answers but keeps the entered digit in t1.
        Tick(form.Timer1500)
        Assert.False(form.fout1a.Visible)
        Assert.False(form.goed1a.Visible)
        Assert.Equal("4", form.t1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesThreeFillsTheStepsThenTheNextSumFollows()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        Click(form.mn3)
        Tick(form.Timer100)
        ' Series 3 opens on 75 - 28, with its first number split over t1a and e1a.
        Assert.Equal("7", form.t1a.Text)
        Assert.Equal("5", form.e1a.Text)
        ' 75 - 20 = 55, 55 - 5 = 50, 50 - 3 = 47
        Toets(form, "205555550503474")
        Assert.Equal("0", form.e2a.Text)
        Assert.Equal("0", form.e3b.Text)
        Assert.Equal("0", form.e1c.Text)
        Assert.Equal("4", form.t3d.Text)
        ' The sixteenth digit finishes the last step, 50 - 3 = 47, and shows goed3b.
        Click(form.Klik7)
        Tick(form.Timer100)
        Assert.Equal("7", form.e3d.Text)
        Assert.True(form.goed3b.Visible)
        Tick(form.Timer1500)
        ' The next Timer1500 tick moves on to 57 - 39: the step fields are emptied and t1a takes
        ' the new first digit.
        Assert.Equal("57 - 39", form.oef.Text)
        Assert.Equal("", form.t3d.Text)
        Assert.Equal("", form.e2a.Text)
        Assert.Equal("5", form.t1a.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExchangeButtonsChangeATenForTenOnesAndBack()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        ' 43 - 20 = 23, 23 - 3 = 20: now a ten must be changed to take away 5
        Toets(form, Reeks1.Substring(0, 12))
        Assert.True(form.btt.Visible)
        ' Exchanging hides tien4a and shows ten ones in Panel1b, up to een10b, with raadx as a
        ' hint and bte to undo it.
        Click(form.btt)
        Assert.False(form.tien4a.Visible)
        Assert.True(form.tien3a.Visible)
        Assert.True(form.Panel1b.Visible)
        Assert.True(form.een10b.Visible)
        Assert.True(form.raadx.Visible)
        Assert.True(form.bte.Visible)
        Click(form.bte)
        Assert.True(form.tien4a.Visible)
        Assert.False(form.Panel1b.Visible)
        Assert.False(form.raadx.Visible)
        Assert.True(form.btt.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        Toets(form, Reeks1.Substring(0, 15))
        Assert.Equal("51 - 23", form.oef.Text)
        Toets(form, Reeks1.Substring(15))
        ' lbTel1 ends at 121 after only 90 typed digits, so it is not a count of keys pressed.
        Assert.Equal("121", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Contains("nummer 2", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-TE MIN TE MB", CStr(row("proef")))
        Assert.Equal(90L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesStillPassFiveDoNot()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        Click(form.mn6)
        Tick(form.Timer100)
        ' Four wrong nines come before the right digits; a wrong key leaves the step where it was,
        ' so Reeks6 still fits afterwards.
        Toets(form, "9999" & Reeks6)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' Clicking mn6 again restarts series 6 and hides the evaluation panel.
        Click(form.mn6)
        Tick(form.Timer100)
        Assert.False(form.evaluatiepanel.Visible)
        ' Five mistakes give "-" and picSip; the row holds 40 right answers, ten sums of four
        ' steps, and 5 wrong.
        Toets(form, "99999" & Reeks6)
        Assert.True(form.picSip.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("6-TE MIN TE MB", CStr(row("proef")))
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesSevenLinksARowToItsGroupAndTheNextRowComes()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        Click(form.mn7)
        Tick(form.Timer100)
        ' lb1 is a wrong choice for the first row and only counts a mistake; lb4 is right and
        ' moves lbTel7 to 2.
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Click(form.lb4)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel7.Text)
        ' The right choice starts Timer5000, whose tick handler at lbTel7 "2" writes 95 - 18 into
        ' lb2a and hides goed1.
        Assert.True(form.Timer5000.Enabled)
        Tick(form.Timer5000)
        Assert.Equal("95 - 18", form.lb2a.Text)
        Assert.False(form.goed1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesEightShowsItsFirstSumAndTakesItsRightChoice()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        Click(form.mn8)
        Tick(form.Timer100)
        Assert.Equal("95 - 18", form.lb2a.Text)
        Click(form.lb1)
        Tick(form.Timer100)
        ' Here lb1 is the right choice, moving lbTel8 from 2 to 3 without a mistake.
        Assert.Equal("3", form.lbTel8.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("0", form.lbFout.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesNineTakesTensThenOnesThenEmptiesForTheNextSum()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        Click(form.mn9)
        Tick(form.Timer100)
        ' Series 9 takes the answer as two keys: the tens digit goes into tien, then the ones
        ' digit into een.
        Click(form.Klik2)
        Tick(form.Timer100)
        Click(form.Klik7)
        Tick(form.Timer100)
        Assert.Equal("27", form.tien.Text & form.een.Text)
        Assert.Equal("2", form.lbTel9.Text)
        Tick(form.Timer1500)
        Assert.Equal("", form.tien.Text & form.een.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        ' btAan switches the correction sound off: uit and btUit appear, and a wrong key then
        ' leaves audio.URL empty.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.Klik9)
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        ' btUit switches it back on, so the same wrong key sets fout1.wav.
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.Klik9)
        Tick(form.Timer100)
        Assert.EndsWith("fout1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongDigitWithSoundOnGetsNoRightAnswerSound()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        form.Timer100.Stop()  ' its ticks come by hand, so none clears the cross before it is seen
        Assert.True(form.aan.Visible)
        ' Neither 1 nor 2 is right at the first step; two wrong keys in a row must each give the
        ' cross at the click and the error sound only after the Timer100 tick.
        For Each key In {form.Klik1, form.Klik2}
            Click(key)
            Assert.True(form.foutx.Visible)
            Assert.False(form.audio.URL.EndsWith("goed3.wav"))
            Tick(form.Timer100)
            Assert.EndsWith("fout1.wav", form.audio.URL)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of TE_TE_mb.TE_min_TE_mb)()
        ' webstek and mnWebstek open the same webpanel, and btCyronoStop closes it both times.
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        ' mnAuteur opens auteurspanel, which btSluiten closes.
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of TE_TE_mb.TE_min_TE_mb)("C:\Cyrono-cd\wiskunde\33-TE-TE-mb.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                           Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
