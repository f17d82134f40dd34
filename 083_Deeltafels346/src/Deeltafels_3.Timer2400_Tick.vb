' Steps a division-table drill forward one question per tick and grades it once a counter reaches
' its end. Exercises 1, 3 and 5 write into the ten labels lb1a to lb10a, while exercises 2, 4, 6,
' 7 and 8 write into the twenty labels lb1 to lb20, and each exercise is keyed on its own counter
' label. The handler reads the counters and the form's Totaal, op, Goed and Fout but assigns none
' of them, so whatever enables Timer2400 has to set the counter for the next step beforehand.
' Within one tick the work runs top-down: feedback is hidden, the board is wiped on a round
' restart, the question is written, and on "100" the evaluation panel, the saved row and the
' advice text all follow from the same values.
Partial Public Class deeltafels_3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per answered step. It clears the feedback of the previous answer and fills the
    ''' next question from whichever step counter (lbTel1..lbTel8) is in use. When a counter reads
    ''' "100" it closes the exercise with the result panel, a sound and a saved result row. The
    ''' counters are label texts, so every test below is an exact text match.
    ''' </summary>
    Private Sub Timer2400_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2400.Tick
        ' One-shot: the timer is switched off first so this handler runs a single time per step.
        ' Left on, it would keep filling the same step and, at the end, save the result again on
        ' every tick.
        Timer2400.Enabled = False
        '----------------------------------------------------------------------
        If goed1a.Visible = True Or goed1.Visible = True Then
            ' Because of the ElseIf chain only the first visible feedback pair is hidden. KlikX is
            ' hidden in every branch so the next question starts without it.
            goed1a.Visible = False
            ' Both marks of the pair are hidden, not just the one that was on, because the test
            ' above accepts either one; if one stayed visible, every later tick would enter this
            ' branch again and never reach the second or third pair.
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed2a.Visible = True Or goed2.Visible = True Then
            ' The second pair is only handled when neither mark of the first pair is visible, so
            ' with goed1 and goed2 both showing, goed2 stays on until a later tick.
            goed2a.Visible = False
            goed2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
        ElseIf goed3a.Visible = True Or goed3.Visible = True Then
            ' The third pair is the last one checked. When no feedback mark is visible at all,
            ' nothing in this block runs and KlikX keeps whatever visibility it already had.
            goed3a.Visible = False
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
        End If
        '-------------------------------------------------------------------
        If lbTel1.Text = "11-" Or lbTel2.Text = "25-" Or lbTel3.Text = "11-" Or lbTel4.Text = "13-" Or _
         lbTel5.Text = "11-" Or lbTel7.Text = "21-" Or lbTel8.Text = "21-" Then
            ' A counter text ending in "-" marks the start of a new round that reuses the same
            ' labels, so the marks, colours and texts of the previous round are wiped here. This
            ' must run before the fill blocks below, otherwise the first question of the new round
            ' would be cleared right after it was written.
            lb1a1.Visible = False : lb1a2.Visible = False : lb2a1.Visible = False
            ' Mark labels come two per row, lbNa1 and lbNa2, for rows 1 to 10. All twenty are
            ' hidden so that no mark from the previous round is left beside a blanked question.
            lb2a2.Visible = False : lb3a1.Visible = False : lb3a2.Visible = False
            lb4a1.Visible = False : lb4a2.Visible = False : lb5a1.Visible = False
            lb5a2.Visible = False : lb6a1.Visible = False : lb6a2.Visible = False
            lb7a1.Visible = False : lb7a2.Visible = False : lb8a1.Visible = False
            lb8a2.Visible = False : lb9a1.Visible = False : lb9a2.Visible = False
            lb10a1.Visible = False : lb10a2.Visible = False

            ' All twenty question labels get back the LemonChiffon background, so a colour left on
            ' any label during the previous round does not carry over into the new one.
            lb1.BackColor = Color.LemonChiffon : lb2.BackColor = Color.LemonChiffon : lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon : lb5.BackColor = Color.LemonChiffon : lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon : lb8.BackColor = Color.LemonChiffon : lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon : lb11.BackColor = Color.LemonChiffon : lb12.BackColor = Color.LemonChiffon
            lb13.BackColor = Color.LemonChiffon : lb14.BackColor = Color.LemonChiffon : lb15.BackColor = Color.LemonChiffon
            lb16.BackColor = Color.LemonChiffon : lb17.BackColor = Color.LemonChiffon : lb18.BackColor = Color.LemonChiffon
            lb19.BackColor = Color.LemonChiffon : lb20.BackColor = Color.LemonChiffon

            ' lb1 gets its colours reset too, even though its text is not cleared, so the question
            ' written into it later in this tick appears in blue on LemonChiffon like the rest.
            lb1.ForeColor = Color.Blue : lb2.ForeColor = Color.Blue : lb3.ForeColor = Color.Blue
            lb4.ForeColor = Color.Blue : lb5.ForeColor = Color.Blue : lb6.ForeColor = Color.Blue
            lb7.ForeColor = Color.Blue : lb8.ForeColor = Color.Blue : lb9.ForeColor = Color.Blue
            lb10.ForeColor = Color.Blue : lb11.ForeColor = Color.Blue : lb12.ForeColor = Color.Blue
            lb13.ForeColor = Color.Blue : lb14.ForeColor = Color.Blue : lb15.ForeColor = Color.Blue
            lb16.ForeColor = Color.Blue : lb17.ForeColor = Color.Blue : lb18.ForeColor = Color.Blue
            lb19.ForeColor = Color.Blue : lb20.ForeColor = Color.Blue

            ' lb1 and lb1a are left out of the clearing because the round-start branches ("11-",
            ' "21-") write them in this same tick.
            lb2.Text = "" : lb3.Text = "" : lb4.Text = "" : lb5.Text = "" : lb6.Text = ""
            ' Worked case: when lbTel7 reads "21-", the texts that steps 2 to 20 wrote into lb2 to
            ' lb20 are blanked here, and lb1 is then overwritten below. After step 22 only lb1 and
            ' lb2 show a question.
            lb7.Text = "" : lb8.Text = "" : lb9.Text = "" : lb10.Text = "" : lb11.Text = ""
            lb12.Text = "" : lb13.Text = "" : lb14.Text = "" : lb15.Text = "" : lb16.Text = ""
            lb17.Text = "" : lb18.Text = "" : lb19.Text = "" : lb20.Text = ""

            ' Worked case: when lbTel1 reads "11-", round one's texts in lb2a to lb10a are blanked
            ' here and lb1a gets "27 : 9" below. Step "12" then writes lb2a again, and so on up to
            ' step "20" and lb10a.
            lb2a.Text = "" : lb3a.Text = "" : lb4a.Text = "" : lb5a.Text = "" : lb6a.Text = ""
            lb7a.Text = "" : lb8a.Text = "" : lb9a.Text = "" : lb10a.Text = ""


        End If
        '-----------------------------------------------------------------
        If lbTel1.Text = "2" Then
            ' Exercises 1, 3 and 5 use the ten labels lb1a..lb10a twice. Steps 2 to 10 fill them,
            ' then "11-" to 20 fill the same labels for a second round of ten. No branch handles
            ' step 1 here.
            lb2a.Text = "15 : 3"
        ElseIf lbTel1.Text = "3" Then
            ' The label index follows the step: for steps 2 to 10 it equals the step, and for
            ' steps 12 to 20 it is the step minus 10. For example, "17" writes lb7a.
            lb3a.Text = "21 : 7"

        ElseIf lbTel1.Text = "4" Then
            ' Single-digit dividends are padded with two spaces so they line up with the two-digit
            ' ones in the same column.
            lb4a.Text = "  3 : 3"
        ElseIf lbTel1.Text = "5" Then
            ' Every problem of this exercise has 3 as divisor or as quotient. For example, 24 : 8
            ' gives 3 and 18 : 3 gives 6, so the 3 table and its inversions are practised side by
            ' side.
            lb5a.Text = "24 : 8"

        ElseIf lbTel1.Text = "6" Then
            lb6a.Text = "18 : 3"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Text = "  6 : 3"

        ElseIf lbTel1.Text = "8" Then
            lb8a.Text = "27 : 3"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Text = "18 : 6"

        ElseIf lbTel1.Text = "10" Then
            lb10a.Text = "  3 : 1"
        ElseIf lbTel1.Text = "11-" Then
            ' The reset block has just run in this same tick, so lb1a gets the first problem of
            ' round two while lb2a to lb10a stay empty until steps 12 to 20 fill them.
            lb1a.Text = "27 : 9"

        ElseIf lbTel1.Text = "12" Then
            lb2a.Text = "30 : 3"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Text = "  9 : 3"

        ElseIf lbTel1.Text = "14" Then
            ' This is the only problem in exercise 1 whose quotient is 0.
            lb4a.Text = "  0 : 3"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Text = "12 : 3"

        ElseIf lbTel1.Text = "16" Then
            lb6a.Text = "15 : 5"
        ElseIf lbTel1.Text = "17" Then
            ' The divisor 10 has two digits and the dividend gets no padding, so this text is one
            ' character longer than the other two-digit problems in the column.
            lb7a.Text = "30 : 10"

        ElseIf lbTel1.Text = "18" Then
            lb8a.Text = "21 : 3"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Text = "24 : 3"

        ElseIf lbTel1.Text = "20" Then
            ' Step 20 is the last problem of exercise 1. Any other counter text, such as "1" or
            ' "21", matches no branch here and writes nothing.
            lb10a.Text = "12 : 4"
        End If
        '---------------------------------------------------------------------
        If lbTel3.Text = "2" Then
            ' Exercise 3 uses the same ten labels and the same step-to-label mapping as exercise
            ' 1. Its "11-" is also in the reset test above, so the same wipe runs before lb1a is
            ' written.
            lb2a.Text = "  8 : 4"
        ElseIf lbTel3.Text = "3" Then
            lb3a.Text = "28 : 7"

        ElseIf lbTel3.Text = "4" Then
            lb4a.Text = "20 : 5"
        ElseIf lbTel3.Text = "5" Then
            ' Every problem here has 4 as divisor or as quotient. For example, 32 : 8 gives 4 and
            ' 20 : 5 gives 4.
            lb5a.Text = "  4 : 4"

        ElseIf lbTel3.Text = "6" Then
            lb6a.Text = "36 : 4"
        ElseIf lbTel3.Text = "7" Then
            lb7a.Text = "16 : 4"

        ElseIf lbTel3.Text = "8" Then
            lb8a.Text = "24 : 4"
        ElseIf lbTel3.Text = "9" Then
            lb9a.Text = "32 : 8"

        ElseIf lbTel3.Text = "10" Then
            lb10a.Text = "  4 : 1"
        ElseIf lbTel3.Text = "11-" Then
            lb1a.Text = "36 : 9"

        ElseIf lbTel3.Text = "12" Then
            lb2a.Text = "28 : 4"
        ElseIf lbTel3.Text = "13" Then
            lb3a.Text = "40 : 10"

        ElseIf lbTel3.Text = "14" Then
            lb4a.Text = "  8 : 2"
        ElseIf lbTel3.Text = "15" Then
            lb5a.Text = "32 : 4"

        ElseIf lbTel3.Text = "16" Then
            lb6a.Text = "24 : 6"
        ElseIf lbTel3.Text = "17" Then
            lb7a.Text = "12 : 4"

        ElseIf lbTel3.Text = "18" Then
            lb8a.Text = "40 : 4"
        ElseIf lbTel3.Text = "19" Then
            lb9a.Text = "  0 : 4"

        ElseIf lbTel3.Text = "20" Then
            lb10a.Text = "20 : 4"
        End If
        '------------------------------------------------------------------------
        If lbTel5.Text = "2" Then
            ' Exercise 5 follows the same layout, and its "11-" is in the reset test as well.
            ' Every problem has 6 as divisor or as quotient: for example, 42 : 7 gives 6 and 60 :
            ' 10 gives 6.
            lb2a.Text = "24 : 6"
        ElseIf lbTel5.Text = "3" Then
            lb3a.Text = "42 : 7"

        ElseIf lbTel5.Text = "4" Then
            lb4a.Text = "48 : 6"
        ElseIf lbTel5.Text = "5" Then
            lb5a.Text = "  6 : 6"

        ElseIf lbTel5.Text = "6" Then
            lb6a.Text = "18 : 3"
        ElseIf lbTel5.Text = "7" Then
            lb7a.Text = "30 : 6"

        ElseIf lbTel5.Text = "8" Then
            lb8a.Text = "42 : 6"
        ElseIf lbTel5.Text = "9" Then
            lb9a.Text = "54 : 9"

        ElseIf lbTel5.Text = "10" Then
            lb10a.Text = "12 : 6"
        ElseIf lbTel5.Text = "11-" Then
            lb1a.Text = "48 : 8"

        ElseIf lbTel5.Text = "12" Then
            lb2a.Text = "  6 : 1"
        ElseIf lbTel5.Text = "13" Then
            lb3a.Text = "54 : 6"

        ElseIf lbTel5.Text = "14" Then
            lb4a.Text = "18 : 6"
        ElseIf lbTel5.Text = "15" Then
            lb5a.Text = "36 : 6"

        ElseIf lbTel5.Text = "16" Then
            lb6a.Text = "60 : 6"
        ElseIf lbTel5.Text = "17" Then
            lb7a.Text = "24 : 4"

        ElseIf lbTel5.Text = "18" Then
            lb8a.Text = "60 : 10"
        ElseIf lbTel5.Text = "19" Then
            ' Like "0 : 3" and "0 : 4" in the other two exercises, this is the only zero-quotient
            ' problem of exercise 5.
            lb9a.Text = "  0 : 6"

        ElseIf lbTel5.Text = "20" Then
            lb10a.Text = "30 : 5"
        End If
        '-----------------------------------------------------------------------
        '---------------------- van onderen naar boven voor normale deeltafels
        If lbTel2.Text = "2" Then
            ' Exercises 2, 4 and 6 show the same problems in the same order as exercises 1, 3 and
            ' 5, but each step gets its own label, lb2..lb20.
            lb2.Text = "15 : 3"
        ElseIf lbTel2.Text = "3" Then
            ' Here the label index equals the step for all of steps 2 to 20. For example, step
            ' "13" writes lb13 with "  9 : 3", the same problem exercise 1 writes into lb3a at its
            ' step 13.
            lb3.Text = "21 : 7"

        ElseIf lbTel2.Text = "4" Then
            lb4.Text = "  3 : 3"
        ElseIf lbTel2.Text = "5" Then
            lb5.Text = "24 : 8"

        ElseIf lbTel2.Text = "6" Then
            lb6.Text = "18 : 3"
        ElseIf lbTel2.Text = "7" Then
            lb7.Text = "  6 : 3"

        ElseIf lbTel2.Text = "8" Then
            lb8.Text = "27 : 3"
        ElseIf lbTel2.Text = "9" Then
            lb9.Text = "18 : 6"

        ElseIf lbTel2.Text = "10" Then
            lb10.Text = "  3 : 1"
        ElseIf lbTel2.Text = "11" Then
            ' Step 11 carries no dash because the twenty problems go into twenty separate labels.
            ' Nothing needs wiping, and lbTel2 reading "11" does not trigger the reset block.
            lb11.Text = "27 : 9"

        ElseIf lbTel2.Text = "12" Then
            lb12.Text = "30 : 3"
        ElseIf lbTel2.Text = "13" Then
            lb13.Text = "  9 : 3"

        ElseIf lbTel2.Text = "14" Then
            lb14.Text = "  0 : 3"
        ElseIf lbTel2.Text = "15" Then
            lb15.Text = "12 : 3"

        ElseIf lbTel2.Text = "16" Then
            lb16.Text = "15 : 5"
        ElseIf lbTel2.Text = "17" Then
            lb17.Text = "30 : 10"

        ElseIf lbTel2.Text = "18" Then
            lb18.Text = "21 : 3"
        ElseIf lbTel2.Text = "19" Then
            lb19.Text = "24 : 3"

        ElseIf lbTel2.Text = "20" Then
            lb20.Text = "12 : 4"
        End If
        '--------------------------------------------------------------------
        If lbTel4.Text = "2" Then
            ' Exercise 4 repeats exercise 3's twenty problems in the same order, one label per
            ' step. For example, step 14 writes lb14 "  8 : 2", the same problem exercise 3 writes
            ' into lb4a at its step 14.
            lb2.Text = "  8 : 4"
        ElseIf lbTel4.Text = "3" Then
            lb3.Text = "28 : 7"

        ElseIf lbTel4.Text = "4" Then
            lb4.Text = "20 : 5"
        ElseIf lbTel4.Text = "5" Then
            lb5.Text = "  4 : 4"

        ElseIf lbTel4.Text = "6" Then
            lb6.Text = "36 : 4"
        ElseIf lbTel4.Text = "7" Then
            lb7.Text = "16 : 4"

        ElseIf lbTel4.Text = "8" Then
            lb8.Text = "24 : 4"
        ElseIf lbTel4.Text = "9" Then
            lb9.Text = "32 : 8"

        ElseIf lbTel4.Text = "10" Then
            lb10.Text = "  4 : 1"
        ElseIf lbTel4.Text = "11" Then
            lb11.Text = "36 : 9"

        ElseIf lbTel4.Text = "12" Then
            lb12.Text = "28 : 4"
        ElseIf lbTel4.Text = "13" Then
            lb13.Text = "40 : 10"

        ElseIf lbTel4.Text = "14" Then
            lb14.Text = "  8 : 2"
        ElseIf lbTel4.Text = "15" Then
            lb15.Text = "32 : 4"

        ElseIf lbTel4.Text = "16" Then
            lb16.Text = "24 : 6"
        ElseIf lbTel4.Text = "17" Then
            lb17.Text = "12 : 4"

        ElseIf lbTel4.Text = "18" Then
            lb18.Text = "40 : 4"
        ElseIf lbTel4.Text = "19" Then
            lb19.Text = "  0 : 4"

        ElseIf lbTel4.Text = "20" Then
            lb20.Text = "20 : 4"
        End If
        '------------------------------------------------------------------------
        If lbTel6.Text = "2" Then
            ' Exercise 6 repeats exercise 5's problems in the same order, each in its own label
            ' from lb2 to lb20.
            lb2.Text = "24 : 6"
        ElseIf lbTel6.Text = "3" Then
            lb3.Text = "42 : 7"

        ElseIf lbTel6.Text = "4" Then
            lb4.Text = "48 : 6"
        ElseIf lbTel6.Text = "5" Then
            lb5.Text = "  6 : 6"

        ElseIf lbTel6.Text = "6" Then
            lb6.Text = "18 : 3"
        ElseIf lbTel6.Text = "7" Then
            lb7.Text = "30 : 6"

        ElseIf lbTel6.Text = "8" Then
            lb8.Text = "42 : 6"
        ElseIf lbTel6.Text = "9" Then
            lb9.Text = "54 : 9"

        ElseIf lbTel6.Text = "10" Then
            lb10.Text = "12 : 6"
        ElseIf lbTel6.Text = "11" Then
            lb11.Text = "48 : 8"

        ElseIf lbTel6.Text = "12" Then
            lb12.Text = "  6 : 1"
        ElseIf lbTel6.Text = "13" Then
            lb13.Text = "54 : 6"

        ElseIf lbTel6.Text = "14" Then
            lb14.Text = "18 : 6"
        ElseIf lbTel6.Text = "15" Then
            lb15.Text = "36 : 6"

        ElseIf lbTel6.Text = "16" Then
            lb16.Text = "60 : 6"
        ElseIf lbTel6.Text = "17" Then
            lb17.Text = "24 : 4"

        ElseIf lbTel6.Text = "18" Then
            lb18.Text = "60 : 10"
        ElseIf lbTel6.Text = "19" Then
            lb19.Text = "  0 : 6"

        ElseIf lbTel6.Text = "20" Then
            lb20.Text = "30 : 5"
        End If
        '------------------------------------------------------------------
        '--------------------------------------------------------------
        If lbTel7.Text = "2" Then
            ' Exercises 7 and 8 have 40 steps mixing the 3, 4 and 6 tables. Steps 2 to 20 fill
            ' lb2..lb20, then "21-" restarts at lb1 and steps 22 to 40 refill lb2..lb20.
            lb2.Text = "30 : 5"
        ElseIf lbTel7.Text = "3" Then
            ' Every one of the forty problems has 3, 4 or 6 as divisor or as quotient. For
            ' example, 32 : 8 gives 4, 54 : 9 gives 6 and 24 : 8 gives 3.
            lb3.Text = "32 : 8"

        ElseIf lbTel7.Text = "4" Then
            lb4.Text = "54 : 9"
        ElseIf lbTel7.Text = "5" Then
            lb5.Text = "42 : 7"

        ElseIf lbTel7.Text = "6" Then
            lb6.Text = "15 : 3"
        ElseIf lbTel7.Text = "7" Then
            lb7.Text = "32 : 4"

        ElseIf lbTel7.Text = "8" Then
            lb8.Text = "12 : 6"
        ElseIf lbTel7.Text = "9" Then
            lb9.Text = "  6 : 3"

        ElseIf lbTel7.Text = "10" Then
            lb10.Text = "12 : 2"
        ElseIf lbTel7.Text = "11" Then
            lb11.Text = "  9 : 3"

        ElseIf lbTel7.Text = "12" Then
            lb12.Text = "16 : 4"
        ElseIf lbTel7.Text = "13" Then
            lb13.Text = "36 : 6"

        ElseIf lbTel7.Text = "14" Then
            lb14.Text = "28 : 7"
        ElseIf lbTel7.Text = "15" Then
            lb15.Text = "24 : 8"

        ElseIf lbTel7.Text = "16" Then
            lb16.Text = "48 : 6"
        ElseIf lbTel7.Text = "17" Then
            lb17.Text = "36 : 4"

        ElseIf lbTel7.Text = "18" Then
            lb18.Text = "21 : 7"
        ElseIf lbTel7.Text = "19" Then
            lb19.Text = "24 : 6"

        ElseIf lbTel7.Text = "20" Then
            lb20.Text = "18 : 3"
        ElseIf lbTel7.Text = "21-" Then
            ' This is the only place exercise 7 writes lb1. It runs right after the reset block
            ' has blanked lb2 to lb20, so after this tick lb1 is the only label with a question
            ' from the second round.
            lb1.Text = "  6 : 2"

        ElseIf lbTel7.Text = "22" Then
            lb2.Text = "12 : 3"
        ElseIf lbTel7.Text = "23" Then
            lb3.Text = "18 : 6"

        ElseIf lbTel7.Text = "24" Then
            lb4.Text = "36 : 9"
        ElseIf lbTel7.Text = "25" Then
            lb5.Text = "21 : 3"

        ElseIf lbTel7.Text = "26" Then
            lb6.Text = "54 : 6"
        ElseIf lbTel7.Text = "27" Then
            lb7.Text = "27 : 9"

        ElseIf lbTel7.Text = "28" Then
            lb8.Text = "48 : 8"
        ElseIf lbTel7.Text = "29" Then
            lb9.Text = "24 : 4"

        ElseIf lbTel7.Text = "30" Then
            lb10.Text = "15 : 5"
        ElseIf lbTel7.Text = "31" Then
            lb11.Text = "20 : 4"

        ElseIf lbTel7.Text = "32" Then
            lb12.Text = "42 : 6"
        ElseIf lbTel7.Text = "33" Then
            lb13.Text = "24 : 3"

        ElseIf lbTel7.Text = "34" Then
            lb14.Text = "  8 : 2"
        ElseIf lbTel7.Text = "35" Then
            lb15.Text = "30 : 6"

        ElseIf lbTel7.Text = "36" Then
            lb16.Text = "28 : 4"
        ElseIf lbTel7.Text = "37" Then
            lb17.Text = "27 : 3"

        ElseIf lbTel7.Text = "38" Then
            lb18.Text = "  6 : 6"
        ElseIf lbTel7.Text = "39" Then
            lb19.Text = "  8 : 4"

        ElseIf lbTel7.Text = "40" Then
            ' Step 40 is the last problem. After it only the counter value "100" makes this
            ' handler do anything more for exercise 7.
            lb20.Text = "20 : 5"
        End If
        '------------------------------------------------------------------
        '------------------------------------------------------------------
        If lbTel8.Text = "2" Then
            ' Exercise 8 asks the same problems as exercise 7 with the divisor hidden. Step 2
            ' shows "30 : ? = 6" where exercise 7 showed "30 : 5", so the divisor to find is 5.
            lb2.Text = "30 : ? = 6"
        ElseIf lbTel8.Text = "3" Then
            ' Each step takes its dividend and quotient from exercise 7's step with the same
            ' number. Step 3 there is 32 : 8, so here it is 32 : ? = 4 with 8 to find.
            lb3.Text = "32 : ? = 4"

        ElseIf lbTel8.Text = "4" Then
            lb4.Text = "54 : ? = 6"
        ElseIf lbTel8.Text = "5" Then
            lb5.Text = "42 : ? = 6"

        ElseIf lbTel8.Text = "6" Then
            lb6.Text = "15 : ? = 5"
        ElseIf lbTel8.Text = "7" Then
            lb7.Text = "32 : ? = 8"

        ElseIf lbTel8.Text = "8" Then
            lb8.Text = "12 : ? = 2"
        ElseIf lbTel8.Text = "9" Then
            lb9.Text = "  6 : ? = 2"

        ElseIf lbTel8.Text = "10" Then
            lb10.Text = "12 : ? = 6"
        ElseIf lbTel8.Text = "11" Then
            lb11.Text = "  9 : ? = 3"

        ElseIf lbTel8.Text = "12" Then
            lb12.Text = "16 : ? = 4"
        ElseIf lbTel8.Text = "13" Then
            lb13.Text = "36 : ? = 6"

        ElseIf lbTel8.Text = "14" Then
            lb14.Text = "28 : ? = 4"
        ElseIf lbTel8.Text = "15" Then
            lb15.Text = "24 : ? = 3"

        ElseIf lbTel8.Text = "16" Then
            lb16.Text = "48 : ? = 8"
        ElseIf lbTel8.Text = "17" Then
            lb17.Text = "36 : ? = 9"

        ElseIf lbTel8.Text = "18" Then
            lb18.Text = "21 : ? = 3"
        ElseIf lbTel8.Text = "19" Then
            lb19.Text = "24 : ? = 4"

        ElseIf lbTel8.Text = "20" Then
            lb20.Text = "18 : ? = 6"
        ElseIf lbTel8.Text = "21-" Then
            ' The reset test also lists lbTel8 "21-", so lb2 to lb20 are blanked first, just as in
            ' exercise 7. This problem comes from exercise 7's "  6 : 2", so the divisor to find
            ' is 2.
            lb1.Text = "  6 : ? = 3"

        ElseIf lbTel8.Text = "22" Then
            lb2.Text = "12 : ? = 4"
        ElseIf lbTel8.Text = "23" Then
            lb3.Text = "18 : ? = 3"

        ElseIf lbTel8.Text = "24" Then
            lb4.Text = "36 : ? = 4"
        ElseIf lbTel8.Text = "25" Then
            lb5.Text = "21 : ? = 7"

        ElseIf lbTel8.Text = "26" Then
            lb6.Text = "54 : ? = 9"
        ElseIf lbTel8.Text = "27" Then
            lb7.Text = "27 : ? = 3"

        ElseIf lbTel8.Text = "28" Then
            lb8.Text = "48 : ? = 6"
        ElseIf lbTel8.Text = "29" Then
            lb9.Text = "24 : ? = 6"

        ElseIf lbTel8.Text = "30" Then
            lb10.Text = "15 : ? = 3"
        ElseIf lbTel8.Text = "31" Then
            lb11.Text = "20 : ? = 5"

        ElseIf lbTel8.Text = "32" Then
            lb12.Text = "42 : ? = 7"
        ElseIf lbTel8.Text = "33" Then
            lb13.Text = "24 : ? = 8"

        ElseIf lbTel8.Text = "34" Then
            lb14.Text = "  8 : ? = 4"
        ElseIf lbTel8.Text = "35" Then
            lb15.Text = "30 : ? = 5"

        ElseIf lbTel8.Text = "36" Then
            lb16.Text = "28 : ? = 7"
        ElseIf lbTel8.Text = "37" Then
            lb17.Text = "27 : ? = 9"

        ElseIf lbTel8.Text = "38" Then
            ' This problem comes from exercise 7's step 38, "  6 : 6", so the answer is 6. It is
            ' the only problem of exercise 8 whose quotient is 1.
            lb18.Text = "  6 : ? = 1"
        ElseIf lbTel8.Text = "39" Then
            lb19.Text = "  8 : ? = 2"

        ElseIf lbTel8.Text = "40" Then
            lb20.Text = "20 : ? = 4"
        End If

        ' "100" is the end marker of a counter, not a step number. Any counter reaching it closes
        ' the question panels and opens the evaluation panel.
        If lbTel1.Text = "100" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or lbTel4.Text = "100" Or lbTel5.Text = "100" Or lbTel6.Text = "100" Or _
           lbTel7.Text = "100" Or lbTel8.Text = "100" Then
            ' Both question panels are hidden whichever exercise finished, so this code does not
            ' need to know which panel that exercise used.
            Panel1.Visible = False
            Panel2.Visible = False
            ' The feedback block at the top stops at the first visible pair, so goed3a and goed3
            ' are hidden here as well. This leaves no third-pair mark showing once the evaluation
            ' panel opens.
            goed3a.Visible = False
            goed3.Visible = False
            evaluatiepanel.Visible = True
        End If
        ' Going by the messages below, op minus Totaal is the number of faults: with Totaal "20",
        ' op "22" means two faults. Exercises 1 to 6 (20 problems) fail from four faults (op
        ' "24"), exercises 7 and 8 (40 problems) from five (op "45"). In VB And binds tighter than
        ' Or, so each line groups as counter And Totaal And op.
        If lbTel1.Text = "100" And Totaal = "20" And op >= "24" Or lbTel2.Text = "100" And Totaal = "20" And op >= "24" Or _
            lbTel3.Text = "100" And Totaal = "20" And op >= "24" Or lbTel4.Text = "100" And Totaal = "20" And op >= "24" Or _
            lbTel5.Text = "100" And Totaal = "20" And op >= "24" Or lbTel6.Text = "100" And Totaal = "20" And op >= "24" Or _
            lbTel7.Text = "100" And Totaal = "40" And op >= "45" Or lbTel8.Text = "100" And Totaal = "40" And op >= "45" Then

            ' "-" marks a failed run and "+" a passed one. voldoende.Text has to be set before the
            ' save below because it is passed to resultaat_invoegen.
            voldoende.Text = "-"
            ' tempo and tijd are set to "0" on both branches, so the saved row carries "0" for
            ' time and pace from this path.
            tempo.Text = "0" : tijd.Text = "0"
            ' Assigning URL to the Windows Media Player control starts the sound when its
            ' autoStart setting is on, which is its default. The path is absolute, so the sound
            ' only plays where the file exists at that location.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "100" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or lbTel4.Text = "100" Or lbTel5.Text = "100" Or lbTel6.Text = "100" Or _
             lbTel7.Text = "100" Or lbTel8.Text = "100" Then

            ' This branch catches every finished counter that missed the fail test. For example,
            ' lbTel7 at "100" with Totaal "40" and op "44" (four faults) is saved with "+".
            voldoende.Text = "+"
            tempo.Text = "0" : tijd.Text = "0"
            ' The pass sound uses the same absolute folder as the fail sound, so both depend on
            ' that folder being present.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        '=-=-=-=-=-=-=-=-=-= invoegen in tabel resultaat
        If lbTel1.Text = "100" Then
            ' The number at the front of each title matches the counter that finished (lbTel1
            ' gives "1-"), so saved rows can be told apart per exercise. Because of the ElseIf
            ' chain only one row is saved per tick, for the first counter found at "100".
            resultaat_invoegen("1-DEELTAFELS 3-4-6 -- de deeltafel van 3 en de omkeringen koppelen aan de vermenigvuldigingen", _
            tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel2.Text = "100" Then
            ' Each call passes the same seven values after the title: tbFam and tbNaam, the Goed
            ' and Fout counts, the "+" or "-" marker, and the "0" time and pace. Only the title
            ' string differs between exercises.
            resultaat_invoegen("2-DEELTAFELS 3-4-6 -- bij deeltafel 3 en omkeringen op de passende quotiënten klikken", _
          tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel3.Text = "100" Then
            resultaat_invoegen("3-DEELTAFELS 3-4-6 -- de deeltafel van 4 en de omkeringen koppelen aan de vermenigvuldigingen", _
           tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel4.Text = "100" Then
            resultaat_invoegen("4-DEELTAFELS 3-4-6 -- bij deeltafel 4 en omkeringen op de passende quotiënten klikken", _
          tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel5.Text = "100" Then
            resultaat_invoegen("5-DEELTAFELS 3-4-6 -- de deeltafel van 6 en de omkeringen koppelen aan de vermenigvuldigingen", _
          tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel6.Text = "100" Then
            resultaat_invoegen("6-DEELTAFELS 3-4-6 -- bij deeltafel 6 en omkeringen op de passende quotiënten klikken", _
          tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel7.Text = "100" Then
            resultaat_invoegen("7-DEELTAFELS 3-4-6 -- bij deeltafels 3-4-6 en de omkeringen op de passende quotiënten klikken", _
          tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel8.Text = "100" Then
            ' Exercise 8 is the last branch. If no counter reads "100", nothing is saved on this
            ' tick.
            resultaat_invoegen("8-DEELTAFELS 3-4-6 -- bij deeltafels 3-4-6 en de omkeringen op de passende delers klikken", _
         tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        End If
        '----------------------------------
        'ook hier weer een evaluatie tekst soft plaatsen
        If lbTel1.Text = "100" And Totaal = "20" And op = "20" Then
            ' For exercise n the advice after a pass points to menu number n + 1, and after too
            ' many faults back to n. Exercise 8 ends with "Je mag stoppen." on a pass. picBlij is
            ' shown for zero or one fault, picFier for two or three, and picSip from the fail
            ' threshold.
            picBlij.Visible = True
            ' Each message branch needs an exact op value, so for the twenty-problem exercises
            ' only op "20" to "23" and the fail test from "24" lead to a message.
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
            ' This threshold must stay in line with the voldoende test above. Otherwise a pupil
            ' could see "Te veel fouten" while the row is saved with "+".
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' A failed run sends the pupil back to the same menu number, here 1. A pass would
            ' point to 2.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' For exercise 2 the pass advice moves on to menu number 3, following the n + 1
            ' pattern.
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
            ' After exercise 6 the advice points to number 7, the first of the forty-problem
            ' exercises, which use the Totaal "40" branches below.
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

            '=-=------------------------------------------
        ElseIf lbTel7.Text = "100" And Totaal = "40" And op = "40" Then
            ' The forty-step exercises allow one fault more: four faults (op "44") still gets
            ' picFier and a pass.
            picBlij.Visible = True
            ' Exercise 7 checks op from "40" upward, so its thresholds sit twenty higher than
            ' those of the twenty-problem exercises.
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            ' Only the forty-problem exercises have a four-fault message. For exercises 1 to 6,
            ' four faults already fall under the fail branch.
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."
        ElseIf lbTel8.Text = "100" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' Exercise 8 is the end of the series, so its pass branches give no menu number to
            ' continue with.
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "100" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "100" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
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
            ' A failed run of exercise 8 sends the pupil back to number 8 itself rather than to an
            ' earlier exercise.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."


        End If


    End Sub
End Class
