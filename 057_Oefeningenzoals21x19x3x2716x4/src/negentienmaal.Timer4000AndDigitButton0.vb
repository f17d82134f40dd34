' Judges a 0 digit and fills the result list, through two handlers that share state only through
' label texts and visibility. The lbTel1 to lbTel6 labels hold each set's step as text, and both
' handlers compare them as exact strings. At a listed step, Klik0_Click moves one counter on and
' shows the right-answer marks; at any other step it shows the wrong-answer marks. Timer4000_Tick
' hides g2 or g3 again, which Klik0_Click shows for lbTel6. At steps ending in 1 it also writes
' the next exercise into rows lb1a to lb10a.
Partial Public Class negentienmaal
    Inherits System.Windows.Forms.Form


#Region "Timer"

    ''' <summary>
    ''' Runs once per start of Timer4000. It hides the right-answer hints and writes the next
    ''' exercise into the results column, depending on the lbTel3 and lbTel6 counters.
    ''' </summary>
    Private Sub Timer4000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4000.Tick
        ' Disabled first, so each start of the timer gives exactly one tick.
        Timer4000.Enabled = False

#Region "doorklikken"

        ' "201" is the step after "191", the last step listed below.
        If lbTel3.Text = "201" Or lbTel6.Text = "201" Then
            ' The two counters are tested separately, so "201" in either one starts Timer1500.
            ' Neither list below has a "201" entry, so no row text is written on that tick.
            Timer1500.Enabled = True
        End If
        ' Only one branch runs per tick. If g2 and g3 are both visible, only g2 is hidden and g3
        ' stays until a later tick.
        If g2.Visible = True Then
            ' raad2 and KlikX are hidden in both branches, so they are cleared whichever of g2 or
            ' g3 was showing. When neither is visible, all four stay as they are.
            g2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' The set-3 test expects t0 to read "?" again, with "4 x 21" in lb2a, once a 4 and a 2
            ' have been typed.
            t0.Text = "?"
            e0.Text = ""
        ElseIf g3.Visible = True Then
            g3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            t0.Text = ""
            e0.Text = ""
        End If

#End Region

#Region "resultaten verbeteren"

        ' This clearing must run before the lbTel3 and lbTel6 lists below. The "101-" branches
        ' write lb1a after it, and moving the clearing later would erase that text. It hides the
        ' three markers of every row, lb1a1 through lb10a3, and empties all ten row texts.
        If lbTel3.Text = "101-" Or lbTel6.Text = "101-" Then
            ' Because of the Or, "101-" in either counter clears all ten rows, including text that
            ' the other counter's list wrote.
            lb1a1.Visible = False
            lb1a2.Visible = False
            lb1a3.Visible = False
            lb2a1.Visible = False
            lb2a2.Visible = False
            lb2a3.Visible = False
            lb3a1.Visible = False
            lb3a2.Visible = False
            lb3a3.Visible = False
            lb4a1.Visible = False
            lb4a2.Visible = False
            lb4a3.Visible = False
            lb5a1.Visible = False
            lb5a2.Visible = False
            lb5a3.Visible = False
            lb6a1.Visible = False
            lb6a2.Visible = False
            lb6a3.Visible = False
            lb7a1.Visible = False
            lb7a2.Visible = False
            lb7a3.Visible = False
            lb8a1.Visible = False
            lb8a2.Visible = False
            lb8a3.Visible = False
            lb9a1.Visible = False
            lb9a2.Visible = False
            lb9a3.Visible = False
            lb10a1.Visible = False
            lb10a2.Visible = False
            lb10a3.Visible = False
            ' Only lb1a is refilled on this tick. Rows 2 to 10 stay empty until steps "111" to
            ' "191", and the set-3 test checks this by finding lb2a blank at "101-".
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
        End If

        ' Each step ending in 1 fills the next row. "11" to "91" fill rows 2 to 10. "101-" starts
        ' a second pass at row 1, and "111" to "191" fill rows 2 to 10 again. For example, "21"
        ' puts "3 x 19" in lb3a.
        If lbTel3.Text = "11" Then
            ' Row 1 of the first pass is not written by this method. The set-3 test finds "2 x 21"
            ' in lb1a as soon as the set is chosen, so this list starts at row 2.
            lb2a.Text = "4 x 21"
        ElseIf lbTel3.Text = "21" Then
            lb3a.Text = "3 x 19"
        ElseIf lbTel3.Text = "31" Then
            lb4a.Text = "5 x 19"
        ElseIf lbTel3.Text = "41" Then
            lb5a.Text = "3 x 31"
        ElseIf lbTel3.Text = "51" Then
            lb6a.Text = "2 x 41"
        ElseIf lbTel3.Text = "61" Then
            lb7a.Text = "3 x 29"
        ElseIf lbTel3.Text = "71" Then
            lb8a.Text = "2 x 39"
        ElseIf lbTel3.Text = "81" Then
            lb9a.Text = "3 x 21"
        ElseIf lbTel3.Text = "91" Then
            lb10a.Text = "2 x 29"
        ElseIf lbTel3.Text = "101-" Then
            ' The hyphen is part of the compared text, so a counter holding "101" matches neither
            ' this branch nor the clearing above.
            lb1a.Text = "19 x 3"
        ElseIf lbTel3.Text = "111" Then
            lb2a.Text = "19 x 5"
        ElseIf lbTel3.Text = "121" Then
            lb3a.Text = "21 x 2"
        ElseIf lbTel3.Text = "131" Then
            lb4a.Text = "21 x 4"
        ElseIf lbTel3.Text = "141" Then
            lb5a.Text = "29 x 3"
        ElseIf lbTel3.Text = "151" Then
            lb6a.Text = "39 x 2"
        ElseIf lbTel3.Text = "161" Then
            lb7a.Text = "31 x 3"
        ElseIf lbTel3.Text = "171" Then
            lb8a.Text = "41 x 2"
        ElseIf lbTel3.Text = "181" Then
            lb9a.Text = "29 x 2"
        ElseIf lbTel3.Text = "191" Then
            ' This is the last row write of the lbTel3 list. A counter text not listed here, such
            ' as "201" or "12", leaves every row unchanged.
            lb10a.Text = "21 x 3"
        End If

        ' This is a separate If, not part of the lbTel3 chain. When both counters hold a listed
        ' step on the same tick, the lbTel6 text is written last and replaces the lbTel3 text in a
        ' shared row.
        If lbTel6.Text = "11" Then
            ' The lbTel6 list maps steps to rows in the same way as the lbTel3 list, with other
            ' exercises. For example, a lbTel6 text of "11" or "51", both written by Klik0_Click,
            ' fills lb2a with "3 x 24" or lb6a with "2 x 37".
            lb2a.Text = "3 x 24"
        ElseIf lbTel6.Text = "21" Then
            lb3a.Text = "7 x 14"
        ElseIf lbTel6.Text = "31" Then
            lb4a.Text = "3 x 26"
        ElseIf lbTel6.Text = "41" Then
            lb5a.Text = "6 x 15"
        ElseIf lbTel6.Text = "51" Then
            lb6a.Text = "2 x 37"
        ElseIf lbTel6.Text = "61" Then
            lb7a.Text = "3 x 27"
        ElseIf lbTel6.Text = "71" Then
            lb8a.Text = "8 x 12"
        ElseIf lbTel6.Text = "81" Then
            lb9a.Text = "4 x 24"
        ElseIf lbTel6.Text = "91" Then
            lb10a.Text = "5 x 16"
        ElseIf lbTel6.Text = "101-" Then
            ' The set-6 test expects "5 x 12" in lb1a as soon as the set is chosen. So, as in the
            ' lbTel3 list, row 1 is written here only for the second pass.
            lb1a.Text = "24 x 4"
        ElseIf lbTel6.Text = "111" Then
            lb2a.Text = "17 x 5"
        ElseIf lbTel6.Text = "121" Then
            lb3a.Text = "26 x 3"
        ElseIf lbTel6.Text = "131" Then
            lb4a.Text = "23 x 4"
        ElseIf lbTel6.Text = "141" Then
            lb5a.Text = "37 x 2"
        ElseIf lbTel6.Text = "151" Then
            lb6a.Text = "24 x 3"
        ElseIf lbTel6.Text = "161" Then
            lb7a.Text = "16 x 6"
        ElseIf lbTel6.Text = "171" Then
            lb8a.Text = "28 x 3"
        ElseIf lbTel6.Text = "181" Then
            lb9a.Text = "13 x 7"
        ElseIf lbTel6.Text = "191" Then
            ' In the tests, the outcomes of these twenty rows, taken in order, make up the set-6
            ' answer string, which ends with 84 for "14 x 6".
            lb10a.Text = "14 x 6"
        End If
#End Region

    End Sub


#End Region
#Region "juist klikken"

    ''' <summary>
    ''' Handles a click on the Klik0 button. It is one ElseIf chain over the counters lbTel1,
    ''' lbTel2, lbTel4, lbTel5 and lbTel6, in that order. Only the first counter whose text equals a
    ''' listed step is advanced, so one click never moves two counters.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click

        ' Counter texts are compared as exact strings. A step ending in 2 moves to the one ending
        ' in 3, and a step ending in 4 moves to the one ending in 5. Any other text, such as "3",
        ' falls through to the wrong-answer branch.
        If lbTel1.Text = "2" Then
            ' For example, set 1 opens with the digits 2, 0, 4, 0 in the tests. The first 0
            ' arrives when lbTel1 reads "2" and moves it to "3"; the second arrives at "4" and
            ' moves it to "5".
            lbTel1.Text = "3"
            ' Every right 0 for lbTel1, lbTel2 and lbTel5 shows goed2 and goedx, whether or not it
            ' also writes prod1e.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            ' Only the steps ending in 4 write "0" into prod1e. The steps ending in 2 leave prod1e
            ' as it was.
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            ' Each exercise takes a block of ten steps, so "12" and "14" are the same two places
            ' in the second exercise. The set-1 test sees lbTel1 at "11" right after the first
            ' exercise ends.
            lbTel1.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "94" Then
            lbTel1.Text = "95"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "2" Then
            ' lbTel2 is tried only when lbTel1 holds none of the texts above. The tests check that
            ' choosing set 2 puts "0" in lbTel1, a text that list does not contain.
            lbTel2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            ' lbTel4 repeats the same twenty steps, and after them it also accepts a 0 at some
            ' steps ending in 7 or 9, below.
            lbTel4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "55"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "62" Then
            lbTel4.Text = "63"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "64" Then
            lbTel4.Text = "65"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "73"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "74" Then
            lbTel4.Text = "75"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "82" Then
            lbTel4.Text = "83"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "84" Then
            lbTel4.Text = "85"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "92" Then
            lbTel4.Text = "93"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "94" Then
            lbTel4.Text = "95"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "17" Then
            ' Set 4 exercises have nine digits, so a 0 can also fall on the seventh or ninth
            ' place. In the tests' second exercise "105021060" the zeros are digits 2, 4, 7 and 9,
            ' clicked at steps "12", "14", "17" and "19". The step ending in 7 writes prod2e and
            ' shows goed1, where the others use prod1e and goed2.
            lbTel4.Text = "18"
            prod2e.Text = "0"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            ' From the ninth place the step jumps to the next block, so "19" becomes "21" and this
            ' click never produces "20". In the same way "49" becomes "51" and "59" becomes "61",
            ' so the next exercise starts at its first step.
            lbTel4.Text = "21"
            prod3e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48"
            prod2e.Text = "0"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "49" Then
            lbTel4.Text = "51"
            prod3e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "57" Then
            lbTel4.Text = "58"
            prod2e.Text = "0"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "59" Then
            lbTel4.Text = "61"
            prod3e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            ' lbTel5 has the same twenty steps as lbTel1 and lbTel2, and it is reached only when
            ' lbTel1, lbTel2 and lbTel4 match nothing above.
            lbTel5.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "43"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "45"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "52" Then
            lbTel5.Text = "53"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "54" Then
            lbTel5.Text = "55"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "62" Then
            lbTel5.Text = "63"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "64" Then
            lbTel5.Text = "65"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "72" Then
            lbTel5.Text = "73"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "74" Then
            lbTel5.Text = "75"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "82" Then
            lbTel5.Text = "83"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "84" Then
            lbTel5.Text = "85"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "92" Then
            lbTel5.Text = "93"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "94" Then
            lbTel5.Text = "95"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "2" Then
            ' A set-6 line takes two digits, so a right 0 at its second step ends the line and
            ' jumps to the next block. The tests' set-6 answers begin with "60", whose 0 is
            ' expected at step "2". Moving to "11" gives the step at which Timer4000_Tick writes
            ' "3 x 24" into lb2a.
            lbTel6.Text = "11"
            e0.Text = "0"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "42" Then
            ' Only three lbTel6 steps are listed: "2", "42" and "92". In the tests' set-6 answers
            ' they match the first-pass outcomes 60, 90 and 80, the ones ending in 0.
            lbTel6.Text = "51"
            e0.Text = "0"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "92" Then
            ' This is the only step that shows g3 instead of g2. The timer then blanks t0 instead
            ' of setting it to "?".
            lbTel6.Text = "101"
            e0.Text = "0"
            g3.Visible = True
            goedx.Visible = True

        Else
            ' No counter changes on this branch, so the same step stays open for the next digit.
            ' In the set-2 test, zeros typed before the answers land here because lbTel2 is at
            ' "1", and the stored row counts one mistake for each.
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If

    End Sub

#End Region


End Class
