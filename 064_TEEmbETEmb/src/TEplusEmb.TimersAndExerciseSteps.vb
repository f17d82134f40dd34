Partial Public Class TEplusEmb
    Inherits System.Windows.Forms.Form

    ' The sums of exercises 1 to 3, one for each block of 20 counter steps, as the digits that the
    ' Klik handlers take as right give them (7 + 5: 7 + 3 = 10, 10 + 2 = 12).
    Private ReadOnly getal1() As Integer = {7, 6, 5, 4, 3}
    Private ReadOnly getal2() As Integer = {27, 36, 45, 54, 63}
    Private ReadOnly bij12() As Integer = {5, 8, 8, 7, 9}
    Private ReadOnly getal3() As Integer = {86, 78, 59, 67}
    Private ReadOnly bij3() As Integer = {6, 5, 3, 7}

    ''' <summary>
    ''' Runs on every tick: places the panels, opens the exercise whose counter reads "1+", scores
    ''' the goedx/foutx signals with their sound, answers the right marks with praise and the timer
    ''' that clears them, and puts "?" in the box that the current step asks for.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        If tbNaam.Text = "" Then tbNaam.Focus()

        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Then
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1.Text = "Bravo, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Doe zo voort."
            raad3.Text = "Proficiat, " & tbNaam.Text & " !  Doe zo voort."
            raad4.Text = "Fout, " & tbNaam.Text & " !   Probeer opnieuw."
            raad1a.Text = raad1.Text
            raad2a.Text = raad3.Text
            raad3a.Text = raad4.Text

            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"

            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            For Each c As Control In {goed1, goed2, goed3, goed1a, goed2a, goed3a, goed1b, goed2b, goed3b, goed1c, goed2c, goed3c, fout1, fout1a, fout1b, fout1c, raad1, raad2, raad3, raad4, raad1a, raad2a, raad3a, KlikX}
                c.Visible = False
            Next
            raad0.Visible = True
            titel.Visible = True
            Klik.Visible = True
            lbKlik.Visible = True
        End If

        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Then 'met grafische voorstelling
            Panel1.Visible = True
            Panel01a.Visible = True
            Panel01b.Visible = False
            For Each c As Control In {Panel1c, Panel1b, en1, stok1a, stok2a, Panel1a1, en2, Panel1a2, gelijk1, Panel1b1, raam1, raam2, raam3, raam4, _
                                      stok1b, stok2b, stok3b, stok4b, een3, een5, en3, streep1, Panel1b2, stok1c, stok2c, en4, een4, streep2, Panel1b3}
                c.Visible = True
            Next
            vb1a.Visible = lbTel1.Text = "1+"
            vb1b.Visible = lbTel2.Text = "1+"
            If lbTel1.Text = "1+" Then
                lbTel1.Text = "1"
                Beeld(getal1(0), bij12(0))
            Else
                lbTel2.Text = "1"
                Beeld(getal2(0), bij12(0))
            End If

        ElseIf lbTel3.Text = "1+" Then 'zonder grafische voorstelling
            lbTel3.Text = "1"
            Panel1.Visible = True
            Panel01a.Visible = False
            Panel01b.Visible = True
            Stappen(getal3(0), bij3(0))

        ElseIf lbTel4.Text = "1+" Or lbTel5.Text = "1+" Then 'aanklikken
            If lbTel4.Text = "1+" Then lbTel4.Text = "1" Else lbTel5.Text = "1"
            raad0.Text = "Klik op het juiste vak, " & tbNaam.Text & "."
            Panel2.Visible = True
            titel.Visible = False
            Klik.Visible = False
            lbKlik.Visible = False

        ElseIf lbTel6.Text = "1+" Then 'reeks van 40 oefeningen
            lbTel6.Text = "1"
            Panel3.Visible = True
            raad0.Visible = False
            For i As Integer = 1 To 40
                Panel03.Controls("Oef" & i).Text = ""
                Panel03.Controls.Find(If(i = 1, "Is01", "Is" & i), True)(0).Text = ""
            Next
            som1a.Text = ""
            tien.Text = ""
            een.Text = ""
            tien.Visible = True
            een.Visible = True
            hon.Visible = False
        End If

        If goedx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If

        If goedx.Visible Then
            goedx.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False
            raad4.Visible = False
            raad3a.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible Then
            foutx.Visible = False
            For Each c As Control In {raad1, raad2, raad3, raad1a, raad2a, goed1, goed2, goed3, goed1a, goed2a, goed3a, goed1b, goed2b, goed3b, goed1c, goed2c, goed3c}
                c.Visible = False
            Next
            raad4.Visible = Not Panel3.Visible
            raad3a.Visible = Panel3.Visible
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        If goed3a.Visible Or goed3b.Visible Or goed3c.Visible Then
            KlikX.Visible = True
            raad3.Visible = True
            raad2a.Visible = True
            Timer1500.Enabled = True
        ElseIf goed1a.Visible Or goed1b.Visible Or goed1c.Visible Then
            KlikX.Visible = True
            raad1.Visible = True
            raad1a.Visible = True
            Timer1500.Enabled = True
        ElseIf goed2a.Visible Or goed2b.Visible Or goed2c.Visible Then
            KlikX.Visible = True
            raad2.Visible = True
            raad2a.Visible = True
            Timer1500.Enabled = True
        ElseIf goed1.Visible Or goed2.Visible Or goed3.Visible Then
            raad1.Visible = goed1.Visible
            raad2.Visible = goed2.Visible
            raad3.Visible = goed3.Visible
            Timer4000.Enabled = True
        End If

        Vraag(lbTel1, {een1, een2, een3, tien2, een2x, een5, een4, tien3, een3x, somtien1, someen1})
        Vraag(lbTel2, {tien1, een1, een2, een3, tien2, een2x, een5, een4, tien3, een3x, somtien1, someen1})
        Vraag(lbTel3, {E1b, somT1, somE1, T2a, E2a, E2b, somT2, somE2, somT3, somE3, E4a, T4b, E4b, somT4, somE4})
        If Val(lbTel6.Text) > 0 And Val(lbTel6.Text) <= 40 Then
            If lbTel6.Text.EndsWith("-") And een.Text = "" Then een.Text = "?"
            If Not lbTel6.Text.EndsWith("-") And tien.Text = "" Then tien.Text = "?"
        End If
    End Sub

    ''' <summary>
    ''' Puts "?" in the box of the current step (counter 1, 21, 41, ... is the first step of a sum)
    ''' while that box is still empty.
    ''' </summary>
    Private Sub Vraag(ByVal tel As Label, ByVal velden() As Label)
        Dim stap As Integer = (Val(tel.Text) - 1) Mod 20
        If Val(tel.Text) > 0 And stap < velden.Length Then
            If velden(stap).Text = "" Then velden(stap).Text = "?"
        End If
    End Sub

    ''' <summary>
    ''' Exercises 1 and 2: the number image of a + b (tens as bars, ones as sticks) and empty boxes.
    ''' </summary>
    Private Sub Beeld(ByVal a As Integer, ByVal b As Integer)
        For i As Integer = 1 To 10
            Panel1c.Controls("tien" & i & "a").Visible = i <= a \ 10
            Panel1c.Controls("een" & i & "a").Visible = i <= a Mod 10
            Panel1b.Controls("tien" & i & "b").Visible = False
            Panel1b.Controls("een" & i & "b").Visible = i <= b
        Next
        For Each v As Label In {tien1, een1, een2, een3, tien2, een2x, een5, een4, tien3, een3x, somtien1, someen1}
            v.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Exercise 3: the sum a + b with its given numbers; the pupil fills the steps a + ? = tens,
    ''' tens + ? = result, a + b = result and b + a = result.
    ''' </summary>
    Private Sub Stappen(ByVal a As Integer, ByVal b As Integer)
        oef.Text = a & " + " & b
        For Each v As Label In {T1b, E1b, T2a, E2a, T2b, E2b, T3b, T4a, E4a, T4b, E4b, somT1, somE1, somT2, somE2, somT3, somE3, somT4, somE4}
            v.Text = ""
        Next
        T1a.Text = a \ 10
        E1a.Text = a Mod 10
        T3a.Text = a \ 10
        E3a.Text = a Mod 10
        E3b.Text = b
    End Sub

    ''' <summary>
    ''' Runs once, 1.5 seconds after a right digit: puts the next sum in place when a sum is done,
    ''' writes the result of a finished sum of exercise 6 beside it, clears the marks and, at the
    ''' end of an exercise, shows the evaluation.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        Timer1500.Enabled = False
        If goed3a.Visible And lbTel1.Text <> "100" And lbTel1.Text <> "0" Then Beeld(getal1((Val(lbTel1.Text) - 1) \ 20), bij12((Val(lbTel1.Text) - 1) \ 20))
        If goed3a.Visible And lbTel2.Text <> "100" And lbTel2.Text <> "0" Then Beeld(getal2((Val(lbTel2.Text) - 1) \ 20), bij12((Val(lbTel2.Text) - 1) \ 20))
        If goed3b.Visible And lbTel3.Text <> "100" Then Stappen(getal3((Val(lbTel3.Text) - 1) \ 20), bij3((Val(lbTel3.Text) - 1) \ 20))
        If goed2c.Visible Or goed3c.Visible Then
            Dim n As Integer = If(goed3c.Visible, 40, Val(lbTel6.Text) - 1)
            Panel03.Controls.Find(If(n = 1, "Is01", "Is" & n), True)(0).Text = tien.Text & een.Text
            If goed2c.Visible Then
                tien.Text = ""
                een.Text = ""
            End If
        End If

        For Each c As Control In {goed1a, goed2a, goed3a, goed1b, goed2b, goed3b, goed1c, goed2c, goed3c, raad1, raad2, raad3, raad1a, raad2a, KlikX}
            c.Visible = False
        Next

        Dim tel() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6}
        For i As Integer = 0 To 5
            If tel(i).Text = "100" And evaluatiepanel.Visible = False Then Evaluatie(i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Runs once, 4 seconds after a right click in exercises 4 and 5: clears the marks, turns step
    ''' "11" into "11-" (the second ten sums) and shows the evaluation after the twentieth.
    ''' </summary>
    Private Sub Timer4000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4000.Tick
        Timer4000.Enabled = False
        For Each c As Control In {goed1, goed2, goed3, raad1, raad2, raad3}
            c.Visible = False
        Next
        If lbTel4.Text = "11" Then lbTel4.Text = "11-"
        If lbTel5.Text = "11" Then lbTel5.Text = "11-"
        If lbTel4.Text = "21" And evaluatiepanel.Visible = False Then Evaluatie(4)
        If lbTel5.Text = "21" And evaluatiepanel.Visible = False Then Evaluatie(5)
    End Sub

    ''' <summary>
    ''' Shows the score of the finished exercise n and writes its row into Resultaten. Up to three
    ''' mistakes is enough; four or more is not.
    ''' </summary>
    Private Sub Evaluatie(ByVal n As Integer)
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6}
        If Fout = 0 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
        ElseIf Fout = 1 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
        ElseIf Fout = 2 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
        ElseIf Fout = 3 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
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
            lbEv3.Text = If(n < 6, "Kies nu in het menu  nummer " & (n + 1) & ".", "Je mag stoppen.")
            If aan.Visible Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        tempo.Text = "0"
        tijd.Text = "0"
        evaluatiepanel.Visible = True
        resultaat_invoegen(n & "-TE+E  E+TE mb -- " & menu(n - 1).Text.Substring(4).Trim(), tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
    End Sub

End Class
