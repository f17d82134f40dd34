' Runs the exercise flow of the word game. The menu handlers mark one counter label with "1+". On
' each tick, Timer100 polls the counters lbTel1 to lbTel7 and the one-shot flags goedx and foutx
' that the click handlers set. From these it clears the scores and lays out rounds through Woorden
' and Ronde, or counts an answer. When a counter of exercises 1 to 6 reaches "31", Timer100
' enables Timer2000, which grades with the field Fout and records the result. The counters are
' plain label text shared by every handler, so the exact strings "1+", "1", "11", "21", "31" and
' "20" form the state machine.
Partial Public Class voetbalwedstrijd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays the panels out, starts the exercise whose counter reads "1+", scores the answer that
    ''' goedx or foutx flags, lays out the next round of words and hands the end to Timer2000.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' The panel positions are reapplied on every tick, so a location set elsewhere lasts at
        ' most one interval.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(0, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' While no first name is typed, focus is pulled back to tbNaam on every tick.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' A menu choice (or the name) sets its counter to "1+": the scores and the marks are cleared
        ' and the exercise's first round is laid out.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" _
            Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Then
            Panel1.Visible = False
            Panel2.Visible = False
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed1a.Visible = False
            fout1.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' The prompt texts are rebuilt from tbNaam at each start, so they always carry the
            ' current name.
            raad0.Text = tbNaam.Text & ", maak van twee woorden een nieuw woord."
            raad1.Text = "Goed zo, " & tbNaam.Text & " !"
            raad2.Text = "Flink, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Fout, " & tbNaam.Text & ".   Kijk nog eens goed."
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            ' The fields are zeroed alongside their labels; Timer2000 grades from Fout, so a stale
            ' count would carry into the next evaluation.
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' For exercises 1 to 6, Woorden turns the "1+" counter into "1", which keeps this
            ' block from running again on the next tick. With lbTel7 at "1+", no Woorden branch
            ' matches and the block below takes over.
            Woorden()
        End If
        ' Exercise 7 shows picture 1 and every part; Timer4000 shows the next pictures.
        If lbTel7.Text = "1+" Then
            ' "1" ends the repeat of this block and is the state that voor2 accepts as the first
            ' half.
            lbTel7.Text = "1"
            Panel2.Visible = True
            lbInfo.Visible = True
            deel1.Text = ""
            deel2.Text = ""
            goed1b.Visible = False
            goed2c.Visible = False
            zon1.Visible = False
            For Each c As Control In New Control() {pic2, pic3, pic4, pic5, pic6, pic7, pic8, pic9, pic10, pic11, pic12, pic13, pic14, pic15}
                c.Visible = False
            Next
            For Each c As Control In New Control() {pic1, voor1, voor2, voor3, voor4, voor5, voor6, voor7, voor8, voor9, voor10, voor11, voor12, voor13, voor14, voor15, voor16, _
                                                    na1, na2, na3, na4, na5, na6, na7, na8, na9, na10, na11, na12, na13, na14, na15, na16}
                c.Visible = True
            Next
            audio.URL = "C:\Cyrono-cd\Geluiden\autobus.mp3"
        End If

        ' The sound is chosen before the flags are cleared below; otherwise it would never play.
        ' It plays only while aan is visible, which btUit_Click turns on and btAan_Click turns
        ' off.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If

        ' goedx is consumed here and hidden, so each correct click is counted on exactly one tick.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            raad3.Visible = False
            ' The click handlers show goed2 (or goed2c in exercise 7) for some answers and goed1
            ' for others; that choice decides between the raad2 and raad1 praise.
            If goed2.Visible = True Or goed2c.Visible = True Then
                raad1.Visible = False
                raad2.Visible = True
            Else
                raad1.Visible = True
                raad2.Visible = False
            End If
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
            ' The tenth word of a round fills lb10b: the next round is laid out, or after the
            ' third round Timer2000 gives the evaluation.
            If lb10b.Visible = True Then Woorden()
            If lbTel1.Text = "31" Or lbTel2.Text = "31" Or lbTel3.Text = "31" Or lbTel4.Text = "31" Or lbTel5.Text = "31" _
                Or lbTel6.Text = "31" Then
                ' Timer2000 disables itself on its first tick, so enabling it again here on later
                ' ticks has no lasting effect once the evaluation is written.
                Timer2000.Enabled = True
            End If
        ElseIf foutx.Visible = True Then
            ' foutx is consumed like goedx, and the praise marks are hidden so only raad3 remains.
            foutx.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = True
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' A name of exercise 7 is whole: goed1b and zon1 stand until Timer4000 shows the next picture.
        If goed2c.Visible = True And goed1b.Visible = False Then
            goed1a.Visible = False
            goed1b.Visible = True
            zon1.Visible = True
            Timer4000.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The end of an exercise: counter "31" for exercises 1 to 6, "20" for exercise 7. Shows the
    ''' evaluation and writes the result; five or more mistakes are not enough.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Switching the timer off first makes the evaluation and the recorded result happen once
        ' per enabling.
        Timer2000.Enabled = False
        Dim teller() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6}
        Dim proef() As String = {"appel + boom = appelboom", "regen + boog = regenboog", "aard + beving = aardbeving", _
                                 "bos + paadje = bospaadje", "apen + staartje = apenstaartje", "examen + uitslag = examenuitslag", _
                                 "de naam van een afbeelding vormen"}
        Dim n As Integer = 0
        ' The last counter at "31" sets n. For example, lbTel3 at "31" gives n = 3 and the label
        ' "aard + beving = aardbeving".
        For i As Integer = 0 To 5
            If teller(i).Text = "31" Then n = i + 1
        Next
        ' lbTel7 at "20" overrides any match above and selects exercise 7 and the last entry of
        ' proef.
        If lbTel7.Text = "20" Then n = 7
        ' With no counter at an end value, nothing is shown or recorded.
        If n = 0 Then Exit Sub

        ' Fout = 4 still passes with "+", picFier and "4 fouten"; Fout = 5 gives "-" and asks to
        ' redo the same number.
        If Fout >= 5 Then
            voldoende.Text = "-"
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw nummer " & n & "."
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        Else
            voldoende.Text = "+"
            If Fout = 0 Then
                picBlij.Visible = True
                lbEv1.Text = "Alles juist ! Bravo,"
            ElseIf Fout = 1 Then
                picBlij.Visible = True
                lbEv1.Text = "Maar één fout ! Flink zo,"
            Else
                picFier.Visible = True
                lbEv1.Text = Fout & " fouten ! Toch goed gewerkt,"
            End If
            If n = 7 Then
                lbEv3.Text = "Je mag stoppen."
            Else
                ' n = 6 sends the pupil to number 7; only n = 7 ends without a next choice.
                lbEv3.Text = "Kies nu in het menu nummer " & (n + 1) & "."
            End If
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        lbEv2.Text = tbNaam.Text & " !"
        evaluatiepanel.Visible = True
        ' For example, n = 3 writes "3-VOETBALWEDSTRIJD -- aard + beving = aardbeving", with the
        ' family name, the first name, the two counts and "+" or "-".
        resultaat_invoegen(n & "-VOETBALWEDSTRIJD -- " & proef(n - 1), tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
    End Sub

    ''' <summary>
    ''' Puts the ten first words into lb1 to lb10 and the twelve words to choose from into lb1a to
    ''' lb12a, all shown, with the second halves lb1b to lb10b hidden again.
    ''' </summary>
    Private Sub Ronde(ByVal links As String, ByVal rechts As String)
        ' Words are split on single spaces. Each call must supply at least ten words on the left
        ' and twelve on the right, or the indexing below throws an IndexOutOfRangeException. A
        ' double space would yield an empty word.
        Dim w() As String = links.Split(" "c)
        Dim k() As String = rechts.Split(" "c)
        Dim woord() As Label = {lb1, lb2, lb3, lb4, lb5, lb6, lb7, lb8, lb9, lb10}
        Dim deel() As Label = {lb1b, lb2b, lb3b, lb4b, lb5b, lb6b, lb7b, lb8b, lb9b, lb10b}
        Dim keuze() As Label = {lb1a, lb2a, lb3a, lb4a, lb5a, lb6a, lb7a, lb8a, lb9a, lb10a, lb11a, lb12a}
        For i As Integer = 0 To 9
            woord(i).Text = w(i)
            ' Hiding the second halves clears what the previous round placed in them.
            deel(i).Visible = False
        Next
        For i As Integer = 0 To 11
            keuze(i).Text = k(i)
            ' The click handlers hide each choice once it is used, so every round shows all twelve
            ' again.
            keuze(i).Visible = True
        Next
        Panel1.Visible = True
    End Sub

    ''' <summary>
    ''' The words of exercises 1 to 6, a round of ten at steps 1, 11 and 21 of the counter. The
    ''' word in lbN belongs to the Nth step of the round, whose right choice the lbNa handlers name.
    ''' </summary>
    Private Sub Woorden()
        ' Only the "1+" branches rewrite their counter. The "11" and "21" values are left by the
        ' click handlers, and the first matching counter in this chain wins.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            Ronde("appel snel basis bliksem bloemen kleer zonne onder ijs kampeer", _
                  "schicht kast arm tent boom pen muts weg bloem thee school vaas")
        ElseIf lbTel1.Text = "11" Then
            Ronde("contact donder boeken sneeuw kook veld zwanen school brieven linker", _
                  "man bloem bus rok hals lens hand lamp kast slag bank boek")
        ElseIf lbTel1.Text = "21" Then
            Ronde("hoek ren water mee was boter nacht prenten brand plat", _
                  "mand hemd tas boek spuit fiets voet punt kom doen bloem kraan")
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            Ronde("regen voetbal schapen ophaal scheen spiegel spinnen hobbel zee bloemen", _
                  "beeld paard pijl baars veld geur boog zak been vacht web brug")
        ElseIf lbTel2.Text = "11" Then
            Ronde("verkeers tennis kust levens wijn toneel vogel zand water weer", _
                  "glas nest bak stuk club dicht haan bord lang vork wacht doos")
        ElseIf lbTel2.Text = "21" Then
            Ronde("tulpen moes poppen appel school schouder winter hagel muizen gras", _
                  "taart kam ham tuin gat bol rol veld bui jas bus huis")
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            Ronde("aard grens teken brood regen drink feest fiets zelf zweef", _
                  "lepel trommel buitjes ketting papier vliegtuig kritiek vreugde beving beker beleg rivier")
        ElseIf lbTel3.Text = "11" Then
            Ronde("school pop gas gras haar hard hoest pannen klas kleur", _
                  "sprietje loper kussen deksel lokaal fornuis potlood concert emmer borstel drankje gebouw")
        ElseIf lbTel3.Text = "21" Then
            Ronde("katten lucht buik vlinder pijp pak prent schoen post slaap", _
                  "vleugel papier veter kamer bode ogen sleutel wortel spreker tabak ballon briefkaart")
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            Ronde("bos stoof les straat oven telefoon kinder park eenden bad", _
                  "lantaarn wagen gordijn kamer spiegel vijver paadje gesprek appels bankje schotel rooster")
        ElseIf lbTel4.Text = "11" Then
            Ronde("zee zeep kerk zand uur wind wiel graan tanden tand", _
                  "toren borstel molen pasta water gewas kussen bellen hamer loper renner wijzer")
        ElseIf lbTel4.Text = "21" Then
            Ronde("feest apen troost kraan boter nacht dak school markt klok", _
                  "water lichtje kramer rapport laars ballon toren beker streken bakje prijsje venster")
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            Ronde("apen brug buiten was dieren fietsen klaver koffie hoofd voetbal", _
                  "middel wedstrijd stalling persoon molen zolder staartje gordijn lander blaadje weger kliniek")
        ElseIf lbTel5.Text = "11" Then
            Ronde("straat onrust klap lucht scharen wereld zee sterren kaartjes minuut", _
                  "stroming wonder schaar hemel knipper jongen wijzer slijper kussen stoker vaarder stoeltje")
        ElseIf lbTel5.Text = "21" Then
            Ronde("verre bouw keuken schoen piano vracht raad fluit suiker vis", _
                  "borstel gever wafel kijker lamp ketel bedrijf stokje wagen deken speler tafel")
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            Ronde("koren school land hockey teken bloed feest zee hoogte wind", _
                  "boek tent vrees raam club vork tas vlaag veld man kaart cel")
        ElseIf lbTel6.Text = "11" Then
            Ronde("foto terug bos pen kunst film huis sport kleur verjaardags", _
                  "telefoon betaling museum potloden kussen kalender houder spiegel apparaat vereniging voorstelling wandeling")
        ElseIf lbTel6.Text = "21" Then
            Ronde("examen park muziek verkeers kaart toneel was brandweer bus radio", _
                  "agent opvoering chauffeur kazerne machine ladder toestel instrument gordijn uitslag spelletje bewaarder")
        End If
    End Sub

    ''' <summary>
    ''' Each exercise of the menu sets its own counter to "1+" and the others to "0".
    ''' </summary>
    Private Sub mnOefening_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click, mn7.Click
        ' The clicked item is found by reference among the seven menu items.
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, mn7}
        Dim teller() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7}
        For i As Integer = 0 To 6
            If menu(i) Is sender Then
                teller(i).Text = "1+"
            Else
                ' Resetting the other counters to "0" leaves one live exercise, so Woorden and the
                ' click handlers respond to a single counter. The next Timer100 tick picks up the
                ' "1+".
                teller(i).Text = "0"
            End If
        Next
    End Sub

    ''' <summary>
    ''' This switches to the "aan" state, in which Timer100 plays the answer sounds.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' End stops the program at once, without raising the forms' closing events.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

End Class
