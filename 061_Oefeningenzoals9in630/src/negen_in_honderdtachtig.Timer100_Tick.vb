Partial Public Class negen_in_honderdtachtig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs every tick and rebuilds the screen from label texts and visibility flags. Other
    ''' handlers only set those flags, so the order of the blocks below matters.
    ''' </summary>
    Private Sub Timer100_Tick(sender As System.Object, e As System.EventArgs) Handles Timer100.Tick
        '___________________________________________________________________________________
        '------------------------------------------------------------------------ begin timer100
        '.... elke 100 ms naar beneden plaatsen van formulieren
        evaluatiepanel.Location = New Point(10, 30)
        ' These positions are written again on every tick. Any other placement of these panels is
        ' undone within 100 ms.
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)

        ' The sizes are also forced on every tick.
        lbEv1.Size = New System.Drawing.Size(379, 300)
        lbEv2.Size = New System.Drawing.Size(379, 127)
        lbEv3.Size = New System.Drawing.Size(379, 175)

        'standaard is het naamveld leeg en momenteel actief
        If tbNaam.Text = "" Then
            ' Focus is only taken while the name is empty. Doing it unconditionally would pull
            ' focus away from the answer fields ten times a second.
            tbNaam.Focus()
        End If

        'beginpositie programma
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
            ' If any round is marked "1+", the whole screen is reset first. The ElseIf chain below
            ' then fills in that round.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            titel.Visible = True
            auteurspanel.Visible = False
            Panel1.Visible = False
            Panel2.Visible = False
            mnInfo.Visible = False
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
            'Deeltal 1
            lb1a1.Visible = False
            lb1a2.Visible = False
            'Deeltal 2
            lb2a1.Visible = False
            lb2a2.Visible = False
            'Deeltal 3
            lb3a1.Visible = False
            lb3a2.Visible = False
            'Deeltal 4
            lb4a1.Visible = False
            lb4a2.Visible = False
            'Deeltal 5
            lb5a1.Visible = False
            lb5a2.Visible = False
            'Deeltal 6
            lb6a1.Visible = False
            lb6a2.Visible = False
            'Deeltal 7
            lb7a1.Visible = False
            lb7a2.Visible = False
            'Deeltal 8
            lb8a1.Visible = False
            lb8a2.Visible = False
            'Deeltal 9
            lb9a1.Visible = False
            lb9a2.Visible = False
            'Deeltal 10
            lb10a1.Visible = False
            lb10a2.Visible = False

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

            deeltal1t.Text = "?"
            deeltal1e.Text = ""
            deler.Text = ""
            prod1t.Text = ""
            prod1e.Text = ""
            prod2t.Text = ""
            prod2e.Text = ""

            oef0.Text = ""

            ' The labels and the counters are zeroed together, so every round starts its score
            ' from nothing.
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
        '----------------------------------------------------------------------------begin eerste klik
        If lbTel1.Text = "1+" Then
            ' Changing "1+" to "1" ends the start state. Without it, the reset above would wipe
            ' the screen on every tick. If several labels hold "1+", only the first in order 1 to
            ' 4 is handled per tick.
            lbTel1.Text = "1"
            mnInfo.Visible = True
            Panel1.Visible = True
            ' The reset does not restore ForeColor. A colour set in one round stays until another
            ' round overwrites it.
            prod2e.ForeColor = Color.Magenta
            ' The name is pasted in as typed. An empty name gives "Vul in bij het vraagteken, ."
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            raad1.Text = "Goed zo, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Fijn zo, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het voorbeeld en probeer opnieuw."

            'oefening - 1
            oef.Text = "420 : 7"
            deler.Text = "7"
            '-----------------------------------------------------------------------begin tweede klik
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            Panel1.Visible = True
            prod2e.ForeColor = Color.Purple
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            raad1.Text = "Uitstekend, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Schitterend, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het voorbeeld en probeer opnieuw."

            'oefening - 1
            oef.Text = "280 : 70"
            '----------------------------------------------------------------------begin derde klik---
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            Panel1.Visible = True
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            raad1.Text = "Proficiat, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Prachtig, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het voorbeeld en probeer opnieuw."
            prod2t.ForeColor = Color.Purple
            prod2e.ForeColor = Color.Magenta

            'oefening - 1
            oef.Text = "1200 : 30"
            '----------------------------------------------------------------------begin vierde klik
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            ' Round four uses Panel2 instead of Panel1 and hides the title.
            Panel2.Visible = True
            titel.Visible = False
            raad0.Text = "Denk in twee stappen, " + tbNaam.Text + "."
            raad1.Text = "Fantantisch, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Formidabel, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !      Probeer opnieuw."

            'oefening - 1
            lb1a.Text = "420 : 7"
            ' The reset clears only lb1a to lb10a, so t0 and e0 are cleared here.
            t0.Text = ""
            e0.Text = ""
            '----------------------------------------------------------------------------------
        End If
        '----------------------------------------------------------------einde beginpositie
        'Positie van audio afspelen
        If goedx.Visible And aan.Visible Then
            ' This has to come before the scoring block, which hides goedx and foutx in the same
            ' tick. Otherwise the sound would never be chosen. The file is loaded from this fixed
            ' path.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        ElseIf foutx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout4.wav"
        End If

        '__________________________________________________________________________________
        'Score:individueel

        '------------------------------------------------------------------------visual na klik OK
        If goedx.Visible Then
            ' Hiding the flag straight after counting means each answer is scored once, not once
            ' per tick.
            goedx.Visible = False
            fout1.Visible = False
            fout1b.Visible = False
            hulp.Visible = False

            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        ElseIf foutx.Visible Then
            ' A wrong answer opens the worked example in hulp and hides every praise picture.
            raad3.Visible = True
            hulp.Visible = True
            foutx.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False

            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If

        '---------------------------------------------------------------------visual na klik goed
        If goed1.Visible Or goed1b.Visible Then
            ' goed1/goed1b pick the raad1 praise. goed2 and goed3 both pick raad2. Timer1500 and
            ' KlikX stay switched on for as long as one of these pictures is visible.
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
        End If

        '_________________________________________________________________________________________
        'Voorbeelden: Enkele klik: 3 voorbeelden - dubbele klik: 2 ... - drieklik : 1 ...
        If fout1.Visible And lbTel1.Text <> 0 Or fout1.Visible And lbTel2.Text <> 0 Then
            ' And binds tighter than Or, so this reads (fout1 And round 1) Or (fout1 And round 2).
            ' And and Or do not short-circuit, so each lbTel text is compared as a number on every
            ' tick and must hold numeric text here. Round 3 gets its example only when the first
            ' test fails.
            vb1.Text = "    VOORBEELD :       420 : 7      420 : 70"
            ' The worked example drops the zeros. 42 : 7 = 6, so 420 : 7 = 60, and with a zero on
            ' both sides 420 : 70 = 6.
            vb2.Text = " Ik  weet 42   : 7   =  6"
            vb3.Text = " En  dus 420 : 7   =  60"
            vb4.Text = " En  dus 420 : 70 =  6"
        ElseIf fout1.Visible And lbTel3.Text <> 0 Then
            ' Here the pupil strips one zero from each side. 42 : 6 = 7, so 4200 : 60 = 70.
            vb1.Text = "    VOORBEELD :       4200 : 60"
            vb2.Text = " Ik weet 42     : 6    = 7"
            vb3.Text = " En dus 4200 : 60 = 70"
            vb4.Text = ""
        End If
        ' lbTel4 holds the step number times ten plus one, e.g. step 14 gives "141". The step's
        ' last digit picks the row (1 to 10) to reveal. Steps 1 to 10 show dividend times ten (420
        ' : 7 = 60). Steps 11 to 20 show hundreds divided by tens (1200 : 30 = 40). Steps 21 to 30
        ' show both sides times ten (280 : 70 = 4).
        If lbTel4.Text = "11" Then
            ' The same text is written on every tick while lbTel4 keeps this value. Writing it
            ' again changes nothing.
            lb1a1.Text = "42   : 7     =     6"
            lb1a2.Text = "  420 : 7     =     60"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel4.Text = "21" Then
            lb2a1.Text = "24   : 3     =     8"
            lb2a2.Text = "  240 : 3     =     80"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lb3a1.Text = "81   : 9     =     9"
            lb3a2.Text = "  810 : 9     =     90"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lb4a1.Text = "63   : 7     =     9"
            lb4a2.Text = "  630 : 7     =     90"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lb5a1.Text = "36   : 4     =     9"
            lb5a2.Text = "  360 : 4     =     90"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lb6a1.Text = "14   : 2     =     7"
            lb6a2.Text = "  140 : 2     =     70"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel4.Text = "71" Then
            lb7a1.Text = "35   : 5     =     7"
            lb7a2.Text = "  350 : 5     =     70"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel4.Text = "81" Then
            lb8a1.Text = "48   : 6     =     8"
            lb8a2.Text = "  480 : 6     =     80"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel4.Text = "91" Then
            lb9a1.Text = "32   : 8     =     4"
            lb9a2.Text = "  320 : 8     =     40"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel4.Text = "101" Then
            ' The "-" stops "101" from matching any branch here, so row 10 is filled only once.
            lbTel4.Text = "101-"
            lb10a1.Text = "27   : 3     =     9"
            lb10a2.Text = "  270 : 3     =     90"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel4.Text = "111" Then
            ' From step 11 on, the rows are reused. Each new set overwrites the text of the set
            ' before.
            lb1a1.Text = "12     : 3      =     4"
            lb1a2.Text = "  1200 : 30    =     40"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel4.Text = "121" Then
            lb2a1.Text = "21     : 7      =     3"
            lb2a2.Text = "  2100 : 70    =     30"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel4.Text = "131" Then
            lb3a1.Text = "72     : 8      =     9"
            lb3a2.Text = "  7200 : 80    =     90"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel4.Text = "141" Then
            lb4a1.Text = "56     : 7      =     8"
            lb4a2.Text = "  5600 : 70    =     80"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel4.Text = "151" Then
            lb5a1.Text = "63     : 9      =     7"
            lb5a2.Text = "  6300 : 90    =     70"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel4.Text = "161" Then
            lb6a1.Text = "28     : 4      =     7"
            lb6a2.Text = "  2800 : 40    =     70"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel4.Text = "171" Then
            lb7a1.Text = "35     : 5      =     7"
            lb7a2.Text = "  3500 : 50    =     70"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel4.Text = "181" Then
            lb8a1.Text = "12     : 2      =     6"
            lb8a2.Text = "  1200 : 20    =     60"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel4.Text = "191" Then
            lb9a1.Text = "48     : 6      =     8"
            lb9a2.Text = "  4800 : 60    =     80"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel4.Text = "201" Then
            ' As with "101-", the suffix takes "201" out of every branch.
            lbTel4.Text = "201-"
            lb10a1.Text = "81     : 9      =     9"
            lb10a2.Text = "  8100 : 90    =     90"
            lb10a1.Visible = True
            lb10a2.Visible = True
        ElseIf lbTel4.Text = "211" Then
            ' In this last set both sides carry a zero, so the quotient stays the same: 28 : 7 = 4
            ' and 280 : 70 = 4.
            lb1a1.Text = "28   : 7        =     4"
            lb1a2.Text = "280 : 70      =     4"
            lb1a1.Visible = True
            lb1a2.Visible = True
        ElseIf lbTel4.Text = "221" Then
            lb2a1.Text = "72   : 9        =     8"
            lb2a2.Text = "720 : 90      =     8"
            lb2a1.Visible = True
            lb2a2.Visible = True
        ElseIf lbTel4.Text = "231" Then
            lb3a1.Text = "27   : 3        =     9"
            lb3a2.Text = "270 : 30      =     9"
            lb3a1.Visible = True
            lb3a2.Visible = True
        ElseIf lbTel4.Text = "241" Then
            lb4a1.Text = "36   : 6        =     6"
            lb4a2.Text = "360 : 60      =     6"
            lb4a1.Visible = True
            lb4a2.Visible = True
        ElseIf lbTel4.Text = "251" Then
            lb5a1.Text = "36   : 4        =     9"
            lb5a2.Text = "360 : 40      =     9"
            lb5a1.Visible = True
            lb5a2.Visible = True
        ElseIf lbTel4.Text = "261" Then
            lb6a1.Text = "49   : 7        =     7"
            lb6a2.Text = "490 : 70      =     7"
            lb6a1.Visible = True
            lb6a2.Visible = True
        ElseIf lbTel4.Text = "271" Then
            lb7a1.Text = "16   : 2        =     8"
            lb7a2.Text = "160 : 20      =     8"
            lb7a1.Visible = True
            lb7a2.Visible = True
        ElseIf lbTel4.Text = "281" Then
            lb8a1.Text = "40   : 5        =     8"
            lb8a2.Text = "400 : 50      =     8"
            lb8a1.Visible = True
            lb8a2.Visible = True
        ElseIf lbTel4.Text = "291" Then
            lb9a1.Text = "42   : 6        =     7"
            lb9a2.Text = "420 : 60      =     7"
            lb9a1.Visible = True
            lb9a2.Visible = True
        ElseIf lbTel4.Text = "301" Then
            lb10a1.Text = "56   : 8        =     7"
            lb10a2.Text = "560 : 80      =     7"
            lb10a1.Visible = True
            lb10a2.Visible = True
        End If
    End Sub
End Class
