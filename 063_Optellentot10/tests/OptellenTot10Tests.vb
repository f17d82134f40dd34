' Drives the plus_tot_10 form through its five sets of sums up to 10 by clicking its controls and
' ticking its timers by hand, then checks labels, visibility and the result row in
' wiskundepunten.sdf. Antwoord is the one step that all play goes through: it clicks a number,
' lets Timer100 and, when it is enabled, Timer1600 advance the exercise, and presses btOef between
' exercises. Speel feeds Antwoord a number of wrong clicks and then a whole answer array. The
' Reeks arrays are the shared state, one per set, in the order the form asks for the numbers. Each
' test works on its own form from Open or Begin and closes it at the end.
Imports Optellen_tot_10
Imports Xunit

Public Class OptellenTot10Tests

    ' The right number of every step of each set, exercise after exercise.
    Private ReadOnly Reeks1 As Integer() = {3, 2, 3, 2, 5, 2, 3, 5, 4, 5, 4, 5, 9, 5, 4, 9, 7, 3, 7, 3, 10, 3, 7, 10,
                                            6, 0, 6, 0, 6, 0, 6, 6, 2, 6, 2, 6, 8, 6, 2, 8}
    Private ReadOnly Reeks2 As Integer() = {4, 3, 4, 3, 7, 3, 4, 3, 4, 7, 6, 2, 6, 2, 8, 2, 6, 2, 6, 8,
                                            4, 6, 4, 6, 10, 6, 4, 6, 4, 10, 5, 0, 5, 0, 5, 3, 3, 3, 3, 6}
    ''' <summary>
    ''' Reeks3 holds 50 steps rather than 40, yet a flawless run of set 3 is still expected to end
    ''' with lbGoed at 40, so not every step here adds a right answer.
    ''' </summary>
    Private ReadOnly Reeks3 As Integer() = {4, 3, 7, 3, 4, 7, 3, 7, 3, 4, 3, 5, 8, 5, 3, 8, 5, 8, 5, 3, 7, 2, 9, 2, 7, 9, 2, 9, 2, 7,
                                            6, 3, 9, 3, 6, 9, 3, 9, 3, 6, 8, 2, 10, 2, 8, 10, 2, 10, 2, 8}
    Private ReadOnly Reeks4 As Integer() = {9, 4, 5, 9, 5, 9, 5, 3, 2, 5, 2, 5, 10, 6, 4, 10, 6, 4, 10, 7, 2, 5, 7, 2, 5, 7,
                                            10, 3, 7, 10, 3, 7, 10, 6, 4, 2, 6, 4, 2, 6}
    Private ReadOnly Reeks5 As Integer() = {5, 7, 9, 6, 10, 10, 6, 8, 6, 9, 3, 9, 7, 9, 9, 8, 10, 5, 2, 6,
                                            10, 5, 7, 10, 8, 7, 9, 10, 7, 4, 10, 5, 8, 6, 10, 9, 9, 10, 8, 8}

    ' One click on a number; a right one lets Timer1600 take the next step, and between two
    ' exercises the pupil clicks VOLGENDE OEFENING.
    Private Sub Antwoord(form As Optellen_tot_10.plus_tot_10, n As Integer)
        ' Controls(name) finds the button by its Name inside the Klik container, so a KlikN must
        ' exist there for n; 10 looks up Klik10.
        Click(form.Klik.Controls("Klik" & n))
        Tick(form.Timer100)
        ' A right number leaves Timer1600 enabled, as the test below shows; ticking it only when
        ' it is enabled means a wrong click takes no timer step.
        If form.Timer1600.Enabled Then Tick(form.Timer1600)
        ' btOef shows between two exercises; clicking it and ticking Timer100 again brings up the
        ' next exercise before the next number arrives.
        If form.btOef.Visible Then Click(form.btOef)
        Tick(form.Timer100)
    End Sub

    Private Sub Speel(form As Optellen_tot_10.plus_tot_10, reeks As Integer(), fouten As Integer)
        ' The mistakes all come first and all use 1, which appears in none of the Reeks arrays, so
        ' each click is wrong and the first step keeps waiting; fouten 3 gives three 1s before
        ' Reeks5's first 5.
        For i As Integer = 1 To fouten
            Antwoord(form, 1)
        Next
        For Each n In reeks
            Antwoord(form, n)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSetOne()
        ' The form from Open still shows the name panel, so this test enters the names itself: Tim
        ' alone is refused, btOK closes the hint, and once Peeters is added the panel closes and
        ' set 1 waits at step 1.
        Dim form = Open(Of Optellen_tot_10.plus_tot_10)()
        Tick(form.Timer100)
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
        Assert.True(form.picmeisje3.Visible)
        Assert.True(form.hokbget.Visible)
        Assert.Equal("?", form.hokbget.Text)
        Assert.Equal("0", form.lbGoed.Text)
        Assert.False(form.btHier.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Dim form = Begin(Of Optellen_tot_10.plus_tot_10)()
        ' 3 is Reeks1's first step, so set 1 now has an exercise under way, which the menu items
        ' must clear.
        Antwoord(form, 3)
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5}
        Dim panel = {form.Panel1, form.Panel2, form.Panel3, form.Panel4, form.Panel5}
        ' Going from set 5 down to set 1 ends on set 1, which the checks after the loop rely on;
        ' each pass expects only the chosen set's counter at 1 and only its panel shown.
        For i As Integer = 4 To 0 Step -1
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("0", form.lbGoed.Text)
            For j As Integer = 0 To 4
                Assert.Equal(If(i = j, "1", "0"), teller(j).Text)
                Assert.Equal(i = j, panel(j).Visible)
            Next
        Next
        ' set 1 again: the exercise that was begun starts blank
        Assert.Equal("?", form.hokbget.Text)
        Assert.False(form.p1.Visible)
        Click(form.mn2)
        Tick(form.Timer100)
        Assert.Equal("?", form.get1.Text)
        Assert.True(form.blij4.Visible)
        Click(form.mn3)
        Tick(form.Timer100)
        Assert.Equal("?", form.lbTerm1.Text)
        Assert.True(form.Rood4.Visible)
        Assert.False(form.Rood5.Visible)
        Click(form.mn4)
        Tick(form.Timer100)
        ' 5 + 4 matches Reeks4's first step 9, and 2 + 3 below matches Reeks5's first step 5.
        Assert.Equal("5 + 4", form.oef.Text)
        Assert.True(form.btHier.Visible)
        Click(form.mn5)
        Tick(form.Timer100)
        Assert.Equal("2 + 3", form.somx.Text)
        Assert.False(form.btHier.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongNumberCountsAMistakeRightNumberTakesTheNextStep()
        Dim form = Begin(Of Optellen_tot_10.plus_tot_10)()
        ' 1 is wrong where Reeks1 asks for 3: the counter stays at 1, lbFout goes to 1 and the
        ' hint raad2 appears.
        Click(form.Klik1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad2.Visible)
        ' The right 3 moves lbTel1 to 2 and fills hokbget; lbGoed, lbTot and lbOp then read 1, 1
        ' and 2.
        Click(form.Klik3)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("3", form.hokbget.Text)
        Assert.False(form.raad2.Visible)
        Assert.True(form.raad1.Visible)
        Assert.True(form.KlikX.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.Timer1600.Enabled)
        Tick(form.Timer1600)
        Assert.False(form.KlikX.Visible)
        Assert.True(form.picmeisje5.Visible)
        Assert.Equal("?", form.hokpget.Text)
        ' 2 is Reeks1's second step, which brings lbTel1 to 3, where 3 is due.
        Antwoord(form, 2)
        ' the second number where the first belongs: a hint, no mistake
        Click(form.Klik2)
        Tick(form.Timer100)
        Assert.True(form.raad5.Visible)
        Assert.Equal("3", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachSetWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Optellen_tot_10.plus_tot_10)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5}
        Dim reeksen = {Reeks1, Reeks2, Reeks3, Reeks4, Reeks5}
        ' All five sets run one after another on the same form, each started from its own menu
        ' item.
        For i As Integer = 0 To 4
            Click(menu(i))
            Tick(form.Timer100)
            Speel(form, reeksen(i), 0)
            Assert.True(form.evaluatiepanel.Visible)
            Assert.True(form.picBlij.Visible)
            Assert.Equal("40", form.lbGoed.Text)
            ' goed and fout are compared as Long, so CLng converts the cell values; the row should
            ' also carry the set number in proef and the names Tim and Peeters.
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith((i + 1) & "-PLUS TOT 10", CStr(row("proef")))
            Assert.Equal(40L, CLng(row("goed")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal("+", row("voldoende"))
            Assert.Equal("Tim", row("voornaam"))
            Assert.Equal("Peeters", row("achternaam"))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of Optellen_tot_10.plus_tot_10)()
        Click(form.mn5)
        Tick(form.Timer100)
        ' Three wrong clicks still pass (picFier, +) and four fail (picSip, -, fout 4), so for set
        ' 5 the line between + and - falls after three mistakes.
        Speel(form, Reeks5, 3)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        Click(form.mn5)
        Tick(form.Timer100)
        Speel(form, Reeks5, 4)
        Assert.True(form.picSip.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetFourShowsItsWorkedExampleOnRequest()
        Dim form = Begin(Of Optellen_tot_10.plus_tot_10)()
        Click(form.mn4)
        Tick(form.Timer100)
        Assert.True(form.raad4.Visible)
        Click(form.btHier)
        ' Timer1500 plays the example one tick at a time: the first tick sets kop to 9 and hides
        ' btHier, the fifth fills soom2, and the sixth clears both with lbTel4 still 1 and lbGoed
        ' 0, so the example counts as no answer.
        Tick(form.Timer1500)
        Assert.Equal("9", form.kop.Text)
        Assert.False(form.btHier.Visible)
        For i As Integer = 1 To 4
            Tick(form.Timer1500)
        Next
        Assert.Equal("9", form.soom2.Text)
        Tick(form.Timer1500)
        Assert.Equal("1", form.lbTel4.Text)
        Assert.Equal("?", form.kop.Text)
        Assert.Equal("", form.soom2.Text)
        Assert.True(form.btHier2.Visible)
        Assert.Equal("0", form.lbGoed.Text)
        ' without the example
        Click(form.mn4)
        Tick(form.Timer100)
        ' btHier1 skips the example: after one tick step 1 waits with raad3 shown, and answering 9
        ' moves lbTel4 to 2 and hides raad3.
        Click(form.btHier1)
        Tick(form.Timer1500)
        Assert.Equal("1", form.lbTel4.Text)
        Assert.True(form.raad3.Visible)
        Antwoord(form, 9)
        Assert.Equal("2", form.lbTel4.Text)
        Assert.False(form.raad3.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        ' btAan turns the correction sound off, so the right 3 below leaves audio.URL empty.
        Dim form = Begin(Of Optellen_tot_10.plus_tot_10)()
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.Klik3)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        ' With the sound back on, the wrong 1 and 9 still leave the URL empty, and only 2,
        ' Reeks1's second step, sets goed1.wav; no timer is ticked between these clicks.
        Click(form.Klik1)
        Click(form.Klik9)
        Assert.Equal("", form.audio.URL)
        Click(form.Klik2)
        Assert.EndsWith("goed1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of Optellen_tot_10.plus_tot_10)()
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Optellen_tot_10.plus_tot_10)()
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
    ''' The steps run in the given order: type Tim in tbNaam, press Tab, type Peeters, close the
    ''' name panel with btSluit, then click btStop.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Optellen_tot_10.plus_tot_10)("C:\Cyrono-cd\wiskunde\03-Optellen-tot-10.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                                 Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
