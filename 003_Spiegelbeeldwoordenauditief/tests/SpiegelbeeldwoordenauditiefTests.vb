' Drives the auditory mirror-word form with simulated clicks and timer ticks, then checks its
' counters, panels, pictures, sounds and saved result rows. Gehoord takes the heard word from the
' file name of the sound loaded in audio, and Woorden gives the four word labels. KiesGehoord and
' Speel use both to click the label that matches the sound. A series is played as 40 heard words,
' after which its counter must read "101". Most tests start from Begin; the name-entry test uses
' Open and fills in the name itself.
Imports Spiegelbeeldwoorden_auditief
Imports Xunit

Public Class SpiegelbeeldwoordenauditiefTests

    ' The word that the child hears, as the program has loaded it.
    Private Function Gehoord(form As Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief) As String
        ' Backslashes become slashes first, so the name is split off at either separator on any
        ' platform; a URL ending in \lig.wav gives "lig".
        Return IO.Path.GetFileNameWithoutExtension(form.audio.URL.Replace("\", "/"))
    End Function

    Private Function Woorden(form As Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief) As Label()
        ' The order lb1 to lb4 is the on-screen order that the first-series test expects: gil,
        ' lig, lip, pil.
        Return {form.lb1, form.lb2, form.lb3, form.lb4}
    End Function

    ' Clicks the heard word and lets the timers that it starts run.
    Private Sub KiesGehoord(form As Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief)
        ' First throws when no label shows the heard word, so a mismatch between the sound and the
        ' shown words fails the test at this click.
        Click(Woorden(form).First(Function(l) l.Text = Gehoord(form)))
        Tick(form.Timer100)
        ' The longer timers are ticked only when the click turned them on, so a step that does not
        ' start them gets no extra tick.
        If form.Timer2000.Enabled Then Tick(form.Timer2000)
        If form.Timer4000.Enabled Then Tick(form.Timer4000)
    End Sub

    ' Plays the running series to its end: first this many clicks on a word that was not heard, then each heard word.
    Private Sub Speel(form As Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief, teller As Label, fouten As Integer)
        For i As Integer = 1 To fouten
            ' First picks the earliest label that does not match the heard word, and all these
            ' clicks come before any right click, so every mistake falls on the first item.
            Click(Woorden(form).First(Function(l) l.Text <> Gehoord(form)))
            Tick(form.Timer100)
        Next
        ' Forty heard words make one series, and the counter must then read "101" whatever the
        ' number of mistakes.
        For i As Integer = 1 To 40
            KiesGehoord(form)
        Next
        Assert.Equal("101", teller.Text)
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAMissingNameThenStartsSeriesOne()
        Dim form = Open(Of Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief)()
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
        ' Series one opens with these four words in label order and plays "lig".
        Assert.Equal({"gil", "lig", "lip", "pil"}, Woorden(form).Select(Function(l) l.Text).ToArray())
        Assert.Equal("lig", Gehoord(form))
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSeries()
        Dim form = Begin(Of Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5}
        Dim woord = {"lig", "loop", "teug", "lat", "guit"}
        ' Index i ties each menu item to its own counter and to the first word of that series.
        For i As Integer = 0 To 4
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            Assert.Equal(woord(i), Gehoord(form))
            Assert.Contains(woord(i), Woorden(form).Select(Function(l) l.Text))
            ' After each menu click exactly four counters read "0", so starting a series leaves
            ' only its own counter off zero.
            Assert.Equal(4, teller.Count(Function(t) t.Text = "0"))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongWordCountsAMistakeHeardWordGoesToTheNextOne()
        Dim form = Begin(Of Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief)()
        ' In series one the heard word is "lig" and lb4 shows "pil", so this click is wrong: the
        ' counter stays at "1" while lbFout and lbOp rise to 1.
        Click(form.lb4)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("0", form.lbTot.Text)
        Assert.Equal("1", form.lbOp.Text)
        Assert.True(form.raad3.Visible)
        ' lb2 shows "lig", the heard word, so this right click moves the counter to "2", copies
        ' the word into lb1a and raises lbGoed, lbTot and lbOp.
        Click(form.lb2)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("lig", form.lb1a.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Assert.True(form.raad1.Visible)
        ' The next sound, "gil", loads and Panel2 shows only after Timer2000 has ticked.
        Tick(form.Timer2000)
        Assert.Equal("gil", Gehoord(form))
        Assert.True(form.Panel2.Visible)
        form.Close()
    End Sub

    <Theory>
    <InlineData(2)>
    <InlineData(3)>
    Public Sub OnlyTheHeardWordCountsAsRight(nr As Integer)
        Dim form = Begin(Of Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief)()
        ' nr 2 or 3 maps to index 0 or 1 of both the counter array and the menu array.
        Dim teller = {form.lbTel2, form.lbTel3}(nr - 2)
        Click({form.mn2, form.mn3}(nr - 2))
        Tick(form.Timer100)
        For i As Integer = 1 To 40
            ' ToArray fixes the set of wrong labels before clicking, so the Where is not run again
            ' while the clicks change the form; each wrong click must leave the counter unchanged.
            For Each woord In Woorden(form).Where(Function(l) l.Text <> Gehoord(form)).ToArray()
                Dim stap = teller.Text
                Click(woord)
                Assert.Equal(stap, teller.Text)
            Next
            KiesGehoord(form)
        Next
        Assert.Equal("101", teller.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SeriesWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief)()
        Click(form.mn2)
        Tick(form.Timer100)
        Speel(form, form.lbTel2, 0)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("kies nu in het me-nu  num-mer 3.", form.lbEv3.Text)
        ' The saved row must carry the series number at the start of proef, 40 right, 0 wrong,
        ' "+", and the first and last name Tim Peeters.
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("2-SPIEGELBEELDWOORDEN AUDITIEF", CStr(row("proef")))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub OneMistakeIsHappyFourProudFiveMustRedoTheSeries()
        Dim form = Begin(Of Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief)()
        ' Mistake counts 1, 4 and 5 mark the result bands: 1 shows picBlij, 4 shows picFier and
        ' still saves "+", and 5 shows picSip, saves "-" and asks to redo series one.
        Speel(form, form.lbTel1, 1)
        Assert.True(form.picBlij.Visible)
        ' Clicking mn1 again restarts series one on the same form for the next run.
        Click(form.mn1)
        Tick(form.Timer100)
        Speel(form, form.lbTel1, 4)
        Assert.True(form.picFier.Visible)
        Assert.False(form.picBlij.Visible)
        Assert.Equal("+", LastResult("taalpunten.sdf")("voldoende"))
        Click(form.mn1)
        Tick(form.Timer100)
        Speel(form, form.lbTel1, 5)
        Assert.True(form.picSip.Visible)
        Assert.Equal("kies nu in het me-nu op-nieuw  num-mer 1.", form.lbEv3.Text)
        Dim row = LastResult("taalpunten.sdf")
        Assert.StartsWith("1-SPIEGELBEELDWOORDEN AUDITIEF", CStr(row("proef")))
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief)()
        ' btAan turns the correction sound off: uit and btUit show, btAan hides, and a wrong click
        ' then loads nothing into audio2.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Assert.False(form.btAan.Visible)
        Click(form.lb4)
        Tick(form.Timer100)
        Assert.Equal("", form.audio2.URL)
        ' btUit turns the sound back on, after which the same wrong click loads fout2.wav.
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Assert.True(form.btAan.Visible)
        Click(form.lb4)
        Tick(form.Timer100)
        Assert.EndsWith("fout2.wav", form.audio2.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportT()
        Dim form = Begin(Of Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief)()
        Assert.True(StartsOnClick(form.btRapport, "Rapport-t.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub AuthorAndWebsitePanelsOpenAndClose()
        Dim form = Begin(Of Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief)()
        Click(form.mnAuteur)
        Assert.True(form.auteurspanel.Visible)
        Click(form.btSluiten)
        Assert.False(form.auteurspanel.Visible)
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        form.Close()
        ' A fresh form is used so that the menu route to the web panel is checked apart from the
        ' author panel.
        form = Begin(Of Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief)()
        Click(form.mnWebstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief)("C:\Cyrono-cd\taal\02-Spiegelbeeldwoorden-auditief.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
