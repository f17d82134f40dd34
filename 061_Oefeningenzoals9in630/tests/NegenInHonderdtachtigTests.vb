' Drives the division exercise form through whole sets by clicking its buttons and ticking its
' timers by hand, then checks labels, panels and the last saved result. Antwoord and Kies keep the
' order the program needs: a click, then the Timer100 tick that acts on it, then the Timer1500
' feedback step when it was enabled. The Reeks constants hold every digit of a set, so feeding one
' in full reaches the end counter and the evaluation. The result checks read the newest row of
' wiskundepunten.sdf through LastResult after each set.
Imports Oefeningen_zoals_9_in_630
Imports Xunit

Public Class NegenInHonderdtachtigTests

    ' The digits of each set, exercise after exercise, in the order the boxes ask for them.
    ' Set 1, 420 : 7: the dividend 42, then 42 : 7 = 6, then 420 : 7 = 60.
    Private Const Reeks1 As String = "42660" & "24880" & "81990" & "63990" & "36990" & "14770" & "35770" & "48880" & "32440" & "27990"
    ' Set 2, 280 : 70: 28, the divisor 7, then 4 twice.
    Private Const Reeks2 As String = "28744" & "72988" & "27399" & "36666" & "36499" & "49777" & "16288" & "40588" & "42677" & "56877"
    ' Set 3, 1200 : 30: 12, 3, then 4, then 40.
    Private Const Reeks3 As String = "123440" & "217330" & "728990" & "567880" & "639770" & "284770" & "355770" & "122660" & "486880" & "819990"
    ' Set 4: the quotients of three blocks of ten.
    Private Const Reeks4 As String = "60809090907070804090" & "40309080707070608090" & "4896978877"

    ' Clicks the digits, each followed by the timers as the program runs them.
    Private Sub Antwoord(form As negen_in_honderdtachtig, cijfers As String)
        ' Each character picks the button named Klik plus that digit inside the Klik container.
        ' Timer1500 is ticked only when the program has enabled it, as after a right digit, so
        ' feedback steps run as often as in real use.
        For Each c In cijfers
            Click(form.Klik.Controls("Klik" & c))
            Tick(form.Timer100)
            If form.Timer1500.Enabled Then Tick(form.Timer1500)
        Next
    End Sub

    ''' <summary>
    ''' The menu choice takes effect on the following Timer100 tick, and the asserts after each Kies
    ''' rely on that tick having run.
    ''' </summary>
    Private Sub Kies(form As negen_in_honderdtachtig, menu As ToolStripMenuItem)
        Click(menu)
        Tick(form.Timer100)
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSetOne()
        Dim form = Open(Of negen_in_honderdtachtig)()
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
        Assert.True(form.Panel1.Visible)
        Assert.Equal("420 : 7", form.oef.Text)
        Assert.Equal("7", form.deler.Text)
        Assert.Equal("?", form.deeltal1t.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        ' Each menu choice puts the other series' counters at "0", which the asserts on lbTel1 and
        ' lbTel4 check, and set 4 shows Panel2 in place of Panel1.
        Dim form = Begin(Of negen_in_honderdtachtig)()
        Kies(form, form.mn2)
        Assert.Equal("1", form.lbTel2.Text)
        Assert.Equal("0", form.lbTel1.Text)
        Assert.Equal("280 : 70", form.oef.Text)
        Kies(form, form.mn3)
        Assert.Equal("1", form.lbTel3.Text)
        Assert.Equal("1200 : 30", form.oef.Text)
        Assert.True(form.Panel1.Visible)
        Kies(form, form.mn4)
        Assert.Equal("1", form.lbTel4.Text)
        Assert.True(form.Panel2.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.Equal("420 : 7", form.lb1a.Text)
        Kies(form, form.mn1)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("0", form.lbTel4.Text)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("420 : 7", form.oef.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongDigitShowsTheExampleRightDigitFillsTheBox()
        ' 9 is wrong for 420 : 7, whose first digit is 4, so the counter stays at 1 and the
        ' example hint appears.
        Dim form = Begin(Of negen_in_honderdtachtig)()
        Antwoord(form, "9")
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.hulp.Visible)
        Assert.Contains("420 : 7", form.vb1.Text)
        Click(form.Klik4)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("4", form.deeltal1t.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.hulp.Visible)
        Assert.True(form.Timer1500.Enabled)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        ' lbOp counts every attempt: one wrong and one right digit give 2, while lbTot and lbGoed
        ' count only the right one.
        Assert.Equal("2", form.lbOp.Text)
        ' One tick clears the raad1 hint, and the handler switches its own timer off.
        Tick(form.Timer1500)
        Assert.False(form.raad1.Visible)
        Assert.False(form.Timer1500.Enabled)
        ' the second line shows the exercise once 42 : 7 = 6 stands
        Antwoord(form, "26")
        Assert.Equal("420 : 7", form.oef0.Text)
        ' the rest of the first exercise, then the second one appears
        Antwoord(form, "60")
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal("240 : 3", form.oef.Text)
        Assert.Equal("3", form.deler.Text)
        Assert.Equal("?", form.deeltal1t.Text)
        ' oef0 is empty again because the goed3 step of the tick cleared it when the first
        ' exercise ended.
        Assert.Equal("", form.oef0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SetOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of negen_in_honderdtachtig)()
        ' Fifty right digits and no wrong ones give the all-correct message and a "+" result.
        Antwoord(form, Reeks1)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-OEFN ZOALS 630:9", CStr(row("proef")))
        Assert.Equal(50L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesStillPassFiveDoNot()
        Dim form = Begin(Of negen_in_honderdtachtig)()
        Kies(form, form.mn2)
        ' No set 2 exercise starts with 0, so each leading 0 counts as one error before the set
        ' itself is answered. Four errors still pass and five fail.
        Antwoord(form, "0000" & Reeks2)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' Choosing the set again hides the evaluation panel and starts the set over.
        Kies(form, form.mn2)
        Assert.False(form.evaluatiepanel.Visible)
        Antwoord(form, "00000" & Reeks2)
        Assert.True(form.picSip.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("2-OEFN", CStr(row("proef")))
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(50L, CLng(row("goed")))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetThreeRunsToItsEnd()
        Dim form = Begin(Of negen_in_honderdtachtig)()
        Kies(form, form.mn3)
        Antwoord(form, Reeks3)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("3-OEFN", CStr(row("proef")))
        Assert.Equal(60L, CLng(row("goed")))
        Assert.Equal("+", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetFourFillsThreeBlocksOfQuotientsToItsEnd()
        Dim form = Begin(Of negen_in_honderdtachtig)()
        Kies(form, form.mn4)
        ' 60 answers the first row, 420 : 7; the counter moves to "11" and the second row receives
        ' its exercise.
        Antwoord(form, "60")
        Assert.Equal("11", form.lbTel4.Text)
        Assert.True(form.lb1a2.Visible)
        Assert.Equal("240 : 3", form.lb2a.Text)
        Assert.Equal("?", form.t0.Text)
        ' Characters 2 to 19 are the quotients of rows 2 to 10. Answering them reaches "101-",
        ' where the sheet is cleared and row 1 of block 2 is filled.
        Antwoord(form, Reeks4.Substring(2, 18))
        ' the second block starts on a cleared sheet
        Assert.Equal("101-", form.lbTel4.Text)
        Assert.Equal("1200 : 30", form.lb1a.Text)
        Assert.Equal("", form.lb2a.Text)
        Assert.False(form.lb10a2.Visible)
        ' The remaining 30 digits finish blocks 2 and 3, which reaches "301" and the evaluation.
        Antwoord(form, Reeks4.Substring(20))
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("4-OEFN", CStr(row("proef")))
        Assert.Equal(50L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of negen_in_honderdtachtig)()
        ' btAan switches the correction sound off, so a wrong digit leaves the player URL empty.
        ' btUit turns it back on, so fout4.wav and goed4.wav are loaded for wrong and right
        ' digits.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Antwoord(form, "9")
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Antwoord(form, "9")
        Assert.EndsWith("fout4.wav", form.audio.URL)
        Antwoord(form, "4")
        Assert.EndsWith("goed4.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of negen_in_honderdtachtig)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of negen_in_honderdtachtig)()
        ' The website panel opens from both webstek and mnWebstek, and btCyronoStop closes it each
        ' time.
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

    ''' <summary>
    ''' EndsOnClick gets its steps as functions of the form: type the first name, press Tab, type
    ''' the family name, close the name panel with btSluit, then press btStop.
    ''' </summary>
    <Fact>
    Public Sub StopEndsTheProgram()
        ' the name panel covers the window until a name is given
        Assert.True(EndsOnClick(Of negen_in_honderdtachtig)("C:\Cyrono-cd\wiskunde\59-Oefeningen-zoals-9-in-630.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                            Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
