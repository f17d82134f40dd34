' Drives the Tienreeks form through its exercises the way a pupil would: it clicks tiles, menu
' items and buttons, types into boxes and ticks the two timers by hand, then checks labels,
' panels, colours and the last stored result row. Begin enters both names to reach exercise one,
' and Kies switches exercise. Antwoord, Leg and Typ answer, and each click or typed answer is
' followed by a Timer100 tick and then a Timer1500 tick. The row and answer arrays hold the exact
' inputs that finish each exercise, so their lengths fix the goed counts the evaluation tests
' expect.
Imports Xunit
Imports TR = Tienreeks.tienreeks

Public Class TienreeksTests

    ' The rows each tile exercise lays, one tile text a click; btOef leads from one row to the next.
    Private ReadOnly Rijen1 As String() = {"0 1 2 3 4 5 6 7 8 9 10", "0 - 2 - 4 - 6 - 8 - 10", "- 1 - 3 - 5 - 7 - 9 10",
        "0 - - 3 - - 6 - - 9 -", "- 1 2 - 4 - - - 8 - -", "0 - - 3 - 5 - - 8 - -", "0 2 4 6 8 10", "1 3 5 7 9", "0 2 3 6 8 10", "0 1 2 4 7 8 10"}
    ''' <summary>
    ''' The same shapes, counted downwards, also come to 90 clicks.
    ''' </summary>
    Private ReadOnly Rijen2 As String() = {"10 9 8 7 6 5 4 3 2 1 0", "10 - 8 - 6 - 4 - 2 - 0", "10 9 - 7 - 5 - 3 - 1 -",
        "- 9 - - 6 - - 3 - - 0", "- - 8 - - - 4 - 2 1 -", "- - 8 - - 5 - 3 - - 0", "10 8 6 4 2 0", "9 7 5 3 1", "10 8 6 3 2 0", "10 8 7 4 3 1 0"}
    ''' <summary>
    ''' Three rows of eleven tiles, numbers and signs alike, give 33. This set is also laid with
    ''' mistakes in front.
    ''' </summary>
    Private ReadOnly Rijen4 As String() = {"3 < 5 < 6 < 7 < 8 < 10", "2 < 3 < 5 < 6 < 8 < 9", "0 < 2 < 4 < 6 < 8 < 10"}
    ''' <summary>
    ''' Three rows of eleven give 33 for exercise 5.
    ''' </summary>
    Private ReadOnly Rijen5 As String() = {"10 > 8 > 7 > 6 > 5 > 3", "9 > 8 > 7 > 5 > 3 > 2", "10 > 8 > 6 > 4 > 2 > 0"}
    ''' <summary>
    ''' Four rows of eleven, mixing rising and falling order, give 44.
    ''' </summary>
    Private ReadOnly Rijen6 As String() = {"4 < 5 < 6 < 8 < 9 < 10", "10 > 9 > 8 > 7 > 5 > 2", "10 > 8 > 6 > 4 > 2 > 0", "0 < 2 < 4 < 6 < 8 < 10"}
    ' The answers typed in exercises 7 and 8, each in the box that is yellow at that moment.
    Private ReadOnly Antwoorden7 As String() = {"6", "8", "8", "5", "7", "6", "7", "9", "10", "10", "8", "3", "4", "6", "7",
        "7", "9", "4", "5", "7", "5", "6", "7", "6", "8", "9", "2", "3", "5", "6"}
    ''' <summary>
    ''' Thirty answers, one per box, give goed 30. The fifth answer, 1, is the box that
    ''' ExerciseEight first fills wrongly with 4.
    ''' </summary>
    Private ReadOnly Antwoorden8 As String() = {"2", "4", "6", "8", "1", "3", "5", "7", "9", "9", "7", "5", "3", "1", "8",
        "6", "4", "2", "0", "9", "6", "3", "10", "5", "2", "4", "8", "3", "6", "9"}

    Private Function Begin() As TR
        ' Both names are filled before btSluit, so the name panel closes at once, and the Timer100
        ' tick lets exercise one come up.
        Dim form = Open(Of TR)()
        form.tbNaam.Text = "Tim"
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        Tick(form.Timer100)
        Return form
    End Function

    Private Sub Kies(form As TR, menu As ToolStripMenuItem)
        ' Tests read the new exercise's counters only after this Timer100 tick.
        Click(menu)
        Tick(form.Timer100)
    End Sub

    ' The visible tile of the lower row that shows this text.
    Private Function Tegel(form As TR, tekst As String) As Label
        ' First throws when no visible tile has the text, so calling Tegel alone serves as a check
        ' that a tile is on show. Hidden tiles with the same text are skipped.
        Return form.Panel1d.Controls.OfType(Of Label)().First(Function(l) l.Visible AndAlso l.Text = tekst)
    End Function

    Private Sub Antwoord(form As TR, target As Object)
        ' A click is judged only at the Timer100 tick, when counters and feedback change. The
        ' Timer1500 tick clears that feedback before the next answer.
        Click(target)
        Tick(form.Timer100)
        Tick(form.Timer1500)
    End Sub

    ' Lays the rows, with this many wrong clicks (a tile the first step does not take) first.
    Private Sub Leg(form As TR, rijen As String(), Optional fouten As Integer = 0, Optional fout As String = "")
        ' Wrong clicks come before any right one, so all of them fall on the first step. With
        ' Rijen4 that step needs 3, so 10 is wrong every time.
        For i As Integer = 1 To fouten
            Antwoord(form, Tegel(form, fout))
        Next
        For r As Integer = 0 To rijen.Length - 1
            ' A finished row waits for btOef, so each later row starts with that click; the first
            ' row needs none.
            If r > 0 Then Click(form.btOef)
            ' Splitting on single spaces makes each number, sign or dash its own tile click.
            For Each tekst In rijen(r).Split(" "c)
                Antwoord(form, Tegel(form, tekst))
            Next
        Next
    End Sub

    ' Types each answer into the box that is yellow, as the pupil finds it.
    Private Sub Typ(form As TR, paneel As Panel, antwoorden As String())
        For Each tekst In antwoorden
            ' Single throws unless exactly one box is yellow, or sky blue after a wrong answer. A
            ' mistaken box is therefore typed into again in place.
            Dim vak = paneel.Controls.OfType(Of TextBox)().Single(Function(t) t.BackColor = Color.LightYellow Or t.BackColor = Color.SkyBlue)
            ' The text grows one character at a time, as keystrokes would give it, so "10" passes
            ' through "1" first.
            For n As Integer = 1 To tekst.Length
                vak.Text = tekst.Substring(0, n)
            Next
            Tick(form.Timer100)
            Tick(form.Timer1500)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        ' Here Timer100 ticks before any name is entered. btSluit with the surname missing only
        ' shows Raad while the name panel stays.
        Dim form = Open(Of TR)()
        Tick(form.Timer100)
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.False(form.evaluatiepanel.Visible)
        Assert.Equal("0+", form.lbTel1.Text)
        ' Once the name is accepted, exercise 1's lower row shows its eleven tiles in this fixed
        ' order and lbEv2 greets the first name.
        Assert.Equal("5 6 4 2 7 3 0 10 8 1 9", String.Join(" ", {form.lb1, form.lb2, form.lb3, form.lb4, form.lb5, form.lb6, form.lb7, form.lb8, form.lb9, form.lb10, form.lb11}.Select(Function(l) l.Text)))
        Assert.Equal("Tim !", form.lbEv2.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin()
        ' Each tile exercise must start with counter 0+, both panels shown, no help button and its
        ' first tile visible.
        Dim tegels = {form.mn1, form.mn2, form.mn4, form.mn5, form.mn6}
        Dim tellers = {form.lbTel1, form.lbTel2, form.lbTel4, form.lbTel5, form.lbTel6}
        Dim eersten = {"0", "10", "3", "10", "4"}
        For i As Integer = 0 To 4
            Kies(form, tegels(i))
            Assert.Equal("0+", tellers(i).Text)
            Assert.True(form.Panel01.Visible And form.Panel1d.Visible)
            Assert.False(form.bthulp.Visible)
            Tegel(form, eersten(i))
        Next
        ' Exercise 3 hides the lower row and shows help and lbx, which asks 2 first.
        Kies(form, form.mn3)
        Assert.Equal("1", form.lbTel3.Text)
        Assert.Equal("0", form.lbTel6.Text)
        Assert.True(form.lbx.Visible And form.bthulp.Visible)
        Assert.False(form.Panel1d.Visible)
        Assert.Equal("2", form.lbx.Text)
        ' Exercises 7 and 8 each switch to their own panel of boxes, with the first box yellow.
        Kies(form, form.mn7)
        Assert.Equal("1", form.lbTel7.Text)
        Assert.True(form.Panel02.Visible)
        Assert.False(form.Panel01.Visible)
        Assert.Equal(Color.LightYellow, form.tb1.BackColor)
        Kies(form, form.mn8)
        Assert.Equal("1", form.lbTel8.Text)
        Assert.True(form.Panel03.Visible)
        Assert.False(form.Panel02.Visible)
        Assert.Equal(Color.LightYellow, form.tb1a.BackColor)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongTileCountsAMistakeRightTileFillsTheRow()
        Dim form = Begin()
        ' The first step of exercise 1 is 0, so 5 raises lbFout to 1 while the counter stays 0+.
        Click(Tegel(form, "5"))
        Tick(form.Timer100)
        Assert.True(form.raad3.Visible And form.fout1a.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("0+", form.lbTel1.Text)
        ' The right tile lands in lb0a. After it, lbGoed and lbTot read 1 and lbOp reads 2.
        Click(Tegel(form, "0"))
        Tick(form.Timer100)
        Assert.Equal("0", form.lb0a.Text)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.raad1.Visible And form.klikX.Visible)
        Assert.False(form.raad3.Visible Or form.fout1a.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        ' The Timer1500 tick clears the right-answer feedback.
        Tick(form.Timer1500)
        Assert.False(form.goed1a.Visible Or form.klikX.Visible Or form.raad1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub AFullRowWaitsForTheNextExerciseButton()
        Dim form = Begin()
        ' After the full first row btOef appears. Clicking it empties the upper row and rebuilds
        ' the lower one with dashes, with tile 1 hidden.
        Leg(form, {Rijen1(0)})
        Assert.Equal("10", form.lb10a.Text)
        Assert.True(form.goed3a.Visible And form.btOef.Visible)
        Click(form.btOef)
        Assert.False(form.btOef.Visible Or form.goed3a.Visible)
        Assert.Equal("", form.lb0a.Text)
        Assert.False(form.lb1.Visible)
        Assert.Equal("-", form.lb6.Text)
        Leg(form, {Rijen1(1)})
        Assert.Equal("0 - 2 - 4 - 6 - 8 - 10", String.Join(" ", {form.lb0a, form.lb1a, form.lb2a, form.lb3a, form.lb4a, form.lb5a, form.lb6a, form.lb7a, form.lb8a, form.lb9a, form.lb10a}.Select(Function(l) l.Text)))
        form.Close()
    End Sub

    <Fact>
    Public Sub EveryTileExerciseCanBeLaidToItsEvaluationAndResult()
        Dim form = Begin()
        Dim menus = {form.mn1, form.mn2, form.mn5, form.mn6}
        Dim rijen = {Rijen1, Rijen2, Rijen5, Rijen6}
        Dim proeven = {"1-TIENREEKS", "2-TIENREEKS", "5-TIENREEKS", "6-TIENREEKS"}
        ' These counts come from the arrays: 90 is 6×11+6+5+6+7, 33 is 3×11 and 44 is 4×11, all
        ' laid without mistakes.
        Dim goed = {90L, 90L, 33L, 44L}
        For i As Integer = 0 To 3
            Kies(form, menus(i))
            Leg(form, rijen(i))
            Assert.True(form.evaluatiepanel.Visible And form.picBlij.Visible)
            ' Read right after each exercise, so the newest row belongs to it.
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith(proeven(i), CStr(row("proef")))
            Assert.Equal(goed(i), CLng(row("goed")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal("Tim", row("voornaam"))
            Assert.Equal("Test", row("achternaam"))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin()
        Kies(form, form.mn4)
        ' With three wrong clicks the run still passes, showing picFier and storing voldoende +
        ' with fout 3 beside 33 right.
        Leg(form, Rijen4, 3, "10")
        Assert.True(form.picFier.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("4-TIENREEKS", CStr(row("proef")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal(33L, CLng(row("goed")))
        Assert.Equal(3L, CLng(row("fout")))
        ' Choosing the menu again hides the evaluation and restarts exercise 4.
        Kies(form, form.mn4)
        Assert.False(form.evaluatiepanel.Visible)
        ' A fourth mistake turns voldoende to - and shows picSip with a request to try again.
        Leg(form, Rijen4, 4, "10")
        Assert.True(form.picSip.Visible)
        Assert.Contains("op-nieuw", form.lbEv3.Text)
        Assert.Equal("-", LastResult("wiskundepunten.sdf")("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub TheTenFieldAsksNumberAfterNumberWithHelp()
        Dim form = Begin()
        Kies(form, form.mn3)
        Click(form.bthulp)
        Assert.True(form.hulp.Visible)
        Click(form.bthulp)
        Assert.False(form.hulp.Visible)
        ' lb1a is wrong while 2 is asked. Clicking lb2a then moves the question to 4 and leaves
        ' lb2a empty.
        Antwoord(form, form.lb1a)
        Assert.Equal("1", form.lbFout.Text)
        Antwoord(form, form.lb2a)
        Assert.Equal("4", form.lbx.Text)
        Assert.Equal("", form.lb2a.Text)
        ' Each pass clicks the tile whose name holds the number lbx asks. These 29 more right
        ' clicks make the stored 30 right and 1 wrong.
        For i As Integer = 2 To 30
            Antwoord(form, form.Panel1b.Controls("lb" & form.lbx.Text & "a"))
        Next
        Assert.True(form.evaluatiepanel.Visible And form.picBlij.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("3-TIENREEKS", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        Assert.Equal(1L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseSevenIsTypedBoxAfterBoxAndShowsTheRightNumberAfterAMistake()
        Dim form = Begin()
        Kies(form, form.mn7)
        ' The first box wants 6, so 5 makes the tick show 6 in getal, turn the box sky blue and
        ' count a mistake. Typ then finds that box by its colour.
        form.tb1.Text = "5"
        Tick(form.Timer100)
        Assert.True(form.getal.Visible)
        Assert.Equal("6", form.getal.Text)
        Assert.Equal(Color.SkyBlue, form.tb1.BackColor)
        Assert.Equal("1", form.lbFout.Text)
        Typ(form, form.Panel02, Antwoorden7)
        ' getal is hidden again once answering goes on, and the 30 answers are stored as goed 30.
        Assert.False(form.getal.Visible)
        Assert.True(form.evaluatiepanel.Visible And form.picBlij.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("7-TIENREEKS", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseEightFillsTheNumberLinesToTheEnd()
        Dim form = Begin()
        Kies(form, form.mn8)
        Typ(form, form.Panel03, Antwoorden8.Take(4).ToArray())
        ' The fifth box wants 1. A wrong 4 is wiped out, the box turns sky blue and getal shows 1.
        form.tb6a.Text = "4"
        Tick(form.Timer100)
        Assert.Equal("", form.tb6a.Text)
        Assert.Equal(Color.SkyBlue, form.tb6a.BackColor)
        Assert.Equal("1", form.getal.Text)
        Assert.Equal("1", form.lbFout.Text)
        Typ(form, form.Panel03, Antwoorden8.Skip(4).Take(5).ToArray())
        ' the second line starts on empty boxes
        Assert.Equal("11", form.lbTel8.Text)
        Assert.Equal("", form.tb1a.Text)
        Typ(form, form.Panel03, Antwoorden8.Skip(9).ToArray())
        Assert.True(form.evaluatiepanel.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("8-TIENREEKS", CStr(row("proef")))
        Assert.Equal(30L, CLng(row("goed")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin()
        ' btAan turns the correction sound off, so a wrong click leaves audio.URL empty. After
        ' btUit the same click loads fout2.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible And form.btUit.Visible)
        Click(Tegel(form, "5"))
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(Tegel(form, "5"))
        Tick(form.Timer100)
        Assert.EndsWith("fout2.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin()
        ' The report menu item must start Rapport-w.exe.
        Assert.True(StartsOnClick(form.mnRapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin()
        ' The label and the menu item open the same web panel, and its stop button closes it.
        ' btSluiten closes the author panel.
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
        ' The lambdas give the steps in order: type the name in tbNaam, tab, type the surname,
        ' confirm with btSluit, then click btStop. EndsOnClick must report that the program ended.
        Assert.True(EndsOnClick(Of TR)("C:\Cyrono-cd\wiskunde\01-Tienreeks.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                        Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
