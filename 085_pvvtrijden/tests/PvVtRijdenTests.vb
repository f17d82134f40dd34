' Drives the pv_vt_rijden window through its four exercise sets by setting control text, clicking
' controls and ticking its timers, then checks counters, panels, evaluation texts and the row
' LastResult reads back from taalpunten.sdf. Most tests start from Named, which stops Timer100 so
' the program moves on only when a test ticks it. Started, Answer and Type build on Named so a
' test can chain answers in the order the program asks them. RunSet1 and RunBuilding play a whole
' set with a chosen number of leading mistakes, which the pass and fail tests use to find the
' limit. The last two tests run the real executable and drive it with xdotool words instead.
Imports pv_vt___rijden
Imports Xunit

Public Class PvVtRijdenTests

    ''' <summary>
    ''' Path of the executable, used only by the two tests that go through EndsOnClick.
    ''' </summary>
    Private Const Program As String = "C:\Cyrono-cd\taal\26-pv-vt---rijden.exe"

    ' The answers of a set in the order the program asks them; sets 2 and 3 take five steps a verb.
    Private ReadOnly Set2 As String() = ("vind vond vond / Vond lijd leed leed en leden schiet schoot schoot en schoten " &
        "sluit sloot sloot / sloot eet at at / at bied bood bood / Bood vecht vocht vocht en vochten " &
        "snijd sneed sneed / sneed zit zat zat en zaten fluit floot floot en floten").Split(" "c)
    ''' <summary>
    ''' Same layout as Set2: Split on spaces yields ten verbs of five answers each (50 in all), and
    ''' the fourth answer of a verb is either "/" or "en".
    ''' </summary>
    Private ReadOnly Set3 As String() = ("overtreed overtrad overtrad / overtrad besluit besloot besloot en besloten " &
        "geniet genoot genoot en genoten verbind verbond verbond / verbond verzend verzond verzond en verzonden " &
        "overlijd overleed overleed / overleed vergeet vergat vergat en vergaten begiet begoot begoot / begoot " &
        "ontsluit ontsloot ontsloot / ontsloot berijd bereed bereed en bereden").Split(" "c)
    ''' <summary>
    ''' One finished verb per sentence: the first ten equal Set2's fifth answers and the last ten
    ''' Set3's, typed into tb1 to tb10 twice round.
    ''' </summary>
    Private ReadOnly Set4 As String() = ("Vond leden schoten sloot at Bood vochten sneed zaten floten " &
        "overtrad besloten genoten verbond verzonden overleed vergaten begoot ontsloot bereden").Split(" "c)

    ''' <summary>Opens the window and enters a name (set 1 starts); Timer100 is ticked by hand from here on.</summary>
    Private Function Named() As pv_vt_rijden
        Dim f = Open(Of pv_vt_rijden)()
        ' Stopped before the name is entered, so nothing fires on its own and every later step
        ' happens at a Tick the test chooses.
        f.Timer100.Stop()
        f.tbNaam.Text = "Tim"
        f.tbFam.Text = "Test"
        Click(f.btSluit)
        ' The name check by btSluit takes effect only at this tick, which swaps the name panel for
        ' set 1.
        Tick(f.Timer100)
        Return f
    End Function

    ''' <summary>Starts set n from the menu.</summary>
    Private Function Started(n As Integer) As pv_vt_rijden
        Dim f = Named()
        ' n is 1-based, so Started(1) clicks mn1; any n outside 1 to 4 throws from the inline
        ' array.
        Click({f.mn1, f.mn2, f.mn3, f.mn4}(n - 1))
        Tick(f.Timer100)
        Return f
    End Function

    ''' <summary>One answer: a click, then the timers that the program runs before the next one.</summary>
    Private Sub Answer(f As pv_vt_rijden, target As Object)
        Click(target)
        Tick(f.Timer100)
        ' Timer2000 is ticked only when the answer enabled it; after a right answer that tick
        ' hides the feedback and shows the next item, as ClickingTheVerbCountsRightAndWrong checks
        ' with goed1 and lb2.
        If f.Timer2000.Enabled Then Tick(f.Timer2000)
    End Sub

    ''' <summary>Types an answer into the box that the building or typing set asks for and checks it.</summary>
    Private Sub Type(f As pv_vt_rijden, box As TextBox, text As String)
        ' Setting Text raises no key events; only the btVerbeter click makes the program check the
        ' box.
        box.Text = text
        Answer(f, f.btVerbeter)
    End Sub

    ''' <summary>Set 1 from start to end, with the given number of wrong clicks on the first sentence.</summary>
    Private Function RunSet1(mistakes As Integer) As pv_vt_rijden
        Dim f = Named()
        ' Sentence k's verb is in lbka; the loop goes round these ten labels twice for twenty
        ' sentences, so the program must refill them (lb10a ends as "bereden").
        Dim verbs = {f.lb1a, f.lb2a, f.lb3a, f.lb4a, f.lb5a, f.lb6a, f.lb7a, f.lb8a, f.lb9a, f.lb10a}
        ' Each click on the whole sentence label lb1 counts as a mistake without moving on, so
        ' twenty right answers still follow.
        For i = 1 To mistakes
            Answer(f, f.lb1)
        Next
        For i = 0 To 19
            ' Checked before every answer, so the evaluation must appear only after the twentieth
            ' and not sooner.
            Assert.False(f.evaluatiepanel.Visible)
            Answer(f, verbs(i Mod 10))
        Next
        Assert.True(f.evaluatiepanel.Visible)
        Return f
    End Function

    ''' <summary>Building set n (2 or 3) from start to end, with the given number of wrong answers on its first step.</summary>
    Private Function RunBuilding(n As Integer, mistakes As Integer) As pv_vt_rijden
        Dim f = Started(n)
        ' The five steps of one verb in the order the set asks them; i Mod 5 picks the box while i
        ' indexes all 50 answers.
        Dim boxes = {f.stam1a, f.uitgang1a, f.stam2a, f.uitgang2a, f.pv1a}
        Dim answers = If(n = 2, Set2, Set3)
        For i = 1 To mistakes
            ' Each wrong stem is refused and counted once, so RunBuilding(3, 4) expects fout 4.
            Type(f, f.stam1a, "x")
        Next
        For i = 0 To 49
            Assert.False(f.evaluatiepanel.Visible)
            Type(f, boxes(i Mod 5), answers(i))
        Next
        Assert.True(f.evaluatiepanel.Visible)
        Return f
    End Function

    <Fact>
    Public Sub WindowOpensWithNameEntryAndItsCheck()
        Dim f = Open(Of pv_vt_rijden)()
        f.Timer100.Stop()
        Tick(f.Timer100)
        Assert.True(f.naampanel.Visible)
        ' An empty first name and "ezel" are both refused: Raad shows, btOK hides it, and the name
        ' panel stays.
        For Each name In {"", "ezel"}
            f.tbNaam.Text = name
            f.tbFam.Text = "Test"
            Click(f.btSluit)
            Assert.True(f.naampanel.Visible)
            Assert.True(f.Raad.Visible)
            Click(f.btOK)
            Assert.False(f.Raad.Visible)
        Next
        f.tbNaam.Text = "Tim"
        ' An empty family name is refused as well.
        f.tbFam.Text = ""
        Click(f.btSluit)
        Assert.True(f.Raad.Visible)
        f.tbFam.Text = "Test"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.True(f.Panel1.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("Tim !", f.lbEv2.Text)
        Assert.Equal("Stel telkens de  JA-NEE-vraag, Tim !", f.raad0.Text)
        Assert.Equal("Vond", f.lb1a.Text)
        Assert.Contains(" Vond ", f.lb1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Dim f = Named()
        Dim items = {f.mn1, f.mn2, f.mn3, f.mn4}
        Dim counters = {f.lbTel1, f.lbTel2, f.lbTel3, f.lbTel4}
        ' Sets 2 and 3 share Panel2, so it appears twice.
        Dim panels As Control() = {f.Panel1, f.Panel2, f.Panel2, f.Panel3}
        ' One mistake first, so that "0" in lbFout after each switch shows the menu resets the
        ' mistake count.
        Answer(f, f.lb1)
        Assert.Equal("1", f.lbFout.Text)
        For i = 0 To 3
            Click(items(i))
            Tick(f.Timer100)
            For j = 0 To 3
                Assert.Equal(If(i = j, "1", "0"), counters(j).Text)
            Next
            Assert.True(panels(i).Visible)
            Assert.Equal("0", f.lbFout.Text)
        Next
        ' Restarting set 3 shows its first verb and keeps Panel3, the set 4 panel, hidden.
        Click(f.mn3)
        Tick(f.Timer100)
        Assert.Equal("overtreden", f.infini.Text)
        Assert.Contains(" overtrad ", f.zin.Text)
        Assert.False(f.Panel3.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClickingTheVerbCountsRightAndWrong()
        Dim f = Named()
        Answer(f, f.lb1)
        Assert.True(f.raad4.Visible)
        Assert.Equal({"Vond", "u ?"}, {f.raad4a.Text, f.raad4b.Text})
        ' A wrong click marks the sentence LightSkyBlue and leaves the counter at 1.
        Assert.Equal(Color.LightSkyBlue, f.lb1.BackColor)
        Assert.Equal("1", f.lbTel1.Text)
        Click(f.lb1a)
        Tick(f.Timer100)
        Assert.Equal("2", f.lbTel1.Text)
        Assert.True(f.raad1.Visible)
        Assert.False(f.raad4.Visible)
        ' One wrong then one right answer gives goed 1, fout 1, tot 1 and op 2.
        Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        Tick(f.Timer2000)
        Assert.False(f.goed1.Visible)
        Assert.True(f.lb2.Visible)
        Assert.Equal("leden", f.lb2a.Text)
        ' lb3a is not the current sentence's verb, so the counter stays at 2.
        Click(f.lb3a)
        Assert.Equal("2", f.lbTel1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClickingSetRunsTwentySentencesAndStoresTheResult()
        Dim f = RunSet1(0)
        Assert.Equal("Alles   juist ! Bravo,", f.lbEv1.Text)
        Assert.Equal("Kies nu in het menu  nummer 2.", f.lbEv3.Text)
        Assert.True(f.picBlij.Visible)
        Assert.Equal("bereden", f.lb10a.Text)
        ' goed and fout are compared through ToString, the other columns as they come.
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("1. PV VT RIJDEN EN FLUITEN -- op pv klikken", row("proef"))
        Assert.Equal({"20", "0", "+", "Test", "Tim"}, {row("goed").ToString(), row("fout").ToString(), row("voldoende"), row("achternaam"), row("voornaam")})
        f.Close()
    End Sub

    <Fact>
    Public Sub TwoMistakesPassAndThreeFailInTheTwentySentenceSets()
        ' Two mistakes still give "+" and picFier, three give "-" and picSip, so set 1 passes with
        ' at most two.
        Dim f = RunSet1(2)
        Assert.True(f.picFier.Visible)
        Assert.Equal("Twee fouten ! Toch goed gewerkt,", f.lbEv1.Text)
        Assert.Equal("+", LastResult("taalpunten.sdf")("voldoende"))
        f.Close()
        f = RunSet1(3)
        Assert.True(f.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 1.", f.lbEv3.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal({"20", "3", "-"}, {row("goed").ToString(), row("fout").ToString(), row("voldoende")})
        f.Close()
    End Sub

    <Fact>
    Public Sub BuildingTheVerbGoesStemPastFormEndingAndWhole()
        Dim f = Started(2)
        Assert.Equal("vinden", f.infini.Text)
        ' The infinitive in the stem box is wrong: the box turns LightSkyBlue and btWissen appears
        ' to clear it.
        Type(f, f.stam1a, "vinden")
        Assert.Equal(Color.LightSkyBlue, f.stam1a.BackColor)
        Assert.True(f.btWissen.Visible)
        Assert.True(f.raad3.Visible)
        Click(f.btWissen)
        Assert.Equal("", f.stam1a.Text)
        Type(f, f.stam1a, "vind")
        Assert.Equal("2", f.lbTel2.Text)
        Assert.False(f.uitgang1x.Visible)
        Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        ' A wrong answer in uitgang1a shows "vond" in vb; the right one empties vb again.
        Type(f, f.uitgang1a, "vind")
        Assert.Equal("vond", f.vb.Text)
        Type(f, f.uitgang1a, "vond")
        Assert.Equal("", f.vb.Text)
        Assert.False(f.stam2x.Visible)
        Type(f, f.stam2a, "vond")
        Type(f, f.uitgang2a, "/")
        Type(f, f.pv1a, "Vond")
        ' After pv1a the next verb, lijden, is loaded: stam1a and pv1a are emptied, pv1a turns
        ' back to LightYellow and lbGoed counts the five right steps.
        Assert.Equal("6-", f.lbTel2.Text)
        Assert.Equal("lijden", f.infini.Text)
        Assert.Contains(" leden ", f.zin.Text)
        Assert.Equal({"", "", Color.LightYellow.Name}, {f.stam1a.Text, f.pv1a.Text, f.pv1a.BackColor.Name})
        Assert.True(f.stam2x.Visible)
        Assert.Equal("5", f.lbGoed.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub BuildingSetsStoreTheirResults()
        Dim f = RunBuilding(2, 0)
        Assert.True(f.picBlij.Visible)
        Assert.Equal("Kies nu in het menu  nummer 3.", f.lbEv3.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("2. PV VT RIJDEN EN FLUITEN -- pv samenstellen", row("proef"))
        Assert.Equal({"50", "0", "+"}, {row("goed").ToString(), row("fout").ToString(), row("voldoende")})
        f.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesPassAndFiveFailInTheBuildingSets()
        ' Four mistakes on the first step still pass set 3 and five fail, so the building sets
        ' allow four.
        Dim f = RunBuilding(3, 4)
        Assert.True(f.picFier.Visible)
        Assert.Equal("Vier   fouten ! Toch nog goed gewerkt,", f.lbEv1.Text)
        Assert.Equal("Kies nu in het menu  nummer 4.", f.lbEv3.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("3. PV VT RIJDEN EN FLUITEN -- pv samenstellen", row("proef"))
        Assert.Equal({"50", "4", "+"}, {row("goed").ToString(), row("fout").ToString(), row("voldoende")})
        f.Close()
        f = RunBuilding(3, 5)
        Assert.True(f.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 3.", f.lbEv3.Text)
        Assert.Equal("-", LastResult("taalpunten.sdf")("voldoende"))
        f.Close()
    End Sub

    <Fact>
    Public Sub TypingTheVerbShowsItsPartsWhenWrong()
        Dim f = Started(4)
        Assert.Equal("vinden", f.infinitief.Text)
        ' An empty answer is not counted as a mistake.
        Type(f, f.tb1, "")
        Assert.Equal("0", f.lbFout.Text)
        ' For the wrong answer "Vinde", pv0 and pv1 show "o" and "V(i)nd".
        Type(f, f.tb1, "Vinde")
        Assert.Equal({"o", "V(i)nd"}, {f.pv0.Text, f.pv1.Text})
        Assert.Equal(Color.LightSkyBlue, f.tb1.BackColor)
        Assert.True(f.raad3.Visible)
        Type(f, f.tb1, "Vond")
        Assert.Equal("2", f.lbTel4.Text)
        Assert.Equal("lijden", f.infinitief.Text)
        ' Once the first answer is right, tb2 is marked PaleGoldenrod.
        Assert.Equal(Color.PaleGoldenrod, f.tb2.BackColor)
        Assert.Equal({"1", "1", "1", "2"}, {f.lbGoed.Text, f.lbFout.Text, f.lbTot.Text, f.lbOp.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub TypingSetRunsTwentySentencesAndStoresItsResult()
        Dim f = Started(4)
        Dim boxes = {f.tb1, f.tb2, f.tb3, f.tb4, f.tb5, f.tb6, f.tb7, f.tb8, f.tb9, f.tb10}
        For i = 0 To 19
            Type(f, boxes(i Mod 10), Set4(i))
        Next
        Assert.True(f.evaluatiepanel.Visible)
        Assert.True(f.picBlij.Visible)
        Assert.Equal("Je mag stoppen.", f.lbEv3.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal("4. PV VT RIJDEN EN FLUITEN -- pv invullen", row("proef"))
        Assert.Equal({"20", "0", "+"}, {row("goed").ToString(), row("fout").ToString(), row("voldoende")})
        f.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsTheLanguageReport()
        Dim f = Named()
        Assert.True(StartsOnClick(f.mnRapport, "Rapport-t.exe"))
        f.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAuthorAndHelpPanels()
        Dim f = Named()
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible)
        Assert.True(f.infopanel.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
        Assert.False(f.infopanel.Visible)
        ' The explanation is opened after switching to set 2, whose text contains "NU".
        Click(f.mn2)
        Tick(f.Timer100)
        Click(f.btUitleg)
        Assert.True(f.uitleg.Visible)
        Assert.Contains("NU", f.uit1.Text)
        Click(f.btgesloten)
        Assert.False(f.uitleg.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub SoundCanBeSwitchedOffAndOn()
        Dim f = Named()
        ' URL is cleared first so the test can tell whether an answer sets a sound at all.
        f.audio1.URL = ""
        ' btAan switches sound off, so the wrong answer after it leaves URL empty.
        Click(f.btAan)
        Assert.False(f.aan.Visible)
        Assert.True(f.uit.Visible)
        Answer(f, f.lb1)
        Assert.Equal("", f.audio1.URL)
        ' btUit switches sound back on, after which wrong and right answers load different sound
        ' files.
        Click(f.btUit)
        Assert.True(f.aan.Visible)
        Assert.False(f.uit.Visible)
        Answer(f, f.lb1)
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\fout3.wav", f.audio1.URL)
        Answer(f, f.lb1a)
        Assert.Equal("C:\Cyrono-cd\Geluiden\Media\goed3.wav", f.audio1.URL)
        f.Close()
    End Sub

    <Fact>
    Public Sub StopButtonEndsTheProgram()
        ' The typed names and the btSluit click get past the name check in the running program
        ' before btStop is clicked.
        Assert.True(EndsOnClick(Of pv_vt_rijden)(Program, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test",
                                                 Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

    ''' <summary>A click on the middle of a menu entry, as xdotool words.</summary>
    Private Function ClickOn(strip As ToolStrip, item As ToolStripItem) As String
        ' Item bounds are relative to the strip, so the centre goes through PointToScreen; integer
        ' division keeps it a whole pixel.
        Dim point = strip.PointToScreen(New Point(item.Bounds.X + item.Bounds.Width \ 2, item.Bounds.Y + item.Bounds.Height \ 2))
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

    <Fact>
    Public Sub StopMenuEndsTheProgram()
        Assert.True(EndsOnClick(Of pv_vt_rijden)(Program, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test",
                                                 Function(f) f.btSluit, Function(f) ClickOn(f.MenuStrip1, f.mn0),
                                                 Function(f)
                                                     ' The drop-down is shown so mnStop is laid out
                                                     ' before its point is taken, then hidden again; the
                                                     ' click itself comes from the returned words.
                                                     f.mn0.ShowDropDown()
                                                     Dim at = ClickOn(f.mn0.DropDown, f.mnStop)
                                                     f.mn0.HideDropDown()
                                                     Return at
                                                 End Function))
    End Sub

End Class
