' Tests the drill form by clicking its controls and ticking its timers in the order the program
' would. Each test then checks counters, captions, scores, panels, sound and the saved result row.
' Antwoord performs one answer, and Juist works out the right button from the question row on
' screen. Speel plays an exercise to its end after a chosen number of mistakes. Two tests run the
' program from its path with scripted typing and clicks and check that both stop controls end it.
Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

Public Class OverigeproductenTests

    ' Exercise 3: the factors to fill in, three for each row (28 = 4 x 7 = 7 x 4 gives 7, 7, 4).
    Private Shared ReadOnly Oefening3 As Integer() = {7, 7, 2, 5, 5, 3, 7, 7, 3, 9, 9, 3, 7, 7, 4, 8, 8, 4, 7, 7, 5, 7, 7, 6,
        9, 9, 5, 8, 8, 6, 10, 10, 5, 9, 9, 6, 8, 8, 7, 10, 10, 6, 9, 9, 7, 10, 10, 7, 9, 9, 8, 10, 10, 9, 6, 6, 9, 7, 7, 8}

    ''' <summary>
    ''' Index n holds the button that shows n after an exercise starts. klik12, at index 12, shows
    ''' 100.
    ''' </summary>
    Private Function Knoppen(form As Overige_producten.overige_producten) As Label()
        Return {form.Klik0, form.Klik1, form.Klik2, form.Klik3, form.Klik4, form.Klik5, form.Klik6, form.Klik7,
                form.Klik8, form.Klik9, form.klik10, form.klik11, form.klik12}
    End Function

    ' One answer as the program takes it: the click, the 10 ms timer, then the 1.5 s timer.
    Private Sub Antwoord(form As Overige_producten.overige_producten, knop As Label)
        ' The order matters. The click only raises flags, Timer100 counts them and shows the
        ' praise, and Timer1500 brings the next question and uncovers the buttons.
        Click(knop)
        Tick(form.Timer100)
        Tick(form.Timer1500)
    End Sub

    ' The right button for the question on screen in exercises 1, 2 and 4, read from its row
    ' ("4 x 7", "? x 7 = 28"): the button with the product, its tens or units digit, or the missing factor.
    Private Function Juist(form As Overige_producten.overige_producten) As Label
        ' The inactive counters are "0", so the sum equals the active counter. Exercise 2 takes
        ' two clicks per product: counters 1 and 2 belong to question 1, counters 3 and 4 to
        ' question 2.
        Dim stap = CInt(Val(form.lbTel1.Text) + Val(form.lbTel2.Text) + Val(form.lbTel4.Text))
        Dim vraag = If(form.lbTel2.Text <> "0", (stap + 1) \ 2, stap)
        ' Rows lb1 to lb20 hold twenty questions, so question 21 reads lb1 again. Spaces are
        ' removed, so "? x 1 =   7" becomes "?x1=7".
        Dim rij = form.Panel1.Controls("lb" & ((vraag - 1) Mod 20 + 1)).Text.Replace(" ", "")
        ' The left side of "=" is split at "x", so "7x1" gives 7 and 1.
        Dim delen = rij.Split("="c)(0).Split("x"c)
        If form.lbTel1.Text <> "0" Then
            ' Exercise 1 needs the button captioned with the product, for example Klik5 showing 7
            ' for 7 x 1.
            Return Knoppen(form).First(Function(k) k.Text = CStr(CInt(delen(0)) * CInt(delen(1))))
        ElseIf form.lbTel2.Text <> "0" Then
            Dim product = CInt(delen(0)) * CInt(delen(1))
            ' Odd counters ask for the tens digit. For 2 x 7 = 14 that gives Klik1 at counter 1
            ' and Klik4 at counter 2.
            Return Knoppen(form)(If(stap Mod 2 = 1, product \ 10, product Mod 10))
        End If
        ' Exercise 4 divides the product by the known factor. "?x1=7" gives 7 \ 1 = 7, so the
        ' button is Klik7.
        Return Knoppen(form)(CInt(rij.Split("="c)(1)) \ CInt(If(delen(0) = "?", delen(1), delen(0))))
    End Function

    ' Plays the exercise to its end with this many wrong clicks (Klik0, which no first question takes) first.
    Private Sub Speel(form As Overige_producten.overige_producten, fouten As Integer)
        For i As Integer = 1 To fouten
            Antwoord(form, form.Klik0)
        Next
        ' Exercise 3 follows the fixed list. The other exercises keep answering until the
        ' evaluation shows, capped at 100 answers so a run that never reaches its end cannot loop
        ' forever.
        If form.lbTel3.Text <> "0" Then
            For Each factor In Oefening3
                Antwoord(form, Knoppen(form)(factor))
            Next
        Else
            For i As Integer = 1 To 100
                If form.evaluatiepanel.Visible Then Exit For
                Antwoord(form, Juist(form))
            Next
        End If
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of Overige_producten.overige_producten)()
        Tick(form.Timer100)
        Assert.True(form.naampanel.Visible)
        Assert.Equal(New Point(0, 0), form.naampanel.Location)
        form.tbNaam.Text = "Tim"
        ' A first name alone is refused because the family name is still empty.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        ' The entry is accepted now, but only the following Timer100 tick starts exercise 1.
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("7 x 1", form.lb1.Text)
        Assert.Equal("7", form.Klik5.Text)
        Assert.Equal("28", form.klik11.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of Overige_producten.overige_producten)()
        Click(form.mn2)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel2.Text)
        Assert.Equal("0", form.lbTel1.Text)
        Assert.True(form.Panel1a.Visible)
        Assert.Equal("2 x 7", form.lb1.Text)
        ' Starting exercise 2 after exercise 1 has put the index captions back on the buttons.
        Assert.Equal("9", form.Klik9.Text)
        Click(form.mn3)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel3.Text)
        Assert.True(form.Panel2.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.Equal("14", form.prod1d1.Text)
        Assert.Equal("2", form.fac1d.Text)
        Assert.Equal("?", form.fac2d.Text)
        Click(form.mn4)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel4.Text)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("? x 1 =   7", form.lb1.Text)
        Click(form.mn1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("0", form.lbTel4.Text)
        Assert.Equal("28", form.klik11.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongProductCountsAMistakeRightProductMovesOn()
        Dim form = Begin(Of Overige_producten.overige_producten)()
        ' A wrong click leaves the counter on question 1.
        Click(form.Klik0)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Click(form.Klik5)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Assert.True(form.KlikX.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.Timer1500.Enabled)
        ' Timer1500 shows the next row and uncovers the buttons.
        Tick(form.Timer1500)
        Assert.Equal("1 x 5", form.lb2.Text)
        Assert.False(form.KlikX.Visible)
        Assert.False(form.raad1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ZeroIsRefusedAsTheUnitsOfTwoTimesSeven()
        Dim form = Begin(Of Overige_producten.overige_producten)()
        Click(form.mn2)
        Tick(form.Timer100)
        ' Klik1 is the tens digit of 14, Klik0 is a wrong units digit, and Klik4 is the right one.
        Antwoord(form, form.Klik1)
        Antwoord(form, form.Klik0)
        Assert.Equal({"2", "1", "1"}, {form.lbTel2.Text, form.lbGoed.Text, form.lbFout.Text})
        Antwoord(form, form.Klik4)
        Assert.Equal({"3", "2"}, {form.lbTel2.Text, form.lbGoed.Text})
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseThreeFillsTheBoxesAndGoesOnToTheNextRows()
        Dim form = Begin(Of Overige_producten.overige_producten)()
        Click(form.mn3)
        Tick(form.Timer100)
        ' The first row, 14 = 2 x 7 = 7 x 2, needs 7, 7 and 2.
        For Each factor In {7, 7, 2}
            Antwoord(form, Knoppen(form)(factor))
        Next
        Assert.Equal({"14", "2", "7", "7", "2"}, {form.prod1d1.Text, form.fac1d.Text, form.fac2d.Text, form.fac3d.Text, form.fac4d.Text})
        Assert.Equal({"15", "3", "?"}, {form.prod1d2.Text, form.fac5d.Text, form.fac6d.Text})
        For Each factor In {5, 5, 3}
            Antwoord(form, Knoppen(form)(factor))
        Next
        ' The counter has jumped from 7 to 11, and the third row, 21 = 3 x ?, has replaced the
        ' first.
        Assert.Equal("11", form.lbTel3.Text)
        Assert.Equal({"21", "3", "?", ""}, {form.prod1d1.Text, form.fac1d.Text, form.fac2d.Text, form.fac8d.Text})
        Assert.Equal("6", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachExercisePlaysToItsEvaluationAndResult()
        Dim form = Begin(Of Overige_producten.overige_producten)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4}
        ' These are the right clicks expected per exercise; exercise 2 needs two for each product.
        Dim vragen = {60, 80, 60, 60}
        For i As Integer = 0 To 3
            Click(menu(i))
            Tick(form.Timer100)
            Speel(form, 0)
            Assert.Equal("0", form.lbFout.Text)
            Assert.True(form.evaluatiepanel.Visible)
            Assert.True(form.picBlij.Visible)
            ' Each finished exercise is checked in the last row of wiskundepunten.sdf for its
            ' exercise number, counts, pass mark and names.
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith((i + 1) & "-OVERIGE PRODUCTEN", CStr(row("proef")))
            Assert.Equal(CLng(vragen(i)), CLng(row("goed")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal("+", row("voldoende"))
            Assert.Equal("Tim", row("voornaam"))
            Assert.Equal("Peeters", row("achternaam"))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesStillPassFiveDoNot()
        Dim form = Begin(Of Overige_producten.overige_producten)()
        ' Four wrong clicks before the run still pass, with picFier shown. Five wrong clicks in
        ' exercise 4 fail, with picSip and "-".
        Speel(form, 4)
        Assert.True(form.picFier.Visible)
        Assert.Contains("nummer 2", form.lbEv3.Text)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        Click(form.mn4)
        Tick(form.Timer100)
        Speel(form, 5)
        Assert.True(form.picSip.Visible)
        Assert.Contains("opnieuw", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("4-", CStr(row("proef")))
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Overige_producten.overige_producten)()
        ' btAan hides aan, so the next wrong click sets no sound.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.Klik0)
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Click(form.Klik0)
        Tick(form.Timer100)
        ' With aan visible again, a wrong click sets fout1.wav.
        Assert.EndsWith("fout1.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of Overige_producten.overige_producten)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Overige_producten.overige_producten)()
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        ' The webstek control shares the menu item's handler.
        Click(form.webstek)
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
        ' The script types the first name, tabs to the family name, types it, accepts the entry
        ' and then clicks Stop.
        Assert.True(EndsOnClick(Of Overige_producten.overige_producten)("C:\Cyrono-cd\wiskunde\42-Overige-producten.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

    <Fact>
    Public Sub StopMenuEndsTheProgram()
        ' The script opens the Menu item mn0 first, then clicks Stoppen at the point StopPunt
        ' found.
        Assert.True(EndsOnClick(Of Overige_producten.overige_producten)("C:\Cyrono-cd\wiskunde\42-Overige-producten.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit,
            Function(f) Punt(f.MenuStrip1, f.mn0.Bounds), Function(f) StopPunt(f)))
    End Sub

    ' xdotool's words for a click in the middle of these bounds of the control.
    Private Function Punt(control As Control, b As Rectangle) As String
        ' Takes the centre of b, given in the control's own coordinates, and turns it into a
        ' screen point.
        Dim p = control.PointToScreen(New Point(b.X + b.Width \ 2, b.Y + b.Height \ 2))
        Return "mousemove " & p.X & " " & p.Y & " sleep 0.5 click 1"
    End Function

    ' The Stoppen entry where the Menu list shows it.
    Private Function StopPunt(form As Overige_producten.overige_producten) As String
        ' The list is opened so that mnStop has its laid-out bounds, and DoEvents lets that layout
        ' happen before they are read. The list is then closed again so the scripted click can
        ' open it itself.
        form.mn0.ShowDropDown()
        Application.DoEvents()
        Dim woorden = Punt(form.mn0.DropDown, form.mnStop.Bounds)
        form.mn0.HideDropDown()
        Return woorden
    End Function

End Class
