Partial Public Class min_tot_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The exercises of series 1 to 5, as the number keys answer them: aftrektal, aftrekker and,
    ''' for series 1 and 2, the pictures counted.
    ''' </summary>
    Private ReadOnly Oefeningen()() As String = {
        New String() {"6 2 leren", "7 3 lief", "10 3 kleuter", "4 0 blij", "8 4 wekker"},
        New String() {"8 3 ernst", "8 5 ernst", "10 8 zon", "10 2 zon", "5 5 dans", "5 0 dans", "9 3 angst", "9 6 angst"},
        New String() {"8 5", "5 4", "10 6", "7 5", "6 6"},
        New String() {"9 7", "5 3", "10 6", "8 7"},
        New String() {"7 2", "5 3", "8 2", "10 7", "6 2", "10 5"}}

    ''' <summary>
    ''' The series in play: the one of lbTel2 to lbTel6 past "0", or else series 1.
    ''' </summary>
    Private Function Reeks() As Integer
        Dim tellers() As Label = {lbTel2, lbTel3, lbTel4, lbTel5, lbTel6}
        For i As Integer = 0 To 4
            If Val(tellers(i).Text) > 0 Then Return i + 2
        Next
        Return 1
    End Function

    Private Function Teller() As Label
        Return {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6}(Reeks() - 1)
    End Function

    ''' <summary>
    ''' The exercise the counter stands in: exercises take ten steps, in series 3 and 4 twenty.
    ''' </summary>
    Private Function Oefening() As String()
        Dim stap As Integer = If(Reeks() = 3 Or Reeks() = 4, 20, 10)
        Return Split(Oefeningen(Reeks() - 1)((Val(Teller().Text) - 1) \ stap))
    End Function

    ''' <summary>
    ''' The 0 key, for the steps whose answer is 0: 4 - 0 in series 1, 5 - 5 and 5 - 0 in series 2,
    ''' 6 - 6 in series 3 and the four sums of series 6 that give 0. As the other keys do, at "38"
    ''' it points to the order of the terms instead (4 + 0, not 0 + 4).
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik0.Click
        If lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            aftrekker1.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            verschil2.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            term1.Text = "?"
            goed1.Visible = False
            goed2.Visible = False
            raad5.Visible = True
        ElseIf lbTel1.Text = "39" Then
            lbTel1.Text = "40"
            term2.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "50"
            verschil.Text = "0"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            get2.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55"
            get4.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            lbVerschil1.Text = "0"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            lbAftrekker2.Text = "0"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "87" Then
            lbTel3.Text = "88"
            lbSpl2.Text = "0"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "89" Then
            lbTel3.Text = "90"
            lbSpl3.Text = "0"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Or lbTel6.Text = "10" Or lbTel6.Text = "35" Or lbTel6.Text = "38" Then
            Panel06.Controls("E" & lbTel6.Text).Text = "0"
            lbTel6.Text = CStr(Val(lbTel6.Text) + 1)
            somy.Text = "0"
            goed0.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
    End Sub

    ''' <summary>
    ''' "hier" in "klik hier om te zien hoe het moet" (btHier) and in "als je het nog eens wil zien"
    ''' (btHier2): the first exercise starts afresh and Timer1500 plays it as the example.
    ''' </summary>
    Private Sub btHier_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btHier.Click, btHier2.Click
        Begin()
        raad0.Text = "Kijk goed hoe het moet."
        lbTel.Text = "1"
    End Sub

    ''' <summary>
    ''' "hier" in "als je al weet hoe het moet": the pupil starts the first exercise.
    ''' </summary>
    Private Sub btHier1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btHier1.Click
        Begin()
    End Sub

    ''' <summary>
    ''' The first exercise of the series, with nothing scored yet and the offer of the example gone.
    ''' </summary>
    Private Sub Begin()
        Teller().Text = "1"
        Opzet()
        lbGoed.Text = "0"
        lbFout.Text = "0"
        lbTot.Text = "0"
        lbOp.Text = "0"
        Goed = 0
        Fout = 0
        Totaal = 0
        op = 0
        For Each c As Control In {btHier, btHier1, btHier2, raad3, raad4}
            c.Visible = False
        Next
        raad0.Text = "Vul op de plaats van het vraag-te-ken het juis-te ge-tal in."
    End Sub

    ''' <summary>
    ''' VOLGENDE OEFENING: the counter goes on to the first step of the next exercise.
    ''' </summary>
    Private Sub btOef_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btOef.Click
        Dim stap As Integer = If(Reeks() = 3 Or Reeks() = 4, 20, 10)
        Teller().Text = CStr(((Val(Teller().Text) - 1) \ stap + 1) * stap + 1)
        Opzet()
        raad0.Text = "Vul op de plaats van het vraag-te-ken het juis-te ge-tal in."
    End Sub

    ''' <summary>
    ''' Lays out the exercise the counter stands at: the panel of the series, the pictures and the
    ''' given numbers, with empty answer fields, and asks the first of them.
    ''' </summary>
    Private Sub Opzet()
        Dim r As Integer = Reeks()
        btOef.Visible = False
        raad1.Text = "Juist, " & tbNaam.Text & " !"
        raad1x.Text = "Goed, " & tbNaam.Text & " !"
        raad2.Text = "Fout, " & tbNaam.Text & " !  Probeer opnieuw."
        raad5.Text = "Dat kan ook, maar be-gin met het an-de-re ge-tal."
        Panel0.Visible = True
        Panel01.Visible = r = 1
        Panel02.Visible = r = 2
        Panel03.Visible = r = 3 Or r = 4
        Panel05.Visible = r = 5
        Panel06.Visible = r = 6
        For Each lb As Label In {som1, aftrektal1, aftrekker1, verschil1, aftrektal2, aftrekker2, verschil2, term1, term2, get1, get2, get3, get4, verschil,
                                 lbAftrektal1, lbAftrekker1, lbVerschil1, lbAftrektal2, lbAftrekker2, lbVerschil2, lbSpl2, lbSom2, lbSpl3, lbSpl4,
                                 aftrektal1b, aftrekker1b, verschil1b, term1b, term2b, som1b, spl1, spl3, spl4, soom1, term3, term4, soom2}
            lb.Text = ""
        Next
        If r = 6 Then
            For i As Integer = 1 To 40
                Panel06.Controls("E" & i).Text = ""
            Next
            Vraag()
            Exit Sub
        End If

        Dim getallen() As String = Oefening()
        Dim a As Integer = Val(getallen(0))
        Dim b As Integer = Val(getallen(1))
        If r = 1 Then
            ' The frames and number rows stay; of the pictures only the a counted ones show.
            For Each c As Control In Panel01.Controls
                c.Visible = Not TypeOf c Is PictureBox
                For Each d As Control In c.Controls
                    d.Visible = True
                Next
            Next
            For i As Integer = 1 To a
                Panel01.Controls(getallen(2) & i).Visible = True
            Next
        ElseIf r = 2 Then
            ' A row of a pictures, and one beside each of the three sentences.
            For Each p As Control In {Panel02, Panel02b, Panel2a, Panel2b}
                For Each c As Control In p.Controls
                    If TypeOf c Is PictureBox Then c.Visible = False
                Next
            Next
            For i As Integer = 1 To a + 3
                Panel02.Controls.Find(getallen(2) & i, True)(0).Visible = True
            Next
        ElseIf r = 5 Then
            ' The split card of a into a - b and b, and the sums it gives.
            oef.Text = a & " - " & b
            kop.Text = a
            spl2.Text = a - b
            lTerm1.Text = a
            lTerm2.Text = a - b
            For Each c As Control In {lTerm1, lMin1, lTerm2, term3, lMin2, term4}
                c.Visible = True
            Next
            For Each c As Control In {spl3_2, spl5_5, spl2_6, spl2_5, spl7_3, spl2_4}
                c.Visible = c.Name = "spl" & b & "_" & a - b
            Next
        Else
            ' Number images: a red blocks take off b yellow ones.
            For Each c As Control In {lbAftrektal1, lbMin2, lbAftrekker1, lbIs1, lbVerschil1, lbAftrektal2, lbAftrekker2, lbIs2, lbVerschil2, beeld1, beeld2, lbMin1}
                c.Visible = True
            Next
            ook.Visible = r = 3
            lbMin3.Visible = r = 3
            want1.Visible = r = 4
            lbPlus3.Visible = r = 4
            Panel3b.Visible = r = 3
            Panel3c.Visible = r = 4
            For Each c As Control In Panel3b.Controls
                c.Visible = True
            Next
            For Each c As Control In Panel3c.Controls
                c.Visible = c IsNot Label8
            Next
            For i As Integer = 1 To 10
                panel6.Controls("Rood" & i).Visible = i <= a
                Panel18.Controls("Geel" & i).Visible = i <= b
            Next
            lbSom1.Text = a
            lbSpl1.Text = b
        End If
        Vraag()
    End Sub

    ''' <summary>
    ''' Puts "?" in the field that the counter asks next and shows what that step needs. The
    ''' numbers an exercise does not ask (som1 at "41", aftrektal2 at "25" and "35") are the
    ''' aftrektal.
    ''' </summary>
    Private Sub Vraag()
        Dim r As Integer = Reeks()
        Dim s As Integer = Val(Teller().Text)
        Dim stap As Integer = s Mod 10
        Dim velden() As Label = {}
        Select Case r
            Case 1
                velden = {Nothing, som1, aftrektal1, aftrekker1, verschil1, aftrektal2, aftrekker2, verschil2, term1, term2}
                If s = 41 Then stap = 2
                If stap >= 3 And som1.Text = "" Then som1.Text = aftrektal1.Text
                If stap >= 6 And aftrektal2.Text = "" Then aftrektal2.Text = aftrektal1.Text
            Case 2
                ' With "minder" the last pictures go: an empty place (af) stands for each.
                velden = {Nothing, get1, get2, get3, get4, verschil}
                Dim getallen() As String = Oefening()
                Panel2a.Visible = stap <> 1
                Panel2b.Visible = stap <> 1 And stap <> 2
                For i As Integer = 1 To 10
                    Dim weg As Boolean = stap <> 1 And i > Val(getallen(0)) - Val(getallen(1)) And i <= Val(getallen(0))
                    Panel02.Controls("af" & i).Visible = weg
                    If i <= Val(getallen(0)) Then Panel02.Controls(getallen(2) & i).Visible = Not weg
                Next
            Case 3
                velden = {Nothing, lbAftrektal1, lbAftrekker1, lbVerschil1, lbAftrektal2, lbAftrekker2, lbVerschil2, lbSpl2, lbSom2, lbSpl3, lbSpl4}
                stap = (s - 1) Mod 20 + 1
            Case 4
                velden = {Nothing, lbAftrektal1, lbAftrekker1, lbVerschil1, lbAftrektal2, lbAftrekker2, lbVerschil2, aftrektal1b, aftrekker1b, verschil1b, term1b, term2b, som1b}
                stap = (s - 1) Mod 20 + 1
            Case 5
                ' 10 - 5 asks no second split.
                velden = {Nothing, spl1, spl3, spl4, soom1, term3, term4, soom2}
                If s >= 52 Then stap = s - 48
            Case 6
                If s <= 40 Then
                    somx.Text = Trim(Replace(Panel06.Controls("Oef" & s).Text, "=", ""))
                    somy.Text = "?"
                End If
        End Select
        If stap < velden.Length AndAlso velden(stap) IsNot Nothing AndAlso velden(stap).Text = "" Then velden(stap).Text = "?"
    End Sub

    ''' <summary>
    ''' Every tenth of a second: places the panels, opens a series whose counter reads "1+" with the
    ''' offer of the example, scores the goedx and foutx signals of the keys and shows the praise
    ''' of a right answer until Timer1600 takes the next step.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        If tbNaam.Text = "" Then tbNaam.Focus()

        For Each t As Label In {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6}
            If t.Text = "1+" Then
                t.Text = "1"
                evaluatiepanel.Visible = False
                Opzet()
                For Each c As Control In {goed0, goed1, goed2, fout1, KlikX, raad1, raad1x, raad2, raad3, raad5, btHier2}
                    c.Visible = False
                Next
                For Each c As Control In {raad0, btHier, raad4, btHier1}
                    c.Visible = True
                Next
                raad0.Text = "klik          om te zien hoe het moet."
            End If
        Next

        ' The example (lbTel past "0") scores nothing.
        If goedx.Visible Then
            goedx.Visible = False
            If lbTel.Text = "0" Then
                raad3.Visible = False
                btHier2.Visible = False
                lbGoed.Text = CStr(GoedScore())
                lbTot.Text = CStr(TotaalScore())
                lbOp.Text = CStr(OpScore())
            End If
        ElseIf foutx.Visible Then
            foutx.Visible = False
            raad3.Visible = False
            btHier2.Visible = False
            raad2.Visible = True
            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If

        If goed0.Visible Or goed1.Visible Or goed2.Visible Then
            KlikX.Visible = True
            fout1.Visible = False
            raad2.Visible = False
            raad5.Visible = False
            raad1.Visible = goed0.Visible Or goed1.Visible
            raad1x.Visible = goed2.Visible
            Timer1600.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Once after a right answer: hides the praise and asks the next field; at the end of an
    ''' exercise it offers the next one (not in the example), at the end of the series (50, 80, 91,
    ''' 80, 60, 41) it shows the evaluation and stores the result. Four mistakes or more fail.
    ''' </summary>
    Private Sub Timer1600_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1600.Tick
        Timer1600.Enabled = False
        goed0.Visible = False
        goed1.Visible = False
        goed2.Visible = False
        KlikX.Visible = False
        raad1.Visible = False
        raad1x.Visible = False
        Vraag()

        Dim r As Integer = Reeks()
        Dim s As Integer = Val(Teller().Text)
        If s = {50, 80, 91, 80, 60, 41}(r - 1) Then
            btOef.Visible = False
            Panel0.Visible = False
            evaluatiepanel.Visible = True
            picBlij.Visible = Fout < 2
            picFier.Visible = Fout = 2 Or Fout = 3
            picSip.Visible = Fout > 3
            lbEv1.Text = {"al-les  juist ! bra-vo,", "maar één fout ! flink zo,", "twee fou-ten ! toch goed ge-werkt,", "drie   fou-ten ! toch goed ge-werkt,", "te veel fou-ten ! zeer goed na-den-ken,"}(Math.Min(Fout, 4))
            If Fout > 3 Then
                lbEv3.Text = "kies nu in het me-nu op-nieuw num-mer " & r & "."
                voldoende.Text = "-"
                audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
            Else
                lbEv3.Text = If(r = 6, "je mag stop-pen.", "kies nu in het me-nu  num-mer " & r + 1 & ".")
                voldoende.Text = "+"
                audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
            End If
            tempo.Text = "0"
            tijd.Text = "0"
            resultaat_invoegen({"1-MIN TOT 10 -- met verzamelingen", "2-MIN TOT 10 -- met een rij plaatjes",
                                "3-MIN TOT 10 -- met getalbeelden; aftrekker en verschil van plaats wisselen",
                                "4-MIN TOT 10 -- met getalbeelden; optelling als proef", "5-MIN TOT 10 -- met splitsingen",
                                "6-MIN TOT 10 -- met reeksen"}(r - 1), tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf r < 6 And If(r = 3, s Mod 20 = 11, If(r = 4, s Mod 20 = 0, s Mod 10 = 0)) And lbTel.Text = "0" Then
            btOef.Visible = True
            raad0.Text = tbNaam.Text & ",  klik op vol-gen-de oe-fe-ning."
        End If
    End Sub

    ''' <summary>
    ''' The example: while lbTel counts its steps, each tick clicks the right key of the next step
    ''' of the first exercise, once the praise of the last one is gone. Then the exercise starts
    ''' afresh for the pupil, who may still see the example again (btHier2).
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        If lbTel.Text = "0" Or goed0.Visible Or goed1.Visible Or goed2.Visible Then Exit Sub
        Dim toetsen() As String = Split({"6 2 4 6 4 2 4 2", "8 3 8 3 5", "8 5 3 8 3 5 3 8 3 5", "9 7 2 2 7 9 9 2 7 7 2 9", "2 5 2 2 7 2 5", "3"}(Reeks() - 1))
        Dim k As Integer = Val(lbTel.Text)
        If k <= toetsen.Length Then
            InvokeOnClick(Klik.Controls("Klik" & toetsen(k - 1)), EventArgs.Empty)
            lbTel.Text = CStr(k + 1)
        Else
            Begin()
            lbTel.Text = "0"
            raad3.Visible = True
            btHier2.Visible = True
        End If
    End Sub

End Class
