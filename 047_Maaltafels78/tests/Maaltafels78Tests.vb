' Runs xUnit facts against the maaltafels_7_8 form by clicking its controls, setting text and
' calling Tick on its timers in the order the form needs. Each fact then checks labels, panel
' visibility, the audio player's URL or the last row stored in wiskundepunten.sdf. Tegel and
' Speel1 wrap the click-and-tick pattern of the tile-pairing exercise, and Paren1 supplies its
' right tiles. Most facts build their form with Begin and close it at the end. The name-entry fact
' uses Open and fills in the names itself, and the last fact drives EndsOnClick.
Imports Maaltafels_7_8
Imports Xunit

Public Class Maaltafels78Tests

    ' Exercise 1, in its order of items (2, 4, 8, 0, 3, 9, 6, 1, 10, 5 times 7): the product tile, then the result tile.
    Private ReadOnly Paren1 As Integer(,) = {{3, 18}, {5, 16}, {8, 13}, {1, 20}, {4, 17}, {9, 12}, {7, 14}, {2, 19}, {10, 11}, {6, 15}}

    ''' <summary>
    ''' Builds the control name from n, so n = 17 looks up lb17b in Panel1. It clicks that label,
    ''' then calls Tick on Timer100 once before the caller's next step.
    ''' </summary>
    Private Sub Tegel(form As Maaltafels_7_8.maaltafels_7_8, n As Integer)
        Click(form.Panel1.Controls("lb" & n & "b"))
        Tick(form.Timer100)
    End Sub

    ' Plays exercise 1 to its evaluation with this many wrong clicks (lb1b at the first item) first.
    Private Sub Speel1(form As Maaltafels_7_8.maaltafels_7_8, fouten As Integer)
        ' Tile 1 is wrong at the first item. As the pairing fact shows, it leaves lbTel1 at "1"
        ' while lbFout rises, so any number of these clicks keeps the run at its first item.
        For i As Integer = 1 To fouten
            Tegel(form, 1)
        Next
        ' Ten rows of two right tiles give the 20 stored as goed. Timer3000 is ticked after every
        ' tile because the pairing fact shows that the next item appears in lb2a only after that
        ' tick.
        For i As Integer = 0 To 9
            Tegel(form, Paren1(i, 0))
            Tick(form.Timer3000)
            Tegel(form, Paren1(i, 1))
            Tick(form.Timer3000)
        Next
        ' After the last result the form must already have enabled Timer1500. Its tick brings up
        ' evaluatiepanel and the stored row that the callers then read.
        Assert.True(form.Timer1500.Enabled)
        Tick(form.Timer1500)
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAMissingFamilyNameThenStartsExerciseOne()
        Dim form = Open(Of Maaltafels_7_8.maaltafels_7_8)()
        form.tbNaam.Text = "Tim"
        ' Clicking btSluit with no family name shows Raad over the still-visible naampanel. btOK
        ' only hides Raad, so the names can still be completed.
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
        Assert.Equal("2 x 7", form.lb1a.Text)
        Assert.Contains("Tim", form.raad0.Text)
        Assert.True(form.Panel1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of Maaltafels_7_8.maaltafels_7_8)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7, form.mn8, form.mn9, form.mn10}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7, form.lbTel8, form.lbTel9, form.lbTel10}
        ' These are the first items for each menu item. Items 1 and 2 show theirs in lb1a, items 3
        ' to 5 in oef, and items 6 to 10 in lb1, which is why the loop splits at i < 2 and i < 5.
        Dim eerste = {"2 x 7", "2 x 8", "3 x 7", "4 x 7", "7 x 7", "9 x 7", "7 x 7", "9 x 8", "8 x 8", "8 x 2"}
        ' These are the Klik9 captions for exercises 6 to 10, read as knop9(i - 5). Exercises 6
        ' and 8 offer the whole products 63 and 72, and the others offer the digit 9.
        Dim knop9 = {"63", "9", "72", "9", "9"}
        For i As Integer = 0 To 9
            Click(menu(i))
            Tick(form.Timer100)
            Assert.Equal("1", teller(i).Text)
            If i < 2 Then
                ' pairing products and results
                Assert.Equal(eerste(i), form.lb1a.Text)
                Assert.True(form.Panel1.Visible)
                Assert.False(form.Panel01.Visible)
            ElseIf i < 5 Then
                ' typing the steps of one group more or less
                Assert.Equal(eerste(i), form.oef.Text)
                Assert.True(form.Panel01.Visible)
                Assert.True(form.titel.Visible)
            Else
                ' clicking the numbers
                Assert.Equal(eerste(i), form.lb1.Text)
                Assert.True(form.Panel2.Visible)
                Assert.True(form.Klik.Visible)
                Assert.Equal(knop9(i - 5), form.Klik9.Text)
            End If
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOnePairsTheProductThenItsResult()
        Dim form = Begin(Of Maaltafels_7_8.maaltafels_7_8)()
        Tegel(form, 1)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.Panel4.Visible)
        Assert.Equal("7 x 2", form.vb.Text)
        ' Tile 3 is the right product for the first item. lbTel1 turns "1-" to show that half the
        ' pair is done, and Timer3000 is enabled for the pause before the result tile.
        Tegel(form, 3)
        Assert.Equal("1-", form.lbTel1.Text)
        Assert.True(form.lb1a2.Visible)
        Assert.False(form.Panel4.Visible)
        Assert.True(form.Timer3000.Enabled)
        Tick(form.Timer3000)
        ' Tile 17 is not this item's result, so lbFout rises to 2 and vb shows the right result
        ' 14. Tile 18 then completes the item.
        Tegel(form, 17)
        Assert.Equal("2", form.lbFout.Text)
        Assert.Equal("14", form.vb.Text)
        Tegel(form, 18)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("  7  x  2    =    14", form.lb1a2.Text)
        Assert.Equal("2", form.lbGoed.Text)
        Assert.Equal("2", form.lbTot.Text)
        ' In the shown facts, lbOp equals lbGoed plus lbFout: 2 + 2 = 4 here, and 7 + 1 = 8 in the
        ' exercise 3 fact.
        Assert.Equal("4", form.lbOp.Text)
        Tick(form.Timer3000)
        Assert.Equal("4 x 7", form.lb2a.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Maaltafels_7_8.maaltafels_7_8)()
        Speel1(form, 0)
        Assert.Equal("100", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Tim !", form.lbEv2.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-MAALTAFELS 7-8", CStr(row("proef")))
        Assert.Equal(20L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub TwoMistakesStillPassThreeDoNot()
        Dim form = Begin(Of Maaltafels_7_8.maaltafels_7_8)()
        Speel1(form, 2)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' Clicking mn1 and ticking Timer100 restarts exercise 1 on the same form, so the second
        ' run's row holds only its own three mistakes.
        Click(form.mn1)
        Tick(form.Timer100)
        Speel1(form, 3)
        Assert.True(form.picSip.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(3L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseThreeChecksEachTypedStepOfOneGroupMore()
        Dim form = Begin(Of Maaltafels_7_8.maaltafels_7_8)()
        Click(form.mn3)
        Tick(form.Timer100)
        ' A wrong first factor is emptied at once. The mistake is counted and hulp is shown only
        ' after the Timer100 tick.
        form.fac5.Text = "3"
        Assert.Equal("", form.fac5.Text)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.hulp.Visible)
        Assert.EndsWith("Dus : 2 x 7", form.hulp.Text)
        ' 2 x 7 = 14, 14 + 7 = 21, so 3 x 7 = 21
        Dim stappen = {form.fac5, form.T1, form.T2, form.teken, form.groep, form.T3, form.T4}
        Dim antwoorden = {"2", "14", "14", "+", "7", "21", "21"}
        For i As Integer = 0 To 6
            stappen(i).Text = antwoorden(i)
            Tick(form.Timer100)
            Tick(form.Timer1500)
        Next
        Assert.Equal("7", form.lbGoed.Text)
        Assert.Equal("8", form.lbOp.Text)
        Assert.Equal("11", form.lbTel3.Text)
        Assert.Equal("6 x 7", form.oef.Text)
        Assert.Equal("", form.T4.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub NumberExercisesTakeTheWholeProductOrItsDigits()
        Dim form = Begin(Of Maaltafels_7_8.maaltafels_7_8)()
        Click(form.mn6)
        Tick(form.Timer100)
        Click(form.Klik5)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Contains("rooster", form.raad3.Text)
        Click(form.Klik9)
        Tick(form.Timer100)
        Assert.Equal("9 x 7 = 63", form.lb1.Text)
        Assert.Equal("1", form.lbGoed.Text)
        Tick(form.Timer1500)
        Assert.Equal("6 x 7", form.lb2.Text)
        ' exercise 7 forms 49 from two digits
        Click(form.mn7)
        Tick(form.Timer100)
        ' Klik4 alone, with no tick, sets lbTel7 to "1-" and shows "4" in lb1. Klik9 then
        ' completes 49 and moves lbTel7 to "2".
        Click(form.Klik4)
        Assert.Equal("1-", form.lbTel7.Text)
        Assert.Equal("4", form.lb1.Text)
        Click(form.Klik9)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel7.Text)
        Assert.Equal("49", form.lb1.Text)
        Assert.Equal("1", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of Maaltafels_7_8.maaltafels_7_8)()
        ' btAan turns the sound off. With uit and btUit shown, a wrong tile leaves audio.URL
        ' empty, and after btUit the same tile sets fout4.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Tegel(form, 1)
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Tegel(form, 1)
        Assert.EndsWith("fout4.wav", form.audio.URL)
        ' a wrong number key (exercise 6 asks for Klik9) gives no right-answer sound
        Click(form.mn6)
        Tick(form.Timer100)
        For Each knop In {form.Klik1, form.Klik2, form.Klik3, form.Klik4, form.Klik5, form.Klik6, form.Klik7, form.Klik8, form.klik10}
            Click(knop)
            Assert.EndsWith("fout4.wav", form.audio.URL)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of Maaltafels_7_8.maaltafels_7_8)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Maaltafels_7_8.maaltafels_7_8)()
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
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of Maaltafels_7_8.maaltafels_7_8)("C:\Cyrono-cd\wiskunde\38-Maaltafels-7-8.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                                    Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
