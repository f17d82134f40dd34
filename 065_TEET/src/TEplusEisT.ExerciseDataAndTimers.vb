Partial Public Class TEplusEisT
    Inherits System.Windows.Forms.Form

    ' The sums of each exercise, in the order of their counters, as the Klik and lb handlers take
    ' the answers as right.
    ' Exercise 1: the ones of the first number; the second makes ten with it (5 + 5, 3 + 7, ...).
    Private ReadOnly getal1() As Integer = {5, 3, 6, 2, 1, 7, 4, 1, 9}
    ' Exercise 2 (75 + 5 = 80, ...) and exercise 3 (34 + 6 = 40, ...): the first number.
    Private ReadOnly getal2() As Integer = {75, 63, 66, 22, 31, 87, 54, 41, 79}
    Private ReadOnly getal3() As Integer = {34, 87, 52, 78, 31, 56, 35, 33, 44}
    ' Exercises 4 to 6: the texts of lb1 to lb16 (exercises 4 and 5 change them at step 11) and
    ' the sums. Exercise 4: the sum and its passende som. Exercises 5 and 6: the number between
    ' brackets is asked.
    Private ReadOnly labels4() As String = {"3 + 6", "5 + 4", "1 + 9", "7 + 2", "6 + 4", "4 + 6", "2 + 8", "30 + 10", "4 + 5", "8 + 2", "2 + 7", "7 + 3", "6 + 3", "5 + 5", "8 + 1", "9 + 1", _
                                            "5 + 3", "6 + 2", "7 + 3", "4 + 3", "4 + 6", "7 + 1", "9 + 1", "6 + 4", "2 + 5", "5 + 5", "3 + 4", "3 + 7", "1 + 6", "1 + 9", "8 + 1", "2 + 8"}
    Private ReadOnly vragen4() As String = {"34 + 6|4 + 6", "57 + 3|7 + 3", "62 + 8|2 + 8", "46 + 4|6 + 4", "21 + 9|1 + 9", "75 + 5|5 + 5", "27 + 3|7 + 3", "18 + 2|8 + 2", "89 + 1|9 + 1", "33 + 7|30 + 10", _
                                            "43 + 7|3 + 7", "61 + 9|1 + 9", "26 + 4|6 + 4", "35 + 5|5 + 5", "52 + 8|2 + 8", "49 + 1|9 + 1", "77 + 3|7 + 3", "14 + 6|4 + 6", "85 + 5|5 + 5", "64 + 6|4 + 6"}
    Private ReadOnly labels5() As String = {"20", "6", "40", "3", "60", "30", "7", "80", "90", "4", "8", "50", "2", "70", "9", "5", _
                                            "20", "4", "5", "70", "8", "50", "1", "30", "90", "6", "60", "3", "80", "7", "40", "9"}
    Private ReadOnly vragen5() As String = {"34 + 6 = [40]", "34 + [6] = 40", "53 + 7 = [60]", "38 + 2 = [40]", "55 + 5 = [60]", "44 + [6] = 50", "71 + 9 = [80]", "73 + [7] = 80", "22 + 8 = [30]", "27 + [3] = 30", _
                                            "45 + 5 = [50]", "45 + [5] = 50", "66 + 4 = [70]", "66 + [4] = 70", "82 + 8 = [90]", "82 + [8] = 90", "15 + [5] = 20", "43 + 7 = [50]", "19 + 1 = [20]", "39 + [1] = 40"}
    Private ReadOnly labels6() As String = {"9", "6", "8", "7", "75", "53", "22", "34", "81", "30", "40", "50", "60", "70", "80", "90"}
    Private ReadOnly vragen6() As String = { _
        "34 + 6 = [40]", "6 + 34 = [40]", "36 + 4 = [40]", "4 + 36 = [40]", "[34] + 6 = 40", "34 + [6] = 40", "[6] + 34 = 40", "6 + [34] = 40", _
        "53 + 7 = [60]", "7 + 53 = [60]", "55 + 5 = [60]", "5 + 55 = [60]", "[53] + 7 = 60", "53 + [7] = 60", "[7] + 53 = 60", "7 + [53] = 60", _
        "22 + 8 = [30]", "8 + 22 = [30]", "21 + 9 = [30]", "9 + 21 = [30]", "[22] + 8 = 30", "22 + [8] = 30", "[8] + 22 = 30", "8 + [22] = 30", _
        "81 + 9 = [90]", "9 + 81 = [90]", "83 + 7 = [90]", "7 + 83 = [90]", "[81] + 9 = 90", "81 + [9] = 90", "[9] + 81 = 90", "9 + [81] = 90", _
        "45 + 5 = [50]", "5 + 45 = [50]", "47 + 3 = [50]", "3 + 47 = [50]", "22 + [8] = 30", "[22] + 8 = 30", "53 + [7] = 60", "8 + [22] = 30", _
        "64 + 6 = [70]", "34 + [6] = 40", "[34] + 6 = 40", "[53] + 7 = 60", "7 + [53] = 60", "[6] + 34 = 40", "6 + [34] = 40", "44 + [6] = 50", _
        "75 + 5 = [80]", "[75] + 5 = 80", "5 + 75 = [80]", "5 + [75] = 80", "70 + 5 = [75]", "[22] + 8 = 30", "8 + [22] = 30", "5 + 70 = [75]"}
    ' Exercise 7: forty sums; the Klik handlers take the tens of their results.
    Private ReadOnly sommen7() As String = {"21 + 9", "45 + 5", "69 + 1", "34 + 6", "58 + 2", "73 + 7", "27 + 3", "52 + 8", "46 + 4", "31 + 9", _
                                            "25 + 5", "49 + 1", "54 + 6", "38 + 2", "63 + 7", "77 + 3", "72 + 8", "26 + 4", "61 + 9", "85 + 5", _
                                            "29 + 1", "54 + 6", "48 + 2", "33 + 7", "67 + 3", "72 + 8", "26 + 4", "41 + 9", "55 + 5", "39 + 1", _
                                            "74 + 6", "48 + 2", "83 + 7", "67 + 3", "72 + 8", "56 + 4", "81 + 9", "35 + 5", "69 + 1", "64 + 6"}

    Private Function Tellers() As Label()
        Return New Label() {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7}
    End Function

    ' The boxes that the digits fill, step by step, in exercises 1, 2, 3 and 7.
    Private Function Vakken(ByVal n As Integer) As Label()
        If n = 1 Then Return New Label() {een1, een2, een4, somtien2, someen2}
        If n = 2 Then Return New Label() {tien1, een1, een2, somtien1, someen1}
        If n = 3 Then Return New Label() {E2, somT1, somE1, somT2, somE2, E3, T4, E4}
        Return New Label() {tien, een}
    End Function

    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click, mn7.Click
        ' Menu item N gives lbTelN "1+" and the other counters "0"; Timer100 then starts exercise N.
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, mn7}
        For i As Integer = 0 To 6
            If menu(i) Is sender Then Tellers()(i).Text = "1+" Else Tellers()(i).Text = "0"
        Next
    End Sub

    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        If tbNaam.Text = "" Then tbNaam.Focus()

        For i As Integer = 0 To 6
            If Tellers()(i).Text = "1+" Then Begin(i + 1)
        Next

        If goedx.Visible Then
            goedx.Visible = False
            fout1.Visible = False : fout1a.Visible = False : fout1b.Visible = False : fout1c.Visible = False
            raad4.Visible = False
            If aan.Visible Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
            raad1.Visible = goed1.Visible Or goed1a.Visible Or goed1b.Visible Or goed1c.Visible
            raad2.Visible = goed2.Visible Or goed2a.Visible Or goed2b.Visible Or goed2c.Visible
            raad3.Visible = goed3.Visible Or goed3a.Visible Or goed3b.Visible Or goed3c.Visible
            If goed1.Visible Or goed2.Visible Or goed3.Visible Then
                ' a right sum of exercises 4 to 6: its row shows the answer; Timer3000 sets the next
                Opgelost()
                Timer3000.Enabled = True
            Else
                KlikX.Visible = True
                Timer1500.Enabled = True
            End If
        ElseIf foutx.Visible Then
            foutx.Visible = False
            If aan.Visible Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
            raad4.Visible = True
        End If

        For i As Integer = 0 To 6
            If Tellers()(i).Text = "100" And evaluatiepanel.Visible = False Then Evaluatie(i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Starts exercise n: counter "1", the scores to zero, its panel and its first sum.
    ''' </summary>
    Private Sub Begin(ByVal n As Integer)
        Tellers()(n - 1).Text = "1"
        Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
        lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
        For Each c As Control In New Control() {evaluatiepanel, picBlij, picFier, picSip, auteurspanel, raad1, raad2, raad3, raad4, KlikX, _
                goed1, goed2, goed3, fout1, goed1a, goed2a, goed3a, fout1a, goed1b, goed2b, goed3b, fout1b, goed1c, goed2c, goed3c, fout1c}
            c.Visible = False
        Next
        Panel2.Visible = n <= 3
        Panel01a.Visible = n <= 2
        Panel01b.Visible = n = 3
        Panel1.Visible = n >= 4 And n <= 6
        Panel3.Visible = n = 7
        tien.Visible = True : een.Visible = True
        raad1.Text = "Goed zo, " & tbNaam.Text & " !"
        raad2.Text = "Prima, " & tbNaam.Text & " !  Doe zo voort."
        raad3.Text = "Bravo, " & tbNaam.Text & " !  Die som is klaar."
        raad4.Text = "Fout, " & tbNaam.Text & " !   Probeer opnieuw."
        If n >= 4 And n <= 6 Then
            raad0.Text = If(n = 4, "Klik op de passende som, ", "Klik op het passende getal, ") & tbNaam.Text & "."
            Labels(n, 0)
            Vraag(n)
        Else
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            NieuweSom(n, 0)
        End If
        raad0.Visible = True
    End Sub

    ''' <summary>
    ''' Puts sum k of exercise 1, 2, 3 or 7 in place with empty boxes and a question mark in the first.
    ''' </summary>
    Private Sub NieuweSom(ByVal n As Integer, ByVal k As Integer)
        For Each v As Label In New Label() {tien1, een1, tien2, een2, een3, een4, somtien1, someen1, somtien2, someen2, E2, E3, T3, E4, T4, somT1, somE1, somT2, somE2, somT3, somE3, tien, een}
            v.Text = ""
        Next
        If n <= 2 Then
            ' blocks: the first number red in Panel1c, the ones that make ten blue in Panel1b
            Dim getal As Integer = If(n = 1, getal1(k), getal2(k))
            For i As Integer = 1 To 10
                Panel1c.Controls("tien" & i & "a").Visible = i <= getal \ 10
                Panel1c.Controls("een" & i & "a").Visible = i <= getal Mod 10
                Panel1b.Controls("tien" & i & "b").Visible = False
                Panel1b.Controls("een" & i & "b").Visible = i <= 10 - getal Mod 10
            Next
            Panel1c.Visible = True : Panel1b.Visible = True : en1.Visible = True
            Panel1a1.Visible = True : Panel1a2.Visible = True : en2.Visible = True : stok1a.Visible = True : stok2a.Visible = True
            gelijk1.Visible = n = 2 : Panel1b1.Visible = n = 2
            een3.Visible = n = 1 : een4.Visible = n = 1 : gelijk2.Visible = n = 1 : somtien2.Visible = n = 1 : someen2.Visible = n = 1
        ElseIf n = 3 Then
            Dim getal As Integer = getal3(k)
            oef.Text = getal & " + " & (10 - getal Mod 10)
            E1.Text = getal Mod 10
            T1.Text = getal
            T2.Text = 10 - getal Mod 10
        Else
            som1a.Text = sommen7(k) & " ="
        End If
        Vakken(n)(0).Text = "?"
    End Sub

    ''' <summary>
    ''' Runs once, 1.5 seconds after a right digit (KlikX covers the digits until then): clears the
    ''' marks, puts the next sum in place once a sum is done, and the question mark in the next box.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        Timer1500.Enabled = False
        Dim klaar As Boolean = goed3a.Visible Or goed3b.Visible Or goed2c.Visible Or goed3c.Visible
        For Each c As Control In New Control() {KlikX, raad1, raad2, raad3, goed1a, goed2a, goed3a, goed1b, goed2b, goed3b, goed1c, goed2c, goed3c}
            c.Visible = False
        Next
        For Each n As Integer In New Integer() {1, 2, 3, 7}
            Dim tel As String = Tellers()(n - 1).Text
            If tel = "0" Or tel = "100" Then Continue For
            If n = 7 Then
                If klaar Then NieuweSom(7, Val(tel) - 1)
                If tel.EndsWith("-") Then een.Text = "?"
            Else
                Dim stap As Integer = (Val(tel) - 1) Mod 10
                If klaar Then NieuweSom(n, (Val(tel) - 1) \ 10)
                Vakken(n)(stap).Text = "?"
                ' exercise 1: the second row from step 3 on; exercise 3: the result of "En ook" from step 6 on
                If n = 1 And stap >= 2 Then een3.Text = een1.Text & "   +"
                If n = 3 And stap >= 5 Then somT3.Text = somT2.Text : somE3.Text = somE2.Text
            End If
        Next
    End Sub

    ''' <summary>
    ''' Exercises 4 and 5 use the first sixteen label texts up to step 10 and the next sixteen from
    ''' step 11 on (deel 1); exercise 6 keeps its sixteen.
    ''' </summary>
    Private Sub Labels(ByVal n As Integer, ByVal deel As Integer)
        Dim teksten() As String = If(n = 4, labels4, If(n = 5, labels5, labels6))
        For i As Integer = 1 To 16
            Panel1.Controls("lb" & i).Text = teksten(deel * 16 + i - 1)
        Next
        For i As Integer = 1 To 10
            Panel1.Controls("lb" & i & "a").Text = ""
            For j As Integer = 1 To 3
                Panel1.Controls("lb" & i & "a" & j).Visible = False
            Next
        Next
    End Sub

    ' The sum for counter value tel of exercise 4, 5 or 6; exercise 6 has eight sums in each ten.
    Private Function Som(ByVal n As Integer, ByVal tel As Integer) As String
        If n = 4 Then Return vragen4(tel - 1)
        If n = 5 Then Return vragen5(tel - 1)
        Return vragen6(((tel - 1) \ 10) * 8 + (tel - 1) Mod 10)
    End Function

    Private Function Uitkomst(ByVal som As String) As Integer
        Dim delen() As String = som.Split("+"c)
        Return Val(delen(0)) + Val(delen(1))
    End Function

    ''' <summary>
    ''' Writes the sum of the current step of exercise 4, 5 or 6 into its row (lb1a to lb10a).
    ''' </summary>
    Private Sub Vraag(ByVal n As Integer)
        Dim tel As Integer = Val(Tellers()(n - 1).Text)
        Dim s As String = Som(n, tel).Split("|"c)(0)
        If n = 4 Then s = s & "   =   ?"
        Panel1.Controls("lb" & ((tel - 1) Mod 10 + 1) & "a").Text = System.Text.RegularExpressions.Regex.Replace(s, "\[\d+\]", "?")
    End Sub

    ''' <summary>
    ''' After a right click in exercise 4, 5 or 6 the row of the sum just done shows it worked out.
    ''' </summary>
    Private Sub Opgelost()
        For n As Integer = 4 To 6
            Dim tel As Integer = Val(Tellers()(n - 1).Text) - 1
            If tel < 1 Then Continue For
            Dim rij As String = "lb" & ((tel - 1) Mod 10 + 1) & "a"
            Dim delen() As String = Som(n, tel).Split("|"c)
            Panel1.Controls(rij & "1").Text = ""
            Panel1.Controls(rij & "2").Text = If(n = 4, delen(1) & " = " & Uitkomst(delen(1)), "")
            Panel1.Controls(rij & "3").Text = If(n = 4, delen(0) & " = " & Uitkomst(delen(0)), delen(0).Replace("[", "").Replace("]", ""))
            For j As Integer = 1 To 3
                Panel1.Controls(rij & j).Visible = True
            Next
        Next
    End Sub

    ''' <summary>
    ''' Runs once, 3 seconds after a right click in exercise 4, 5 or 6: clears the marks and writes
    ''' the next sum. Exercises 4 and 5 turn to their second ten at "11" ("11-") and end at "21";
    ''' exercise 6 goes on from "9" to "11" (and so on) and ends at "69".
    ''' </summary>
    Private Sub Timer3000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3000.Tick
        Timer3000.Enabled = False
        goed1.Visible = False : goed2.Visible = False : goed3.Visible = False
        raad1.Visible = False : raad2.Visible = False : raad3.Visible = False
        For n As Integer = 4 To 6
            Dim teller As Label = Tellers()(n - 1)
            If teller.Text = "0" Or teller.Text = "100" Then Continue For
            If n < 6 And teller.Text = "11" Then
                teller.Text = "11-"
                Labels(n, 1)
            ElseIf n < 6 And teller.Text = "21" Or n = 6 And teller.Text = "69" Then
                teller.Text = "100"
                Continue For
            ElseIf n = 6 And Val(teller.Text) Mod 10 = 9 Then
                teller.Text = Val(teller.Text) + 2
                Labels(6, 0)
            End If
            Vraag(n)
        Next
    End Sub

    ''' <summary>
    ''' Shows the score of the finished exercise n and writes its row into Resultaten. Up to three
    ''' mistakes is enough; four or more is not.
    ''' </summary>
    Private Sub Evaluatie(ByVal n As Integer)
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, mn7}
        If Fout = 0 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
        ElseIf Fout = 1 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
        ElseIf Fout <= 3 Then
            picFier.Visible = True
            lbEv1.Text = If(Fout = 2, "Twee", "Drie") & " fouten ! Toch goed gewerkt,"
        Else
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
        End If
        lbEv2.Text = tbNaam.Text + " !"
        If Fout >= 4 Then
            voldoende.Text = "-"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer " & n & "."
            If aan.Visible Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        Else
            voldoende.Text = "+"
            lbEv3.Text = If(n < 7, "Kies nu in het menu  nummer " & (n + 1) & ".", "Je mag stoppen.")
            If aan.Visible Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        tempo.Text = "0"
        tijd.Text = "0"
        evaluatiepanel.Visible = True
        resultaat_invoegen(n & "-TE+E is T -- " & menu(n - 1).Text.Substring(4).Trim(), tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
    End Sub

    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click, webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    Private Sub Rapport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Rapport.Click
        ProcessRapport.Start()
    End Sub

End Class
