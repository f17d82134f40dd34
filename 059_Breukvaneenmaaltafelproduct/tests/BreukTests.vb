' These tests drive the fraction-of-a-times-table-product form only through its controls: they set
' text boxes, click buttons, menu items and keypad keys, and tick the form's timers by hand so
' timer-driven steps happen at once. Kies and Antwoord pair each click with the timer ticks that
' follow it, and Speel adds a number of "+" presses before a key sequence. The grading tests rely
' on those presses to produce a chosen mistake count. Each test checks the set counters lbTel1 to
' lbTel4, panel visibility and label texts, and, for finished sets, the last row read back from
' wiskundepunten.sdf.
Imports Breuk_van_een_maaltafelproduct
Imports Xunit

Public Class BreukTests

    ' The right key of each step of the four sets: a digit, x (Klikmaal) or : (Klikdeel).
    Private Const Reeks1 As String = "51530414283131561642818647175671735919638187271714"
    Private Const Reeks2 As String = "5554058777497755525558884886333273933324387772874666426799954964441243"
    Private Const Reeks3 As String = "15:352x51010" & "72:986x84848" & "28:473x72121" & "42:675x73535" & "30:563x61818" & "56:784x83232" & "63:975x73535" & "35:756x53030" & "64:887x85656" & "36:664x62424"
    Private Const Reeks4 As String = "3535154021151824452710482135183235305624"

    ''' <summary>
    ''' Only Timer100 is ticked after the menu click, and the callers assert the new set's first
    ''' exercise right after this returns.
    ''' </summary>
    Private Sub Kies(form As breuk, menu As ToolStripMenuItem)
        Click(menu)
        Tick(form.Timer100)
    End Sub

    ' Clicks the key, then gives the timers that the click started their tick, as the program's clock does.
    Private Sub Antwoord(form As breuk, toets As Char)
        ' A digit is looked up by control name inside form.Klik, so '5' clicks the control named
        ' "Klik5".
        Select Case toets
            Case "x"c : Click(form.Klikmaal)
            Case ":"c : Click(form.Klikdeel)
            Case "+"c : Click(form.Klikplus)
            Case Else : Click(form.Klik.Controls("Klik" & toets))
        End Select
        Tick(form.Timer100)
        ' Timer100 ticks first, and the Enabled checks run after it, so a timer that this tick
        ' enables also fires within the same answer.
        If form.Timer5000.Enabled Then Tick(form.Timer5000)
        If form.Timer1500.Enabled Then Tick(form.Timer1500)
    End Sub

    ''' <summary>
    ''' The "+" presses go first; WrongKeyShowsTheExampleRightDigitFillsTheStep shows "+" raising
    ''' lbFout without moving the counter, so fouten becomes the saved mistake count (1 and 5 in set
    ''' two, 4 in set four).
    ''' </summary>
    Private Sub Speel(form As breuk, reeks As String, fouten As Integer)
        For i As Integer = 1 To fouten
            Antwoord(form, "+"c)
        Next
        For Each toets In reeks
            Antwoord(form, toets)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyOrRudeNameThenStartsSetOne()
        Dim form = Open(Of breuk)()
        form.tbNaam.Text = "Tim"
        ' With only a first name filled in, btSluit shows the Raad message and keeps the name
        ' panel open; btOK then hides the message.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        ' A name the form refuses raises Raad again even though a surname is now given.
        form.tbNaam.Text = "gek"
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Click(form.btOK)
        ' Set one's first exercise appears only after the Timer100 tick, not on the click itself.
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.Panel1a.Visible)
        Assert.Equal("30", form.deeltal1a1.Text)
        Assert.Equal("?", form.deler1a1.Text)
        Assert.Equal("Vul in bij het vraagteken, Tim.", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Dim form = Begin(Of breuk)()
        Kies(form, form.mn2)
        Assert.Equal("1", form.lbTel2.Text)
        Assert.Equal("0", form.lbTel1.Text)
        Assert.True(form.Panel1b.Visible)
        Assert.False(form.Panel1a.Visible)
        Assert.Equal("8", form.deler2a1.Text)
        Assert.Equal("?", form.quot2a1.Text)
        Kies(form, form.mn3)
        Assert.Equal("1", form.lbTel3.Text)
        Assert.True(form.Panel1c.Visible)
        Assert.False(form.Panel1b.Visible)
        Assert.Equal("      van  15", form.oef.Text)
        Kies(form, form.mn4)
        Assert.Equal("1", form.lbTel4.Text)
        Assert.True(form.Panel2.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.Equal("   van  40", form.lb1a.Text)
        Assert.Equal("78", form.breuk1.Text)
        Kies(form, form.mn1)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("0", form.lbTel4.Text)
        Assert.True(form.Panel1a.Visible)
        Assert.False(form.Panel2.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongKeyShowsTheExampleRightDigitFillsTheStep()
        Dim form = Begin(Of breuk)()
        ' 6 is wrong for the first step (5 is right, below), so lbTel1 stays at "1" and the hint
        ' controls raad3 and hulp1 appear.
        Antwoord(form, "6"c)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("?", form.deler1a1.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.hulp1.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Antwoord(form, "+"c)
        Assert.Equal("2", form.lbFout.Text)
        ' The key is clicked directly instead of through Antwoord, so Timer1500 is left enabled
        ' and can be checked before it is ticked by hand.
        Click(form.Klik5)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("5", form.deler1a1.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.raad3.Visible)
        Assert.False(form.hulp1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("2", form.lbFout.Text)
        Assert.Equal("1", form.lbTot.Text)
        ' With goed 1 and fout 2, lbOp reads 3.
        Assert.Equal("3", form.lbOp.Text)
        Assert.True(form.Timer1500.Enabled)
        Tick(form.Timer1500)
        Assert.False(form.raad1.Visible)
        Assert.False(form.goed1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SetOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of breuk)()
        ' Index i lets the loop stop after the fifth key (i = 4) to inspect the exercise in
        ' progress.
        For i As Integer = 0 To Reeks1.Length - 1
            Antwoord(form, Reeks1(i))
            If i = 4 Then
                ' 30 : 5 = 6 and 1/5 van 30 = 6 are done; 28 : ? = 7 is asked
                Assert.Equal("28", form.deeltal1a1.Text)
                Assert.Equal("?", form.deler1a1.Text)
                Assert.Equal("", form.prod1a1.Text)
            End If
        Next
        Assert.Equal("101", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Assert.Equal("Kies nu in het menu  nummer 2.", form.lbEv3.Text)
        ' Fifty right keys and no "+" presses give goed 50, fout 0 and a "+" pass mark.
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-BREUK VAN EEN MAALTAFELPRODUCT", CStr(row("proef")))
        Assert.Equal(50L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetTwoGradesOneMistakeBlijAndFiveMistakesSip()
        Dim form = Begin(Of breuk)()
        Kies(form, form.mn2)
        Speel(form, Reeks2, 1)
        Assert.Equal("101", form.lbTel2.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Maar één fout ! Flink zo,", form.lbEv1.Text)
        Assert.Equal("Kies nu in het menu  nummer 3.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("2-BREUK", CStr(row("proef")))
        Assert.Equal(70L, CLng(row("goed")))
        Assert.Equal(1L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        ' Choosing the same set again hides the evaluation panel before the replay.
        Kies(form, form.mn2)
        Assert.False(form.evaluatiepanel.Visible)
        Speel(form, Reeks2, 5)
        Assert.True(form.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 2.", form.lbEv3.Text)
        row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetThreeSolvesInStepsAndTwoMistakesGiveFier()
        Dim form = Begin(Of breuk)()
        Kies(form, form.mn3)
        For i As Integer = 0 To Reeks3.Length - 1
            If i = 29 Then
                ' 3/4 van 28: 28 : 4 = 7, then 7 x 3; a 2 for the 3 is wrong
                Antwoord(form, "2"c)
                Assert.Equal("", form.fac3a1.Text)
                Assert.Equal("46", form.lbTel3.Text)
                Assert.Equal("1", form.lbFout.Text)
            End If
            If i = 65 Then Antwoord(form, "+"c)
            Antwoord(form, Reeks3(i))
            ' Index 11 is the last key of the first 12-key piece, so the second exercise is now
            ' shown.
            If i = 11 Then
                ' 2/3 van 15 = 10 is done; 6/9 van 72 is asked
                Assert.Equal("      van  72", form.oef.Text)
                Assert.Equal("6", form.teller3a1.Text)
                Assert.Equal("?", form.deeltal3a1.Text)
            End If
        Next
        Assert.Equal("201", form.lbTel3.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picFier.Visible)
        Assert.Equal("Twee fouten ! Toch goed gewerkt,", form.lbEv1.Text)
        Assert.Equal("Kies nu in het menu  nummer 4.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("3-BREUK", CStr(row("proef")))
        Assert.Equal(120L, CLng(row("goed")))
        Assert.Equal(2L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetFourFillsItsRowsAndFourMistakesStillPass()
        Dim form = Begin(Of breuk)()
        Kies(form, form.mn4)
        Speel(form, Reeks4.Substring(0, 2), 4)
        Assert.True(form.lb1a3.Visible)
        Assert.Equal("7 / 8  van  40   =   35", form.lb1a3.Text)
        Assert.Equal("   van  49", form.lb2a.Text)
        Assert.Equal("57", form.breuk1.Text)
        Assert.Equal("", form.t0.Text)
        ' After 20 keys the sheet is cleared and the second round starts.
        Speel(form, Reeks4.Substring(2, 18), 0)
        ' the second round starts on an empty sheet
        Assert.Equal("   van  15", form.lb1a.Text)
        Assert.Equal("23", form.breuk1.Text)
        Assert.Equal("", form.lb2a.Text)
        Assert.False(form.lb1a3.Visible)
        Speel(form, Reeks4.Substring(20), 0)
        Assert.Equal("201", form.lbTel4.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picFier.Visible)
        ' Four mistakes still pass with picFier, and set four's evaluation tells the child to stop
        ' instead of naming a next set.
        Assert.Equal("Vier   fouten ! Toch nog goed gewerkt,", form.lbEv1.Text)
        Assert.Equal("Je mag stoppen.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("4-BREUK", CStr(row("proef")))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(4L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of breuk)()
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Assert.False(form.aan.Visible)
        Antwoord(form, "6"c)
        Assert.Equal("", form.audio.URL)
        ' btUit turns the sound back on. The wrong 6 then sets a file ending in fout4.wav, and the
        ' right 5 one ending in goed4.wav. The counter did not move on the wrong keys, so 5 is
        ' still the first step's answer.
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Assert.True(form.btAan.Visible)
        Antwoord(form, "6"c)
        Assert.EndsWith("fout4.wav", form.audio.URL)
        Antwoord(form, "5"c)
        Assert.EndsWith("goed4.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of breuk)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of breuk)()
        Click(form.webstek)
        Assert.True(form.webpanel.Visible)
        Click(form.btCyronoStop)
        Assert.False(form.webpanel.Visible)
        Click(form.mnWebstek)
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
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of breuk)("C:\Cyrono-cd\wiskunde\56-Breuk-van-een-maaltafelproduct.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                          Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
