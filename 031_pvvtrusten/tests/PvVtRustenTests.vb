' Drives the pv_vt_rusten form through its name entry, its four exercise sets, the feedback and
' score labels, the stored result, the sound switch, the help panels and the two ways to stop.
' Each test opens the form, fills its boxes, clicks its controls and calls Tick on its timers
' through the helpers Open, Click and Tick, then checks visibility, texts and colours. Start and
' Choose bring the form to the first sentence of a set, Answer and Ticks give one answer and the
' ticks after it, and Play runs a whole set from the Stam, Uitgang and Pv data. Dispose closes
' whatever form a test opened.
Imports pv_vt___rusten
Imports Xunit

Public Class PvVtRustenTests
    Implements IDisposable

    ''' <summary>
    ''' Set by Start or by a test itself. The two stop tests never assign it, so it stays Nothing
    ''' there and Dispose skips Close.
    ''' </summary>
    Private f As pv_vt_rusten

    ' Stem and ending of sentences 1-10 (exercise 2) and 11-20 (exercise 3), as btVerbeter expects them.
    Private ReadOnly Stam() As String = {"haast", "zucht", "wacht", "rust", "kost", "land", "kleed", "speld", "raad", "brand",
        "verplicht", "vergroot", "beticht", "ontmoet", "verwacht", "antwoord", "aanvaard", "ontvreemd", "vermoed", "verspreid"}
    ''' <summary>
    ''' Pairs with Stam by index, so index 0 gives "haast" &amp; "ten" = "haastten", the first verb
    ''' that NameEntryRefusesAnEmptyOrRudeName expects in lb1a.
    ''' </summary>
    Private ReadOnly Uitgang() As String = {"ten", "te", "te", "ten", "te", "de", "den", "de", "de", "den",
        "te", "ten", "te", "ten", "te", "de", "de", "de", "den", "den"}

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Guards the tests that never open the form.
        If f IsNot Nothing Then f.Close()
    End Sub

    ''' <summary>Opens the window and enters a name; exercise 1 starts.</summary>
    Private Sub Start()
        f = Open(Of pv_vt_rusten)()
        f.tbNaam.Text = "Piet"
        f.tbFam.Text = "Jansen"
        ' btSluit accepts the name. The Timer100 tick after it must come before any check, because
        ' the tests expect lbTel1 at "1" and sentence 1 shown only after that tick.
        Click(f.btSluit)
        Tick(f.Timer100)
    End Sub

    ''' <summary>
    ''' One Timer100 tick after the menu click, which the tests rely on to see the chosen set's
    ''' panel and first sentence.
    ''' </summary>
    Private Sub Choose(menu As ToolStripMenuItem)
        Click(menu)
        Tick(f.Timer100)
    End Sub

    ''' <summary>The ticks that follow an answer: the score, then the next step.</summary>
    Private Sub Ticks()
        Tick(f.Timer100)
        ' Timer2000 is ticked only when the form has switched it on, so the same helper serves
        ' right and wrong answers.
        If f.Timer2000.Enabled Then Tick(f.Timer2000)
    End Sub

    Private Sub Answer(box As TextBox, text As String)
        box.Text = text
        ' The typed text is checked only through the btVerbeter click, so setting Text alone gives
        ' no answer.
        Click(f.btVerbeter)
        Ticks()
    End Sub

    Private Function Pv(i As Integer) As String
        Dim word = Stam(i) & Uitgang(i)
        ' Sentences 17 and 19 (indexes 16 and 18) start with the verb, so its first letter is
        ' raised: Stam(16) & Uitgang(16) = "aanvaardde" becomes "Aanvaardde", and index 18 gives
        ' "Vermoedden".
        If i = 16 Or i = 18 Then word = Char.ToUpper(word(0)) & word.Substring(1)
        Return word
    End Function

    ''' <summary>Plays exercise 1 to 4 to its end, with the given number of wrong answers on the first sentence.</summary>
    Private Sub Play(exercise As Integer, fouten As Integer)
        ' Index exercise − 1 picks the menu item, so exercise 3 clicks mn3.
        Choose({f.mn1, f.mn2, f.mn3, f.mn4}(exercise - 1))
        Dim rows() As Label = {f.lb1, f.lb2, f.lb3, f.lb4, f.lb5, f.lb6, f.lb7, f.lb8, f.lb9, f.lb10}
        Dim verbs() As Label = {f.lb1a, f.lb2a, f.lb3a, f.lb4a, f.lb5a, f.lb6a, f.lb7a, f.lb8a, f.lb9a, f.lb10a}
        Dim boxes() As TextBox = {f.tb1, f.tb2, f.tb3, f.tb4, f.tb5, f.tb6, f.tb7, f.tb8, f.tb9, f.tb10}
        ' All wrong answers fall on the first sentence. Set 1 clicks the sentence row instead of
        ' its verb, set 4 writes "x" in tb1, and sets 2 and 3 write "x" in the stem box.
        ' AnswersGiveFeedbackAndCount expects the counter to stay put after a wrong answer, so the
        ' right answers below still start at sentence 1.
        For k As Integer = 1 To fouten
            If exercise = 1 Then
                Click(rows(0)) : Ticks()
            ElseIf exercise = 4 Then
                Answer(f.tb1, "x")
            Else
                Answer(f.stam1a, "x")
            End If
        Next
        If exercise = 1 Then
            For i As Integer = 0 To 19
                ' Ten labels serve twenty sentences, so i Mod 10 reuses them: i = 13 clicks lb4a
                ' for sentence 14.
                Click(verbs(i Mod 10)) : Ticks()
            Next
        ElseIf exercise = 4 Then
            For i As Integer = 0 To 19
                Answer(boxes(i Mod 10), Pv(i))
            Next
        Else
            ' Set 2 runs i = 0 to 9 and set 3 i = 10 to 19. Five right answers per sentence give
            ' the 50 in the goed column of the theory data.
            For i As Integer = (exercise - 2) * 10 To (exercise - 2) * 10 + 9
                Answer(f.stam1a, Stam(i))
                Answer(f.uitgang1a, Uitgang(i))
                Answer(f.stam2a, Stam(i))
                Answer(f.uitgang2a, Uitgang(i))
                Answer(f.pv1a, Pv(i))
            Next
        End If
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRudeName()
        f = Open(Of pv_vt_rusten)()
        Tick(f.Timer100)
        Assert.True(f.naampanel.Visible)
        ' Timer100 is expected to move the name panel to the corner.
        Assert.Equal(New Point(0, 0), f.naampanel.Location)
        Click(f.btSluit)
        Assert.True(f.Raad.Visible)
        Assert.True(f.btOK.Visible)
        Click(f.btOK)
        Assert.False(f.Raad.Visible)
        ' A listed rude word must keep the name panel open, as an empty family name must below.
        f.tbNaam.Text = "gek" : f.tbFam.Text = "Jansen"
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbNaam.Text = "Piet" : f.tbFam.Text = ""
        Click(f.btSluit)
        Assert.True(f.naampanel.Visible)
        f.tbFam.Text = "Jansen"
        Click(f.btSluit)
        Tick(f.Timer100)
        Assert.False(f.naampanel.Visible)
        Assert.True(f.Panel1.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("haastten", f.lb1a.Text)
        Assert.Contains("haastten", f.lb1.Text)
        Assert.Equal("Piet !", f.lbEv2.Text)
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Start()
        Choose(f.mn2)
        Assert.True(f.Panel2.Visible)
        Assert.False(f.Panel1.Visible)
        Assert.Equal("haasten", f.infini.Text)
        Answer(f.stam1a, "haast")
        Assert.Equal("2", f.lbTel2.Text)
        Assert.False(f.uitgang1x.Visible)
        Choose(f.mn3)
        ' A new menu choice is expected to reset the counter of the set that was left.
        Assert.Equal("0", f.lbTel2.Text)
        Assert.Equal("verplichten", f.infini.Text)
        Assert.Contains("verplichtte", f.zin.Text)
        Assert.True(f.uitgang1x.Visible)
        Answer(f.stam1a, "verplicht")
        Assert.Equal("2", f.lbTel3.Text)
        Choose(f.mn4)
        Assert.True(f.Panel3.Visible)
        Assert.Equal("haasten", f.infinitief.Text)
        Answer(f.tb1, "haastten")
        Assert.Equal("2", f.lbTel4.Text)
        Assert.Contains("zuchtte", f.lb2b.Text)
        ' PaleGoldenrod marks the next box to fill.
        Assert.Equal(Color.PaleGoldenrod, f.tb2.BackColor)
        Choose(f.mn1)
        Assert.True(f.Panel1.Visible)
        Assert.Equal("1", f.lbTel1.Text)
        Assert.Equal("0", f.lbTel4.Text)
        ' Going back to set 1 is expected to clear the other counters and the score.
        Assert.Equal("0", f.lbGoed.Text)
    End Sub

    <Fact>
    Public Sub AnswersGiveFeedbackAndCount()
        Start()
        Click(f.lb1) : Tick(f.Timer100)
        Assert.True(f.raad4.Visible)
        ' The hint is expected to show the right verb with a capital.
        Assert.Equal("Haastten", f.raad4a.Text)
        Assert.Equal("1", f.lbFout.Text)
        Assert.Equal("1", f.lbTel1.Text)
        Click(f.lb1a) : Tick(f.Timer100)
        Assert.True(f.raad1.Visible)
        Assert.False(f.raad4.Visible)
        Assert.Equal("Flink zo, Piet !   Doe zo voort.", f.raad1.Text)
        Assert.Equal("1", f.lbGoed.Text)
        ' The next row is expected to stay hidden until the Timer2000 tick.
        Assert.False(f.lb2.Visible)
        Tick(f.Timer2000)
        Assert.True(f.lb2.Visible)
        Assert.Equal("zuchtte", f.lb2a.Text)
        ' exercise 2: a wrong stem turns blue and can be wiped
        Choose(f.mn2)
        Answer(f.stam1a, "haas")
        Assert.Equal(Color.LightSkyBlue, f.stam1a.BackColor)
        Assert.True(f.raad3.Visible)
        Assert.True(f.btWissen.Visible)
        Click(f.btWissen)
        Assert.Equal("", f.stam1a.Text)
        Answer(f.stam1a, "haast")
        Assert.False(f.raad3.Visible)
        Assert.Equal("2", f.lbTel2.Text)
        ' After the menu switch the score counts one wrong and one right stem, so lbTot (right
        ' answers) is 1 and lbOp (answers given) is 2.
        Assert.Equal("1", f.lbGoed.Text)
        Assert.Equal("1", f.lbFout.Text)
        Assert.Equal("1", f.lbTot.Text)
        Assert.Equal("2", f.lbOp.Text)
        ' exercise 4: a wrong word shows the stem and ending
        Choose(f.mn4)
        Answer(f.tb1, "haasten")
        ' A wrong word is expected to split the right answer into its stem and ending.
        Assert.Equal("haast", f.pv1.Text)
        Assert.Equal("ten", f.pv3.Text)
        Assert.Equal("1", f.lbTel4.Text)
        ' a click on Verbeter takes the focus; Timer80 gives it back to the blue box
        f.btVerbeter.Focus()
        Click(f.btVerbeter)
        Tick(f.Timer80)
        Assert.Same(f.tb1, f.ActiveControl)
    End Sub

    ''' <summary>
    ''' Columns: set, wrong answers on sentence 1, expected voldoende, evaluation text, stored proef
    ''' and right answers. Two errors still pass set 4 and three fail it; four pass set 2 and five
    ''' fail set 3.
    ''' </summary>
    <Theory>
    <InlineData(1, 0, "+", "Alles   juist ! Bravo,", "1. PV VT RUSTEN EN RADEN -- op pv klikken", 20)>
    <InlineData(4, 2, "+", "Twee fouten ! Toch goed gewerkt,", "4. PV VT RUSTEN EN RADEN -- pv invullen", 20)>
    <InlineData(4, 3, "-", "Te veel fouten ! Goed nadenken,", "4. PV VT RUSTEN EN RADEN -- pv invullen", 20)>
    <InlineData(2, 4, "+", "Vier   fouten ! Toch nog goed gewerkt,", "2. PV VT RUSTEN EN RADEN -- pv samenstellen", 50)>
    <InlineData(3, 5, "-", "Te veel fouten ! Goed nadenken,", "3. PV VT RUSTEN EN RADEN -- pv samenstellen", 50)>
    Public Sub EvaluationShowsTheScoreAndWritesAResult(exercise As Integer, fouten As Integer, voldoende As String, tekst As String, proef As String, goed As Integer)
        Start()
        Play(exercise, fouten)
        Assert.True(f.evaluatiepanel.Visible)
        Assert.Equal(tekst, f.lbEv1.Text)
        Assert.Equal(voldoende, f.voldoende.Text)
        ' The row that LastResult returns for taalpunten.sdf must carry the same score and the
        ' name typed by Start.
        Dim row = LastResult("taalpunten.sdf")
        Assert.Equal(proef, CStr(row("proef")))
        Assert.Equal(goed, CInt(row("goed")))
        Assert.Equal(fouten, CInt(row("fout")))
        Assert.Equal(voldoende, CStr(row("voldoende")))
        Assert.Equal("Piet", CStr(row("voornaam")))
        Assert.Equal("Jansen", CStr(row("achternaam")))
    End Sub

    <Fact>
    Public Sub CorrectionSoundOnAndOff()
        Start()
        ' btAan switches the correction sound off, so a right answer must not set goed3.wav.
        Click(f.btAan)
        Assert.True(f.btUit.Visible)
        Click(f.lb1a) : Ticks()
        ' & "" turns a URL of Nothing into "", so EndsWith always has a string to work on.
        Assert.False((f.audio1.URL & "").EndsWith("goed3.wav"))
        Click(f.btUit)
        Assert.True(f.btAan.Visible)
        Click(f.lb2) : Tick(f.Timer100)
        Assert.EndsWith("fout3.wav", f.audio1.URL)
        Click(f.lb2a) : Tick(f.Timer100)
        Assert.EndsWith("goed3.wav", f.audio1.URL)
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Start()
        Assert.True(StartsOnClick(f.mnRapport, "Rapport-t.exe"))
    End Sub

    <Fact>
    Public Sub HelpWebsiteAndAuthorPanelsOpenAndClose()
        Start()
        Click(f.mnAuteur)
        Assert.True(f.auteurspanel.Visible)
        Assert.True(f.infopanel.Visible)
        Click(f.btSluiten)
        Assert.False(f.auteurspanel.Visible)
        Assert.False(f.infopanel.Visible)
        Click(f.mnWebstek)
        Assert.True(f.webpanel.Visible)
        ' Both mnWebstek and the webstek control are expected to open the web panel, and
        ' btCyronoStop to close it.
        Click(f.btCyronoStop)
        Assert.False(f.webpanel.Visible)
        Click(f.webstek)
        Assert.True(f.webpanel.Visible)
        Click(f.btCyronoStop)
        Choose(f.mn2)
        Click(f.btUitleg)
        Assert.True(f.uitleg.Visible)
        Assert.Contains("STAM", f.uit1.Text)
        Click(f.btgesloten)
        Assert.False(f.uitleg.Visible)
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' The lambdas take the form instance, so each control and text is read from the form the
        ' helper opens for this program path.
        Assert.True(EndsOnClick(Of pv_vt_rusten)("C:\Cyrono-cd\taal\24-pv-vt---rusten.exe",
            Function(x) x.tbNaam, Function(x) "type Tim", Function(x) x.tbFam, Function(x) "type Test",
            Function(x) x.btSluit, Function(x) x.btStop))
    End Sub

    <Fact>
    Public Sub MenuStopEndsTheProgram()
        Assert.True(EndsOnClick(Of pv_vt_rusten)("C:\Cyrono-cd\taal\24-pv-vt---rusten.exe",
            Function(x) x.tbNaam, Function(x) "type Tim", Function(x) x.tbFam, Function(x) "type Test",
            Function(x) x.btSluit, Function(x) MenuClick(x), Function(x) "key Up Return"))
    End Sub

    ''' <summary>xdotool's words for a click on the menu title "Menu".</summary>
    Private Shared Function MenuClick(x As pv_vt_rusten) As String
        Dim b = x.mn0.Bounds
        ' The centre is taken relative to MenuStrip1, because Bounds of a menu item is measured in
        ' its strip, and is then turned into screen coordinates.
        Dim point = x.MenuStrip1.PointToScreen(New Point(b.X + b.Width \ 2, b.Y + b.Height \ 2))
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

End Class
