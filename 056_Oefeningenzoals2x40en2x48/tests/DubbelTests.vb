' Drives the exercise form the way a pupil would, by clicking buttons and menu items and ticking
' its timers, then checks labels, panels, sound and the stored result row. Antwoord answers one
' key and runs whichever feedback delays that key started. Speel builds on Antwoord to play a
' whole exercise from its menu item. The four key strings list the correct keys in order, so their
' lengths fix the scores the full-run test expects. Every test after the first starts from Begin
' and expects the first and family name entered in the first test to appear in prompts and stored
' rows.
Imports Oefeningen_zoals_2x40_en_2x48
Imports Xunit

Public Class DubbelTests

    ' The right key of every step of each exercise, from its first step to its end.
    Private ReadOnly Reeks1 As String = "2 3 6 6 0 4 2 8 8 0 2 2 4 4 0 2 5 10 10 0 3 2 6 6 0 3 2 6 6 0 2 4 8 8 0 2 2 4 4 0 5 2 10 10 0 2 3 6 6 0 3 3 9 9 0 5 2 10 10 0 3 3 9 9 0 2 5 10 10 0 2 4 8 8 0 5 2 10 10 0 2 3 6 6 0 2 4 8 8 0 2 2 4 4 0 4 2 8 8 0"
    ''' <summary>
    ''' Counted key by key, Reeks1 holds 100 keys in twenty groups of five, Reeks2 and Reeks4 hold
    ''' 40 each and Reeks3 holds 85. These counts are exactly the goed values the full-run test
    ''' expects when no mistake is made. The first group of Reeks1, 2 3 6 6 0, is the key order the
    ''' wrong-key test presses for 2 x 30.
    ''' </summary>
    Private ReadOnly Reeks2 As String = "6 0 8 0 4 0 10 0 6 0 6 0 8 0 4 0 10 0 6 0 9 0 10 0 9 0 10 0 8 0 10 0 6 0 8 0 4 0 8 0"
    Private ReadOnly Reeks3 As String = "2 0 4 0 1 2 4 2 4 0 8 0 3 6 8 6 3 0 6 0 4 8 6 8 2 0 4 0 2 4 4 4 3 0 6 0 1 2 6 2 3 0 6 0 6 1 2 7 2 2 0 4 0 9 1 8 5 8 4 0 8 0 7 1 4 9 4 2 0 4 0 5 1 0 5 0 3 0 6 0 8 1 6 7 6"
    Private ReadOnly Reeks4 As String = "2 4 5 6 3 2 6 4 8 6 4 6 7 0 3 8 7 8 5 2 4 8 7 4 2 8 9 0 9 8 3 4 8 8 5 4 6 6 9 2"

    ' Answers one key as the pupil does: the click, the tick that scores it, and the delays that clear the feedback.
    Private Sub Antwoord(form As dubbel, toets As String)
        ' The button is looked up by name inside the Klik container, so toets must be a text for
        ' which a button named Klik plus that text exists, such as "0" to "9".
        Click(form.Klik.Controls("Klik" & toets))
        Tick(form.Timer100)
        ' The longer delays are ticked only when the press left them enabled, so each call returns
        ' with the feedback of that key cleared and the form ready for the next key.
        If form.Timer3000.Enabled Then Tick(form.Timer3000)
        If form.Timer4000.Enabled Then Tick(form.Timer4000)
        If form.Timer1500.Enabled Then Tick(form.Timer1500)
    End Sub

    ' Plays the chosen exercise to its end with this many wrong keys (1) first.
    Private Sub Speel(form As dubbel, menu As ToolStripMenuItem, reeks As String, fouten As Integer)
        ' Timer100 is ticked after the menu click as well, the same step
        ' EachMenuItemStartsItsExercise uses to start an exercise.
        Click(menu)
        Tick(form.Timer100)
        ' Key 1 is wrong at the first step of all four exercises, because every key string starts
        ' with 2 or 6. Each pass of this loop therefore adds one mistake without advancing the
        ' step, and fouten = 0 skips the loop.
        For i As Integer = 1 To fouten
            Antwoord(form, "1")
        Next
        ' The strings use single spaces, so every token is one digit key.
        For Each toets In reeks.Split(" "c)
            Antwoord(form, toets)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        ' Open is used rather than Begin so the name panel is still empty when the test starts.
        Dim form = Open(Of dubbel)()
        form.tbNaam.Text = "Tim"
        ' With only a first name filled in, Sluit leaves the name panel up and shows the Raad
        ' message, which OK then hides.
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        ' Exercise one starts at step 1 with its first task only after both names are given and
        ' Timer100 has ticked.
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("2 x 30", form.oef.Text)
        Assert.Equal("Vul in bij het vraagteken, Tim.", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of dubbel)()
        ' A wrong key first puts exercise one in play, so the switch below can be seen to reset
        ' its step counter and the press count lbOp to 0.
        Antwoord(form, "1")
        Click(form.mn2)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel2.Text)
        Assert.Equal("0", form.lbTel1.Text)
        Assert.Equal("0", form.lbOp.Text)
        Assert.True(form.Panel2.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.Equal("2 x 30", form.lb1a.Text)
        ' Exercises three and four show doubling tasks, in Panel1 with Panel1a2 and in Panel2
        ' respectively.
        Click(form.mn3)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel3.Text)
        Assert.True(form.Panel1.Visible)
        Assert.True(form.Panel1a2.Visible)
        Assert.Equal("het dubbel van  21", form.oef.Text)
        Click(form.mn4)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel4.Text)
        Assert.True(form.Panel2.Visible)
        Assert.Equal("het dubbel van  12", form.lb1a.Text)
        ' Going back to exercise one resets the counter of the exercise being left, here lbTel4,
        ' to 0.
        Click(form.mn1)
        Tick(form.Timer100)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("0", form.lbTel4.Text)
        Assert.Equal("2 x 30", form.oef.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongKeyShowsTheExampleRightKeyFillsTheBox()
        Dim form = Begin(Of dubbel)()
        ' Key 5 is wrong at the first step, whose right key is 2, so it counts one mistake and
        ' shows the help example.
        Antwoord(form, "5")
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.hulp.Visible)
        Assert.Equal(" Ik weet: 3   x 2    =   6  ", form.vb2.Text)
        ' Klik2 is clicked directly instead of through Antwoord so that Timer1500 has not yet run
        ' and the tick KlikX and the totals can be checked first. lbOp is 2 because both the wrong
        ' 5 and the right 2 are counted, while lbGoed and lbTot stay at 1.
        Click(form.Klik2)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("2", form.fac1.Text)
        Assert.True(form.raad1.Visible)
        Assert.True(form.KlikX.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer1500)
        Assert.False(form.KlikX.Visible)
        Assert.Equal("Vul het volgende vakje in, Tim.", form.raad0.Text)
        ' 2 x 30 = 60: a 5 for the tens is wrong, the 6 is right
        Antwoord(form, "3")
        Antwoord(form, "6")
        ' After 3 and 6 the counter stands at 4, and the wrong 5 leaves it there with fac1 still
        ' 2, so the next 6 answers that same step again.
        Antwoord(form, "5")
        Assert.Equal("4", form.lbTel1.Text)
        Assert.Equal("2", form.lbFout.Text)
        Assert.Equal("2", form.fac1.Text)
        ' The 6 gives step 5 and the final 0 makes lbTel1 jump to 11, where the next task 4 x 20
        ' is shown and fac1 is reset to ?.
        Antwoord(form, "6")
        Antwoord(form, "0")
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal("4 x 20", form.oef.Text)
        Assert.Equal("?", form.fac1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachExerciseRunsToItsEvaluationAndResult()
        Dim form = Begin(Of dubbel)()
        ' The four arrays are indexed together: item i holds the menu item, keys, expected right
        ' count and closing line of exercise i + 1.
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4}
        Dim reeks = {Reeks1, Reeks2, Reeks3, Reeks4}
        Dim goed = {100L, 40L, 85L, 40L}
        Dim verder = {"Kies nu in het menu  nummer 2.", "Kies nu in het menu  nummer 3.", "Kies nu in het menu  nummer 4.", "Je mag stoppen."}
        For i As Integer = 0 To 3
            ' All four exercises are played one after another on the same form without mistakes,
            ' and each must end with the evaluation panel and a new result row.
            Speel(form, menu(i), reeks(i), 0)
            Assert.True(form.evaluatiepanel.Visible)
            Assert.True(form.picBlij.Visible)
            Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
            Assert.Equal(verder(i), form.lbEv3.Text)
            ' The last row is read after each exercise, so its proef text must begin with the
            ' number of the exercise just played.
            Dim row = LastResult("wiskundepunten.sdf")
            Assert.StartsWith((i + 1) & "-OEFN ZOALS 2x40 en 2x48", CStr(row("proef")))
            Assert.Equal(goed(i), CLng(row("goed")))
            Assert.Equal(0L, CLng(row("fout")))
            Assert.Equal("+", row("voldoende"))
            Assert.Equal("Tim", row("voornaam"))
            Assert.Equal("Peeters", row("achternaam"))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesStillPassFiveDoNot()
        Dim form = Begin(Of dubbel)()
        ' Reeks2 has 40 keys. Four wrong keys before them still give a pass, five give a fail that
        ' asks to redo exercise 2, so the pass limit lies between these two counts.
        Speel(form, form.mn2, Reeks2, 4)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' The same form plays exercise 2 again from its menu item, which restarts it. The fout
        ' column then counts exactly the five wrong keys.
        Speel(form, form.mn2, Reeks2, 5)
        Assert.True(form.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 2.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of dubbel)()
        ' btAan turns the correction sound off: after it, a wrong key leaves the audio URL empty.
        ' btUit turns it back on, after which wrong and right keys load fout3.wav and goed3.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Antwoord(form, "1")
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Antwoord(form, "1")
        Assert.EndsWith("fout3.wav", form.audio.URL)
        ' 2 is the first right key of exercise one, while both 1s before it were wrong.
        Antwoord(form, "2")
        Assert.EndsWith("goed3.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of dubbel)()
        ' Clicking Rapport is expected to start the report program named here.
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of dubbel)()
        ' The webstek control and the mnWebstek menu item open the same web panel, and its stop
        ' button closes it each time.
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
        ' The scripted steps enter both names and close the name panel before Stop is clicked, so
        ' the program is past name entry when it is asked to end.
        Assert.True(EndsOnClick(Of dubbel)("C:\Cyrono-cd\wiskunde\53-Oefeningen-zoals-2x40-en-2x48.exe",
            Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
