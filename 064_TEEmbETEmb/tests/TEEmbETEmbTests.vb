' These tests drive the TEplusEmb form through its own controls, with no user. Each click is
' followed by explicit timer ticks, so the marks that a timer would clear and the next step it
' would set appear in a fixed order. Kies, Toets and Vakken wrap the three click-and-tick
' patterns. The answer constants are shared by several tests. Results are read from the counter
' labels, the lbGoed and lbFout tallies, the evaluation panel and the last row written to
' wiskundepunten.sdf.
Imports Xunit

Public Class TEEmbETEmbTests

    ' The right digits of each exercise in the order the Klik handlers take them, and the right
    ' squares (lb1 to lb16) of exercises 4 and 5.
    Private Const Cijfers1 As String = "75310221212" & "68410441414" & "58510331313" & "47610111111" & "39710221212"
    ''' <summary>
    ''' Five blocks of 12 digits give 60 answers; the evaluation test expects goed to equal this
    ''' length when there are no mistakes.
    ''' </summary>
    Private Const Cijfers2 As String = "275330223232" & "368440444444" & "458550335353" & "547660116161" & "639770227272"
    ''' <summary>
    ''' Four blocks of 15 digits. The first block, minus its last "2", fills the four rows of the
    ''' first sum in the exercise 3 test.
    ''' </summary>
    Private Const Cijfers3 As String = "490902929268692" & "280803838357883" & "160602626235962" & "370704747476774"
    ''' <summary>
    ''' Eighty digits, two per sum for 40 sums (tens then ones); the first pair "21" lands in Is01
    ''' and the last pair "78" lands in Is40.
    ''' </summary>
    Private Const Cijfers6 As String = "21617432747297834173319342847153826463884194523281435492536351436242914286956778"
    ''' <summary>
    ''' Twenty squares, one per sum. The first entry, 9, is the right square after the wrong lb1 in
    ''' the squares test, and Skip(1).Take(9) continues from there.
    ''' </summary>
    Private ReadOnly Vakken4 As Integer() = {9, 13, 3, 1, 11, 8, 10, 8, 5, 4, 12, 2, 7, 10, 15, 6, 13, 3, 15, 14}
    ''' <summary>
    ''' Twenty squares for exercise 5, so a run without mistakes is expected to store goed as 20.
    ''' </summary>
    Private ReadOnly Vakken5 As Integer() = {1, 3, 6, 11, 13, 15, 16, 5, 2, 4, 7, 9, 14, 16, 16, 8, 14, 12, 6, 10}

    ''' <summary>
    ''' Chooses an exercise; tests read its counter and panel only after the Timer100 tick that
    ''' follows the menu click.
    ''' </summary>
    Private Sub Kies(form As TE_E_mb__E_TE_mb.TEplusEmb, menu As ToolStripMenuItem)
        Click(menu)
        Tick(form.Timer100)
    End Sub

    ' Clicks the digit keys one by one; after each answer Timer1500 clears the marks and sets what comes next.
    Private Sub Toets(form As TE_E_mb__E_TE_mb.TEplusEmb, cijfers As String)
        For Each c As Char In cijfers
            ' Each character must be a digit, because the button is found by the name "Klik" plus
            ' that character inside the Klik container.
            Click(form.Klik.Controls("Klik" & c))
            ' Tick order 100, 1500, 100 matches the manual steps in the exercise 1 test: show the
            ' mark, clear it, then set the next "?".
            Tick(form.Timer100)
            Tick(form.Timer1500)
            Tick(form.Timer100)
        Next
    End Sub

    ' Clicks the squares one by one; after each answer Timer4000 clears the marks.
    Private Sub Vakken(form As TE_E_mb__E_TE_mb.TEplusEmb, vakken As Integer())
        For Each v As Integer In vakken
            ' Values must lie in 1 to 16, since squares are named lb1 to lb16 inside Panel2;
            ' unlike Toets, no Timer100 tick follows Timer4000.
            Click(form.Panel2.Controls("lb" & v))
            Tick(form.Timer100)
            Tick(form.Timer4000)
        Next
    End Sub

    <Fact>
    Public Sub WindowOpensOnTheNamePanel()
        Dim form = Open(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        Tick(form.Timer100)
        Assert.True(form.naampanel.Visible)
        Assert.Equal(New Point(0, 0), form.naampanel.Location)
        ' Before any name is entered, the exercise 1 counter is still "0".
        Assert.Equal("0", form.lbTel1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        form.tbNaam.Text = "Tim"
        ' A first name alone is refused while tbFam is empty, so Raad and the name panel are both
        ' visible.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        ' btOK dismisses the refusal message and leaves the name panel in place.
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.Panel01a.Visible)
        Assert.Equal("?", form.een1.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6}
        ' Exercises 1 and 2 share Panel01a, and exercises 4 and 5 share Panel2.
        Dim paneel As Panel() = {form.Panel01a, form.Panel01a, form.Panel01b, form.Panel2, form.Panel2, form.Panel3}
        For i As Integer = 0 To 5
            Kies(form, menu(i))
            Assert.Equal("1", teller(i).Text)
            Assert.True(paneel(i).Visible)
        Next
        ' Choosing the later exercises sets exercise 1's counter back to "0".
        Assert.Equal("0", form.lbTel1.Text)
        Assert.Equal("?", form.tien.Text)
        ' exercise 2 shows 27 + 5: two tens and seven ones, and five ones
        Kies(form, form.mn2)
        Assert.Equal("?", form.tien1.Text)
        Assert.True(form.tien2a.Visible)
        Assert.False(form.tien3a.Visible)
        Assert.True(form.een7a.Visible)
        Assert.False(form.een8a.Visible)
        Assert.True(form.een5b.Visible)
        Assert.False(form.een6b.Visible)
        Kies(form, form.mn3)
        Assert.Equal("86 + 6", form.oef.Text)
        ' The question in oef is rebuilt from the tens and units labels of the first row.
        Assert.Equal("86 + 6", form.T3a.Text & form.E3a.Text & " + " & form.E3b.Text)
        Assert.Equal("?", form.E1b.Text)
        Assert.Equal("", form.somT1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneCountsAWrongDigitThenFillsTheStepsAndShowsTheNextSum()
        Dim form = Begin(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        ' 3 is not the first right digit (7 is), so only lbFout counts up and the counter stays at
        ' "1".
        Toets(form, "3")
        Assert.True(form.fout1a.Visible)
        Assert.True(form.raad4.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel1.Text)
        Click(form.Klik7)
        Tick(form.Timer100)
        Assert.Equal("7", form.een1.Text)
        Assert.True(form.goed1a.Visible)
        Assert.True(form.KlikX.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer1500)
        Tick(form.Timer100)
        Assert.False(form.KlikX.Visible)
        Assert.Equal("?", form.een2.Text)
        ' 7 + 5: 7 + 3 = 10, 10 + 2 = 12
        Toets(form, Cijfers1.Substring(1, 9))
        Assert.Equal("10", form.tien2.Text & form.een2x.Text)
        Assert.Equal("12", form.tien3.Text & form.een3x.Text)
        Click(form.Klik2)
        Tick(form.Timer100)
        Assert.Equal("12", form.somtien1.Text & form.someen1.Text)
        Assert.True(form.raad3.Visible)
        Tick(form.Timer1500)
        Tick(form.Timer100)
        ' the next sum, 6 + 8
        Assert.Equal("21", form.lbTel1.Text)
        Assert.Equal("?", form.een1.Text)
        Assert.Equal("", form.someen1.Text)
        Assert.True(form.een6a.Visible)
        Assert.False(form.een7a.Visible)
        Assert.True(form.een8b.Visible)
        Assert.False(form.een9b.Visible)
        ' All 11 digits of the first sum count as right; the earlier wrong 3 is kept in lbFout and
        ' not subtracted.
        Assert.Equal("11", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseThreeFillsItsFourRowsThenTheNextSumFollows()
        Dim form = Begin(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        Kies(form, form.mn3)
        ' Stops one digit short of the first sum so the fourth row can be checked while it still
        ' waits.
        Toets(form, Cijfers3.Substring(0, 14))
        Assert.Equal("86 + 4 = 90", form.T1a.Text & form.E1a.Text & " + " & form.E1b.Text & " = " & form.somT1.Text & form.somE1.Text)
        Assert.Equal("90 + 2 = 92", form.T2a.Text & form.E2a.Text & " + " & form.E2b.Text & " = " & form.somT2.Text & form.somE2.Text)
        Assert.Equal("6 + 86", form.E4a.Text & " + " & form.T4b.Text & form.E4b.Text)
        Assert.Equal("?", form.somE4.Text)
        Toets(form, "2")
        Assert.Equal("21", form.lbTel3.Text)
        Assert.Equal("78 + 5", form.oef.Text)
        Assert.Equal("?", form.E1b.Text)
        Assert.Equal("", form.somT4.Text & form.somE4.Text & form.E4a.Text)
        ' 15 right digits, one per digit of the first block.
        Assert.Equal("15", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseSixTakesTensThenOnesAndWritesEachResult()
        Dim form = Begin(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        Kies(form, form.mn6)
        Toets(form, "2")
        Assert.Equal("2", form.tien.Text)
        Assert.Equal("?", form.een.Text)
        ' 9 does not fit the units of 21, so lbFout counts it and the tens digit already given
        ' stays.
        Toets(form, "9")
        Assert.True(form.raad3a.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Toets(form, "1")
        Assert.Equal("21", form.Is01.Text)
        Assert.Equal("2", form.lbTel6.Text)
        Assert.Equal("?", form.tien.Text)
        Assert.Equal("", form.een.Text)
        Toets(form, "61")
        Assert.Equal("61", form.Is2.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExercisesFourAndFiveCountTheClickedSquares()
        Dim form = Begin(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        Kies(form, form.mn4)
        ' lb1 is wrong for the first sum, whose right square is 9.
        Vakken(form, {1})
        Assert.Equal("1", form.lbFout.Text)
        Click(form.lb9)
        Tick(form.Timer100)
        Assert.True(form.goed2.Visible)
        Assert.True(form.raad2.Visible)
        Assert.False(form.fout1.Visible)
        Assert.Equal("2", form.lbTel4.Text)
        ' Timer4000 is what hides the right mark again.
        Tick(form.Timer4000)
        Assert.False(form.goed2.Visible)
        ' after ten sums the second ten begin
        Vakken(form, Vakken4.Skip(1).Take(9).ToArray())
        ' Ten sums done; the trailing "-" marks the start of the second ten.
        Assert.Equal("11-", form.lbTel4.Text)
        Kies(form, form.mn5)
        Vakken(form, Vakken5.Take(10).ToArray())
        Assert.Equal("11-", form.lbTel5.Text)
        ' Ten right, not twenty, so choosing exercise 5 resets lbGoed.
        Assert.Equal("10", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        Toets(form, Cijfers1)
        ' After all 55 digits without a mistake, the counter reads "100" and the evaluation opens
        ' with the happy picture.
        Assert.Equal("100", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Tim !", form.lbEv2.Text)
        ' The evaluation text points to exercise 2 as the next one.
        Assert.Contains("nummer 2", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-TE+E  E+TE mb -- Optellingen zoals  8 + 7", CStr(row("proef")))
        Assert.Equal(55L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        Kies(form, form.mn4)
        ' Three wrong clicks on lb1 before the run; three mistakes still give "+" and picFier.
        Vakken(form, {1, 1, 1})
        Vakken(form, Vakken4)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' Choosing the exercise again hides the evaluation panel.
        Kies(form, form.mn4)
        Assert.False(form.evaluatiepanel.Visible)
        ' Four mistakes give "-", picSip and the advice to redo exercise 4; goed stays 20, one per
        ' sum.
        Vakken(form, {1, 1, 1, 1})
        Vakken(form, Vakken4)
        Assert.True(form.picSip.Visible)
        Assert.Contains("opnieuw  nummer 4", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        Assert.Equal(20L, CLng(row("goed")))
        form.Close()
    End Sub

    <Fact>
    Public Sub EveryOtherExerciseRunsToItsEvaluation()
        Dim form = Begin(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        Dim menu = {form.mn2, form.mn3, form.mn5, form.mn6}
        Dim nummer = {2, 3, 5, 6}
        Dim antwoorden = {Cijfers2, Cijfers3, "", Cijfers6}
        For i As Integer = 0 To 3
            Kies(form, menu(i))
            ' Exercise 5 is answered with squares, so its answer string is not used.
            If nummer(i) = 5 Then Vakken(form, Vakken5) Else Toets(form, antwoorden(i))
            Assert.True(form.evaluatiepanel.Visible)
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith(nummer(i) & "-TE+E  E+TE mb", CStr(row("proef")))
            Assert.Equal(0L, CLng(row("fout")))
            ' Each digit or square counts once, so goed equals the number of answers: 60, 60, 20
            ' and 80.
            Assert.Equal(CLng(If(nummer(i) = 5, 20, antwoorden(i).Length)), CLng(row("goed")))
        Next
        Assert.Equal("78", form.Is40.Text)
        ' After exercise 6 the evaluation says the pupil may stop instead of naming a next
        ' exercise.
        Assert.Equal("Je mag stoppen.", form.lbEv3.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        ' btAan turns the correction sound off and shows uit and btUit in its place.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Toets(form, "3")
        ' With the sound off, a wrong digit leaves audio.URL empty.
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Toets(form, "3")
        ' With the sound back on, a wrong digit loads fout1.wav.
        Assert.EndsWith("fout1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of TE_E_mb__E_TE_mb.TEplusEmb)()
        ' webstek and mnWebstek both open the same panel, and btCyronoStop closes it.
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

    <Fact>
    Public Sub StopEndsTheProgram()
        ' The steps go through name entry with a first and family name before btStop is clicked.
        Assert.True(EndsOnClick(Of TE_E_mb__E_TE_mb.TEplusEmb)("C:\Cyrono-cd\wiskunde\28-TE+E--E+TE-mb.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                             Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
