' Runs the six addition drills of the form: a menu click marks one counter label as "1+", and the
' repeating Timer100 tick then resets the score, lays out the panels for that exercise and calls
' Vraag to ask the first step. Each counter's Text is the drill's position; the click handlers
' advance it and raise a goed or fout mark plus goedx or foutx, which the next Timer100 tick turns
' into sound, score labels and hints. Digit answers are cleared by the one-shot Timer1500, which
' calls Vraag again after a right digit, while tile answers go through Uitleg and Timer4000. When
' a counter reaches its einde value, Evaluatie shows and stores the result once.
Partial Public Class TEplusTEzb
    Inherits System.Windows.Forms.Form

    ' The sums of exercises 1, 2, 4 and 6, as the digits that the Klik handlers take as right give
    ' them. Exercises 3 and 5 start with the sum of row 1 of exercise 4; Timer4000 writes the others.
    Private ReadOnly sommen1() As String = {"65 + 32", "24 + 54", "42 + 15", "36 + 23", "53 + 45", "78 + 21", "32 + 46"}
    Private ReadOnly sommen2() As String = {"34 + 23", "26 + 32", "43 + 26", "52 + 15", "34 + 43", "65 + 32", "16 + 71"}
    ''' <summary>
    ''' Twenty sums, one per row oef1x to oef20x of exercise 4.
    ''' </summary>
    Private ReadOnly sommen4() As String = {"43 + 24", "65 + 32", "45 + 54", "37 + 12", "71 + 28", "52 + 26", "22 + 67", "42 + 16", "26 + 62", "65 + 34", _
                                            "32 + 17", "55 + 24", "72 + 25", "43 + 54", "41 + 18", "15 + 73", "34 + 54", "43 + 25", "26 + 72", "42 + 46"}
    ''' <summary>
    ''' Forty sums, one per row Oef1 to Oef40 of exercise 6; Vraag picks the current one by the
    ''' counter value minus one.
    ''' </summary>
    Private ReadOnly sommen6() As String = {"34 + 23", "45 + 24", "56 + 23", "27 + 32", "65 + 33", "74 + 22", "46 + 52", "31 + 33", "53 + 42", "87 + 11", _
                                            "25 + 52", "43 + 34", "68 + 21", "24 + 44", "75 + 22", "36 + 53", "16 + 33", "52 + 36", "47 + 41", "63 + 33", _
                                            "41 + 34", "25 + 71", "57 + 42", "23 + 34", "36 + 33", "64 + 24", "48 + 31", "23 + 26", "35 + 24", "54 + 42", _
                                            "83 + 14", "62 + 36", "45 + 44", "71 + 24", "32 + 64", "76 + 22", "42 + 22", "63 + 32", "57 + 41", "85 + 13"}
    ' The tiles of exercise 3 (the two steps) and of exercise 5 (the results), in the order the lb handlers take them.
    Private ReadOnly tegels3() As String = {"+10   +2", "+10   +6", "+10   +7", "+10   +8", "+20   +4", "+20   +5", "+20   +6", "+20   +8", _
                                            "+30   +2", "+30   +4", "+40   +6", "+50   +4", "+60   +2", "+60   +7", "+70   +2", "+70   +3"}
    Private ReadOnly tegels5() As String = {"37", "39", "47", "49", "58", "59", "67", "68", "69", "78", "79", "88", "89", "97", "98", "99"}

    ' The counter value that the last right answer of each exercise writes.
    Private ReadOnly einde() As String = {"200", "200", "21", "200", "21", "100"}

    ''' <summary>
    ''' The order is the exercise order, so index n here lines up with einde(n), the menu arrays and
    ''' Evaluatie(n + 1).
    ''' </summary>
    Private Function Tellers() As Label()
        Return {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6}
    End Function

    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click
        ' Menu item N gives lbTelN "1+" and the other counters "0"; Timer100 then starts exercise N.
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6}
        Dim tel() As Label = Tellers()
        For i As Integer = 0 To 5
            ' Is compares references, so only the item that raised the event gets "1+"; every
            ' other counter drops to "0", which also keeps Vraag and the end check away from an
            ' older exercise.
            If menu(i) Is sender Then tel(i).Text = "1+" Else tel(i).Text = "0"
        Next
    End Sub

    ''' <summary>
    ''' goedx and foutx are cleared on the tick that counts them, so each answer is scored once
    ''' however often this tick runs.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' Focus goes back to the name box on every tick while it is empty.
        If tbNaam.Text = "" Then tbNaam.Focus()

        Dim tel() As Label = Tellers()
        For n As Integer = 0 To 5
            'nieuwe reeks
            If tel(n).Text = "1+" Then
                ' Turning "1+" into "1" makes this setup run a single time per menu click; left at
                ' "1+", every tick would wipe the score again.
                tel(n).Text = "1"
                ' Goed and Fout are form-level tallies that Evaluatie reads when the drill ends.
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
                titel.Visible = False

                ' The pupil's name goes into every hint, so the hints are rebuilt at each start
                ' and pick up a changed name.
                raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
                raad1.Text = "Bravo, " & tbNaam.Text & " !"
                raad2.Text = "Goed zo, " & tbNaam.Text & " !  Doe zo voort."
                raad3.Text = "Proficiat, " & tbNaam.Text & " !  Dat is de uitkomst."
                raad4.Text = "Fout, " & tbNaam.Text & " !   Probeer opnieuw."
                raad1a.Text = "Bravo, " & tbNaam.Text & " !"
                raad2a.Text = "Proficiat, " & tbNaam.Text & " !  Dat is de uitkomst."
                raad3a.Text = "Fout, " & tbNaam.Text & " !   Probeer opnieuw."
                raad0.Visible = True
                For Each r As Label In {raad1, raad2, raad3, raad4, raad1a, raad2a, raad3a}
                    r.Visible = False
                Next
                info1.Visible = True

                ' n is zero-based: exercises 1 and 2 use Panel1, 3 and 5 use the tile panel
                ' Panel2, 4 and 6 use Panel3, each with its own sub-panel.
                Panel1.Visible = n <= 1
                Panel01a.Visible = n = 0
                Panel01b.Visible = n = 1
                Panel2.Visible = n = 2 Or n = 4
                Panel3.Visible = n = 3 Or n = 5
                Panel03a.Visible = n = 3
                Panel03b.Visible = n = 5
                ' The digit buttons are hidden exactly when the tile panel is shown, since tile
                ' exercises are answered by clicking the lb tiles.
                Klik.Visible = Not Panel2.Visible
                lbKlik.Visible = Klik.Visible
                KlikX.Visible = False
                vb.Visible = n = 0
                vb2.Visible = False
                For Each p As Control In {goed1, goed2, goed3, fout1, goed1a, goed2a, goed3a, goed1b, goed2b, goed3b, goed1c, goed2c, goed3c, goed1d, goed2d, goed3d, fout1a, fout1b, fout1c, fout1d}
                    p.Visible = False
                Next

                If n = 2 Or n = 4 Then
                    raad0.Text = If(n = 2, "Welke twee stappen passen bij de som, ", "Hoeveel is dat, ") & tbNaam.Text & " ?"
                    info.Text = tbNaam.Text & ", klik op " & If(n = 2, "de passende stappen.", "de passende uitkomst.")
                    For i As Integer = 1 To 16
                        ' The string indexer looks only at Panel2's direct children and gives
                        ' Nothing for a missing name, so tiles lb1 to lb16 must sit directly in
                        ' Panel2.
                        Panel2.Controls("lb" & i).Text = If(n = 2, tegels3(i - 1), tegels5(i - 1))
                    Next
                    ' Rows 1 to 10 lose their sum and their three explanation lines, which Uitleg
                    ' fills in after each right tile.
                    For i As Integer = 1 To 10
                        Panel2.Controls("lb" & i & "a").Text = ""
                        For j As Integer = 1 To 3
                            Panel2.Controls("lb" & i & "a" & j).Visible = False
                        Next
                    Next
                    ' Timer4000 writes rows from step "2" on, so row 1 is filled here at the
                    ' start.
                    lb1a.Text = sommen4(0)
                ElseIf n = 3 Then
                    For i As Integer = 1 To 20
                        ' Each row keeps its sum in oef{i}x and four answer fields that Vraag
                        ' marks with "?" one at a time.
                        Panel03a.Controls("oef" & i & "x").Text = sommen4(i - 1)
                        For Each v As String In {"t" & i & "d", "e" & i & "d", "t" & i & "e", "e" & i & "e"}
                            Panel03a.Controls(v).Text = ""
                        Next
                    Next
                ElseIf n = 5 Then
                    For i As Integer = 1 To 40
                        Panel03b.Controls("Oef" & i).Text = sommen6(i - 1) & "   ="
                        ' Controls.Find with True searches nested panels too; taking element (0)
                        ' throws if no field of that name exists.
                        Panel03b.Controls.Find(IsNaam(i), True)(0).Text = ""
                    Next
                    tien.Visible = True
                    een.Visible = True
                End If
                ' With the layout in place, Vraag puts the first "?" or sum for the new drill.
                Vraag()
            End If
        Next

        ' aan being visible acts as the sound switch; the sound is chosen before the marks below
        ' are cleared, because the same goedx and foutx tests drive both.
        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If

        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            raad4.Visible = False
            ' The goed branch hides a leftover fout1 and raad4, so a right answer after a wrong
            ' one shows no error hint.
            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = True
            ' Klik1 and Klik2 raise fout1a to fout1d together on a miss, so after such a miss
            ' raad3a and vb2 show and info1 is hidden.
            raad3a.Visible = fout1c.Visible
            info1.Visible = Not fout1c.Visible
            vb2.Visible = fout1b.Visible
            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If

        'een juist cijfer: de cijfers zijn bedekt tot Timer1500 de volgende vraag stelt
        Dim goedCijfer As Boolean = goed1a.Visible Or goed2a.Visible Or goed3a.Visible Or goed1b.Visible Or goed2b.Visible Or goed3b.Visible Or _
                                    goed1c.Visible Or goed2c.Visible Or goed1d.Visible Or goed2d.Visible Or goed3d.Visible
        If goedCijfer Then
            KlikX.Visible = True
            raad4.Visible = False
            ' Example: goed2a alone leaves raad3 and raad1 False, so raad2 is the hint shown.
            ' goed3c is not part of goedCijfer, so it does not cover the digits here.
            raad3.Visible = goed3a.Visible Or goed3b.Visible Or goed3d.Visible
            raad1.Visible = Not raad3.Visible And (goed1a.Visible Or goed1b.Visible Or goed1d.Visible)
            raad2.Visible = Not raad3.Visible And Not raad1.Visible
            raad1a.Visible = goed1c.Visible
            raad2a.Visible = goed2c.Visible
            raad3a.Visible = False
            info1.Visible = False
        End If
        ' Timer1500 turns itself off on its first tick, so each enabling here yields one clean-up
        ' of the marks.
        If goedCijfer Or fout1a.Visible Or fout1b.Visible Or fout1c.Visible Or fout1d.Visible Then
            Timer1500.Enabled = True
        End If

        'de passende stappen of uitkomst: Timer4000 zet de volgende som in zijn rij
        If goed1.Visible = True Or goed2.Visible = True Or goed3.Visible = True Then
            ' The Timer4000.Enabled test keeps Uitleg to one call per right tile, even though
            ' goed1, goed2 or goed3 stay visible over several Timer100 ticks until Timer4000 hides
            ' them.
            If Timer4000.Enabled = False Then Uitleg()
            raad4.Visible = False
            raad3.Visible = goed3.Visible
            raad1.Visible = goed1.Visible And Not goed3.Visible
            raad2.Visible = goed2.Visible And Not goed3.Visible
            Timer4000.Enabled = True
        End If
        ' "11" becomes "11-" on the same tick, after Uitleg has used it; Timer4000 and the lb3 and
        ' lb4 handlers match only "11-", which starts the second round of ten rows.
        If lbTel3.Text = "11" Then lbTel3.Text = "11-"
        If lbTel5.Text = "11" Then lbTel5.Text = "11-"

        'einde van de reeks, na het tellen van het laatste antwoord
        For n As Integer = 0 To 5
            ' Evaluatie makes evaluatiepanel visible, so the end is scored once; the panel is
            ' hidden again only when a menu click restarts a drill.
            If tel(n).Text = einde(n) And evaluatiepanel.Visible = False Then Evaluatie(n + 1)
        Next
    End Sub

    ''' <summary>
    ''' Runs once, 1.5 seconds after an answer with a digit. It takes the marks away and, after a
    ''' right digit, asks for the next one.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        Timer1500.Enabled = False
        ' KlikX is read before it is hidden below; it is up only after a right digit, which
        ' decides whether the next step is asked.
        Dim juist As Boolean = KlikX.Visible
        If goed2c.Visible Then
            'de uitkomst komt naast de som
            Dim n As Integer = If(lbTel6.Text = einde(5), 40, Val(lbTel6.Text) - 1)
            Panel03b.Controls.Find(IsNaam(n), True)(0).Text = tien.Text & een.Text
        End If
        For Each p As PictureBox In {goed1a, goed2a, goed3a, goed1b, goed2b, goed3b, goed1c, goed2c, goed1d, goed2d, goed3d, fout1a, fout1b, fout1c, fout1d}
            p.Visible = False
        Next
        KlikX.Visible = False
        raad1a.Visible = False
        raad2a.Visible = False
        raad3a.Visible = False
        info1.Visible = True
        If juist Then
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            vb2.Visible = False
            Vraag()
        End If
    End Sub

    Private Function IsNaam(ByVal i As Integer) As String
        ' Only row 1 carries a leading zero in its name: 1 gives "Is01", 12 gives "Is12".
        Return If(i = 1, "Is01", "Is" & i)
    End Function

    ''' <summary>
    ''' Puts the question mark where the next digit goes and shows what belongs to that step; at the
    ''' first step of a sum it puts the sum in place.
    ''' </summary>
    Private Sub Vraag()
        Dim tel As Integer
        ' The first counter that is neither "0" nor at its end is asked; lbTel3 and lbTel5 are
        ' never checked, as their tiles need no "?".
        If lbTel1.Text <> "0" And lbTel1.Text <> einde(0) Then
            tel = Val(lbTel1.Text)
            ' Each sum of exercise 1 spans twenty counter values: sum (tel - 1) \ 20, step s.
            ' Example: tel 43 gives sum 2, "42 + 15", and s = 2, so the "?" goes on tien2.
            Dim s As Integer = (tel - 1) Mod 20
            Dim velden() As Label = {tien1, een1, tien2, een2, tien3, een3, tien4, een4, een5, tien6, een6, somtien1, someen1}
            If s = 0 Then
                Dim som() As String = sommen1((tel - 1) \ 20).Split("+"c)
                Dim a As Integer = CInt(som(0)), b As Integer = CInt(som(1))
                For Each v As Label In velden
                    v.Text = ""
                Next
                ' Blocks stand for the digits: for "65 + 32" the tens blocks show up to tien6a and
                ' the units up to een5a, and the second number shows three tens and two units.
                For i As Integer = 1 To 10
                    Panel1c.Controls("tien" & i & "a").Visible = i <= a \ 10
                    Panel1c.Controls("een" & i & "a").Visible = i <= a Mod 10
                    Panel1b.Controls("tien" & i & "b").Visible = i <= b \ 10
                    Panel1b.Controls("een" & i & "b").Visible = i <= b Mod 10
                Next
            End If
            ' Later steps reveal more of the worked layout: at s = 4 the parts for s >= 2 and s >=
            ' 4 show, while streep1 and everything from s = 6 on stay hidden.
            en1.Visible = s >= 2 : Panel1b.Visible = s >= 2 : stok2a.Visible = s >= 2 : en2.Visible = s >= 2 : Panel1a2.Visible = s >= 2
            stok1.Visible = s >= 4 : stok2.Visible = s >= 4 : en3.Visible = s >= 4 : Panel1a3.Visible = s >= 4
            streep1.Visible = s >= 6 : Panel1a4.Visible = s >= 6
            stok3.Visible = s >= 8 : stok4.Visible = s >= 8 : en4.Visible = s >= 8 : een5.Visible = s >= 8
            streep2.Visible = s >= 9 : Panel1a6.Visible = s >= 9
            gelijk1.Visible = s >= 11 : Panel1b1.Visible = s >= 11
            ' velden has thirteen fields indexed by step, so s must be 0 to 12 here and the order
            ' of velden is the order of the steps.
            velden(s).Text = "?"
        ElseIf lbTel2.Text <> "0" And lbTel2.Text <> einde(1) Then
            tel = Val(lbTel2.Text)
            ' Exercise 2 uses the same twenty-values-per-sum scheme with its own field list.
            Dim s As Integer = (tel - 1) Mod 20
            Dim velden() As Label = {t1a, e1a, t2a, e2a, t3a, e3a, t1b, e1b, e2b, t3b, e3b, t3c, e3c}
            If s = 0 Then
                Dim som As String = sommen2((tel - 1) \ 20)
                For Each v As Label In velden
                    v.Text = ""
                Next
                t2b.Text = ""
                oef.Text = som
                ' Digits are taken by position, which holds only for entries of the form "dd +
                ' dd": for "34 + 23", positions 0, 1, 5 and 6 give 3, 4, 2 and 3.
                t1c.Text = som.Substring(0, 1)
                e1c.Text = som.Substring(1, 1)
                t2c.Text = som.Substring(5, 1)
                e2c.Text = som.Substring(6, 1)
            End If
            velden(s).Text = "?"
        ElseIf lbTel4.Text <> "0" And lbTel4.Text <> einde(3) Then
            tel = Val(lbTel4.Text)
            ' Ten counter values per row: k is the row, and (tel - 1) Mod 10 picks the field,
            ' which must be 0 to 3. Example: tel 13 gives row 2, index 2, field "t2e".
            Dim k As Integer = (tel - 1) \ 10 + 1
            Dim velden() As String = {"t" & k & "d", "e" & k & "d", "t" & k & "e", "e" & k & "e"}
            Panel03a.Controls(velden((tel - 1) Mod 10)).Text = "?"
        ElseIf lbTel6.Text <> "0" And lbTel6.Text <> einde(5) Then
            ' A trailing "-" marks the second digit of the same sum; without it a new sum is shown
            ' from sommen6 and the tens digit is asked first.
            If lbTel6.Text.EndsWith("-") Then
                een.Text = "?"
            Else
                som1a.Text = sommen6(Val(lbTel6.Text) - 1)
                tien.Text = "?"
                een.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the two steps and the result in the row of exercise 3 or 5 that was just answered.
    ''' </summary>
    Private Sub Uitleg()
        ' lbTel3 is used unless it is "0"; otherwise lbTel5.
        Dim tel As Label = If(lbTel3.Text <> "0", lbTel3, lbTel5)
        If tel.Text = "0" Or tel.Text = "1" Then Return
        ' Val reads "11-" as 11, so the suffix does no harm. Example: counter "5" gives r = (5 -
        ' 2) Mod 10 + 1 = 4, the row just answered; "11" and "21" both give row 10.
        Dim r As Integer = (Val(tel.Text) - 2) Mod 10 + 1
        Dim som As String = Panel2.Controls("lb" & r & "a").Text
        ' An empty row means no sum was placed, so nothing is explained.
        If som = "" Then Return
        Dim a As Integer = CInt(som.Split("+"c)(0)), b As Integer = CInt(som.Split("+"c)(1))
        ' & binds looser than +, so the totals are added as numbers before joining. For "37 + 12"
        ' the lines read "37 + 10 = 47", "47 + 2 = 49" and "37 + 12 = 49".
        Panel2.Controls("lb" & r & "a1").Text = a & " + " & (b \ 10) * 10 & "   =   " & a + (b \ 10) * 10
        Panel2.Controls("lb" & r & "a2").Text = a + (b \ 10) * 10 & " + " & b Mod 10 & "   =   " & a + b
        Panel2.Controls("lb" & r & "a3").Text = som & "   =   " & a + b
        For j As Integer = 1 To 3
            Panel2.Controls("lb" & r & "a" & j).Visible = True
        Next
    End Sub

    ''' <summary>
    ''' Shows the score of the finished exercise n and writes its row into Resultaten. Up to three
    ''' mistakes is enough; four or more is not.
    ''' </summary>
    Private Sub Evaluatie(ByVal n As Integer)
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6}
        ' Fout counts the mistakes of the whole drill since the reset at "1+".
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
        ' A failed drill points back to the same number and a passed one to the next, while a
        ' passed exercise 6 ends the series.
        If Fout >= 4 Then
            voldoende.Text = "-"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer " & n & "."
            If aan.Visible Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        Else
            voldoende.Text = "+"
            lbEv3.Text = If(n < 6, "Kies nu in het menu  nummer " & (n + 1) & ".", "Je mag stoppen.")
            If aan.Visible Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' tijd and tempo are set to "0" before their Text is passed on to resultaat_invoegen.
        tempo.Text = "0"
        tijd.Text = "0"
        evaluatiepanel.Visible = True
        ' Substring(4) drops the first four characters of the menu text, so each menu item's text
        ' must be at least four long; Mid then keeps at most 100 characters.
        resultaat_invoegen(Mid(n & "-TE+TE zb -- " & menu(n - 1).Text.Substring(4).Trim(), 1, 100), tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, from the menu item or the button.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

End Class
