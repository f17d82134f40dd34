' Drives the word-reading exercise from a polling timer and wires up the menus, the panel buttons
' and the letter buttons lb7 and lb8. The menu handlers and btSluit_Click only write "1+" into one
' of the counters lbTel1 to lbTel6. Timer100_Tick notices this on its next tick: it resets the
' board and the scores, loads the first word and its letters, and turns "1+" into "1". The
' letter-button handlers advance the matching counter and raise goedx or foutx. Timer100_Tick
' turns those flags into a sound, score updates and the next timer, and hides them so that each
' one is handled once. State passes between these handlers through control properties such as
' label text and Visible, plus the fields Goed, Fout, Totaal and op, which the start block zeroes.
Partial Public Class structuurreeksen_poes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works by polling: for each step it acts only once a handler has set "1+", goedx or foutx.
    ''' The order of its blocks matters, because later blocks hide flags that earlier blocks read.
    ''' </summary>
    Private Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick
        ' Panels are put back at fixed positions on every tick, so any other location given to
        ' them is overwritten within one tick.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' While the first name is empty, focus is pulled back to tbNaam on every tick. This works
        ' together with btOK_Click, which moves focus on to tbFam only once tbNaam has text.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' A menu choice (or the name panel) puts "1+" in one counter: the series starts again.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Then
            ' Panel1 is shown and the listen controls are hidden first. The listen branch below
            ' shows them again for series 4 to 6.
            Panel1.Visible = True : Panel2.Visible = False : audio.Visible = False : mnAudio.Visible = False
            ' The feedback texts are rebuilt with the current name at each series start, so a
            ' change to tbNaam shows up when the next series begins.
            raad3.Text = "fout, " & tbNaam.Text & ", kijk naar het ge-le woord en pro-beer nog eens."
            raad1.Text = "juist, " & tbNaam.Text & " !  doe  zo  voort." : raad2.Text = "goed, " & tbNaam.Text & " !  je  bent  goed  be-zig."

            ' All eight letter buttons lose the LightSkyBlue left by wrong presses in the previous
            ' series.
            lb1.BackColor = Color.LightCyan : lb2.BackColor = Color.LightCyan : lb3.BackColor = Color.LightCyan : lb4.BackColor = Color.LightCyan
            lb5.BackColor = Color.LightCyan : lb6.BackColor = Color.LightCyan : lb7.BackColor = Color.LightCyan : lb8.BackColor = Color.LightCyan

            ' fout1 is cleared here, but goedx and foutx are not. A flag raised just before the
            ' restart is therefore still handled further down in this same tick.
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : goed4.Visible = False
            fout1.Visible = False
            raad0.Visible = True : raad1.Visible = False : raad2.Visible = False : raad3.Visible = False

            ' The labels and the fields Goed, Fout, Totaal and op are zeroed together, so the
            ' display and the fields agree when the series starts.
            lbGoed.Text = "0" : lbFout.Text = "0"
            lbTot.Text = "0" : lbOp.Text = "0"
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            ' Emptying b1 to b8 removes the letters that correct answers wrote into the slots.
            b1.Text = "" : b2.Text = "" : b3.Text = "" : b4.Text = ""
            b5.Text = "" : b6.Text = "" : b7.Text = "" : b8.Text = ""

            ' The evaluation panel and the three pictures are hidden so that a new series does not
            ' open with them showing.
            evaluatiepanel.Visible = False
            picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False

            ' Series 1 to 3 show the word, series 4 to 6 let the pupil hear it (Panel2 covers the word).
            If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Then
                raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " & tbNaam.Text & " !"
            Else
                raad0.Text = tbNaam.Text & ", klik  op  de  wit-te  drie-hoek."
                ' For series 4 to 6, Panel2 covers the word, and the player and its menu item are
                ' shown.
                Panel2.Visible = True : audio.Visible = True : mnAudio.Visible = True
            End If

            ' The first word of the series; Timer2000 and Timer8000 take over from step 2.
            If lbTel1.Text = "1+" Or lbTel4.Text = "1+" Then
                woord.Text = "b o e l"
                ' audio.URL is set only for a listen series. A read series keeps whatever URL it
                ' had, but its player stays hidden.
                If lbTel4.Text = "1+" Then audio.URL = "C:\Cyrono-cd\Geluiden\boel.mp3"
                r1.Text = "o e l" : r2.Text = "o e l" : r3.Text = "o e l" : r4.Text = "o e l"
                r5.Text = "o e l" : r6.Text = "o e l" : r7.Text = "o e l" : r8.Text = "o e l"
                ' lb7 gets "b" for every opening word. That matches the first letter of all three
                ' words, so step "1" of each counter is answered through lb7_Click.
                lb1.Text = "r" : lb2.Text = "v" : lb3.Text = "k" : lb4.Text = "d"
                lb5.Text = "p" : lb6.Text = "w" : lb7.Text = "b" : lb8.Text = "j"
            ElseIf lbTel2.Text = "1+" Or lbTel5.Text = "1+" Then
                woord.Text = "b u i s"
                If lbTel5.Text = "1+" Then audio.URL = "C:\Cyrono-cd\Geluiden\buis.mp3"
                r1.Text = "u i s" : r2.Text = "u i s" : r3.Text = "u i s" : r4.Text = "u i s"
                r5.Text = "u i s" : r6.Text = "u i s" : r7.Text = "u i s" : r8.Text = "u i s"
                lb1.Text = "r" : lb2.Text = "l" : lb3.Text = "h" : lb4.Text = "m"
                lb5.Text = "s" : lb6.Text = "k" : lb7.Text = "b" : lb8.Text = "t"
            Else
                ' This Else arm covers series 3 and 6, since by now only lbTel3 or lbTel6 can
                ' still hold "1+".
                woord.Text = "b o e k"
                If lbTel6.Text = "1+" Then audio.URL = "C:\Cyrono-cd\Geluiden\boek.mp3"
                r1.Text = "o e k" : r2.Text = "o e k" : r3.Text = "o e k" : r4.Text = "o e k"
                r5.Text = "o e k" : r6.Text = "o e g" : r7.Text = "o e g" : r8.Text = "o e g"
                lb1.Text = "h" : lb2.Text = "d" : lb3.Text = "v" : lb4.Text = "k"
                lb5.Text = "z" : lb6.Text = "j" : lb7.Text = "b" : lb8.Text = "t"
            End If

            ' "1+" is replaced by "1" so that this block runs once per start. Left at "1+", every
            ' tick would reset the board, and no letter-button arm lists "1+", so no answer could
            ' be accepted.
            If lbTel1.Text = "1+" Then lbTel1.Text = "1"
            If lbTel2.Text = "1+" Then lbTel2.Text = "1"
            If lbTel3.Text = "1+" Then lbTel3.Text = "1"
            If lbTel4.Text = "1+" Then lbTel4.Text = "1"
            If lbTel5.Text = "1+" Then lbTel5.Text = "1"
            If lbTel6.Text = "1+" Then lbTel6.Text = "1"
        End If

        ' In a listen series the player comes back after a right answer.
        If goedx.Visible = True And (lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0") Then
            ' A listen series is recognised by any of lbTel4 to lbTel6 not being "0". This holds
            ' because each menu handler sets its five unused counters to "0".
            Panel2.Visible = True
        End If

        ' The sound is chosen before goedx and foutx are hidden below; moved after that block, it
        ' would never play. It plays only while aan is visible, which btUit_Click turns on and
        ' btAan_Click turns off.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If

        If goedx.Visible = True Then
            ' goedx is checked before foutx. If both are set in one tick, only the correct answer
            ' is handled now, and foutx waits for the next tick.
            goedx.Visible = False : fout1.Visible = False
            lb1.BackColor = Color.LightCyan : lb2.BackColor = Color.LightCyan : lb3.BackColor = Color.LightCyan : lb4.BackColor = Color.LightCyan
            lb5.BackColor = Color.LightCyan : lb6.BackColor = Color.LightCyan : lb7.BackColor = Color.LightCyan : lb8.BackColor = Color.LightCyan
            ' The correct-answer branch refreshes lbGoed, lbTot and lbOp. lbFout is left as it is.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            ' A wrong answer uncovers the word, also in a listen series.
            foutx.Visible = False : Panel2.Visible = False : raad3.Visible = True
            ' The goed marks are hidden on a wrong answer so that the checks below do not enable
            ' Timer2000 or Timer8000 in this tick.
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : goed4.Visible = False
            ' The wrong-answer branch refreshes lbFout, lbTot and lbOp. lbGoed is left as it is.
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' goed1 or goed2: praise, then Timer2000 shows the next word. goed3 or goed4: the last word of
        ' a group, the pupil reads the whole list, then Timer8000 starts the next group.
        If goed1.Visible = True Then
            ' While the praise shows, the word is emptied and the audio player is hidden. The same
            ' happens for goed2 below.
            raad1.Visible = True : raad2.Visible = False : raad3.Visible = False : audio.Visible = False : woord.Text = ""
            Timer2000.Enabled = True
        ElseIf goed2.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False : audio.Visible = False : woord.Text = ""
            Timer2000.Enabled = True
        ElseIf goed3.Visible = True Or goed4.Visible = True Then
            raad1.Visible = False : raad2.Visible = False : raad3.Visible = False : audio.Visible = False : woord.Text = ""
            raad0.Text = "lees al-le woor-den zo vlug als je kunt, " & tbNaam.Text & " !"
            Timer8000.Enabled = True
        End If
    End Sub

    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' This handler only writes the counters; Timer100_Tick does the reset on its next tick.
        ' Setting the other five counters to "0" keeps their arms in the letter-button handlers
        ' from matching, because no arm lists "0".
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
    End Sub

    ''' <summary>
    ''' Series 6 falls into the Else arm of the word choice in Timer100_Tick, which loads "b o e k"
    ''' and its audio.
    ''' </summary>
    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the program at once and is shared by the menu item and btStop. It does not raise
    ''' the form's closing events.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Both name fields must be filled. On success, series 1 is started by writing "1+" into
        ' lbTel1 for Timer100_Tick to pick up.
        If tbNaam.Text <> "" And tbFam.Text <> "" Then
            naampanel.Visible = False
            lbEv2.Text = tbNaam.Text & " !"
            lbTel1.Text = "1+"
        Else
            ' Otherwise the Raad message and btOK are shown, and btOK_Click hides them again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' If the first name is filled, the missing part is the family name, so focus moves to
        ' tbFam. Otherwise Timer100_Tick moves focus to tbNaam on its next tick.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        ' The three author controls are shown together here and hidden together by
        ' btSluiten_Click.
        btSluiten.Visible = True
        infopanel.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        infopanel.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click, mnWebstek.Click
        ' Cyrono is sent to the address held in tbCyrono, and webpanel is shown with btCyronoStop.
        ' btCyronoStop_Click only hides them again.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' btAan and btUit swap visibility, and so do uit and aan. Timer100_Tick plays answer
        ' sounds only while aan is visible, so this handler switches the sound off.
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        ' This reverses btAan_Click: aan becomes visible, so Timer100_Tick plays the answer sounds
        ' again.
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Starts the process configured on ProcessRapport; Start returns without waiting for it to
        ' finish.
        ProcessRapport.Start()
    End Sub

    ' lb7 and lb8 take the steps whose letter stands on them, like lb1 to lb6 (b1, b3, b5, b7: goed1;
    ' b2, b4, b6: goed2; b8: goed3 or goed4).
    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        ' Example: after mn1_Click and one tick, lbTel1 is "1". A press on lb7 then moves it to
        ' "2", writes "b" into b1 and raises goed1 and goedx for Timer100_Tick.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            b3.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            b1.Text = "f"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            ' This arm ends lbTel2's first row: "8" jumps to "11", b8 gets the letter, and goed3
            ' tells Timer100_Tick that a row has ended.
            lbTel2.Text = "11"
            b8.Text = "b"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            b7.Text = "s"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "58"
            b7.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            b1.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            b6.Text = "b"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            b6.Text = "d"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56"
            b5.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            b3.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            b1.Text = "f"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            ' goed4 here plays the same part as goed3 in the lbTel2 arm for "8": it marks the end
            ' of a row in a listen series.
            lbTel5.Text = "11"
            b8.Text = "b"
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "37" Then
            lbTel5.Text = "38"
            b7.Text = "s"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "57" Then
            lbTel5.Text = "58"
            b7.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "61" Then
            lbTel5.Text = "62"
            b1.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            b6.Text = "b"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            b6.Text = "d"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "55" Then
            lbTel6.Text = "56"
            b5.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' A wrong lb7 press only raises fout1 and foutx and recolours lb7. The counter stays
            ' where it is, and Timer100_Tick updates lbFout on its next tick.
            fout1.Visible = True
            foutx.Visible = True
            lb7.BackColor = Color.LightSkyBlue
        End If
    End Sub

    Private Sub lb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        ' lb8 has the fewest steps of the four letter buttons shown: five for lbTel1 and two each
        ' for lbTel2 and lbTel3, mirrored for lbTel4 to lbTel6. Across lb3, lb4, lb7 and lb8, no
        ' value appears twice for the same counter, so a given step is accepted by at most one of
        ' these buttons.
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            b3.Text = "j"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            b7.Text = "z"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            ' "44" fills b4, an even slot. It is the only lb8 arm for lbTel1 that shows goed2.
            b4.Text = "r"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            b4.Text = "r"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            b5.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            b7.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            b3.Text = "j"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38"
            b7.Text = "z"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45"
            b4.Text = "r"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            b4.Text = "r"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            b5.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "28"
            b7.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "37"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' A wrong press is handled as in lb7_Click, with lb8 recoloured. lb8 stays
            ' LightSkyBlue until a correct answer or a new series makes Timer100_Tick reset all
            ' letter buttons to LightCyan.
            fout1.Visible = True
            foutx.Visible = True
            lb8.BackColor = Color.LightSkyBlue
        End If
    End Sub
End Class
