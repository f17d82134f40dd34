' Runs a compound-word game whose state lives in label texts rather than fields. Timer100 polls
' these labels on every tick: a counter reading "1+" starts an exercise, and the goedx and foutx
' marks left by the click handlers become scores, hint texts and sounds. Each exercise keeps its
' step as text in its own lbTel counter. The menu handler sets one counter to "1+" and zeroes the
' others, Woorden and Ronde lay out rounds at steps 1, 11 and 21, and the word-part clicks advance
' the counter one step per correct pick. When a counter of exercises 1 to 9 reaches "31",
' Timer2000 shows the evaluation and records the result, while the remaining handlers gate the
' start on two names, show a web panel and toggle the mark sounds.
Partial Public Class walvis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays the panels out, starts the exercise whose counter reads "1+", scores the answer that
    ''' goedx or foutx flags, lays out the next round of words and hands the end to Timer2000.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' The four panels are moved back to fixed spots on every tick, so any other position they
        ' get lasts only until the next tick.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' Focus returns to tbNaam on each tick while it is empty, which is also what happens after
        ' btOK_Click when no first name was typed.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' A menu choice sets its counter to "1+": the scores and the marks are cleared and the
        ' exercise's first round is laid out.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" _
            Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" Or lbTel9.Text = "1+" Or lbTel10.Text = "1+" Then
            Panel1.Visible = False
            Panel2.Visible = False
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            fout1a.Visible = False
            fout1.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' The hint texts are built with the name only when an exercise starts, so a changed
            ' name appears after the next menu choice.
            raad0.Text = tbNaam.Text & ", klik op het woord dat met het woord links een nieuw woord vormt."
            raad1.Text = "Goed zo, " & tbNaam.Text & " !"
            raad2.Text = "Flink, " & tbNaam.Text & " !   Doe zo voort."
            raad3.Text = "Fout, " & tbNaam.Text & ".   Kijk goed naar het woord links."
            ' Labels and the Goed, Fout, Totaal and op fields are cleared together, so the score
            ' functions called on later ticks start counting from zero.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' For exercises 1 to 9 Woorden finds the counter at "1+", turns it into "1" and lays
            ' out round one; for exercise 10 none of its branches match, so Panel1 stays hidden
            ' and the block below takes over.
            Woorden()
        End If
        ' Exercise 10 shows picture 1 and every part; Timer3600 shows the next pictures.
        If lbTel10.Text = "1+" Then
            ' The counter leaves "1+" at once, so the start block above does not run again on the
            ' next tick, and the voor handlers then expect "1".
            lbTel10.Text = "1"
            raad0.Text = tbNaam.Text & ", klik eerst op een donker vakje en daarna op een licht."
            Panel2.Visible = True
            lbInfo.Visible = True
            deel1.Text = ""
            deel2.Text = ""
            For Each c As Control In New Control() {pic2, pic3, pic4, pic5, pic6, pic7, pic8, pic9, pic10, pic11, pic12, pic13, pic14, pic15}
                c.Visible = False
            Next
            For Each c As Control In New Control() {pic1, voor1, voor2, voor3, voor4, voor5, voor6, voor7, voor8, voor9, voor10, voor11, voor12, voor13, voor14, voor15, voor16, _
                                                    na1, na2, na3, na4, na5, na6, na7, na8, na9, na10, na11, na12, na13, na14, na15, na16}
                c.Visible = True
            Next
            audio.URL = "C:\Cyrono-cd\Geluiden\badkuip.mp3"
        End If

        ' The sound is chosen before goedx and foutx are hidden below; placed after that, neither
        ' test could hold. aan is shown by btUit_Click and hidden by btAan_Click, so the sounds
        ' play only in that state.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If

        ' goedx takes priority: if both marks are set before a tick, only the success is scored
        ' now and foutx stays visible, so it is scored on the next tick.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            raad3.Visible = False
            ' The lb11a and lb12a handlers show exactly one of goed1a and goed2a, so the praise
            ' text alternates with the mark those handlers choose; goed2, shown by the na
            ' handlers, also picks the second text.
            If goed2a.Visible = True Or goed2.Visible = True Then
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
            ' At "31" Woorden matches no branch, so no fourth round is laid out and the evaluation
            ' follows instead; step 30 is the tenth word of round three, whose success writes
            ' "31".
            If lbTel1.Text = "31" Or lbTel2.Text = "31" Or lbTel3.Text = "31" Or lbTel4.Text = "31" Or lbTel5.Text = "31" _
                Or lbTel6.Text = "31" Or lbTel7.Text = "31" Or lbTel8.Text = "31" Or lbTel9.Text = "31" Then
                Timer2000.Enabled = True
            End If
        ElseIf foutx.Visible = True Then
            ' A mistake moves no counter, so the same step still waits for a correct pick.
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = True
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' A word of exercise 10 is whole: goed1b and zon stand until Timer3600 shows the next picture.
        If goed2.Visible = True And goed1b.Visible = False Then
            ' The test on goed1b stops this block from re-running on every tick while goed2 stays
            ' shown.
            goed1.Visible = False
            goed1b.Visible = True
            zon.Visible = True
            Timer3600.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The end of an exercise: counter "31" for exercises 1 to 9, "20" for exercise 10. Shows the
    ''' evaluation and writes the result; five or more mistakes are not enough.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Disabled first, so the evaluation and resultaat_invoegen run once per enabling instead
        ' of on every interval.
        Timer2000.Enabled = False
        ' teller(i) belongs to exercise i + 1 and proef(n - 1) to exercise n, so both arrays must
        ' keep menu order.
        Dim teller() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8, lbTel9}
        Dim proef() As String = {"bal + pen = balpen", "nieuw + jaar = nieuwjaar", "berg + top = bergtop", "hoofd + doek = hoofddoek", _
                                 "bal + spel = balspel", "zak + lamp = zaklamp", "bloem + knop = bloemknop", "spreek + angst = spreekangst", _
                                 "spring + plank = springplank", "de naam van een afbeelding vormen"}
        Dim n As Integer = 0
        ' A later finished counter overwrites n, and lbTel10 at "20" overrides them all;
        ' mnOefening_Click leaves only one counter non-zero, so normally just one matches.
        For i As Integer = 0 To 8
            If teller(i).Text = "31" Then n = i + 1
        Next
        If lbTel10.Text = "20" Then n = 10
        ' With no finished counter n stays 0 and proef(n - 1) below would index -1, so this early
        ' exit is needed.
        If n = 0 Then Exit Sub

        ' Five is the limit: Fout = 4 still passes with "+", while Fout = 5 gives "-" and asks to
        ' choose the same number again.
        If Fout >= 5 Then
            voldoende.Text = "-"
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw nummer " & n & "."
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        Else
            voldoende.Text = "+"
            ' Zero and one mistake both show picBlij with their own text; two to four show picFier
            ' with the count, for example "3 fouten ! Toch goed gewerkt,".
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
            ' After exercise 9 the text reads "Kies nu in het menu nummer 10."; only exercise 10
            ' ends the sequence.
            If n = 10 Then
                lbEv3.Text = "Je mag stoppen."
            Else
                lbEv3.Text = "Kies nu in het menu nummer " & (n + 1) & "."
            End If
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' lbEv2 is rebuilt here, since btSluit_Click filled it only with the name as it was then.
        lbEv2.Text = tbNaam.Text & " !"
        evaluatiepanel.Visible = True
        ' For n = 3 the first argument is "3-WALVIS -- berg + top = bergtop", followed by family
        ' name, first name, both counts and the "+" or "-" mark.
        resultaat_invoegen(n & "-WALVIS -- " & proef(n - 1), tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
    End Sub

    ''' <summary>
    ''' Puts the ten first words into lb1 to lb10 and the twelve words to choose from into lb1a to
    ''' lb12a, all shown, with the second halves lb1b to lb10b hidden again.
    ''' </summary>
    Private Sub Ronde(ByVal links As String, ByVal rechts As String)
        ' Splitting is on one space, so the strings need single spaces; fewer than ten or twelve
        ' words raises an index error below, and extra words are ignored.
        Dim w() As String = links.Split(" "c)
        Dim k() As String = rechts.Split(" "c)
        Dim woord() As Label = {lb1, lb2, lb3, lb4, lb5, lb6, lb7, lb8, lb9, lb10}
        Dim deel() As Label = {lb1b, lb2b, lb3b, lb4b, lb5b, lb6b, lb7b, lb8b, lb9b, lb10b}
        Dim keuze() As Label = {lb1a, lb2a, lb3a, lb4a, lb5a, lb6a, lb7a, lb8a, lb9a, lb10a, lb11a, lb12a}
        For i As Integer = 0 To 9
            woord(i).Text = w(i)
            ' Hiding the second halves, lb10b among them, is what stops Timer100 from calling
            ' Woorden again after each later success in the new round.
            deel(i).Visible = False
        Next
        For i As Integer = 0 To 11
            keuze(i).Text = k(i)
            keuze(i).Visible = True
        Next
        ' Panel1 is shown only here, so exercise 10, which never reaches Ronde, keeps it hidden.
        Panel1.Visible = True
    End Sub

    ''' <summary>
    ''' The words of exercises 1 to 9, a round of ten at steps 1, 11 and 21 of the counter. The
    ''' word in lbN belongs to the Nth step of the round, whose right choice the lbNa handlers name.
    ''' </summary>
    Private Sub Woorden()
        ' Only the first matching branch runs. The round-one branch turns "1+" into "1", while the
        ' "11" and "21" branches leave the counter as it is, so the click handlers resume at step
        ' 11 or 21.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            Ronde("bal deeg deur sneeuw zee brood kool oor scheen pot", _
                  "ziek mees lel doos pen been lood rol boot bel boos man")
        ElseIf lbTel1.Text = "11" Then
            Ronde("kook broek huis voet poes speel vul goud zak fiets", _
                  "bel zak muis pen boek vis goed kam dier lief bal doek")
        ElseIf lbTel1.Text = "21" Then
            Ronde("schoen voor dak verjaar koeken kamp soep zeep lucht veer", _
                  "raam kom wolk pan dag zool sop tien deur ziek vuur riet")
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            Ronde("nieuw wip zee post buik kust fiets hooi appel regen", _
                  "duif dief bui jaar mijt neus stoel lijn dijk saus pijn kat")
        ElseIf lbTel2.Text = "11" Then
            Ronde("hagel straat inkt kind ijs kauw pennen kies veel kerst", _
                  "vis gum voud bui boom pijn vuil pet lamp heid doos koud")
        ElseIf lbTel2.Text = "21" Then
            Ronde("over bad speel zeil braad fiets zes bier ijs hoofd", _
                  "boot tien pan roos al pijn kuip boek tuig beer vat pad")
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            Ronde("berg blad negen bloed eet regen kruis lucifer mee ouder", _
                  "tien bes weer top doos kip luis baar rood lat doen paar")
        ElseIf lbTel3.Text = "11" Then
            Ronde("avond ring teddy zicht drie slaap winkel gloed deur sneeuw", _
                  "baar vork toon beer mat nieuw tent bal hoek raam maal zak")
        ElseIf lbTel3.Text = "21" Then
            Ronde("tuin hand echt vreugde melk nacht knaag zij na klets", _
                  "vuur tak boer pad maak doek nat paar sok zoen dier muur")
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            Ronde("hoofd lees speel brood melk rug fiets binnen waar zon", _
                  "koe kam hoek doek dag hof boek zeep zak mes heid rek")
        ElseIf lbTel4.Text = "11" Then
            Ronde("slag school pluim hand geiten voor sneeuw hoofd stok spring", _
                  "poot oud room touw veer tas bord kaas zaak vol wit vee")
        ElseIf lbTel4.Text = "21" Then
            Ronde("zieken plastic snel achter zomer zwem strop honkbal wagen appel", _
                  "weer huis das pet weg boom gras zak bad deur ster ziek")
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            Ronde("bal piano nul boek tuin haar water fiets huis wandel", _
                  "punt schaar schuur jas stok spel werk ui kruk kraan speld vink")
        ElseIf lbTel5.Text = "11" Then
            Ronde("uit rol muis dieren haar school fiets piep ijs roof", _
                  "arts slot gang kaas stil moord mol stoel feest jong vlecht berg")
        ElseIf lbTel5.Text = "21" Then
            Ronde("kaart zomer oog rook kook toe was zonne vis fruit", _
                  "arts graat mand spel schaal pop pluim tak maand scherm komst punt")
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            Ronde("zak over huis leun fiets buiten draad voor bloem voet", _
                  "arts lamp pot hek bad rang lucht stoel bril loos helm gang")
        ElseIf lbTel6.Text = "11" Then
            Ronde("zit aan zee zand vlieg sneeuw draag school zonne regen", _
                  "schelp hoofd vos bloem sleutel worm bank tuig baar komst weer bak")
        ElseIf lbTel6.Text = "21" Then
            Ronde("zwem zand muziek tuin spiegel land bloem feest zeil bijen", _
                  "slang zaal kaart korf weg schip das perk doos rok beeld les")
        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            Ronde("bloem reis rozen school fris weeg bureau hart graf kralen", _
                  "bank schaal slag muis zerk knop snoer kom gids lamp drank struik")
        ElseIf lbTel7.Text = "11" Then
            Ronde("bessen kust vuur fiets boeken inkt gras race kaars speel", _
                  "werk kast vlam struik plaats zaag hoed streek groen pomp vlek fiets")
        ElseIf lbTel7.Text = "21" Then
            Ronde("voetbal slaap bloed maan zand hoofd pik nijp klets stoep", _
                  "licht prijs tang net veld praat krijt bus zwart muts storm druk")
        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "1"
            Ronde("spreek kerst hang draai dag middel kurk grens plaag melk", _
                  "slot geest touw feest fles angst schijf kers droog punt streek droom")
        ElseIf lbTel8.Text = "11" Then
            Ronde("nacht sport donker pot stand appel prijs gras park ijs", _
                  "dicht taart lijst blok wacht paal bank wiel schoen spriet beeld blauw")
        ElseIf lbTel8.Text = "21" Then
            Ronde("tafel school wandel markt wagen bak ansicht kruis zee op", _
                  "smeer ster doos staan kleed spin kraam lepel bord kaart steen schoen")
        ElseIf lbTel9.Text = "1+" Then
            lbTel9.Text = "1"
            Ronde("spring middag zwem water hand tuin sneeuw woon waak tegen", _
                  "schrift vlok wind hond soep plaats tas broek feest plank straal rust")
        ElseIf lbTel9.Text = "11" Then
            Ronde("vilt winter bad fiets snel gras onder sneeuw paarden oor", _
                  "muts schop ring oven stal deken tram stift arm sport veld tocht")
        ElseIf lbTel9.Text = "21" Then
            Ronde("trein werk pret verf straat spreek vis parkeer eind speur", _
                  "lamp hond punt maan schijf kist park markt spoor beurt kwast plaats")
        End If
    End Sub

    ''' <summary>
    ''' Each exercise of the menu sets its own counter to "1+" and the others to "0".
    ''' </summary>
    Private Sub mnOefening_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click, mn7.Click, mn8.Click, mn9.Click, mn10.Click
        ' The two arrays are paired by index, mn1 with lbTel1 up to mn10 with lbTel10.
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, mn7, mn8, mn9, mn10}
        Dim teller() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8, lbTel9, lbTel10}
        For i As Integer = 0 To 9
            ' The sender is matched by reference. Choosing the running exercise again resets its
            ' counter to "1+", restarting it from round one; every other counter becomes "0",
            ' which no click handler accepts as a step.
            If menu(i) Is sender Then
                teller(i).Text = "1+"
            Else
                teller(i).Text = "0"
            End If
        Next
    End Sub

#Region "     Naam"
    ''' <summary>
    ''' Both names are needed: tbFam is what Timer2000 later passes to resultaat_invoegen, and
    ''' lbTel1 = "1+" makes the next Timer100 tick start exercise 1.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And tbFam.Text <> "" Then
            naampanel.Visible = False
            lbEv2.Text = tbNaam.Text & " !"
            lbTel1.Text = "1+"
        Else
            ' With a name missing, btOK and Raad are shown and the name panel stays open.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to tbFam only when a first name exists; otherwise Timer100 puts it back in
        ' tbNaam.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub
#End Region
#Region "     Webstek"
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click, mnWebstek.Click
        ' The address is whatever text tbCyrono holds, and both the webstek control and its menu
        ' item lead here.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        ' Only the panel and this button are hidden; Cyrono itself is left as it is.
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub
#End Region
#Region "     Verbetergeluid"
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' btAan and btUit swap each other while aan and uit mirror them; hiding aan turns the mark
        ' sounds in Timer100 off.
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        ' Showing aan again makes the next goedx or foutx play its mark sound.
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub
#End Region
    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' ProcessRapport is started with the settings it already carries, and the form goes on
        ' without reading any result from it.
        ProcessRapport.Start()
    End Sub

End Class
