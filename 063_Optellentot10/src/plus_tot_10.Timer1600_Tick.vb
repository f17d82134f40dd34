' Runs one step of a counting-and-adding lesson each time the Timer1600 delay expires, driven by
' five counter labels, lbTel1 to lbTel5, that each follow their own exercise. The tick first hides
' whatever right-or-wrong feedback is showing. It then reads the counters to reveal the next part
' of the current sum with a "?" in the box to answer, or to clear a finished round and ask for the
' next one. When a counter reaches its final value, it closes the exercise panels, chooses a pass
' or fail mark and a sound, stores the result through resultaat_invoegen and writes the closing
' message.
Imports System.Data.SqlServerCe
Partial Public Class plus_tot_10
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The handler only reads the counter labels and compares their Text as strings, never as
    ''' numbers. Within one exercise, each block below tests a different set of values, so one tick
    ''' reveals at most one step of that exercise.
    ''' </summary>
    Private Sub Timer1600_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1600.Tick
        ' Switching the timer off first makes each expiry act exactly once; the timer does not
        ' tick again until it is re-enabled.
        Timer1600.Enabled = False
        ' Only one feedback label is taken down per tick, checked in the order goed1, goed2,
        ' goed0. Each branch also hides KlikX and the prompt that belongs with that feedback.
        If goed1.Visible = True Then
            goed1.Visible = False
            KlikX.Visible = False
            raad1.Visible = False

        ElseIf goed2.Visible = True Then
            ' goed2 is paired with raad1x rather than raad1, so hiding the wrong prompt here would
            ' leave the other one on screen.
            goed2.Visible = False
            KlikX.Visible = False
            raad1x.Visible = False
        ElseIf goed0.Visible = True Then
            goed0.Visible = False
            KlikX.Visible = False
            raad1.Visible = False
            ' Only the goed0 case puts "?" back into somy, so that answer box is ready to be asked
            ' again.
            somy.Text = "?"
        End If

        ' lbTel1 runs in rounds of ten: steps 2 to 8 of each round start at 0, 10, 20, 30 and 40.
        ' For example "23" is step 3 of the third round, and "48" is step 8 of the last round.
        If lbTel1.Text = "2" Or lbTel1.Text = "12" Or lbTel1.Text = "22" Or lbTel1.Text = "32" Or lbTel1.Text = "42" Then
            p1.Visible = True
            p2.Visible = True
            p3.Visible = True
            p4.Visible = True
            p5.Visible = True
            rechts.Visible = True
            hokpget.Visible = True

            ' The "?" marks hokpget as the box now waiting for an answer; the end-of-round block
            ' empties it again.
            hokpget.Text = "?"

        ElseIf lbTel1.Text = "3" Or lbTel1.Text = "13" Or lbTel1.Text = "23" Or lbTel1.Text = "33" Or lbTel1.Text = "43" Then
            ' Step 3 shows the r1 to r5 row together with the first pair of term boxes and their
            ' plus sign. Only the first term is marked with "?" at this point.
            r1.Visible = True
            r2.Visible = True
            r3.Visible = True
            r4.Visible = True
            r5.Visible = True
            termen1a.Visible = True
            hokrget1.Visible = True
            hokrget1.Text = "?"
            hokrget2.Visible = True
            hokrplus1.Visible = True
        ElseIf lbTel1.Text = "4" Or lbTel1.Text = "14" Or lbTel1.Text = "24" Or lbTel1.Text = "34" Or lbTel1.Text = "44" Then
            ' Step 4 adds no controls; it only moves the question to the second term box that step
            ' 3 already showed.
            hokrget2.Text = "?"
        ElseIf lbTel1.Text = "5" Or lbTel1.Text = "15" Or lbTel1.Text = "25" Or lbTel1.Text = "35" Or lbTel1.Text = "45" Then
            ' Step 5 shows the first sum line and asks for its result in som1.
            r6.Visible = True
            som1b.Visible = True
            is1.Visible = True
            som1.Visible = True
            som1.Text = "?"
        ElseIf lbTel1.Text = "6" Or lbTel1.Text = "16" Or lbTel1.Text = "26" Or lbTel1.Text = "36" Or lbTel1.Text = "46" Then
            ' Steps 6 to 8 repeat the pattern of steps 3 to 5 for the second sum: first term, then
            ' second term, then result in som2.
            r7.Visible = True
            termen2a.Visible = True
            hokrget3.Visible = True
            hokrget3.Text = "?"
            hokrget4.Visible = True
            hokrplus2.Visible = True
        ElseIf lbTel1.Text = "7" Or lbTel1.Text = "17" Or lbTel1.Text = "27" Or lbTel1.Text = "37" Or lbTel1.Text = "47" Then
            hokrget4.Text = "?"
        ElseIf lbTel1.Text = "8" Or lbTel1.Text = "18" Or lbTel1.Text = "28" Or lbTel1.Text = "38" Or lbTel1.Text = "48" Then
            r8.Visible = True
            som2b.Visible = True
            is2.Visible = True
            som2.Visible = True
            som2.Text = "?"
        End If
        ' The extra pictures depend on the exact round, not only on the step. Round values "32"
        ' and any other step 2 not listed here show no additional pictures.
        If lbTel1.Text = "2" Then
            picmeisje4.Visible = True
            picmeisje5.Visible = True
        ElseIf lbTel1.Text = "12" Then
            pichaan5.Visible = True
            pichaan6.Visible = True
            pichaan7.Visible = True
            pichaan8.Visible = True
            pichaan9.Visible = True
        ElseIf lbTel1.Text = "22" Then
            piceend8.Visible = True
            piceend9.Visible = True
            piceend10.Visible = True
        ElseIf lbTel1.Text = "42" Then
            picuil3.Visible = True
            picuil4.Visible = True
            picuil5.Visible = True
            picuil6.Visible = True
            picuil7.Visible = True
            picuil8.Visible = True
        End If
        ' This is a text comparison, so "2", "10" and "40" all sort after "1", while "1" itself
        ' does not. In effect KlikX is hidden for every lbTel5 step after the first, even when no
        ' feedback label was visible above.
        If lbTel5.Text > "1" And KlikX.Visible = True Then KlikX.Visible = False

        ' Values ending in 0 close a round of the lbTel1 exercise. Every picture, row and box it
        ' uses is hidden, and the answer boxes are emptied, so the next round starts from a blank
        ' layout.
        If lbTel1.Text = "10" Or lbTel1.Text = "20" Or lbTel1.Text = "30" Or lbTel1.Text = "40" Or lbTel1.Text = "50" Then
            btOef.Visible = True
            ' The prompt puts the pupil's name from tbNaam in front of the hyphenated instruction
            ' that is shown with btOef.
            raad0.Text = tbNaam.Text & ",  klik op vol-gen-de oe-fe-ning."
            picmeisje1.Visible = False
            picmeisje2.Visible = False
            picmeisje3.Visible = False
            picmeisje4.Visible = False
            picmeisje5.Visible = False
            pichaan1.Visible = False
            pichaan2.Visible = False
            pichaan3.Visible = False
            pichaan4.Visible = False
            pichaan5.Visible = False
            pichaan6.Visible = False
            pichaan7.Visible = False
            pichaan8.Visible = False
            pichaan9.Visible = False
            piceend1.Visible = False
            piceend2.Visible = False
            piceend3.Visible = False
            piceend4.Visible = False
            piceend5.Visible = False
            piceend6.Visible = False
            piceend7.Visible = False
            piceend8.Visible = False
            piceend9.Visible = False
            piceend10.Visible = False
            pickat1.Visible = False
            pickat2.Visible = False
            pickat3.Visible = False
            pickat4.Visible = False
            pickat5.Visible = False
            pickat6.Visible = False
            picuil1.Visible = False
            picuil2.Visible = False
            picuil3.Visible = False
            picuil4.Visible = False
            picuil5.Visible = False
            picuil6.Visible = False
            picuil7.Visible = False
            picuil8.Visible = False
            b1.Visible = False
            b2.Visible = False
            b3.Visible = False
            b4.Visible = False
            b5.Visible = False
            links.Visible = False
            hokbget.Visible = False
            ' The text is cleared as well as hidden, so a "?" or an old answer from this round
            ' cannot appear when the box is shown again.
            hokbget.Text = ""
            p1.Visible = False
            p2.Visible = False
            p3.Visible = False
            p4.Visible = False
            p5.Visible = False
            rechts.Visible = False
            hokpget.Visible = False
            hokpget.Text = ""
            r1.Visible = False
            r2.Visible = False
            r3.Visible = False
            r4.Visible = False
            r5.Visible = False
            termen1a.Visible = False
            hokrget1.Visible = False
            hokrget1.Text = ""
            hokrget2.Visible = False
            hokrget2.Text = ""
            hokrplus1.Visible = False
            r6.Visible = False
            som1b.Visible = False
            is1.Visible = False
            som1.Visible = False
            som1.Text = ""
            r7.Visible = False
            termen2a.Visible = False
            hokrget3.Visible = False
            hokrget3.Text = ""
            hokrget4.Visible = False
            hokrget4.Text = ""
            hokrplus2.Visible = False
            r8.Visible = False
            som2b.Visible = False
            is2.Visible = False
            som2.Visible = False
            som2.Text = ""
        End If
        '````````````````````````````````````````````````````````````````````````````````````````````````````````````````````
        '````````````````````````````````````````````````````````````````````````````````````````````````````````````````````
        If lbTel2.Text = "2" Then
            ' lbTel2 rounds also run in steps of ten, from 0 to 70. Each round's step 2 picks
            ' which pictures appear and sets the wording in tel2 and meer.
            blij5.Visible = True
            blij6.Visible = True
            blij7.Visible = True
            blij9.Visible = True
            tel2.Text = "ik zie"
            meer.Text = "erbij"
        ElseIf lbTel2.Text = "12" Then
            ' The colour is set before the picture is shown, so blij4 appears in the changed
            ' colour from the start.
            blij4.BackColor = Color.MediumOrchid
            blij4.Visible = True
            blij5.Visible = True
            blij6.Visible = True
            blij7.Visible = True
            blij9.Visible = True
            tel2.Text = "ik zie"
            meer.Text = "meer"
        ElseIf lbTel2.Text = "22" Then
            droef7.Visible = True
            droef8.Visible = True
            droef10.Visible = True
            tel2.Text = "ik tel"
            meer.Text = "erbij"
        ElseIf lbTel2.Text = "32" Then
            ' Four of the droef pictures get the changed colour while the other three keep theirs.
            ' The reset block further down only hides these pictures and does not touch their
            ' colour.
            droef3.BackColor = Color.MediumOrchid
            droef4.BackColor = Color.MediumOrchid
            droef5.BackColor = Color.MediumOrchid
            droef6.BackColor = Color.MediumOrchid
            droef3.Visible = True
            droef4.Visible = True
            droef5.Visible = True
            droef6.Visible = True
            droef7.Visible = True
            droef8.Visible = True
            droef10.Visible = True

            tel2.Text = "ik tel"
            meer.Text = "meer"
        ElseIf lbTel2.Text = "42" Then
            gewoon5.Visible = True
            gewoon6.Visible = True
            gewoon7.Visible = True
            gewoon8.Visible = True
            gewoon9.Visible = True
            gewoon10.Visible = True
            gewoon12.Visible = True

            tel2.Text = "er zijn"
            meer.Text = "meer"
        ElseIf lbTel2.Text = "52" Then
            ' Round "52" shows the same pictures as "42"; only the word in meer differs.
            gewoon5.Visible = True
            gewoon6.Visible = True
            gewoon7.Visible = True
            gewoon8.Visible = True
            gewoon9.Visible = True
            gewoon10.Visible = True
            gewoon12.Visible = True
            tel2.Text = "er zijn"
            meer.Text = "erbij"
        ElseIf lbTel2.Text = "62" Then
            clown7.Visible = True
            tel2.Text = "ik zie"
            meer.Text = "erbij"
        ElseIf lbTel2.Text = "72" Then
            lief4.Visible = True
            lief5.Visible = True
            lief6.Visible = True
            lief8.Visible = True
            tel2.Text = "ik tel"
            meer.Text = "meer"
        End If
        ' Within each lbTel2 round, step 2 opens Panel2a and asks get2, step 3 opens Panel2b and
        ' asks get3, step 4 asks get4 and step 5 asks the sum.
        If lbTel2.Text = "2" Or lbTel2.Text = "12" Or lbTel2.Text = "22" Or lbTel2.Text = "32" Or _
            lbTel2.Text = "42" Or lbTel2.Text = "52" Or lbTel2.Text = "62" Or lbTel2.Text = "72" Then
            Panel2a.Visible = True
            get2.Text = "?"

        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "13" Or lbTel2.Text = "23" Or lbTel2.Text = "33" Or _
            lbTel2.Text = "43" Or lbTel2.Text = "53" Or lbTel2.Text = "63" Or lbTel2.Text = "73" Then
            Panel2b.Visible = True
            get3.Text = "?"
        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "14" Or lbTel2.Text = "24" Or lbTel2.Text = "34" Or _
            lbTel2.Text = "44" Or lbTel2.Text = "54" Or lbTel2.Text = "64" Or lbTel2.Text = "74" Then
            get4.Text = "?"
        ElseIf lbTel2.Text = "5" Or lbTel2.Text = "15" Or lbTel2.Text = "25" Or lbTel2.Text = "35" Or _
            lbTel2.Text = "45" Or lbTel2.Text = "55" Or lbTel2.Text = "65" Or lbTel2.Text = "75" Then
            som.Text = "?"
        End If

        ' Values from "10" to "80" in steps of ten end an lbTel2 round. They hide every picture
        ' set and both panels, and empty the answer and wording fields.
        If lbTel2.Text = "10" Or lbTel2.Text = "20" Or lbTel2.Text = "30" Or lbTel2.Text = "40" Or _
            lbTel2.Text = "50" Or lbTel2.Text = "60" Or lbTel2.Text = "70" Or lbTel2.Text = "80" Then
            btOef.Visible = True
            raad0.Text = tbNaam.Text & ",  klik op vol-gen-de oe-fe-ning."
            blij1.Visible = False
            blij2.Visible = False
            blij3.Visible = False
            blij4.Visible = False
            blij5.Visible = False
            blij6.Visible = False
            blij7.Visible = False
            blij8.Visible = False
            blij9.Visible = False
            blij10.Visible = False
            droef1.Visible = False
            droef2.Visible = False
            droef3.Visible = False
            droef4.Visible = False
            droef5.Visible = False
            droef6.Visible = False
            droef7.Visible = False
            droef8.Visible = False
            droef9.Visible = False
            droef10.Visible = False
            droef11.Visible = False
            gewoon1.Visible = False
            gewoon2.Visible = False
            gewoon3.Visible = False
            gewoon4.Visible = False
            gewoon5.Visible = False
            gewoon6.Visible = False
            gewoon7.Visible = False
            gewoon8.Visible = False
            gewoon9.Visible = False
            gewoon10.Visible = False
            gewoon11.Visible = False
            gewoon12.Visible = False
            gewoon13.Visible = False
            clown1.Visible = False
            clown2.Visible = False
            clown3.Visible = False
            clown4.Visible = False
            clown5.Visible = False
            clown6.Visible = False
            clown7.Visible = False
            clown8.Visible = False
            lief1.Visible = False
            lief2.Visible = False
            lief3.Visible = False
            lief4.Visible = False
            lief5.Visible = False
            lief6.Visible = False
            lief7.Visible = False
            lief8.Visible = False
            lief9.Visible = False
            Panel2a.Visible = False
            Panel2b.Visible = False

            ' tel1 and get1 are emptied here even though this handler never fills them, so any
            ' text they hold does not carry into the next round.
            tel1.Text = ""
            get1.Text = ""
            get2.Text = ""
            get3.Text = ""
            get4.Text = ""
            meer.Text = ""
            som.Text = ""
        End If
        '````````````````````````````````````````````````````````````````````````````````````````````````````````````````````
        '````````````````````````````````````````````````````````````````````````````````````````````````````````````````````
        If lbTel3.Text = "2" Or lbTel3.Text = "22" Or lbTel3.Text = "42" Or lbTel3.Text = "62" Or lbTel3.Text = "82" Then
            lbTerm2.Text = "?"
            lbStokje2.Visible = True
            lbTerm2.Visible = True

            beeld2.Visible = True

        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "23" Or lbTel3.Text = "43" Or lbTel3.Text = "63" Or lbTel3.Text = "83" Then
            ' Step 3 completes the first sum with its plus signs and "is" label, and asks for the
            ' result in lbSom1.
            lbSom1.Text = "?"
            lbPlus1.Visible = True
            lbPlus2.Visible = True
            lbIs1.Visible = True
            lbSom1.Visible = True
        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "24" Or lbTel3.Text = "44" Or lbTel3.Text = "64" Or lbTel3.Text = "84" Then
            ' Step 4 opens a second sum. Its first term is asked now, its second term in step 5
            ' and its result in step 6.
            lbTerm3.Text = "?"
            lbTerm3.Visible = True
            lbTerm4.Visible = True
            lbSom2.Visible = True
            lbPlus3.Visible = True
            lbIs2.Visible = True
            ook.Visible = True
        ElseIf lbTel3.Text = "5" Or lbTel3.Text = "25" Or lbTel3.Text = "45" Or lbTel3.Text = "65" Or lbTel3.Text = "85" Then
            lbTerm4.Text = "?"
        ElseIf lbTel3.Text = "6" Or lbTel3.Text = "26" Or lbTel3.Text = "46" Or lbTel3.Text = "66" Or lbTel3.Text = "86" Then
            lbSom2.Text = "?"
        ElseIf lbTel3.Text = "7" Or lbTel3.Text = "27" Or lbTel3.Text = "47" Or lbTel3.Text = "67" Or lbTel3.Text = "87" Then
            ' Step 7 shows the first split with its result box and asks for the second part in
            ' lbSpl2.
            lbSpl2.Text = "?"
            lbSom3.Visible = True
            lbSpl1.Visible = True
            lbSpl2.Visible = True
            en1.Visible = True
            lbIs3.Visible = True

        ElseIf lbTel3.Text = "8" Or lbTel3.Text = "28" Or lbTel3.Text = "48" _
            Or lbTel3.Text = "68" Or lbTel3.Text = "88" Then
            ' Step 8 shows the second split and asks for lbSom4. Its parts are asked in step 9
            ' (lbSpl3) and step 10 (lbSpl4).
            lbSom4.Text = "?"
            lbSom4.Visible = True
            lbSpl3.Visible = True
            lbSpl4.Visible = True
            lbIs4.Visible = True
            en2.Visible = True
            ook1.Visible = True
        ElseIf lbTel3.Text = "9" Or lbTel3.Text = "29" Or lbTel3.Text = "49" Or lbTel3.Text = "69" Or lbTel3.Text = "89" Then
            lbSpl3.Text = "?"
        ElseIf lbTel3.Text = "10" Or lbTel3.Text = "30" Or lbTel3.Text = "50" Or lbTel3.Text = "70" Or lbTel3.Text = "90" Then
            lbSpl4.Text = "?"
        End If

        ' Step 11 of each twenty-step round ends an lbTel3 round, so "91" closes the fifth round
        ' and also marks the end of the whole exercise below.
        If lbTel3.Text = "11" Or lbTel3.Text = "31" Or lbTel3.Text = "51" Or lbTel3.Text = "71" Or lbTel3.Text = "91" Then
            btOef.Visible = True
            raad0.Text = tbNaam.Text & ",  klik op vol-gen-de oe-fe-ning."
            beeld2.Visible = False
            Rood1.Visible = False
            Rood2.Visible = False
            Rood3.Visible = False
            Rood4.Visible = False
            Rood5.Visible = False
            Rood6.Visible = False
            Rood7.Visible = False
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
            Geel1.Visible = False
            Geel2.Visible = False
            Geel3.Visible = False
            Geel4.Visible = False
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False
            ' Rood3 to Rood10 get red back, so a colour change from the last round does not show
            ' in the next one. Rood1, Rood2 and the Geel pictures are only hidden.
            Rood3.BackColor = Color.Red
            Rood4.BackColor = Color.Red
            Rood5.BackColor = Color.Red
            Rood6.BackColor = Color.Red
            Rood7.BackColor = Color.Red
            Rood8.BackColor = Color.Red
            Rood9.BackColor = Color.Red
            Rood10.BackColor = Color.Red
            beeld1.Visible = False
            lbStokje1.Visible = False
            lbStokje2.Visible = False
            lbPlus1.Visible = False
            lbPlus2.Visible = False
            lbPlus3.Visible = False
            lbIs1.Visible = False
            lbIs2.Visible = False
            lbIs3.Visible = False
            lbIs4.Visible = False
            lbTerm1.Visible = False
            lbTerm2.Visible = False
            lbTerm3.Visible = False
            lbTerm4.Visible = False
            lbSom1.Visible = False
            lbSom2.Visible = False
            lbSom3.Visible = False
            lbSom4.Visible = False
            lbSpl1.Visible = False
            lbSpl2.Visible = False
            lbSpl3.Visible = False
            lbSpl4.Visible = False
            en1.Visible = False
            en2.Visible = False
            ook.Visible = False
            ook1.Visible = False

            ' lbTerm1 is hidden but its text is kept, unlike the other term, sum and split boxes.
            lbTerm2.Text = ""
            lbTerm3.Text = ""
            lbTerm4.Text = ""
            lbSom1.Text = ""
            lbSom2.Text = ""
            lbSom3.Text = ""
            lbSom4.Text = ""
            lbSpl1.Text = ""
            lbSpl2.Text = ""
            lbSpl3.Text = ""
            lbSpl4.Text = ""

        End If
        '````````````````````````````````````````````````````````````````````````````````````````````````````````````````````
        '````````````````````````````````````````````````````````````````````````````````````````````````````````````````````
        If lbTel4.Text = "2" Or lbTel4.Text = "12" Or lbTel4.Text = "22" Or lbTel4.Text = "32" _
            Or lbTel4.Text = "42" Or lbTel4.Text = "52" Then
            ' lbTel4 rounds run in tens from 0 to 50. Within a round, step 2 asks spl3, step 3
            ' spl4, step 4 soom1, then term3, term4 and soom2.
            spl3.Text = "?"
        ElseIf lbTel4.Text = "3" Or lbTel4.Text = "13" Or lbTel4.Text = "23" Or lbTel4.Text = "33" _
            Or lbTel4.Text = "43" Or lbTel4.Text = "53" Then
            spl4.Text = "?"
        ElseIf lbTel4.Text = "4" Or lbTel4.Text = "14" Or lbTel4.Text = "24" Or lbTel4.Text = "34" _
            Or lbTel4.Text = "44" Or lbTel4.Text = "54" Then
            soom1.Text = "?"
        ElseIf lbTel4.Text = "25" Or lbTel4.Text = "35" Or lbTel4.Text = "45" Or lbTel4.Text = "35" _
            Or lbTel4.Text = "45" Or lbTel4.Text = "55" Then
            ' This branch covers "25", "35", "45" and "55"; "5" is handled by the next branch, so
            ' step 5 of the first round asks term4.
            term3.Text = "?"
        ElseIf lbTel4.Text = "5" Or lbTel4.Text = "16" Or lbTel4.Text = "26" Or lbTel4.Text = "36" _
            Or lbTel4.Text = "46" Or lbTel4.Text = "56" Then
            ' Because "5" is listed here, and "6" in the next branch, the first round asks term4
            ' and soom2 one step earlier than the later rounds.
            term4.Text = "?"
        ElseIf lbTel4.Text = "6" Or lbTel4.Text = "17" Or lbTel4.Text = "27" Or lbTel4.Text = "37" _
            Or lbTel4.Text = "47" Or lbTel4.Text = "57" Then
            soom2.Text = "?"
        End If

        If lbTel4.Text = "4" Then
            ' Each round's step 4 also fills the two given terms of the first sum, one fixed pair
            ' per round. For "4" the terms are 5 and 4.
            term1.Text = "5"
            term2.Text = "4"
        ElseIf lbTel4.Text = "5" Then
            ' When lbTel4 is "5", the branch above has already put "?" in term4, and this line
            ' fills term3 with the given value 4.
            term3.Text = "4"
        ElseIf lbTel4.Text = "14" Then
            term1.Text = "2"
            term2.Text = "3"
        ElseIf lbTel4.Text = "16" Then
            term3.Text = "3"
        ElseIf lbTel4.Text = "24" Then
            term1.Text = "4"
            term2.Text = "6"
        ElseIf lbTel4.Text = "34" Then
            term1.Text = "5"
            term2.Text = "2"
        ElseIf lbTel4.Text = "44" Then
            term1.Text = "7"
            term2.Text = "3"
        ElseIf lbTel4.Text = "54" Then
            term1.Text = "2"
            term2.Text = "4"
        End If

        ' Ending an lbTel4 round empties every term, sum and split box and puts "?" back in kop,
        ' so the next round starts with its heading unknown.
        If lbTel4.Text = "10" Or lbTel4.Text = "20" Or lbTel4.Text = "30" Or lbTel4.Text = "40" Or lbTel4.Text = "50" Then
            btOef.Visible = True
            raad0.Text = tbNaam.Text & ",  klik op vol-gen-de oe-fe-ning."
            oef.Text = ""
            kop.Text = "?"
            term1.Text = ""
            term2.Text = ""
            term3.Text = ""
            term4.Text = ""
            soom1.Text = ""
            soom2.Text = ""
            spl1.Text = ""
            spl2.Text = ""
            spl3.Text = ""
            spl4.Text = ""
        End If

        '````````````````````````````````````````````````````````````````````````````````````````````````````````````````````
        '````````````````````````````````````````````````````````````````````````````````````````````````````````````````````
        If lbTel5.Text = "2" Then
            ' lbTel5 has no rounds: each step from "2" to "40" shows one fixed sum in somx, which
            ' makes 39 sums. "41" matches none of these branches and leaves the last sum in place.
            somx.Text = "3 + 4"
        ElseIf lbTel5.Text = "3" Then
            somx.Text = "4 + 5"
        ElseIf lbTel5.Text = "4" Then
            somx.Text = "0 + 6"

        ElseIf lbTel5.Text = "5" Then
            somx.Text = "6 + 4"
        ElseIf lbTel5.Text = "6" Then
            somx.Text = "1 + 9"
        ElseIf lbTel5.Text = "7" Then
            somx.Text = "2 + 4"
        ElseIf lbTel5.Text = "8" Then
            somx.Text = "4 + 4"
        ElseIf lbTel5.Text = "9" Then
            somx.Text = "1 + 5"
        ElseIf lbTel5.Text = "10" Then
            somx.Text = "2 + 7"

        ElseIf lbTel5.Text = "11" Then
            somx.Text = "2 + 1"
        ElseIf lbTel5.Text = "12" Then
            somx.Text = "3 + 6"
        ElseIf lbTel5.Text = "13" Then
            somx.Text = "4 + 3"
        ElseIf lbTel5.Text = "14" Then
            somx.Text = "5 + 4"
        ElseIf lbTel5.Text = "15" Then
            somx.Text = "0 + 9"
        ElseIf lbTel5.Text = "16" Then
            somx.Text = "2 + 6"
        ElseIf lbTel5.Text = "17" Then
            somx.Text = "3 + 7"
        ElseIf lbTel5.Text = "18" Then
            somx.Text = "5 + 0"
        ElseIf lbTel5.Text = "19" Then
            somx.Text = "1 + 1"
        ElseIf lbTel5.Text = "20" Then
            somx.Text = "3 + 3"

        ElseIf lbTel5.Text = "21" Then
            somx.Text = "5 + 5"
        ElseIf lbTel5.Text = "22" Then
            somx.Text = "1 + 4"
        ElseIf lbTel5.Text = "23" Then
            somx.Text = "2 + 5"
        ElseIf lbTel5.Text = "24" Then
            somx.Text = "4 + 6"
        ElseIf lbTel5.Text = "25" Then
            somx.Text = "5 + 3"
        ElseIf lbTel5.Text = "26" Then
            somx.Text = "6 + 1"
        ElseIf lbTel5.Text = "27" Then
            somx.Text = "7 + 2"
        ElseIf lbTel5.Text = "28" Then
            somx.Text = "9 + 1"
        ElseIf lbTel5.Text = "29" Then
            somx.Text = "1 + 6"
        ElseIf lbTel5.Text = "30" Then
            somx.Text = "2 + 2"


        ElseIf lbTel5.Text = "31" Then
            somx.Text = "2 + 8"
        ElseIf lbTel5.Text = "32" Then
            somx.Text = "3 + 2"
        ElseIf lbTel5.Text = "33" Then
            somx.Text = "3 + 5"
        ElseIf lbTel5.Text = "34" Then
            somx.Text = "4 + 2"
        ElseIf lbTel5.Text = "35" Then
            somx.Text = "8 + 2"
        ElseIf lbTel5.Text = "36" Then
            somx.Text = "6 + 3"
        ElseIf lbTel5.Text = "37" Then
            somx.Text = "8 + 1"
        ElseIf lbTel5.Text = "38" Then
            somx.Text = "7 + 3"
        ElseIf lbTel5.Text = "39" Then
            somx.Text = "6 + 2"
        ElseIf lbTel5.Text = "40" Then
            somx.Text = "7 + 1"
        End If


        'Laatste oefening reeds gemaakt  > eind á o +  ev + b geklonk én geklap  - record -  raad0 > bericht
        If lbTel1.Text = "50" Or lbTel2.Text = "80" Or lbTel3.Text = "91" _
            Or lbTel4.Text = "60" Or lbTel5.Text = "41" Then

            ' A counter at its final value ("50", "80", "91", "60" or "41") closes every exercise
            ' panel and the next-exercise button. Only the evaluation panel stays visible.
            btOef.Visible = False
            KlikX.Visible = False
            raad0.Visible = False

            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            Panel0.Visible = False
            Panel5.Visible = False
            evaluatiepanel.Visible = True
            '()()()()()()()()()()()()eindscores()()()()()()()()()()()()()()()()()()()()()
        End If
        '````````````````````````````````````````````````````````````````````````````````````````````````````````````````````
        If lbTel1.Text = "50" And Totaal = "40" And op >= "44" Or lbTel2.Text = "80" And Totaal = "40" And op >= "44" Or _
        lbTel3.Text = "91" And Totaal = "40" And op >= "44" Or lbTel4.Text = "60" And Totaal = "40" And op >= "44" Or _
        lbTel5.Text = "41" And Totaal = "40" And op >= "44" Then
            ' And binds tighter than Or in VB, so each line here is one complete test: the
            ' exercise is finished, Totaal is "40" and op is "44" or more. Any one of them gives
            ' the fail mark "-".
            voldoende.Text = "-"
            tempo.Text = "0"
            ' tempo and tijd are set to "0" before the result is stored below, so the stored
            ' record holds "0" for both.
            tijd.Text = "0"

            evaluatiepanel.Visible = True
            ' The fail branch and the pass branch each set their own sound, so the sound always
            ' matches the mark in voldoende.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"

        ElseIf lbTel1.Text = "50" Or lbTel2.Text = "80" Or lbTel3.Text = "91" Or lbTel4.Text = "60" _
            Or lbTel5.Text = "41" Then
            ' A finished exercise that does not meet the fail test gets "+". That includes every
            ' case where Totaal is not "40".
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"

            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' The result is stored only after voldoende, tijd and tempo have been filled above, so the
        ' record matches what the panel shows. If several counters were at their final value at
        ' once, only the first in the order 1 to 5 is stored.
        If lbTel1.Text = "50" Then
            ' The first argument names the exercise by number and method. The arguments after it
            ' are tbFam, tbNaam, the Goed and Fout values and the three evaluation fields.
            resultaat_invoegen("1-PLUS TOT 10 -- met verzamelingen", tbFam.Text, tbNaam.Text, _
           Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel2.Text = "80" Then
            resultaat_invoegen("2-PLUS TOT 10 -- met een rij plaatjes", tbFam.Text, tbNaam.Text, _
           Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel3.Text = "91" Then
            resultaat_invoegen("3-PLUS TOT 10 -- met getalbeelden", tbFam.Text, tbNaam.Text, _
           Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel4.Text = "60" Then
            resultaat_invoegen("4-PLUS TOT 10 -- met splitsingen", tbFam.Text, tbNaam.Text, _
           Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel5.Text = "41" Then
            resultaat_invoegen("5-PLUS TOT 10 -- met reeksen", tbFam.Text, tbNaam.Text, _
           Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        End If
        ' The messages match op "40" with no mistakes, "41" with one, "42" with two, "43" with
        ' three, and anything from "44" with too many. Zero or one mistake shows picBlij, two or
        ' three show picFier, and too many shows picSip.
        If lbTel1.Text = "50" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bravo,"
            ' After a pass the pupil is sent to the next menu number, here 2 after exercise 1.
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "50" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "50" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "50" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "50" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            ' After too many mistakes the pupil is sent back to the same menu number to repeat the
            ' exercise.
            lbEv3.Text = "kies nu in het me-nu op-nieuw num-mer 1."
            '`````````````````````````````````````````````````````````````````
        ElseIf lbTel2.Text = "80" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "80" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "80" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "80" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "80" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            ' Exercise 2 uses the same five grades; a pass leads on to menu number 3 and a fail
            ' repeats number 2.
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 2."
            '````````````````````````````````````````````````````````````````````
        ElseIf lbTel3.Text = "91" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "91" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "91" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "91" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "91" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            ' For exercise 3, a pass leads on to number 4 and a fail repeats number 3.
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 3."
            '`````````````````````````````````````````````````````````````````````````````
        ElseIf lbTel4.Text = "60" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bravo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "60" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "60" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "60" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "60" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            ' For exercise 4, a pass leads on to number 5 and a fail repeats number 4.
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 4."
            '``````````````````````````````````````````````````````````````````
        ElseIf lbTel5.Text = "41" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            ' Exercise 5 is the last, so a pass tells the pupil they may stop instead of naming a
            ' next menu number.
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel5.Text = "41" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel5.Text = "41" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel5.Text = "41" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel5.Text = "41" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            ' A fail on the last exercise sends the pupil back to number 5. When Totaal is not
            ' "40", none of these branches runs, and the evaluation panel keeps whatever picture
            ' and text it already had.
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 5."

        End If


    End Sub
End Class
