' These xUnit tests drive the Werkwoordvormen form as a pupil would, through shared helpers such
' as Open, Click and Tick, and check the labels, panels, colours and counters it shows afterwards.
' Most tests begin with Started, which gets past the name panel into exercise 1. After each click,
' Timer100 is ticked before asserting, and Timer2000 is ticked before the next answer. Exercise 1
' is played in full to check the evaluation and the row stored in taalpunten.sdf. The two stop
' tests hand EndsOnClick a list of steps, and MenuClick turns a menu entry into mouse words for
' those steps.
Imports Xunit
Imports Werkwoordvormen = Werkwoordvormen__herhaling.werkwoordvormen

Public Class WerkwoordvormenTests

    ''' <summary>Opens the form and enters a name, as a pupil does; exercise 1 is then set up.</summary>
    Private Function Started() As Werkwoordvormen
        ' A name and a surname must be filled in before btSluit, because an empty name keeps the
        ' name panel open, as the next test shows.
        Dim form = Open(Of Werkwoordvormen)()
        form.tbNaam.Text = "Tim"
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        Tick(form.Timer100)
        Return form
    End Function

    ''' <summary>Plays exercise 1: the first sentences get a wrong click on the sentence, then every verb form in turn.</summary>
    Private Sub PlayExercise1(form As Werkwoordvormen, mistakes As Integer)
        ' The sentence labels and their word labels share an index, so words(n) holds the
        ' verb-form candidates of sentences(n); sentences 4 and 9 have five words, the others
        ' four.
        Dim sentences = {form.lb1, form.lb2, form.lb3, form.lb4, form.lb5, form.lb6, form.lb7, form.lb8, form.lb9, form.lb10}
        Dim words = {New Label() {form.lb1a, form.lb1b, form.lb1c, form.lb1d}, New Label() {form.lb2a, form.lb2b, form.lb2c, form.lb2d},
                     New Label() {form.lb3a, form.lb3b, form.lb3c, form.lb3d}, New Label() {form.lb4a, form.lb4b, form.lb4c, form.lb4d, form.lb4e},
                     New Label() {form.lb5a, form.lb5b, form.lb5c, form.lb5d}, New Label() {form.lb6a, form.lb6b, form.lb6c, form.lb6d},
                     New Label() {form.lb7a, form.lb7b, form.lb7c, form.lb7d}, New Label() {form.lb8a, form.lb8b, form.lb8c, form.lb8d},
                     New Label() {form.lb9a, form.lb9b, form.lb9c, form.lb9d, form.lb9e}, New Label() {form.lb10a, form.lb10b, form.lb10c, form.lb10d}}
        ' The twenty passes visit each sentence twice through n Mod 10. With mistakes = 5, passes
        ' 0 to 4 each click sentences 0 to 4 once, giving five wrong clicks, and no later pass
        ' adds another.
        For n As Integer = 0 To 19
            If n < mistakes Then
                Click(sentences(n Mod 10))
                Tick(form.Timer100)
            End If
            For Each word In words(n Mod 10)
                ' Only visible words are clicked, so the labels a sentence hides are never counted
                ' as answers.
                If word.Visible Then
                    Click(word)
                    Tick(form.Timer100)
                    Tick(form.Timer2000)
                End If
            Next
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameAndStartsExercise1()
        Dim form = Open(Of Werkwoordvormen)()
        Click(form.btSluit)
        ' Pressing btSluit with no name shows the Raad prompt on top of the name panel, and btOK
        ' only hides that prompt.
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbNaam.Text = "Tim"
        form.tbFam.Text = "Test"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Contains("vertelt", form.lb1.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Started()
        Dim menus = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6}
        Dim counters = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6}
        ' The six exercises come in pairs on three panels. Exercises 1–2 use Panel1, 3–4 use
        ' Panel2 and 5–6 use Panel3.
        Dim panels = {form.Panel1, form.Panel1, form.Panel2, form.Panel2, form.Panel3, form.Panel3}
        Dim firsts = {"vertelt", "blijven", "tekende", "bewondert", "vertelt", "blijven"}
        For i As Integer = 0 To 5
            Click(menus(i))
            Tick(form.Timer100)
            Assert.Equal("1", counters(i).Text)
            Assert.True(panels(i).Visible, "panel of exercise " & (i + 1))
            ' The label holding the first sentence follows the same pairing. For i = 3 (exercise
            ' 4) it is lb1y, which should contain "bewondert".
            Dim shown = If(i < 2, form.lb1.Text, If(i < 4, form.lb1y.Text, form.lb11.Text))
            Assert.Contains(firsts(i), shown)
            For j As Integer = 0 To 5
                ' Starting one exercise must leave every other exercise counter at "0", even those
                ' set by earlier loop passes.
                If j <> i Then Assert.Equal("0", counters(j).Text)
            Next
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ClickingTheVerbFormCountsRightAndTheSentenceWrong()
        Dim form = Started()
        ' Clicking the sentence itself instead of its verb form counts as a mistake and shows the
        ' raad3x hint, while the exercise counter stays at 1.
        Click(form.lb1)
        Tick(form.Timer100)
        Assert.True(form.raad3x.Visible)
        Assert.Equal("Vertelt", form.raad3a.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel1.Text)
        Click(form.lb1a)
        Tick(form.Timer100)
        Assert.Equal(Color.Red, form.lb1a.ForeColor)
        Assert.True(form.raad1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        ' After one right click, lbOp is 2, so the question counter moves on as soon as a form is
        ' found.
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer2000)
        Click(form.lb1b)
        Tick(form.Timer100)
        Tick(form.Timer2000)
        ' Once lb1b is also found and Timer2000 is ticked, the counter jumps from 1 to 11 and
        ' sentence 2 appears with "aanbelde" in lb2a.
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal("aanbelde", form.lb2a.Text)
        Assert.True(form.lb2.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ClickingTheAskedFormsInTheWordListCountsRightAndOthersWrong()
        Dim form = Started()
        Click(form.mn3)
        Tick(form.Timer100)
        Click(form.lb1y)
        Tick(form.Timer100)
        ' In exercise 3, the clicked word label is rewritten into its full sentence when it holds
        ' an asked form.
        Assert.Equal("An tekende.", form.lb1y.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Tick(form.Timer2000)
        Click(form.lb3y)
        Tick(form.Timer100)
        Assert.Equal("uitgekeken", form.lb3y.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        ' Clicking lb1y again after it has been answered shows raad4, and lbOp stays at 2.
        Click(form.lb1y)
        Tick(form.Timer100)
        Assert.True(form.raad4.Visible)
        Assert.Equal("2", form.lbOp.Text)
        Click(form.mn4)
        Tick(form.Timer100)
        Click(form.lb2y)
        Tick(form.Timer100)
        ' Switching to exercise 4 and clicking a form that is not asked must give lbFout "1".
        Assert.Equal("1", form.lbFout.Text)
        Click(form.lb1y)
        Tick(form.Timer100)
        Assert.Equal("Zus bewondert nu.", form.lb1y.Text)
        Assert.Equal("1", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub TypingTheFormShowsTheRightSpellingOnAMistakeAndCanBeWiped()
        Dim form = Started()
        Click(form.mn5)
        Tick(form.Timer100)
        form.tb1a.Text = "verteld"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        ' A misspelt form turns the box light sky blue, and pv2 and pv3 show the right spelling
        ' split into stem and ending.
        Assert.Equal(Color.LightSkyBlue, form.tb1a.BackColor)
        Assert.Equal("vertel", form.pv2.Text)
        Assert.Equal("t", form.pv3.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel5.Text)
        Assert.True(form.btWissen.Visible)
        Click(form.btWissen)
        Assert.Equal("", form.tb1a.Text)
        form.tb1a.Text = "vertelt"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("2", form.lbTel5.Text)
        ' A right answer turns the box lemon chiffon and hides btWissen again.
        Assert.Equal(Color.LemonChiffon, form.tb1a.BackColor)
        Assert.False(form.btWissen.Visible)
        Click(form.mn6)
        Tick(form.Timer100)
        form.tb1a.Text = "blijven"
        Click(form.btVerbeter)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("2", form.lbTel6.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub AFinishedExerciseIsEvaluatedAndStored()
        Dim form = Started()
        PlayExercise1(form, 0)
        ' Playing all twenty passes without mistakes ends with the counter at 200 and 65 right
        ' answers.
        Assert.Equal("200", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Assert.Equal("Tim !", form.lbEv2.Text)
        Assert.Equal("65", form.lbGoed.Text)
        ' LastResult gives the row checked below column by column: exercise title, scores, pass
        ' mark and the pupil's names.
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("1. WERKWOORDVORMEN HERHALING", CStr(row("proef")))
        Assert.Equal(65, CInt(row("goed")))
        Assert.Equal(0, CInt(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Test", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesPassAndFiveFail()
        Dim form = Started()
        ' Four wrong sentence clicks are the most that still pass with "+" and picFier. Five give
        ' "-" with picSip, in both the label and the stored row.
        PlayExercise1(form, 4)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", form.voldoende.Text)
        Assert.Equal(4, CInt(LastResult("taalpunten.sdf")("fout")))
        form.Close()
        ' A fresh form is started so the second run's counts do not add to the first.
        form = Started()
        PlayExercise1(form, 5)
        Assert.True(form.picSip.Visible)
        Assert.Equal("-", form.voldoende.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal(5, CInt(row("fout")))
        Assert.Equal("-", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundCanBeSwitchedOffAndOn()
        Dim form = Started()
        Click(form.lb1a)
        Tick(form.Timer100)
        Assert.EndsWith("goed4.wav", form.audio.URL)
        Tick(form.Timer2000)
        Click(form.btAan)
        Assert.True(form.btUit.Visible)
        Assert.False(form.aan.Visible)
        ' The URL is cleared by hand, so its staying empty after the next right answer shows that
        ' no sound was started while switched off.
        form.audio.URL = ""
        Click(form.lb1b)
        Tick(form.Timer100)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.btAan.Visible)
        Assert.True(form.aan.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub AuthorAndExplanationPanelsOpenAndClose()
        ' The author panel can be opened straight after Open, before any name is entered.
        Dim form = Open(Of Werkwoordvormen)()
        Click(form.mnAuteur)
        Assert.True(form.infopanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.infopanel.Visible)
        Assert.False(form.auteurspanel.Visible)
        form.Close()
        form = Started()
        Click(form.mn5)
        Tick(form.Timer100)
        Click(form.btUitleg)
        Assert.True(form.uitleg.Visible)
        Assert.Contains("infinitief", form.uit1.Text)
        Click(form.btgesloten)
        Assert.False(form.uitleg.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsitePanelOpensAndCloses()
        Dim form = Started()
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsTheReportProgram()
        Dim form = Started()
        ' The report entry is pressed in the started form, and StartsOnClick is expected to see
        ' Rapport-t.exe started.
        Assert.True(StartsOnClick(form.Rapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub StopButtonEndsTheProgram()
        ' The steps run in order: focus the name box, type the first name, tab to the surname box
        ' and type it, close the name panel, then press btStop.
        Assert.True(EndsOnClick(Of Werkwoordvormen)("C:\Cyrono-cd\taal\37-Werkwoordvormen--herhaling.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) f.btStop))
    End Sub

    <Fact>
    Public Sub StopInTheMenuEndsTheProgram()
        ' The menu stop is reached in two clicks, first on mn0 in the main strip and then on
        ' mnStop in its drop-down, each turned into mouse words by MenuClick.
        Assert.True(EndsOnClick(Of Werkwoordvormen)("C:\Cyrono-cd\taal\37-Werkwoordvormen--herhaling.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) MenuClick(f.MenuStrip1, f.mn0),
            Function(f) MenuClick(f.mn0.DropDown, f.mnStop)))
    End Sub

    ''' <summary>xdotool's words for a click on a menu entry, where it stands on the in-process form.</summary>
    Private Function MenuClick(strip As ToolStrip, item As ToolStripItem) As String
        ' A top-level entry has no menu item as owner, so nothing is opened for it. Only entries
        ' inside a drop-down need their parent shown.
        Dim menu = TryCast(item.OwnerItem, ToolStripMenuItem)
        If menu IsNot Nothing Then menu.ShowDropDown()
        ' The point lies 20 pixels into the entry and halfway down its height. An entry at X 0, Y
        ' 2 with a height of 22 gives (20, 13) on the strip before conversion to screen
        ' coordinates.
        Dim point = strip.PointToScreen(New Point(item.Bounds.X + 20, item.Bounds.Y + item.Height \ 2))
        ' The drop-down is shown only while the point is taken and is then hidden again, so the
        ' form stays as it was for the clicks that follow.
        If menu IsNot Nothing Then menu.HideDropDown()
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

End Class
