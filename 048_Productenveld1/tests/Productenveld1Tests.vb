' Drives the product-field exercise form with simulated clicks and timer ticks, and checks its
' labels, panels, sound and the result row it stores. Toets is the basic unit: one digit click
' followed by the timer ticks that show feedback and move on. Speel chains Toets over a digit
' string, so a test can play a whole exercise. The last two tests work against the built program
' with xdotool-style commands instead, and MenuClick turns a menu entry into screen coordinates
' taken from the in-process form.
Imports Xunit

Public Class Productenveld1Tests

    ' The right digits of every step of exercise 1 (5, 10, 15, ... 50 down and to the right, then 10, 20, ... 100)
    ' and of exercise 7 (2 x 10 = 20, 10 x 2 = 20, 6 x 10 = 60, ...).
    Private Const Reeks1 As String = "51015202530354045505101520253035404550102030405060708090100102030405060708090100"
    Private Const Reeks7 As String = "202060609090101035354545141428285656151521214040636320202828254910063425635492542"

    ' A click on a digit, then the timers as they run out: the feedback, the next step and, at the end, the evaluation.
    Private Sub Toets(form As Productenveld_1.productenveld_1, cijfer As Char)
        ' The digit buttons are found by the names Klik0 to Klik9 inside the Klik container.
        Click(form.Klik.Controls("Klik" & cijfer))
        ' The first Timer100 tick shows the feedback for the click.
        Tick(form.Timer100)
        ' Timer2400 runs after a product is complete and Timer1200 after the first digit of a
        ' two-digit product. Each is ticked only when enabled, and both are checked in turn, so a
        ' tick that arms the other timer is carried through as well.
        If form.Timer2400.Enabled Then Tick(form.Timer2400)
        If form.Timer1200.Enabled Then Tick(form.Timer1200)
        ' The second Timer100 tick brings up the next step, as the tests do after Timer2400 or
        ' Timer1200.
        Tick(form.Timer100)
    End Sub

    ' Plays a whole exercise with this many wrong digits (9 at the first step) first.
    Private Sub Speel(form As Productenveld_1.productenveld_1, reeks As String, fouten As Integer)
        ' A wrong digit leaves the step where it is, so every mistake falls on the first product.
        ' 9 is wrong there in both exercises played with this helper (1 x 5 = 5 and 2 x 10 = 20).
        For i As Integer = 1 To fouten
            Toets(form, "9"c)
        Next
        ' Each character is one click, so a two-digit product takes two characters of the string,
        ' for example 1 then 0 for 10.
        For Each cijfer In reeks
            Toets(form, cijfer)
        Next
    End Sub

    <Fact>
    Public Sub NameEntryRefusesAnEmptyNameThenStartsExerciseOne()
        Dim form = Open(Of Productenveld_1.productenveld_1)()
        ' With only the first name filled in, btSluit is refused: Raad appears and the name panel
        ' stays open until btOK dismisses the message.
        form.tbNaam.Text = "Tim"
        Click(form.btSluit)
        Assert.True(form.Raad.Visible)
        Assert.True(form.naampanel.Visible)
        Click(form.btOK)
        Assert.False(form.Raad.Visible)
        Assert.False(form.btOK.Visible)
        ' With both names present, btSluit and one Timer100 tick close the panel and open exercise
        ' 1 at step 1. The first field is marked with an aqua question mark, and the first name
        ' appears in the prompt and in the evaluation text.
        form.tbFam.Text = "Peeters"
        Click(form.btSluit)
        Tick(form.Timer100)
        Assert.False(form.naampanel.Visible)
        Assert.Equal("1", form.lbTel1.Text)
        Assert.Equal("?", form.lb5.Text)
        Assert.Equal(Color.Aqua, form.lb5.BackColor)
        Assert.Contains("Tim", form.raad0.Text)
        Assert.Equal("Tim !", form.lbEv2.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachMenuItemStartsItsExercise()
        Dim form = Begin(Of Productenveld_1.productenveld_1)()
        Dim menu = {form.mn1, form.mn2, form.mn3, form.mn4, form.mn5, form.mn6, form.mn7}
        Dim teller = {form.lbTel1, form.lbTel2, form.lbTel3, form.lbTel4, form.lbTel5, form.lbTel6, form.lbTel7}
        ' the first product: 1 x 5, 1 x 4, 1 x 3, 1 x 7; then 3 x 2, 2 x 3, 2 x 10 are asked beside the field
        Dim eerste = {form.lb5, form.lb4, form.lb3, form.lb7}
        Dim som = {"3 x 2", "2 x 3", "2 x 10"}
        ' Each menu entry must reset the counters, so that only its own exercise reads 1.
        For i As Integer = 0 To 6
            Click(menu(i))
            Tick(form.Timer100)
            For j As Integer = 0 To 6
                Assert.Equal(If(i = j, "1", "0"), teller(j).Text)
            Next
            ' the title is the menu's own, "Tellen met sprongen van vijf en van tien", ...
            Assert.Equal(menu(i).Text.Split("."c)(1).Trim(), form.titel.Text)
            ' Exercises 1 to 4 ask the product in the field itself. Exercises 5 to 7 ask it in
            ' Info1 next to a question mark, for instance "3 x 2 ... ?" when i = 4.
            If i < 4 Then
                Assert.Equal("?", eerste(i).Text)
                Assert.Equal(Color.Aqua, eerste(i).BackColor)
                Assert.False(form.vraagteken.Visible)
                Assert.False(form.Info1.Visible)
            Else
                Assert.Equal(Color.LemonChiffon, form.lb7.BackColor)
                Assert.True(form.vraagteken.Visible)
                Assert.True(form.Info1.Visible)
                Assert.StartsWith(som(i - 4), form.Info1.Text.Trim())
                Assert.EndsWith("?", form.Info1.Text)
            End If
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongDigitCountsAMistakeRightDigitsFormTheProduct()
        Dim form = Begin(Of Productenveld_1.productenveld_1)()
        ' 3 is wrong for 1 x 5: the mistake is counted and shown, but the step counter stays at 1.
        Click(form.Klik3)
        Tick(form.Timer100)
        Assert.True(form.fout1.Visible)
        Assert.True(form.raad3.Visible)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("1", form.lbTel1.Text)
        ' The right digit completes the product, counts it as good and shows the whole sum in
        ' raadx.
        Click(form.Klik5)
        Tick(form.Timer100)
        Assert.Equal("5", form.lb5.Text)
        Assert.True(form.raad2.Visible)
        Assert.True(form.raadx.Visible)
        Assert.Equal("1 x 5   =   5", form.raadx.Text)
        Assert.False(form.fout1.Visible)
        Assert.Equal("1", form.lbGoed.Text)
        Assert.Equal("1", form.lbTot.Text)
        Assert.Equal("2", form.lbOp.Text)
        ' 2.4 seconds later the next step, with the hint to count by five downwards
        Assert.True(form.Timer2400.Enabled)
        Tick(form.Timer2400)
        Tick(form.Timer100)
        Assert.Equal("4", form.lbTel1.Text)
        Assert.True(form.Info.Visible)
        Assert.Equal("Tel per vijf naar beneden.", form.Info.Text)
        Assert.False(form.raad2.Visible)
        Assert.True(form.raad0.Visible)
        ' For the two-digit product 10, the first digit lands in Som1 and Timer1200 holds the step
        ' until the second digit can be taken.
        Click(form.Klik1)
        Tick(form.Timer100)
        Assert.Equal("1", form.Som1.Text)
        Assert.True(form.raad1.Visible)
        Assert.True(form.Timer1200.Enabled)
        Tick(form.Timer1200)
        Tick(form.Timer100)
        Assert.False(form.goed1.Visible)
        Assert.True(form.raad0.Visible)
        ' Only the 0 completes 10 in lb15 and raises the good count to 2, so a two-digit product
        ' counts once.
        Click(form.Klik0)
        Tick(form.Timer100)
        Assert.Equal("10", form.lb15.Text)
        Assert.Equal("2", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SevenIsNoRightDigitForEight()
        Dim form = Begin(Of Productenveld_1.productenveld_1)()
        Click(form.mn2)
        Tick(form.Timer100)
        ' After 4 is accepted the counter reads 4, and the next product is 2 x 4.
        Toets(form, "4"c)
        Assert.Equal("4", form.lbTel2.Text)
        ' 2 x 4 = 8
        Toets(form, "7"c)
        Assert.Equal("4", form.lbTel2.Text)
        Assert.Equal("1", form.lbFout.Text)
        Assert.Equal("", form.lb14.Text)
        Toets(form, "8"c)
        Assert.Equal("8", form.lb14.Text)
        Assert.Equal("2", form.lbGoed.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExerciseSevenWithoutMistakesEndsInItsEvaluationAndResult()
        Dim form = Begin(Of Productenveld_1.productenveld_1)()
        Click(form.mn7)
        Tick(form.Timer100)
        Speel(form, Reeks7, 0)
        Assert.Equal("120", form.lbTel7.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picBlij.Visible)
        Assert.Equal("Alles   juist ! Bravo,", form.lbEv1.Text)
        Assert.Equal("Je mag stoppen.", form.lbEv3.Text)
        ' The stored row must name exercise 7 and hold 40 good answers, no mistakes, "+" and the
        ' names Tim Peeters.
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("7-PRODUCTENVELD-1", CStr(row("proef")))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(0L, CLng(row("fout")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal("Tim", row("voornaam"))
        Assert.Equal("Peeters", row("achternaam"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ThreeMistakesStillPassFourDoNot()
        Dim form = Begin(Of Productenveld_1.productenveld_1)()
        ' Three 9s before exercise 1 still pass: the proud picture, a pointer to exercise 2 and
        ' "+", with the good count unchanged at 40.
        Speel(form, Reeks1, 3)
        Assert.Equal("120", form.lbTel1.Text)
        Assert.True(form.evaluatiepanel.Visible)
        Assert.True(form.picFier.Visible)
        Assert.Equal("Kies nu in het menu  nummer 2.", form.lbEv3.Text)
        Dim row = LastResult("wiskundepunten.sdf")
        Assert.StartsWith("1-PRODUCTENVELD-1", CStr(row("proef")))
        Assert.Equal("+", row("voldoende"))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(3L, CLng(row("fout")))
        ' Choosing exercise 1 again must clear the evaluation and the mistake count, so the second
        ' run starts from zero.
        Click(form.mn1)
        Tick(form.Timer100)
        Assert.False(form.evaluatiepanel.Visible)
        Assert.False(form.picFier.Visible)
        Assert.Equal("0", form.lbFout.Text)
        ' A fourth mistake gives "-", the sad picture and a return to exercise 1, so the pass
        ' limit lies between three and four mistakes.
        Speel(form, Reeks1, 4)
        Assert.True(form.picSip.Visible)
        Assert.Equal("Kies nu in het menu opnieuw  nummer 1.", form.lbEv3.Text)
        row = LastResult("wiskundepunten.sdf")
        Assert.Equal("-", row("voldoende"))
        Assert.Equal(40L, CLng(row("goed")))
        Assert.Equal(4L, CLng(row("fout")))
        form.Close()
    End Sub

    <Fact>
    Public Sub SoundOffKeepsTheAnswersSilent()
        Dim form = Begin(Of Productenveld_1.productenveld_1)()
        ' btAan switches sound off: aan and btAan give way to uit and btUit, and even a right
        ' digit leaves audio.URL empty.
        Click(form.btAan)
        Assert.False(form.aan.Visible)
        Assert.True(form.uit.Visible)
        Assert.True(form.btUit.Visible)
        Click(form.Klik5)
        Assert.True(String.IsNullOrEmpty(form.audio.URL))
        ' With sound on again, wrong digits still set no URL. Every digit is wrong here because 1
        ' x 5 = 5 is complete and Timer2400 has not yet run.
        Click(form.btUit)
        Assert.True(form.aan.Visible)
        Assert.True(form.btAan.Visible)
        ' while 1 x 5 = 5 waits for the next step every digit is wrong, and a wrong digit plays no sound
        For Each cijfer In "0123456789"
            Click(form.Klik.Controls("Klik" & cijfer))
        Next
        Assert.True(String.IsNullOrEmpty(form.audio.URL))
        ' After Timer2400, 1 is the right first digit of 10 and sets a URL ending in goed4.wav.
        Tick(form.Timer2400)
        Click(form.Klik1)
        Assert.EndsWith("goed4.wav", form.audio.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportStartsRapportW()
        Dim form = Begin(Of Productenveld_1.productenveld_1)()
        Assert.True(StartsOnClick(form.Rapport, "Rapport-w.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub WebsiteAndAuthorPanelsOpenAndClose()
        Dim form = Begin(Of Productenveld_1.productenveld_1)()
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
    Public Sub StopButtonEndsTheProgram()
        ' Each function gives one step: a control to click, or a command that types the names with
        ' Tab between them. btSluit passes name entry so that btStop can be reached.
        Assert.True(EndsOnClick(Of Productenveld_1.productenveld_1)("C:\Cyrono-cd\wiskunde\39-Productenveld-1.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) f.btStop))
    End Sub

    <Fact>
    Public Sub StopInTheMenuEndsTheProgram()
        ' The menu route takes two clicks, mn0 on the strip and then mnStop in its dropdown, each
        ' placed by MenuClick.
        Assert.True(EndsOnClick(Of Productenveld_1.productenveld_1)("C:\Cyrono-cd\wiskunde\39-Productenveld-1.exe",
            Function(f) f.tbNaam, Function(f) "type Tim", Function(f) "key Tab", Function(f) "type Test", Function(f) f.btSluit,
            Function(f) MenuClick(f.MenuStrip1, f.mn0),
            Function(f) MenuClick(f.mn0.DropDown, f.mnStop)))
    End Sub

    ''' <summary>xdotool's words for a click on a menu entry, where it stands on the in-process form.</summary>
    Private Function MenuClick(strip As ToolStrip, item As ToolStripItem) As String
        ' For an entry inside a dropdown, the owning menu is opened so the entry has laid-out
        ' Bounds, then closed once the point is taken. A top-level entry such as mn0 has no owning
        ' menu item and is measured as it stands.
        Dim menu = TryCast(item.OwnerItem, ToolStripMenuItem)
        If menu IsNot Nothing Then menu.ShowDropDown()
        ' The point is 20 pixels in from the entry's left edge at half its height, in the strip's
        ' own coordinates. An entry at X 0, Y 24 and 22 high gives strip point (20, 35) before
        ' PointToScreen.
        Dim point = strip.PointToScreen(New Point(item.Bounds.X + 20, item.Bounds.Y + item.Height \ 2))
        If menu IsNot Nothing Then menu.HideDropDown()
        ' The result reads, for example, "mousemove 120 75 click 1": move the pointer there and
        ' press button 1.
        Return "mousemove " & point.X & " " & point.Y & " click 1"
    End Function

End Class
