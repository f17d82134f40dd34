' Tests the addition form through its controls with xUnit, stepping it by clicks and timer ticks
' in a fixed order instead of waiting for real timers. Started accepts a name and runs one
' Timer100 tick, so exercise 1 is open. Answer pairs a tile click with the Timer100 tick that
' scores it and the step-timer tick that brings the next sum. Longer tests follow a whole series
' to the counter value "22", the Timer1000 evaluation and the result row read back from the score
' database.
Imports Optellen_tot_20_mb_zb
Imports Xunit

Public Class Optellentot20mbzbTests

    ''' <summary>Opens the form and enters the name; exercise 1 then opens on the next Timer100 tick.</summary>
    Private Shared Function Started() As plus_tot_20_mb_zb
        Dim f = Open(Of plus_tot_20_mb_zb)()
        ' A first name and a family name are both needed;
        ' NameEntryRefusesAnEmptyNameThenOpensExercise1 shows that an empty one is refused.
        f.tbNaam.Text = "Anna" : f.tbFam.Text = "Peeters"
        Click(f.btSluit)
        ' After the name is accepted, this single tick turns lbTel1 into "1" and fills the first
        ' sum.
        Tick(f.Timer100)
        Return f
    End Function

    ''' <summary>One click on a tile, then the ticks that score it and bring the next sum.</summary>
    Private Shared Sub Answer(f As plus_tot_20_mb_zb, tile As Label, stepTimer As Timer)
        Click(tile)
        ' Timer100 must tick first, because that tick scores the answer and enables the step timer
        ' whose tick then hides the mark and brings the next sum.
        Tick(f.Timer100)
        Tick(stepTimer)
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenOpensExercise1()
        Using f = Open(Of plus_tot_20_mb_zb)()
            f.tbFam.Text = "Peeters"
            Click(f.btSluit)
            ' An empty first name leaves the naampanel up and shows the Raad message with btOK,
            ' and clicking btOK hides the message again.
            Assert.True(f.Raad.Visible And f.btOK.Visible And f.naampanel.Visible)
            Click(f.btOK)
            Assert.False(f.Raad.Visible Or f.btOK.Visible)
            f.tbNaam.Text = "Anna" : f.tbFam.Text = ""
            Click(f.btSluit)
            ' An empty family name is refused in the same way.
            Assert.True(f.Raad.Visible And f.naampanel.Visible)
            Click(f.btOK)
            f.tbFam.Text = "Peeters"
            Click(f.btSluit)
            Tick(f.Timer100)
            Assert.False(f.naampanel.Visible)
            ' The accepted name reaches the evaluation label lbEv2.
            Assert.Equal("Anna !", f.lbEv2.Text)
            Assert.True(f.Panel1.Visible)
            Assert.Equal("1", f.lbTel1.Text)
            Assert.Equal("10 + ?   =    20", f.lb1a.Text)
            Assert.Equal("10", f.lb10.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(1, "10 + ?   =    20", "10")>
    <InlineData(2, "14 + 2", " 2 + 14")>
    <InlineData(3, "8 + 4", "+2   +2")>
    <InlineData(4, "15 + 3", "")>
    <InlineData(5, "12 + 5   =   ?", "17")>
    <InlineData(6, "14 + 3", "17 - 3")>
    Public Sub EachMenuItemOpensItsSet(n As Integer, firstSum As String, tile As String)
        Using f = Started()
            Dim menus = {f.mn1, f.mn2, f.mn3, f.mn4, f.mn5, f.mn6}
            Dim counters = {f.lbTel1, f.lbTel2, f.lbTel3, f.lbTel4, f.lbTel5, f.lbTel6}
            Click(menus(n - 1))
            Tick(f.Timer100)
            For i As Integer = 0 To 5
                Assert.Equal(If(i = n - 1, "1", "0"), counters(i).Text)
            Next
            ' Only exercise 4 uses Panel2, because Timer100 swaps the panels after its reset
            ' block.
            Assert.Equal(n = 4, f.Panel2.Visible)
            Assert.Equal(n <> 4, f.Panel1.Visible)
            If n = 4 Then
                Assert.Equal(firstSum, f.oef1.Text)
                Assert.Equal(Color.LightYellow, f.tb1a1.BackColor)
                Assert.Equal("", f.tb3c3.Text)
            Else
                ' Worked answers: 10 + ? = 20 is lb10 "10"; 14 + 2 reversed is lb3 " 2 + 14"; 8 +
                ' 4 in steps is lb5 "+2   +2"; 12 + 5 is lb13 "17"; 14 + 3 gives lb6 "17 - 3".
                ' Exercise 4 has no tile, which is why its array entry is Nothing.
                Assert.Equal(firstSum, f.lb1a.Text)
                ' The tile that answers the first sum of the set.
                Assert.Equal(tile, {f.lb10, f.lb3, f.lb5, Nothing, f.lb13, f.lb6}(n - 1).Text)
            End If
            ' Scores start at "0" for every set because Timer100 resets them on "1+".
            Assert.Equal("0", f.lbGoed.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnswersGiveFeedbackAndCountAndBringTheNextSum()
        Using f = Started()
            ' lb9 reads "9", which is wrong for 10 + ? = 20.
            Click(f.lb9)
            Assert.True(f.fout1.Visible)
            Tick(f.Timer100)
            Assert.True(f.raad4.Visible)
            Assert.Equal("1", f.lbTel1.Text)
            ' A wrong answer raises Fout and Op but not Tot, so Op counts every try.
            Assert.Equal({"0", "1", "0", "1"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
            Click(f.lb10)
            Assert.True(f.goed1.Visible)
            Tick(f.Timer100)
            Assert.False(f.raad4.Visible Or f.fout1.Visible)
            ' Timer2000 is the step timer here because lbTel1 is the only counter that does not
            ' read "0".
            Assert.True(f.raad1.Visible And f.Timer2000.Enabled)
            Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
            Tick(f.Timer2000)
            Assert.False(f.goed1.Visible Or f.raad1.Visible)
            Assert.Equal("2", f.lbTel1.Text)
            ' The counter moves to "2" and the second sum goes into lb2a.
            Assert.Equal("13 + ?   =   20", f.lb2a.Text)
        End Using
    End Sub

    ''' <summary>Exercise 1 to its end with 2 or 3 mistakes: from 3 mistakes the result is insufficient.</summary>
    <Theory>
    <InlineData(2, "+", "Twee fouten ! Toch goed gewerkt,")>
    <InlineData(3, "-", "Te veel fouten ! Goed nadenken,")>
    Public Sub Exercise1EndsWithTheEvaluationAndAResultRow(mistakes As Integer, enough As String, verdict As String)
        Using f = Started()
            ' Wrong presses come before any right one and enable no step timer, so a Timer100 tick
            ' each is enough.
            For i As Integer = 1 To mistakes
                Click(f.lb9)
                Tick(f.Timer100)
            Next
            ' There are twenty tiles, one per sum, ten for each half.
            Dim tiles = {f.lb10, f.lb7, f.lb3, f.lb13, f.lb16, f.lb2, f.lb8, f.lb4, f.lb15, f.lb1,
                         f.lb15, f.lb14, f.lb2, f.lb8, f.lb13, f.lb10, f.lb5, f.lb7, f.lb1, f.lb16}
            For Each tile In tiles
                Answer(f, tile, f.Timer2000)
                ' In the second half lb15 reads "19" instead of "15", so the tiles change once the
                ' counter reaches "11-".
                If f.lbTel1.Text = "11-" Then Assert.Equal("19", f.lb15.Text)
            Next
            Assert.Equal("22", f.lbTel1.Text)
            Assert.True(f.Timer1000.Enabled)
            Tick(f.Timer1000)
            Assert.True(f.evaluatiepanel.Visible)
            ' Two mistakes still count as enough ("+"), while three give "-" and picSip.
            Assert.Equal(enough = "-", f.picSip.Visible)
            Assert.Equal(verdict, f.lbEv1.Text)
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith("1-OPTELLEN TOT 20 MB-ZB", CStr(row("proef")))
            Assert.Equal({"20", CStr(mistakes), enough, "Anna", "Peeters"},
                         {CStr(row("goed")), CStr(row("fout")), CStr(row("voldoende")), CStr(row("voornaam")), CStr(row("achternaam"))})
        End Using
    End Sub

    <Fact>
    Public Sub Exercise4ChecksTypedAnswersAndMovesOn()
        Using f = Started()
            Click(f.mn4)
            Tick(f.Timer100)
            ' A wrong typed answer empties the box, shows the right value "5" in vb and turns the
            ' box LightSkyBlue. Timer80 then focuses such a box.
            f.tb1a1.Text = "4"
            Assert.Equal("", f.tb1a1.Text)
            Assert.Equal("5", f.vb.Text)
            Assert.Equal(Color.LightSkyBlue, f.tb1a1.BackColor)
            Tick(f.Timer100)
            Assert.Equal("1", f.lbFout.Text)
            ' A right typed answer moves lbTel4 on at once, without waiting for a tick, and marks
            ' the box LemonChiffon.
            f.tb1a1.Text = "5"
            Assert.Equal("2", f.lbTel4.Text)
            Assert.Equal(Color.LemonChiffon, f.tb1a1.BackColor)
            Tick(f.Timer100)
            Assert.Equal({"1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbOp.Text})
            ' Timer1000 is enabled through Timer100's goed1a branch, which belongs to exercise 4.
            Assert.True(f.Timer1000.Enabled And f.raad1.Visible)
            Tick(f.Timer1000)
            Assert.False(f.goed1a.Visible Or f.raad1.Visible Or f.evaluatiepanel.Visible)
            ' Setting the counter to "21" and ticking Timer1000 jumps to the last sum. There "2"
            ' in tb1a1 is taken (counter "22"), while "5" in tb1a2 is refused and vb shows both
            ' orders of the sum.
            f.lbTel4.Text = "21"
            Tick(f.Timer1000)
            f.tb1a1.Text = "2"
            f.tb1a2.Text = "5"
            Assert.Equal({"22", "", "2 + 7 of 7 + 2"}, {f.lbTel4.Text, f.tb1a2.Text, f.vb.Text})
        End Using
    End Sub

    ''' <summary>Exercise 6 wants both minus sums of each plus sum; a tile already taken counts as wrong.</summary>
    <Fact>
    Public Sub Exercise6TakesTwoMinusSumsPerSumToTheEnd()
        Using f = Started()
            Click(f.mn6)
            Tick(f.Timer100)
            ' "17 - 3" is the first minus sum for 14 + 3. The counter gets "1-" and the used tile
            ' is emptied.
            Answer(f, f.lb6, f.Timer4000)
            Assert.Equal("1-", f.lbTel6.Text)
            Assert.Equal("", f.lb6.Text)
            ' Clicking the emptied tile again counts as wrong and leaves the counter at "1-".
            Answer(f, f.lb6, f.Timer4000)
            Assert.Equal("1-", f.lbTel6.Text)
            Assert.Equal("1", f.lbFout.Text)
            ' "17 - 14" completes the pair, so the counter reaches "2" and the next plus sum
            ' appears.
            Answer(f, f.lb12, f.Timer4000)
            Assert.Equal("2", f.lbTel6.Text)
            Assert.Equal("12 + 7", f.lb2a.Text)
            ' There are 38 clicks, two for each of the 19 remaining sums.
            Dim pairs = {f.lb8, f.lb13, f.lb7, f.lb14, f.lb4, f.lb9, f.lb2, f.lb3, f.lb2, f.lb4, f.lb6, f.lb10, f.lb8, f.lb15, f.lb5, f.lb11, f.lb7, f.lb16,
                         f.lb5, f.lb7, f.lb2, f.lb3, f.lb8, f.lb10, f.lb1, f.lb4, f.lb13, f.lb15, f.lb6, f.lb13, f.lb4, f.lb5, f.lb7, f.lb16, f.lb8, f.lb15, f.lb2, f.lb3}
            For Each tile In pairs
                Answer(f, tile, f.Timer4000)
                If f.lbTel6.Text = "11--" Then Assert.Equal("12 - 4", f.lb5.Text)
            Next
            Assert.Equal("22", f.lbTel6.Text)
            Tick(f.Timer1000)
            Assert.True(f.evaluatiepanel.Visible And f.picBlij.Visible)
            ' Twenty sums with two minus sums each give 40 right answers; with the one wrong click
            ' that makes 41 tries.
            Assert.Equal({"40", "1", "41"}, {f.lbGoed.Text, f.lbFout.Text, f.lbOp.Text})
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith("6-OPTELLEN TOT 20 MB-ZB", CStr(row("proef")))
            Assert.Equal({"40", "1", "+"}, {CStr(row("goed")), CStr(row("fout")), CStr(row("voldoende"))})
        End Using
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Using f = Started()
            Assert.True(StartsOnClick(f.mnRapport, "Rapport-w.exe"))
        End Using
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Using f = Started()
            ' The website panel opens both from the menu item and from the webstek control.
            Click(f.mnWebstek)
            Assert.True(f.webpanel.Visible)
            Click(f.btCyronoStop)
            Assert.False(f.webpanel.Visible)
            Click(f.webstek)
            Assert.True(f.webpanel.Visible)
            Click(f.btCyronoStop)
            Click(f.mnAuteur)
            Assert.True(f.auteurspanel.Visible And f.btSluiten.Visible)
            Click(f.btSluiten)
            Assert.False(f.auteurspanel.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CorrectionSoundGoesOffAndOn()
        Using f = Started()
            ' btAan turns the sound off: aan is hidden, and Timer100 sets a sound only while aan
            ' is visible.
            Click(f.btAan)
            Assert.True(f.btUit.Visible And f.uit.Visible)
            Assert.False(f.aan.Visible Or f.btAan.Visible)
            f.audio.URL = ""
            Click(f.lb9)
            Tick(f.Timer100)
            Assert.Equal("", f.audio.URL)
            Click(f.btUit)
            Assert.True(f.aan.Visible And f.btAan.Visible)
            Click(f.lb9)
            Tick(f.Timer100)
            ' With the sound on again, each signal loads its own file: fout3 for a wrong answer
            ' and goed3 for a right one.
            Assert.Equal("C:\Cyrono-cd\Geluiden\Media\fout3.wav", f.audio.URL)
            Click(f.lb10)
            Tick(f.Timer100)
            Assert.Equal("C:\Cyrono-cd\Geluiden\Media\goed3.wav", f.audio.URL)
        End Using
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' The steps type both names before btSluit, since an empty name is refused.
        Assert.True(EndsOnClick(Of plus_tot_20_mb_zb)("C:\Cyrono-cd\wiskunde\12-Optellen-tot-20-mb-zb.exe",
                                                      Function(f) "type Anna", Function(f) "key Tab", Function(f) "type Peeters",
                                                      Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
