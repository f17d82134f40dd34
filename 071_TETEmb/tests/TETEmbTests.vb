' Drives the TE_plus_TE_mb form only through its own controls and timers. Each action is a click
' on a menu item, keypad digit or button, then a tick of Timer100 and, where it is enabled, a tick
' of Timer1500, before anything is checked. The counters lbTel1 to lbTel9 mark the active series
' and its step, and the tests read them together with the visible panels, the sum texts and the
' score labels. Whole series are typed digit by digit through Tik, and a finished series is
' checked in the row read back from wiskundepunten.sdf.
Imports Xunit

Public Class TETEmbTests

    ''' <summary>
    ''' Every series change goes through here: the menu click is followed by one Timer100 tick.
    ''' After that the tests expect the chosen counter at "1" and all other counters at "0".
    ''' </summary>
    Private Sub Start(form As TE_TE_mb.TE_plus_TE_mb, menu As ToolStripMenuItem)
        Click(menu)
        Tick(form.Timer100)
    End Sub

    ' Clicks the digits on the keypad, each followed by the ticks that the program gives it; a
    ' finished sum is followed by a click on Volgende oefening before the next digit.
    Private Sub Tik(form As TE_TE_mb.TE_plus_TE_mb, cijfers As String)
        ' The array is indexed by digit value, so toetsen(Val(c)) only hits the right key while
        ' the order stays Klik0 to Klik9.
        Dim toetsen = {form.Klik0, form.Klik1, form.Klik2, form.Klik3, form.Klik4, form.Klik5, form.Klik6, form.Klik7, form.Klik8, form.Klik9}
        ' Spaces only group the digits of one sum for reading. After Replace, each remaining
        ' character is one keypress, e.g. "6728 20" gives six presses.
        For Each c As Char In cijfers.Replace(" ", "")
            ' btOef only shows after a finished sum, so inside a sum this line does nothing, and
            ' the first digit of the next sum waits for the click.
            If form.btOef.Visible Then Click(form.btOef)
            Click(toetsen(Val(c)))
            Tick(form.Timer100)
            ' Timer1500 is ticked only when the digit enabled it, so its feedback is handled
            ' before the next digit is typed.
            If form.Timer1500.Enabled Then Tick(form.Timer1500)
        Next
    End Sub

    ' Series 6, 55 + 29 to 36 + 27: per sum the tens and units of A + rounded B, then of the sum.
    Private Const Reeks6 As String = "8584 9795 6562 8786 8883 6561 8481 7674 9994 6663"

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSeriesOne()
        Dim form = Open(Of TE_TE_mb.TE_plus_TE_mb)()
        form.tbNaam.Text = "Tim"
        ' With the family name still empty, btSluit leaves the name panel open and shows Raad;
        ' btOK then hides Raad again.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        ' Series 1 starts only after both names are filled, btSluit is clicked and Timer100 has
        ' ticked: counter 1, sum 67 + 28, and t1 asking "?".
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.Panel01a.Visible)
        Assert.Equal("67 + 28", form.oef.Text)
        Assert.Equal("?", form.t1.Text)
        ' the number images: 6 tens and 7 units, 2 tens and 8 units
        Assert.True(form.tien6a.Visible)
        ' The images show up to the digit and no further: for 67, tien6a shows and tien7a stays
        ' hidden; een7a shows and een8a stays hidden.
        Assert.False(form.tien7a.Visible)
        Assert.True(form.een7a.Visible)
        Assert.False(form.een8a.Visible)
        Assert.True(form.tien2b.Visible)
        Assert.False(form.tien3b.Visible)
        ' raad0b must carry the first name typed above.
        Assert.Contains("Tim", form.raad0b.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSeries()
        Dim form = Begin(Of TE_TE_mb.TE_plus_TE_mb)()
        ' menu, teller, paneel and eerste are parallel, with index i for series i + 1. Series 1
        ' and 2, 3 and 4, 5 and 6, and 7 and 8 share a panel; series 9 has Panel3.
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8, form.mn9}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8, form.lbTel9}
        Dim paneel As Panel() = {form.Panel01a, form.Panel01a, form.Panel01b, form.Panel01b, form.Panel01c, form.Panel01c, form.Panel02, form.Panel02, form.Panel3}
        ' Nothing for series 7 and 8 skips the "?" check for those two.
        Dim eerste = {form.t1, form.t1, form.t2a, form.t2a, form.fase1a, form.fase1a, Nothing, Nothing, form.tien}
        For i As Integer = 0 To 8
            Start(form, menu(i))
            Assert.Equal("1", teller(i).Text)
            Assert.True(paneel(i).Visible)
            If eerste(i) IsNot Nothing Then Assert.Equal("?", eerste(i).Text)
            For j As Integer = 0 To 8
                ' Every other counter must read "0", so starting one series also ends the one
                ' before it.
                If j <> i Then Assert.Equal("0", teller(j).Text)
            Next
        Next
        ' the sum of the menu's own example stands first in series 1 to 6
        Start(form, form.mn3)
        ' Series 3 sets the tens of A in t1a: 24 + 58 gives "2".
        Assert.Equal("24 + 58", form.oef.Text)
        Assert.Equal("2", form.t1a.Text)
        Start(form, form.mn5)
        Assert.Equal("67 + 28", form.raad3b.Text)
        ' Series 5 first adds the tens of B: 67 + 28 becomes 67 + 20.
        Assert.Equal("Ik denk: 67 + 20  =  ?", form.raad1a.Text)
        Start(form, form.mn7)
        Assert.Equal("37 + 19", form.lb1a.Text)
        ' Series 7 splits 19 into +10 +3 +6. Series 8's steps +20 -1 also come to 19.
        Assert.Equal("    +10      +3     +6", form.lb1.Text)
        Start(form, form.mn8)
        Assert.Equal("    +20      -1", form.lb1.Text)
        Start(form, form.mn9)
        ' Series 9 lists its sums from Oef1 (37 + 28) to Oef40 (67 + 28) and asks the first one in
        ' som1c.
        Assert.Equal("37 + 28", form.Oef1.Text)
        Assert.Equal("67 + 28", form.Oef40.Text)
        Assert.Equal("37 + 28 =", form.som1c.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongDigitCountsAMistakeRightDigitFillsTheStep()
        Dim form = Begin(Of TE_TE_mb.TE_plus_TE_mb)()
        Click(form.Klik5)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        ' 5 is not the tens digit 6 of 67, so the counter stays at 1 and lbFout counts 1.
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.Timer1500.Enabled)
        ' The Timer1500 tick hides the wrong-answer sign fout1a, so the step can be tried again.
        Tick(form.Timer1500)
        Assert.False(form.fout1a.Visible)
        Click(form.Klik6)
        Tick(form.Timer100)
        ' The right digit moves the counter to 2 and fills t1. After one mistake and one right
        ' digit, lbGoed and lbTot read 1 and lbOp reads 2.
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("6", form.t1.Text)
        Assert.True(form.raad1.Visible)
        Assert.Contains("Tim", form.raad1.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        ' Timer1500 and then Timer100 hide the praise and put "?" in the next field, e1.
        Tick(form.Timer1500)
        Tick(form.Timer100)
        Assert.False(form.raad1.Visible)
        Assert.Equal("?", form.e1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesOneFillsEachStepToItsEndAndSavesTheResult()
        Dim form = Begin(Of TE_TE_mb.TE_plus_TE_mb)()
        ' 67 + 20 = 87, 87 + 3 = 90, 90 + 5 = 95; the 0 of 20 and of 90 is typed as well
        Tik(form, "6728 20 87 8 3 90 5 95")
        ' stap1a and stap1b hold one digit each, so 20 reads back as "2" & "0".
        Assert.Equal("20", form.stap1a.Text & form.stap1b.Text)
        Assert.Equal("90", form.som2a.Text & form.som2b.Text)
        Assert.Equal("95", form.som3a.Text & form.som3b.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.btOef.Visible)
        ' Each sum takes 15 digits: 4 for the sum itself, then 2, 2, 1, 1, 2, 1 and 2 for the
        ' steps. The counter reads 21 when the sum is done.
        Assert.Equal("21", form.lbTel1.Text)
        Click(form.btOef)
        ' btOef clears the fields and shows the second sum, 46 + 37, with 4 tens shown for 46.
        Assert.Equal("46 + 37", form.oef.Text)
        Assert.Equal("?", form.t1.Text)
        Assert.Equal("", form.som3a.Text)
        Assert.True(form.tien4a.Visible)
        Assert.False(form.tien5a.Visible)
        ' 72 + 19 of the fifth sum asks the digit 1 four times
        Tik(form, "4637 30 76 7 4 80 3 83  3458 50 84 8 6 90 2 92  3939 30 69 9 1 70 8 78  7219 10 82 9 8 90 1 91")
        ' After five of the six sums, the evaluation panel is still hidden.
        Assert.False(form.evaluatiepanel.Visible)
        Tik(form, "5625 20 76 5 4 80 1 81")
        ' One more Timer100 tick shows the evaluation; the counter is back at 0 and btOef stays
        ' hidden.
        Tick(form.Timer100)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.False(form.btOef.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("0", form.lbTel1.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1.  Optellingen zoals  67 + 28", CStr(row("proef")))
        ' 90 right answers: six sums of 15 digits each, without a mistake.
        Assert.Equal(90L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesFourTakesOffWhatItAddedTooMuch()
        Dim form = Begin(Of TE_TE_mb.TE_plus_TE_mb)()
        Start(form, form.mn4)
        ' Series 4 rounds 39 up to 40, so the second operator reads "-" and Panel2a3 stays hidden.
        Assert.Equal("-", form.plus1b.Text)
        Assert.False(form.Panel2a3.Visible)
        ' 45 + 39: 45 + 40 = 85, 85 - 1 = 84
        Tik(form, "40 85 85 1 84 84")
        ' t3d and e3d hold the two digits of the answer 84.
        Assert.Equal("84", form.t3d.Text & form.e3d.Text)
        Assert.Equal("21", form.lbTel4.Text)
        Click(form.btOef)
        Assert.Equal("17 + 66", form.oef.Text)
        ' The next sum, 17 + 66, shows its first digit 1 in t1a, and no mistake was counted along
        ' the way.
        Assert.Equal("1", form.t1a.Text)
        Assert.Equal("0", form.lbFout.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesSevenLinksEachSumToItsGroup()
        Dim form = Begin(Of TE_TE_mb.TE_plus_TE_mb)()
        Start(form, form.mn7)
        ' lb4 is a wrong choice for the first sum. The click itself sets no sound; after the tick,
        ' lbFout is 1 and the counter stays at 1.
        Click(form.lb4)
        Assert.Equal("", form.audio.URL)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel7.Text)
        Tick(form.Timer1500)
        ' lb1 is right: counter 2, praise raad1 and Timer5000, whose tick shows the next sum, 54 +
        ' 28, in lb2a.
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel7.Text)
        Assert.True(form.raad1.Visible)
        Assert.True(form.Timer5000.Enabled)
        Tick(form.Timer5000)
        Assert.Equal("54 + 28", form.lb2a.Text)
        Assert.False(form.goed1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesNineWritesEachSumIntoTheList()
        Dim form = Begin(Of TE_TE_mb.TE_plus_TE_mb)()
        Start(form, form.mn9)
        ' 37 + 28 = 65: the answer lands in Is01 and the list moves on to 45 + 28, counter 2.
        Tik(form, "65")
        Assert.Equal("65", form.Is01.Text)
        Assert.Equal("45 + 28 =", form.som1c.Text)
        Assert.Equal("?", form.tien.Text)
        Assert.Equal("2", form.lbTel9.Text)
        ' 45 + 28 = 73, then 82 and 61. Is4 holds the fourth answer, and lbGoed counts 8, two
        ' digits per sum.
        Tik(form, "73 82 61")
        Assert.Equal("61", form.Is4.Text)
        Assert.Equal("8", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of TE_TE_mb.TE_plus_TE_mb)()
        Start(form, form.mn6)
        ' The first expected digit of series 6 is 8, the tens of 55 + 30 = 85. So each leading 1
        ' is one mistake before Reeks6 types every sum right.
        Tik(form, "111" & Reeks6)
        Tick(form.Timer100)
        ' Three mistakes next to 40 right digits still give "+".
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        Start(form, form.mn6)
        Assert.False(form.evaluatiepanel.Visible)
        ' Four mistakes give "-", picSip, and fout 4 in the saved row.
        Tik(form, "1111" & Reeks6)
        Tick(form.Timer100)
        Assert.True(form.picSip.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of TE_TE_mb.TE_plus_TE_mb)()
        ' btAan turns the sound off: uit and btUit show, and the right digit 6 then sets no sound.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.Klik6)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        ' btUit turns the sound on again, and the next right digit, the 7 of 67, sets goed3.wav.
        Click(form.Klik7)
        Assert.EndsWith("goed3.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongDigitsDoNotSetTheRightAnswerSound()
        Dim form = Begin(Of TE_TE_mb.TE_plus_TE_mb)()
        Assert.True(form.aan.Visible)
        ' None of these is the expected 6, so each of the nine presses is a mistake, with the
        ' sound on.
        Tik(form, "012345789")
        Assert.Equal("9", form.lbFout.Text)
        Assert.Equal("", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of TE_TE_mb.TE_plus_TE_mb)()
        ' The Rapport item must start Rapport-w.exe.
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of TE_TE_mb.TE_plus_TE_mb)()
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        ' btCyronoStop closes the panel whether webstek or mnWebstek opened it.
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        ' after an evaluation the author panel opens in front of it
        Start(form, form.mn6)
        Tik(form, Reeks6)
        Tick(form.Timer100)
        Assert.True(form.evaluatiepanel.Visible)
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        ' The author panel must lie on top of the evaluation panel at point (500, 300).
        Assert.Same(form.auteurspanel, form.GetChildAtPoint(New Point(500, 300)))
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' The steps type both names, close the name panel and click btStop, which must end the
        ' program started from this path.
        Assert.True(EndsOnClick(Of TE_TE_mb.TE_plus_TE_mb)("C:\Cyrono-cd\wiskunde\32-TE+TE-mb.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                            Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
