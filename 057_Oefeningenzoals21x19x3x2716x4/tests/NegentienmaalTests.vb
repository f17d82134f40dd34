' Drives the negentienmaal form through its name entry, its six exercise sets, the sound switches
' and the side panels, then checks label texts, visibility, counters and the row last stored in
' wiskundepunten.sdf. Kies chooses a set and Antwoord types a digit string. Both tick the timers
' by hand in a fixed order, so each test's steps follow the order the program's timers would
' produce. The Reeks constants hold every right digit of a set, so the stored right counts follow
' from their lengths. Every fact but the last closes its form at the end.
Imports Oefeningen_zoals_21x__19x__3x27__16x4
Imports Xunit

Public Class NegentienmaalTests

    ' The digits of each set in the order the boxes ask for them ("A" is the 10 button).
    ' Sets 1 and 2, a x bc: the round tens near bc (tens digit, 0), a times them (tens, 0), the step
    ' from there to bc, a times it, then the outcome (tens, units).
    Private Const Reeks1 As String = "20401242" & "20801484" & "30601262" & "20601363" & "30901393" & "40801282" & "20401242" & "20801484" & "40801282" & "30901393"
    ''' <summary>
    ''' For set 1's 2 x 21, the first group "20401242" reads 20, 40, 1, 2, 42, that is 40 + 2. For
    ''' set 2's 3 x 19, "20601357" reads 20, 60, 1, 3, 57, that is 60 - 3. In "20A01595", 5 x 20 =
    ''' 100 is typed as tens A, for 10, then 0.
    ''' </summary>
    Private Const Reeks2 As String = "20601357" & "20A01595" & "30601258" & "40801278" & "20801476" & "20401238" & "40801278" & "20601357" & "20A01595" & "30901387"
    ' Sets 4 and 5 as above, with a two-digit product in the second step.
    Private Const Reeks4 As String = "206051575" & "105021060" & "208041696" & "206082484" & "106053090" & "2080520A0" & "107042898" & "206041272" & "206072181" & "107021696"
    ''' <summary>
    ''' For set 4's 3 x 25, the first group "206051575" reads 20, 60, 5, 15, 75, that is 60 + 15.
    ''' Set 5 opens with 14 x 6 as "106042484", read as 10, 60, 4, 24, 84.
    ''' </summary>
    Private Const Reeks5 As String = "106042484" & "206061878" & "208031292" & "106063696" & "208041696" & "105073585" & "408081696" & "206041272" & "206072181" & "306071474"
    ' Sets 3 and 6: the outcome of each line of the list, twice ten lines.
    Private Const Reeks3 As String = "42845795938287786358" & "57954284877893825863"
    ''' <summary>
    ''' Set 3's first outcomes, 42 and 84, are 2 x 21 and 4 x 21, the first two rows, and its second
    ''' half opens with 57 for 19 x 3. Set 6 opens with 60 for 5 x 12 and 72 for 3 x 24.
    ''' </summary>
    Private Const Reeks6 As String = "60729878907481969680" & "96857892747296849184"

    ''' <summary>
    ''' One Timer100 tick after the menu click is enough for the tests to read the new set's first
    ''' exercise.
    ''' </summary>
    Private Sub Kies(form As negentienmaal, menu As ToolStripMenuItem)
        Click(menu)
        Tick(form.Timer100)
    End Sub

    ' Clicks the digits, each followed by the timers as the program runs them.
    Private Sub Antwoord(form As negentienmaal, cijfers As String)
        For Each c In cijfers
            ' A maps to Klik10. Every other character is appended to "Klik" to give the name of
            ' the button looked up in the Klik container.
            Click(form.Klik.Controls(If(c = "A"c, "Klik10", "Klik" & c)))
            Tick(form.Timer100)
            ' Timer4000 is ticked before Timer1500 because Timer4000_Tick enables Timer1500 at
            ' step "201". This order lets both run after the same digit.
            If form.Timer4000.Enabled Then Tick(form.Timer4000)
            If form.Timer1500.Enabled Then Tick(form.Timer1500)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSetOne()
        Dim form = Open(Of negentienmaal)()
        ' With only a first name, btSluit leaves naampanel and Raad showing. btOK hides Raad, and
        ' once a family name is added, the next btSluit and Timer100 tick start set 1.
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
        Assert.True(form.Panel1.Visible)
        Assert.Equal("2 x 21", form.oef.Text)
        Assert.Equal("2", form.fac1e.Text)
        Assert.Equal("?", form.fac2t.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSetOnACleanSheet()
        Dim form = Begin(Of negentienmaal)()
        ' A right 2 followed by a wrong 5 leaves right and wrong counts behind, and choosing set 2
        ' must reset them to 0.
        Antwoord(form, "25")
        Kies(form, form.mn2)
        Assert.Equal("1", form.lbTel2.Text)
        Assert.Equal("0", form.lbTel1.Text)
        Assert.Equal("3 x 19", form.oef.Text)
        Assert.Equal("?", form.fac2t.Text)
        Assert.Equal("0", form.lbGoed.Text)
        Assert.Equal("0", form.lbFout.Text)
        Kies(form, form.mn3)
        Assert.Equal("1", form.lbTel3.Text)
        Assert.True(form.Panel2.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.Equal("2 x 21", form.lb1a.Text)
        Kies(form, form.mn4)
        Assert.Equal("1", form.lbTel4.Text)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("3 x 25", form.oef.Text)
        Kies(form, form.mn5)
        Assert.Equal("1", form.lbTel5.Text)
        Assert.Equal("14 x 6", form.oef.Text)
        Assert.Equal("6", form.fac1e.Text)
        Assert.Equal("", form.Klik10.Text)
        Kies(form, form.mn6)
        Assert.Equal("1", form.lbTel6.Text)
        Assert.True(form.Panel2.Visible)
        Assert.Equal("5 x 12", form.lb1a.Text)
        Kies(form, form.mn1)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("0", form.lbTel6.Text)
        Assert.Equal("2 x 21", form.oef.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongDigitShowsTheExampleRightDigitsFillTheSteps()
        Dim form = Begin(Of negentienmaal)()
        ' 5 is wrong at step 1, so lbTel1 stays at "1" while the mistake count rises.
        Antwoord(form, "5")
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.hulp.Visible)
        Assert.Contains("4 x 21", form.vb1.Text)
        Click(form.Klik2)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("2", form.fac2t.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.hulp.Visible)
        Assert.True(form.KlikX.Visible)
        Assert.True(form.Timer1500.Enabled)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer1500)
        Assert.False(form.raad1.Visible)
        Assert.False(form.KlikX.Visible)
        Antwoord(form, "0")
        Assert.Equal("0", form.fac2e.Text)
        ' These are digits 3 to 7 of set 1's first group "20401242". The final 2 is typed
        ' separately so that its effect can be checked on its own.
        Antwoord(form, "40124")
        Assert.Equal("2 x 21", form.oef0.Text)
        Assert.Equal("2", form.fac3.Text)
        Assert.Equal("4", form.prod3t.Text)
        ' the last digit ends the exercise, and the next one appears on a cleared sheet
        Antwoord(form, "2")
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal("4 x 21", form.oef.Text)
        Assert.Equal("4", form.fac1e.Text)
        Assert.Equal("?", form.fac2t.Text)
        Assert.Equal("", form.prod3e.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SetOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of negentienmaal)()
        ' Reeks1 has 80 digits and no wrong one, hence 80 right and 0 wrong in the stored row.
        Antwoord(form, Reeks1)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Assert.Equal("Tim !", form.lbEv2.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-OEFN ZOALS 21x 19x 3x27 16x4", CStr(row("proef")))
        Assert.Equal(80L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesStillPassFiveDoNot()
        Dim form = Begin(Of negentienmaal)()
        Kies(form, form.mn2)
        ' Each leading 0 reaches Klik0_Click while lbTel2 is at "1", a step no branch lists, so it
        ' counts as a mistake without moving the counter. Four mistakes still give "+" and five
        ' give "-", while the 80 right answers stay the same.
        Antwoord(form, "0000" & Reeks2)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        Kies(form, form.mn2)
        Assert.False(form.evaluatiepanel.Visible)
        Antwoord(form, "00000" & Reeks2)
        Assert.True(form.picSip.Visible)
        Assert.Contains("opnieuw  nummer 2", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("2-OEFN", CStr(row("proef")))
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(80L, CLng(row("goed")))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetThreeRunsThroughBothListsToItsEnd()
        Dim form = Begin(Of negentienmaal)()
        Kies(form, form.mn3)
        Antwoord(form, "4")
        Assert.Equal("4", form.t0.Text)
        Antwoord(form, "2")
        Assert.Equal("4 x 21", form.lb2a.Text)
        Assert.Equal("?", form.t0.Text)
        ' Characters 2 to 19 of Reeks3 finish the first ten rows after the 4 and 2 typed above,
        ' which brings lbTel3 to "101-".
        Antwoord(form, Reeks3.Substring(2, 18))
        ' the second list starts on a cleared sheet
        Assert.Equal("101-", form.lbTel3.Text)
        Assert.Equal("19 x 3", form.lb1a.Text)
        Assert.Equal("", form.lb2a.Text)
        Antwoord(form, Reeks3.Substring(20))
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("3-OEFN", CStr(row("proef")))
        ' Forty digits, two per row over twenty rows, give 40 right answers.
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal("+", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetsFourFiveAndSixEndWithTheirOwnResult()
        Dim form = Begin(Of negentienmaal)()
        ' The right counts are the answer lengths: ten nine-digit groups give 90 for sets 4 and 5,
        ' and twenty two-digit outcomes give 40 for set 6.
        For Each s In {New With {.Menu = form.mn4, .Cijfers = Reeks4, .Proef = "4-OEFN", .Goed = 90L},
                       New With {.Menu = form.mn5, .Cijfers = Reeks5, .Proef = "5-OEFN", .Goed = 90L},
                       New With {.Menu = form.mn6, .Cijfers = Reeks6, .Proef = "6-OEFN", .Goed = 40L}}
            Kies(form, s.Menu)
            Antwoord(form, s.Cijfers)
            Assert.True(form.picBlij.Visible)
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith(s.Proef, CStr(row("proef")))
            Assert.Equal(s.Goed, CLng(row("goed")))
            Assert.Equal(0L, CLng(row("fout")))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of negentienmaal)()
        ' btAan switches the correction sound off here, so a wrong 9 leaves audio.URL empty. After
        ' btUit, the same 9 and then a right 2 set it to the wrong and right sound files.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Antwoord(form, "9")
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Antwoord(form, "9")
        Assert.EndsWith("fout4.wav", form.audio.URL)
        Antwoord(form, "2")
        Assert.EndsWith("goed4.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of negentienmaal)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of negentienmaal)()
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Assert.True(form.btSluiten.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of negentienmaal)("C:\Cyrono-cd\wiskunde\54-Oefeningen-zoals-21x--19x--3x27--16x4.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                  Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
