' Runs a counting exercise form for eight kinds of exercise. A menu item or the name dialog marks
' one of eight counters with "1+". Each Timer100 tick looks for that mark, resets the score and
' feedback, shows the matching panel, and moves the counter off "1+" so that the start runs only
' once. The same tick polls the goedx and foutx signs to play a sound, update the score labels and
' show feedback. The counter's text then decides which row of tiles btOef lays out, so counter
' texts act as shared state between the tick, btOef and code elsewhere.
Partial Public Class tienreeks
    Inherits System.Windows.Forms.Form

    '== Event Handlers ========================================================
    Private Sub mn1_Click(sender As System.Object, e As System.EventArgs) Handles mn1.Click
        ' Each menu handler writes all eight counters, not just its own, so the "1+" left by any
        ' earlier choice is cleared. Afterwards exactly one counter reads "1+" and the other seven
        ' read "0". These are label texts, so code reading them back must allow for the
        ' non-numeric "1+".
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    ''' <summary>
    ''' This follows the same pattern as mn1 with the mark on lbTel2. Dropping any of the "0"
    ''' assignments would leave an earlier mark standing.
    ''' </summary>
    Private Sub mn2_Click(sender As System.Object, e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn3_Click(sender As System.Object, e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    ''' <summary>
    ''' btOef has tile rows for this counter only at "0+", "10" and "20". Any other value leaves the
    ''' tiles as the last row set them.
    ''' </summary>
    Private Sub mn4_Click(sender As System.Object, e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    ''' <summary>
    ''' As with mn4, btOef knows rows for this counter only at "0+", "10" and "20", here with the
    ''' "&gt;" sign.
    ''' </summary>
    Private Sub mn5_Click(sender As System.Object, e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    ''' <summary>
    ''' This counter has four rows in btOef: "0+", "10", "20" and "30".
    ''' </summary>
    Private Sub mn6_Click(sender As System.Object, e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    ''' <summary>
    ''' Exercise 7 does not go through btOef. The tick empties the boxes of Panel02 and highlights
    ''' tb1 instead.
    ''' </summary>
    Private Sub mn7_Click(sender As System.Object, e As System.EventArgs) Handles mn7.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "1+"
        lbTel8.Text = "0"
    End Sub

    ''' <summary>
    ''' The last counter uses the same rule. Adding a ninth counter means adding its "0" to every
    ''' handler as well.
    ''' </summary>
    Private Sub mn8_Click(sender As System.Object, e As System.EventArgs) Handles mn8.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the process at once, so FormClosing and FormClosed are not raised and Dispose is
    ''' not called. No shutdown step may rely on them.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' This is the same immediate exit as the stop menu item. If one of them gains cleanup work,
    ''' both need it.
    ''' </summary>
    Private Sub btStop_Click_1(sender As System.Object, e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    ''' <summary>
    ''' Lays out the panels, starts the exercise whose counter a menu item set to "1+", and turns the
    ''' goedx and foutx signs of the answer handlers into the score, the feedback and the next step.
    ''' </summary>
    Private Sub Timer100_Tick(sender As System.Object, e As System.EventArgs) Handles Timer100.Tick
        ' The panels are moved back on every tick, so any other position is undone within one
        ' tick. While tbNaam is empty, focus is pulled back to it on each tick.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(0, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' The reset runs only on a tick where some counter reads exactly "1+". The next block
        ' changes that counter, so the reset runs once per menu choice. For example, after mn4 the
        ' counter reads "1+", this block resets, the counter becomes "0+", and the next tick skips
        ' this block.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" _
            Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" Then
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
            ' The stored counts and their labels are zeroed together, so the screen starts in step
            ' with the fields.
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            ' The name is built into these feedback texts only at exercise start. A name changed
            ' later shows up only after the next menu choice.
            raad1.Text = "juist, " & tbNaam.Text & " !  doe zo voort."
            raad2.Text = "goed, " & tbNaam.Text & " !  doe zo voort."
            raad3.Text = "fout, " & tbNaam.Text & ", pro-beer nog eens."
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            fout1.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            fout1a.Visible = False
            getal.Text = ""
            getal.Visible = False
            hulp.Visible = False
            ' exercises 1 to 6 on the rows of Panel01 (3 on the ten field alone), 7 on Panel02, 8 on Panel03
            Panel01.Visible = lbTel7.Text <> "1+" And lbTel8.Text <> "1+"
            Panel02.Visible = lbTel7.Text = "1+"
            Panel03.Visible = lbTel8.Text = "1+"
            ' Only exercise 3 hides Panel1d and shows lbx and the help button.
            Panel1d.Visible = lbTel3.Text <> "1+"
            lbx.Visible = lbTel3.Text = "1+"
            bthulp.Visible = lbTel3.Text = "1+"
        End If

        ' The ElseIf chain starts at most one exercise per tick. If two counters read "1+", the
        ' lower-numbered one wins and the other is handled on the next tick.
        If lbTel1.Text = "1+" Then
            ' "0+" takes the counter out of the "1+" gate. It is also the value btOef matches for
            ' the first row of this exercise.
            lbTel1.Text = "0+"
            Titel.Text = "van min-der naar meer"
            btOef_Click(btOef, e)
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "0+"
            Titel.Text = "van meer naar min-der"
            btOef_Click(btOef, e)
        ElseIf lbTel3.Text = "1+" Then
            ' Exercise 3 moves to "1" rather than "0+". No tile row in btOef matches that, so
            ' btOef only clears the answer row and hides its buttons.
            lbTel3.Text = "1"
            Titel.Text = "het tien-veld"
            lbx.Text = "2"
            btOef_Click(btOef, e)
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "0+"
            Titel.Text = "van min-der naar meer  <"
            btOef_Click(btOef, e)
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "0+"
            Titel.Text = "van meer naar min-der  >"
            btOef_Click(btOef, e)
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "0+"
            Titel.Text = "met  <  en  >"
            btOef_Click(btOef, e)
        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            Titel.Text = "er-voor, er-na, er-tus-sen"
            vakjesLeeg(Panel02)
            tb1.BackColor = Color.LightYellow
            tb1.Focus()
        ElseIf lbTel8.Text = "1+" Then
            ' Like exercise 7, exercise 8 starts from empty boxes, here on Panel03, with tb1a
            ' highlighted and focused.
            lbTel8.Text = "1"
            Titel.Text = "op de ge-tal-len-as"
            vakjesLeeg(Panel03)
            tb1a.BackColor = Color.LightYellow
            tb1a.Focus()
        End If

        ' A sound is set only while aan is showing. btUit shows aan and btAan hides it, so those
        ' buttons switch the sound.
        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If

        ' goedx is tested before foutx. If both were showing, this tick handles only the right
        ' answer and leaves foutx for the next tick. Each sign is hidden as soon as it is handled,
        ' so the same answer is not scored on a later tick.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            raad3.Visible = False
            getal.Visible = False
            klikX.Visible = True
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
            ' After goed2 or goed2a the second praise text is shown, otherwise the first.
            If goed2.Visible = True Or goed2a.Visible = True Then
                raad2.Visible = True
            Else
                raad1.Visible = True
            End If
            ' goed3a closes a row: the next one waits for btOef
            btOef.Visible = goed3a.Visible
            ' exercise 8 uses its boxes again from steps 11, 21 and 31 on
            If lbTel8.Text = "11" Or lbTel8.Text = "21" Or lbTel8.Text = "31" Then vakjesLeeg(Panel03)
            ' Timer1500 is enabled only here, after a right answer.
            Timer1500.Enabled = True
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad3.Visible = True
            ' The number is shown with the wrong-answer text only when getal holds text. The
            ' exercise reset empties it.
            getal.Visible = getal.Text <> ""
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If
    End Sub

    ''' <summary>
    ''' Clears and colours every TextBox directly inside the panel, except boxes whose name ends in
    ''' "x". Controls inside nested containers are not reached, because only the panel's own
    ''' Controls list is walked.
    ''' </summary>
    Private Sub vakjesLeeg(ByVal paneel As Panel)
        For Each vak As Control In paneel.Controls
            If TypeOf vak Is TextBox And Not vak.Name.EndsWith("x") Then
                vak.Text = ""
                vak.BackColor = Color.LemonChiffon
            End If
        Next
    End Sub

    ''' <summary>
    ''' Empties the row lb0a to lb10a and puts the numbers and signs of the next row on the tiles
    ''' lb1 to lb11, from left to right ("." leaves a tile out).
    ''' </summary>
    Private Sub btOef_Click(sender As System.Object, e As System.EventArgs) Handles btOef.Click
        ' btOef hides itself and goed3a. The tick shows btOef again only while goed3a is visible,
        ' so the button cannot be used twice for one row.
        btOef.Visible = False
        goed3a.Visible = False
        klikX.Visible = False
        raad1.Visible = False
        raad2.Visible = False
        For Each vak As Label In New Label() {lb0a, lb1a, lb2a, lb3a, lb4a, lb5a, lb6a, lb7a, lb8a, lb9a, lb10a}
            vak.Text = ""
        Next
        ' The first matching counter text picks the row, checking counters 1, 2, 4, 5 and 6 in
        ' that order. If no counter matches, tegels stays empty and the tiles keep their last row.
        Dim tegels As String = ""
        If lbTel1.Text = "0+" Then
            tegels = "5 6 4 2 7 3 0 10 8 1 9"
        ElseIf lbTel1.Text = "10" Then
            tegels = ". . 4 10 6 - 0 8 2 . ."
        ElseIf lbTel1.Text = "20" Then
            tegels = ". . 10 7 3 - 5 1 9 . ."
        ElseIf lbTel1.Text = "30" Then
            tegels = ". . . 6 0 - 9 3 . . ."
        ElseIf lbTel1.Text = "40" Then
            tegels = ". . . 8 2 - 4 1 . . ."
        ElseIf lbTel1.Text = "50" Then
            tegels = ". . . 5 8 - 0 3 . . ."
        ElseIf lbTel1.Text = "60" Then
            tegels = ". . 8 10 2 4 0 6 . . ."
        ElseIf lbTel1.Text = "70" Then
            tegels = ". . . 5 1 9 3 7 . . ."
        ElseIf lbTel1.Text = "80" Then
            tegels = ". . 8 3 6 2 0 10 . . ."
        ElseIf lbTel1.Text = "90" Then
            tegels = ". . 2 7 1 10 8 4 0 . ."
        ElseIf lbTel2.Text = "0+" Then
            tegels = "5 4 6 2 7 3 0 10 8 1 9"
        ElseIf lbTel2.Text = "10" Then
            tegels = ". . 4 10 6 - 0 8 2 . ."
        ElseIf lbTel2.Text = "20" Then
            tegels = ". . 10 7 3 - 5 1 9 . ."
        ElseIf lbTel2.Text = "30" Then
            tegels = ". . . 6 0 - 9 3 . . ."
        ElseIf lbTel2.Text = "40" Then
            tegels = ". . . 8 2 - 4 1 . . ."
        ElseIf lbTel2.Text = "50" Then
            tegels = ". . . 5 8 - 0 3 . . ."
        ElseIf lbTel2.Text = "60" Then
            tegels = ". . 8 10 2 4 0 6 . . ."
        ElseIf lbTel2.Text = "70" Then
            tegels = ". . . 5 1 9 3 7 . . ."
        ElseIf lbTel2.Text = "80" Then
            tegels = ". . 8 3 6 2 0 10 . . ."
        ElseIf lbTel2.Text = "90" Then
            tegels = ". . 3 7 1 10 8 4 0 . ."
        ElseIf lbTel4.Text = "0+" Then
            tegels = ". . 8 10 7 < 5 6 3 . ."
        ElseIf lbTel4.Text = "10" Then
            tegels = ". . 6 8 2 < 9 3 5 . ."
        ElseIf lbTel4.Text = "20" Then
            tegels = ". . 6 4 0 < 8 10 2 . ."
        ElseIf lbTel5.Text = "0+" Then
            tegels = ". . 8 10 7 > 5 6 3 . ."
        ElseIf lbTel5.Text = "10" Then
            tegels = ". . 7 8 2 > 9 3 5 . ."
        ElseIf lbTel5.Text = "20" Then
            tegels = ". . 6 4 0 > 8 10 2 . ."
        ElseIf lbTel6.Text = "0+" Then
            tegels = ". 4 6 10 < . 8 5 9 . ."
        ElseIf lbTel6.Text = "10" Then
            tegels = ". 7 2 10 . > 8 5 9 . ."
        ElseIf lbTel6.Text = "20" Then
            tegels = ". 4 2 8 . > 6 0 10 . ."
        ElseIf lbTel6.Text = "30" Then
            tegels = ". 2 4 8 < . 6 0 10 . ."
        End If
        ' Every row string holds exactly eleven space-separated tokens, one per tile, and the loop
        ' reads indexes 0 to 10. For example, "5 6 4 2 7 3 0 10 8 1 9" puts "5" on lb1 and "10" on
        ' lb8.
        If tegels <> "" Then
            Dim tekst() As String = tegels.Split(" "c)
            Dim tegel() As Label = {lb1, lb2, lb3, lb4, lb5, lb6, lb7, lb8, lb9, lb10, lb11}
            For i As Integer = 0 To 10
                tegel(i).Text = tekst(i)
                ' A "." tile is hidden but keeps "." as its text.
                tegel(i).Visible = tekst(i) <> "."
            Next
        End If
    End Sub

    Private Sub bthulp_Click(sender As System.Object, e As System.EventArgs) Handles bthulp.Click
        ' Each click flips the help panel, so it can be opened and closed from the same button.
        hulp.Visible = Not hulp.Visible
    End Sub

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Both the first and family name must be filled. On success only lbTel1 is set to "1+",
        ' and the next Timer100 tick starts exercise 1.
        If tbNaam.Text <> "" And tbFam.Text <> "" Then
            naampanel.Visible = False
            lbEv2.Text = tbNaam.Text & " !"
            lbTel1.Text = "1+"
        Else
            ' If either name is missing, a prompt and its OK button are shown instead, and the
            ' name panel stays open.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus goes to the family name only when the first name is filled. Otherwise the tick's
        ' focus rule puts it back in tbNaam.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click, mnWebstek.Click
        ' The browser control goes to whatever address is in tbCyrono at click time. The same
        ' handler serves the link and the menu item.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' btAan and btUit swap visibility, so exactly one of them shows, along with the uit or aan
        ' sign that the tick reads for sound.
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

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub

End Class
