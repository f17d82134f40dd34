' Runs a listening exercise: a word set chosen from the menu items mn1 to mn5 is loaded into four
' labels with a matching audio file, and the player's answers are scored. The menu handlers only
' mark the chosen set by writing "1+" into one lbTel label and "0" into the other four. Timer100's
' tick does all the work by polling label text and control visibility. On the first tick after a
' choice it resets scores, prompts and panels, then lowers the marker to "1" so the reset runs
' only once. Controls goedx, foutx and goed1 to goed3 act as flags that the tick reads: it plays a
' feedback sound, updates the score labels, switches the prompts and starts Timer2000 or
' Timer4000.
Partial Public Class spiegelbeeldwoorden_auditief
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents lbEv3 As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
    Friend WithEvents Panel1b As System.Windows.Forms.Panel
    ''' <summary>
    ''' The tick reads the visibility of goed1, goed2 and goed3 as state flags; each one selects a
    ''' different prompt and timer.
    ''' </summary>
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Each menu handler leaves exactly one lbTel label non-zero, so the tick's If/ElseIf chains
    ''' always find a single chosen set; "1+" means the set is still waiting for its reset.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click

        End
    End Sub

    Private Sub btStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub


    ''' <summary>
    ''' Runs on every tick, so all layout and state changes below are reapplied continuously rather
    ''' than once when the form is shown.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick

        ' Fixed positions are written on each tick, so these panels keep these coordinates
        ' whatever the designer or other code set.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' The three evaluation labels share one column at x = 599 that is 379 wide and reaches x =
        ' 978; lbEv1 spans y 2 to 302, which is exactly where lbEv2 begins.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)

        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        ' While the name box is empty, focus is pulled back to it on every tick, and the prompts
        ' below then contain only the punctuation around the missing name.
        If (tbNaam.Text = "") Then
            tbNaam.Focus()
        End If

        ' Reset block that runs only while a marker still reads "1+"; the branch below changes it
        ' to "1", so a menu choice triggers this block exactly once.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or _
           lbTel5.Text = "1+" Then

            audio.Visible = False

            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False

            ' The player's name is built into the prompt texts here, so a name typed later appears
            ' only after the next menu choice.
            raad0.Text = "klik  op  de  juis-te  wit-te  drie-hoek, " & tbNaam.Text & " !"
            raad3.Text = "fout, " & tbNaam.Text & ", pro-beer het nog eens."

            audio1.URL = "C:\Cyrono-cd\Geluiden\Uitleg.mp3"

            lb1.BackColor = Color.LightCyan
            lb2.BackColor = Color.LightCyan
            lb3.BackColor = Color.LightCyan
            lb4.BackColor = Color.LightCyan

            lb1a.Text = ""
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""

            Panel1.Visible = True
            Panel2.Visible = True
            Panel3.Visible = True

            Panel1b.Visible = False
            mnInfo.Visible = False

            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            fout1.Visible = False

            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False

            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"

            ' The counter fields are zeroed together with their labels, so the score functions
            ' start again from zero for the new set.
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0

            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False

        End If

        ' This must follow the reset block: if the marker were lowered to "1" first, the reset
        ' test above would no longer match. For example, after mn3 the reset runs, lbTel3 becomes
        ' "1", and reuk, keur, teug and geut are loaded with teug.mp3.
        If lbTel1.Text = "1+" Then

            lbTel1.Text = "1"
            ' Only set 1 makes mnInfo visible again after the reset hid it; the other sets leave
            ' it hidden.
            mnInfo.Visible = True
            audio.Visible = True
            raad1.Text = "juist, " & tbNaam.Text & " !  doe zo voort."
            audio.URL = "C:\Cyrono-cd\Geluiden\lig.mp3"
            lb1.Text = "gil"
            lb2.Text = "lig"
            lb3.Text = "lip"
            lb4.Text = "pil"

        ElseIf lbTel2.Text = "1+" Then

            lbTel2.Text = "1"
            audio.Visible = True
            raad1.Text = "knap, " & tbNaam.Text & " !  doe zo voort."
            audio.URL = "C:\Cyrono-cd\Geluiden\loop.mp3"
            lb1.Text = "koop"
            lb2.Text = "pook"
            lb3.Text = "pool"
            lb4.Text = "loop"

        ElseIf lbTel3.Text = "1+" Then

            lbTel3.Text = "1"
            audio.Visible = True
            raad1.Text = "bra-vo, " & tbNaam.Text & " !  doe zo voort."
            audio.URL = "C:\Cyrono-cd\Geluiden\teug.mp3"
            lb1.Text = "reuk"
            lb2.Text = "keur"
            lb3.Text = "teug"
            lb4.Text = "geut"

        ElseIf lbTel4.Text = "1+" Then

            lbTel4.Text = "1"
            audio.Visible = True
            raad1.Text = "flink zo, " & tbNaam.Text & " !  doe zo voort."
            audio.URL = "C:\Cyrono-cd\Geluiden\lat.mp3"
            lb1.Text = "kat"
            lb2.Text = "tak"
            lb3.Text = "tal"
            lb4.Text = "lat"

        ElseIf lbTel5.Text = "1+" Then

            lbTel5.Text = "1"
            audio.Visible = True
            raad1.Text = "goed zo, " & tbNaam.Text & " !  doe zo voort."
            audio.URL = "C:\Cyrono-cd\Geluiden\guit.mp3"
            lb1.Text = "kuil"
            lb2.Text = "luik"
            lb3.Text = "guit"
            lb4.Text = "tuig"

        End If

        ' The feedback sound is chosen before the scoreboard block hides goedx and foutx; in the
        ' other order neither flag would still be visible. Sound is only set while aan is visible.
        If goedx.Visible = True And aan.Visible = True Then

            audio2.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"

        ElseIf foutx.Visible = True And aan.Visible = True Then

            audio2.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"

        End If

        '--------------scorebord---------------------------
        If goedx.Visible = True Then

            ' goedx and foutx are hidden as soon as they are handled, so each flag adds to the
            ' score once and not on every tick.
            goedx.Visible = False
            fout1.Visible = False
            Panel1b.Visible = True
            lb1.BackColor = Color.LightCyan
            lb2.BackColor = Color.LightCyan
            lb3.BackColor = Color.LightCyan
            lb4.BackColor = Color.LightCyan
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()


        ElseIf foutx.Visible = True Then

            ' A wrong answer shows raad3 and hides Panel1b, but leaves the word labels' colours
            ' unchanged.
            foutx.Visible = False
            raad3.Visible = True
            Panel1b.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()


        End If

        ' Only one branch runs: goed1 takes priority over goed2 and goed3. goed1 shows raad1 and
        ' starts Timer2000, while goed2 and goed3 both show raad2 and start Timer4000.
        If goed1.Visible = True Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            audio.Visible = False
            Panel2.Visible = False
            Panel1b.Visible = True
            Timer2000.Enabled = True

        ElseIf goed2.Visible = True Then

            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            audio.Visible = False
            Panel2.Visible = False
            Panel1b.Visible = True
            Timer4000.Enabled = True

        ElseIf goed3.Visible = True Then

            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            audio.Visible = False
            Panel2.Visible = False
            Panel1b.Visible = True
            Timer4000.Enabled = True

        End If

        ' The text of raad2 depends on which goed flag is visible (blue words for goed2, red for
        ' goed3) and on the first non-zero lbTel label. For example, goed3 visible with lbTel3 =
        ' "1" gives the pri-ma message about the red words.
        If goed2.Visible = True And lbTel1.Text <> "0" Then

            raad2.Text = "goed, " & tbNaam.Text & " !  lees de twee blau-we woor-den."

        ElseIf goed2.Visible = True And lbTel2.Text <> "0" Then

            raad2.Text = "mooi, " & tbNaam.Text & " !  lees de twee blau-we woor-den."

        ElseIf goed2.Visible = True And lbTel3.Text <> "0" Then

            raad2.Text = "pri-ma, " & tbNaam.Text & " !  lees de twee blau-we woor-den."

        ElseIf goed2.Visible = True And lbTel4.Text <> "0" Then

            raad2.Text = "bra-vo, " & tbNaam.Text & " !  lees de twee blau-we woor-den."

        ElseIf goed2.Visible = True And lbTel5.Text <> "0" Then

            raad2.Text = "fijn zo, " & tbNaam.Text & " !  lees de twee blau-we woor-den."

        ElseIf goed3.Visible = True And lbTel1.Text <> "0" Then

            raad2.Text = "goed, " & tbNaam.Text & " !  lees de twee ro-de woor-den."

        ElseIf goed3.Visible = True And lbTel2.Text <> "0" Then

            raad2.Text = "mooi, " & tbNaam.Text & " !  lees de twee ro-de woor-den."

        ElseIf goed3.Visible = True And lbTel3.Text <> "0" Then

            raad2.Text = "pri-ma, " & tbNaam.Text & " !  lees de twee ro-de woor-den."

        ElseIf goed3.Visible = True And lbTel4.Text <> "0" Then

            raad2.Text = "bra-vo, " & tbNaam.Text & " !  lees de twee ro-de woor-den."

        ElseIf goed3.Visible = True And lbTel5.Text <> "0" Then

            raad2.Text = "fijn zo, " & tbNaam.Text & " !  lees de twee ro-de woor-den."

        End If

    End Sub
End Class
