' Runs a drill form from one repeating timer tick. Each tick reads the texts of the counter labels
' lbTel1 to lbTel4 as the state of four exercise series: two multiply by tens (such as 2 x 30) and
' two double a number in two steps. A counter set to "1+" elsewhere makes the next tick clear the
' board, set up that series and change the counter to "1". The visible flags goedx and foutx are
' also set elsewhere; the tick uses each once to play a sound and update the score, then starts a
' praise timer. Later counter values reveal worked hint rows, and blocks that must act only once
' change their trigger so later ticks skip them.
Partial Public Class dubbel
    Inherits System.Windows.Forms.Form

#Region "Timers"
#Region "Timer100 ==> Bewaking en aanpassing    ivm BOLD "
    ''' <summary>
    ''' Acts as the form's state machine, so the order of its blocks matters: earlier blocks change
    ''' labels and flags that later blocks test within the same tick.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick

        ' Positions and sizes are set again on every tick, so a layout change made elsewhere to
        ' these panels or to lbEv1 to lbEv3 lasts at most until the next tick.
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

        ' While no name is typed, every tick moves the focus back to tbNaam; the name is pasted
        ' into every feedback sentence built below, so an empty name would leave a gap in them.
        If tbNaam.Text = "" Then
            tbNaam.Focus()
        End If

        ' A counter text of "1+" asks for its series to start. This shared reset runs first for
        ' any of the four: it hides every hint row, feedback message and result picture and zeroes
        ' the score labels and the fields Goed, Fout, Totaal and op, so nothing carries over from
        ' an earlier series.
        If (lbTel1.Text) = "1+" Or (lbTel2.Text) = "1+" Or (lbTel3.Text) = "1+" Or (lbTel4.Text) = "1+" Then

            'in de Linkerbovenhoek wordt niets meer getoond
            '**********************************************
            btAan.Visible = True : aan.Visible = True : btUit.Visible = False : uit.Visible = False
            ' Restores all three key captions, because series 3 blanks Klik10 and several series 2
            ' steps blank Klik0 and Klik1.
            Klik10.Text = "10" : Klik0.Text = "0" : Klik1.Text = "1"
            titel.Visible = False : auteurspanel.Visible = False
            Panel1.Visible = False : Panel2.Visible = False : mnInfo.Visible = False
            lbStap2.Visible = False : gelijk2.Visible = False
            Panel1a1.Visible = False : Panel1a2.Visible = False
            raad0.Visible = True : hulp.Visible = False
            raad1.Visible = False : raad2.Visible = False : raad3.Visible = False
            fout1.Visible = False : f1.Visible = False : g1.Visible = False : g2.Visible = False : g3.Visible = False
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False
            KlikX.Visible = False
            lb1a1.Visible = False : lb1a2.Visible = False : lb1a3.Visible = False
            lb2a1.Visible = False : lb2a2.Visible = False : lb2a3.Visible = False
            lb3a1.Visible = False : lb3a2.Visible = False : lb3a3.Visible = False
            lb4a1.Visible = False : lb4a2.Visible = False : lb4a3.Visible = False
            lb5a1.Visible = False : lb5a2.Visible = False : lb5a3.Visible = False
            lb6a1.Visible = False : lb6a2.Visible = False : lb6a3.Visible = False
            lb7a1.Visible = False : lb7a2.Visible = False : lb7a3.Visible = False
            lb8a1.Visible = False : lb8a2.Visible = False : lb8a3.Visible = False
            lb9a1.Visible = False : lb9a2.Visible = False : lb9a3.Visible = False
            lb10a1.Visible = False : lb10a2.Visible = False : lb10a3.Visible = False
            ' Clears the question list of Panel2; series 2 and 4 then fill only lb1a at their
            ' start.
            lb1a.Text = "" : lb2a.Text = "" : lb3a.Text = "" : lb4a.Text = "" : lb5a.Text = "" : lb6a.Text = ""
            lb7a.Text = "" : lb8a.Text = "" : lb9a.Text = "" : lb10a.Text = ""
            'evaluatiepanel
            lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
            ' Resets the fields together with their labels above, so the two start from the same
            ' zero.
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            evaluatiepanel.Visible = False : picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False
        End If

        ' Only the first counter holding "1+" starts its series. For example, if lbTel1 and lbTel3
        ' both held "1+", series 1 starts now; lbTel3 keeps "1+", so the next tick runs the reset
        ' again and starts series 3.
        If (lbTel1.Text) = "1+" Then

            'start van het vragen:  facttabel van 30 (total1 = 646)
            '*******************************************************

            lbTel1.Text = "1"
            ' The counter was changed to "1" just above, so the reset and this setup do not run
            ' again on the next tick; later values of the counter select the hint rows further
            ' down.
            mnInfo.Visible = True : Panel1.Visible = True
            'raad
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            raad1.Text = "Goed zo, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Fijn zo, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het voorbeeld en probeer opnieuw."
            'titel en oef
            titel.Text = "Denk  aan  de  maaltafels."
            ' oef shows the exercise. It is moved and resized for each series because series 3
            ' shows a longer text in a 307-wide box, against 144 here.
            oef.Text = "2 x 30"
            lbStap1.Text = "  Ik   weet :"
            oef.Location = New Point(365, 90) : oef.Size = New Size(144, 44)
            titel.Location = New Point(275, 20) : titel.Size = New Size(343, 42)
            ' The vb3 colour stays as set until another series start sets it again: SandyBrown
            ' here, White in series 3.
            vb3.ForeColor = Color.SandyBrown
            'labels
            titel.Visible = True : fac2.Visible = True : prod1.Visible = True
            fac1t.Visible = False : fac1e.Visible = False : prod1t.Visible = False : prod1e.Visible = False
            ' The "?" in fac1 marks the field to fill in; in series 3, fac1 holds "2" and the "?"
            ' moves to fac1t.
            fac1.Text = "?" : fac2.Text = "" : prod1.Text = "" : oef0.Text = ""
            prod3t.Text = "" : prod3e.Text = ""

        ElseIf (lbTel2.Text) = "1+" Then

            'facttabel van 40 bij let first novice (total2 = 970)
            '*****************************************************

            lbTel2.Text = "1"
            ' Series 2 works on Panel2 with the question list, not on Panel1; t0 and e0 are
            ' emptied for the first answer.
            Panel2.Visible = True
            'raad
            raad0.Text = "Denk aan de maaltafels, " + tbNaam.Text + "."
            raad1.Text = "Uitstekend, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Schitterend, " + tbNaam.Text + " !  Lees wat je ziet in het groene vak."
            raad3.Text = "Fout, " + tbNaam.Text + " !  Probeer opnieuw."
            't0 en e0
            t0.Text = ""
            e0.Text = ""
            'labels
            lb1a.Text = "2 x 30"

        ElseIf (lbTel3.Text) = "1+" Then

            'start van het vragen:  verdubbel in 2 stappen (dubbel X = 4X)
            '**************************************************************

            lbTel3.Text = "1"
            ' Series 3 uses Panel1 with two steps. Panel1a1, Panel1a2, lbStap2 and gelijk2 appear,
            ' and fac2 and prod1 give way to the split fields fac1t/fac1e and prod1t/prod1e.
            Panel1.Visible = True

            'raad
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            raad1.Text = "Proficiat, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Prachtig, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het voorbeeld en probeer opnieuw."
            'titel en oef
            titel.Text = "Verdubbel in twee stappen."
            oef.Text = "het dubbel van  21"
            lbStap1.Text = " 1ste stap :"
            oef.Location = New Point(287, 90) : oef.Size = New Size(307, 44)
            titel.Location = New Point(270, 20) : titel.Size = New Size(353, 42)
            vb3.ForeColor = Color.White
            ' The Klik10 caption stays blank for this series until a later series start restores
            ' it.
            Klik10.Text = ""
            'labels
            titel.Visible = True : lbStap2.Visible = True : gelijk2.Visible = True
            Panel1a1.Visible = True : Panel1a2.Visible = True
            fac2.Visible = False : prod1.Visible = False
            fac1e.Visible = True : fac1t.Visible = True : prod1e.Visible = True : prod1t.Visible = True
            ' fac1 and fac3 both hold the constant 2 because each exercise here is a doubling.
            fac1.Text = "2" : fac1t.Text = "?" : fac1e.Text = "" : prod1t.Text = "" : prod1e.Text = ""
            fac3.Text = "2" : fac4.Text = "" : prod2t.Text = "" : prod2e.Text = ""
            prod3t.Text = "" : prod3e.Text = "" : oef0.Text = ""

        ElseIf (lbTel4.Text) = "1+" Then

            'het dubbel van n (= 2 X) let first novice
            '******************************************

            lbTel4.Text = "1"
            ' Series 4 mirrors series 2: Panel2 and the question list, with lb1a holding the first
            ' doubling question.
            Panel2.Visible = True
            'raad
            raad0.Text = "Denk in twee stappen, " + tbNaam.Text + "."
            raad1.Text = "Fantantisch, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Formidabel, " + tbNaam.Text + " !  Lees wat je ziet in het groene vak."
            raad3.Text = "Fout, " + tbNaam.Text + " !  Probeer opnieuw."
            lb1a.Text = "het dubbel van  12"
            't0 en e0
            t0.Text = ""
            e0.Text = ""

        End If

        ' The sound is chosen before the next block hides goedx and foutx; if the two blocks were
        ' swapped, the flags would already be cleared and no sound would play. aan.Visible acts as
        ' the sound switch, which the reset turns on.
        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If

        ' goedx and foutx are one-shot flags. Hiding them here makes each answer update the score
        ' labels once, from the values returned by GoedScore, FoutScore, TotaalScore and OpScore.
        ' A correct answer also hides the error example and help; a wrong one shows raad3 and hulp
        ' and hides every praise mark.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False : f1.Visible = False : hulp.Visible = False
            lbGoed.Text = CType(GoedScore(), String) : lbTot.Text = CType(TotaalScore(), String) : lbOp.Text = CType(OpScore(), String)
        ElseIf foutx.Visible = True Then
            raad3.Visible = True : hulp.Visible = True : foutx.Visible = False
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False
            g1.Visible = False : g2.Visible = False : g3.Visible = False
            lbFout.Text = CType(FoutScore(), String) : lbTot.Text = CType(TotaalScore(), String) : lbOp.Text = CType(OpScore(), String)
        End If

        ' Chooses the praise message and the timer to start; the first matching branch wins. With
        ' g2 or g3 showing, series 2 starts Timer3000 and series 4 starts Timer4000. A series
        ' counts as active when its counter is not 0, and series 2 is tested first.
        If g2.Visible = True And lbTel2.Text <> 0 Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
            ' KlikX appears together with each timer start in this chain.
            Timer3000.Enabled = True : KlikX.Visible = True
        ElseIf g3.Visible = True And lbTel2.Text <> 0 Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
            Timer3000.Enabled = True : KlikX.Visible = True
        ElseIf g2.Visible = True And lbTel4.Text <> 0 Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
            Timer4000.Enabled = True : KlikX.Visible = True
        ElseIf g3.Visible = True And lbTel4.Text <> 0 Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
            Timer4000.Enabled = True : KlikX.Visible = True
        ElseIf goed1.Visible = True Or g1.Visible = True Then
            raad1.Visible = True : raad2.Visible = False : raad3.Visible = False
            Timer1500.Enabled = True : KlikX.Visible = True
        ElseIf goed2.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
            Timer1500.Enabled = True : KlikX.Visible = True
        ElseIf goed3.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
            Timer1500.Enabled = True : KlikX.Visible = True
        End If

        ' After a correct answer, a "0" is written into prod3e in series 1 (goed3) or into fac1e
        ' in series 3 (goed2).
        If goed3.Visible = True And lbTel1.Text <> 0 Then
            prod3e.Text = "0"
        ElseIf goed2.Visible = True And lbTel3.Text <> 0 Then
            fac1e.Text = "0"
        End If

        ' While fout1 is visible, the box vb1 to vb4 shows a worked model for the active series.
        ' In series 1, 3 x 2 = 6, so 3 x 20 and 30 x 2 both give 60. In series 3, 38 splits as 2 x
        ' 30 = 60 and 2 x 8 = 16, so 2 x 38 = 76.
        If fout1.Visible = True And lbTel1.Text <> 0 Then
            vb1.Text = "   VOORBEELD :       3 x 20        30 x 2"
            vb2.Text = " Ik weet: 3   x 2    =   6  "
            vb3.Text = " En dus: 3   x 20  =   60"
            vb4.Text = " En dus: 30 x 2    =   60"
        ElseIf fout1.Visible = True And lbTel3.Text <> 0 Then
            vb1.Text = "   VOORBEELD :       het dubbel van  38"
            vb2.Text = " 1ste stap: 2 x 30  =  60  "
            vb3.Text = " 2de stap: 2 x   8  =  16"
            vb4.Text = " En    dus: 2 x 38  =  76"
        End If

        'thema's uit Eerste Novice (Het dubbel van N (=2X))
        '************************************************************************************************

        If lbTel2.Text = "3" Then
            '22 (n 3, 5, ... = 1ste element van een rij)
            '************************************************
            lb1a2.Text = " 2 x 3         =        6"
            ' Series 2 hints: each odd counter value from 3 to 21 reveals hint rows 1 to 10 in
            ' turn, and 23 to 41 walk the same rows again with new texts. For example, at counter
            ' 3 row 1 shows that 2 x 3 = 6 gives 2 x 30 = 60. A matching branch runs again on
            ' every tick until the counter moves on, writing the same texts each time.
            lb1a3.Text = "   2 x 30       =        60"
            lb1a1.Visible = True : lb1a2.Visible = True : lb1a3.Visible = True
        ElseIf lbTel2.Text = "5" Then
            ' 24
            '************************************************
            lb2a2.Text = " 4 x 2         =        8"
            lb2a3.Text = "   4 x 20       =        80"
            lb2a1.Visible = True : lb2a2.Visible = True : lb2a3.Visible = True
        ElseIf lbTel2.Text = "7" Then
            ' 22 (n 1, 3, ... = 2de element van een rij)
            '*******************************************
            lb3a2.Text = " 2 x 2         =        4"
            lb3a3.Text = "   2 x 20       =        40"
            lb3a1.Visible = True : lb3a2.Visible = True : lb3a3.Visible = True
            ' At counter 7 only the "10" key keeps its caption. Klik0 and Klik1 get "0" and "1"
            ' back at counter 8, and the same pairing holds for 17/18, 23/24, 27/28 and 31/32.
            Klik10.Text = "10" : Klik0.Text = "" : Klik1.Text = ""
        ElseIf lbTel2.Text = "8" Then
            ' 22
            '************************************************
            Klik0.Text = "0" : Klik1.Text = "1"
        ElseIf lbTel2.Text = "9" Then
            ' 20 ( n 5, 15, ...)
            '******************************************************
            lb4a2.Text = " 2 x 5          =        10"
            ' The tens rule also crosses 100: 2 x 5 = 10, so 2 x 50 = 100.
            lb4a3.Text = "   2 x 50        =        100"
            lb4a1.Visible = True : lb4a2.Visible = True : lb4a3.Visible = True
        ElseIf lbTel2.Text = "11" Then
            ' 26 (n 4, 6, ... = 1ste element van een rij)
            '****************************************
            lb5a2.Text = " 3 x 2         =        6"
            lb5a3.Text = "   3 x 20       =        60"
            lb5a1.Visible = True : lb5a2.Visible = True : lb5a3.Visible = True
        ElseIf lbTel2.Text = "13" Then
            ' 26 (n 2, 4, ... = 2de element van een rij)
            '*************************************************
            lb6a2.Text = "3 x 2          =        6"
            ' This row multiplies the tens by 2 instead of 2 by the tens: 3 x 2 = 6, so 30 x 2 =
            ' 60.
            lb6a3.Text = "30 x 2          =        60"
            lb6a1.Visible = True : lb6a2.Visible = True : lb6a3.Visible = True
        ElseIf lbTel2.Text = "15" Then
            '28 ( n 2, 4, ...)
            '****************************************
            lb7a2.Text = "2 x 4        =        8"
            lb7a3.Text = "20 x 4        =        80"
            lb7a1.Visible = True : lb7a2.Visible = True : lb7a3.Visible = True
        ElseIf lbTel2.Text = "17" Then
            'n 10,30,50....
            '****************************************************
            lb8a2.Text = "2 x 2        =        4"
            lb8a3.Text = "20 x 2        =        40"
            lb8a1.Visible = True : lb8a2.Visible = True : lb8a3.Visible = True
            Klik10.Text = "10" : Klik0.Text = "" : Klik1.Text = ""
        ElseIf lbTel2.Text = "18" Then
            'n10, 30, 50, ...
            '**********************************************
            Klik0.Text = "0" : Klik1.Text = "1"
        ElseIf lbTel2.Text = "19" Then
            'n25,45, ... eindigen met 5
            '*******************************************************
            lb9a2.Text = "5 x 2         =        10"
            lb9a3.Text = "50 x 2         =        100"
            lb9a1.Visible = True : lb9a2.Visible = True : lb9a3.Visible = True
        ElseIf lbTel2.Text = "21" Then
            'total = 86 (42, 6... = 3)
            '****************************************
            lbTel2.Text = "21-"
            ' The line above changes "21" to "21-", so this branch sets row 10 on this tick and no
            ' branch here matches again on later ticks.
            lb10a2.Text = "2 x 3        =        6"
            lb10a3.Text = "20 x 3        =        60"
            lb10a1.Visible = True : lb10a2.Visible = True : lb10a3.Visible = True
        ElseIf lbTel2.Text = "23" Then
            'n 13 + n 10, 30, 50, ...
            '***************************************
            lb1a2.Text = " 3 x 3         =        9"
            ' Counter 23 starts the second pass at row 1, replacing its texts: 3 x 3 = 9 gives 3 x
            ' 30 = 90.
            lb1a3.Text = "   3 x 30       =        90"
            lb1a1.Visible = True : lb1a2.Visible = True : lb1a3.Visible = True
            Klik10.Text = "10" : Klik0.Text = "" : Klik1.Text = ""
        ElseIf lbTel2.Text = "24" Then
            'n 10, 30, 50, ...
            '**********************************************
            Klik0.Text = "0" : Klik1.Text = "1"
        ElseIf lbTel2.Text = "25" Then
            'n 25, 45, 75, ...
            '************************************************
            lb2a2.Text = " 5 x 2          =        10"
            ' 5 x 2 = 10, so 5 x 20 = 100.
            lb2a3.Text = "   5 x 20        =        100"
            lb2a1.Visible = True : lb2a2.Visible = True : lb2a3.Visible = True
        ElseIf lbTel2.Text = "27" Then
            'n 13 + n 20 +n 27, 43,  ...)
            '*************************************************
            lb3a2.Text = "3 x 3         =        9"
            lb3a3.Text = "30 x 3         =        90"
            lb3a1.Visible = True : lb3a2.Visible = True : lb3a3.Visible = True
            Klik10.Text = "10" : Klik0.Text = "" : Klik1.Text = ""
        ElseIf lbTel2.Text = "28" Then
            'n 10, 30, 50, 70, ...
            '*********************************
            Klik10.Text = "10" : Klik0.Text = "0" : Klik1.Text = "1"
        ElseIf lbTel2.Text = "29" Then
            ' n 29, 49, ...  = 62
            '**********************************
            lb4a2.Text = "2 x 5          =        10"
            ' The factor order is swapped here: 2 x 5 = 10 gives 20 x 5 = 100.
            lb4a3.Text = "20 x 5          =        100"
            lb4a1.Visible = True : lb4a2.Visible = True : lb4a3.Visible = True
        ElseIf lbTel2.Text = "31" Then
            'n 31, 41,  51, ... (= 64)
            '****************************************
            lb5a2.Text = " 2 x 4         =        8"
            lb5a3.Text = "   2 x 40       =        80"
            ' Counter 31 blanks Klik0 and Klik1 again; counter 32 restores all three captions.
            lb5a1.Visible = True : lb5a2.Visible = True : lb5a3.Visible = True
            Klik10.Text = "10" : Klik0.Text = "" : Klik1.Text = ""
        ElseIf lbTel2.Text = "32" Then
            '                        10
            'n 31, 41,  51, ... + n 10, 30, 50, ...
            '**********************************************
            Klik10.Text = "10" : Klik0.Text = "0" : Klik1.Text = "1"
        ElseIf lbTel2.Text = "33" Then
            'n 15, 45, 55 ... (= 78)
            '****************************************
            lb6a2.Text = "5 x 2          =        10"
            ' 5 x 2 = 10, so 50 x 2 = 100.
            lb6a3.Text = "50 x 2          =        100"
            lb6a1.Visible = True : lb6a2.Visible = True : lb6a3.Visible = True
        ElseIf lbTel2.Text = "35" Then
            'n 15, 45, 55 ... (= 78) + n 25, 45, 75, ...
            '**********************************************
            lb7a2.Text = " 2 x 3         =        6"
            lb7a3.Text = "   2 x 30       =        60"
            lb7a1.Visible = True : lb7a2.Visible = True : lb7a3.Visible = True
        ElseIf lbTel2.Text = "37" Then
            'n 17, 37, 57, ... (90)
            '**************************************************
            lb8a2.Text = "2 x 4         =        8"
            ' 2 x 4 = 8, so 20 x 4 = 80.
            lb8a3.Text = "20 x 4         =        80"
            lb8a1.Visible = True : lb8a2.Visible = True : lb8a3.Visible = True
        ElseIf lbTel2.Text = "39" Then
            'n 17, 37, 57, ... (90) + n 19, 39, 59  (114)
            '* * * * 4 * * * + *  4   *
            '********************************************
            lb9a2.Text = " 2 x 2         =        4"
            lb9a3.Text = "   2 x 20       =        40"
            lb9a1.Visible = True : lb9a2.Visible = True : lb9a3.Visible = True
        ElseIf lbTel2.Text = "41" Then
            'n 19, 39, 59, ... (=98)
            '4 * * * 8 * * *
            '****************************************************
            lb10a2.Text = "4 x 2         =        8"
            ' Counter 41 is the last value with a branch: 4 x 2 = 8 gives 40 x 2 = 80. Higher
            ' values change no hint row.
            lb10a3.Text = "40 x 2         =        80"
            lb10a1.Visible = True : lb10a2.Visible = True : lb10a3.Visible = True
        End If

        'thema's uit Eerste Novice (Het dubbel van N (=2X))
        '************************************************************************************************
        If lbTel4.Text = "3" Then
            '22 (n 3, 5, ... = 1ste element van een rij)
            '************************************************
            lb1a1.Text = "het dubbel van 10   is   20"
            ' Series 4 hints follow the same counter-to-row pattern, but each row shows the full
            ' two-step doubling: double the tens, double the units, then the total. At counter 3,
            ' 10 doubles to 20 and 2 to 4, so 12 doubles to 24.
            lb1a2.Text = "het dubbel van   2   is     4"
            lb1a3.Text = "het dubbel van 12   is   24"
            lb1a1.Visible = True : lb1a2.Visible = True : lb1a3.Visible = True
        ElseIf lbTel4.Text = "5" Then
            ' 24
            '************************************************
            lb2a1.Text = "het dubbel van 20   is   40"
            ' 28 splits into 20 and 8: 40 + 16 = 56.
            lb2a2.Text = "het dubbel van   8   is   16"
            lb2a3.Text = "het dubbel van 28   is   56"
            lb2a1.Visible = True : lb2a2.Visible = True : lb2a3.Visible = True
        ElseIf lbTel4.Text = "7" Then
            ' 22 (n 1, 3, ... = 2de element van een rij)
            '*******************************************
            lb3a1.Text = "het dubbel van 10   is   20"
            lb3a2.Text = "het dubbel van   6   is   12"
            lb3a3.Text = "het dubbel van 16   is   32"
            lb3a1.Visible = True : lb3a2.Visible = True : lb3a3.Visible = True
        ElseIf lbTel4.Text = "9" Then
            ' 22
            '************************************************
            lb4a1.Text = "het dubbel van 30   is   60"
            lb4a2.Text = "het dubbel van   2   is     4"
            lb4a3.Text = "het dubbel van 32   is   64"
            lb4a1.Visible = True : lb4a2.Visible = True : lb4a3.Visible = True
        ElseIf lbTel4.Text = "11" Then
            ' 20 ( n 5, 15, ...)
            '******************************************************
            lb5a1.Text = "het dubbel van 40   is   80"
            lb5a2.Text = "het dubbel van   3   is     6"
            ' 43 splits into 40 and 3: 80 + 6 = 86.
            lb5a3.Text = "het dubbel van 43   is   86"
            lb5a1.Visible = True : lb5a2.Visible = True : lb5a3.Visible = True
        ElseIf lbTel4.Text = "13" Then
            ' 26 (n 4, 6, ... = 1ste element van een rij)
            '****************************************
            lb6a1.Text = "het dubbel van 20   is   40"
            lb6a2.Text = "het dubbel van   3   is     6"
            lb6a3.Text = "het dubbel van 23   is   46"
            lb6a1.Visible = True : lb6a2.Visible = True : lb6a3.Visible = True
        ElseIf lbTel4.Text = "15" Then
            ' 26 (n 2, 4, ... = 2de element van een rij)
            '*************************************************
            lb7a1.Text = "het dubbel van 30   is   60"
            lb7a2.Text = "het dubbel van   5   is   10"
            lb7a3.Text = "het dubbel van 35   is   70"
            lb7a1.Visible = True : lb7a2.Visible = True : lb7a3.Visible = True
        ElseIf lbTel4.Text = "17" Then
            'n 10,30,50....
            '****************************************************
            lb8a1.Text = "het dubbel van 10   is   20"
            lb8a2.Text = "het dubbel van   9   is   18"
            lb8a3.Text = "het dubbel van 19   is   38"
            lb8a1.Visible = True : lb8a2.Visible = True : lb8a3.Visible = True
        ElseIf lbTel4.Text = "19" Then
            'n 25, 45, ...  eindigen met 5
            '*******************************************************
            lb9a1.Text = "het dubbel van 30   is   60"
            lb9a2.Text = "het dubbel van   9   is   18"
            ' 39 splits into 30 and 9: 60 + 18 = 78.
            lb9a3.Text = "het dubbel van 39   is   78"
            lb9a1.Visible = True : lb9a2.Visible = True : lb9a3.Visible = True
            ' total = 132 (22, 44, ..)
            '*******************************************
        ElseIf lbTel4.Text = "21" Then
            ' "21" becomes "21-" for the same reason as in series 2, so later ticks skip this
            ' branch while row 10 is still filled on this tick.
            lbTel4.Text = "21-"
            lb10a1.Text = "het dubbel van 20   is   40"
            lb10a2.Text = "het dubbel van   6   is   12"
            ' 26 splits into 20 and 6: 40 + 12 = 52.
            lb10a3.Text = "het dubbel van 26   is   52"
            lb10a1.Visible = True : lb10a2.Visible = True : lb10a3.Visible = True
        ElseIf lbTel4.Text = "23" Then
            'n 13 + n 10, 30, 50, ...
            '***************************************
            lb1a1.Text = "het dubbel van 20   is   40"
            lb1a2.Text = "het dubbel van   4   is     8"
            ' Counter 23 starts the second pass at row 1: 24 gives 40 + 8 = 48.
            lb1a3.Text = "het dubbel van 24   is   48"
            lb1a1.Visible = True : lb1a2.Visible = True : lb1a3.Visible = True
        ElseIf lbTel4.Text = "25" Then
            'n 25, 45, ...  eindigen met 5
            '*******************************************************
            lb2a1.Text = "het dubbel van 30   is   60"
            lb2a2.Text = "het dubbel van   7   is   14"
            lb2a3.Text = "het dubbel van 37   is   74"
            lb2a1.Visible = True : lb2a2.Visible = True : lb2a3.Visible = True
        ElseIf lbTel4.Text = "27" Then
            'n 13 + n 20 +n 27, 43,  ...)
            '*************************************************
            lb3a1.Text = "het dubbel van 10   is   20"
            lb3a2.Text = "het dubbel van   4   is     8"
            lb3a3.Text = "het dubbel van 14   is   28"
            lb3a1.Visible = True : lb3a2.Visible = True : lb3a3.Visible = True
        ElseIf lbTel4.Text = "29" Then
            ' n 31, 41... = 2X na de 5  62
            '**********************************************
            lb4a1.Text = "het dubbel van 40   is   80"
            lb4a2.Text = "het dubbel van   5   is   10"
            lb4a3.Text = "het dubbel van 45   is   90"
            lb4a1.Visible = True : lb4a2.Visible = True : lb4a3.Visible = True
        ElseIf lbTel4.Text = "31" Then
            'n 31, 41,  51, ... = 2X na de 5  64
            '**********************************************
            lb5a1.Text = "het dubbel van 40   is   80"
            lb5a2.Text = "het dubbel van   9   is   18"
            ' 49 splits into 40 and 9: 80 + 18 = 98.
            lb5a3.Text = "het dubbel van 49   is   98"
            lb5a1.Visible = True : lb5a2.Visible = True : lb5a3.Visible = True
        ElseIf lbTel4.Text = "33" Then
            'n 15, 45, 55 ... (= 2X na de 5 , 78)
            '****************************************
            lb6a1.Text = "het dubbel van 10   is   20"
            lb6a2.Text = "het dubbel van   7   is   14"
            lb6a3.Text = "het dubbel van 17   is   34"
            lb6a1.Visible = True : lb6a2.Visible = True : lb6a3.Visible = True
        ElseIf lbTel4.Text = "35" Then
            'n 15, 45, 55 ... '2X na de 5 (= 78) + n 25, 45, 75, ...
            '******************************************************
            lb7a1.Text = "het dubbel van 40   is   80"
            lb7a2.Text = "het dubbel van   4   is     8"
            lb7a3.Text = "het dubbel van 44   is   88"
            lb7a1.Visible = True : lb7a2.Visible = True : lb7a3.Visible = True
        ElseIf lbTel4.Text = "37" Then
            'n 17, 37, 57, ... 2X na de 5  (90)
            '******************************************************
            lb8a1.Text = "het dubbel van 20   is   40"
            lb8a2.Text = "het dubbel van   7   is   14"
            lb8a3.Text = "het dubbel van 27   is   54"
            lb8a1.Visible = True : lb8a2.Visible = True : lb8a3.Visible = True
        ElseIf lbTel4.Text = "39" Then
            'n 17, 37, 57, ... + n 19, 39, 59, ...
            '****************************************************
            lb9a1.Text = "het dubbel van 30   is   60"
            lb9a2.Text = "het dubbel van   3   is     6"
            lb9a3.Text = "het dubbel van 33   is   66"
            lb9a1.Visible = True : lb9a2.Visible = True : lb9a3.Visible = True
        ElseIf lbTel4.Text = "41" Then
            'n 19, 39, 59, ... (116)
            '*********************************************************
            lb10a1.Text = "het dubbel van 40   is   80"
            lb10a2.Text = "het dubbel van   6   is   12"
            ' This is the last branch: 46 splits into 40 and 6, so 80 + 12 = 92. No branch exists
            ' past 41, so higher counter values leave the hint rows as they are.
            lb10a3.Text = "het dubbel van 46   is   92"
            lb10a1.Visible = True : lb10a2.Visible = True : lb10a3.Visible = True
        End If

    End Sub
#End Region
#End Region

End Class
