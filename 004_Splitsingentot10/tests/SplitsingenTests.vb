' Runs the splitting form under xUnit with every timer step fired by hand. A test opens the form,
' enters a name and picks an exercise from the menu. It then clicks number labels and calls Tick
' on Timer100 and Timer4000 wherever a pupil would wait. Start returns a form already inside an
' exercise, and Speel answers on such a form until the evaluation panel shows, so several tests
' reuse one form across many menu picks. Outcomes are checked on labels and on the last row that
' LastResult returns for wiskundepunten.sdf.
Imports Splitsingen_tot_10
Imports Xunit

Public Class SplitsingenTests

    ''' <summary>
    ''' Searches the whole control tree for the name and takes the first hit. A name with no match
    ''' makes the index throw, and a match that is not a Label makes the cast throw, so a badly
    ''' built name fails the test at once.
    ''' </summary>
    Private Shared Function Getal(f As splitsingen, naam As String) As Label
        Return CType(f.Controls.Find(naam, True)(0), Label)
    End Function

    ''' <summary>Opens the form, enters the name and starts the set of the menu item.</summary>
    Private Shared Function Start(kies As Func(Of splitsingen, ToolStripMenuItem)) As splitsingen
        Dim f = Open(Of splitsingen)()
        f.tbNaam.Text = "Ann" : f.tbFam.Text = "Peeters"
        ' Both name fields are set before btSluit, since the first test shows that an empty first
        ' name keeps the name panel open.
        Click(f.btSluit)
        Click(kies(f))
        ' The tests read getal0 or click an answer only after this Timer100 tick that follows the
        ' menu click.
        Tick(f.Timer100)
        Return f
    End Function

    ''' <summary>
    ''' Answers as a pupil does until the evaluation shows: each split of the number (left, then right), then the
    ''' missing right parts (KlikA covers the left column), then the missing left parts (KlikB covers the right one).
    ''' The first <paramref name="fouten"/> splits are first tried with a wrong right part.
    ''' </summary>
    Private Shared Sub Speel(f As splitsingen, Optional fouten As Integer = 0)
        ' Splitting 10 takes 33 right answers, one per step, so 40 steps are enough. If the
        ' evaluation never shows, the loop simply ends and the caller's assert fails.
        For stap As Integer = 1 To 40
            If f.evaluatiepanel.Visible Then Exit Sub
            Dim n As Integer = CInt(f.getal0.Text)
            If f.KlikA.Visible Then
                ' getal1 holds the given left part, so the right part is n minus it: for 10 and 7
                ' this clicks Klik3r.
                Click(Getal(f, "Klik" & (n - CInt(f.getal1.Text)) & "r"))
            ElseIf f.KlikB.Visible Then
                Click(Getal(f, "Klik" & (n - CInt(f.getal2.Text)) & "l"))
            Else
                Dim i As Integer = 0
                ' A right split with left part K makes klikK visible, so the first hidden klikK is
                ' the lowest left part still to split.
                While Getal(f, "klik" & i).Visible
                    i += 1
                End While
                Click(Getal(f, "Klik" & i & "l"))
                If stap <= fouten Then
                    ' This right part is one above the correct one, wrapped by n + 1, so it always
                    ' differs from it. For n 4, i 1 gives 4 instead of 3, and i 0 gives 5 Mod 5 =
                    ' 0 instead of 4.
                    Click(Getal(f, "Klik" & ((n - i + 1) Mod (n + 1)) & "r"))
                    ' The tick lets the form handle the wrong answer before the right part is
                    ' clicked.
                    Tick(f.Timer100)
                End If
                Click(Getal(f, "Klik" & (n - i) & "r"))
            End If
            ' Timer100 books the answer and Timer4000 clears the question, as the wrong-then-right
            ' test shows.
            Tick(f.Timer100)
            Tick(f.Timer4000)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameAndThenStartsSplitting4()
        Dim f = Open(Of splitsingen)()
        f.tbFam.Text = "Peeters"
        Click(f.btSluit)
        Assert.True(f.Raad.Visible And f.btOK.Visible And f.naampanel.Visible)
        Click(f.btOK)
        Assert.False(f.Raad.Visible Or f.btOK.Visible)
        f.tbNaam.Text = "Ann"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.True(f.Panel0.Visible And f.Panel1.Visible)
        Assert.Equal("Ann !", f.lbEv2.Text)
        Assert.Equal("2", f.lbTel1.Text)
        Assert.Equal("4", f.getal0.Text)
        Assert.True(f.Klik4l.Visible And f.Klik4r.Visible)
        Assert.True(f.klik5.Visible And f.klik05.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsNumber()
        Dim f = Start(Function(x) x.mn7)
        Dim menus = {f.mn1, f.mn2, f.mn3, f.mn4, f.mn5, f.mn6, f.mn7}
        ' mn1 to mn7 give the numbers 4 to 10, with klik for the number itself hidden and klik for
        ' the next number visible. For 10 that second check is skipped.
        For i As Integer = 0 To 6
            Click(menus(i))
            Tick(f.Timer100)
            Assert.Equal(CStr(i + 4), f.getal0.Text)
            Assert.Equal("", f.getal1.Text)
            Assert.False(f.KlikA.Visible)
            Assert.False(Getal(f, "klik" & (i + 4)).Visible)
            If i < 6 Then Assert.True(Getal(f, "klik" & (i + 5)).Visible)
        Next
        ' mn8 instead opens with a given left part, 7 of 10, and with KlikA shown.
        Click(f.mn8)
        Tick(f.Timer100)
        Assert.Equal("10", f.getal0.Text)
        Assert.Equal("7", f.getal1.Text)
        Assert.True(f.KlikA.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub WrongThenRightSplitGivesFeedbackAndCounts()
        Dim f = Start(Function(x) x.mn1)
        Click(f.Klik1l)
        ' 1 and 2 do not make 4, so the cross shows and getal2 stays empty. The counters change
        ' only after the tick.
        Click(f.Klik2r)
        Assert.True(f.fout2.Visible)
        Assert.Equal("", f.getal2.Text)
        Tick(f.Timer100)
        Assert.True(f.raad2.Visible)
        Assert.Equal("1", f.lbFout.Text)
        Assert.Equal("1", f.lbOp.Text)
        Click(f.Klik3r)
        Assert.True(f.goed1.Visible And f.klik1.Visible And f.Paars1.Visible And f.Blauw4.Visible)
        Assert.Equal("4    is    1  en  3", f.raad0.Text)
        Tick(f.Timer100)
        Assert.False(f.raad2.Visible Or f.fout2.Visible)
        Assert.Equal("1", f.lbGoed.Text)
        Assert.Equal("1", f.lbTot.Text)
        Assert.Equal("2", f.lbOp.Text)
        Assert.True(f.Timer4000.Enabled)
        Tick(f.Timer4000)
        Assert.False(f.goed1.Visible Or f.Blauw4.Visible)
        Assert.Equal("", f.getal1.Text & f.getal2.Text & f.raad0.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EveryExercisePlaysToItsEndAndWritesItsRow()
        Dim f = Start(Function(x) x.mn1)
        Dim menus = {f.mn1, f.mn2, f.mn3, f.mn4, f.mn5, f.mn6, f.mn7, f.mn8}
        Dim proeven = {"1-SPLITSINGEN -- getal 4 splitsen", "2-SPLITSINGEN -- getal 5 splitsen", "3-SPLITSINGEN -- getal 6 splitsen",
                       "4-SPLITSINGEN -- getal 7 splitsen", "5-SPLITSINGEN -- getal 8 splitsen", "6-SPLITSINGEN -- getal 9 splitsen",
                       "7-SPLITSINGEN -- getal 10 splitsen", "8-SPLITSINGEN -- getallen 4-10 splitsen"}
        ' One number n gives 3 × (n + 1) right answers: its splits, then the missing right parts,
        ' then the missing left parts. So 4 gives 15 and 10 gives 33, while the mixed mn8 exercise
        ' totals 30.
        Dim totalen = {15, 18, 21, 24, 27, 30, 33, 30}
        For i As Integer = 0 To 7
            Click(menus(i))
            Tick(f.Timer100)
            Speel(f)
            Assert.True(f.evaluatiepanel.Visible, proeven(i))
            Assert.True(f.picBlij.Visible)
            Assert.Equal("al-les  juist ! bra-vo,", f.lbEv1.Text)
            Assert.Equal(CStr(totalen(i)), f.lbGoed.Text)
            Dim rij = LastResult("wiskundepunten.sdf")
            Assert.Equal(proeven(i), rij("proef"))
            Assert.Equal(CLng(totalen(i)), CLng(rij("goed")))
            Assert.Equal(0L, CLng(rij("fout")))
            Assert.Equal("+", rij("voldoende"))
            Assert.Equal("Ann", rij("voornaam"))
            Assert.Equal("Peeters", rij("achternaam"))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub MistakesDecideTheEvaluation()
        Dim f = Start(Function(x) x.mn1)
        ' Each wrong part counts as one fault in the row. One or three faults still give '+',
        ' while four give '-' and the sad picture.
        For Each geval In {Tuple.Create(1, "maar één fout ! flink zo,", "+"), Tuple.Create(3, "drie   fou-ten ! toch goed ge-werkt,", "+"),
                           Tuple.Create(4, "te veel fou-ten ! zeer goed  na-den-ken,", "-")}
            Click(f.mn1)
            Tick(f.Timer100)
            Speel(f, geval.Item1)
            Assert.True(f.evaluatiepanel.Visible)
            Assert.Equal(geval.Item2, f.lbEv1.Text)
            Assert.Equal(geval.Item1 = 1, f.picBlij.Visible)
            Assert.Equal(geval.Item1 = 3, f.picFier.Visible)
            Assert.Equal(geval.Item1 = 4, f.picSip.Visible)
            Dim rij = LastResult("wiskundepunten.sdf")
            Assert.Equal(CLng(geval.Item1), CLng(rij("fout")))
            Assert.Equal(geval.Item3, rij("voldoende"))
        Next
        Assert.Equal("kies nu in het me-nu op-nieuw  num-mer 1.", f.lbEv3.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim f = Start(Function(x) x.mn1)
        Assert.True(StartsOnClick(f.mnRapport, "Rapport-w.exe"))
        f.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim f = Start(Function(x) x.mn1)
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Assert.False(f.Panel0.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.webstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible And f.btSluiten.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
        Assert.True(f.Panel0.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub SoundSwitchesOffAndOn()
        Dim f = Start(Function(x) x.mn1)
        Click(f.btAan)
        Assert.True(f.btUit.Visible And f.uit.Visible)
        Assert.False(f.btAan.Visible Or f.aan.Visible)
        ' With the sound off, the URL staying blank shows that the right answer below sets no
        ' sound file.
        f.audio1.URL = ""
        Click(f.Klik0l) : Click(f.Klik4r)
        Tick(f.Timer100)
        Assert.Equal("", f.audio1.URL)
        Click(f.btUit)
        Assert.True(f.btAan.Visible And f.aan.Visible)
        Assert.False(f.btUit.Visible Or f.uit.Visible)
        Tick(f.Timer4000)
        Click(f.Klik1l) : Click(f.Klik3r)
        Tick(f.Timer100)
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\goed1.wav", f.audio1.URL)
        f.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' The steps go to EndsOnClick in this order: first name, Tab, family name, then btSluit
        ' and btStop.
        Assert.True(EndsOnClick(Of splitsingen)("C:\Cyrono-cd\wiskunde\02-Splitsingen-tot-10.exe",
                                                Function(f) "type Ann", Function(f) "key Tab", Function(f) "type Peeters",
                                                Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
