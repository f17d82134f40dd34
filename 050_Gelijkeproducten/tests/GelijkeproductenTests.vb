' Tests drive the gelijke_producten form by clicking its controls and ticking its timers by hand,
' so each step runs without waiting on real time. The Reeks tables give, step by step, the index
' of the button that answers a series, which Knoppen maps to controls and Antwoord turns into a
' click followed by both timer ticks. Speel chains those answers, optionally after wrong clicks,
' to reach a series' evaluation, whose stored row the tests read back from wiskundepunten.sdf. The
' two stop tests hand steps, either controls or xdotool word strings built by Punt and StopPunt,
' to EndsOnClick.
Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

Public Class GelijkeproductenTests

    ' The button (0 to 9, 10 = klik10, 11 = klik11, 12 = klik12) that answers each step of a series.
    ' Series 1 shows the products 4, 6, 8, 9, 10, 12, 16, 18, 20, 24, 30, 36, 40 on these buttons.
    Private Shared ReadOnly Reeks1 As Integer() = {1, 1, 1, 1, 5, 5, 5, 5, 9, 9, 9, 9, 0, 0, 0, 6, 6, 6,
        2, 2, 2, 2, 7, 7, 7, 7, 10, 10, 10, 10, 3, 3, 3, 11, 11, 11, 4, 4, 4, 4, 8, 8, 8, 8, 12, 12, 12, 12}
    ' Series 2: the tens and units digit of each product.
    Private Shared ReadOnly Reeks2 As Integer() = {1, 0, 1, 0, 1, 0, 1, 0, 1, 2, 1, 2, 1, 2, 1, 2, 2, 4, 2, 4, 2, 4, 2, 4,
        1, 8, 1, 8, 1, 8, 1, 8, 1, 6, 1, 6, 1, 6, 2, 0, 2, 0, 2, 0, 2, 0, 2, 4, 2, 4, 2, 4, 2, 4,
        3, 0, 3, 0, 3, 0, 3, 0, 4, 0, 4, 0, 4, 0, 4, 0, 3, 6, 3, 6, 3, 6}
    ' Series 3 and 4: the factors of 10, 20, 30, 40, 12, 18, 24, 16 and 36, one row each.
    Private Shared ReadOnly Reeks3 As Integer() = {10, 10, 1, 5, 2, 2, 5, 10, 10, 2, 5, 4, 4, 5, 10, 10, 3, 5, 6, 6, 5,
        10, 10, 4, 5, 8, 8, 5, 6, 6, 2, 3, 4, 4, 3, 9, 9, 2, 3, 6, 6, 3, 6, 6, 4, 3, 8, 8, 3, 8, 8, 2, 4, 4, 4, 4, 9, 6, 6}
    ' Series 5: the missing factor.
    Private Shared ReadOnly Reeks5 As Integer() = {1, 6, 3, 2, 2, 6, 3, 4, 6, 4, 8, 3, 4, 1, 2, 2, 8, 4,
        1, 8, 4, 2, 9, 2, 6, 3, 3, 10, 5, 6, 9, 1, 3, 9, 4, 6, 10, 1, 2, 5, 2, 10, 5, 4, 10, 4, 8, 5}

    ''' <summary>
    ''' The array order is the index scheme of the Reeks tables: indices 0 to 9 are Klik0 to Klik9,
    ''' and 10, 11 and 12 are klik10, klik11 and klik12.
    ''' </summary>
    Private Function Knoppen(form As Gelijke_producten.gelijke_producten) As Label()
        Return {form.Klik0, form.Klik1, form.Klik2, form.Klik3, form.Klik4, form.Klik5, form.Klik6, form.Klik7,
                form.Klik8, form.Klik9, form.klik10, form.klik11, form.klik12}
    End Function

    ' One answer as the program takes it: the click, the 10 ms timer, then the 1.5 s timer.
    Private Sub Antwoord(form As Gelijke_producten.gelijke_producten, knop As Integer)
        ' A right click enables Timer1500, whose tick shows the next exercise, so a step is only
        ' complete after both ticks.
        Click(Knoppen(form)(knop))
        Tick(form.Timer100)
        Tick(form.Timer1500)
    End Sub

    ' Plays a series to its end with this many wrong clicks (button 7, which no first step takes) first.
    Private Sub Speel(form As Gelijke_producten.gelijke_producten, reeks As Integer(), fouten As Integer)
        ' Each wrong click counts one mistake in lbFout; button 7 differs from the first answer of
        ' every series (1, 1, 10, 10, 1), so all of them count before play starts.
        For i As Integer = 1 To fouten
            Antwoord(form, 7)
        Next
        For Each knop In reeks
            Antwoord(form, knop)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSeriesOne()
        ' After the first Timer100 tick the name panel appears; with only the first name filled
        ' in, btSluit raises the Raad warning and keeps the panel open until btOK hides the
        ' warning.
        Dim form = Open(Of Gelijke_producten.gelijke_producten)()
        Tick(form.Timer100)
        Assert.True(form.naampanel.Visible)
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Tick(form.Timer100)
        ' Once both names are filled, the panel closes and series 1 starts at counter 1 with "1 x
        ' 6", whose answer 6 sits on Klik1, matching the first Reeks1 entry.
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1 x 6", form.lb1.Text)
        Assert.Equal("6", form.Klik1.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSeries()
        Dim form = Begin(Of Gelijke_producten.gelijke_producten)()
        Click(form.mn2)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel2.Text)
        ' Choosing a series clears the previous series' counter, so only the active series shows
        ' 1.
        Assert.Equal("0", form.lbTel1.Text)
        Assert.True(form.Panel1a.Visible)
        Assert.Equal("1 x 10", form.lb1.Text)
        Assert.Equal("+", form.klik10.Text)
        Click(form.mn3)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel3.Text)
        Assert.True(form.Panel2a.Visible)
        Assert.Equal("10", form.oef0c.Text)
        Assert.Equal("?", form.fac2c.Text)
        Click(form.mn4)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel4.Text)
        Assert.True(form.Panel2b.Visible)
        Assert.False(form.Panel2a.Visible)
        Assert.Equal("10", form.prod1d.Text)
        Click(form.mn5)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel5.Text)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("? x 6 =   6", form.lb1.Text)
        Click(form.mn1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("0", form.lbTel5.Text)
        Assert.Equal("1 x 6", form.lb1.Text)
        ' Series 1 puts 40, its largest product, on klik12, the last button index in Reeks1.
        Assert.Equal("40", form.klik12.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongProductCountsAMistakeRightProductMovesOn()
        Dim form = Begin(Of Gelijke_producten.gelijke_producten)()
        ' Klik0 is wrong for "1 x 6": the counter stays at 1, lbFout becomes 1 and the raad3 hint
        ' shows.
        Click(form.Klik0)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        ' Klik1 is right: the counter moves to 2 and lb1 shows the finished sum on an Aqua
        ' background, with one right and one total answer.
        Click(form.Klik1)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("1 x 6 =   6", form.lb1.Text)
        Assert.Equal(Color.Aqua, form.lb1.BackColor)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.Timer1500.Enabled)
        ' The 1.5 s tick hides the praise and shows the next exercise, the swapped "6 x 1".
        Tick(form.Timer1500)
        Assert.Equal("6 x 1", form.lb2.Text)
        Assert.False(form.raad1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachSeriesPlaysToItsEvaluationAndResult()
        Dim form = Begin(Of Gelijke_producten.gelijke_producten)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5}
        ' Series 3 and 4 share Reeks3 because they ask about the same factors, only laid out on
        ' different panels.
        Dim reeksen = {Reeks1, Reeks2, Reeks3, Reeks3, Reeks5}
        For i As Integer = 0 To 4
            Click(menu(i))
            Tick(form.Timer100)
            Speel(form, reeksen(i), 0)
            Assert.Equal("0", form.lbFout.Text)
            Assert.True(form.evaluatiepanel.Visible)
            Assert.True(form.picBlij.Visible)
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith((i + 1) & "-GELIJKE PRODUCTEN", CStr(row("proef")))
            ' With no wrong clicks, the stored goed count equals the number of steps in the table;
            ' Reeks1, for example, gives 48.
            Assert.Equal(CLng(reeksen(i).Length), CLng(row("goed")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal("+", row("voldoende"))
            Assert.Equal("Tim", row("voornaam"))
            Assert.Equal("Peeters", row("achternaam"))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesStillPassFiveDoNot()
        Dim form = Begin(Of Gelijke_producten.gelijke_producten)()
        ' Four wrong clicks before Reeks1's 48 right answers still give a pass ("+") and the
        ' picFier picture.
        Speel(form, Reeks1, 4)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        Click(form.mn1)
        Tick(form.Timer100)
        ' Five wrong clicks fail: the row stores "-" with fout 5, and lbEv3 asks for the series
        ' again.
        Speel(form, Reeks1, 5)
        Assert.True(form.picSip.Visible)
        Assert.Contains("opnieuw", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Gelijke_producten.gelijke_producten)()
        ' btAan switches the correction sound off, after which a wrong click leaves no sound file
        ' set on the player.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.Klik0)
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        ' btUit switches the sound back on, so the next wrong click loads fout1.wav.
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.Klik0)
        Tick(form.Timer100)
        Assert.EndsWith("fout1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of Gelijke_producten.gelijke_producten)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Gelijke_producten.gelijke_producten)()
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.auteur2)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Assert.True(form.btSluiten.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopButtonEndsTheProgram()
        ' Strings are xdotool words; the name steps fill both fields and close the name panel
        ' before btStop is clicked.
        Assert.True(EndsOnClick(Of Gelijke_producten.gelijke_producten)("C:\Cyrono-cd\wiskunde\41-Gelijke-producten.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

    <Fact>
    Public Sub StopMenuEndsTheProgram()
        ' The menu is clicked through its screen point, because mn0 is a menu item rather than a
        ' control that can be clicked directly.
        Assert.True(EndsOnClick(Of Gelijke_producten.gelijke_producten)("C:\Cyrono-cd\wiskunde\41-Gelijke-producten.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit,
            Function(f) Punt(f.MenuStrip1, f.mn0.Bounds), Function(f) StopPunt(f)))
    End Sub

    ' xdotool's words for a click in the middle of these bounds of the control.
    Private Function Punt(control As Control, b As Rectangle) As String
        ' Bounds are relative to the control, so PointToScreen converts the centre point; with
        ' integer halving, X 10 and width 41 give 10 + 20 = 30 before conversion.
        Dim p = control.PointToScreen(New Point(b.X + b.Width \ 2, b.Y + b.Height \ 2))
        Return "mousemove " & p.X & " " & p.Y & " sleep 0.5 click 1"
    End Function

    ' The Stoppen entry where the Menu list shows it.
    Private Function StopPunt(form As Gelijke_producten.gelijke_producten) As String
        ' The drop-down must be shown so that mnStop has bounds inside a displayed list; DoEvents
        ' lets that layout happen before it is read.
        form.mn0.ShowDropDown()
        Application.DoEvents()
        Dim woorden = Punt(form.mn0.DropDown, form.mnStop.Bounds)
        ' The list is hidden again so the real xdotool click opens it from the same closed state.
        form.mn0.HideDropDown()
        Return woorden
    End Function

End Class
