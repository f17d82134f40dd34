' Runs a word-building exercise in six series: a word is shown (series 1 to 3) or played (series 4
' to 6), and the pupil clicks the begin letter in lb1 to lb8 that goes with the rimes r1 to r8.
' The counters lbTel1 to lbTel6 carry the state. A menu item or the name panel writes "1+" into
' one counter; the next Timer100 tick resets the scores and loads the first word, and the letter
' handlers then step the active counter and raise goedx or foutx. Timer100 handles those flags,
' updates scores and sound, and hands over to Timer2000 or Timer8000.
Partial Public Class structuurreeksen_kaas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every tick and acts on the state the click handlers leave, so a click shows its
    ''' effect only at the next tick.
    ''' </summary>
    Private Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick
        ' The panels are put back at fixed places on each tick, whatever the designer set.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' While tbNaam is empty, each tick pulls the focus back to it.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' A menu choice (or the name panel) puts "1+" in one counter: the series starts again.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Then
            ' Each new series starts with the sound on: btAan and aan show, btUit and uit hide.
            btAan.Visible = True : aan.Visible = True
            btUit.Visible = False : uit.Visible = False
            Panel1.Visible = True : Panel2.Visible = False : audio.Visible = False : mnAudio.Visible = False
            ' The feedback texts take the first name at series start, so a name changed later only
            ' appears after the next start.
            raad3.Text = "fout, " & tbNaam.Text & ", kijk naar het ge-le woord en pro-beer nog eens."
            raad1.Text = "juist, " & tbNaam.Text & " !  doe  zo  voort." : raad2.Text = "goed, " & tbNaam.Text & " !  je  bent  goed  be-zig."

            ' All eight letter tiles go back to LightCyan, undoing the LightSkyBlue that a wrong
            ' click leaves.
            lb1.BackColor = Color.LightCyan : lb2.BackColor = Color.LightCyan : lb3.BackColor = Color.LightCyan : lb4.BackColor = Color.LightCyan
            lb5.BackColor = Color.LightCyan : lb6.BackColor = Color.LightCyan : lb7.BackColor = Color.LightCyan : lb8.BackColor = Color.LightCyan

            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : goed4.Visible = False
            fout1.Visible = False
            raad0.Visible = True : raad1.Visible = False : raad2.Visible = False : raad3.Visible = False

            ' The labels and the fields Goed, Fout, Totaal and op are zeroed together, so they
            ' start the series in step.
            lbGoed.Text = "0" : lbFout.Text = "0"
            lbTot.Text = "0" : lbOp.Text = "0"
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            ' b1 to b8 collect the letters of the right answers and start empty.
            b1.Text = "" : b2.Text = "" : b3.Text = "" : b4.Text = ""
            b5.Text = "" : b6.Text = "" : b7.Text = "" : b8.Text = ""

            evaluatiepanel.Visible = False
            picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False

            ' Series 1 to 3 show the word, series 4 to 6 let the pupil hear it (Panel2 covers the word).
            If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Then
                raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " & tbNaam.Text & " !"
            Else
                raad0.Text = tbNaam.Text & ", klik  op  de  wit-te  drie-hoek."
                ' Listen series cover the word with Panel2 and show the player.
                Panel2.Visible = True : audio.Visible = True : mnAudio.Visible = True
            End If

            ' The first word of the series; Timer2000 and Timer8000 take over from step 2.
            If lbTel1.Text = "1+" Or lbTel4.Text = "1+" Then
                woord.Text = "h a a k"
                ' Series 1 and 4 share the word haak; only series 4 loads its sound.
                If lbTel4.Text = "1+" Then audio.URL = "C:\Cyrono-cd\Geluiden\haak.mp3"
                ' A right click writes one letter into b1 to b8; for example, series 1 at step 7
                ' writes v into b7.
                r1.Text = "a a k" : r2.Text = "a a k" : r3.Text = "a a k" : r4.Text = "a a k"
                r5.Text = "a a k" : r6.Text = "a a k" : r7.Text = "a a k" : r8.Text = "a a k"
                lb1.Text = "t" : lb2.Text = "j" : lb3.Text = "m" : lb4.Text = "h"
                lb5.Text = "k" : lb6.Text = "r" : lb7.Text = "z" : lb8.Text = "v"
            ElseIf lbTel2.Text = "1+" Or lbTel5.Text = "1+" Then
                woord.Text = "b u u r"
                If lbTel5.Text = "1+" Then audio.URL = "C:\Cyrono-cd\Geluiden\buur.mp3"
                r1.Text = "u u r" : r2.Text = "u u r" : r3.Text = "u u r" : r4.Text = "u u r"
                r5.Text = "u u r" : r6.Text = "u u r" : r7.Text = "u u r" : r8.Text = "u u r"
                lb1.Text = "m" : lb2.Text = "k" : lb3.Text = "z" : lb4.Text = "h"
                lb5.Text = "g" : lb6.Text = "b" : lb7.Text = "d" : lb8.Text = "v"
            Else
                woord.Text = "h i e l"
                If lbTel6.Text = "1+" Then audio.URL = "C:\Cyrono-cd\Geluiden\hiel.mp3"
                r1.Text = "i e l" : r2.Text = "i e l" : r3.Text = "i e l" : r4.Text = "i e l"
                ' For hiel, the last four rimes are iep instead of iel.
                r5.Text = "i e p" : r6.Text = "i e p" : r7.Text = "i e p" : r8.Text = "i e p"
                lb1.Text = "z" : lb2.Text = "v" : lb3.Text = "r" : lb4.Text = "l"
                lb5.Text = "d" : lb6.Text = "h" : lb7.Text = "w" : lb8.Text = "p"
            End If

            ' Turning "1+" into "1" makes the start block run once per start; from here on, the
            ' letter handlers count the steps.
            If lbTel1.Text = "1+" Then lbTel1.Text = "1"
            If lbTel2.Text = "1+" Then lbTel2.Text = "1"
            If lbTel3.Text = "1+" Then lbTel3.Text = "1"
            If lbTel4.Text = "1+" Then lbTel4.Text = "1"
            If lbTel5.Text = "1+" Then lbTel5.Text = "1"
            If lbTel6.Text = "1+" Then lbTel6.Text = "1"
        End If

        ' In a listen series the player comes back after a right answer.
        If goedx.Visible = True And (lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0") Then
            Panel2.Visible = True
        End If

        ' The sound follows aan, so with the sound off neither wav is set; goedx is tested first.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If

        ' goedx and foutx are hidden once handled, so each answer is scored on one tick only.
        If goedx.Visible = True Then
            goedx.Visible = False : fout1.Visible = False
            ' A right answer also clears the LightSkyBlue of earlier wrong tiles.
            lb1.BackColor = Color.LightCyan : lb2.BackColor = Color.LightCyan : lb3.BackColor = Color.LightCyan : lb4.BackColor = Color.LightCyan
            lb5.BackColor = Color.LightCyan : lb6.BackColor = Color.LightCyan : lb7.BackColor = Color.LightCyan : lb8.BackColor = Color.LightCyan
            ' The score labels change only on ticks that handle an answer.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            ' A wrong answer uncovers the word, also in a listen series.
            foutx.Visible = False : Panel2.Visible = False : raad3.Visible = True
            ' A wrong answer hides every goed kind, so none of the next-word branches below runs
            ' for it.
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : goed4.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' goed1 or goed2: praise, then Timer2000 shows the next word. goed3 or goed4: the last word of
        ' a group, the pupil reads the whole list, then Timer8000 starts the next group.
        If goed1.Visible = True Then
            ' The word is emptied and the player hidden as soon as the word is answered.
            raad1.Visible = True : raad2.Visible = False : raad3.Visible = False : audio.Visible = False : woord.Text = ""
            Timer2000.Enabled = True
        ElseIf goed2.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False : audio.Visible = False : woord.Text = ""
            Timer2000.Enabled = True
        ElseIf goed3.Visible = True Or goed4.Visible = True Then
            raad1.Visible = False : raad2.Visible = False : raad3.Visible = False : audio.Visible = False : woord.Text = ""
            ' The hint asks the pupil to read the whole list before Timer8000 goes on.
            raad0.Text = "lees al-le woor-den zo vlug als je kunt, " & tbNaam.Text & " !"
            Timer8000.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each menu item writes "1+" into its own counter and "0" into the other five; the series
    ''' itself starts at the next Timer100 tick.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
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

    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
    End Sub

    ''' <summary>
    ''' End ends the process at once; mnStop and btStop both lead here.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

    ''' <summary>
    ''' Both names are required. Starting writes "1+" only into lbTel1 and leaves the other counters
    ''' as they are.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And tbFam.Text <> "" Then
            naampanel.Visible = False
            ' lbEv2 keeps the first name for the evaluation text.
            lbEv2.Text = tbNaam.Text & " !"
            lbTel1.Text = "1+"
        Else
            ' With a name missing, Raad and btOK show, and the name panel stays open.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' The focus goes to tbFam only when the first name is there; while tbNaam is empty,
        ' Timer100 puts the focus back on it.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

    ''' <summary>
    ''' The author and info panels open together here and close together with btSluiten.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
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
        ' The address comes from tbCyrono; webstek and mnWebstek both open the panel.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' btAan turns the sound off by showing uit and hiding aan; Timer100 only sets a wav while aan
    ''' is visible.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    ''' <summary>
    ''' btUit turns the sound back on.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Starts ProcessRapport with the settings it already holds; nothing is set here.
        ProcessRapport.Start()
    End Sub

    ' lb7 and lb8 take the steps whose letter stands on them, like lb1 to lb6 (units 1, 3, 5, 7:
    ' goed1; 2, 4, 6: goed2; 8: goed3 or goed4, on to the next group).
    Private Sub lb7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb7.Click
        ' The branches test lbTel1 down to lbTel6, and the first match wins. The menus leave the
        ' other counters at "0", which no branch tests, so the active series decides. Values 1 to
        ' 8 are the first group, 11 to 18 the second, and so on, so the value says which letter
        ' the step needs.
        If lbTel1.Text = "8" Then
            ' Step 8 ends a group: the counter jumps from 8 to 11, the first step of the next
            ' group, and in series 1 the z goes with aak.
            lbTel1.Text = "11" : b8.Text = "z" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13" : b2.Text = "g" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27" : b6.Text = "z" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37" : b6.Text = "z" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43" : b2.Text = "d" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3" : b2.Text = "d" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13" : b2.Text = "d" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24" : b3.Text = "d" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "38" Then
            lbTel2.Text = "41" : b8.Text = "z" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44" : b3.Text = "d" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54" : b3.Text = "d" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4" : b3.Text = "w" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24" : b3.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34" : b3.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54" : b3.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            ' Series 4 repeats series 1's steps and letters but raises goed4 where series 1 raises
            ' goed3; series 5 and 6 mirror series 2 and 3 in the same way.
            lbTel4.Text = "11" : b8.Text = "z" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13" : b2.Text = "g" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27" : b6.Text = "z" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37" : b6.Text = "z" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43" : b2.Text = "d" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3" : b2.Text = "d" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13" : b2.Text = "d" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24" : b3.Text = "d" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "38" Then
            lbTel5.Text = "41" : b8.Text = "z" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44" : b3.Text = "d" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "53" Then
            lbTel5.Text = "54" : b3.Text = "d" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "4" : b3.Text = "w" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "24" : b3.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "34" : b3.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "53" Then
            lbTel6.Text = "54" : b3.Text = "k" : goed1.Visible = True : goedx.Visible = True
        Else
            ' Any other state is a mistake: the counter stays, so the same step is asked again,
            ' and lb7 stays LightSkyBlue until a right answer or a new series.
            fout1.Visible = True : foutx.Visible = True : lb7.BackColor = Color.LightSkyBlue
        End If
    End Sub

    Private Sub lb8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "7" Then
            ' Worked step: with lbTel1 at 7, lb8 writes v into b7, moves the counter to 8 and
            ' raises goed1; lb7 then answers step 8.
            lbTel1.Text = "8" : b7.Text = "v" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18" : b7.Text = "v" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "31" : b8.Text = "w" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "41" : b8.Text = "h" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            ' 48 is the last step of the fourth group; it jumps to 101, a value that neither lb7
            ' nor lb8 tests.
            lbTel1.Text = "101" : b8.Text = "v" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8" : b7.Text = "v" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12" : b1.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28" : b7.Text = "v" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32" : b1.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42" : b1.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "58" : b7.Text = "v" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8" : b7.Text = "p" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26" : b5.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36" : b5.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8" : b7.Text = "v" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18" : b7.Text = "v" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "28" Then
            lbTel4.Text = "31" : b8.Text = "w" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "38" Then
            lbTel4.Text = "41" : b8.Text = "h" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "101" : b8.Text = "v" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8" : b7.Text = "v" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12" : b1.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28" : b7.Text = "v" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32" : b1.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42" : b1.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "57" Then
            lbTel5.Text = "58" : b7.Text = "v" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8" : b7.Text = "p" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "25" Then
            lbTel6.Text = "26" : b5.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "35" Then
            lbTel6.Text = "36" : b5.Text = "k" : goed1.Visible = True : goedx.Visible = True
        Else
            ' As with lb7, a click outside the listed steps is a mistake and colours lb8
            ' LightSkyBlue.
            fout1.Visible = True : foutx.Visible = True : lb8.BackColor = Color.LightSkyBlue
        End If
    End Sub

End Class
