' Runs the multiplication-drill form end to end by clicking its digit buttons and firing its
' timers by hand, then checking labels, panels, sounds and the stored result row. Antwoord feeds a
' digit string one click at a time. After each click it ticks Timer100 and then, only if that left
' it enabled, Timer1500, so the next box or exercise is prepared the way the running program does
' it. The Reeks constants hold every correct digit of a set. A test can therefore run a set to its
' end, or put wrong digits in front of it to produce a known number of mistakes. The result of a
' finished set is read back from wiskundepunten.sdf with LastResult.
Imports Oefeningen_zoals_7x30_en_60x4
Imports Xunit

Public Class ZeventigMaalDrieTests

    ' The digits of each set, exercise after exercise, in the order the boxes ask for them.
    ' Set 1, a x b0: b, then a x b twice (tens, units), then the 0.
    Private Const Reeks1 As String = "618180" & "728280" & "420200" & "214140" & "642420" & "432320" & "972720" & "327270" & "436360" & "763630"
    ' Set 2, a0 x b: a, then a x b twice, then the 0.
    Private Const Reeks2 As String = "321210" & "424240" & "525250" & "535350" & "636360" & "648480" & "756560" & "864640" & "954540" & "972720"
    ' Set 3, a0 x b0: a, b, then a x b twice, then the two zeros.
    Private Const Reeks3 As String = "56303000" & "34121200" & "67424200" & "74282800" & "29181800" & "95454500" & "57353500" & "77494900" & "48323200" & "83242400"
    ' Set 4: the products of three blocks of ten.
    Private Const Reeks4 As String = "140280360180320720200270420630" & "3000120042002800180045003500490032002400" & "350560540480640210240250360720"

    ' Clicks the digits, each followed by the timers as the program runs them.
    Private Sub Antwoord(form As zeventig_maal_drie, cijfers As String)
        ' Each character picks its button by name, "Klik" plus the digit, so the string may hold
        ' only the digits 0 to 9.
        For Each c In cijfers
            Click(form.Klik.Controls("Klik" & c))
            Tick(form.Timer100)
            ' Timer1500 is ticked only when the answer enabled it; a correct digit does, as the
            ' third test checks, and its tick then hides the feedback and loads the next exercise.
            If form.Timer1500.Enabled Then Tick(form.Timer1500)
        Next
    End Sub

    ''' <summary>
    ''' The single Timer100 tick after the menu click is what the tests rely on to start the chosen
    ''' set, with its counter at "1".
    ''' </summary>
    Private Sub Kies(form As zeventig_maal_drie, menu As ToolStripMenuItem)
        Click(menu)
        Tick(form.Timer100)
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsSetOne()
        Dim form = Open(Of zeventig_maal_drie)()
        form.tbNaam.Text = "Tim"
        ' With only a first name, btSluit keeps naampanel open and shows Raad. btOK only hides
        ' Raad, and btSluit closes the panel once the family name is also filled in.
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
        Assert.Equal("3 x 60", form.oef.Text)
        Assert.Equal("?", form.fac2.Text)
        Assert.Contains("Tim", form.raad0.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsSet()
        Dim form = Begin(Of zeventig_maal_drie)()
        Kies(form, form.mn2)
        Assert.Equal("1", form.lbTel2.Text)
        Assert.Equal("0", form.lbTel1.Text)
        Assert.Equal("30 x 7", form.oef.Text)
        Assert.Equal("?", form.fac1.Text)
        Kies(form, form.mn3)
        Assert.Equal("1", form.lbTel3.Text)
        Assert.Equal("50 x 60", form.oef.Text)
        Assert.True(form.Panel1.Visible)
        Kies(form, form.mn4)
        Assert.Equal("1", form.lbTel4.Text)
        Assert.True(form.Panel2.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.Equal("7 x 20", form.lb1a.Text)
        Kies(form, form.mn1)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("0", form.lbTel4.Text)
        Assert.True(form.Panel1.Visible)
        Assert.Equal("3 x 60", form.oef.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongDigitShowsTheExampleRightDigitFillsTheBox()
        Dim form = Begin(Of zeventig_maal_drie)()
        ' For "3 x 60" the first box is fac2, which expects 6, so 9 is wrong: lbTel1 stays at 1,
        ' lbFout counts one and the example with 6 x 40 is shown.
        Antwoord(form, "9")
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.True(form.raad3.Visible)
        Assert.True(form.hulp.Visible)
        Assert.Contains("6 x 40", form.vb1.Text)
        Click(form.Klik6)
        Tick(form.Timer100)
        Assert.Equal("2", form.lbTel1.Text)
        Assert.Equal("6", form.fac2.Text)
        Assert.True(form.raad1.Visible)
        Assert.False(form.hulp.Visible)
        Assert.True(form.Timer1500.Enabled)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        ' lbOp counts both attempts, while lbGoed and lbTot count only the right one. So op minus
        ' the set's total gives the mistakes, as the evaluation in Timer1500_Tick uses it.
        Assert.Equal("2", form.lbOp.Text)
        Tick(form.Timer1500)
        Assert.False(form.raad1.Visible)
        Assert.False(form.Timer1500.Enabled)
        ' the rest of the first exercise, then the second one appears
        Antwoord(form, "18180")
        Assert.Equal("11", form.lbTel1.Text)
        Assert.Equal("4 x 70", form.oef.Text)
        Assert.Equal("?", form.fac2.Text)
        Assert.Equal("", form.prod1e.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SetOneWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of zeventig_maal_drie)()
        ' The 60 digits of Reeks1 give 60 right answers and no wrong ones, so op equals Totaal 60,
        ' which gives picBlij and "+".
        Antwoord(form, Reeks1)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.False(form.Panel1.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-OEFN ZOALS 7x30 EN 60x4", CStr(row("proef")))
        Assert.Equal(60L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub FourMistakesStillPassFiveDoNot()
        Dim form = Begin(Of zeventig_maal_drie)()
        Kies(form, form.mn2)
        ' The set starts with fac1 = 3, so each 0 is one mistake. Four zeros end with op 64
        ' against Totaal 60, which still gives picFier and "+". Five zeros reach 65, the first
        ' value that gives "-" and picSip.
        Antwoord(form, "0000" & Reeks2)
        Assert.True(form.picFier.Visible)
        Assert.Equal("+", LastResult("wiskundepunten.sdf")("voldoende"))
        ' Choosing mn2 again hides the evaluation panel and restarts the set, so the second run
        ' writes its own result row.
        Kies(form, form.mn2)
        Assert.False(form.evaluatiepanel.Visible)
        Antwoord(form, "00000" & Reeks2)
        Assert.True(form.picSip.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("2-OEFN", CStr(row("proef")))
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(60L, CLng(row("goed")))
        Assert.Equal(5L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetThreeRunsToItsEnd()
        Dim form = Begin(Of zeventig_maal_drie)()
        Kies(form, form.mn3)
        ' Reeks3 holds 80 digits, matching Totaal 80 for set 3.
        Antwoord(form, Reeks3)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("3-OEFN", CStr(row("proef")))
        Assert.Equal(80L, CLng(row("goed")))
        Assert.Equal("+", row("voldoende"))
        form.Close()
    End Sub

    <Fact>
    Public Sub SetFourFillsThreeBlocksOfProductsToItsEnd()
        Dim form = Begin(Of zeventig_maal_drie)()
        Kies(form, form.mn4)
        ' "140" is the product of 7 x 20. It moves lbTel4 to 11, which shows the mark lb1a2 and
        ' writes the next row, "4 x 70", into lb2a.
        Antwoord(form, "140")
        Assert.Equal("11", form.lbTel4.Text)
        Assert.True(form.lb1a2.Visible)
        Assert.Equal("4 x 70", form.lb2a.Text)
        Assert.Equal("", form.d0.Text)
        ' These 27 digits are the nine remaining products of the first block. They bring lbTel4 to
        ' "101-", which clears all ten rows and their marks before writing lb1a.
        Antwoord(form, Reeks4.Substring(3, 27))
        ' the second block starts on a cleared sheet
        Assert.Equal("101-", form.lbTel4.Text)
        Assert.Equal("50 x 60", form.lb1a.Text)
        Assert.Equal("", form.lb2a.Text)
        Assert.False(form.lb10a2.Visible)
        ' The last 70 digits are block two (ten products of four digits) and block three (ten of
        ' three), 100 in all, the Totaal for set 4.
        Antwoord(form, Reeks4.Substring(30))
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("4-OEFN", CStr(row("proef")))
        Assert.Equal(100L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundButtonsTurnTheCorrectionSoundOffAndOn()
        Dim form = Begin(Of zeventig_maal_drie)()
        ' btAan switches the correction sound off, so a wrong digit leaves audio.URL empty. After
        ' btUit, wrong and right digits set fout4.wav and goed4.wav.
        Click(form.btAan)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Antwoord(form, "9")
        Assert.Equal("", form.audio.URL)
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Antwoord(form, "9")
        Assert.EndsWith("fout4.wav", form.audio.URL)
        Antwoord(form, "6")
        Assert.EndsWith("goed4.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of zeventig_maal_drie)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of zeventig_maal_drie)()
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
        Assert.True(EndsOnClick(Of zeventig_maal_drie)("C:\Cyrono-cd\wiskunde\58-Oefeningen-zoals-7x30-en-60x4.exe", Function(f) f.tbNaam, Function(f) "type Tim",
                                                        Function(f) "key Tab", Function(f) "type Peeters", Function(f) f.btSluit, Function(f) f.btStop))
    End Sub

End Class
