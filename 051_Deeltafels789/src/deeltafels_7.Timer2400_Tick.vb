' Runs a one-shot follow-up step on a drill form built around division expressions such as "35 :
' 5". Each tick hides the feedback controls from the previous step and resets the board when a
' counter label reaches a round boundary. It then writes the next expression into a slot label
' chosen by that counter. Eight counter labels, lbTel1 to lbTel8, each drive one exercise, and
' their Text is matched as an exact string, so "11" and "11-" are different states. When any
' counter reads "100", the form switches to the evaluation panel, grades the run from Totaal and
' op, passes the result to resultaat_invoegen, and shows a picture and a message. This method
' never sets the counters, Totaal, op, Goed or Fout, and never re-enables Timer2400.
Partial Public Class deeltafels_7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires on each Timer2400 tick and works only from control state and the form's Totaal, op,
    ''' Goed and Fout values, so its outcome depends entirely on what the lbTel counters hold when
    ''' it runs. The steps always run in this order: hide feedback, an optional board reset, the
    ''' fill-in chains, then end-of-run grading, recording and the message. A counter at "100"
    ''' matches no fill-in branch, so on that tick only the evaluation steps change anything on the
    ''' board.
    ''' </summary>
    Private Sub Timer2400_Tick(sender As Object, e As EventArgs) Handles Timer2400.Tick
        ' Disabling first makes the tick one-shot. If the timer kept running while a counter
        ' stayed at "100", every later tick would call resultaat_invoegen again and redo the
        ' evaluation for the same run.
        Timer2400.Enabled = False

        ' Only the first visible feedback group is hidden, because this is an ElseIf chain: goed1a
        ' or goed1 being visible wins even if group 2 or 3 is visible too. If no feedback control
        ' is visible, nothing is hidden and KlikX keeps its current visibility.
        If goed1a.Visible = True Or goed1.Visible = True Then
            goed1a.Visible = False
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed2a.Visible = True Or goed2.Visible = True Then
            goed2a.Visible = False
            goed2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
        ElseIf goed3a.Visible = True Or goed3.Visible = True Then
            goed3a.Visible = False
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
        End If

        ' Board reset at round boundaries. "11-" for lbTel1, lbTel3 and lbTel5 and "21-" for
        ' lbTel7 and lbTel8 are the values the fill-in chains below use for the first slot of a
        ' second round. The test also fires on "25-" for lbTel2 and "13-" for lbTel4. lbTel6 is
        ' not tested, and the trailing dash matters: a counter reading plain "11" does not trigger
        ' the reset.
        If lbTel1.Text = "11-" Or lbTel2.Text = "25-" Or lbTel3.Text = "11-" Or lbTel4.Text = "13-" Or lbTel5.Text = "11-" Or lbTel7.Text = "21-" Or lbTel8.Text = "21-" Then
            ' Hides both paired labels (a1 and a2) for all ten rows, so nothing the previous round
            ' showed beside a slot remains.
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

            ' Restores the default look of all twenty slot labels, a LemonChiffon background with
            ' Blue text, so any colour given to a slot during the previous round does not carry
            ' over.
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
            ' Texts are cleared from lb2 and lb2a upward only, and lb1 and lb1a keep their text
            ' here. At the "11-" and "21-" boundaries, the fill-in chains below overwrite lb1a or
            ' lb1 in the same tick, so the first slot of the new round still gets fresh text.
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
            ' The reset runs before the fill-in chains, so the one slot written later in this same
            ' tick is not wiped.
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""
        End If

        ' Exercise 1 (lbTel1) puts one expression into the lbNa column, picked by the counter.
        ' Values "2" to "10" go to lb2a to lb10a, and "11-" to "20" reuse lb1a to lb10a, so the
        ' column holds ten expressions per round. Example: counter "4" writes "42 : 6" to lb4a,
        ' and after the reset, counter "14" writes "35 : 7" to lb4a again. A counter of "1" or
        ' plain "11" matches nothing and leaves every slot unchanged.
        If lbTel1.Text = "2" Then
            lb2a.Text = "35 : 5"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Text = "14 : 7"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Text = "42 : 6"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Text = "56 : 8"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Text = "  7 : 1"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Text = "63 : 9"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Text = "  0 : 7"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Text = "21 : 3"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Text = "70 : 10"

            '####################################################################################################################################
        ElseIf lbTel1.Text = "11-" Then
            ' The "11-" spelling ties this branch to the reset above: the same string both clears
            ' the board and fills lb1a with the first expression of the second round.
            lb1a.Text = "  7 : 7"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Text = "49 : 7"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Text = "63 : 7"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Text = "35 : 7"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Text = "14 : 2"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Text = "28 : 4"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Text = "42 : 7"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Text = "70 : 7"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Text = "56 : 7"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Text = "28 : 7"
        End If

        '	########################################################
        If lbTel3.Text = "2" Then
            ' Exercise 3 (lbTel3) uses the same two-round layout over lb1a to lb10a with its own
            ' list. For example, counter "7" writes "32 : 8" to lb7a, and counter "17" writes "80
            ' : 8" to lb7a.
            lb2a.Text = "40 : 5"
        ElseIf lbTel3.Text = "3" Then
            lb3a.Text = "  8 : 1"
        ElseIf lbTel3.Text = "4" Then
            lb4a.Text = "56 : 8"
        ElseIf lbTel3.Text = "5" Then
            lb5a.Text = "24 : 3"
        ElseIf lbTel3.Text = "6" Then
            lb6a.Text = "48 : 6"
        ElseIf lbTel3.Text = "7" Then
            lb7a.Text = "32 : 8"
        ElseIf lbTel3.Text = "8" Then
            lb8a.Text = "  8 : 8"
        ElseIf lbTel3.Text = "9" Then
            lb9a.Text = "64 : 8"
        ElseIf lbTel3.Text = "10" Then
            lb10a.Text = "72 : 9"

            '########################################################################################################################################################
        ElseIf lbTel3.Text = "11-" Then
            ' Shares the "11-" boundary with exercises 1 and 5, so the single reset test covers
            ' all three.
            lb1a.Text = "40 : 8"
        ElseIf lbTel3.Text = "12" Then
            lb2a.Text = "16 : 2"
        ElseIf lbTel3.Text = "13" Then
            lb3a.Text = "56 : 7"
        ElseIf lbTel3.Text = "14" Then
            lb4a.Text = "72 : 8"
        ElseIf lbTel3.Text = "15" Then
            lb5a.Text = "80 : 10"
        ElseIf lbTel3.Text = "16" Then
            lb6a.Text = "32 : 4"
        ElseIf lbTel3.Text = "17" Then
            lb7a.Text = "80 : 8"
        ElseIf lbTel3.Text = "18" Then
            lb8a.Text = "48 : 8"
        ElseIf lbTel3.Text = "19" Then
            lb9a.Text = "  0 : 8"
        ElseIf lbTel3.Text = "20" Then
            lb10a.Text = "24 : 8"
        End If

        'Deeltafel van 9
        If lbTel5.Text = "2" Then
            ' Exercise 5 (lbTel5) uses the same ten lbNa slots. These chains are separate If
            ' blocks, not one chain, so every counter is checked on every tick. Any counter
            ' holding a matching value writes its slot, and a later block overwrites an earlier
            ' one that targets the same label.
            lb2a.Text = "81 : 9"
        ElseIf lbTel5.Text = "3" Then
            lb3a.Text = "36 : 4"
        ElseIf lbTel5.Text = "4" Then
            lb4a.Text = "54 : 6"
        ElseIf lbTel5.Text = "5" Then
            lb5a.Text = "27 : 9"
        ElseIf lbTel5.Text = "6" Then
            lb6a.Text = "72 : 9"
        ElseIf lbTel5.Text = "7" Then
            lb7a.Text = "  9 : 9"
        ElseIf lbTel5.Text = "8" Then
            lb8a.Text = "36 : 9"
        ElseIf lbTel5.Text = "9" Then
            lb9a.Text = "45 : 5"
        ElseIf lbTel5.Text = "10" Then
            lb10a.Text = "18 : 2"

            '########################################################################################################################################################
        ElseIf lbTel5.Text = "11-" Then
            ' The leading spaces in texts such as "  9 : 1" are part of the stored Text, so any
            ' comparison against a slot's Text must include them.
            lb1a.Text = "  9 : 1"
        ElseIf lbTel5.Text = "12" Then
            lb2a.Text = "45 : 9"
        ElseIf lbTel5.Text = "13" Then
            lb3a.Text = "54 : 9"
        ElseIf lbTel5.Text = "14" Then
            lb4a.Text = "90 : 10"
        ElseIf lbTel5.Text = "15" Then
            lb5a.Text = "27 : 3"
        ElseIf lbTel5.Text = "16" Then
            lb6a.Text = "72 : 8"
        ElseIf lbTel5.Text = "17" Then
            lb7a.Text = "63 : 7"
        ElseIf lbTel5.Text = "18" Then
            lb8a.Text = "  0 : 9"
        ElseIf lbTel5.Text = "19" Then
            lb9a.Text = "90 : 9"
        ElseIf lbTel5.Text = "20" Then
            lb10a.Text = "63 : 9"
        End If

        'Deeltafel van 7
        If lbTel2.Text = "2" Then
            ' Exercises 2, 4 and 6 (lbTel2, lbTel4, lbTel6) use the twenty lbN labels instead.
            ' Counter "N", for N from 2 to 20, writes lbN, so all expressions stay on screen in a
            ' single round. Example: lbTel2 at "15" writes "14 : 2" to lb15. For each counter
            ' value, their texts match those of exercises 1, 3 and 5 respectively.
            lb2.Text = "35 : 5"
        ElseIf lbTel2.Text = "3" Then
            lb3.Text = "14 : 7"
        ElseIf lbTel2.Text = "4" Then
            lb4.Text = "42 : 6"
        ElseIf lbTel2.Text = "5" Then
            lb5.Text = "56 : 8"
        ElseIf lbTel2.Text = "6" Then
            lb6.Text = "  7 : 1"
        ElseIf lbTel2.Text = "7" Then
            lb7.Text = "63 : 9"
        ElseIf lbTel2.Text = "8" Then
            lb8.Text = "  0 : 7"
        ElseIf lbTel2.Text = "9" Then
            lb9.Text = "21 : 3"
        ElseIf lbTel2.Text = "10" Then
            lb10.Text = "70 : 10"

            '########################################################################################################################################################
        ElseIf lbTel2.Text = "11" Then
            ' Here the eleventh value is plain "11", not "11-", so reaching it writes lb11 and
            ' does not match the reset test.
            lb11.Text = "  7 : 7"
        ElseIf lbTel2.Text = "12" Then
            lb12.Text = "49 : 7"
        ElseIf lbTel2.Text = "13" Then
            lb13.Text = "63 : 7"
        ElseIf lbTel2.Text = "14" Then
            lb14.Text = "35 : 7"
        ElseIf lbTel2.Text = "15" Then
            lb15.Text = "14 : 2"
        ElseIf lbTel2.Text = "16" Then
            lb16.Text = "28 : 4"
        ElseIf lbTel2.Text = "17" Then
            lb17.Text = "42 : 7"
        ElseIf lbTel2.Text = "18" Then
            lb18.Text = "70 : 7"
        ElseIf lbTel2.Text = "19" Then
            lb19.Text = "56 : 7"
        ElseIf lbTel2.Text = "20" Then
            lb20.Text = "28 : 7"
        End If

        ''###deeltafel van 8###
        If lbTel4.Text = "2" Then
            ' Writing slot N leaves every other slot as it was. Once the counter has passed every
            ' value from "2" to "20", lb2 to lb20 all hold an expression from this list.
            lb2.Text = "40 : 5"
        ElseIf lbTel4.Text = "3" Then
            lb3.Text = "  8 : 1"
        ElseIf lbTel4.Text = "4" Then
            lb4.Text = "56 : 8"
        ElseIf lbTel4.Text = "5" Then
            lb5.Text = "24 : 3"
        ElseIf lbTel4.Text = "6" Then
            lb6.Text = "48 : 6"
        ElseIf lbTel4.Text = "7" Then
            lb7.Text = "32 : 8"
        ElseIf lbTel4.Text = "8" Then
            lb8.Text = "  8 : 8"
        ElseIf lbTel4.Text = "9" Then
            lb9.Text = "64 : 8"
        ElseIf lbTel4.Text = "10" Then
            lb10.Text = "72 : 9"

            '########################################################################################################################################################
        ElseIf lbTel4.Text = "11" Then
            lb11.Text = "40 : 8"
        ElseIf lbTel4.Text = "12" Then
            lb12.Text = "16 : 2"
        ElseIf lbTel4.Text = "13" Then
            lb13.Text = "56 : 7"
        ElseIf lbTel4.Text = "14" Then
            lb14.Text = "72 : 8"
        ElseIf lbTel4.Text = "15" Then
            lb15.Text = "80 : 10"
        ElseIf lbTel4.Text = "16" Then
            lb16.Text = "32 : 4"
        ElseIf lbTel4.Text = "17" Then
            lb17.Text = "80 : 8"
        ElseIf lbTel4.Text = "18" Then
            lb18.Text = "48 : 8"
        ElseIf lbTel4.Text = "19" Then
            lb19.Text = "  0 : 8"
        ElseIf lbTel4.Text = "20" Then
            lb20.Text = "24 : 8"
        End If

        'Deeltafel van 9
        ''#########################################################################################################################
        If lbTel6.Text = "2" Then
            ' lbTel6 is absent from the reset test. Its chain maps "2" to "20" onto twenty
            ' distinct labels and never reuses a slot, so no second-round clearing is involved.
            lb2.Text = "81 : 9"
        ElseIf lbTel6.Text = "3" Then
            lb3.Text = "36 : 4"
        ElseIf lbTel6.Text = "4" Then
            lb4.Text = "54 : 6"
        ElseIf lbTel6.Text = "5" Then
            lb5.Text = "27 : 9"
        ElseIf lbTel6.Text = "6" Then
            lb6.Text = "72 : 9"
        ElseIf lbTel6.Text = "7" Then
            lb7.Text = "  9 : 9"
        ElseIf lbTel6.Text = "8" Then
            lb8.Text = "36 : 9"
        ElseIf lbTel6.Text = "9" Then
            lb9.Text = "45 : 5"
        ElseIf lbTel6.Text = "10" Then
            lb10.Text = "18 : 2"

            '########################################################################################################################################################
        ElseIf lbTel6.Text = "11" Then
            lb11.Text = "  9 : 1"
        ElseIf lbTel6.Text = "12" Then
            lb12.Text = "45 : 9"
        ElseIf lbTel6.Text = "13" Then
            lb13.Text = "54 : 9"
        ElseIf lbTel6.Text = "14" Then
            lb14.Text = "90 : 10"
        ElseIf lbTel6.Text = "15" Then
            lb15.Text = "27 : 3"
        ElseIf lbTel6.Text = "16" Then
            lb16.Text = "72 : 8"
        ElseIf lbTel6.Text = "17" Then
            lb17.Text = "63 : 7"
        ElseIf lbTel6.Text = "18" Then
            lb18.Text = "  0 : 9"
        ElseIf lbTel6.Text = "19" Then
            lb19.Text = "90 : 9"
        ElseIf lbTel6.Text = "20" Then
            lb20.Text = "63 : 9"
        End If

        ''#########################################################################################################################
        If lbTel7.Text = "2" Then
            ' Exercise 7 (lbTel7) has forty values. "2" to "20" fill lb2 to lb20, then "21-"
            ' triggers the reset, and "21-" to "40" fill lb1 to lb20 again. Its divisors vary from
            ' item to item instead of following one table.
            lb2.Text = "45 : 9"
        ElseIf lbTel7.Text = "3" Then
            lb3.Text = "56 : 7"
        ElseIf lbTel7.Text = "4" Then
            lb4.Text = "81 : 9"
        ElseIf lbTel7.Text = "5" Then
            lb5.Text = "14 : 2"
        ElseIf lbTel7.Text = "6" Then
            lb6.Text = "16 : 8"
        ElseIf lbTel7.Text = "7" Then
            lb7.Text = "63 : 7"
        ElseIf lbTel7.Text = "8" Then
            lb8.Text = "21 : 7"
        ElseIf lbTel7.Text = "9" Then
            lb9.Text = "64 : 8"
        ElseIf lbTel7.Text = "10" Then
            lb10.Text = "18 : 9"

            '########################################################################################################################################################
        ElseIf lbTel7.Text = "11" Then
            lb11.Text = "16 : 2"
        ElseIf lbTel7.Text = "12" Then
            lb12.Text = "42 : 7"
        ElseIf lbTel7.Text = "13" Then
            lb13.Text = "72 : 9"
        ElseIf lbTel7.Text = "14" Then
            lb14.Text = "24 : 8"
        ElseIf lbTel7.Text = "15" Then
            lb15.Text = "18 : 2"
        ElseIf lbTel7.Text = "16" Then
            lb16.Text = "48 : 8"
        ElseIf lbTel7.Text = "17" Then
            lb17.Text = "21 : 3"
        ElseIf lbTel7.Text = "18" Then
            lb18.Text = "27 : 9"
        ElseIf lbTel7.Text = "19" Then
            lb19.Text = "72 : 8"
        ElseIf lbTel7.Text = "20" Then
            lb20.Text = "54 : 9"


        ElseIf lbTel7.Text = "21-" Then
            ' Example: counter "28" maps to slot 28 − 20 = 8 and writes "49 : 7" to lb8. The
            ' counter-to-slot offset is 20 in this round and 0 in the first.
            lb1.Text = "28 : 7"
        ElseIf lbTel7.Text = "22" Then
            lb2.Text = "24 : 3"
        ElseIf lbTel7.Text = "23" Then
            lb3.Text = "32 : 4"
        ElseIf lbTel7.Text = "24" Then
            lb4.Text = "35 : 5"
        ElseIf lbTel7.Text = "25" Then
            lb5.Text = "32 : 8"
        ElseIf lbTel7.Text = "26" Then
            lb6.Text = "27 : 3"
        ElseIf lbTel7.Text = "27" Then
            lb7.Text = "45 : 5"
        ElseIf lbTel7.Text = "28" Then
            lb8.Text = "49 : 7"
        ElseIf lbTel7.Text = "29" Then
            lb9.Text = "40 : 5"
        ElseIf lbTel7.Text = "30" Then
            lb10.Text = "  8 : 8"


            '########################################################################################################################################################
        ElseIf lbTel7.Text = "31" Then
            ' Second-round slots 11 to 20 keep the same offset: "31" writes lb11 and "40" writes
            ' lb20.
            lb11.Text = "28 : 4"
        ElseIf lbTel7.Text = "32" Then
            lb12.Text = "56 : 8"
        ElseIf lbTel7.Text = "33" Then
            lb13.Text = "42 : 6"
        ElseIf lbTel7.Text = "34" Then
            lb14.Text = "36 : 9"
        ElseIf lbTel7.Text = "35" Then
            lb15.Text = "63 : 7"
        ElseIf lbTel7.Text = "36" Then
            lb16.Text = "48 : 6"
        ElseIf lbTel7.Text = "37" Then
            lb17.Text = "35 : 7"
        ElseIf lbTel7.Text = "38" Then
            lb18.Text = "54 : 6"
        ElseIf lbTel7.Text = "39" Then
            lb19.Text = "63 : 9"
        ElseIf lbTel7.Text = "40" Then
            lb20.Text = "40 : 8"
        End If

        ''#########################################################################################################################
        If lbTel8.Text = "2" Then
            ' Exercise 8 (lbTel8) has the same forty-value, two-round layout as exercise 7, but
            ' its texts take the form "a : ? = b", with the ? in the divisor position. Each item
            ' is exercise 7's item at the same counter, with the divisor replaced by ? and the
            ' quotient placed after "=". Example: counter "2" gives "45 : ? = 5", whose missing
            ' number is 9, matching exercise 7's "45 : 9".
            lb2.Text = "45 : ? = 5"
        ElseIf lbTel8.Text = "3" Then
            lb3.Text = "56 : ? = 8"
        ElseIf lbTel8.Text = "4" Then
            lb4.Text = "81 : ? = 9"
        ElseIf lbTel8.Text = "5" Then
            lb5.Text = "14 : ? = 7"
        ElseIf lbTel8.Text = "6" Then
            lb6.Text = "16 : ? = 2"
        ElseIf lbTel8.Text = "7" Then
            lb7.Text = "63 : ? = 9"
        ElseIf lbTel8.Text = "8" Then
            lb8.Text = "21 : ? = 3"
        ElseIf lbTel8.Text = "9" Then
            lb9.Text = "64 : ? = 8"
        ElseIf lbTel8.Text = "10" Then
            lb10.Text = "18 : ? = 2"

            '########################################################################################################################################################
        ElseIf lbTel8.Text = "11" Then
            lb11.Text = "16 : ? = 8"
        ElseIf lbTel8.Text = "12" Then
            lb12.Text = "42 : ? = 6"
        ElseIf lbTel8.Text = "13" Then
            lb13.Text = "72 : ? = 8"
        ElseIf lbTel8.Text = "14" Then
            lb14.Text = "24 : ? = 3"
        ElseIf lbTel8.Text = "15" Then
            lb15.Text = "18 : ? = 9"
        ElseIf lbTel8.Text = "16" Then
            lb16.Text = "48 : ? = 6"
        ElseIf lbTel8.Text = "17" Then
            lb17.Text = "21 : ? = 7"
        ElseIf lbTel8.Text = "18" Then
            lb18.Text = "27 : ? = 3"
        ElseIf lbTel8.Text = "19" Then
            lb19.Text = "72 : ? = 9"
        ElseIf lbTel8.Text = "20" Then
            lb20.Text = "54 : ? = 6"

        ElseIf lbTel8.Text = "21-" Then
            ' At "21-" the board reset above has already run in this tick, then lb1 gets the first
            ' text of the second round.
            lb1.Text = "28 : ? = 4"
        ElseIf lbTel8.Text = "22" Then
            lb2.Text = "24 : ? = 8"
        ElseIf lbTel8.Text = "23" Then
            lb3.Text = "32 : ? = 8"
        ElseIf lbTel8.Text = "24" Then
            lb4.Text = "35 : ? = 7"
        ElseIf lbTel8.Text = "25" Then
            lb5.Text = "32 : ? = 4"
        ElseIf lbTel8.Text = "26" Then
            lb6.Text = "27 : ? = 9"
        ElseIf lbTel8.Text = "27" Then
            lb7.Text = "45 : ? = 9"
        ElseIf lbTel8.Text = "28" Then
            lb8.Text = "49 : ? = 7"
        ElseIf lbTel8.Text = "29" Then
            lb9.Text = "40 : ? = 8"
        ElseIf lbTel8.Text = "30" Then
            lb10.Text = "  8 : ? = 1"

            '########################################################################################################################################################
        ElseIf lbTel8.Text = "31" Then
            ' Example: counter "35" writes "63 : ? = 9" to lb15 (35 − 20 = 15). The missing number
            ' is 7, as in exercise 7's "63 : 7".
            lb11.Text = "28 : ? = 7"
        ElseIf lbTel8.Text = "32" Then
            lb12.Text = "56 : ? = 7"
        ElseIf lbTel8.Text = "33" Then
            lb13.Text = "42 : ? = 7"
        ElseIf lbTel8.Text = "34" Then
            lb14.Text = "36 : ? = 4"
        ElseIf lbTel8.Text = "35" Then
            lb15.Text = "63 : ? = 9"
        ElseIf lbTel8.Text = "36" Then
            lb16.Text = "48 : ? = 8"
        ElseIf lbTel8.Text = "37" Then
            lb17.Text = "35 : ? = 5"
        ElseIf lbTel8.Text = "38" Then
            lb18.Text = "54 : ? = 9"
        ElseIf lbTel8.Text = "39" Then
            lb19.Text = "63 : ? = 7"
        ElseIf lbTel8.Text = "40" Then
            lb20.Text = "40 : ? = 5"
        End If

        ' "100" is the end state and is matched by none of the fill-in chains. The question panels
        ' and the third feedback group are hidden, and evaluatiepanel is shown; this is the only
        ' step in this method that shows it.
        If lbTel1.Text = "100" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or lbTel4.Text = "100" Or lbTel5.Text = "100" Or lbTel6.Text = "100" Or lbTel7.Text = "100" Or lbTel8.Text = "100" Then
            Panel1.Visible = False
            Panel2.Visible = False
            goed3a.Visible = False
            goed3.Visible = False
            evaluatiepanel.Visible = True
        End If
        ''################################################################################################################################################################################################

        If lbTel1.Text = "100" And Totaal = "20" And op >= "24" Or lbTel2.Text = "100" And Totaal = "20" And op >= "24" Or lbTel3.Text = "100" And Totaal = "20" And op >= "24" Or lbTel4.Text = "100" And Totaal = "20" And op >= "24" Or lbTel5.Text = "100" And Totaal = "20" And op >= "24" Or lbTel6.Text = "100" And Totaal = "20" And op >= "24" Or lbTel7.Text = "100" And Totaal = "40" And op >= "45" Or lbTel8.Text = "100" And Totaal = "40" And op >= "45" Then
            ' Failing run: the grade is "-", tempo and tijd are zeroed, and audio is pointed at a
            ' different sound file than in the passing branch. These label texts are what
            ' resultaat_invoegen receives below.
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "100" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or lbTel4.Text = "100" Or lbTel5.Text = "100" Or lbTel6.Text = "100" Or lbTel7.Text = "100" Or lbTel8.Text = "100" Then
            ' Any other finished run passes with "+", because this branch only checks for "100".
            ' That includes runs whose Totaal does not match the size the fail test expects for
            ' that exercise. Worked case: exercise 2 with Totaal "20" and op "22" misses the fail
            ' test and is graded "+".
            voldoende.Text = "+"
            ' Both branches set tempo and tijd to "0", so every result recorded below carries "0"
            ' for both.
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"

        End If

        ' Records the finished run. The description is chosen by which counter reads "100", and
        ' the first match wins in this ElseIf chain. This must come after the grading block so
        ' that voldoende.Text already holds this run's "+" or "-". Goed and Fout are passed as
        ' they stand and are not changed in this method.
        If lbTel1.Text = "100" Then
            resultaat_invoegen("1-DEELTAFELS 7-8-9 -- de deeltafel van 7 en de omkeringen koppelen aan de vermenigvuldigingen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel2.Text = "100" Then
            resultaat_invoegen("2-DEELTAFELS 7-8-9 -- bij deeltafel 7 en omkeringen op de passende quotiënten klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "100" Then
            resultaat_invoegen("3-DEELTAFELS 7-8-9 -- de deeltafel van 8 en de omkeringen koppelen aan de vermenigvuldigingen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "100" Then
            resultaat_invoegen("4-DEELTAFELS 7-8-9 -- bij deeltafel 8 en omkeringen op de passende quotiënten klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "100" Then
            resultaat_invoegen("5-DEELTAFELS 7-8-9 -- de deeltafel van 9 en de omkeringen koppelen aan de vermenigvuldigingen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "100" Then
            resultaat_invoegen("6-DEELTAFELS 7-8-9 -- bij deeltafel 9 en omkeringen op de passende quotiënten klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel7.Text = "100" Then
            resultaat_invoegen("7-DEELTAFELS 7-8-9 -- bij deeltafel 7-8-9 en de omkeringen op de passende quotiënten klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel8.Text = "100" Then
            resultaat_invoegen("8-DEELTAFELS 7-8-9 -- bij deeltafel 7-8-9 en de omkeringen op de passende delers klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        End If

        '########################################################################################################################################################################

        If lbTel1.Text = "100" And Totaal = "20" And op = "20" Then
            ' Picture and message are chosen by counter, Totaal and the exact op value. For a
            ' 20-item exercise, op "20" or "21" shows picBlij, "22" or "23" shows picFier, and op
            ' >= "24" shows picSip with an instruction to redo the same menu number; in the other
            ' cases lbEv3 points to the next menu number.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op >= "24" Then
            ' Uses the same condition as exercise 1's clause in the fail test, so a "-" grade and
            ' picSip appear together. If op is outside every band, for example "19", no branch
            ' matches and the panel shows no picture or message, yet the run has already been
            ' recorded as "+".
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "20" Then
            ' Exercises 2 to 6 repeat the same bands. Only the menu number in lbEv3 changes: the
            ' next number after a pass, the same number after too many errors.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."

        ElseIf lbTel7.Text = "100" And Totaal = "40" And op = "40" Then
            ' The 40-item exercises allow one more band before failing. Op "40" or "41" shows
            ' picBlij, "42" to "44" shows picFier, and op >= "45" shows picSip, matching the fail
            ' limit of "45" used above.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "40" And op = "44" Then
            ' The message texts pair op − Totaal with the number of errors they name. Example:
            ' Totaal "40" with op "44" is four past forty; it is graded "+" above and shown with
            ' picFier and the four-errors message.
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."

        ElseIf lbTel8.Text = "100" And Totaal = "40" And op = "40" Then
            ' Exercise 8 is the last one in the menu sequence: after a pass, lbEv3 says the user
            ' may stop instead of naming a next menu number.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "100" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "100" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "100" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "100" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "100" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' This method only ever sets picBlij, picFier and picSip to visible and never hides
            ' them, so clearing them between runs does not happen here.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."

        End If


    End Sub

End Class
