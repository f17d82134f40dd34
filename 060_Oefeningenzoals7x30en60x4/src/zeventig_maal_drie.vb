' Runs the exercise form from one timer handler that rereads the state held in control visibility
' and label text on every tick. When any lbTel label holds "1+", it resets the form and sets up
' one of four exercise modes, then rewrites that label so the setup runs only once. Other handlers
' signal results by showing goedx, foutx, the goed markers or fout1. This handler turns those
' signals into a sound, score updates through GoedScore, FoutScore, TotaalScore and OpScore, and
' feedback messages. In the fourth mode the counter text in lbTel4 decides which worked example
' lines are revealed.
Partial Public Class zeventig_maal_drie
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every tick reapplies the layout, checks for a pending reset, consumes the result flags and
    ''' reveals examples, in that order, so each step sees the state that the previous steps left
    ''' behind.
    ''' </summary>
    Private Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick


        ' Positions are forced on every tick, so any move made elsewhere is undone within one
        ' interval.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)


        ' The three evaluation labels share one column at x = 599; lbEv2 starts at y = 302,
        ' exactly where lbEv1 ends (2 + 300).
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)

        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)


        ' Because this check runs on every tick, focus keeps returning to the name box until some
        ' text is typed into it.
        If tbNaam.Text = "" Then
            tbNaam.Focus()
        End If
        ' "1+" in any counter label means a fresh start was requested, so the whole form returns
        ' to its initial state before the mode-specific setup below.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then

            ' The sound controls are reset to the "on" state, and aan.Visible later gates whether
            ' a wav file is assigned.
            btAan.Visible = True
            aan.Visible = True

            btUit.Visible = False
            uit.Visible = False
            titel.Visible = True

            auteurspanel.Visible = False
            Me.Panel1.Visible = False
            Me.Panel2.Visible = False
            mnInfo.Visible = False
            ' Only the opening prompt raad0 remains visible; every success, error and help message
            ' is hidden.
            raad0.Visible = True
            hulp.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            fout1.Visible = False
            fout1b.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False
            KlikX.Visible = False
            lb1a1.Visible = False
            lb1a2.Visible = False
            lb2a1.Visible = False
            lb2a2.Visible = False
            lb3a1.Visible = False
            lb3a2.Visible = False
            lb4a1.Visible = False
            lb4a2.Visible = False
            lb5a1.Visible = False
            lb5a2.Visible = False
            lb6a1.Visible = False
            lb6a2.Visible = False
            lb7a1.Visible = False
            lb7a2.Visible = False
            lb8a1.Visible = False
            lb8a2.Visible = False
            lb9a1.Visible = False
            lb9a2.Visible = False
            lb10a1.Visible = False
            lb10a2.Visible = False

            ' Answer labels and the product digit labels are blanked so that no earlier answer
            ' leaks into the new session.
            lb1a.Text = ""
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""
            prod1e.Text = ""
            prod1t.Text = ""
            prod2d.Text = ""
            prod2h.Text = ""
            prod2t.Text = ""
            prod2e.Text = ""
            oef0.Text = ""
            ' Both the displayed counters and the fields Goed, Fout, Totaal and op are zeroed,
            ' keeping the labels and the fields in step.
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



        ' Only the first counter found holding "1+" is handled in a tick. Writing "1" back, for
        ' example "1+" becomes "1", stops this setup from repeating on the next tick.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            mnInfo.Visible = True
            Me.Panel1.Visible = True
            ' The student's name is copied into the messages at setup time, so editing tbNaam
            ' later changes nothing until the next reset.
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            raad1.Text = "Goed zo, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Fijn zo, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het voorbeeld en probeer opnieuw."
            prod2t.ForeColor = Color.Purple
            ' The "?" marks the factor the student must supply. Here 3 is given and the second
            ' factor is asked.
            oef.Text = "3 x 60"
            fac2.Text = "?"
            fac1.Text = "3"
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            Me.Panel1.Visible = True
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            raad1.Text = "Uitstekend, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Schitterend, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het voorbeeld en probeer opnieuw."
            prod2t.ForeColor = Color.Purple
            oef.Text = "30 x 7"
            fac2.Text = "7"
            fac1.Text = "?"
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            Me.Panel1.Visible = True
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            raad1.Text = "Proficiat, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Prachtig, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het voorbeeld en probeer opnieuw."
            prod2t.ForeColor = Color.Magenta
            oef.Text = "50 x 60"
            ' The third mode leaves fac2 empty and asks only for fac1.
            fac2.Text = ""
            fac1.Text = "?"

        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"

            ' The fourth mode uses Panel2 instead of Panel1, hides the title and prompts for a
            ' two-step solution.
            Me.Panel2.Visible = True
            titel.Visible = False
            raad0.Text = "Denk in twee stappen, " + tbNaam.Text + "."
            raad1.Text = "Fantantisch, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Formidabel, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !      Probeer opnieuw."

            ' The four digit columns are cleared. lb1a gets "7 x 20", the same product whose
            ' worked lines appear when lbTel4 reads "11".
            d0.Text = ""
            h0.Text = ""
            t0.Text = ""
            e0.Text = ""
            lb1a.Text = "7 x 20"

        End If


        ' The sound is chosen before goedx and foutx are hidden below. Swapping these blocks would
        ' leave both flags already invisible, and no sound would ever play.
        If goedx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        ElseIf foutx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout4.wav"
        End If


        ' goedx and foutx act as one-shot signals. Hiding them right after scoring makes each
        ' answer count exactly once, even though the handler runs repeatedly.
        If goedx.Visible Then
            goedx.Visible = False
            fout1.Visible = False
            fout1b.Visible = False
            hulp.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible Then
            raad3.Visible = True
            hulp.Visible = True
            foutx.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If
        ' These markers are not hidden here, so this block runs on every tick while they stay
        ' visible. goed1 shows raad1, while goed2 and goed3 both show raad2.
        If goed1.Visible Or goed1b.Visible Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            Timer1500.Enabled = True
            KlikX.Visible = True
        ElseIf goed2.Visible Or goed2b.Visible Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer1500.Enabled = True
            KlikX.Visible = True
        ElseIf goed3.Visible Or goed3b.Visible Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer1500.Enabled = True
            KlikX.Visible = True
            ' Only the goed3 case also writes a zero into the units digit of the product.
            prod2e.Text = "0"
        End If

        ' lbTel4.Text is compared with numbers through implicit conversion. A value from 102 to
        ' 201 puts the zero in e0, while values below 102 or above 201 put it in t0; for example,
        ' 151 gives e0 = "0".
        If goed3b.Visible And lbTel4.Text > 101 And lbTel4.Text < 202 Then
            e0.Text = "0"
        ElseIf goed3b.Visible And lbTel4.Text < 102 Then
            t0.Text = "0"
        ElseIf goed3b.Visible And lbTel4.Text > 201 Then
            t0.Text = "0"
        End If

        ' And binds tighter than Or, so this reads (fout1 And lbTel1 <> 0) Or (fout1 And lbTel2 <>
        ' 0). Modes 1 and 2 get the 6 x 40 / 60 x 4 example, and mode 3 gets the 60 x 40 example.
        If fout1.Visible And lbTel1.Text <> 0 Or fout1.Visible And lbTel2.Text <> 0 Then
            vb1.Text = "     VOORBEELD :       6 x 40      60 x 4"
            vb2.Text = " Ik  weet 6   x 4    =  24"
            vb3.Text = " En  dus 6   x 40 =  240"
            vb4.Text = " En  dus 60 x 4   =  240"
        ElseIf fout1.Visible And lbTel3.Text <> 0 Then
            vb1.Text = "     VOORBEELD :       60 x 40"
            vb2.Text = " Ik weet 6   x 4  =  24"
            vb3.Text = ""
            vb4.Text = " En dus 60 x 40 = 2400"
        End If

        ' Each counter value from 11 to 301 in steps of 10 reveals one pair of worked lines. 11 to
        ' 101 show a single-digit factor times tens, 111 to 201 show tens times tens, and 211 to
        ' 301 put the tens factor first.
        If lbTel4.Text = "11" Then
            lb1a1.Text = "7 x 2        =     14"
            lb1a2.Text = "  7 x 20      =     140"
            lb1a1.Visible = True
            lb1a2.Visible = True

        ElseIf lbTel4.Text = "21" Then
            lb2a1.Text = "4 x 7       =     28"
            lb2a2.Text = "  4 x 70     =     280"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lb3a1.Text = "9 x 4       =     36"
            lb3a2.Text = "  9 x 40     =     360"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lb4a1.Text = "3 x 6       =     18"
            lb4a2.Text = "  3 x 60     =     180"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lb5a1.Text = "8 x 4       =     32"
            lb5a2.Text = "  8 x 40     =     320"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lb6a1.Text = "8 x 9       =     72"
            lb6a2.Text = "  8 x 90     =     720"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel4.Text = "71" Then
            lb7a1.Text = "5 x 4       =     20"
            lb7a2.Text = "  5 x 40     =     200"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel4.Text = "81" Then
            lb8a1.Text = "9 x 3       =     27"
            lb8a2.Text = "  9 x 30     =     270"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel4.Text = "91" Then
            lb9a1.Text = "7 x 6       =     42"
            lb9a2.Text = "  7 x 60     =     420"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel4.Text = "101" Then
            ' The trailing "-" makes the value stop matching "101", so this branch fires once;
            ' "101-" matches none of the branches below.
            lbTel4.Text = "101-"
            lb10a1.Text = "9 x 7       =     63"
            lb10a2.Text = "  9 x 70     =     630"
            lb10a1.Visible = True
            lb10a2.Visible = True

        ElseIf lbTel4.Text = "111" Then
            ' The same ten label slots are reused with new texts. lb1a1 holds the 7 x 2 lines at
            ' "11", the 5 x 6 lines at "111" and the 5 x 7 lines at "211".
            lb1a1.Text = "5   x 6       =     30"
            lb1a2.Text = "    50 x 60     =     3000"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel4.Text = "121" Then
            lb2a1.Text = "3   x 4       =     12"
            lb2a2.Text = "    30 x 40     =     1200"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel4.Text = "131" Then
            lb3a1.Text = "6   x 7       =     42"
            lb3a2.Text = "    60 x 70     =     4200"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel4.Text = "141" Then
            lb4a1.Text = "7   x 4       =     28"
            lb4a2.Text = "    70 x 40     =     2800"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel4.Text = "151" Then
            lb5a1.Text = "2   x 9       =     18"
            lb5a2.Text = "    20 x 90     =     1800"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel4.Text = "161" Then
            lb6a1.Text = "9   x 5       =     45"
            lb6a2.Text = "    90 x 50     =     4500"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel4.Text = "171" Then
            lb7a1.Text = "5   x 7       =     35"
            lb7a2.Text = "   50 x 70     =     3500"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel4.Text = "181" Then
            lb8a1.Text = "7   x 7       =     49"
            lb8a2.Text = "    70 x 70     =     4900"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel4.Text = "191" Then
            lb9a1.Text = "4   x 8       =     32"
            lb9a2.Text = "    40 x 80     =     3200"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel4.Text = "201" Then
            ' As with "101", the suffix ends the tens-times-tens block so its last example is
            ' written only once.
            lbTel4.Text = "201-"
            lb10a1.Text = "8   x 3       =     24"
            lb10a2.Text = "    80 x 30     =     2400"
            lb10a1.Visible = True
            lb10a2.Visible = True

        ElseIf lbTel4.Text = "211" Then
            ' In this block the first line is the basic fact, and the second multiplies the first
            ' factor by ten, giving 50 x 7 = 350 from 5 x 7 = 35.
            lb1a1.Text = "5 x   7     =     35"
            lb1a2.Text = "  50 x 7     =     350"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel4.Text = "221" Then
            lb2a1.Text = "7 x   8     =     56"
            lb2a2.Text = "  70 x 8     =     560"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel4.Text = "231" Then
            lb3a1.Text = "9 x   6     =     54"
            lb3a2.Text = "  90 x 6     =     540"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel4.Text = "241" Then
            lb4a1.Text = "6 x   8     =     48"
            lb4a2.Text = "  60 x 8     =     480"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel4.Text = "251" Then
            lb5a1.Text = "8 x   8     =     64"
            lb5a2.Text = "  80 x 8     =     640"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel4.Text = "261" Then
            lb6a1.Text = "3 x   7     =     21"
            lb6a2.Text = "  30 x 7     =     210"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel4.Text = "271" Then
            lb7a1.Text = "4 x   6     =     24"
            lb7a2.Text = "  40 x 6     =     240"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel4.Text = "281" Then
            lb8a1.Text = "5 x   5     =     25"
            lb8a2.Text = "  50 x 5     =     250"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel4.Text = "291" Then
            lb9a1.Text = "6 x   6     =     36"
            lb9a2.Text = "  60 x 6     =     360"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel4.Text = "301" Then
            ' This branch does not rewrite the counter, so "301" keeps matching and these lines
            ' are reassigned on every tick until the counter changes elsewhere.
            lb10a1.Text = "9 x   8     =     72"
            lb10a2.Text = "  90 x 8     =     720"
            lb10a1.Visible = True
            lb10a2.Visible = True
        End If

    End Sub

End Class
