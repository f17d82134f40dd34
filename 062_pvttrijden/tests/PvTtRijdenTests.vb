' Drives the pv_tt_rijden form in-process with its timers stopped, so every step advances only on
' an explicit Tick and no check races a running timer. Named and Started bring the window to the
' beginning of a set. EndSet1 and EndBuildingSet preset a counter label and the Goed and Fout
' tallies so that one more right answer finishes the set. The evaluation tests then compare the
' panel texts with the row that LastResult reads from taalpunten.sdf. The last two tests start the
' installed program as its own process and feed it typed words, keys and clicks, then check that
' it exits.
Imports pv_tt_rijden
Imports Xunit

Public Class PvTtRijdenTests

    ''' <summary>
    ''' Only the two end-to-end tests at the bottom use this path; every other test opens the form
    ''' in-process.
    ''' </summary>
    Private Const Program As String = "C:\Cyrono-cd\taal\21-pv-tt-rijden.exe"

    ''' <summary>Opens the window and enters a name (set 1 starts); Timer100 is ticked by hand from here on.</summary>
    Private Function Named() As pv_tt_rijden.pv_tt_rijden
        Dim f = Open(Of pv_tt_rijden.pv_tt_rijden)()
        f.Timer100.Stop()
        f.tbNaam.Text = "Tim"
        f.tbFam.Text = "Test"
        ' Closing the name panel with both fields filled, followed by one tick, is what starts set
        ' 1 with lbTel1 at 1.
        Click(f.btSluit)
        Tick(f.Timer100)
        Return f
    End Function

    ''' <summary>Starts set n from the menu.</summary>
    Private Function Started(n As Integer) As pv_tt_rijden.pv_tt_rijden
        Dim f = Named()
        ' n counts from 1, so Started(2) takes mn2 at array index 1.
        Click({f.mn1, f.mn2, f.mn3, f.mn4}(n - 1))
        Tick(f.Timer100)
        Return f
    End Function

    <Fact>
    Public Sub WindowOpensWithNameEntryAndItsCheck()
        Dim f = Open(Of pv_tt_rijden.pv_tt_rijden)()
        f.Timer100.Stop()
        Assert.True(f.naampanel.Visible)
        ' An empty first name and "gek" both keep the name panel open and raise Raad, which must
        ' be dismissed with btOK before the next attempt.
        For Each name In {"", "gek"}
            f.tbNaam.Text = name
            f.tbFam.Text = "Test"
            Click(f.btSluit)
            Assert.True(f.naampanel.Visible)
            Assert.True(f.Raad.Visible)
            Click(f.btOK)
            Assert.False(f.Raad.Visible)
        Next
        f.tbNaam.Text = "Tim"
        ' A first name alone is not enough: an empty family name also keeps the panel open.
        f.tbFam.Text = ""
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbFam.Text = "Test"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.True(f.Panel1.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("Stel telkens de  JA-NEE-vraag, Tim !", f.raad0.Text)
        Assert.Equal("vind", f.lb1a.Text)
        Assert.Contains(" vind ", f.lb1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Dim f = Named()
        Dim items = {f.mn1, f.mn2, f.mn3, f.mn4}
        Dim counters = {f.lbTel1, f.lbTel2, f.lbTel3, f.lbTel4}
        ' Sets 2 and 3 share Panel2 and the infini label, so indexes 1 and 2 point at the same
        ' controls, while set 4 has Panel3 and infinitief.
        Dim panels As Control() = {f.Panel1, f.Panel2, f.Panel2, f.Panel3}
        Dim verbs = {"vind", "vinden", "braden", "vinden"}
        For i = 0 To 3
            Click(items(i))
            Tick(f.Timer100)
            For j = 0 To 3
                ' Starting a set puts its own counter at 1 and every other counter at 0, even
                ' right after another set was started.
                Assert.Equal(If(i = j, "1", "0"), counters(j).Text)
            Next
            Assert.True(panels(i).Visible)
            Assert.Equal(verbs(i), {f.lb1a, f.infini, f.infini, f.infinitief}(i).Text)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub ClickingTheVerbCountsRightAndWrong()
        Dim f = Named()
        ' A click on the wrong word shows raad4 and leaves the counter at 1; only the click on
        ' lb1a moves it to 2.
        Click(f.lb1)
        Tick(f.Timer100)
        Assert.True(f.raad4.Visible)
        Assert.Equal("Vind", f.raad4a.Text)
        Assert.Equal("1", f.lbTel1.Text)
        Click(f.lb1a)
        Tick(f.Timer100)
        Assert.Equal("2", f.lbTel1.Text)
        Assert.True(f.raad1.Visible)
        Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        ' The answer feedback stays until Timer2000 ticks, which moves on to sentence 2 and its
        ' verb.
        Tick(f.Timer2000)
        Assert.False(f.goed1.Visible)
        Assert.Equal("bereidt", f.lb2a.Text)
        Assert.True(f.lb2.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClickingSetGoesOnIntoItsSecondTenSentences()
        Dim f = Named()
        ' Presetting lbTel1 to 10 jumps to the last of the first ten sentences. After the right
        ' answer and Timer2000 the counter reads "11-", and a click on lb1a then yields 12.
        f.lbTel1.Text = "10"
        Click(f.lb10a)
        Tick(f.Timer100)
        Tick(f.Timer2000)
        Assert.Equal("11-", f.lbTel1.Text)
        Assert.Equal("Braadt", f.lb1a.Text)
        Assert.False(f.lb2.Visible)
        Click(f.lb1a)
        Assert.Equal("12", f.lbTel1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub BuildingTheVerbGoesStemEndingAndWhole()
        Dim f = Started(2)
        ' The full infinitive is refused as a stem: the field is tinted, btWissen and raad3
        ' appear, and btWissen empties the field for a new try.
        f.stam1a.Text = "vinden"
        Click(f.btVerbeter)
        Tick(f.Timer100)
        Assert.Equal(Color.LightSkyBlue, f.stam1a.BackColor)
        Assert.True(f.btWissen.Visible)
        Assert.True(f.raad3.Visible)
        Click(f.btWissen)
        Assert.Equal("", f.stam1a.Text)
        f.stam1a.Text = "vind"
        Click(f.btVerbeter)
        Tick(f.Timer100)
        Assert.Equal("2", f.lbTel2.Text)
        Tick(f.Timer2000)
        Assert.False(f.uitgang1x.Visible)
        Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        ' Counter 5 with Goed at 4 brings the first verb to its last step; the right form in pv1a
        ' then moves on to "6-" with bereiden and an emptied stem field.
        f.lbTel2.Text = "5"
        Goed = 4
        f.pv1a.Text = "vind"
        Click(f.btVerbeter)
        Tick(f.Timer100)
        Tick(f.Timer2000)
        Assert.Equal("6-", f.lbTel2.Text)
        Assert.Equal("bereiden", f.infini.Text)
        Assert.Equal("", f.stam1a.Text)
        Assert.True(f.stam2x.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub TypingTheVerbShowsItsPartsWhenWrong()
        Dim f = Started(4)
        Click(f.btVerbeter)
        Assert.False(f.fout1.Visible)
        f.tb1.Text = "vindt"
        Click(f.btVerbeter)
        Tick(f.Timer100)
        Assert.Equal({"vind", ""}, {f.pv1.Text, f.pv3.Text})
        Assert.Equal(Color.LightSkyBlue, f.tb1.BackColor)
        f.tb1.Text = "vind"
        Click(f.btVerbeter)
        Tick(f.Timer100)
        Tick(f.Timer2000)
        Assert.Equal("2", f.lbTel4.Text)
        Assert.Equal("bereiden", f.infinitief.Text)
        Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        f.Close()
    End Sub

    ''' <summary>Ends set 1 with the last click after 19 right answers and the given mistakes.</summary>
    Private Function EndSet1(wrongBefore As Short) As pv_tt_rijden.pv_tt_rijden
        Dim f = Named()
        ' Counter 20 with Goed at 19 makes this click the twentieth right answer; the evaluation
        ' panel waits for Timer2000, not for the answer tick.
        f.lbTel1.Text = "20"
        Goed = 19
        Fout = wrongBefore
        Click(f.lb10a)
        Tick(f.Timer100)
        Assert.False(f.evaluatiepanel.Visible)
        Tick(f.Timer2000)
        Assert.True(f.evaluatiepanel.Visible)
        Return f
    End Function

    ''' <summary>Ends building set n (2 or 3) with the last step after 49 right answers and the given mistakes.</summary>
    Private Function EndBuildingSet(n As Integer, wrongBefore As Short) As pv_tt_rijden.pv_tt_rijden
        Dim f = Started(n)
        ' Building sets run to 50 steps instead of 20, so the presets are 50 and 49; index n - 2
        ' picks bloedt for set 2 and verwondt for set 3.
        If n = 2 Then f.lbTel2.Text = "50" Else f.lbTel3.Text = "50"
        Goed = 49
        Fout = wrongBefore
        f.pv1a.Text = {"bloedt", "verwondt"}(n - 2)
        Click(f.btVerbeter)
        Tick(f.Timer100)
        Tick(f.Timer2000)
        Assert.True(f.evaluatiepanel.Visible)
        Return f
    End Function

    <Fact>
    Public Sub EvaluationShowsTheScoreAndStoresIt()
        Dim f = EndSet1(0)
        Assert.Equal("Alles   juist ! Bravo,", f.lbEv1.Text)
        Assert.Equal("Tim !", f.lbEv2.Text)
        Assert.True(f.picBlij.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("1-PV TT RIJDEN -- op pv klikken", row("proef"))
        Assert.Equal({"20", "0", "+", "Test", "Tim"}, {row("goed").ToString(), row("fout").ToString(), row("voldoende"), row("achternaam"), row("voornaam")})
        f.Close()
    End Sub

    <Fact>
    Public Sub TwoMistakesPassAndThreeFailInTheShortSets()
        ' Set 1 passes with two mistakes (picFier and a plus in voldoende) and fails with three
        ' (picSip, a prompt to redo number 1 and a minus).
        Dim f = EndSet1(2)
        Assert.True(f.picFier.Visible)
        Assert.Equal("+", LastResult("taalpunten.sdf")("voldoende"))
        f.Close()
        f = EndSet1(3)
        Assert.True(f.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 1.", f.lbEv3.Text)
        Assert.Equal("-", LastResult("taalpunten.sdf")("voldoende"))
        f.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesPassAndFiveFailInTheBuildingSets()
        ' The building sets allow more: four mistakes still pass and five fail, and the prompt
        ' names set 2.
        Dim f = EndBuildingSet(2, 4)
        Assert.True(f.picFier.Visible)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("2-PV TT RIJDEN -- pv samenstellen", row("proef"))
        Assert.Equal("+", row("voldoende"))
        f.Close()
        f = EndBuildingSet(2, 5)
        Assert.True(f.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 2.", f.lbEv3.Text)
        Assert.Equal("-", LastResult("taalpunten.sdf")("voldoende"))
        f.Close()
    End Sub

    <Fact>
    Public Sub SecondBuildingSetEndsWithItsOwnResult()
        Dim f = EndBuildingSet(3, 0)
        ' A pass in set 3 points on to number 4 rather than back to set 3.
        Assert.Equal("Kies nu in het menu  nummer 4.", f.lbEv3.Text)
        Assert.Equal("3-PV TT BRADEN -- pv samenstellen", LastResult("taalpunten.sdf")("proef"))
        f.Close()
    End Sub

    <Fact>
    Public Sub TypingSetEndsWithItsOwnResult()
        Dim f = Started(4)
        ' Set 4 ends at 20 like set 1, with the last sentence typed into tb10; its pass text lets
        ' the child stop instead of naming another number.
        f.lbTel4.Text = "20"
        Goed = 19
        f.tb10.Text = "verwondt"
        Click(f.btVerbeter)
        Tick(f.Timer100)
        Tick(f.Timer2000)
        Assert.True(f.evaluatiepanel.Visible)
        Assert.Equal("Je mag stoppen.", f.lbEv3.Text)
        Assert.Equal("4-PV TT BRADEN -- pv invullen", LastResult("taalpunten.sdf")("proef"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsTheLanguageReport()
        Dim f = Open(Of pv_tt_rijden.pv_tt_rijden)()
        Assert.True(StartsOnClick(f.mnRapport, "Rapport-t.exe"))
        f.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAuthorHelpAndSoundPanels()
        Dim f = Named()
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.Webstek)
        Assert.True(f.webpanel.Visible)
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible)
        Assert.True(f.infopanel.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
        Click(f.btUitleg)
        Assert.True(f.uitleg.Visible)
        Click(f.btgesloten)
        Assert.False(f.uitleg.Visible)
        Click(f.btAan)
        Assert.False(f.aan.Visible)
        Assert.True(f.uit.Visible)
        Click(f.btUit)
        Assert.True(f.aan.Visible)
        Assert.False(f.uit.Visible)
        f.Close()
    End Sub

    ''' <summary>The name panel covers the window at the start, so the installed program is first given a name.</summary>
    <Fact>
    Public Sub StopButtonEndsTheProgram()
        ' The steps run in order: type the first name, Tab to the family field, type it, click
        ' btSluit to close the name panel, then click btStop.
        Assert.True(EndsOnClick(Of pv_tt_rijden.pv_tt_rijden)(Program, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test",
                                                            Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

    ''' <summary>A click at the middle of a menu entry, given as xdotool words.</summary>
    Private Function At(strip As ToolStrip, item As ToolStripItem) As String
        ' Item bounds are relative to the strip, so the centre is converted to screen coordinates;
        ' with X 10 and Width 41, the integer division gives 10 + 20 = 30.
        Dim point = strip.PointToScreen(New Point(item.Bounds.X + item.Bounds.Width \ 2, item.Bounds.Y + item.Bounds.Height \ 2))
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

    <Fact>
    Public Sub StopMenuEndsTheProgram()
        Assert.True(EndsOnClick(Of pv_tt_rijden.pv_tt_rijden)(Program, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test",
                                                            Function(f) f.btSluit, Function(f) At(f.MenuStrip1, f.mn0),
                                                            Function(f)
                                                                ' Showing the drop-down lays out mnStop so its
                                                                ' bounds can be measured. It is hidden again so the
                                                                ' in-process form is left closed, while the click on
                                                                ' mn0 in the step before opens the menu in the
                                                                ' running program.
                                                                f.mn0.ShowDropDown()
                                                                Dim stopAt = At(f.mn0.DropDown, f.mnStop)
                                                                f.mn0.HideDropDown()
                                                                Return stopAt
                                                            End Function))
    End Sub

End Class
