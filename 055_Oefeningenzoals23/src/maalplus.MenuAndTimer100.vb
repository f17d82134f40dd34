' Drives a multiplication-plus-addition practice form through five text labels used as mode flags
' and a fast polling timer. Each menu item writes "1+" into one of the five lbTel labels and "0"
' into the others. The next Timer100 tick sees the "1+", wipes the score, lays out that exercise's
' texts and panels, and lowers the flag to "1" so the setup runs only once. The same tick also
' handles the goedx and foutx labels, whose visibility other handlers raise as signals: it plays a
' sound, copies scores from Module_1 and hides the signal again. Praise labels, the Timer1500
' timer and worked examples are then chosen from which result label is visible and which lbTel is
' not "0".
Partial Public Class maalplus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The five menu handlers differ only in which label gets "1+", so exactly one mode is pending
    ''' and the other four read "0", which the later checks treat as inactive.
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
#Region "stop"
    ''' <summary>
    ''' End stops the whole application at once, so normal form closing events do not run; the menu
    ''' item and the button behave the same way.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub
#End Region
    ''' <summary>
    ''' Runs on every tick, so everything here is repeatable: layout is reapplied, one-time setup is
    ''' guarded by the "1+" flag, and result signals are hidden once handled so each is counted only
    ''' once.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick

        ' Panel positions and the bounds of the three evaluation labels are forced back on each
        ' tick, which undoes any move made elsewhere within one interval.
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


        ' While the name is empty, focus is pulled back to the box on every tick, so work
        ' elsewhere is not possible until a name is typed; the name is also spliced into every
        ' feedback message below.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' Any pending mode means a fresh start: this block resets the state shared by all five
        ' exercises and zeroes both the score labels and the Goed, Fout, Totaal and op counters
        ' before the mode-specific setup runs.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Then
            raad3a.Text = "Fout, " & tbNaam.Text & " !  Probeer opnieuw."
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het voorbeeld en probeer opnieuw."
            ' Height 535 is the layout for modes 1 to 4; mode 5 enlarges it to 590 further down,
            ' after this reset.
            Panel1.Size = New Size(890, 535)
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            auteurspanel.Visible = False
            Panel1.Visible = True
            ' Panel01 holds the exercise for modes 1 to 4 and Panel02 the one for mode 5, which
            ' swaps them below.
            Panel01.Visible = True
            Panel02.Visible = False
            ' Hidden here and shown again only by mode 1, so the info menu item is available in
            ' that mode alone.
            mnInfo.Visible = False
            raad0.Visible = True
            hulp.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False

            raad0a.Visible = True
            raad1a.Visible = False
            raad2a.Visible = False
            raad3a.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            picG1.Visible = False
            picG2.Visible = False
            KlikX.Visible = False

            'Scoreverwijderen 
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

        '*****************************************************************************************************************'
        '* MENULIJSTEN WEERGEVEN **'            MENULIJSTEN WEERGEVEN        MENULIJSTEN WEERGEVEN                         '
        'MENU INVOER : Welk product komt er juist voor en juist na ?
        If lbTel1.Text = "1+" Then
            ' Changing "1+" to "1" ends the pending state so this setup is not repeated on the
            ' next tick, while the non-"0" value still marks mode 1 as active for the example
            ' selection at the end.
            lbTel1.Text = "1"
            mnInfo.Visible = True
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1.Text = "Goed zo, " & tbNaam.Text & " !"
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !"
            titel.Text = "Welk product komt er juist voor en juist na ?"
            ' Modes 1 and 2 share 6 x 4 + 3: here it is bracketed between 6 x 4 = 24 and 7 x 4 =
            ' 28, the products just before and after 27.
            oef.Text = "6 x 4 + 3"
            lbStap1.Text = " Juist voor :"
            lbStap2.Text = " Juist    na :"
            oef.Location = New Point(345, 81)
            oef.Size = New Size(200, 48)
            titel.Location = New Point(160, 15)
            titel.Size = New Size(569, 42)

            fac3.Visible = True
            t0.Visible = False
            e0.Visible = False

            maal2.Text = "x"
            ' fac1 is the blank to fill; clearing the other slots removes answers left over from a
            ' previous mode.
            fac1.Text = "?"
            fac2.Text = ""
            fac3.Text = ""
            fac4.Text = ""
            t1.Text = ""
            e1.Text = ""
            t2.Text = ""
            e2.Text = ""

            ' The third step row and both step panels belong to the two-step modes 2 and 4, so
            ' they are hidden here.
            lbStap3.Visible = False
            gelijk3.Visible = False
            gelijk4.Visible = False
            Panel1a1.Visible = False
            Panel1a2.Visible = False
            Panel1b1.Visible = False
            Panel1b2.Visible = False

        ElseIf lbTel2.Text = "1+" Then
            ' Mode 2 solves 6 x 4 + 3 as 6 x 4 = 24 then 24 + 3 = 27, matching the step labels set
            ' below; 6 and 4 are prefilled and t1 is the blank.
            lbTel2.Text = "1"
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1.Text = "Prima, " & tbNaam.Text & " !"
            raad2.Text = "Bravo, " & tbNaam.Text & " !"
            titel.Text = "Zoek de uitkomst in twee stappen."
            oef.Text = "6 x 4 + 3"
            fac1.Text = "6"
            fac2.Text = "4"
            fac4.Text = ""
            t1.Text = "?"
            e1.Text = ""
            t2.Text = ""
            e2.Text = ""
            t3.Text = ""
            e3.Text = ""
            t0.Text = ""
            e0.Text = ""
            oef0.Text = ""
            maal2.Text = ""
            lbStap1.Text = "  Ik  weet :"
            lbStap2.Text = "  Ik   doe :"
            lbStap3.Text = "  En dus :"

            oef.Location = New Point(345, 81)
            oef.Size = New Size(200, 48)
            titel.Location = New Point(214, 15)
            titel.Size = New Size(458, 42)

            lbStap3.Visible = True
            e0.Visible = True
            t0.Visible = True
            fac3.Visible = False
            gelijk4.Visible = False
            ' gelijk3 with Panel1a1 and Panel1a2 form the two-step layout for the product-plus
            ' form, while mode 4 uses gelijk4 with the Panel1b pair instead.
            gelijk3.Visible = True
            Panel1a1.Visible = True
            Panel1a2.Visible = True
            Panel1b1.Visible = False
            Panel1b2.Visible = False


        ElseIf lbTel3.Text = "1+" Then
            ' Mode 3 reverses the task: 24 = ? x 9 + ? is bracketed between 18 = 2 x 9 and 27 = 3
            ' x 9, the same pattern as the 76 between 72 and 81 example shown after a wrong
            ' answer.
            lbTel3.Text = "1"
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1.Text = "Zeer goed, " & tbNaam.Text & " !"
            raad2.Text = "Knap gedaan, " & tbNaam.Text & " !"
            titel.Text = "Welk product komt er juist voor en juist na ?"
            oef.Text = "24   =   ? x 9 + ?"
            lbStap1.Text = " Juist voor :"
            lbStap2.Text = " Juist    na :"

            ' The longer equation needs a wider box, so it moves left to keep its centre near 445,
            ' where modes 1 and 2 put a 200 wide box at 345.
            oef.Location = New Point(296, 81)
            oef.Size = New Size(299, 48)
            titel.Location = New Point(160, 15)
            titel.Size = New Size(569, 42)

            fac3.Visible = True
            t0.Visible = False
            e0.Visible = False


            maal2.Text = "x"
            fac1.Text = "?"
            fac2.Text = ""
            fac3.Text = ""
            fac4.Text = ""
            t1.Text = ""
            e1.Text = ""
            t2.Text = ""
            e2.Text = ""

            lbStap3.Visible = False
            gelijk3.Visible = False
            gelijk4.Visible = False
            Panel1a1.Visible = False
            Panel1a2.Visible = False
            Panel1b1.Visible = False
            Panel1b2.Visible = False

        ElseIf lbTel4.Text = "1+" Then
            ' Mode 4 solves 24 = ? x 9 + ? in steps, 2 x 9 = 18 and 18 + 6 = 24, so fac2 shows the
            ' fixed factor 9 and fac1 is the blank.
            lbTel4.Text = "1"
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1.Text = "Proficiat, " & tbNaam.Text & " !"
            raad2.Text = "Prachtig, " & tbNaam.Text & " !"
            titel.Text = "Maak de oefening in twee stappen."
            oef.Text = "24   =   ? x 9 + ?"
            fac1.Text = "?"
            fac2.Text = "9"
            fac3.Text = ""
            fac4.Text = ""
            fac5.Text = ""
            fac6.Text = ""
            t0.Text = ""
            e0.Text = ""
            t1.Text = ""
            e1.Text = ""
            t2.Text = ""
            e2.Text = ""
            som.Text = ""
            term.Text = ""
            oef0.Text = ""
            maal2.Text = ""
            lbStap1.Text = "  Ik  weet :"
            lbStap2.Text = "  Ik   doe :"
            lbStap3.Text = "  En dus :"

            oef.Location = New Point(296, 81)
            oef.Size = New Size(299, 48)
            titel.Location = New Point(223, 15)
            titel.Size = New Size(440, 42)

            lbStap3.Visible = True
            e0.Visible = True
            t0.Visible = True
            fac3.Visible = False
            gelijk3.Visible = False
            gelijk4.Visible = True
            Panel1b1.Visible = True
            Panel1b2.Visible = True
            Panel1a1.Visible = False
            Panel1a2.Visible = False

        ElseIf lbTel5.Text = "1+" Then
            ' Mode 5 replaces the single exercise with a grid of twenty rows on Panel02, so
            ' Panel01 is hidden and the taller panel size is used.
            lbTel5.Text = "1"
            Panel01.Visible = False
            Panel02.Visible = True
            raad0a.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1a.Text = "Uitstekend, " & tbNaam.Text & "!"
            raad2a.Text = "Schitterend, " & tbNaam.Text & "!"

            titel.Text = "Denk de oefening in twee stappen."
            Panel1.Size = New Size(890, 590)
            titel.Location = New Point(163, 33)
            titel.Size = New Size(360, 35)

            ' Each somN is paired with facNb as one task of the form som = ? x fac + ?; for row 1,
            ' 75 = 8 x 9 + 3. som0 and fac0b carry the same 75 and 9 as row 1.
            som0.Text = "75"
            fac0b.Text = "9"
            fac1x.Text = "?"
            som1.Text = "75"
            som2.Text = "30"
            som3.Text = "19"
            som4.Text = "44"
            som5.Text = "25"
            som6.Text = "27"
            som7.Text = "50"
            som8.Text = "35"
            som9.Text = "52"
            som10.Text = "58"
            som11.Text = "57"
            som12.Text = "22"
            som13.Text = "24"
            som14.Text = "39"
            som15.Text = "14"
            som16.Text = "60"
            som17.Text = "38"
            som18.Text = "35"
            som19.Text = "15"
            som20.Text = "70"

            fac1b.Text = "9"
            fac2b.Text = "7"
            fac3b.Text = "2"
            fac4b.Text = "6"
            fac5b.Text = "3"
            fac6b.Text = "5"
            fac7b.Text = "8"
            fac8b.Text = "4"
            fac9b.Text = "7"
            fac10b.Text = "9"
            fac11b.Text = "8"
            fac12b.Text = "3"
            fac13b.Text = "9"
            fac14b.Text = "6"
            fac15b.Text = "4"
            fac16b.Text = "7"
            fac17b.Text = "5"
            fac18b.Text = "9"
            fac19b.Text = "2"
            fac20b.Text = "8"
            ' The a and term slots are cleared so the grid starts empty each time the mode is
            ' chosen again.
            fac1a.Text = ""
            fac2a.Text = ""
            fac3a.Text = ""
            fac4a.Text = ""
            fac5a.Text = ""
            fac6a.Text = ""
            fac7a.Text = ""
            fac8a.Text = ""
            fac9a.Text = ""
            fac10a.Text = ""
            fac11a.Text = ""
            fac12a.Text = ""
            fac13a.Text = ""
            fac14a.Text = ""
            fac15a.Text = ""
            fac16a.Text = ""
            fac17a.Text = ""
            fac18a.Text = ""
            fac19a.Text = ""
            fac20a.Text = ""

            term1.Text = ""
            term2.Text = ""
            term3.Text = ""
            term4.Text = ""
            term5.Text = ""
            term6.Text = ""
            term7.Text = ""
            term8.Text = ""
            term9.Text = ""
            term10.Text = ""
            term11.Text = ""
            term12.Text = ""
            term13.Text = ""
            term14.Text = ""
            term15.Text = ""
            term16.Text = ""
            term17.Text = ""
            term18.Text = ""
            term19.Text = ""
            term20.Text = ""
            plus1x.Text = ""
            term1x.Text = ""
            ' The vb*a example lines stay blank until a wrong answer in mode 5 fills them in
            ' further below.
            vb0a.Text = ""
            vb1a.Text = ""
            vb2a.Text = ""
            vb3a.Text = ""
        End If

        '***************************************************************************************************************'
        If goedx.Visible And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If
        'Score maal en plus
        If goedx.Visible = True Then
            ' Hiding goedx right after handling it makes each correct answer update the labels
            ' once; leftover wrong-answer feedback is cleared too, and the shown scores come from
            ' Module_1, not from the Goed and Fout fields.
            goedx.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            hulp.Visible = False
            lbGoed.Text = Module_1.GoedScore
            lbTot.Text = Module_1.TotaalScore
            lbOp.Text = Module_1.OpScore
        ElseIf foutx.Visible = True Then
            ' Mirror of the correct branch: the wrong signal is consumed once and any praise still
            ' showing is hidden.
            foutx.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            picG1.Visible = False
            picG2.Visible = False
            lbFout.Text = Module_1.FoutScore
            lbTot.Text = Module_1.TotaalScore
            lbOp.Text = Module_1.OpScore
        End If

        ' Only the first visible result label in this order is acted on; each case shows its
        ' praise, starts Timer1500 and shows KlikX. The goed labels drive the raad texts of modes
        ' 1 to 4, the picG labels the raad*a texts of mode 5.
        If goed1.Visible = True Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            Timer1500.Enabled = True
            KlikX.Visible = True

        ElseIf goed2.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer1500.Enabled = True
            KlikX.Visible = True

        ElseIf goed3.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer1500.Enabled = True
            KlikX.Visible = True

        ElseIf picG1.Visible = True Then
            raad0a.Visible = False
            raad1a.Visible = True
            raad2a.Visible = False
            raad3a.Visible = False

            Timer1500.Enabled = True
            KlikX.Visible = True

        ElseIf picG2.Visible = True Then
            raad0a.Visible = False
            raad1a.Visible = False
            raad2a.Visible = True
            raad3a.Visible = False

            Timer1500.Enabled = True
            KlikX.Visible = True
        End If

        ' A wrong answer in mode 5, where lbTel5 is not "0", shows the example 76 = ? x 9 + ?,
        ' built from 8 x 9 = 72 and 72 + 4 = 76.
        If fout1.Visible = True And lbTel5.Text <> "0" Then
            raad3a.Visible = True
            raad0a.Visible = False
            raad1a.Visible = False
            raad2a.Visible = False
            vb0a.Text = "   VOORBEELD :                                                         76  =  ? x 9 + ?"
            vb1a.Text = "  8 x 9    =    72"
            vb2a.Text = "72 + 4    =    76"
            vb3a.Text = "76  =  8 x 9 + 4"
        ElseIf fout1a.Visible = True And lbTel1.Text <> "0" Or fout1a.Visible = True And lbTel2.Text <> "0" Or fout1a.Visible = True And lbTel3.Text <> "0" Or fout1a.Visible = True And lbTel4.Text <> "0" Then
            hulp.Visible = True
            raad3.Visible = True
        End If

        ' The mode 1 example brackets 4 x 7 + 2 = 30 between 4 x 7 = 28 and 5 x 7 = 35; the text
        ' is rewritten on each tick while fout1a stays visible.
        If fout1a.Visible = True And lbTel1.Text <> "0" Then
            vb1.Text = "       VOORBEELD :       4 x 7 + 2    =    ?"
            vb2.Text = "Juist voor: 4 x 7   =  28"
            vb3.Text = "Oef. :    4 x 7 + 2  =  30"
            vb4.Text = "Juist   na :  5 x 7  =  35"

        ElseIf fout1a.Visible = True And lbTel2.Text <> "0" Then
            vb1.Text = "     VOORBEELD :       4 x 7 + 2    =    ?"
            vb2.Text = "Ik weet : 4 x 7     =    28"
            vb3.Text = "Ik doe : 28 + 2    =    30"
            vb4.Text = "En dus : 4 x 7 + 2  =  30"
        ElseIf fout1a.Visible = True And lbTel3.Text <> "0" Or fout1a.Visible = True And lbTel4.Text <> "0" Then
            vb1.Text = "     VOORBEELD :       76   =   ? x 9 + ?"
            vb2.Text = "Juist voor: 72   =   8 x 9"
            vb3.Text = "Oef. :    76  =  8 x 9 + 4"
            vb4.Text = "Juist   na :  81   =   9 x 9"
        End If

    End Sub
End Class
