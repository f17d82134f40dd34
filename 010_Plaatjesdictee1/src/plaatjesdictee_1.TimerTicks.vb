' Drives a picture-dictation exercise form by polling its own controls on timers. On each Timer100
' tick, the code reads status labels and flag controls that other handlers set, and reacts to
' them. A counter label (lbTel1 to lbTel4) holding "1+" asks for a fresh start of that exercise.
' The tick then resets the scores and controls, loads the word, picture and sound, and rewrites
' the label to "1" so the setup happens only once. Visible goedx or foutx flags become score
' updates and are cleared, while goed1 to goed4 start the one-shot Timer2000, which later hides
' the praise, offers the next step and, once a counter reads "200", shows the evaluation and
' stores the result.
Partial Public Class plaatjesdictee_1
    Inherits Form

    ''' <summary>
    ''' Each tick works as a state machine over control properties, with no local variables. Every
    ''' block re-reads labels and visibility flags set earlier in this same tick or by other
    ''' handlers, so the order of the blocks below matters.
    ''' </summary>
    Private Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick

        ' The layout is applied again on every tick, so these panel positions and evaluation label
        ' sizes always override anything else that moves them.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)

        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)


        ' Focus stays on the name box until a name is typed, because that name is spliced into
        ' every feedback sentence built below.
        If tbNaam.Text = "" Then
            Me.tbNaam.Focus()
        End If

        ' Exercises 1 and 2 are the letter-clicking ones, so they hide the typing panel Panel1c
        ' and show Label1. Exercises 3 and 4 are typing exercises and show Panel1c instead.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Then
            Panel1c.Visible = False
            btOef.Visible = True
            Label1.Visible = True
        End If

        If lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
            Panel1b.Visible = True
            Panel1c.Visible = True
            btOef.Visible = False
            Label1.Visible = False
        End If

        ' This block resets state for any pending "1+" start. It must run before the per-exercise
        ' block at 142, which rewrites "1+" to "1"; in the reverse order this check would never
        ' see the trigger. It hides all feedback and every picture except pic1 and pic21, which
        ' are chosen per word later. It also empties the answer boxes, marks tb1 as the active box
        ' in LightYellow (the colour Timer80 looks for), and zeroes the score labels and the Goed,
        ' Fout, Totaal and op fields.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
            ' Showing aan turns the sound cues on, because aan's visibility is the condition the
            ' feedback sounds test at 207.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            klikX.Visible = False
            mnInfo.Visible = False
            woordx.Visible = False
            btOef.Visible = False
            btOef1.Visible = False
            Panel1.Visible = True
            Panel1a.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            goed4.Visible = False
            fout0.Visible = False
            fout1.Visible = False
            fout2.Visible = False
            fout3.Visible = False
            fout4.Visible = False
            fout5.Visible = False
            fout6.Visible = False
            woordx.Text = ""
            puz1a.Text = ""
            puz2a.Text = ""
            puz3a.Text = ""
            puz4a.Text = ""
            puz5a.Text = ""
            puz6a.Text = ""
            tb1.Text = ""
            tb2.Text = ""
            tb3.Text = ""
            tb4.Text = ""
            tb5.Text = ""
            tb6.Text = ""
            tb1.Focus()
            woord1.Visible = True
            woord1.Text = ""
            pic2.Visible = False
            pic3.Visible = False
            pic4.Visible = False
            pic5.Visible = False
            pic6.Visible = False
            pic7.Visible = False
            pic8.Visible = False
            pic9.Visible = False
            pic10.Visible = False
            pic11.Visible = False
            pic12.Visible = False
            pic13.Visible = False
            pic14.Visible = False
            pic15.Visible = False
            pic16.Visible = False
            pic17.Visible = False
            pic18.Visible = False
            pic19.Visible = False
            pic20.Visible = False
            pic22.Visible = False
            pic23.Visible = False
            pic24.Visible = False
            pic25.Visible = False
            pic26.Visible = False
            pic27.Visible = False
            pic28.Visible = False
            pic29.Visible = False
            pic30.Visible = False
            pic31.Visible = False
            pic32.Visible = False
            pic33.Visible = False
            pic34.Visible = False
            pic35.Visible = False
            pic36.Visible = False
            pic37.Visible = False
            pic38.Visible = False
            pic39.Visible = False
            pic40.Visible = False
            tb1.BackColor = Color.LightYellow
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LemonChiffon
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        ' Typing exercises show woordx again after the reset above hid it.
        If lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
            woordx.Visible = True
        End If

        ' Only one start is handled per tick, checked in the order 1, 2, 3, 4. Setting the label
        ' to "1" consumes the request, so later ticks skip this setup. For example, exercise 1
        ' loads "kat" with pic1 and scrambles its letters as a, k, t into puz1 to puz3, leaving
        ' puz4 to puz6 empty.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            mnInfo.Visible = True
            raad0.Text = "Bekijk het plaatje, " & tbNaam.Text & ", en klik dan op de juiste letters."
            raad1.Text = "Juist, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Goed, " & tbNaam.Text & " !  Doe zo voort."
            Panel1b.Visible = True
            pic1.Visible = True
            pic21.Visible = False
            audio.URL = "C:\Cyrono-cd\Geluiden\kat.mp3"
            woord.Text = "kat"
            puz1.Text = "a"
            puz2.Text = "k"
            puz3.Text = "t"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""

        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = "Bekijk het plaatje, " & tbNaam.Text & ", en klik dan op de juiste letters."
            raad1.Text = "Mooi, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Fijn, " & tbNaam.Text & " !  Doe zo voort."
            audio.URL = "C:\Cyrono-cd\Geluiden\zwaan.mp3"
            Panel1b.Visible = True
            pic1.Visible = False
            pic21.Visible = True
            woord.Text = "zwaan"
            puz1.Text = "a"
            puz2.Text = "z"
            puz3.Text = "n"
            puz4.Text = "w"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = "Bekijk het plaatje, " & tbNaam.Text & ",  en schrijf de naam zonder fouten."
            raad1.Text = "Knap, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Flink, " & tbNaam.Text & " !  Doe zo voort."
            audio.URL = "C:\Cyrono-cd\Geluiden\kat.mp3"
            Me.Panel1c.Visible = True
            pic1.Visible = True
            pic21.Visible = False
            tb1.Focus()

        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = "Bekijk het plaatje, " & tbNaam.Text & ",  en schrijf de naam zonder fouten."
            raad1.Text = "Prima, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Bravo, " & tbNaam.Text & " !  Doe zo voort."
            audio.URL = "C:\Cyrono-cd\Geluiden\zwaan.mp3"
            Panel1c.Visible = True
            pic1.Visible = False
            pic21.Visible = True
            tb1.Focus()
        End If

        ' Once the first answer slot has text, woordx is shown, unless the click-exercise error
        ' flag fout0 is up.
        If puz1a.Text <> "" And fout0.Visible = True Then
            woordx.Visible = False
        ElseIf puz1a.Text <> "" Then
            woordx.Visible = True
        End If

        ' The sound is chosen before the flags are cleared in the next block. Swapping the two
        ' blocks would hide goedx and foutx before they are tested, so no sound would play. If
        ' both flags are visible, the correct one wins.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If

        ' goedx and foutx act as one-shot signals from the answer handlers. Clearing them here
        ' makes each answer count once, and the score labels are refreshed from GoedScore,
        ' FoutScore, TotaalScore and OpScore. A correct answer also clears every error marker and
        ' the word in woord1.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout0.Visible = False
            fout1.Visible = False
            fout2.Visible = False
            fout3.Visible = False
            fout4.Visible = False
            fout5.Visible = False
            fout6.Visible = False
            woord1.Text = ""
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad3.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' This shows praise for a correct clicked word. Timer2000 later hides it and shows the
        ' next-word button.
        If goed1.Visible = True Then
            klikX.Visible = True
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            Timer2000.Enabled = True
        ElseIf goed2.Visible = True Then
            klikX.Visible = True
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer2000.Enabled = True
        End If

        ' fout0 marks a wrong letter click, and its message points to the word in white. fout1 to
        ' fout6 mark a wrong typed letter during exercise 3 or 4, and that message points to the
        ' yellow letter. lbTel3.Text and lbTel4.Text are compared with the number 0, so VB
        ' converts the text to a number for these tests.
        If fout0.Visible = True Then
            raad3.Visible = True
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk goed naar het woord in het wit."
        ElseIf (lbTel3.Text <> 0 And fout1.Visible = True) Or (lbTel3.Text <> 0 And fout2.Visible = True) Or (lbTel3.Text <> 0 And fout3.Visible = True) Or (lbTel3.Text <> 0 And fout4.Visible = True) Or (lbTel3.Text <> 0 And fout5.Visible = True) Or (lbTel3.Text <> 0 And fout6.Visible = True) Or (lbTel4.Text <> 0 And fout1.Visible = True) Or (lbTel4.Text <> 0 And fout2.Visible = True) Or (lbTel4.Text <> 0 And fout3.Visible = True) Or (lbTel4.Text <> 0 And fout4.Visible = True) Or (lbTel4.Text <> 0 And fout5.Visible = True) Or (lbTel4.Text <> 0 And fout6.Visible = True) Then
            raad3.Visible = True
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar de gele letter en verbeter je fout."
        End If

        ' In the clicking exercises, while their counter is not "0", the error line is hidden
        ' whenever fout0 is down and the instruction line raad0 is shown.
        If (lbTel1.Text <> "0" And fout0.Visible = False) Or (lbTel2.Text <> "0" And fout0.Visible = False) Then
            raad3.Visible = False
            raad0.Visible = True
        End If

        ' Praise for a correct typed word uses the same two texts and the same Timer2000 follow-up
        ' as the clicking exercises.
        If goed3.Visible = True Then
            raad1.Visible = True
            raad3.Visible = False
            Timer2000.Enabled = True
        ElseIf goed4.Visible = True Then
            raad2.Visible = True
            raad3.Visible = False
            Timer2000.Enabled = True
        End If


        ' A counter value of "200" marks the session as finished, so the next-word buttons and
        ' pic10 and pic20 are kept hidden.
        If lbTel1.Text = "200" Or lbTel2.Text = "200" Or lbTel3.Text = "200" Or lbTel4.Text = "200" Then
            pic10.Visible = False
            pic20.Visible = False
            btOef.Visible = False
            btOef1.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' This timer is one-shot: it disables itself first, so it fires once per enable. Focus goes to
    ''' the first box, in the order tb1 to tb6, whose background is LightYellow, the colour that
    ''' marks the box awaiting input. If no box is yellow, focus is left unchanged.
    ''' </summary>
    Private Sub Timer80_Tick(sender As Object, e As EventArgs) Handles Timer80.Tick
        Timer80.Enabled = False
        If tb1.BackColor = Color.LightYellow Then
            tb1.Focus()
        ElseIf tb2.BackColor = Color.LightYellow Then
            tb2.Focus()
        ElseIf tb3.BackColor = Color.LightYellow Then
            tb3.Focus()
        ElseIf tb4.BackColor = Color.LightYellow Then
            tb4.Focus()
        ElseIf tb5.BackColor = Color.LightYellow Then
            tb5.Focus()
        ElseIf tb6.BackColor = Color.LightYellow Then
            tb6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This is the one-shot follow-up to the praise started in Timer100. It disables itself, then
    ''' replaces the praise with the next step.
    ''' </summary>
    Private Sub Timer2000_Tick(sender As Object, e As EventArgs) Handles Timer2000.Tick
        Timer2000.Enabled = False
        ' After Goed reaches 20, the first answer slot is cleared.
        If Goed = 20 Then
            puz1a.Text = ""
        End If

        If goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
            btOef.Visible = True
            raad0.Text = "Klik op VOLGEND WOORD, " & tbNaam.Text & "."
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
            btOef.Visible = True
            raad0.Text = "Klik op VOLGEND WOORD, " & tbNaam.Text & "."
        ElseIf goed3.Visible Then
            goed3.Visible = False
            raad1.Visible = False
            btOef1.Visible = True
            woord1.Visible = False
            raad0.Text = tbNaam.Text & ", houd de Alt-toets ingedrukt en tik dan op de letter v."
        ElseIf goed4.Visible Then
            goed4.Visible = False
            raad2.Visible = False
            btOef1.Visible = True
            woord1.Visible = False
            raad0.Text = tbNaam.Text & ", houd de Alt-toets ingedrukt en tik dan op de letter v."
        End If

        ' When the session is finished, any leftover praise is hidden before the evaluation below.
        If lbTel1.Text = "200" Or lbTel2.Text = "200" Or lbTel3.Text = "200" Or lbTel4.Text = "200" Then
            raad2.Visible = False
            goed2.Visible = False
            goed4.Visible = False
        End If


        ' The evaluation runs once a counter reads "200". With Totaal at 20 and op at 24 or more,
        ' the mark is "-" and the logoff sound plays; otherwise the mark is "+" with applause. The
        ' messages below treat op above 20 as the mistake count, so op 22 means two mistakes and
        ' still passes.
        If (lbTel1.Text = "200" And Totaal = "20" And op >= "24") Or (lbTel2.Text = "200" And Totaal = "20" And op >= "24") Or (lbTel3.Text = "200" And Totaal = "20" And op >= "24") Or (lbTel4.Text = "200" And Totaal = "20" And op >= "24") Then
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "200" Or lbTel2.Text = "200" Or lbTel3.Text = "200" Or lbTel4.Text = "200" Then
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' The result is stored only when Totaal is exactly 20. The call passes the exercise label,
        ' the family and first names, the Goed and Fout counts, and the mark just set.
        If lbTel1.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("1-PLAATJESDICTEE-1 BOOM--op letters klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("2-PLAATJESDICTEE-1 ZWAAN--op letters klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("3-PLAATJESDICTEE-1 BEER--schrijven bij afbeelding", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("4-PLAATJESDICTEE-1 HERT--schrijven bij afbeelding", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If


        ' The feedback picture depends on op: 20 or 21 shows picBlij, 22 or 23 shows picFier, and
        ' 24 or more shows picSip. The closing line points to the next menu item, except that
        ' exercise 4 ends with permission to stop, or back to the same item after too many
        ' mistakes. For example, exercise 2 with op 25 shows picSip and asks for item 2 again.
        If lbTel1.Text = "200" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles  juist !  Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !  Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !  Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten !  Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "200" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles  juist !  Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !  Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !  Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten !  Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "200" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles  juist !  Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !  Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !  Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten !  Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "200" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles  juist !  Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "200" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !  Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !  Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "200" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten !  Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "200" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If

    End Sub

End Class
