' Drives the exercises from the nine counter labels, whose text is the only record of progress.
' Timer100_Tick polls them, opens a series when a counter reads "1+", keeps the score from the
' goedx and foutx signals, and closes a series when its counter reaches its end value. Reeks picks
' the first counter that is not "0". From it, Oefening derives the sum in reeks1 to reeks9, and
' Vraagteken derives the step whose box in Velden gets the "?". The Klik handlers match the
' counter against the steps that take their digit, write it and raise marks. Timer1500 or btOef
' then clear the marks and carry on, and Evaluatie shows and passes on the result.
Partial Public Class TE_plus_TE_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sums of series 1 to 6 and 9, in the order in which the counters reach them. A counter of
    ''' series 1 to 4 starts a sum at every value 20k + 1, series 5 and 6 at 10k + 1, series 9 at k.
    ''' The digits that the Klik handlers accept are the steps of these sums.
    ''' </summary>
    Private ReadOnly reeks1 As String() = {"67 + 28", "46 + 37", "34 + 58", "39 + 39", "72 + 19", "56 + 25"}
    ''' <summary>
    ''' Series 1 holds six sums and series 2 eight, so with 20 counter values per sum their end
    ''' values are 121 and 161. Series 3 to 6 follow the same count: 8 × 20 + 1, 10 × 20 + 1, and 10
    ''' × 10 + 1 twice.
    ''' </summary>
    Private ReadOnly reeks2 As String() = {"34 + 28", "37 + 37", "43 + 49", "56 + 36", "65 + 27", "37 + 28", "72 + 19", "76 + 15"}
    Private ReadOnly reeks3 As String() = {"24 + 58", "37 + 36", "28 + 34", "47 + 47", "43 + 29", "56 + 26", "65 + 18", "52 + 39"}
    Private ReadOnly reeks4 As String() = {"45 + 39", "17 + 66", "47 + 37", "33 + 38", "26 + 46", "65 + 27", "27 + 58", "72 + 19", "36 + 25", "29 + 58"}
    Private ReadOnly reeks5 As String() = {"67 + 28", "34 + 28", "25 + 27", "47 + 39", "58 + 35", "35 + 26", "44 + 37", "46 + 38", "59 + 35", "56 + 37"}
    Private ReadOnly reeks6 As String() = {"55 + 29", "57 + 38", "35 + 27", "37 + 49", "38 + 45", "35 + 26", "44 + 37", "46 + 28", "49 + 45", "36 + 27"}
    ''' <summary>
    ''' Each counter value has one sum: counter n reads reeks9(n - 1). Timer100_Tick copies the sums
    ''' in this order into Oef1 to Oef40, so the list on screen matches the order in which they are
    ''' asked.
    ''' </summary>
    Private ReadOnly reeks9 As String() = {"37 + 28", "45 + 28", "54 + 28", "25 + 36", "45 + 38", "23 + 69", "44 + 27", "53 + 18", "55 + 38", "48 + 24",
        "47 + 35", "27 + 54", "54 + 39", "14 + 58", "45 + 39", "45 + 46", "34 + 17", "26 + 68", "26 + 65", "54 + 37",
        "45 + 36", "72 + 19", "58 + 39", "29 + 36", "38 + 35", "67 + 26", "36 + 49", "33 + 18", "38 + 26", "25 + 67",
        "56 + 28", "63 + 28", "47 + 47", "16 + 79", "65 + 28", "48 + 47", "43 + 29", "64 + 27", "56 + 26", "67 + 28"}

    ''' <summary>
    ''' The order of this array defines the series number: index i is the counter of series i + 1.
    ''' Reeks, Velden, Evaluatie and the end table in Timer100_Tick all rely on it. A new array is
    ''' built on each call.
    ''' </summary>
    Private Function Tellers() As Label()
        Return {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8, lbTel9}
    End Function

    ''' <summary>
    ''' The series whose counter runs (1 to 9), or 0 when every counter reads "0".
    ''' </summary>
    Private Function Reeks() As Integer
        ' Scans in array order and returns at the first counter that is not exactly "0", so if two
        ' counters run, the lower series wins.
        For i As Integer = 0 To 8
            If Tellers()(i).Text <> "0" Then Return i + 1
        Next
        Return 0
    End Function

    Private Function Sommen(r As Integer) As String()
        ' Slots 7 and 8 hold Nothing because series 7 and 8 show their sums in the lb labels
        ' instead, and Oefening exits for them before indexing. r must be 1 to 9; r = 0 gives
        ' index -1 and throws.
        Return {reeks1, reeks2, reeks3, reeks4, reeks5, reeks6, Nothing, Nothing, reeks9}(r - 1)
    End Function

    ''' <summary>
    ''' The boxes of one sum in the order of its steps: step i of a sum waits for a digit in box i.
    ''' </summary>
    Private Function Velden(r As Integer) As Label()
        ' The Klik handlers write their digit into the box listed here at the step index, so
        ' reordering a list moves the "?" away from the box the handlers fill. Series 1 and 2
        ' share boxes, as do 3 and 4, and 5 and 6. The shorter lists skip the boxes their sums do
        ' not use.
        Select Case r
            Case 1 : Return {t1, e1, t2, e2, stap1a, stap1b, som1a, som1b, spl1, spl2, som2a, som2b, spl3, som3a, som3b}
            Case 2 : Return {t1, e1, t2, e2, stap1a, stap1b, som2a, som2b, spl1, spl3, som3a, som3b}
            Case 3 : Return {t2a, e2a, t3a, e3a, t1b, e1b, e2b, t3b, e3b, t1c, e1c, e2c, t3c, e3c, t3d, e3d}
            Case 4 : Return {t2a, e2a, t3a, e3a, t1b, e1b, e2b, t3b, e3b, t3d, e3d}
            Case 5 : Return {fase1a, fase2a, fase1b, fase2b, fase1c, fase2c}
            Case 6 : Return {fase1a, fase2a, fase1c, fase2c}
            Case 9 : Return {tien, een}
        End Select
        ' Any other number, including 7 and 8, gets an empty list, so a loop over it does nothing.
        Return {}
    End Function

    Private Function Uitkomsten() As Label()
        ' Index i is the answer label of reeks9(i). Timer1500_Tick writes into it with the counter
        ' minus 2, because by then the counter has moved one past the finished sum.
        Return {Is01, Is2, Is3, Is4, Is5, Is6, Is7, Is8, Is9, Is10, Is11, Is12, Is13, Is14, Is15, Is16, Is17, Is18, Is19, Is20,
                Is21, Is22, Is23, Is24, Is25, Is26, Is27, Is28, Is29, Is30, Is31, Is32, Is33, Is34, Is35, Is36, Is37, Is38, Is39, Is40}
    End Function

    ''' <summary>
    ''' Polls the screen every 100 ms: it places the panels, opens the series whose counter reads
    ''' "1+", counts the goedx and foutx signals, shows the praise that goes with the goed marks,
    ''' and shows the evaluation when a counter reaches the end of its series.
    ''' </summary>
    Private Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(0, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' FindIndex returns -1 when no counter reads "1+", which makes r = 0 and skips the set-up.
        ' A menu item or btSluit writes "1+", and the next tick picks it up.
        Dim r As Integer = Array.FindIndex(Tellers(), Function(t) t.Text = "1+") + 1
        If r > 0 Then 'nieuwe reeks
            ' Changing "1+" to "1" makes the set-up run only once. Counter value 1 is step 0 of
            ' the first sum in every series.
            Tellers()(r - 1).Text = "1"
            ' Scores are reset before the series begins, so counts from an earlier series do not
            ' carry into the next evaluation.
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            ' The praise texts take the name from tbNaam at the moment the series starts; a later
            ' name change shows only at the next start.
            raad1.Text = "Bravo, " & tbNaam.Text & " !"
            raad2.Text = "Prachtig, " & tbNaam.Text & " !"
            raad3.Text = "Proficiat, " & tbNaam.Text & " !"
            raad1d.Text = raad1.Text
            raad2d.Text = raad2.Text
            raad3a.Text = raad3.Text
            evaluatiepanel.Visible = False
            For Each p As PictureBox In {goed3a, goed3b, goed3c, goed3d}
                p.Visible = False
            Next
            btOef.Visible = False
            ' Each panel flag is a comparison on r, so starting a new series hides the panels of
            ' the previous one without a separate reset. Example: r = 3 shows Panel01 and Panel01b
            ' and hides Panel01a, Panel01c, Panel02 and Panel3.
            Panel01.Visible = r <= 6
            Panel01a.Visible = r <= 2
            Panel01b.Visible = r = 3 Or r = 4
            Panel01c.Visible = r = 5 Or r = 6
            Panel02.Visible = r = 7 Or r = 8
            Panel3.Visible = r = 9
            oef.Visible = r <= 4
            titel.Visible = r >= 3 And r <= 6
            raad0.Text = "Los de oefening in het blauwe vak op in stappen."
            raad0b.Text = "Klik op het juiste cijfer voor het vraagteken, " & tbNaam.Text & "."
            ' series 4 has two steps: the second takes off what the first added too much
            plus1b.Text = If(r = 4, "-", "+")
            Panel2a3.Visible = r <> 4
            Panel2a6.Visible = r <> 4
            stap3.Visible = r <> 4
            is1c.Visible = r <> 4
            ' series 6 has two steps as well: no middle box
            raad1b.Visible = r <> 6
            raad2b.Visible = r <> 6
            Panel3a2.Visible = r <> 6

            If r = 7 Or r = 8 Then 'eerste groep van 9 oefeningen
                raad0.Text = "Kijk naar de oefening in het gele vak."
                raad0b.Text = "Klik daarna op het passende blauwe vak, " + tbNaam.Text + "."
                lb1a.Text = "37 + 19"
                For Each lb As Label In {lb2a, lb3a, lb4a, lb5a, lb6a, lb7a, lb8a, lb9a}
                    lb.Text = ""
                Next
                ' Series 7 fills lb1 to lb10 with steps that add tens and then units. For series 8
                ' the array is replaced by steps that add tens and then subtract.
                Dim groep As String() = {"    +10      +3     +6", "    +20      +2     +2", "    +20      +6     +2", "    +30      +2     +5", "    +30      +5     +3",
                                         "    +40      +5     +1", "    +50      +3     +1", "    +50      +6     +2", "    +60      +5     +2", "    +70      +4     +5"}
                If r = 8 Then groep = {"    +20      -1", "    +30      -3", "    +30      -2", "    +40      -3", "    +40      -2",
                                       "    +50      -4", "    +60      -6", "    +60      -2", "    +70      -3", "    +80      -1"}
                Dim lbs As Label() = {lb1, lb2, lb3, lb4, lb5, lb6, lb7, lb8, lb9, lb10}
                For i As Integer = 0 To 9
                    lbs(i).Text = groep(i)
                Next
            ElseIf r = 9 Then
                Dim oefs As Label() = {Oef1, Oef2, Oef3, Oef4, Oef5, Oef6, Oef7, Oef8, Oef9, Oef10, Oef11, Oef12, Oef13, Oef14, Oef15, Oef16, Oef17, Oef18, Oef19, Oef20,
                                       Oef21, Oef22, Oef23, Oef24, Oef25, Oef26, Oef27, Oef28, Oef29, Oef30, Oef31, Oef32, Oef33, Oef34, Oef35, Oef36, Oef37, Oef38, Oef39, Oef40}
                ' The list is filled before Oefening runs. The answer labels are emptied so
                ' results from an earlier run of series 9 do not stay on screen.
                For i As Integer = 0 To 39
                    oefs(i).Text = reeks9(i)
                    Uitkomsten()(i).Text = ""
                Next
                Oefening()
            Else
                Oefening()
            End If
        End If

        ' goedx and foutx act as one-shot signals from the Klik handlers, and hiding them here
        ' makes each press count once. Because of the ElseIf, a foutx raised in the same tick as
        ' goedx waits for the next tick.
        If goedx.Visible = True Then 'score plus goede antwoord
            goedx.Visible = False
            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        ElseIf foutx.Visible = True Then 'score plus foute antwoord
            foutx.Visible = False
            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If

        ' Each praise label is recomputed from its marks on every tick, so it disappears as soon
        ' as the marks are hidden.
        raad1.Visible = goed1a.Visible Or goed1b.Visible Or goed1c.Visible Or goed1.Visible
        raad2.Visible = goed2a.Visible Or goed2b.Visible Or goed2c.Visible Or goed2.Visible
        raad3.Visible = goed3a.Visible Or goed3b.Visible Or goed3c.Visible Or goed3.Visible
        raad1d.Visible = goed1d.Visible
        raad2d.Visible = goed2d.Visible
        raad3a.Visible = goed3d.Visible
        ' A step: Timer1500 takes the mark away and sets the next "?". A sum: btOef gives the next
        ' one. Series 7 and 8: Timer5000 gives the next sum.
        If goed1a.Visible Or goed2a.Visible Or goed1b.Visible Or goed2b.Visible Or goed1c.Visible Or goed2c.Visible Or
           goed1d.Visible Or goed2d.Visible Or fout1a.Visible Or fout1.Visible Then Timer1500.Enabled = True
        ' A goed3 mark shows that a whole sum is done. btOef stays until clicked, and while it is
        ' visible Timer1500_Tick sets no new "?". goed3d is not listed, so series 9 moves on
        ' through Timer1500 instead.
        If goed3a.Visible Or goed3b.Visible Or goed3c.Visible Then btOef.Visible = True
        If goed1.Visible Or goed2.Visible Or goed3.Visible Then Timer5000.Enabled = True

        'einde van een reeks
        Dim einde As String() = {"121", "161", "161", "201", "101", "101", "31", "31", "100"}
        ' Example: series 1 ends when Klik1 moves lbTel1 from 115 to 121 after the last sum. The
        ' counter is set to "0" before Evaluatie, so the next tick neither evaluates again nor
        ' treats the series as running.
        For i As Integer = 0 To 8
            If Tellers()(i).Text = einde(i) Then
                Tellers()(i).Text = "0"
                Evaluatie(i + 1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs once, 1.5 seconds after the mark of a step or a cross: it takes them away, in series 9
    ''' writes the finished sum into the list and gives the next one, and sets the next "?".
    ''' </summary>
    Private Sub Timer1500_Tick(sender As Object, e As EventArgs) Handles Timer1500.Tick
        ' Disabling first makes the timer fire once per mark. Timer100_Tick enables it again while
        ' a step mark or cross is visible.
        Timer1500.Enabled = False
        If goed2d.Visible And lbTel9.Text <> "0" Then
            ' This runs only after the ones digit of a series 9 sum, when the counter already
            ' names the next sum. For "5" the answer goes to index 3, the label of reeks9(3). The
            ' digits are read before Oefening empties tien and een.
            Uitkomsten()(Val(lbTel9.Text) - 2).Text = tien.Text & een.Text
            Oefening()
        End If
        For Each p As PictureBox In {goed1a, goed2a, goed1b, goed2b, goed1c, goed2c, goed1d, goed2d, fout1a, fout1b, fout1c, fout1d, fout1}
            p.Visible = False
        Next
        ' While btOef waits, the counter already points at step 0 of the next sum. Calling
        ' Vraagteken now would put the "?" into the first box of the sum still on screen.
        If btOef.Visible = False Then Vraagteken()
    End Sub

    ''' <summary>
    ''' Writes the sum that the running counter has reached, with empty boxes and a "?" in the first.
    ''' </summary>
    Private Sub Oefening()
        Dim r As Integer = Reeks()
        If r = 0 Or r = 7 Or r = 8 Then Exit Sub
        Dim tel As Integer = Val(Tellers()(r - 1).Text)
        ' Series 1 to 4 spend 20 counter values per sum, series 5 and 6 ten, and series 9 one.
        ' Example: series 1 at 41 gives (41 - 1) \ 20 = 2, so "34 + 58". Series 5 at 23 gives 2,
        ' so "25 + 27". Series 9 at 5 gives reeks9(4), "45 + 38".
        Dim som As String = Sommen(r)(If(r <= 4, (tel - 1) \ 20, If(r <= 6, (tel - 1) \ 10, tel - 1)))
        ' Val stops at the trailing space and skips the leading one, so "34 + 58" gives a = 34 and
        ' b = 58.
        Dim a As Integer = Val(som.Split("+"c)(0))
        Dim b As Integer = Val(som.Split("+"c)(1))
        For Each v As Label In Velden(r)
            v.Text = ""
            v.Visible = True
        Next
        oef.Text = som
        If r <= 2 Then 'getalbeelden
            Panel1b.Visible = True
            For i As Integer = 1 To 10
                ' The ten and unit figures are looked up by name among the direct children of
                ' Panel1a and Panel1b, so each of them must sit directly in its panel. A missing
                ' one returns Nothing and the line throws. For a = 34, tien1a to tien3a and een1a
                ' to een4a are shown.
                Panel1a.Controls("tien" & i & "a").Visible = i <= a \ 10
                Panel1a.Controls("tien" & i & "a").BackColor = Color.Red
                Panel1a.Controls("een" & i & "a").Visible = i <= a Mod 10
                Panel1b.Controls("tien" & i & "b").Visible = i <= b \ 10
                Panel1b.Controls("een" & i & "b").Visible = i <= b Mod 10
            Next
        ElseIf r <= 4 Then 'schema
            ' The integer digits are converted to text on assignment. For "45 + 39", t1a and t1d
            ' show 4, e1a and e1d show 5, t2d shows 3 and e2d shows 9.
            t1a.Text = a \ 10
            e1a.Text = a Mod 10
            t1d.Text = a \ 10
            e1d.Text = a Mod 10
            t2d.Text = b \ 10
            e2d.Text = b Mod 10
        ElseIf r <= 6 Then 'tussenuitkomsten
            raad3b.Text = som
            raad2a.Text = "En ik vul in:"
            raad2b.Text = "En ik vul in:"
            raad2c.Text = "En ik vul in:"
            If r = 5 Then
                ' Series 5 adds the tens of b first. For "25 + 27", raad1a reads "Ik denk: 25 + 20
                ' =  ?".
                raad1a.Text = "Ik denk: " & a & " + " & (b \ 10) * 10 & "  =  ?"
                raad1b.Text = "Ik doe bij tot het tiental."
                raad1c.Text = "Ik doe de rest erbij."
            Else
                ' Series 6 rounds b up to the next ten and takes the difference off. For "57 +
                ' 38", (3 + 1) × 10 = 40, so the text shows 57 + 40, and 40 - 38 = 2 is taken off.
                raad1a.Text = "Ik denk: " & a & " + " & (b \ 10 + 1) * 10 & "  =  ?"
                raad1c.Text = "Ik doe er " & (b \ 10 + 1) * 10 - b & " af."
            End If
        Else 'reeks van 40
            som1c.Text = som & " ="
        End If
        Vraagteken()
    End Sub

    ''' <summary>
    ''' Puts "?" into the box of the step that the counter has reached. Klik0 writes no digit, so a
    ''' box whose step asked for 0 still shows its "?" afterwards and becomes "0" here.
    ''' </summary>
    Private Sub Vraagteken()
        Dim r As Integer = Reeks()
        If r = 0 Or r = 7 Or r = 8 Then Exit Sub
        Dim tel As String = Tellers()(r - 1).Text
        Dim v As Label() = Velden(r)
        Dim stap As Integer
        If r = 9 Then
            stap = If(tel.EndsWith("-"), 1, 0)
        Else
            ' Steps count from 0 within each sum. Example: series 1 at 11 gives (11 - 1) Mod 20 =
            ' 10, and Velden(1)(10) is som2a, the box Klik9 fills at 11. Series 9 uses step 0 for
            ' the tens and step 1 once a "-" marks the tens as done.
            stap = (Val(tel) - 1) Mod If(r <= 4, 20, 10)
        End If
        For i As Integer = 0 To v.Length - 1
            ' Boxes after the step are left as they are; Oefening emptied them when the sum was
            ' written.
            If i < stap And v(i).Text = "?" Then v(i).Text = "0"
            If i = stap Then v(i).Text = "?"
        Next
    End Sub

    ''' <summary>
    ''' Shows the score of the finished series and saves it. Four mistakes or more give "-".
    ''' </summary>
    Private Sub Evaluatie(r As Integer)
        ' Only Fout decides the verdict; Goed is shown but not weighed. For example, three
        ' mistakes still give "+".
        If Fout >= 4 Then
            voldoende.Text = "-"
            If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        Else
            voldoende.Text = "+"
            If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        tempo.Text = "0"
        tijd.Text = "0"
        picBlij.Visible = voldoende.Text = "+"
        picSip.Visible = voldoende.Text = "-"
        lbEv1.Text = "G o e d :  " & Goed & vbCrLf & "F o u t :  " & Fout
        lbEv2.Text = tbNaam.Text & " !"
        lbEv3.Text = If(voldoende.Text = "+", "Flink zo !   Je mag stoppen.", "Nog eens oefenen.")
        ' the mark of the last sum goes, so that btOef does not come back for it
        For Each p As PictureBox In {goed3a, goed3b, goed3c, goed3d}
            p.Visible = False
        Next
        btOef.Visible = False
        evaluatiepanel.Visible = True
        ' The menu array is in series order like Tellers, so its trimmed text names the finished
        ' series in the call. tijd and tempo are passed as the "0" set above.
        Dim menu As ToolStripMenuItem() = {mn1, mn2, mn3, mn4, mn5, mn6, mn7, mn8, mn9}
        resultaat_invoegen(menu(r - 1).Text.Trim(), tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
    End Sub

    ''' <summary>
    ''' Volgende oefening: takes the mark of the finished sum away and writes the next sum.
    ''' </summary>
    Private Sub btOef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOef.Click
        ' btOef only appears for goed3a to goed3c, so goed3d is left alone. Oefening then writes
        ' the sum that the counter, already advanced, points to.
        btOef.Visible = False
        goed3a.Visible = False
        goed3b.Visible = False
        goed3c.Visible = False
        Oefening()
    End Sub

    ''' <summary>
    ''' Handles the answer 1 under the same rules as the other digits: the first counter whose value
    ''' is a step that asks for 1 moves on, and no match shows the crosses.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        ' Same layout as Klik9: the counter value names a step whose answer is 1. Example: series
        ' 1 at 70 is in "39 + 39", step 9, box spl2.
        If lbTel1.Text = "70" Then
            lbTel1.Text = "71"
            spl2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            t2.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "85" Then
            lbTel1.Text = "86"
            stap1a.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            spl3.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "95" Then
            ' The last step of a sum jumps the counter to the first value of the next sum, 20 × 5
            ' + 1 = 101. It shows goed3a, which brings btOef instead of a new "?". Values 96 to
            ' 100 are skipped.
            lbTel1.Text = "101"
            som3b.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "113" Then
            lbTel1.Text = "114"
            spl3.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "115" Then
            ' 115 is the last step of the sixth and last sum. 121 is the end value for series 1,
            ' so Timer100_Tick evaluates on its next tick.
            lbTel1.Text = "121"
            som3b.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" Then
            lbTel2.Text = "50"
            spl1.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            spl3.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "123" Then
            lbTel2.Text = "124"
            t2.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "129" Then
            lbTel2.Text = "130"
            spl1.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "130" Then
            lbTel2.Text = "131"
            spl3.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "132" Then
            lbTel2.Text = "141"
            som3b.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "143" Then
            lbTel2.Text = "144"
            t2.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "152" Then
            lbTel2.Text = "161"
            som3b.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "121" Then
            lbTel3.Text = "122"
            t2a.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "152" Then
            lbTel3.Text = "153"
            e2c.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "154" Then
            lbTel3.Text = "155"
            e3c.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "156" Then
            lbTel3.Text = "161"
            e3d.Text = "1"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            e2b.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "69" Then
            lbTel4.Text = "70"
            e3b.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "71" Then
            ' Series 4 sums use 11 boxes, so the last step is 10. The jump to 81 comes from
            ' counter 71: sum 3, step 10, box e3d.
            lbTel4.Text = "81"
            e3d.Text = "1"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "147" Then
            lbTel4.Text = "148"
            e2b.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "149" Then
            lbTel4.Text = "150"
            e3b.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "151" Then
            lbTel4.Text = "161"
            e3d.Text = "1"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "169" Then
            lbTel4.Text = "170"
            e3b.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "171" Then
            lbTel4.Text = "181"
            e3d.Text = "1"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "56" Then
            ' Series 5 moves ten values per sum: 56 is step 5 of sum 5 (fase2c), and 61 starts sum
            ' 6. In series 6, 54 is step 3, its last box.
            lbTel5.Text = "61"
            fase2c.Text = "1"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "66" Then
            lbTel5.Text = "71"
            fase2c.Text = "1"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "54" Then
            lbTel6.Text = "61"
            fase2c.Text = "1"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "64" Then
            lbTel6.Text = "71"
            fase2c.Text = "1"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "4-" Then
            ' In series 9 the ones digit removes the "-" and moves to the next number. "4-"
            ' (reeks9(3), "25 + 36" = 61) becomes "5", and Timer1500_Tick stores "61" under index
            ' 3.
            lbTel9.Text = "5"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "7-" Then
            lbTel9.Text = "8"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "8-" Then
            lbTel9.Text = "9"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "12-" Then
            lbTel9.Text = "13"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "16-" Then
            lbTel9.Text = "17"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "17-" Then
            lbTel9.Text = "18"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "19-" Then
            lbTel9.Text = "20"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "20-" Then
            lbTel9.Text = "21"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "21-" Then
            lbTel9.Text = "22"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "22-" Then
            lbTel9.Text = "23"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "28-" Then
            lbTel9.Text = "29"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "32-" Then
            lbTel9.Text = "33"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "38-" Then
            lbTel9.Text = "39"
            een.Text = "1"
            goed2d.Visible = True
            goedx.Visible = True
        Else
            ' A 1 at any other counter value shows the crosses and returns before the sound, as in
            ' Klik9.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' Reached only after a matching branch; the visibility of aan decides whether the sound
        ' plays.
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
    End Sub

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The name is accepted only if tbNaam is not empty and is none of the listed words, and
        ' tbFam is not empty.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            ' The comparisons above are exact and case-sensitive, so only the listed spellings are
            ' refused. On success, lbTel1 becomes "1+", so the next Timer100 tick starts series 1.
            btSluit.Visible = False
            naampanel.Visible = False
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' Raad and btOK stay visible until btOK is clicked.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus goes to tbFam only when a first name was given; otherwise it stays where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The address comes from the text of tbCyrono, so the target is changed in that box, not
        ' in this code. webstek does the same.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' Hiding aan turns the sound off, because the Klik handlers and Evaluatie set audio.URL only
    ''' while aan is visible. btAan and btUit swap their own visibility, so only one of them can be
    ''' clicked.
    ''' </summary>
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

    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ' Starts whatever ProcessRapport is set up to run. The result of Start is not checked, and
        ' nothing waits for the process.
        ProcessRapport.Start()
    End Sub

End Class
