' Drives the exercise form from one repeating timer tick, which reads counter labels and flag
' controls that other handlers set, and turns them into layout, messages, sounds and scores. A
' counter label that holds "1+" asks for a new exercise, and the tick answers it in a fixed order.
' First it resets the whole screen. Then it sets up one of four modes and rewrites that marker to
' "1" so the setup runs only once. After that, the goedx and foutx flags are handled: the sound is
' chosen first and the flag is cleared afterwards. A feedback timer is started, and for list modes
' the worked-out rows are revealed based on the counter's current text.
Imports System.Data.SqlServerCe

Partial Public Class helft
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every tick and polls control state instead of reacting to events, so each branch
    ''' must be safe to repeat. The branches that only set texts and visibility are, which is why
    ''' most of them can fire tick after tick without harm.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' Panel and list positions and sizes are forced back to fixed values on every tick, so any
        ' layout change made elsewhere lasts at most until the next tick.
        evaluatiepanel.Location = New Point(10, 30) : webpanel.Location = New Point(10, 0) : naampanel.Location = New Point(0, 0) : auteurspanel.Location = New Point(0, 0)
        lbEv1.Location = New Point(599, 2) : lbEv2.Location = New Point(599, 302) : lbEv3.Location = New Point(599, 423)
        lbEv1.Size = New Size(379, 300) : lbEv2.Size = New Size(379, 127) : lbEv3.Size = New Size(379, 175)
        ' Keeps the keyboard focus on the name box until a name is typed, because every feedback
        ' message below splices tbNaam.Text into its sentence.
        If tbNaam.Text = "" Then tbNaam.Focus()
        ' A "1+" in any of the four counters is the start signal, so the shared reset runs before
        ' the mode setup. The mode branches below then replace "1+" with "1", so this reset
        ' happens once per start and not on every tick.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
            Klik10.Text = "10" : Klik0.Text = "0" : Klik1.Text = "1"
            btAan.Visible = True : aan.Visible = True : btUit.Visible = False : uit.Visible = False : titel.Visible = False : auteurspanel.Visible = False
            Panel1.Visible = False : Panel2.Visible = False : mnInfo.Visible = False : lbStap2.Visible = False : gelijk2.Visible = False
            Panel1a1.Visible = False : Panel1a2.Visible = False
            raad0.Visible = True : hulp.Visible = False
            raad1.Visible = False : raad2.Visible = False : raad3.Visible = False : fout1.Visible = False : f1.Visible = False : g1.Visible = False : g2.Visible = False : g3.Visible = False : goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : KlikX.Visible = False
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
            lb1a.Text = "" : lb2a.Text = "" : lb3a.Text = "" : lb4a.Text = "" : lb5a.Text = "" : lb6a.Text = "" : lb7a.Text = "" : lb8a.Text = "" : lb9a.Text = "" : lb10a.Text = ""
            t0.Text = "" : e0.Text = ""
            ' Zeroes both the displayed score labels and the score fields Goed, Fout, Totaal and
            ' op, so a new exercise never inherits the previous totals.
            lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0" : Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            evaluatiepanel.Visible = False : picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False
        End If

        ' Mode for lbTel1: a single division exercise on Panel1, solved through a known division
        ' table fact. Only the fac1 question mark is shown, and the two-step halving fields are
        ' hidden.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            mnInfo.Visible = True : Panel1.Visible = True : titel.Visible = True
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1.Text = "Goed zo, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !  Je bent goed bezig."
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het voorbeeld en probeer opnieuw."
            ' The first question is fixed here. Later questions must be supplied by code that
            ' changes oef.Text.
            titel.Text = "Denk aan de deeltafels." : oef.Text = "60 : 3"
            lbStap1.Text = "  Ik    weet :"
            oef.Location = New Point(367, 83) : oef.Size = New Size(147, 44)
            vb3.ForeColor = Color.SandyBrown
            fac1.Visible = True
            deel1t.Visible = False : deel1e.Visible = False
            fac1.Text = "?" : fac2.Text = "" : prod1e.Text = "" : prod1t.Text = ""
            oef0.Text = "" : prod3t.Text = "" : prod3e.Text = ""
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            Panel2.Visible = True
            raad0.Text = "Denk  aan  de  deeltafels, " & tbNaam.Text & "." : raad1.Text = "Uitstekend, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !  Lees wat je ziet in het groene vak." : raad3.Text = "Fout, " & tbNaam.Text & " !      Probeer opnieuw."
            lb1a.Text = "60 : 3"
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            Panel1.Visible = True
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "." : raad1.Text = "Proficiat, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Je bent goed bezig." : raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het voorbeeld en probeer opnieuw."
            titel.Text = "Halveer in twee stappen." : oef.Text = "de helft van 42"
            lbStap1.Text = " 1ste stap :"
            oef.Location = New Point(317, 83) : oef.Size = New Size(251, 44)
            vb3.ForeColor = Color.White
            titel.Visible = True : lbStap2.Visible = True : gelijk2.Visible = True : Panel1a1.Visible = True : Panel1a2.Visible = True
            fac1.Visible = False
            deel1e.Visible = True : deel1t.Visible = True
            ' deel1t gets the question mark, so the first input asked for is the tens part of the
            ' first step. Every other step field is blanked so no answer from a previous run stays
            ' on screen.
            fac2.Text = "2" : fac4.Text = "2" : deel1t.Text = "?"
            deel1e.Text = "" : deel2t.Text = "" : deel2e.Text = ""
            prod1t.Text = "" : prod1e.Text = "" : prod2t.Text = "" : prod2e.Text = ""
            prod3t.Text = "" : prod3e.Text = ""
            oef0.Text = ""
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            Panel2.Visible = True
            raad0.Text = "Denk in twee stappen, " & tbNaam.Text & "." : raad1.Text = "Fantantisch, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Formidabel, " & tbNaam.Text & " !  Lees wat je ziet in het groene vak." : raad3.Text = "Fout, " & tbNaam.Text & " !      Probeer opnieuw."
            ' t0 and e0 are cleared again even though the reset already blanked them, so this mode
            ' starts with both input fields empty.
            lb1a.Text = "de helft van 42" : t0.Text = "" : e0.Text = ""
        End If

        ' The sound must be chosen before the next block runs, because that block hides goedx and
        ' foutx. Swapping the two blocks would mean no sound is ever assigned. Sound only plays
        ' while aan is visible, which is the state the reset puts it in.
        If goedx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible And aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If

        ' goedx and foutx act as one-shot signals from the answer-checking code. They are hidden
        ' straight after scoring, so each right or wrong answer is counted exactly once even
        ' though the timer keeps ticking.
        If goedx.Visible Then
            goedx.Visible = False : fout1.Visible = False : f1.Visible = False : hulp.Visible = False
            lbGoed.Text = GoedScore() : lbTot.Text = TotaalScore() : lbOp.Text = OpScore()
        ElseIf foutx.Visible Then
            raad3.Visible = True : hulp.Visible = True : foutx.Visible = False
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : g1.Visible = False : g2.Visible = False : g3.Visible = False
            lbFout.Text = FoutScore() : lbTot.Text = TotaalScore() : lbOp.Text = OpScore()
        End If
        ' Branch order decides which feedback wins. A second or third right answer (g2 or g3) in
        ' lbTel2 mode starts Timer3000, and in lbTel4 mode Timer4000. Only when neither list mode
        ' is active do the goed or g marks fall through to the shorter Timer1500. lbTel2.Text is
        ' compared as a number, so "11" counts as 11.
        If g2.Visible And lbTel2.Text <> 0 Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False : Timer3000.Enabled = True : KlikX.Visible = True
        ElseIf g3.Visible And lbTel2.Text <> 0 Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False : Timer3000.Enabled = True : KlikX.Visible = True
        ElseIf g2.Visible And lbTel4.Text <> 0 Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False : Timer4000.Enabled = True : KlikX.Visible = True
        ElseIf g3.Visible And lbTel4.Text <> 0 Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False : Timer4000.Enabled = True : KlikX.Visible = True
        ElseIf (goed1.Visible Or g1.Visible) Then
            raad1.Visible = True : raad2.Visible = False : raad3.Visible = False : Timer1500.Enabled = True : KlikX.Visible = True
        ElseIf goed2.Visible Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False : Timer1500.Enabled = True : KlikX.Visible = True
        ElseIf goed3.Visible Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False : Timer1500.Enabled = True : KlikX.Visible = True
        End If
        ' lbTel1's text is compared as a number. For example, with "51", goed3 being visible sets
        ' prod3e to "0", while "2" or "102" leaves it alone. In lbTel3 mode, goed2 puts the 0 into
        ' deel1e instead.
        If goed3.Visible And lbTel1.Text > 2 And lbTel1.Text < 102 Then : prod3e.Text = "0"
        ElseIf goed2.Visible And lbTel3.Text <> 0 Then : deel1e.Text = "0" : End If
        ' After a wrong answer, the example block is rewritten to match the active mode. The
        ' division modes show how a table fact gives the tens version, and the halving modes show
        ' a number split into tens and units.
        If fout1.Visible And lbTel1.Text <> 0 Then
            vb1.Text = "    VOORBEELD :      60 : 3    60 : 30" : vb2.Text = " Ik weet: 6   : 3    =    2"
            vb3.Text = " En dus: 60 : 3    =    20" : vb4.Text = " En dus: 60 : 30  =    2"
        ElseIf fout1.Visible And lbTel3.Text <> 0 Then
            vb1.Text = "    VOORBEELD :      de helft van  76" : vb2.Text = "1ste stap: 60 : 2  =  30"
            vb3.Text = " 2de stap: 16 : 2  =    8" : vb4.Text = " En    dus: 76 : 2  =  38"
        End If
        ' Each value of lbTel2 reveals the worked rows for one list item. In the first round the
        ' row number is (value − 1) / 10, so "41" fills row 4 with 10 : 5 = 2, leading to 100 : 5
        ' = 20. Values "111" to "201" reuse rows 1 to 10 for a second round.
        If lbTel2.Text = "11" Then
            lb1a2.Text = "6   : 3       =       2.." : lb1a3.Text = "60 : 3       =       20"
            lb1a1.Visible = True : lb1a2.Visible = True : lb1a3.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lb2a2.Text = "8   : 2       =       4.." : lb2a3.Text = "80 : 2       =       40"
            lb2a1.Visible = True : lb2a2.Visible = True : lb2a3.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lb3a2.Text = "4   : 2       =       2.." : lb3a3.Text = "40 : 2       =       20"
            lb3a1.Visible = True : lb3a2.Visible = True : lb3a3.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lb4a2.Text = "10   : 5     =       2.." : lb4a3.Text = "100 : 5     =       20"
            lb4a1.Visible = True : lb4a2.Visible = True : lb4a3.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lb5a2.Text = "6   : 2       =       3.." : lb5a3.Text = "60 : 2       =       30"
            lb5a1.Visible = True : lb5a2.Visible = True : lb5a3.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lb6a2.Text = "9   : 3       =       3.." : lb6a3.Text = "90 : 3       =       30"
            lb6a1.Visible = True : lb6a2.Visible = True : lb6a3.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lb7a2.Text = "8   : 4       =       2.." : lb7a3.Text = "80 : 4       =       20"
            lb7a1.Visible = True : lb7a2.Visible = True : lb7a3.Visible = True
        ElseIf lbTel2.Text = "81" Then
            lb8a2.Text = "7   : 7       =       1.." : lb8a3.Text = "70 : 7       =       10"
            lb8a1.Visible = True : lb8a2.Visible = True : lb8a3.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lb9a2.Text = "10   : 2     =       5.." : lb9a3.Text = "100 : 2     =       50"
            lb9a1.Visible = True : lb9a2.Visible = True : lb9a3.Visible = True
        ElseIf lbTel2.Text = "101" Then
            ' "101" is rewritten to "101-" so this branch matches only once. Every other value
            ' here stays unchanged and is simply applied again on each tick.
            lbTel2.Text = "101-"
            lb10a2.Text = "9   : 9       =       1.." : lb10a3.Text = "90 : 9       =       10"
            lb10a1.Visible = True : lb10a2.Visible = True : lb10a3.Visible = True
        ElseIf lbTel2.Text = "111" Then
            lb1a2.Text = "8   : 2         =       4" : lb1a3.Text = "80 : 20       =       4"
            lb1a1.Visible = True : lb1a2.Visible = True : lb1a3.Visible = True
        ElseIf lbTel2.Text = "121" Then
            lb2a2.Text = "10   : 5       =       2" : lb2a3.Text = "100 : 50     =       2"
            lb2a1.Visible = True : lb2a2.Visible = True : lb2a3.Visible = True
        ElseIf lbTel2.Text = "131" Then
            lb3a2.Text = "9   : 3         =       3" : lb3a3.Text = "90 : 30       =       3"
            lb3a1.Visible = True : lb3a2.Visible = True : lb3a3.Visible = True
        ElseIf lbTel2.Text = "141" Then
            lb4a2.Text = "10   : 2       =       5" : lb4a3.Text = "100 : 20     =       5"
            lb4a1.Visible = True : lb4a2.Visible = True : lb4a3.Visible = True
        ElseIf lbTel2.Text = "151" Then
            lb5a2.Text = "6   : 3         =       2" : lb5a3.Text = "60 : 30       =       2"
            lb5a1.Visible = True : lb5a2.Visible = True : lb5a3.Visible = True
        ElseIf lbTel2.Text = "161" Then
            lb6a2.Text = "10   : 5       =       2" : lb6a3.Text = "100 : 50     =       2"
            lb6a1.Visible = True : lb6a2.Visible = True : lb6a3.Visible = True
        ElseIf lbTel2.Text = "171" Then
            lb7a2.Text = "8   : 4         =       2" : lb7a3.Text = "80 : 40       =       2"
            lb7a1.Visible = True : lb7a2.Visible = True : lb7a3.Visible = True
        ElseIf lbTel2.Text = "181" Then
            lb8a2.Text = "4   : 2         =       2" : lb8a3.Text = "40 : 20       =       2"
            lb8a1.Visible = True : lb8a2.Visible = True : lb8a3.Visible = True
        ElseIf lbTel2.Text = "191" Then
            lb9a2.Text = "9   : 1         =       9" : lb9a3.Text = "90 : 10       =       9"
            lb9a1.Visible = True : lb9a2.Visible = True : lb9a3.Visible = True
        ElseIf lbTel2.Text = "201" Then
            lb10a2.Text = "6   : 2         =       3" : lb10a3.Text = "60 : 20       =       3"
            lb10a1.Visible = True : lb10a2.Visible = True : lb10a3.Visible = True
        End If
        ' Same counter scheme as lbTel2, but the rows show the halving split. Row 1 halves 40 and
        ' 2 separately (20 and 1) and adds them to get the half of 42, which is 21. All three
        ' lines of the row are set here, because the reset blanked none of their texts.
        If lbTel4.Text = "11" Then
            lb1a1.Text = "de  helft  van  40  is   20" : lb1a2.Text = "de  helft  van    2  is     1" : lb1a3.Text = "de  helft  van  42  is   21"
            lb1a1.Visible = True : lb1a2.Visible = True : lb1a3.Visible = True
        ElseIf lbTel4.Text = "21" Then
            lb2a1.Text = "de  helft  van  80  is   40" : lb2a2.Text = "de  helft  van    6  is     3" : lb2a3.Text = "de  helft  van  86  is   43"
            lb2a1.Visible = True : lb2a2.Visible = True : lb2a3.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lb3a1.Text = "de  helft  van  60  is   30" : lb3a2.Text = "de  helft  van    8  is     4" : lb3a3.Text = "de  helft  van  68  is   34"
            lb3a1.Visible = True : lb3a2.Visible = True : lb3a3.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lb4a1.Text = "de  helft  van  40  is   20" : lb4a2.Text = "de  helft  van    4  is     2" : lb4a3.Text = "de  helft  van  44  is   22"
            lb4a1.Visible = True : lb4a2.Visible = True : lb4a3.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lb5a1.Text = "de  helft  van  60  is   30" : lb5a2.Text = "de  helft  van    2  is     1" : lb5a3.Text = "de  helft  van  62  is   31"
            lb5a1.Visible = True : lb5a2.Visible = True : lb5a3.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lb6a1.Text = "de  helft  van  40  is   20" : lb6a2.Text = "de  helft  van    8  is     4" : lb6a3.Text = "de  helft  van  48  is   24"
            lb6a1.Visible = True : lb6a2.Visible = True : lb6a3.Visible = True
        ElseIf lbTel4.Text = "71" Then
            lb7a1.Text = "de  helft  van  60  is   30" : lb7a2.Text = "de  helft  van    6  is     3" : lb7a3.Text = "de  helft  van  66  is   33"
            lb7a1.Visible = True : lb7a2.Visible = True : lb7a3.Visible = True
        ElseIf lbTel4.Text = "81" Then
            lb8a1.Text = "de  helft  van  80  is   40" : lb8a2.Text = "de  helft  van    4  is     2" : lb8a3.Text = "de  helft  van  84  is   42"
            lb8a1.Visible = True : lb8a2.Visible = True : lb8a3.Visible = True
        ElseIf lbTel4.Text = "91" Then
            lb9a1.Text = "de  helft  van  20  is   10" : lb9a2.Text = "de  helft  van    6  is     3" : lb9a3.Text = "de  helft  van  26  is   13"
            lb9a1.Visible = True : lb9a2.Visible = True : lb9a3.Visible = True
        ElseIf lbTel4.Text = "101" Then
            ' As with lbTel2, only the "101" value is changed to "101-", which makes this branch
            ' run once while the others repeat harmlessly on every tick.
            lbTel4.Text = "101-"
            lb10a1.Text = "de  helft  van  80  is   40" : lb10a2.Text = "de  helft  van    8  is     4" : lb10a3.Text = "de  helft  van  88  is   44"
            lb10a1.Visible = True : lb10a2.Visible = True : lb10a3.Visible = True
        ElseIf lbTel4.Text = "111" Then
            lb1a1.Text = "de  helft  van  60  is   30" : lb1a2.Text = "de  helft  van  12  is     6" : lb1a3.Text = "de  helft  van  72  is   36"
            lb1a1.Visible = True : lb1a2.Visible = True : lb1a3.Visible = True
        ElseIf lbTel4.Text = "121" Then
            lb2a1.Text = "de  helft  van  40  is   20" : lb2a2.Text = "de  helft  van  18  is     9" : lb2a3.Text = "de  helft  van  58  is   29"
            lb2a1.Visible = True : lb2a2.Visible = True : lb2a3.Visible = True
        ElseIf lbTel4.Text = "131" Then
            lb3a1.Text = "de  helft  van  80  is   40" : lb3a2.Text = "de  helft  van  14  is     7" : lb3a3.Text = "de  helft  van  94  is   47"
            lb3a1.Visible = True : lb3a2.Visible = True : lb3a3.Visible = True
        ElseIf lbTel4.Text = "141" Then
            lb4a1.Text = "de  helft  van  20  is   10" : lb4a2.Text = "de  helft  van  14  is     7" : lb4a3.Text = "de  helft  van  34  is   17"
            lb4a1.Visible = True : lb4a2.Visible = True : lb4a3.Visible = True
        ElseIf lbTel4.Text = "151" Then
            lb5a1.Text = "de  helft  van  60  is   30" : lb5a2.Text = "de  helft  van  16  is     8" : lb5a3.Text = "de  helft  van  76  is   38"
            lb5a1.Visible = True : lb5a2.Visible = True : lb5a3.Visible = True
        ElseIf lbTel4.Text = "161" Then
            lb6a1.Text = "de  helft  van  40  is   20" : lb6a2.Text = "de  helft  van  10  is     5" : lb6a3.Text = "de  helft  van  50  is   25"
            lb6a1.Visible = True : lb6a2.Visible = True : lb6a3.Visible = True
        ElseIf lbTel4.Text = "171" Then
            lb7a1.Text = "de  helft  van  20  is   10" : lb7a2.Text = "de  helft  van  12  is     6" : lb7a3.Text = "de  helft  van  32  is   16"
            lb7a1.Visible = True : lb7a2.Visible = True : lb7a3.Visible = True
        ElseIf lbTel4.Text = "181" Then
            lb8a1.Text = "de  helft  van  80  is   40" : lb8a2.Text = "de  helft  van  18  is     9" : lb8a3.Text = "de  helft  van  98  is   49"
            lb8a1.Visible = True : lb8a2.Visible = True : lb8a3.Visible = True
        ElseIf lbTel4.Text = "191" Then
            lb9a1.Text = "de  helft  van  20  is   10" : lb9a2.Text = "de  helft  van  16  is     8" : lb9a3.Text = "de  helft  van  36  is   18"
            lb9a1.Visible = True : lb9a2.Visible = True : lb9a3.Visible = True
        ElseIf lbTel4.Text = "201" Then
            ' The last item of the second round fills row 10: 80 and 10 halve to 40 and 5, giving
            ' 45 as the half of 90.
            lb10a1.Text = "de  helft  van  80  is   40" : lb10a2.Text = "de  helft  van  10  is     5" : lb10a3.Text = "de  helft  van  90  is   45"
            lb10a1.Visible = True : lb10a2.Visible = True : lb10a3.Visible = True
        End If
    End Sub

End Class
