' Judges clicks on the tiles lb1, lb2, lb3 and lb7 to lb11, and on the answer tiles lb1a and lb2a,
' in a step-by-step counting exercise. Each handler compares the text of the step counters with
' the states at which that tile is the right choice. The tiles lb1 to lb11 test lbTel1, lbTel2,
' lbTel4, lbTel5 and lbTel6, and lb1a and lb2a test lbTel3. On the first match a handler writes
' the next state, puts a value into one of the answer labels lb0a to lb10a, and shows goedx with
' goed1a, goed2a or goed3a. With no match it shows fout1a and foutx and changes no counter. The
' counters are label text, so the sequence is a chain of exact strings passed between handlers: a
' state that one handler writes must be tested character for character by another, and changing a
' state means changing every handler that writes or tests it.
Partial Public Class tienreeks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tests the counters in a fixed order: lbTel1, then lbTel2, lbTel4, lbTel5 and lbTel6. The
    ''' first match wins, so one click advances at most one counter. Reordering the branches changes
    ''' which counter moves when two counters share a state.
    ''' </summary>
    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        ' For example, lbTel1 and lbTel5 both have a "10" state here. If both show "10", only
        ' lbTel1 goes to "11" and lbTel5 waits for a later click.
        If lbTel1.Text = "0+" Then

            ' None of the handlers in this file writes "0+", so it only serves as a starting
            ' state. From "1", lb10 takes lbTel1 on to "2".
            lbTel1.Text = "1"
            lb0a.Text = "0"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "10" Then

            lbTel1.Text = "11"
            lb0a.Text = "0"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "25" Then

            ' The same "25" is tested for lbTel2 further down. That branch is only reached when
            ' lbTel1 is not "25".
            lbTel1.Text = "26"
            lb5a.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "39" Then

            ' "40-" follows the split-step pattern of "10-" and "30-". The counter stops short of
            ' the round ten, so one more tile click is needed to land on it.
            lbTel1.Text = "40-"
            lb9a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "44" Then

            lbTel1.Text = "45"
            lb4a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "50" Then

            lbTel1.Text = "51"
            lb0a.Text = "0"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "60" Then

            lbTel1.Text = "61"
            ' The answer label and the value written vary from branch to branch. Here lb2a gets
            ' "0", so neither can be derived from the counter or the tile; both are part of each
            ' step's data.
            lb2a.Text = "0"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "71" Then

            lbTel1.Text = "72"
            ' The digit written, "3", differs from the tile's own number. The same step on lbTel2,
            ' "71", writes "7" into lb4a in lb8.
            lb4a.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "80" Then

            lbTel1.Text = "81"
            lb2a.Text = "0"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "95" Then

            lbTel1.Text = "96"
            lb7a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "10-" Then

            ' Reached only when lbTel1 held none of the texts tested above. The same applies to
            ' every later counter in the chain.
            lbTel2.Text = "10"
            ' "10-" comes from lb10 when lbTel2 is "9", so that pair of clicks takes lbTel2 from
            ' "9" through "10-" to "10".
            lb10a.Text = "0"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "20-" Then

            ' Worked chain for lbTel2: "20-" with lb7 gives "20", lb3 gives "21", and lb9 gives
            ' "22".
            lbTel2.Text = "20"
            lb10a.Text = "0"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "25" Then

            lbTel2.Text = "26"
            lb5a.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "31" Then

            ' lbTel2 steps that cross a round ten do not show goed3a. Here "31" to "32" shows
            ' goed2a and writes "9" into lb1a.
            lbTel2.Text = "32"
            lb1a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "46" Then

            lbTel2.Text = "47"
            lb6a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "60-" Then

            lbTel2.Text = "60"
            lb10a.Text = "0"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "65" Then

            ' Counters do not always move by one. Here 65 goes to 70, and elsewhere 85 goes to 90
            ' and 96 goes to 100.
            lbTel2.Text = "70"
            lb7a.Text = "0"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "73" Then

            lbTel2.Text = "74"
            lb6a.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "85" Then

            ' The jump from "85" to "90" skips four states in one click. It shows goed3a because
            ' the new state is a round ten.
            lbTel2.Text = "90"
            lb7a.Text = "0"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "91" Then

            ' After this step lb3a shows "8", the same value that lb3 writes into lb3a for lbTel2
            ' at "61" and "81".
            lbTel2.Text = "92"
            lb3a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then

            ' The lbTel4 branches are reached only when neither lbTel1 nor lbTel2 matched. lb9
            ' turns "0+" into "1", and this tile turns "2" into "3".
            lbTel4.Text = "3"
            lb2a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "20-" Then

            lbTel4.Text = "20"
            lb10a.Text = "9"
            ' goed3a is shown exactly when a counter lands on a round ten such as 10, 20, 70 or
            ' 100. Steps that end on a suffixed state such as "40-" use goed2a.
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "28" Then

            ' lbTel4's following in-between state, "30-", is completed to "30" by lb8.
            lbTel4.Text = "29"
            lb8a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "8" Then

            ' Worked chain for lbTel5: lb8 turns "6" into "7", this branch turns "8" into "9", lb9
            ' turns "10-" into "10", and this handler's "10" branch gives "11".
            lbTel5.Text = "9"
            lb8a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "10" Then

            lbTel5.Text = "11"
            lb0a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "22" Then

            lbTel5.Text = "23"
            lb2a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "6" Then

            ' lbTel6 is the last counter tested, so it advances only when no lbTel1, lbTel2,
            ' lbTel4 or lbTel5 state matched. lb2 turns "0+" into "1", and lb8 turns "2" into "3".
            lbTel6.Text = "7"
            lb6a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "14" Then

            lbTel6.Text = "15"
            lb4a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "24" Then

            lbTel6.Text = "25"
            lb4a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "36" Then

            lbTel6.Text = "37"
            lb6a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True

        Else

            ' Any counter state not listed above ends here. No counter or answer label changes, so
            ' the pupil can try another tile from the same state.
            fout1a.Visible = True
            ' No handler in this file hides a sign. Every sign assignment here sets Visible to
            ' True.
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Worked chain for lbTel1 across handlers: "8" with lb9 gives "9", lb11 gives "10-", lb8 here
    ''' gives "10", and lb7 then gives "11". Each step depends on the previous handler having set
    ''' the exact text tested here.
    ''' </summary>
    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click

        'hoogst 30 combinaties

        If lbTel1.Text = "10-" Then

            ' "10-" is left by lb11 when lbTel1 is "9". This branch completes it to "10" and shows
            ' goed3a.
            lbTel1.Text = "10"
            lb10a.Text = "10"
            goed3a.Visible = True
            goedx.Visible = True

            'hoogst 100 combinaties
        ElseIf lbTel1.Text = "18" Then

            ' The "hoogst" comments in this handler sit between branches and are not read by the
            ' code. Only the string tests decide which branch runs.
            lbTel1.Text = "19"
            lb8a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True


            'hoogst 30 combinaties
        ElseIf lbTel1.Text = "21" Then

            lbTel1.Text = "22"
            lb1a.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True


            'hoogst 100 combinaties
        ElseIf lbTel1.Text = "33" Then

            lbTel1.Text = "34"
            lb3a.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True


            'hoogst 30 combinaties
        ElseIf lbTel1.Text = "41" Then

            lbTel1.Text = "42"
            lb1a.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True


            'hoogst 100 combinaties
        ElseIf lbTel1.Text = "53" Then

            lbTel1.Text = "54"
            lb3a.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True


            'hoogst 30 combinaties
        ElseIf lbTel1.Text = "63" Then

            lbTel1.Text = "64"
            lb5a.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True


            'hoogst 100 combinaties
        ElseIf lbTel1.Text = "73" Then

            lbTel1.Text = "74"
            lb6a.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True


            'hoogst 300 combinaties
        ElseIf lbTel1.Text = "85" Then

            ' Worked chain for lbTel1 around the jump: lb3 turns "84" into "85", this branch jumps
            ' to "90", and lb9 then gives "91". lb7a receives "10" here, whereas lbTel2's 85-to-90
            ' step in lb7 writes "0".
            lbTel1.Text = "90"
            lb7a.Text = "10"
            goed3a.Visible = True
            goedx.Visible = True


            'hoogst 30 combinaties
        ElseIf lbTel1.Text = "93" Then

            ' lb3 turns lbTel1 "92" into "93", and this branch gives "94". That shows the steps
            ' alternating between tiles.
            lbTel1.Text = "94"
            lb5a.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True


            'hoogst 10 combinaties
        ElseIf lbTel2.Text = "0+" Then

            ' Worked chain for lbTel2: "0+" with lb8 gives "1", lb11 gives "2", and lb9 gives "3".
            lbTel2.Text = "1"
            lb0a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True


            'hoogst 100 combinaties
        ElseIf lbTel2.Text = "12" Then

            lbTel2.Text = "13"
            lb2a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True


            'hoogst 10 combinaties 
        ElseIf lbTel2.Text = "29" Then

            ' Like lbTel1's "30-" from lb9, this leaves lbTel2 one click short of "30". The next
            ' click must match "30-" exactly.
            lbTel2.Text = "30-"
            lb9a.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True


            'hoogst 100 combinaties
        ElseIf lbTel2.Text = "37" Then

            lbTel2.Text = "38"
            lb7a.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True


            'hoogst 10 combinaties 
        ElseIf lbTel2.Text = "49" Then

            lbTel2.Text = "50-"
            lb9a.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True


            'hoogst 100 combinaties
        ElseIf lbTel2.Text = "57" Then

            lbTel2.Text = "58"
            lb7a.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True


            'hoogst 30 combinaties
        ElseIf lbTel2.Text = "62" Then

            ' lb3 turns lbTel2 "61" into "62", and this branch takes it on to "63".
            lbTel2.Text = "63"
            lb4a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True


            'hoogst 100 combinaties
        ElseIf lbTel2.Text = "71" Then

            lbTel2.Text = "72"
            lb4a.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True


            'hoogst 30 combinaties
        ElseIf lbTel2.Text = "80" Then

            ' From "81", lb3 takes lbTel2 on to "82".
            lbTel2.Text = "81"
            lb2a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True


            'min 7 combinaties
        ElseIf lbTel2.Text = "93" Then

            ' From "94", lb3 gives "95". lb9 later turns "96" into "100".
            lbTel2.Text = "94"
            lb5a.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True


            ''''''''''deel 4'''''''''
        ElseIf lbTel4.Text = "4" Then

            ' lbTel4 is tested only after every lbTel1 and lbTel2 state in this handler, so a
            ' shared state such as "12" moves lbTel2 first.
            lbTel4.Text = "5"
            lb4a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True


            'hoogst 100 combinaties
        ElseIf lbTel4.Text = "12" Then

            lbTel4.Text = "13"
            lb2a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "30-" Then

            ' lbTel4 "28" is taken to "29" by lb7, and this branch completes the split step "30-"
            ' to "30".
            lbTel4.Text = "30"
            lb10a.Text = "10"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "6" Then

            lbTel5.Text = "7"
            lb6a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "18" Then

            lbTel5.Text = "19"
            lb8a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "20" Then

            ' lbTel5 "20" is the first lbTel5 state tested after lbTel6 "18"? No: lbTel5 "18" is
            ' tested before it, so a single click moves lbTel5 by at most one of these steps.
            lbTel5.Text = "21"
            lb0a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "2" Then

            lbTel6.Text = "3"
            lb2a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "18" Then

            ' lbTel6 "18" goes to "19" here. The next round ten for lbTel6 comes through "20-",
            ' which lb3 completes.
            lbTel6.Text = "19"
            lb8a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "30-" Then

            ' "30-" and "30" are both handled by this tile. Because the chain stops at the first
            ' match, one click goes from "30-" to "30" and a second click goes on to "31".
            lbTel6.Text = "30"
            lb10a.Text = "0"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "30" Then

            lbTel6.Text = "31"
            lb0a.Text = "0"
            goed1a.Visible = True
            goedx.Visible = True

        Else

            ' Any unlisted state, including "30-" on counters that have no branch here, ends up in
            ' this branch.
            fout1a.Visible = True
            foutx.Visible = True

        End If

    End Sub


    ''' <summary>
    ''' Correct at states of all five counters. This handler completes lbTel5's "10-" and lbTel6's
    ''' "40-", writes lbTel1's split state "30-", and is the only place that produces lbTel2 "100".
    ''' </summary>
    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click

        ' Checked before lbTel2, so if both counters show "2" or "18", only the one tested first
        ' advances.
        If lbTel1.Text = "8" Then

            lbTel1.Text = "9"
            lb8a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "12" Then

            lbTel1.Text = "13"
            lb2a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "29" Then

            ' "30-" is completed to "30" by lb3, which also shows goed3a.
            lbTel1.Text = "30-"
            lb9a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "90" Then

            ' "90" is written by lb8 when lbTel1 was "85", so "91" follows that jump.
            lbTel1.Text = "91"
            lb2a.Text = "0"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then

            lbTel2.Text = "3"
            lb2a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "18" Then

            lbTel2.Text = "19"
            lb8a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "21" Then

            ' lb3 produced "21" from lbTel2 "20", and this branch continues it to "22".
            lbTel2.Text = "22"
            lb1a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "96" Then

            ' The only branch that produces "100". No handler shown tests lbTel2 for "100", so any
            ' further click on that counter falls to the wrong branch.
            lbTel2.Text = "100"
            lb8a.Text = "0"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "0+" Then

            ' This is the start of lbTel4. lb7 later takes "2" to "3".
            lbTel4.Text = "1"
            lb0a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "14" Then

            lbTel4.Text = "15"
            lb4a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "22" Then

            lbTel4.Text = "23"
            lb2a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "10-" Then

            lbTel5.Text = "10"
            lb10a.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "16" Then

            lbTel5.Text = "17"
            lb6a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "28" Then

            lbTel5.Text = "29"
            lb8a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "8" Then

            ' lb7 turns lbTel6 "6" into "7". This branch takes "8" to "9" and writes "9" into
            ' lb8a.
            lbTel6.Text = "9"
            lb8a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "12" Then

            lbTel6.Text = "13"
            lb2a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "20" Then

            ' "20" here is the state lb3 leaves after completing lbTel6's "20-".
            lbTel6.Text = "21"
            lb0a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "40-" Then

            ' lbTel6's "30-" is completed in lb8 and its "40-" here. Both land on a round ten and
            ' show goed3a.
            lbTel6.Text = "40"
            lb10a.Text = "10"
            goed3a.Visible = True
            goedx.Visible = True

        Else

            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' This tile never advances lbTel4, lbTel5 or lbTel6. A click in any of their states shows the
    ''' error signs.
    ''' </summary>
    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click

        ' This tile has only two correct states: lbTel1 at "1" or lbTel2 at "9". lbTel2 "9"
        ' becomes "10-", which lb7 then completes to "10".
        If lbTel1.Text = "1" Then

            ' lb7 turns "0+" into "1", so clicking lb7 and then this tile takes lbTel1 from its
            ' start to "2".
            lbTel1.Text = "2"
            lb1a.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "9" Then

            lbTel2.Text = "10-"
            lb9a.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True

        Else

            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Like lb10, this tile has two correct states. Both show goed2a and move lbTel1 or lbTel2
    ''' forward by one step.
    ''' </summary>
    Private Sub lb11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11.Click

        ' lbTel1 "9" becomes "10-", the state that lb8 completes to "10".
        If lbTel1.Text = "9" Then

            lbTel1.Text = "10-"
            lb9a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then

            lbTel2.Text = "2"
            lb1a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        Else

            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    Private Sub lb1a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click

        ' Tests only lbTel3. lbTel3 is checked in this handler and in lb2a's and nowhere else, so
        ' its sequence advances only through these two tiles.
        If lbTel3.Text = "6" Then

            ' From "7", lb3a takes lbTel3 on to "8".
            lbTel3.Text = "7"
            lb1a.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "26" Then

            ' From "27", lb9a takes lbTel3 on to "28".
            lbTel3.Text = "27"
            lb1a.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True

        Else

            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub


    Private Sub lb2a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click

        ' lbTel3 alternates between the two tiles. From "1" this tile gives "2", and lb1a's states
        ' "6" and "26" carry the counter further.
        If lbTel3.Text = "1" Then

            ' Worked chain for lbTel3 with the handlers of lb3a to lb10a: from "2", lb4a gives
            ' "3", lb6a "4", lb8a "5", lb10a "6", and lb1a "7".
            lbTel3.Text = "2"
            lb2a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "14" Then

            ' From "15", lb4a takes lbTel3 on to "16".
            lbTel3.Text = "15"
            lb2a.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "23" Then

            ' From "24", lb7a takes lbTel3 on to "25".
            lbTel3.Text = "24"
            lb2a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        Else

            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Correct only when lbTel1 or lbTel2 is at "5". lbTel1 is tested first, and both branches
    ''' write "5" into lb5a.
    ''' </summary>
    Private Sub lb1_Click_1(sender As System.Object, e As System.EventArgs) Handles lb1.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            lb5a.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            ' lb3 turns lbTel2 "4" into "5", this branch gives "6", and lb2 gives "7".
            lbTel2.Text = "6"
            lb5a.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Covers lbTel1, lbTel2 and lbTel6 but no lbTel4 or lbTel5 state. A click while only those
    ''' counters are active shows the error signs.
    ''' </summary>
    Private Sub lb2_Click_1(sender As System.Object, e As System.EventArgs) Handles lb2.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            lb6a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            ' This is the same step and label as the lbTel1 branch above, but the value written is
            ' "4" instead of "6".
            lb6a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "0+" Then
            ' This is the start of lbTel6. lb8 then takes "2" to "3".
            lbTel6.Text = "1"
            lb0a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            lb6a.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "27"
            lb6a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "33"
            lb2a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Tests states of all five counters. lbTel1 branches come first and lbTel6 branches come last.
    ''' </summary>
    Private Sub lb3_Click_1(sender As System.Object, e As System.EventArgs) Handles lb3.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            lb4a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "30-" Then
            ' This completes the "30-" that lb9 writes for lbTel1 "29". lb10a receives "10".
            lbTel1.Text = "30"
            lb10a.Text = "10"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            lb6a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "84" Then
            ' The resulting "85" is the state from which lb8 jumps lbTel1 to "90".
            lbTel1.Text = "85"
            lb6a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            lb4a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            lb4a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            lb6a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            ' lb9 turns the resulting "21" into "22".
            lbTel2.Text = "21"
            lb0a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            lb3a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82"
            lb3a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95"
            lb6a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            lb8a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            lb6a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            lb6a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            lb2a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            lb4a.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            lb4a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            lb4a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20-" Then
            ' The resulting "20" is what lb9 tests to give "21".
            lbTel6.Text = "20"
            lb10a.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "29"
            lb8a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "35"
            lb4a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' A wrong click keeps every counter as it was, so the same state is judged again on
            ' the next tile click.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
