' Drives the form's progress through five exercise sections from one timer tick. It clears the
' last answer feedback and shows the next product exercise as the section-5 counter lbTel5 passes
' set values. Once a section counter reaches its end value, it opens the evaluation panel, grades
' the work by comparing op with Totaal and judges tempo from lbTijd1 for section 5. It then passes
' the outcome to resultaat_invoegen and shows the matching reward picture and message. All state
' lives in form controls and the fields Totaal, op, Goed, Fout and Chrono, so the counter labels
' must hold the exact strings compared here.
Partial Public Class maal_tot_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every section is routed by the counter labels lbTel1 to lbTel5, compared as exact strings,
    ''' so a counter text such as "061" or " 61" matches none of the branches.
    ''' </summary>
    Private Sub Timer1000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1000.Tick

        ' Disabling first makes each tick a one-shot: Timer1000 raises no further Tick until it is
        ' enabled again.
        Timer1000.Enabled = False

        ' In VB, Not binds looser than =, so this reads Not (lbTel5.Text = "0"): the goed1
        ' feedback is cleared only once the section-5 counter has moved off "0".
        If goed1.Visible = True And Not lbTel5.Text = "0" Then  ' enkel bij PLUS of MINuS teken in gewone werkblad zodat kind andere kant maar eens uitprobeert
            goed1.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            fout1.Visible = False
            KlikX.Visible = False

        ElseIf goed3.Visible = True And CDbl(lbTel5.Text) > 200 Then  ' enkel bij VERGELIJKING groter dan
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' The prompt is rebuilt with tbNaam's current text, so the child is addressed by the
            ' name typed in.
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            verschil1c.Text = "?"
            verschil2c.Text = ""

        ElseIf goed3.Visible = True And CDbl(lbTel5.Text) < 200 Then  ' enkel bij VERGELIJKING kleiner dan
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            verschil1c.Text = ""
            verschil2c.Text = "?"

        End If

        ' Counters 11, 31, … 391 (step 20) clear oef0, and counters 21, 41, … 401 clear oefx, so
        ' the two exercise labels take turns. For example, at 11 oef0 empties and oefx gets "2 x
        ' 4"; at 21 oefx empties and oef0 gets "1 x 6".
        If lbTel5.Text = "11" Or lbTel5.Text = "31" Or lbTel5.Text = "51" Or lbTel5.Text = "71" Or lbTel5.Text = "91" Or lbTel5.Text = "111" Or lbTel5.Text = "131" Or lbTel5.Text = "151" Or lbTel5.Text = "171" Or lbTel5.Text = "191" Or lbTel5.Text = "211" Or lbTel5.Text = "231" Or lbTel5.Text = "251" Or lbTel5.Text = "271" Or lbTel5.Text = "291" Or lbTel5.Text = "311" Or lbTel5.Text = "331" Or lbTel5.Text = "351" Or lbTel5.Text = "371" Or lbTel5.Text = "391" Then
            oef0.Text = ""
        ElseIf lbTel5.Text = "21" Or lbTel5.Text = "41" Or lbTel5.Text = "61" Or lbTel5.Text = "81" Or lbTel5.Text = "101" Or lbTel5.Text = "121" Or lbTel5.Text = "141" Or lbTel5.Text = "161" Or lbTel5.Text = "181" Or lbTel5.Text = "201" Or lbTel5.Text = "221" Or lbTel5.Text = "241" Or lbTel5.Text = "261" Or lbTel5.Text = "281" Or lbTel5.Text = "301" Or lbTel5.Text = "321" Or lbTel5.Text = "341" Or lbTel5.Text = "361" Or lbTel5.Text = "381" Or lbTel5.Text = "401" Then
            oefx.Text = ""
        End If

        ' One new exercise appears every ten counter steps, and 391 gives the last one, "2 x 5".
        ' The value 401 has no text of its own here, so at 401 oefx is only cleared.
        If lbTel5.Text = "11" Then
            oefx.Text = "2 x 4"
        ElseIf lbTel5.Text = "21" Then
            oef0.Text = "1 x 6"
        ElseIf lbTel5.Text = "31" Then
            oefx.Text = "8 x 1"
        ElseIf lbTel5.Text = "41" Then
            oef0.Text = "2 x 2"
        ElseIf lbTel5.Text = "51" Then
            oefx.Text = "1 x 1"
        ElseIf lbTel5.Text = "61" Then
            oef0.Text = "4 x 2"
        ElseIf lbTel5.Text = "71" Then
            oefx.Text = "1 x 5"
        ElseIf lbTel5.Text = "81" Then
            oef0.Text = "7 x 0"
        ElseIf lbTel5.Text = "91" Then
            oefx.Text = "3 x 2"
        ElseIf lbTel5.Text = "101" Then
            oef0.Text = "1 x 3"
        ElseIf lbTel5.Text = "111" Then
            oefx.Text = "1 x 7"
        ElseIf lbTel5.Text = "121" Then
            oef0.Text = "9 x 1"
        ElseIf lbTel5.Text = "131" Then
            oefx.Text = "2 x 3"
        ElseIf lbTel5.Text = "141" Then
            oef0.Text = "0 x 9"
        ElseIf lbTel5.Text = "151" Then
            oefx.Text = "1 x 4"
        ElseIf lbTel5.Text = "161" Then
            oef0.Text = "1 x 8"
        ElseIf lbTel5.Text = "171" Then
            oefx.Text = "4 x 1"
        ElseIf lbTel5.Text = "181" Then
            oef0.Text = "3 x 3"
        ElseIf lbTel5.Text = "191" Then
            oefx.Text = "3 x 1"
        ElseIf lbTel5.Text = "201" Then
            oef0.Text = "5 x 2"
        ElseIf lbTel5.Text = "211" Then
            oefx.Text = "4 x 3"
        ElseIf lbTel5.Text = "221" Then
            oef0.Text = "3 x 5"
        ElseIf lbTel5.Text = "231" Then
            oefx.Text = "2 x 6"
        ElseIf lbTel5.Text = "241" Then
            oef0.Text = "2 x 9"
        ElseIf lbTel5.Text = "251" Then
            oefx.Text = "9 x 2"
        ElseIf lbTel5.Text = "261" Then
            oef0.Text = "3 x 6"
        ElseIf lbTel5.Text = "271" Then
            oefx.Text = "6 x 3"
        ElseIf lbTel5.Text = "281" Then
            oef0.Text = "2 x 10"
        ElseIf lbTel5.Text = "291" Then
            oefx.Text = "7 x 2"
        ElseIf lbTel5.Text = "301" Then
            oef0.Text = "8 x 2"
        ElseIf lbTel5.Text = "311" Then
            oefx.Text = "5 x 3"
        ElseIf lbTel5.Text = "321" Then
            oef0.Text = "3 x 4"
        ElseIf lbTel5.Text = "331" Then
            oefx.Text = "4 x 5"
        ElseIf lbTel5.Text = "341" Then
            oef0.Text = "2 x 7"
        ElseIf lbTel5.Text = "351" Then
            oefx.Text = "10 x 2"
        ElseIf lbTel5.Text = "361" Then
            oef0.Text = "4 x 4"
        ElseIf lbTel5.Text = "371" Then
            oefx.Text = "6 x 2"
        ElseIf lbTel5.Text = "381" Then
            oef0.Text = "5 x 4"

        ElseIf lbTel5.Text = "391" Then
            oefx.Text = "2 x 5"

        End If

        '****************************************************************************************
        '****************************************************************************************
        '------------------ PANEEL van bij evaluaties

        'BEVESTIGING  tijdens-evaluatie
        If lbTel1.Text = "61" Or lbTel2.Text = "81" Or lbTel3.Text = "51" Or lbTel4.Text = "401" Then
            ' Sections 1 to 4 end at counters 61, 81, 51 and 401 and show only the main panel;
            ' section 5 ends at 402 and also shows evaluatiepanel1a. Because this is an If/ElseIf,
            ' an ended section 1 to 4 takes precedence over lbTel5 = 402.
            evaluatiepanel.Visible = True
            evaluatiepanel1a.Visible = False

        ElseIf lbTel5.Text = "402" Then
            evaluatiepanel.Visible = True
            evaluatiepanel1a.Visible = True

        End If

        '------------------ Voldoende of niet op basis van het volledig gemaakte werk
        'VOLDOENDE

        If lbTel1.Text = "61" And Totaal = 30 And op >= 35 Or lbTel2.Text = "81" And Totaal = 55 And op >= 60 Or lbTel3.Text = "51" And Totaal = 30 And op >= 35 Or lbTel4.Text = "401" And Totaal = 60 And op >= 65 Or lbTel5.Text = "402" And Totaal = 40 And op >= 44 Then
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "61" Or lbTel2.Text = "81" Or lbTel3.Text = "51" Or lbTel4.Text = "401" Or lbTel5.Text = "402" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        '------------------ Tempo :  op basis van tijd-per-deel en/of tijdsduur van geheel
        'TEMPO
        ' subdeelgewijze evaluatie : tijdverplichting voor subdeel
        ' gehelgewijze  evaluatie : tijdverplichting voor het geheel
        If lbTel5.Text = "402" And Val(lbTijd1.Text) > 300 Then ' 5 voor TIJD
            ' Only section 5 gets a tempo verdict. Val reads the leading number of lbTijd1, so
            ' "320" gives 320 > 300 and "-", while an empty label gives 0 and "+". The other
            ' sections keep tempo at "0" from above.
            tempo.Text = "-"
            ' The time check above reads lbTijd1 before this line replaces it with the
            ' Chrono value, and that replaced value is what section 5 stores as its time.
            lbTijd1.Text = Chrono
        ElseIf lbTel5.Text = "402" And Val(lbTijd1.Text) <= 300 Then ' 5 voor TIJD
            tempo.Text = "+"
            lbTijd1.Text = Chrono
        End If


        ' 1.--- preverbindende vragen : bewerking zonder komma
        If lbTel1.Text = "61" Then 'preverbindend
            ' Only the first ended section, checked in order 1 to 5, is passed on, with its title,
            ' family and first name, Goed, Fout and the verdicts. Section 5 alone passes lbTijd1
            ' instead of tijd.Text, which has just been set to "0".
            resultaat_invoegen("1-PRODUCTEN TOT 20 -- met verzamelingen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
            ' 2.--- preverbindende vragen : bewerking met komma

        ElseIf lbTel2.Text = "81" Then 'preverbindend 
            resultaat_invoegen("2-PRODUCTEN TOT 20 -- met rijen plaatjes", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
            ' 3.--- verbindende situatie via symbolen   :tafeltafel deel voorstelling +  bewerking in symbolen
        ElseIf lbTel3.Text = "51" Then 'verbindend 
            resultaat_invoegen("3-PRODUCTEN TOT 20 -- gelijke producten:  commutativiteit toepassen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
            ' 4.--- verbindende situatie : bewerking met verwisselbaarheid en tafelsdelen
        ElseIf lbTel4.Text = "401" Then 'verbindend 
            resultaat_invoegen("4-PRODUCTEN TOT 20 -- oefeningen zoals   7 x 2  en  7 + 2  in confrontatie", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
            ' 5.--- verbindende situatie : pentemaal voor TIJD
        ElseIf lbTel5.Text = "402" Then 'verbindend 
            resultaat_invoegen("5-PRODUCTEN TOT 20 -- veertig oefeningen invullen met tijdopname", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, lbTijd1.Text, tempo.Text)

        End If


        '================================ 5 x a.) BELONINGSPANEEL  ===============================================
        ' 1. -------------------------- evaluatiepaneel eerste DEEL


        If lbTel1.Text = "61" And Totaal = 30 And op = 30 Then  'bewerkingen zonder komma  met VERZAMELINGEN
            ' The reward depends on the error count op − Totaal: 0 or 1 shows picBlij, 2 to 4
            ' picFier, 5 or more picSip. lbEv3 sends the child to the next menu number, or back to
            ' the same one after too many errors, matching the "-" test above. Pictures are only
            ' ever made visible here, never hidden.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = 30 And op = 31 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = 30 And op = 32 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = 30 And op = 33 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = 30 And op = 34 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = 30 And op >= 35 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
            '-------------------------------------------------------------------------
            ' 2. -------------------------- evaluatiepaneel tweede DEEL

        ElseIf lbTel2.Text = "81" And Totaal = 55 And op = 55 Then  'bewerkingen met komma  MET rijen plaatjes
            ' Section 2 uses Totaal 55, so its bands are op 55 to 56, 57 to 59, and 60 or more for
            ' a return to menu 2.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = 55 And op = 56 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = 55 And op = 57 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = 55 And op = 58 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = 55 And op = 59 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = 55 And op >= 60 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
            '-------------------------------------------------------------------------
            ' 3. -------------------------- evaluatiepaneel derde DEEL

        ElseIf lbTel3.Text = "51" And Totaal = 30 And op = 30 Then  'bewerkingen verbindend MET Verwisselbaarheid én tafelsdelen
            ' Section 3 has the same bands as section 1 with Totaal 30; a pass points to menu 4, a
            ' fail back to menu 3.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = 30 And op = 31 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = 30 And op = 32 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = 30 And op = 33 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = 30 And op = 34 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = 30 And op >= 35 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

            '-------------------------------------------------------------------------
            ' 4. -------------------------- evaluatiepaneel vierde DEEL

        ElseIf lbTel4.Text = "401" And Totaal = 60 And op = 60 Then  'bewerkingen verbindend MET Verwisselbaarheid én tafelsdelen
            ' Section 4 uses Totaal 60: op 60 to 61 gives picBlij, 62 to 64 picFier, and 65 or
            ' more picSip with a return to menu 4.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "401" And Totaal = 60 And op = 61 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "401" And Totaal = 60 And op = 62 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "401" And Totaal = 60 And op = 63 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "401" And Totaal = 60 And op = 64 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "401" And Totaal = 60 And op >= 65 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
            '-------------------------------------------------------------------------
            ' 5. -------------------------- evaluatiepaneel vijfde DEEL

        ElseIf lbTel5.Text = "402" And Totaal = 40 And op = 40 Then  'bewerkingen verbindend MET Verwisselbaarheid én tafelsdelen
            ' Section 5 has a narrower band, 2 or 3 errors for picFier and 4 or more for picSip,
            ' writes to Ev1 instead of lbEv1 and sets no menu hint. If op is below Totaal, or
            ' Totaal is not 40, no branch matches and no picture appears.
            picBlij.Visible = True
            Ev1.Text = "Alles   juist ! Bravo,"
        ElseIf lbTel5.Text = "402" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            Ev1.Text = "Maar één fout ! Flink zo,"
        ElseIf lbTel5.Text = "402" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            Ev1.Text = "Twee fouten ! Toch goed gewerkt,"
        ElseIf lbTel5.Text = "402" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            Ev1.Text = "Drie   fouten ! Toch goed gewerkt,"
        ElseIf lbTel5.Text = "402" And Totaal = 40 And op >= 44 Then
            picSip.Visible = True
            Ev1.Text = "Te veel fouten ! Goed nadenken,"
        End If

    End Sub

End Class
