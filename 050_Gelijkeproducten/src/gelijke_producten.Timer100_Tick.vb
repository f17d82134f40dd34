' Runs a multiplication exercise form from one timer handler that re-evaluates its whole state on
' every tick. Progress is kept in the text of five counter labels, lbTel1 to lbTel5, one per
' exercise set. The text "1+" requests a full reset and the start of that set, and numeric texts
' select which worked line or factor field to reveal. Marker controls such as goedx, foutx, goed1
' to goed3b and fout1 to fout1b are only read and hidden here, and are turned into sound, score
' updates and feedback messages. The steps run in a fixed order: layout, reset and set-up, sound,
' scoring, feedback, hints, then the reveal tables, and later steps rely on what earlier ones
' wrote in the same tick.
Partial Public Class gelijke_producten
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Timer100 tick and re-evaluates everything below each time, so any block whose
    ''' condition stays true repeats on the next tick until something changes that condition.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' Panels and lists are pinned to fixed positions and sizes on every tick, so any other
        ' layout setting for these controls is overridden here; changing a layout means changing
        ' these numbers.
        evaluatiepanel.Location = New System.Drawing.Point(10, 30)
        webpanel.Location = New System.Drawing.Point(10, 0)
        naampanel.Location = New System.Drawing.Point(0, 0)
        auteurspanel.Location = New System.Drawing.Point(0, 0)
        ' The three evaluation lists share x 599 and width 379 and stack edge to edge: lbEv1 spans
        ' y 2 to 302, lbEv2 spans 302 to 423 and lbEv3 spans 423 to 598, so resizing one means
        ' shifting the ones below it.
        lbEv1.Location = New System.Drawing.Point(599, 2)
        lbEv2.Location = New System.Drawing.Point(599, 302)
        lbEv3.Location = New System.Drawing.Point(599, 423)
        lbEv1.Size = New System.Drawing.Size(379, 300)
        lbEv2.Size = New System.Drawing.Size(379, 121)
        lbEv3.Size = New System.Drawing.Size(379, 175)

        ' Keeps focus in the name box for as long as it is empty, because the name is concatenated
        ' into every message below; once any text is entered, focus is left alone.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' Any counter holding "1+" means a set is being started, so the whole form is first
        ' returned to a neutral state: button captions, line colours and texts, markers, messages
        ' and the score values. The plain Or evaluates all five comparisons, which has no side
        ' effects here.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" _
            Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Then
            ' This text is always replaced by the set-up chain below, because that chain tests the
            ' same five "1+" conditions.
            raad3.Text = "Fout, " + tbNaam.Text + " !      Probeer opnieuw."
            ' Shows btAan and aan and hides btUit and uit; aan.Visible is the flag the sound step
            ' below checks, so a restart re-enables sound.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            ' Panels and the title are hidden here, and the set-up branch below re-shows only the
            ' ones its set needs; this is why the reset must run before that chain. Panel2a and
            ' Panel2b are not touched here, and the set 3 and set 4 branches set both explicitly.
            auteurspanel.Visible = False
            Panel1.Visible = False
            Panel2.Visible = False
            Panel1a.Visible = False
            mnInfo.Visible = False
            titel.Visible = False
            KlikX.Visible = False
            ' Default button captions are the digits 0 to 10, then x and :. Sets 1 and 2 overwrite
            ' them below, while set 5 keeps these defaults because its branch sets no captions.
            Klik0.Text = "0"
            Klik1.Text = "1"
            Klik2.Text = "2"
            Klik3.Text = "3"
            Klik4.Text = "4"
            Klik5.Text = "5"
            Klik6.Text = "6"
            Klik7.Text = "7"
            Klik8.Text = "8"
            Klik9.Text = "9"
            klik10.Text = "10"
            klik11.Text = "x"
            klik12.Text = ":"
            ' Every worked line goes back to the unrevealed colours; the reveal tables at the end
            ' switch a single line to red on Aqua when its counter value comes up.
            lb1.BackColor = Color.LemonChiffon
            lb2.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon
            lb5.BackColor = Color.LemonChiffon
            lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon
            lb8.BackColor = Color.LemonChiffon
            lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
            lb11.BackColor = Color.LemonChiffon
            lb12.BackColor = Color.LemonChiffon
            lb13.BackColor = Color.LemonChiffon
            lb14.BackColor = Color.LemonChiffon
            lb15.BackColor = Color.LemonChiffon
            lb16.BackColor = Color.LemonChiffon
            lb17.BackColor = Color.LemonChiffon
            lb18.BackColor = Color.LemonChiffon
            lb19.BackColor = Color.LemonChiffon
            lb20.BackColor = Color.LemonChiffon
            lb1.ForeColor = Color.Blue
            lb2.ForeColor = Color.Blue
            lb3.ForeColor = Color.Blue
            lb4.ForeColor = Color.Blue
            lb5.ForeColor = Color.Blue
            lb6.ForeColor = Color.Blue
            lb7.ForeColor = Color.Blue
            lb8.ForeColor = Color.Blue
            lb9.ForeColor = Color.Blue
            lb10.ForeColor = Color.Blue
            lb11.ForeColor = Color.Blue
            lb12.ForeColor = Color.Blue
            lb13.ForeColor = Color.Blue
            lb14.ForeColor = Color.Blue
            lb15.ForeColor = Color.Blue
            lb16.ForeColor = Color.Blue
            lb17.ForeColor = Color.Blue
            lb18.ForeColor = Color.Blue
            lb19.ForeColor = Color.Blue
            lb20.ForeColor = Color.Blue
            ' lb2 to lb20 are blanked but lb1 is not. Sets 1, 2 and 5 write their opening line
            ' into lb1 in the branch below, while sets 3 and 4 leave lb1 as it was.
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
            lb11.Text = ""
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
            lb17.Text = ""
            lb18.Text = ""
            lb19.Text = ""
            lb20.Text = ""
            t0.Text = ""
            e0.Text = ""
            ' All right and wrong markers are cleared so that the feedback steps later in this
            ' tick do not react to an answer given in the previous set.
            fout1.Visible = False
            fout1a.Visible = False
            fout1b.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False
            ' Only the opening prompt raad0 stays visible; raad1 to raad3 are shown again by the
            ' feedback steps once an answer is marked.
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' The score labels and the Goed, Fout, Totaal and op fields are zeroed together, so a
            ' restart always begins with a fresh score.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' The evaluation panel and its three pictures are hidden; nothing in this handler
            ' makes them visible again.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False


        End If

        ' The set-up chain finds the first counter still holding "1+" and changes it to "1". That
        ' stops the reset above from firing again on the next tick, and that set's texts and
        ' panels are prepared. ElseIf means only one set starts per tick: if two counters held
        ' "1+", the second would start on the next tick, after another full reset.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            ' Set 1 puts thirteen products on the buttons: 4, 6, 8, 9, 10, 12, 16, 18, 20, 24, 30,
            ' 36 and 40. The lbTel1 reveal table below uses exactly these thirteen products, and
            ' lb1 shows the first exercise without its answer.
            raad0.Text = tbNaam.Text + ", 13 uitkomsten voor 48 oefeningen."
            raad1.Text = "Juist, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad2.Text = "Goed, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " + tbNaam.Text + " !  Probeer opnieuw."
            ' Panel1 and mnInfo are shown again after the reset hid them; mnInfo is made visible
            ' only in this branch.
            Panel1.Visible = True
            mnInfo.Visible = True
            lb1.Text = "1 x 6"
            Klik0.Text = "4"
            Klik1.Text = "6"
            Klik2.Text = "8"
            Klik3.Text = "9"
            Klik4.Text = "10"
            Klik5.Text = "12"
            Klik6.Text = "16"
            Klik7.Text = "18"
            Klik8.Text = "20"
            Klik9.Text = "24"
            klik10.Text = "30"
            klik11.Text = "36"
            klik12.Text = "40"

        ElseIf lbTel2.Text = "1+" Then
            ' Set 2 shows Panel1 together with Panel1a and puts the digits 0 to 9 on the first ten
            ' buttons, with +, x and : on the last three. lb1 opens with 1 x 10 unanswered.
            lbTel2.Text = "1"
            Panel1.Visible = True
            raad0.Text = tbNaam.Text + ", kijk wat met de factoren gebeurt."
            raad1.Text = "Prima, " + tbNaam.Text + " !  Je bent goed bezig."
            raad2.Text = "Bravo, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " + tbNaam.Text + " !  Probeer opnieuw."
            Panel1a.Visible = True
            lb1.Text = "1 x 10"
            Klik0.Text = "0"
            Klik1.Text = "1"
            Klik2.Text = "2"
            Klik3.Text = "3"
            Klik4.Text = "4"
            Klik5.Text = "5"
            Klik6.Text = "6"
            Klik7.Text = "7"
            Klik8.Text = "8"
            Klik9.Text = "9"
            klik10.Text = "+"
            klik11.Text = "x"
            klik12.Text = ":"

        ElseIf lbTel3.Text = "1+" Then
            ' Sets 3 and 4 share Panel2 and differ only in the sub-panel shown, Panel2a for set 3
            ' and Panel2b for set 4. Both are set explicitly because the reset leaves them alone.
            lbTel3.Text = "1"
            Panel2.Visible = True
            Panel2a.Visible = True
            Panel2b.Visible = False
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            raad1.Text = "Proficiat, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Prachtig, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het voorbeeld en probeer opnieuw."
            titel.Visible = True
            hulp2a.Visible = False
            ' This is the starting state of the factor chain for set 3: oef0c holds 10, fac1c
            ' holds 1 and fac2c holds a question mark. fac3c to fac8c are emptied so the rows at
            ' the end can fill them one field per counter step.
            oef0c.Text = "10"
            fac1c.Text = "1"
            fac2c.Text = "?"
            fac3c.Text = ""
            fac4c.Text = ""
            fac5c.Text = ""
            fac6c.Text = ""
            fac7c.Text = ""
            fac8c.Text = ""

        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            Panel2.Visible = True
            Panel2a.Visible = False
            Panel2b.Visible = True
            ' Set 4 mirrors set 3 on the d-suffixed controls, with prod1d in place of oef0c and
            ' hulp3a as its hint box instead of hulp2a.
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1.Text = "Flink zo, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Mooi zo, " & tbNaam.Text & " !  Je bent goed bezig."
            raad3.Text = "Fout, " & tbNaam.Text & " !      Probeer opnieuw."
            titel.Visible = True
            hulp3a.Visible = False
            prod1d.Text = "10"
            fac1d.Text = "1"
            fac2d.Text = "?"
            fac3d.Text = ""
            fac4d.Text = ""
            fac5d.Text = ""
            fac6d.Text = ""
            fac7d.Text = ""
            fac8d.Text = ""

        ElseIf lbTel5.Text = "1+" Then
            ' Set 5 reuses Panel1 and the worked lines as set 1 does, but lb1 starts with the
            ' first factor missing (? x 6 = 6). The button captions stay at the reset defaults.
            lbTel5.Text = "1"
            Panel1.Visible = True
            raad0.Text = tbNaam.Text + ", kijk wat met de factoren gebeurt."
            raad1.Text = "Fantastisch, " + tbNaam.Text + " ! Lees wat je nu ziet."
            raad2.Text = "Formidabel, " + tbNaam.Text + " !  Lees wat je nu ziet."
            raad3.Text = "Fout, " + tbNaam.Text + " !  Probeer opnieuw."
            lb1.Text = "? x 6 =   6"

        End If

        ' The sound is chosen before the next block hides the markers; if this step came after it,
        ' goedx and foutx would already be false and no sound would be set. aan.Visible acts as
        ' the sound switch, and goedx is preferred when both markers are visible.
        If goedx.Visible And aan.Visible Then
            ' These paths are absolute, so the wave files must exist at exactly this location on
            ' the machine running the program.
            audio.URL() = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible And aan.Visible Then
            audio.URL() = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If

        ' Scoring handles each marker once: goedx or foutx is hidden in the same step that updates
        ' the labels, so the next tick does not count the same answer again. If both were visible,
        ' goedx is handled on this tick and foutx on the next.
        If goedx.Visible Then
            goedx.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            fout1b.Visible = False
            ' GoedScore, TotaalScore and OpScore are called once each time goedx is found visible,
            ' and their results are written straight into the labels.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible Then
            ' A wrong answer shows raad3 and hides every goed marker and both praise messages, so
            ' the feedback block below cannot also show praise on this tick.
            raad3.Visible = True
            foutx.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' In the praise feedback, goed1, goed1a or goed1b select raad1, while the goed2 and goed3
        ' groups both select raad2. Each branch hides both hint boxes, shows KlikX and enables
        ' Timer1500. The goed markers are not hidden here, so this block runs again on every tick
        ' until the reset or a wrong answer hides them.
        If goed1.Visible = True Or goed1a.Visible = True Or goed1b.Visible = True Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            hulp2a.Visible = False
            hulp3a.Visible = False
            KlikX.Visible = True
            Timer1500.Enabled = True
        ElseIf goed2.Visible = True Or goed2a.Visible = True Or goed2b.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            hulp2a.Visible = False
            hulp3a.Visible = False
            KlikX.Visible = True
            Timer1500.Enabled = True
        ElseIf goed3.Visible = True Or goed3a.Visible = True Or goed3b.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            hulp2a.Visible = False
            hulp3a.Visible = False
            KlikX.Visible = True
            Timer1500.Enabled = True
        End If

        ' The wrong-answer text is written in three layers within one tick, each overriding the
        ' one before: the general text when fout1 is visible, then a text for fout1a or fout1b,
        ' then a step-specific hint in the chain below.
        If fout1.Visible = True Then
            raad3.Text = "Fout, " + tbNaam.Text + " !   Probeer opnieuw."
        End If

        ' fout1a and fout1b each hide fout1, so from the next tick on only their own text is
        ' written. fout1a is tested first and wins when both are visible.
        If fout1a.Visible = True Then
            fout1.Visible = False
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het voorbeeld en probeer opnieuw."
        ElseIf fout1b.Visible = True Then
            fout1.Visible = False
            raad3.Text = "Fout, " + tbNaam.Text + " !   Probeer opnieuw."
        End If

        ' In the hint chain, fout1a goes with the lbTel3 counter and fout1b with lbTel4. The
        ' values 54, 55, 61, 81, 84 and 85 are counter texts from the factor tables at the end. 61
        ' and 81 are the values the counter jumps to after the rows 52 to 58 and 72 to 76, so
        ' those hints appear before the next row's first field is written.
        If fout1a.Visible = True And lbTel3.Text = "54" Then
            hulp2a.Visible = True
            hulp2a.Text = "9  =  3 x 3, dus factor 3 invullen"
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk boven het voorbeeld en probeer opnieuw."
        ElseIf fout1a.Visible = True And lbTel3.Text = "55" Then
            hulp2a.Visible = True
            hulp2a.Text = "Ik deelde 9 door 3, dus nu 3 keer 2."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk boven het voorbeeld en probeer opnieuw."
        ElseIf fout1a.Visible = True And lbTel3.Text = "61" Then
            hulp2a.Visible = True
            hulp2a.Text = "   12 + 12   =   24         12     =     2 x 6      24     =     4 x ?"
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk boven het voorbeeld en probeer opnieuw."
        ElseIf fout1a.Visible = True And lbTel3.Text = "81" Then
            hulp2a.Visible = True
            hulp2a.Text = "     36   =   40 - 4            40   =   10 x 4       36   =     9 x ?"
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk boven het voorbeeld en probeer opnieuw."
        ElseIf fout1a.Visible And lbTel3.Text = "84" Or fout1a.Visible And lbTel3.Text = "85" Then
            hulp2a.Visible = True
            hulp2a.Text = " 4 = 2x2 en 9 = 3x3, dus  2x3   en   2x3"
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk boven het voorbeeld en probeer opnieuw."
        ElseIf fout1b.Visible And lbTel4.Text = "54" Then
            hulp3a.Visible = True
            hulp3a.Text = "9  =  3 x 3, dus factor 3 invullen"
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het hulpvenster en probeer opnieuw."
        ElseIf fout1b.Visible And lbTel4.Text = "55" Then
            hulp3a.Visible = True
            hulp3a.Text = "Ik deelde 9 door 3, dus nu 3 keer 2."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het hulpvenster en probeer opnieuw."
        ElseIf fout1b.Visible And lbTel4.Text = "61" Then
            hulp3a.Visible = True
            hulp3a.Text = "   12 + 12   =   24         12     =     2 x 6      24     =     4 x ?"
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het hulpvenster en probeer opnieuw."
        ElseIf fout1b.Visible And lbTel4.Text = "81" Then
            hulp3a.Visible = True
            hulp3a.Text = "     36   =   40 - 4            40   =   10 x 4       36   =     9 x ?"
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het hulpvenster en probeer opnieuw."
        ElseIf fout1b.Visible And lbTel4.Text = "84" Or fout1b.Visible And lbTel4.Text = "85" Then
            hulp3a.Visible = True
            hulp3a.Text = " 4 = 2x2 en 9 = 3x3, dus  2x3   en   2x3"
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het hulpvenster en probeer opnieuw."
        End If

        ' This is the reveal table for set 1. When lbTel1 holds one of these values, the matching
        ' line gets its full equation and turns red on Aqua. Each check is a separate If, so all
        ' of them run on every tick, and a revealed line stays revealed until the reset undoes it.
        ' Values 2 to 19 fill lb1 to lb18 with equations for the products 6, 12, 24, 4 and 16.
        If lbTel1.Text = "2" Then lb1.Text = "1 x 6 =   6" : lb1.BackColor = Color.Aqua : lb1.ForeColor = Color.Red
        If lbTel1.Text = "3" Then lb2.Text = "6 x 1 =   6" : lb2.BackColor = Color.Aqua : lb2.ForeColor = Color.Red
        If lbTel1.Text = "4" Then lb3.Text = "3 x 2 =   6" : lb3.BackColor = Color.Aqua : lb3.ForeColor = Color.Red
        If lbTel1.Text = "5" Then lb4.Text = "2 x 3 =   6" : lb4.BackColor = Color.Aqua : lb4.ForeColor = Color.Red
        If lbTel1.Text = "6" Then lb5.Text = "2 x 6 = 12" : lb5.BackColor = Color.Aqua : lb5.ForeColor = Color.Red
        If lbTel1.Text = "7" Then lb6.Text = "6 x 2 = 12" : lb6.BackColor = Color.Aqua : lb6.ForeColor = Color.Red
        If lbTel1.Text = "8" Then lb7.Text = "3 x 4 = 12" : lb7.BackColor = Color.Aqua : lb7.ForeColor = Color.Red
        If lbTel1.Text = "9" Then lb8.Text = "4 x 3 = 12" : lb8.BackColor = Color.Aqua : lb8.ForeColor = Color.Red
        If lbTel1.Text = "10" Then lb9.Text = "4 x 6 = 24" : lb9.BackColor = Color.Aqua : lb9.ForeColor = Color.Red
        If lbTel1.Text = "11" Then lb10.Text = "6 x 4 = 24" : lb10.BackColor = Color.Aqua : lb10.ForeColor = Color.Red
        If lbTel1.Text = "12" Then lb11.Text = "3 x 8 = 24" : lb11.BackColor = Color.Aqua : lb11.ForeColor = Color.Red
        If lbTel1.Text = "13" Then lb12.Text = "8 x 3 = 24" : lb12.BackColor = Color.Aqua : lb12.ForeColor = Color.Red
        If lbTel1.Text = "14" Then lb13.Text = "1 x 4 =   4" : lb13.BackColor = Color.Aqua : lb13.ForeColor = Color.Red
        If lbTel1.Text = "15" Then lb14.Text = "4 x 1 =   4" : lb14.BackColor = Color.Aqua : lb14.ForeColor = Color.Red
        If lbTel1.Text = "16" Then lb15.Text = "2 x 2 =   4" : lb15.BackColor = Color.Aqua : lb15.ForeColor = Color.Red
        If lbTel1.Text = "17" Then lb16.Text = "2 x 8 = 16" : lb16.BackColor = Color.Aqua : lb16.ForeColor = Color.Red
        If lbTel1.Text = "18" Then lb17.Text = "8 x 2 = 16" : lb17.BackColor = Color.Aqua : lb17.ForeColor = Color.Red
        If lbTel1.Text = "19" Then lb18.Text = "4 x 4 = 16" : lb18.BackColor = Color.Aqua : lb18.ForeColor = Color.Red

        ' Values 22 to 39 reuse lb1 to lb18 for the products 8, 18, 30, 9 and 36 and overwrite the
        ' first round's text. The values 20, 21, 40 and 41 have no entry and reveal nothing.
        If lbTel1.Text = "22" Then lb1.Text = "1 x 8 =   8" : lb1.BackColor = Color.Aqua : lb1.ForeColor = Color.Red
        If lbTel1.Text = "23" Then lb2.Text = "8 x 1 =   8" : lb2.BackColor = Color.Aqua : lb2.ForeColor = Color.Red
        If lbTel1.Text = "24" Then lb3.Text = "4 x 2 =   8" : lb3.BackColor = Color.Aqua : lb3.ForeColor = Color.Red
        If lbTel1.Text = "25" Then lb4.Text = "2 x 4 =   8" : lb4.BackColor = Color.Aqua : lb4.ForeColor = Color.Red
        If lbTel1.Text = "26" Then lb5.Text = "2 x 9 = 18" : lb5.BackColor = Color.Aqua : lb5.ForeColor = Color.Red
        If lbTel1.Text = "27" Then lb6.Text = "9 x 2 = 18" : lb6.BackColor = Color.Aqua : lb6.ForeColor = Color.Red
        If lbTel1.Text = "28" Then lb7.Text = "3 x 6 = 18" : lb7.BackColor = Color.Aqua : lb7.ForeColor = Color.Red
        If lbTel1.Text = "29" Then lb8.Text = "6 x 3 = 18" : lb8.BackColor = Color.Aqua : lb8.ForeColor = Color.Red
        If lbTel1.Text = "30" Then lb9.Text = "3 x 10 = 30" : lb9.BackColor = Color.Aqua : lb9.ForeColor = Color.Red
        If lbTel1.Text = "31" Then lb10.Text = "10 x 3 = 30" : lb10.BackColor = Color.Aqua : lb10.ForeColor = Color.Red
        If lbTel1.Text = "32" Then lb11.Text = "5 x 6 = 30" : lb11.BackColor = Color.Aqua : lb11.ForeColor = Color.Red
        If lbTel1.Text = "33" Then lb12.Text = "6 x 5 = 30" : lb12.BackColor = Color.Aqua : lb12.ForeColor = Color.Red
        If lbTel1.Text = "34" Then lb13.Text = "1 x 9 =   9" : lb13.BackColor = Color.Aqua : lb13.ForeColor = Color.Red
        If lbTel1.Text = "35" Then lb14.Text = "9 x 1 =   9" : lb14.BackColor = Color.Aqua : lb14.ForeColor = Color.Red
        If lbTel1.Text = "36" Then lb15.Text = "3 x 3 =   9" : lb15.BackColor = Color.Aqua : lb15.ForeColor = Color.Red
        If lbTel1.Text = "37" Then lb16.Text = "9 x 4 = 36" : lb16.BackColor = Color.Aqua : lb16.ForeColor = Color.Red
        If lbTel1.Text = "38" Then lb17.Text = "4 x 9 = 36" : lb17.BackColor = Color.Aqua : lb17.ForeColor = Color.Red
        If lbTel1.Text = "39" Then lb18.Text = "6 x 6 = 36" : lb18.BackColor = Color.Aqua : lb18.ForeColor = Color.Red

        ' Values 42 to 52, and then 61, cover the products 10, 20 and 40 on lb1 to lb12. That
        ' gives 18 + 18 + 12 = 48 reveals for set 1, and the thirteen distinct products are the
        ' thirteen button captions set for this set. Values 53 to 60 match no line.
        If lbTel1.Text = "42" Then lb1.Text = "1 x 10 = 10" : lb1.BackColor = Color.Aqua : lb1.ForeColor = Color.Red
        If lbTel1.Text = "43" Then lb2.Text = "10 x 1 = 10" : lb2.BackColor = Color.Aqua : lb2.ForeColor = Color.Red
        If lbTel1.Text = "44" Then lb3.Text = "5 x 2 = 10" : lb3.BackColor = Color.Aqua : lb3.ForeColor = Color.Red
        If lbTel1.Text = "45" Then lb4.Text = "2 x 5 = 10" : lb4.BackColor = Color.Aqua : lb4.ForeColor = Color.Red
        If lbTel1.Text = "46" Then lb5.Text = "2 x 10 = 20" : lb5.BackColor = Color.Aqua : lb5.ForeColor = Color.Red
        If lbTel1.Text = "47" Then lb6.Text = "10 x 2 = 20" : lb6.BackColor = Color.Aqua : lb6.ForeColor = Color.Red
        If lbTel1.Text = "48" Then lb7.Text = "5 x 4 = 20" : lb7.BackColor = Color.Aqua : lb7.ForeColor = Color.Red
        If lbTel1.Text = "49" Then lb8.Text = "4 x 5 = 20" : lb8.BackColor = Color.Aqua : lb8.ForeColor = Color.Red
        If lbTel1.Text = "50" Then lb9.Text = "4 x 10 = 40" : lb9.BackColor = Color.Aqua : lb9.ForeColor = Color.Red
        If lbTel1.Text = "51" Then lb10.Text = "10 x 4 = 40" : lb10.BackColor = Color.Aqua : lb10.ForeColor = Color.Red
        If lbTel1.Text = "52" Then lb11.Text = "5 x 8 = 40" : lb11.BackColor = Color.Aqua : lb11.ForeColor = Color.Red
        If lbTel1.Text = "61" Then lb12.Text = "8 x 5 = 40" : lb12.BackColor = Color.Aqua : lb12.ForeColor = Color.Red

        ' Set 2 reveals on odd values only. Values 3 to 39 fill lb1 to lb19 with the products 10,
        ' 12, 24, 18 and 16, and values 43 to 77 plus 81 fill lb1 to lb19 again with 20, 24, 30,
        ' 40 and 36. Even values, 41 and 79 leave the lines unchanged.
        If lbTel2.Text = "3" Then lb1.Text = "1 x 10 = 10" : lb1.BackColor = Color.Aqua : lb1.ForeColor = Color.Red
        If lbTel2.Text = "5" Then lb2.Text = "10 x 1 = 10" : lb2.BackColor = Color.Aqua : lb2.ForeColor = Color.Red
        If lbTel2.Text = "7" Then lb3.Text = "5 x 2 = 10" : lb3.BackColor = Color.Aqua : lb3.ForeColor = Color.Red
        If lbTel2.Text = "9" Then lb4.Text = "2 x 5 = 10" : lb4.BackColor = Color.Aqua : lb4.ForeColor = Color.Red
        If lbTel2.Text = "11" Then lb5.Text = "2 x 6 = 12" : lb5.BackColor = Color.Aqua : lb5.ForeColor = Color.Red
        If lbTel2.Text = "13" Then lb6.Text = "6 x 2 = 12" : lb6.BackColor = Color.Aqua : lb6.ForeColor = Color.Red
        If lbTel2.Text = "15" Then lb7.Text = "3 x 4 = 12" : lb7.BackColor = Color.Aqua : lb7.ForeColor = Color.Red
        If lbTel2.Text = "17" Then lb8.Text = "4 x 3 = 12" : lb8.BackColor = Color.Aqua : lb8.ForeColor = Color.Red
        If lbTel2.Text = "19" Then lb9.Text = "4 x 6 = 24" : lb9.BackColor = Color.Aqua : lb9.ForeColor = Color.Red
        If lbTel2.Text = "21" Then lb10.Text = "6 x 4 = 24" : lb10.BackColor = Color.Aqua : lb10.ForeColor = Color.Red
        If lbTel2.Text = "23" Then lb11.Text = "3 x 8 = 24" : lb11.BackColor = Color.Aqua : lb11.ForeColor = Color.Red
        If lbTel2.Text = "25" Then lb12.Text = "8 x 3 = 24" : lb12.BackColor = Color.Aqua : lb12.ForeColor = Color.Red
        If lbTel2.Text = "27" Then lb13.Text = "2 x 9 = 18" : lb13.BackColor = Color.Aqua : lb13.ForeColor = Color.Red
        If lbTel2.Text = "29" Then lb14.Text = "9 x 2 = 18" : lb14.BackColor = Color.Aqua : lb14.ForeColor = Color.Red
        If lbTel2.Text = "31" Then lb15.Text = "3 x 6 = 18" : lb15.BackColor = Color.Aqua : lb15.ForeColor = Color.Red
        If lbTel2.Text = "33" Then lb16.Text = "6 x 3 = 18" : lb16.BackColor = Color.Aqua : lb16.ForeColor = Color.Red
        If lbTel2.Text = "35" Then lb17.Text = "2 x 8 = 16" : lb17.BackColor = Color.Aqua : lb17.ForeColor = Color.Red
        If lbTel2.Text = "37" Then lb18.Text = "8 x 2 = 16" : lb18.BackColor = Color.Aqua : lb18.ForeColor = Color.Red
        If lbTel2.Text = "39" Then lb19.Text = "4 x 4 = 16" : lb19.BackColor = Color.Aqua : lb19.ForeColor = Color.Red

        ' This second round starts on lb1 again and replaces the first round's text line by line
        ' while keeping the same colours.
        If lbTel2.Text = "43" Then lb1.Text = "2 x 10 = 20" : lb1.BackColor = Color.Aqua : lb1.ForeColor = Color.Red
        If lbTel2.Text = "45" Then lb2.Text = "10 x 2 = 20" : lb2.BackColor = Color.Aqua : lb2.ForeColor = Color.Red
        If lbTel2.Text = "47" Then lb3.Text = "5 x 4 = 20" : lb3.BackColor = Color.Aqua : lb3.ForeColor = Color.Red
        If lbTel2.Text = "49" Then lb4.Text = "4 x 5 = 20" : lb4.BackColor = Color.Aqua : lb4.ForeColor = Color.Red
        If lbTel2.Text = "51" Then lb5.Text = "4 x 6 = 24" : lb5.BackColor = Color.Aqua : lb5.ForeColor = Color.Red
        If lbTel2.Text = "53" Then lb6.Text = "6 x 4 = 24" : lb6.BackColor = Color.Aqua : lb6.ForeColor = Color.Red
        If lbTel2.Text = "55" Then lb7.Text = "3 x 8 = 24" : lb7.BackColor = Color.Aqua : lb7.ForeColor = Color.Red
        If lbTel2.Text = "57" Then lb8.Text = "8 x 3 = 24" : lb8.BackColor = Color.Aqua : lb8.ForeColor = Color.Red
        If lbTel2.Text = "59" Then lb9.Text = "3 x 10 = 30" : lb9.BackColor = Color.Aqua : lb9.ForeColor = Color.Red
        If lbTel2.Text = "61" Then lb10.Text = "10 x 3 = 30" : lb10.BackColor = Color.Aqua : lb10.ForeColor = Color.Red
        If lbTel2.Text = "63" Then lb11.Text = "5 x 6 = 30" : lb11.BackColor = Color.Aqua : lb11.ForeColor = Color.Red
        If lbTel2.Text = "65" Then lb12.Text = "6 x 5 = 30" : lb12.BackColor = Color.Aqua : lb12.ForeColor = Color.Red
        If lbTel2.Text = "67" Then lb13.Text = "4 x 10 = 40" : lb13.BackColor = Color.Aqua : lb13.ForeColor = Color.Red
        If lbTel2.Text = "69" Then lb14.Text = "10 x 4 = 40" : lb14.BackColor = Color.Aqua : lb14.ForeColor = Color.Red
        If lbTel2.Text = "71" Then lb15.Text = "5 x 8 = 40" : lb15.BackColor = Color.Aqua : lb15.ForeColor = Color.Red
        If lbTel2.Text = "73" Then lb16.Text = "8 x 5 = 40" : lb16.BackColor = Color.Aqua : lb16.ForeColor = Color.Red
        If lbTel2.Text = "75" Then lb17.Text = "4 x 9 = 36" : lb17.BackColor = Color.Aqua : lb17.ForeColor = Color.Red
        If lbTel2.Text = "77" Then lb18.Text = "9 x 4 = 36" : lb18.BackColor = Color.Aqua : lb18.ForeColor = Color.Red
        If lbTel2.Text = "81" Then lb19.Text = "6 x 6 = 36" : lb19.BackColor = Color.Aqua : lb19.ForeColor = Color.Red

        ' This is the factor chain for set 3. Each row of seven counter values writes fac2c to
        ' fac8c, one field per value, and the row's last value jumps the counter to the next
        ' decade plus one, e.g. 8 becomes 11 while fac8c gets 5, so row 2 to 8 writes 10, 10, 1,
        ' 5, 2, 2, 5. No check after a jump matches 11, 21, 31 and so on, so the jump causes no
        ' second write in the same tick; a new If for such a value placed below would fire at
        ' once.
        If lbTel3.Text = "2" Then fac2c.Text = "10"
        If lbTel3.Text = "3" Then fac3c.Text = "10"
        If lbTel3.Text = "4" Then fac4c.Text = "1"
        If lbTel3.Text = "5" Then fac5c.Text = "5"
        If lbTel3.Text = "6" Then fac6c.Text = "2"
        If lbTel3.Text = "7" Then fac7c.Text = "2"
        If lbTel3.Text = "8" Then lbTel3.Text = "11" : fac8c.Text = "5"

        ' Rows 12 to 18, 22 to 28 and 32 to 38 keep 10, 10 and 5 in fac2c, fac3c and fac5c and
        ' vary the other fields. For example, row 12 to 18 writes 10, 10, 2, 5, 4, 4, 5 and then
        ' moves the counter to 21.
        If lbTel3.Text = "12" Then fac2c.Text = "10"
        If lbTel3.Text = "13" Then fac3c.Text = "10"
        If lbTel3.Text = "14" Then fac4c.Text = "2"
        If lbTel3.Text = "15" Then fac5c.Text = "5"
        If lbTel3.Text = "16" Then fac6c.Text = "4"
        If lbTel3.Text = "17" Then fac7c.Text = "4"
        If lbTel3.Text = "18" Then lbTel3.Text = "21" : fac8c.Text = "5"

        If lbTel3.Text = "22" Then fac2c.Text = "10"
        If lbTel3.Text = "23" Then fac3c.Text = "10"
        If lbTel3.Text = "24" Then fac4c.Text = "3"
        If lbTel3.Text = "25" Then fac5c.Text = "5"
        If lbTel3.Text = "26" Then fac6c.Text = "6"
        If lbTel3.Text = "27" Then fac7c.Text = "6"
        If lbTel3.Text = "28" Then lbTel3.Text = "31" : fac8c.Text = "5"

        If lbTel3.Text = "32" Then fac2c.Text = "10"
        If lbTel3.Text = "33" Then fac3c.Text = "10"
        If lbTel3.Text = "34" Then fac4c.Text = "4"
        If lbTel3.Text = "35" Then fac5c.Text = "5"
        If lbTel3.Text = "36" Then fac6c.Text = "8"
        If lbTel3.Text = "37" Then fac7c.Text = "8"
        If lbTel3.Text = "38" Then lbTel3.Text = "41" : fac8c.Text = "5"

        ' Row 42 to 48 writes 6, 6, 2, 3, 4, 4, 3 and jumps to 51; the next two rows follow the
        ' same seven-step shape with their own numbers and jump to 61 and 71.
        If lbTel3.Text = "42" Then fac2c.Text = "6"
        If lbTel3.Text = "43" Then fac3c.Text = "6"
        If lbTel3.Text = "44" Then fac4c.Text = "2"
        If lbTel3.Text = "45" Then fac5c.Text = "3"
        If lbTel3.Text = "46" Then fac6c.Text = "4"
        If lbTel3.Text = "47" Then fac7c.Text = "4"
        If lbTel3.Text = "48" Then lbTel3.Text = "51" : fac8c.Text = "3"

        If lbTel3.Text = "52" Then fac2c.Text = "9"
        If lbTel3.Text = "53" Then fac3c.Text = "9"
        If lbTel3.Text = "54" Then fac4c.Text = "2"
        If lbTel3.Text = "55" Then fac5c.Text = "3"
        If lbTel3.Text = "56" Then fac6c.Text = "6"
        If lbTel3.Text = "57" Then fac7c.Text = "6"
        If lbTel3.Text = "58" Then lbTel3.Text = "61" : fac8c.Text = "3"

        If lbTel3.Text = "62" Then fac2c.Text = "6"
        If lbTel3.Text = "63" Then fac3c.Text = "6"
        If lbTel3.Text = "64" Then fac4c.Text = "4"
        If lbTel3.Text = "65" Then fac5c.Text = "3"
        If lbTel3.Text = "66" Then fac6c.Text = "8"
        If lbTel3.Text = "67" Then fac7c.Text = "8"
        If lbTel3.Text = "68" Then lbTel3.Text = "71" : fac8c.Text = "3"

        ' The last two rows are shorter: five values write fac2c to fac6c only, and the fifth
        ' value jumps the counter, 76 to 81 and 86 to 91. These rows do not write fac7c or fac8c.
        If lbTel3.Text = "72" Then fac2c.Text = "8"
        If lbTel3.Text = "73" Then fac3c.Text = "8"
        If lbTel3.Text = "74" Then fac4c.Text = "2"
        If lbTel3.Text = "75" Then fac5c.Text = "4"
        If lbTel3.Text = "76" Then lbTel3.Text = "81" : fac6c.Text = "4"

        If lbTel3.Text = "82" Then fac2c.Text = "4"
        If lbTel3.Text = "83" Then fac3c.Text = "4"
        If lbTel3.Text = "84" Then fac4c.Text = "9"
        If lbTel3.Text = "85" Then fac5c.Text = "6"
        If lbTel3.Text = "86" Then lbTel3.Text = "91" : fac6c.Text = "6"

        ' Set 4 uses the same counter values, numbers and jumps as set 3, but on lbTel4 and the
        ' fac2d to fac8d fields; the two tables match line for line apart from the suffix.
        If lbTel4.Text = "2" Then fac2d.Text = "10"
        If lbTel4.Text = "3" Then fac3d.Text = "10"
        If lbTel4.Text = "4" Then fac4d.Text = "1"
        If lbTel4.Text = "5" Then fac5d.Text = "5"
        If lbTel4.Text = "6" Then fac6d.Text = "2"
        If lbTel4.Text = "7" Then fac7d.Text = "2"
        If lbTel4.Text = "8" Then lbTel4.Text = "11" : fac8d.Text = "5"

        If lbTel4.Text = "12" Then fac2d.Text = "10"
        If lbTel4.Text = "13" Then fac3d.Text = "10"
        If lbTel4.Text = "14" Then fac4d.Text = "2"
        If lbTel4.Text = "15" Then fac5d.Text = "5"
        If lbTel4.Text = "16" Then fac6d.Text = "4"
        If lbTel4.Text = "17" Then fac7d.Text = "4"
        If lbTel4.Text = "18" Then lbTel4.Text = "21" : fac8d.Text = "5"

        If lbTel4.Text = "22" Then fac2d.Text = "10"
        If lbTel4.Text = "23" Then fac3d.Text = "10"
        If lbTel4.Text = "24" Then fac4d.Text = "3"
        If lbTel4.Text = "25" Then fac5d.Text = "5"
        If lbTel4.Text = "26" Then fac6d.Text = "6"
        If lbTel4.Text = "27" Then fac7d.Text = "6"
        If lbTel4.Text = "28" Then lbTel4.Text = "31" : fac8d.Text = "5"

        If lbTel4.Text = "32" Then fac2d.Text = "10"
        If lbTel4.Text = "33" Then fac3d.Text = "10"
        If lbTel4.Text = "34" Then fac4d.Text = "4"
        If lbTel4.Text = "35" Then fac5d.Text = "5"
        If lbTel4.Text = "36" Then fac6d.Text = "8"
        If lbTel4.Text = "37" Then fac7d.Text = "8"
        If lbTel4.Text = "38" Then lbTel4.Text = "41" : fac8d.Text = "5"

        If lbTel4.Text = "42" Then fac2d.Text = "6"
        If lbTel4.Text = "43" Then fac3d.Text = "6"
        If lbTel4.Text = "44" Then fac4d.Text = "2"
        If lbTel4.Text = "45" Then fac5d.Text = "3"
        If lbTel4.Text = "46" Then fac6d.Text = "4"
        If lbTel4.Text = "47" Then fac7d.Text = "4"
        If lbTel4.Text = "48" Then lbTel4.Text = "51" : fac8d.Text = "3"

        If lbTel4.Text = "52" Then fac2d.Text = "9"
        If lbTel4.Text = "53" Then fac3d.Text = "9"
        If lbTel4.Text = "54" Then fac4d.Text = "2"
        If lbTel4.Text = "55" Then fac5d.Text = "3"
        If lbTel4.Text = "56" Then fac6d.Text = "6"
        If lbTel4.Text = "57" Then fac7d.Text = "6"
        If lbTel4.Text = "58" Then lbTel4.Text = "61" : fac8d.Text = "3"

        If lbTel4.Text = "62" Then fac2d.Text = "6"
        If lbTel4.Text = "63" Then fac3d.Text = "6"
        If lbTel4.Text = "64" Then fac4d.Text = "4"
        If lbTel4.Text = "65" Then fac5d.Text = "3"
        If lbTel4.Text = "66" Then fac6d.Text = "8"
        If lbTel4.Text = "67" Then fac7d.Text = "8"
        If lbTel4.Text = "68" Then lbTel4.Text = "71" : fac8d.Text = "3"

        ' As in set 3, these two short rows write only fac2d to fac6d and jump on their fifth
        ' value, 76 to 81 and 86 to 91.
        If lbTel4.Text = "72" Then fac2d.Text = "8"
        If lbTel4.Text = "73" Then fac3d.Text = "8"
        If lbTel4.Text = "74" Then fac4d.Text = "2"
        If lbTel4.Text = "75" Then fac5d.Text = "4"
        If lbTel4.Text = "76" Then lbTel4.Text = "81" : fac6d.Text = "4"

        If lbTel4.Text = "82" Then fac2d.Text = "4"
        If lbTel4.Text = "83" Then fac3d.Text = "4"
        If lbTel4.Text = "84" Then fac4d.Text = "9"
        If lbTel4.Text = "85" Then fac5d.Text = "6"
        If lbTel4.Text = "86" Then lbTel4.Text = "91" : fac6d.Text = "6"

        ' Set 5 reveals the same 48 equations as set 1 on the same lines, but on consecutive
        ' counter values with no gaps between rounds: 2 to 19, then 20 to 37, then 38 to 48 and
        ' 51.
        If lbTel5.Text = "2" Then lb1.Text = "1 x 6 =   6" : lb1.BackColor = Color.Aqua : lb1.ForeColor = Color.Red
        If lbTel5.Text = "3" Then lb2.Text = "6 x 1 =   6" : lb2.BackColor = Color.Aqua : lb2.ForeColor = Color.Red
        If lbTel5.Text = "4" Then lb3.Text = "3 x 2 =   6" : lb3.BackColor = Color.Aqua : lb3.ForeColor = Color.Red
        If lbTel5.Text = "5" Then lb4.Text = "2 x 3 =   6" : lb4.BackColor = Color.Aqua : lb4.ForeColor = Color.Red
        If lbTel5.Text = "6" Then lb5.Text = "2 x 6 = 12" : lb5.BackColor = Color.Aqua : lb5.ForeColor = Color.Red
        If lbTel5.Text = "7" Then lb6.Text = "6 x 2 = 12" : lb6.BackColor = Color.Aqua : lb6.ForeColor = Color.Red
        If lbTel5.Text = "8" Then lb7.Text = "3 x 4 = 12" : lb7.BackColor = Color.Aqua : lb7.ForeColor = Color.Red
        If lbTel5.Text = "9" Then lb8.Text = "4 x 3 = 12" : lb8.BackColor = Color.Aqua : lb8.ForeColor = Color.Red
        If lbTel5.Text = "10" Then lb9.Text = "4 x 6 = 24" : lb9.BackColor = Color.Aqua : lb9.ForeColor = Color.Red
        If lbTel5.Text = "11" Then lb10.Text = "6 x 4 = 24" : lb10.BackColor = Color.Aqua : lb10.ForeColor = Color.Red
        If lbTel5.Text = "12" Then lb11.Text = "3 x 8 = 24" : lb11.BackColor = Color.Aqua : lb11.ForeColor = Color.Red
        If lbTel5.Text = "13" Then lb12.Text = "8 x 3 = 24" : lb12.BackColor = Color.Aqua : lb12.ForeColor = Color.Red
        If lbTel5.Text = "14" Then lb13.Text = "1 x 4 =   4" : lb13.BackColor = Color.Aqua : lb13.ForeColor = Color.Red
        If lbTel5.Text = "15" Then lb14.Text = "4 x 1 =   4" : lb14.BackColor = Color.Aqua : lb14.ForeColor = Color.Red
        If lbTel5.Text = "16" Then lb15.Text = "2 x 2 =   4" : lb15.BackColor = Color.Aqua : lb15.ForeColor = Color.Red
        If lbTel5.Text = "17" Then lb16.Text = "2 x 8 = 16" : lb16.BackColor = Color.Aqua : lb16.ForeColor = Color.Red
        If lbTel5.Text = "18" Then lb17.Text = "8 x 2 = 16" : lb17.BackColor = Color.Aqua : lb17.ForeColor = Color.Red
        If lbTel5.Text = "19" Then lb18.Text = "4 x 4 = 16" : lb18.BackColor = Color.Aqua : lb18.ForeColor = Color.Red

        ' Values 20 to 37 start the second round on lb1 right after 19 filled lb18, overwriting
        ' the first round's text with the products 8, 18, 30, 9 and 36.
        If lbTel5.Text = "20" Then lb1.Text = "1 x 8 =   8" : lb1.BackColor = Color.Aqua : lb1.ForeColor = Color.Red
        If lbTel5.Text = "21" Then lb2.Text = "8 x 1 =   8" : lb2.BackColor = Color.Aqua : lb2.ForeColor = Color.Red
        If lbTel5.Text = "22" Then lb3.Text = "4 x 2 =   8" : lb3.BackColor = Color.Aqua : lb3.ForeColor = Color.Red
        If lbTel5.Text = "23" Then lb4.Text = "2 x 4 =   8" : lb4.BackColor = Color.Aqua : lb4.ForeColor = Color.Red
        If lbTel5.Text = "24" Then lb5.Text = "2 x 9 = 18" : lb5.BackColor = Color.Aqua : lb5.ForeColor = Color.Red
        If lbTel5.Text = "25" Then lb6.Text = "9 x 2 = 18" : lb6.BackColor = Color.Aqua : lb6.ForeColor = Color.Red
        If lbTel5.Text = "26" Then lb7.Text = "3 x 6 = 18" : lb7.BackColor = Color.Aqua : lb7.ForeColor = Color.Red
        If lbTel5.Text = "27" Then lb8.Text = "6 x 3 = 18" : lb8.BackColor = Color.Aqua : lb8.ForeColor = Color.Red
        If lbTel5.Text = "28" Then lb9.Text = "3 x 10 = 30" : lb9.BackColor = Color.Aqua : lb9.ForeColor = Color.Red
        If lbTel5.Text = "29" Then lb10.Text = "10 x 3 = 30" : lb10.BackColor = Color.Aqua : lb10.ForeColor = Color.Red
        If lbTel5.Text = "30" Then lb11.Text = "5 x 6 = 30" : lb11.BackColor = Color.Aqua : lb11.ForeColor = Color.Red
        If lbTel5.Text = "31" Then lb12.Text = "6 x 5 = 30" : lb12.BackColor = Color.Aqua : lb12.ForeColor = Color.Red
        If lbTel5.Text = "32" Then lb13.Text = "1 x 9 =   9" : lb13.BackColor = Color.Aqua : lb13.ForeColor = Color.Red
        If lbTel5.Text = "33" Then lb14.Text = "9 x 1 =   9" : lb14.BackColor = Color.Aqua : lb14.ForeColor = Color.Red
        If lbTel5.Text = "34" Then lb15.Text = "3 x 3 =   9" : lb15.BackColor = Color.Aqua : lb15.ForeColor = Color.Red
        If lbTel5.Text = "35" Then lb16.Text = "9 x 4 = 36" : lb16.BackColor = Color.Aqua : lb16.ForeColor = Color.Red
        If lbTel5.Text = "36" Then lb17.Text = "4 x 9 = 36" : lb17.BackColor = Color.Aqua : lb17.ForeColor = Color.Red
        If lbTel5.Text = "37" Then lb18.Text = "6 x 6 = 36" : lb18.BackColor = Color.Aqua : lb18.ForeColor = Color.Red

        ' Values 38 to 48, and then 51, cover the products 10, 20 and 40 on lb1 to lb12; 49 and 50
        ' match no line.
        If lbTel5.Text = "38" Then lb1.Text = "1 x 10 = 10" : lb1.BackColor = Color.Aqua : lb1.ForeColor = Color.Red
        If lbTel5.Text = "39" Then lb2.Text = "10 x 1 = 10" : lb2.BackColor = Color.Aqua : lb2.ForeColor = Color.Red
        If lbTel5.Text = "40" Then lb3.Text = "5 x 2 = 10" : lb3.BackColor = Color.Aqua : lb3.ForeColor = Color.Red
        If lbTel5.Text = "41" Then lb4.Text = "2 x 5 = 10" : lb4.BackColor = Color.Aqua : lb4.ForeColor = Color.Red
        If lbTel5.Text = "42" Then lb5.Text = "2 x 10 = 20" : lb5.BackColor = Color.Aqua : lb5.ForeColor = Color.Red
        If lbTel5.Text = "43" Then lb6.Text = "10 x 2 = 20" : lb6.BackColor = Color.Aqua : lb6.ForeColor = Color.Red
        If lbTel5.Text = "44" Then lb7.Text = "5 x 4 = 20" : lb7.BackColor = Color.Aqua : lb7.ForeColor = Color.Red
        If lbTel5.Text = "45" Then lb8.Text = "4 x 5 = 20" : lb8.BackColor = Color.Aqua : lb8.ForeColor = Color.Red
        If lbTel5.Text = "46" Then lb9.Text = "4 x 10 = 40" : lb9.BackColor = Color.Aqua : lb9.ForeColor = Color.Red
        If lbTel5.Text = "47" Then lb10.Text = "10 x 4 = 40" : lb10.BackColor = Color.Aqua : lb10.ForeColor = Color.Red
        If lbTel5.Text = "48" Then lb11.Text = "5 x 8 = 40" : lb11.BackColor = Color.Aqua : lb11.ForeColor = Color.Red
        If lbTel5.Text = "51" Then lb12.Text = "8 x 5 = 40" : lb12.BackColor = Color.Aqua : lb12.ForeColor = Color.Red

    End Sub

End Class
