' Runs one step of a division drill each time the form's timer fires. It clears the last feedback,
' writes the next item onto the board for whichever exercise counter holds a matching text, and at
' that exercise's end value hides the boards, shows the evaluation, plays a sound, saves the
' result and picks a verdict picture. The state this step uses lives in form members: the counter
' labels lbTel1 to lbTel9 select the exercise and the item, the labels lb1 to lb20, lb1a to lb12a
' and lb1b to lb16b hold the items, and op, Totaal, Goed and Fout carry the score. Counters are
' compared as text, so "41-" or "13-" is a different step from "41" or "13". The blocks run in a
' fixed order, and later blocks read what earlier ones set: feedback, board reset, items for
' exercises 1 to 4, batch reset, items for exercises 5 and 6, end screen, pass mark, write-back,
' and finally the verdict.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe
Imports System.Math
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is one step after each answer. It hides the feedback, writes the next item for
    ''' whichever exercise counter holds a matching value, and at an end value shows the evaluation,
    ''' plays a sound and saves the result. Disabling the timer first makes each tick a single step;
    ''' it fires again only once it is enabled again.
    ''' </summary>
    Private Sub Timer3000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3000.Tick
        ' This handler never sets Enabled back to True, not even after the end screen, so any
        ' further step has to be started from outside this method.
        Timer3000.Enabled = False
        ' Per tick, only the first visible feedback label in this order is handled. The goed1,
        ' goed2 and goed3 branches also hide KlikX and more raad labels than their c variants do.
        If goed1.Visible = True Then
            ' Hiding raad1, raad2, raad3 and KlikX does nothing to a label that is already hidden,
            ' so this branch clears all of them without checking which ones were shown together
            ' with goed1.
            goed1.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            KlikX.Visible = False
        ElseIf goed2.Visible = True Then
            ' goed2 leaves raad1 alone, so a raad1 that is still visible at this point stays on
            ' screen after this tick.
            goed2.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            KlikX.Visible = False
        ElseIf goed3.Visible = True Then
            ' With goed3, raad2 is the only raad label that is cleared; raad1 and raad3 keep
            ' whatever visibility they had before the tick.
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
        ElseIf goed1c.Visible = True Then
            ' None of the c branches touches KlikX, so its visibility carries over when goed1c,
            ' goed2c or goed3c is the label being cleared.
            goed1c.Visible = False
            raad1.Visible = False
        ElseIf goed2c.Visible = True Then
            ' goed2c and goed3c both clear raad2, the same raad label that goed2 and goed3 clear
            ' in their branches.
            goed2c.Visible = False
            raad2.Visible = False
        ElseIf goed3c.Visible = True Then
            goed3c.Visible = False
            raad2.Visible = False
        End If

        ' The reset has to run before the item switch below. At counter 21 or 41 the next item
        ' goes into lb1, and clearing after the switch would wipe that item again. lb1 is left out
        ' of the text clearing because that item fills it at once. Exercise 4 starts its second
        ' board at "41-", not "41", so this test and the exercise-4 switch must use the same text.
        If lbTel1.Text = "21" Or lbTel1.Text = "41" Or lbTel2.Text = "21" Or lbTel2.Text = "41" Or lbTel3.Text = "21" Or lbTel3.Text = "41" Or lbTel4.Text = "41-" Then
            ' lb19 and lb20 are cleared here even though exercises 1 to 3 never write past lb18;
            ' in this handler, only the first board of exercise 4 fills them.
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
            ' All twenty labels, lb1 included, get the LemonChiffon background back, so any colour
            ' left on an item of the previous board does not carry over into the new one.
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
            ' Blue is restored as the text colour of every label, again with lb1 included, unlike
            ' the text clearing above, which skips lb1.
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
        End If

        ' In exercises 1 to 3 the same counter value shows the same division in three forms. At 5,
        ' exercise 1 shows 12 : 2, exercise 2 shows 12 : ? = 6 and exercise 3 shows ? : 2 = 6, so
        ' an edit to one list needs the same edit in the other two. The counter also picks the
        ' label: 2 to 18 fill lb2 to lb18, then counter minus 20 from 21 on and counter minus 40
        ' from 41 on, so 29 writes lb9. Counters 19, 20, 39 and 40 write nothing.
        If lbTel1.Text = "2" Then
            ' Counter 2 is the first entry and writes lb2, so counter 1 writes nothing and this
            ' switch does not fill lb1 on the first board.
            lb2.Text = "6 : 6"
        ElseIf lbTel1.Text = "3" Then
            lb3.Text = "6 : 3"
        ElseIf lbTel1.Text = "4" Then
            lb4.Text = "6 : 2"
        ElseIf lbTel1.Text = "5" Then
            lb5.Text = "12 : 2"
        ElseIf lbTel1.Text = "6" Then
            lb6.Text = "12 : 6"
        ElseIf lbTel1.Text = "7" Then
            lb7.Text = "12 : 3"
        ElseIf lbTel1.Text = "8" Then
            lb8.Text = "12 : 4"
        ElseIf lbTel1.Text = "9" Then
            lb9.Text = "24 : 4"
        ElseIf lbTel1.Text = "10" Then
            lb10.Text = "24 : 6"
        ElseIf lbTel1.Text = "11" Then
            lb11.Text = "24 : 3"
        ElseIf lbTel1.Text = "12" Then
            lb12.Text = "24 : 8"
        ElseIf lbTel1.Text = "13" Then
            ' Counters 13 to 15 switch to the dividend 4 and counters 16 to 18 switch to 16, so
            ' the first board mixes the dividends 6, 12, 24, 4 and 16.
            lb13.Text = "4 : 1"
        ElseIf lbTel1.Text = "14" Then
            lb14.Text = "4 : 4"
        ElseIf lbTel1.Text = "15" Then
            lb15.Text = "4 : 2"
        ElseIf lbTel1.Text = "16" Then
            lb16.Text = "16 : 2"
        ElseIf lbTel1.Text = "17" Then
            lb17.Text = "16 : 8"
        ElseIf lbTel1.Text = "18" Then
            ' Counter 18 is the last item of the first board; at 19 and 20 nothing is written, so
            ' the board stays as it is and lb19 and lb20 are not written.
            lb18.Text = "16 : 4"
        ElseIf lbTel1.Text = "21" Then
            ' Counter 21 is also one of the reset values above, so in this same tick lb2 to lb20
            ' are emptied first and lb1 then receives 8 : 1.
            lb1.Text = "8 : 1"
        ElseIf lbTel1.Text = "22" Then
            lb2.Text = "8 : 8"
        ElseIf lbTel1.Text = "23" Then
            lb3.Text = "8 : 4"
        ElseIf lbTel1.Text = "24" Then
            lb4.Text = "8 : 2"
        ElseIf lbTel1.Text = "25" Then
            lb5.Text = "18 : 2"
        ElseIf lbTel1.Text = "26" Then
            lb6.Text = "18 : 9"
        ElseIf lbTel1.Text = "27" Then
            lb7.Text = "18 : 3"
        ElseIf lbTel1.Text = "28" Then
            lb8.Text = "18 : 6"
        ElseIf lbTel1.Text = "29" Then
            lb9.Text = "30 : 3"
        ElseIf lbTel1.Text = "30" Then
            lb10.Text = "30 : 10"
        ElseIf lbTel1.Text = "31" Then
            lb11.Text = "30 : 5"
        ElseIf lbTel1.Text = "32" Then
            lb12.Text = "30 : 6"
        ElseIf lbTel1.Text = "33" Then
            ' From 33 on, the second board turns to 9 and then to 36, which gives it the dividends
            ' 8, 18, 30, 9 and 36.
            lb13.Text = "9 : 1"
        ElseIf lbTel1.Text = "34" Then
            lb14.Text = "9 : 9"
        ElseIf lbTel1.Text = "35" Then
            lb15.Text = "9 : 3"
        ElseIf lbTel1.Text = "36" Then
            lb16.Text = "36 : 9"
        ElseIf lbTel1.Text = "37" Then
            lb17.Text = "36 : 4"
        ElseIf lbTel1.Text = "38" Then
            lb18.Text = "36 : 6"
        ElseIf lbTel1.Text = "41" Then
            ' The third board holds only the dividends 10, 20 and 40, so across its three boards
            ' exercise 1 uses 13 different dividends.
            lb1.Text = "10 : 1"
        ElseIf lbTel1.Text = "42" Then
            lb2.Text = "10 : 10"
        ElseIf lbTel1.Text = "43" Then
            lb3.Text = "10 : 5"
        ElseIf lbTel1.Text = "44" Then
            lb4.Text = "10 : 2"
        ElseIf lbTel1.Text = "45" Then
            lb5.Text = "20 : 2"
        ElseIf lbTel1.Text = "46" Then
            lb6.Text = "20 : 10"
        ElseIf lbTel1.Text = "47" Then
            lb7.Text = "20 : 5"
        ElseIf lbTel1.Text = "48" Then
            lb8.Text = "20 : 4"
        ElseIf lbTel1.Text = "49" Then
            lb9.Text = "40 : 4"
        ElseIf lbTel1.Text = "50" Then
            lb10.Text = "40 : 10"
        ElseIf lbTel1.Text = "51" Then
            lb11.Text = "40 : 5"
        ElseIf lbTel1.Text = "52" Then
            ' Counter 52 writes lb12 and ends the item list. Counters 53 to 60 write nothing, so
            ' the third board keeps its twelve items until the end value 61.
            lb12.Text = "40 : 8"

        End If

        ' In exercise 2 the divisor is the unknown. The quotient shown is the answer of the
        ' exercise-1 item at the same counter.
        If lbTel2.Text = "2" Then
            ' 6 : ? = 1 at counter 2 has 6 as its answer, the divisor of 6 : 6, which exercise 1
            ' shows at the same counter.
            lb2.Text = "6 : ? = 1"
        ElseIf lbTel2.Text = "3" Then
            lb3.Text = "6 : ? = 2"
        ElseIf lbTel2.Text = "4" Then
            lb4.Text = "6 : ? = 3"
        ElseIf lbTel2.Text = "5" Then
            lb5.Text = "12 : ? = 6"
        ElseIf lbTel2.Text = "6" Then
            lb6.Text = "12 : ? = 2"
        ElseIf lbTel2.Text = "7" Then
            lb7.Text = "12 : ? = 4"
        ElseIf lbTel2.Text = "8" Then
            lb8.Text = "12 : ? = 3"
        ElseIf lbTel2.Text = "9" Then
            lb9.Text = "24 : ? = 6"
        ElseIf lbTel2.Text = "10" Then
            lb10.Text = "24 : ? = 4"
        ElseIf lbTel2.Text = "11" Then
            lb11.Text = "24 : ? = 8"
        ElseIf lbTel2.Text = "12" Then
            lb12.Text = "24 : ? = 3"
        ElseIf lbTel2.Text = "13" Then
            lb13.Text = "4 : ? = 4"
        ElseIf lbTel2.Text = "14" Then
            lb14.Text = "4 : ? = 1"
        ElseIf lbTel2.Text = "15" Then
            lb15.Text = "4 : ? = 2"
        ElseIf lbTel2.Text = "16" Then
            lb16.Text = "16 : ? = 8"
        ElseIf lbTel2.Text = "17" Then
            lb17.Text = "16 : ? = 2"
        ElseIf lbTel2.Text = "18" Then
            lb18.Text = "16 : ? = 4"
        ElseIf lbTel2.Text = "21" Then
            ' The second board opens in lb1 with 8 : ? = 8, whose answer is 1 and which mirrors 8
            ' : 1 in exercise 1.
            lb1.Text = "8 : ? = 8"
        ElseIf lbTel2.Text = "22" Then
            lb2.Text = "8 : ? = 1"
        ElseIf lbTel2.Text = "23" Then
            lb3.Text = "8 : ? = 2"
        ElseIf lbTel2.Text = "24" Then
            lb4.Text = "8 : ? = 4"
        ElseIf lbTel2.Text = "25" Then
            lb5.Text = "18 : ? = 9"
        ElseIf lbTel2.Text = "26" Then
            lb6.Text = "18 : ? = 2"
        ElseIf lbTel2.Text = "27" Then
            lb7.Text = "18 : ? = 6"
        ElseIf lbTel2.Text = "28" Then
            lb8.Text = "18 : ? = 3"
        ElseIf lbTel2.Text = "29" Then
            ' At counter 29, exercise 1 shows 30 : 3 with the answer 10, so here the pupil has to
            ' find 3 in 30 : ? = 10.
            lb9.Text = "30 : ? = 10"
        ElseIf lbTel2.Text = "30" Then
            lb10.Text = "30 : ? = 3"
        ElseIf lbTel2.Text = "31" Then
            lb11.Text = "30 : ? = 6"
        ElseIf lbTel2.Text = "32" Then
            lb12.Text = "30 : ? = 5"
        ElseIf lbTel2.Text = "33" Then
            lb13.Text = "9 : ? = 9"
        ElseIf lbTel2.Text = "34" Then
            lb14.Text = "9 : ? = 1"
        ElseIf lbTel2.Text = "35" Then
            lb15.Text = "9 : ? = 3"
        ElseIf lbTel2.Text = "36" Then
            lb16.Text = "36 : ? = 4"
        ElseIf lbTel2.Text = "37" Then
            lb17.Text = "36 : ? = 9"
        ElseIf lbTel2.Text = "38" Then
            lb18.Text = "36 : ? = 6"
        ElseIf lbTel2.Text = "41" Then
            lb1.Text = "10 : ? = 10"
        ElseIf lbTel2.Text = "42" Then
            lb2.Text = "10 : ? = 1"
        ElseIf lbTel2.Text = "43" Then
            lb3.Text = "10 : ? = 2"
        ElseIf lbTel2.Text = "44" Then
            lb4.Text = "10 : ? = 5"
        ElseIf lbTel2.Text = "45" Then
            lb5.Text = "20 : ? = 10"
        ElseIf lbTel2.Text = "46" Then
            lb6.Text = "20 : ? = 2"
        ElseIf lbTel2.Text = "47" Then
            lb7.Text = "20 : ? = 4"
        ElseIf lbTel2.Text = "48" Then
            lb8.Text = "20 : ? = 5"
        ElseIf lbTel2.Text = "49" Then
            lb9.Text = "40 : ? = 10"
        ElseIf lbTel2.Text = "50" Then
            lb10.Text = "40 : ? = 4"
        ElseIf lbTel2.Text = "51" Then
            lb11.Text = "40 : ? = 8"
        ElseIf lbTel2.Text = "52" Then
            ' Counter 52 is the last exercise-2 item, the same stop as in exercises 1 and 3.
            lb12.Text = "40 : ? = 5"


        End If

        ' In exercise 3 the dividend is the unknown. Divisor and quotient come from the exercise-1
        ' item at the same counter.
        If lbTel3.Text = "2" Then
            ' ? : 6 = 1 has 6 as its answer, found as divisor times quotient, 6 x 1, which is the
            ' dividend of 6 : 6 at counter 2.
            lb2.Text = "? : 6 = 1"
        ElseIf lbTel3.Text = "3" Then
            lb3.Text = "? : 3 = 2"
        ElseIf lbTel3.Text = "4" Then
            lb4.Text = "? : 2 = 3"
        ElseIf lbTel3.Text = "5" Then
            lb5.Text = "? : 2 = 6"
        ElseIf lbTel3.Text = "6" Then
            lb6.Text = "? : 6 = 2"
        ElseIf lbTel3.Text = "7" Then
            lb7.Text = "? : 3 = 4"
        ElseIf lbTel3.Text = "8" Then
            lb8.Text = "? : 4 = 3"
        ElseIf lbTel3.Text = "9" Then
            lb9.Text = "? : 4 = 6"
        ElseIf lbTel3.Text = "10" Then
            lb10.Text = "? : 6 = 4"
        ElseIf lbTel3.Text = "11" Then
            lb11.Text = "? : 3 = 8"
        ElseIf lbTel3.Text = "12" Then
            lb12.Text = "? : 8 = 3"
        ElseIf lbTel3.Text = "13" Then
            lb13.Text = "? : 1 = 4"
        ElseIf lbTel3.Text = "14" Then
            lb14.Text = "? : 4 = 1"
        ElseIf lbTel3.Text = "15" Then
            lb15.Text = "? : 2 = 2"
        ElseIf lbTel3.Text = "16" Then
            lb16.Text = "? : 2 = 8"
        ElseIf lbTel3.Text = "17" Then
            lb17.Text = "? : 8 = 2"
        ElseIf lbTel3.Text = "18" Then
            lb18.Text = "? : 4 = 4"
        ElseIf lbTel3.Text = "21" Then
            lb1.Text = "? : 1 = 8"
        ElseIf lbTel3.Text = "22" Then
            lb2.Text = "? : 8 = 1"
        ElseIf lbTel3.Text = "23" Then
            lb3.Text = "? : 4 = 2"
        ElseIf lbTel3.Text = "24" Then
            lb4.Text = "? : 2 = 4"
        ElseIf lbTel3.Text = "25" Then
            lb5.Text = "? : 2 = 9"
        ElseIf lbTel3.Text = "26" Then
            lb6.Text = "? : 9 = 2"
        ElseIf lbTel3.Text = "27" Then
            lb7.Text = "? : 3 = 6"
        ElseIf lbTel3.Text = "28" Then
            lb8.Text = "? : 6 = 3"
        ElseIf lbTel3.Text = "29" Then
            ' At counter 29 the answer is 30, found as 3 x 10, the dividend of 30 : 3 in exercise
            ' 1.
            lb9.Text = "? : 3 = 10"
        ElseIf lbTel3.Text = "30" Then
            lb10.Text = "? : 10 = 3"
        ElseIf lbTel3.Text = "31" Then
            lb11.Text = "? : 5 = 6"
        ElseIf lbTel3.Text = "32" Then
            lb12.Text = "? : 6 = 5"
        ElseIf lbTel3.Text = "33" Then
            lb13.Text = "? : 1 = 9"
        ElseIf lbTel3.Text = "34" Then
            lb14.Text = "? : 9 = 1"
        ElseIf lbTel3.Text = "35" Then
            lb15.Text = "? : 3 = 3"
        ElseIf lbTel3.Text = "36" Then
            lb16.Text = "? : 9 = 4"
        ElseIf lbTel3.Text = "37" Then
            lb17.Text = "? : 4 = 9"
        ElseIf lbTel3.Text = "38" Then
            ' ? : 6 = 6 has 36 as its answer and closes the second board at counter 38, in lb18,
            ' as in the other two exercises.
            lb18.Text = "? : 6 = 6"
        ElseIf lbTel3.Text = "41" Then
            lb1.Text = "? : 1 = 10"
        ElseIf lbTel3.Text = "42" Then
            lb2.Text = "? : 10 = 1"
        ElseIf lbTel3.Text = "43" Then
            lb3.Text = "? : 5 = 2"
        ElseIf lbTel3.Text = "44" Then
            lb4.Text = "? : 2 = 5"
        ElseIf lbTel3.Text = "45" Then
            lb5.Text = "? : 2 = 10"
        ElseIf lbTel3.Text = "46" Then
            lb6.Text = "? : 10 = 2"
        ElseIf lbTel3.Text = "47" Then
            lb7.Text = "? : 5 = 4"
        ElseIf lbTel3.Text = "48" Then
            lb8.Text = "? : 4 = 5"
        ElseIf lbTel3.Text = "49" Then
            lb9.Text = "? : 4 = 10"
        ElseIf lbTel3.Text = "50" Then
            lb10.Text = "? : 10 = 4"
        ElseIf lbTel3.Text = "51" Then
            lb11.Text = "? : 5 = 8"
        ElseIf lbTel3.Text = "52" Then
            ' After 52, exercise 3 writes nothing more; its end value 61 is handled further down
            ' together with those of exercises 1 and 2.
            lb12.Text = "? : 8 = 5"


        End If

        ' Exercise 4 steps only on odd counters. On the first board the label is (counter + 1) /
        ' 2, so 25 writes lb13 and 39 writes lb20. The second board starts with "41-" in lb1, and
        ' 43 writes lb2. Every item here has the dividend as the unknown.
        If lbTel4.Text = "3" Then
            ' Counter 3 writes lb2, since (3 + 1) / 2 = 2. Counter 1 has no entry, so this switch
            ' does not write lb1 on the first board.
            lb2.Text = "? : 6 = 2"
        ElseIf lbTel4.Text = "5" Then
            lb3.Text = "? : 3 = 4"
        ElseIf lbTel4.Text = "7" Then
            lb4.Text = "? : 4 = 3"
        ElseIf lbTel4.Text = "9" Then
            ' The first answers run through the dividends 12 and 24; here the answer is 4 x 6 =
            ' 24.
            lb5.Text = "? : 4 = 6"
        ElseIf lbTel4.Text = "11" Then
            lb6.Text = "? : 6 = 4"
        ElseIf lbTel4.Text = "13" Then
            lb7.Text = "? : 3 = 8"
        ElseIf lbTel4.Text = "15" Then
            lb8.Text = "? : 8 = 3"
        ElseIf lbTel4.Text = "17" Then
            ' ? : 2 = 9 has 18 as its answer, the dividend of 18 : 2 in exercise 1.
            lb9.Text = "? : 2 = 9"
        ElseIf lbTel4.Text = "19" Then
            lb10.Text = "? : 9 = 2"
        ElseIf lbTel4.Text = "21" Then
            lb11.Text = "? : 3 = 6"
        ElseIf lbTel4.Text = "23" Then
            lb12.Text = "? : 6 = 3"
        ElseIf lbTel4.Text = "25" Then
            lb13.Text = "? : 3 = 10"
        ElseIf lbTel4.Text = "27" Then
            lb14.Text = "? : 10 = 3"
        ElseIf lbTel4.Text = "29" Then
            lb15.Text = "? : 5 = 6"
        ElseIf lbTel4.Text = "31" Then
            lb16.Text = "? : 6 = 5"
        ElseIf lbTel4.Text = "33" Then
            ' ? : 1 = 10 starts the dividend 10. Across both boards the answers use nine
            ' dividends: 12, 24, 18, 30, 10, 20, 40, 16 and 36.
            lb17.Text = "? : 1 = 10"
        ElseIf lbTel4.Text = "35" Then
            lb18.Text = "? : 10 = 1"
        ElseIf lbTel4.Text = "37" Then
            lb19.Text = "? : 5 = 2"
        ElseIf lbTel4.Text = "39" Then
            ' Counter 39 fills lb20, the last board label. Even counters have no entry, so 40
            ' leaves the full first board as it is.
            lb20.Text = "? : 2 = 5"
        ElseIf lbTel4.Text = "41-" Then
            lb1.Text = "? : 2 = 10"
        ElseIf lbTel4.Text = "43" Then
            lb2.Text = "? : 10 = 2"
        ElseIf lbTel4.Text = "45" Then
            lb3.Text = "? : 5 = 4"
        ElseIf lbTel4.Text = "47" Then
            lb4.Text = "? : 4 = 5"
        ElseIf lbTel4.Text = "49" Then
            lb5.Text = "? : 4 = 10"
        ElseIf lbTel4.Text = "51" Then
            lb6.Text = "? : 10 = 4"
        ElseIf lbTel4.Text = "53" Then
            lb7.Text = "? : 5 = 8"
        ElseIf lbTel4.Text = "55" Then
            lb8.Text = "? : 8 = 5"
        ElseIf lbTel4.Text = "57" Then
            lb9.Text = "? : 2 = 8"
        ElseIf lbTel4.Text = "59" Then
            lb10.Text = "? : 8 = 2"
        ElseIf lbTel4.Text = "61" Then
            ' Up to 61 the second board follows (counter - 39) / 2, so 43 gives lb2 and 61 gives
            ' lb11; 63, 65 and 67 then write lb13, lb14 and lb15.
            lb11.Text = "? : 4 = 4"
        ElseIf lbTel4.Text = "63" Then
            lb13.Text = "? : 9 = 4"
        ElseIf lbTel4.Text = "65" Then
            lb14.Text = "? : 4 = 9"
        ElseIf lbTel4.Text = "67" Then
            ' Counter 67 is the last item; 69 writes nothing, and 71 is this exercise's end value,
            ' tested further down.
            lb15.Text = "? : 6 = 6"

        End If
        ' The values ending in "-" start a new batch in exercises 5 and 6. The twelve a-labels are
        ' emptied and their a1 and a2 companions hidden before the switch below writes the first
        ' item of the batch into lb1a. The sixteen b-labels need no clearing, because each batch
        ' start writes all of them.
        If lbTel5.Text = "13-" Or lbTel5.Text = "25-" Or lbTel5.Text = "37-" Or lbTel6.Text = "13-" Or lbTel6.Text = "25-" Or lbTel6.Text = "37-" Then
            ' Every label from lb1a1 to lb12a2 is hidden at each batch start, whatever the
            ' previous batch showed, so the new batch begins with none of them visible.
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
            lb11a1.Visible = False
            lb11a2.Visible = False
            lb12a1.Visible = False
            lb12a2.Visible = False
            ' lb1a is cleared together with the rest, but the batch-start branch below fills it
            ' again in this same tick, because this clearing comes first.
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
            lb11a.Text = ""
            lb12a.Text = ""

        End If
        ' Exercise 5 writes one division per counter into the a-row: 2 to 12 fill lb2a to lb12a.
        ' After that each batch starting at "13-", "25-" or "37-" maps its counters onto lb1a to
        ' lb12a by subtracting 12, 24 or 36, so 20 writes lb8a.
        If lbTel5.Text = "2" Then
            ' Counter 1 has no entry, so this handler writes neither lb1a nor the b-row for the
            ' first batch. The two leading spaces pad the one-digit dividends of counters 2 to 4.
            lb2a.Text = "  6 : 6"
        ElseIf lbTel5.Text = "3" Then
            lb3a.Text = "  6 : 3"
        ElseIf lbTel5.Text = "4" Then
            lb4a.Text = "  6 : 2"
        ElseIf lbTel5.Text = "5" Then
            lb5a.Text = "12 : 2"
        ElseIf lbTel5.Text = "6" Then
            lb6a.Text = "12 : 6"
        ElseIf lbTel5.Text = "7" Then
            lb7a.Text = "12 : 3"
        ElseIf lbTel5.Text = "8" Then
            lb8a.Text = "12 : 4"
        ElseIf lbTel5.Text = "9" Then
            lb9a.Text = "24 : 4"
        ElseIf lbTel5.Text = "10" Then
            lb10a.Text = "24 : 6"
        ElseIf lbTel5.Text = "11" Then
            lb11a.Text = "24 : 3"
        ElseIf lbTel5.Text = "12" Then
            ' Counter 12 ends the first batch; the next batch begins only at the text "13-", and a
            ' plain "13" matches no branch of this switch.
            lb12a.Text = "24 : 8"
        ElseIf lbTel5.Text = "13-" Then
            ' The sixteen b-labels hold the product for each of the twelve divisions of this
            ' batch, written as divisor x quotient, plus four that match none of them. For
            ' example, 30 : 5 pairs with 5 x 6, while 4 x 10, 10 x 4, 5 x 8 and 8 x 5 belong to no
            ' division of the batch.
            lb1b.Text = "9 x 2"
            lb2b.Text = "4 x 10"
            lb3b.Text = "3 x 10"
            lb4b.Text = "4 x 2"
            lb5b.Text = "10 x 4"
            lb6b.Text = "1 x 8"
            lb7b.Text = "5 x 8"
            lb8b.Text = "2 x 9"
            lb9b.Text = "10 x 3"
            lb10b.Text = "3 x 6"
            lb11b.Text = "8 x 1"
            lb12b.Text = "6 x 5"
            lb13b.Text = "6 x 3"
            lb14b.Text = "2 x 4"
            lb15b.Text = "8 x 5"
            lb16b.Text = "5 x 6"

            ' lb1a is written after the whole b-row. Its item 8 : 1 pairs with 1 x 8 in lb6b.
            lb1a.Text = "8 : 1"
        ElseIf lbTel5.Text = "14" Then
            lb2a.Text = "8 : 8"
        ElseIf lbTel5.Text = "15" Then
            lb3a.Text = "8 : 4"
        ElseIf lbTel5.Text = "16" Then
            lb4a.Text = "8 : 2"
        ElseIf lbTel5.Text = "17" Then
            ' 18 : 2 at counter 17 pairs with 2 x 9 in lb8b.
            lb5a.Text = "18 : 2"
        ElseIf lbTel5.Text = "18" Then
            lb6a.Text = "18 : 9"
        ElseIf lbTel5.Text = "19" Then
            lb7a.Text = "18 : 3"
        ElseIf lbTel5.Text = "20" Then
            lb8a.Text = "18 : 6"
        ElseIf lbTel5.Text = "21" Then
            lb9a.Text = "30 : 3"
        ElseIf lbTel5.Text = "22" Then
            lb10a.Text = "30 : 10"
        ElseIf lbTel5.Text = "23" Then
            lb11a.Text = "30 : 5"
        ElseIf lbTel5.Text = "24" Then
            ' 30 : 6 at counter 24 pairs with 6 x 5 in lb12b and ends this batch.
            lb12a.Text = "30 : 6"
        ElseIf lbTel5.Text = "25-" Then
            ' This follows the same rule for the batch of 10, 20 and 40. Here 9 x 4, 4 x 9, 6 x 6
            ' and 3 x 3 match none of its divisions.
            lb1b.Text = "2 x 10"
            lb2b.Text = "9 x 4"
            lb3b.Text = "10 x 4"
            lb4b.Text = "1 x 10"
            lb5b.Text = "4 x 9"
            lb6b.Text = "4 x 10"
            lb7b.Text = "5 x 8"
            lb8b.Text = "10 x 1"
            lb9b.Text = "5 x 4"
            lb10b.Text = "2 x 5"
            lb11b.Text = "8 x 5"
            lb12b.Text = "5 x 2"
            lb13b.Text = "6 x 6"
            lb14b.Text = "4 x 5"
            lb15b.Text = "3 x 3"
            lb16b.Text = "10 x 2"


            ' 10 : 1 pairs with 1 x 10 in lb4b.
            lb1a.Text = "10 : 1"
        ElseIf lbTel5.Text = "26" Then
            lb2a.Text = "10 : 10"
        ElseIf lbTel5.Text = "27" Then
            lb3a.Text = "10 : 5"
        ElseIf lbTel5.Text = "28" Then
            lb4a.Text = "10 : 2"
        ElseIf lbTel5.Text = "29" Then
            lb5a.Text = "20 : 2"
        ElseIf lbTel5.Text = "30" Then
            lb6a.Text = "20 : 10"
        ElseIf lbTel5.Text = "31" Then
            lb7a.Text = "20 : 5"
        ElseIf lbTel5.Text = "32" Then
            lb8a.Text = "20 : 4"
        ElseIf lbTel5.Text = "33" Then
            lb9a.Text = "40 : 4"
        ElseIf lbTel5.Text = "34" Then
            lb10a.Text = "40 : 10"
        ElseIf lbTel5.Text = "35" Then
            lb11a.Text = "40 : 5"
        ElseIf lbTel5.Text = "36" Then
            ' 40 : 8 at counter 36 pairs with 8 x 5 in lb11b. The next batch starts only at "37-".
            lb12a.Text = "40 : 8"

        ElseIf lbTel5.Text = "37-" Then
            ' In the batch of 4, 9, 16 and 36, the four extra products are 4 x 6, 6 x 4, 3 x 8 and
            ' 8 x 3.
            lb1b.Text = "2 x 8"
            lb2b.Text = "4 x 9"
            lb3b.Text = "4 x 6"
            lb4b.Text = "1 x 4"
            lb5b.Text = "8 x 2"
            lb6b.Text = "1 x 9"
            lb7b.Text = "6 x 4"
            lb8b.Text = "4 x 1"
            lb9b.Text = "3 x 8"
            lb10b.Text = "9 x 1"
            lb11b.Text = "2 x 2"
            lb12b.Text = "3 x 3"
            lb13b.Text = "4 x 4"
            lb14b.Text = "6 x 6"
            lb15b.Text = "9 x 4"
            lb16b.Text = "8 x 3"

            ' 4 : 1 pairs with 1 x 4 in lb4b. This last batch mixes the dividends 4, 9, 16 and 36.
            lb1a.Text = "4 : 1"
        ElseIf lbTel5.Text = "38" Then
            lb2a.Text = "4 : 4"
        ElseIf lbTel5.Text = "39" Then
            lb3a.Text = "4 : 2"
        ElseIf lbTel5.Text = "40" Then
            lb4a.Text = "9 : 1"
        ElseIf lbTel5.Text = "41" Then
            lb5a.Text = "9 : 9"
        ElseIf lbTel5.Text = "42" Then
            lb6a.Text = "9 : 3"
        ElseIf lbTel5.Text = "43" Then
            lb7a.Text = "16 : 2"
        ElseIf lbTel5.Text = "44" Then
            lb8a.Text = "16 : 8"
        ElseIf lbTel5.Text = "45" Then
            lb9a.Text = "16 : 4"
        ElseIf lbTel5.Text = "46" Then
            lb10a.Text = "36 : 9"
        ElseIf lbTel5.Text = "47" Then
            lb11a.Text = "36 : 4"
        ElseIf lbTel5.Text = "48" Then
            ' 36 : 6 at counter 48 closes exercise 5. Counters 49 and 50 write nothing, and 51 is
            ' the end value.
            lb12a.Text = "36 : 6"

        End If

        ' Exercise 6 is the reverse of exercise 5 and uses the same counters. The a-row shows the
        ' exercise-5 division at that counter as divisor x quotient, so 18 : 9 at counter 18
        ' becomes 9 x 2. The b-row then holds the divisions to match.
        If lbTel6.Text = "2" Then
            ' As in exercise 5, counter 1 has no entry, so this handler writes neither lb1a nor
            ' the b-row for the first batch of exercise 6.
            lb2a.Text = "  6 x 1"
        ElseIf lbTel6.Text = "3" Then
            lb3a.Text = "  3 x 2"
        ElseIf lbTel6.Text = "4" Then
            lb4a.Text = "  2 x 3"
        ElseIf lbTel6.Text = "5" Then
            lb5a.Text = "2 x 6"
        ElseIf lbTel6.Text = "6" Then
            lb6a.Text = "6 x 2"
        ElseIf lbTel6.Text = "7" Then
            lb7a.Text = "3 x 4"
        ElseIf lbTel6.Text = "8" Then
            lb8a.Text = "4 x 3"
        ElseIf lbTel6.Text = "9" Then
            lb9a.Text = "4 x 6"
        ElseIf lbTel6.Text = "10" Then
            lb10a.Text = "6 x 4"
        ElseIf lbTel6.Text = "11" Then
            lb11a.Text = "3 x 8"
        ElseIf lbTel6.Text = "12" Then
            ' 8 x 3 at counter 12 ends the first batch and is the reverse of 24 : 8.
            lb12a.Text = "8 x 3"

        ElseIf lbTel6.Text = "13-" Then
            ' The b-row holds the twelve divisions behind this batch's products, plus 40 : 4, 40 :
            ' 10, 40 : 5 and 40 : 8, which match none of them.
            lb1b.Text = "18 : 9"
            lb2b.Text = "40 : 4"
            lb3b.Text = "30 : 3"
            lb4b.Text = "8 : 4"
            lb5b.Text = "40 : 10"
            lb6b.Text = "8 : 1"
            lb7b.Text = "40 : 5"
            lb8b.Text = "18 : 2"
            lb9b.Text = "30 : 10"
            lb10b.Text = "18 : 3"
            lb11b.Text = "8 : 8"
            lb12b.Text = "30 : 6"
            lb13b.Text = "18 : 6"
            lb14b.Text = "8 : 2"
            lb15b.Text = "40 : 8"
            lb16b.Text = "30 : 5"

            ' 1 x 8 is divisor 1 times quotient 8, so it pairs with 8 : 1 in lb6b.
            lb1a.Text = "1 x 8"
        ElseIf lbTel6.Text = "14" Then
            lb2a.Text = "8 x 1"
        ElseIf lbTel6.Text = "15" Then
            lb3a.Text = "4 x 2"
        ElseIf lbTel6.Text = "16" Then
            lb4a.Text = "2 x 4"
        ElseIf lbTel6.Text = "17" Then
            lb5a.Text = "2 x 9"
        ElseIf lbTel6.Text = "18" Then
            lb6a.Text = "9 x 2"
        ElseIf lbTel6.Text = "19" Then
            lb7a.Text = "3 x 6"
        ElseIf lbTel6.Text = "20" Then
            lb8a.Text = "6 x 3"
        ElseIf lbTel6.Text = "21" Then
            lb9a.Text = "3 x 10"
        ElseIf lbTel6.Text = "22" Then
            lb10a.Text = "10 x 3"
        ElseIf lbTel6.Text = "23" Then
            lb11a.Text = "5 x 6"
        ElseIf lbTel6.Text = "24" Then
            ' 6 x 5 comes from 30 : 6, divisor 6 and quotient 5, and pairs with that division in
            ' lb12b.
            lb12a.Text = "6 x 5"

        ElseIf lbTel6.Text = "25-" Then
            ' The extra divisions in this batch are 36 : 9, 36 : 4, 36 : 6 and 9 : 3.
            lb1b.Text = "20 : 2"
            lb2b.Text = "36 : 9"
            lb3b.Text = "40 : 10"
            lb4b.Text = "10 : 1"
            lb5b.Text = "36 : 4"
            lb6b.Text = "40 : 4"
            lb7b.Text = "40 : 5"
            lb8b.Text = "10 : 10"
            lb9b.Text = "20 : 5"
            lb10b.Text = "10 : 2"
            lb11b.Text = "40 : 8"
            lb12b.Text = "10 : 5"
            lb13b.Text = "36 : 6"
            lb14b.Text = "20 : 4"
            lb15b.Text = "9 : 3"
            lb16b.Text = "20 : 10"
            ' 1 x 10 pairs with 10 : 1 in lb4b, which is written a few lines above in the same
            ' branch.
            lb1a.Text = "1 x 10"
        ElseIf lbTel6.Text = "26" Then
            lb2a.Text = "10 x 1"
        ElseIf lbTel6.Text = "27" Then
            lb3a.Text = "5 x 2"
        ElseIf lbTel6.Text = "28" Then
            lb4a.Text = "2 x 5"
        ElseIf lbTel6.Text = "29" Then
            lb5a.Text = "2 x 10"
        ElseIf lbTel6.Text = "30" Then
            lb6a.Text = "10 x 2"
        ElseIf lbTel6.Text = "31" Then
            lb7a.Text = "5 x 4"
        ElseIf lbTel6.Text = "32" Then
            lb8a.Text = "4 x 5"
        ElseIf lbTel6.Text = "33" Then
            lb9a.Text = "4 x 10"
        ElseIf lbTel6.Text = "34" Then
            lb10a.Text = "10 x 4"
        ElseIf lbTel6.Text = "35" Then
            lb11a.Text = "5 x 8"
        ElseIf lbTel6.Text = "36" Then
            ' 8 x 5 comes from 40 : 8 and pairs with it in lb11b.
            lb12a.Text = "8 x 5"

        ElseIf lbTel6.Text = "37-" Then
            ' The extra divisions in this batch are 24 : 4, 24 : 6, 24 : 3 and 24 : 8.
            lb1b.Text = "16 : 2"
            lb2b.Text = "36 : 4"
            lb3b.Text = "24 : 4"
            lb4b.Text = "4 : 1"
            lb5b.Text = "16 : 8"
            lb6b.Text = "9 : 1"
            lb7b.Text = "24 : 6"
            lb8b.Text = "4 : 4"
            lb9b.Text = "24 : 3"
            lb10b.Text = "9 : 9"
            lb11b.Text = "4 : 2"
            lb12b.Text = "9 : 3"
            lb13b.Text = "16 : 4"
            lb14b.Text = "36 : 6"
            lb15b.Text = "36 : 9"
            lb16b.Text = "24 : 8"
            ' 1 x 4 pairs with 4 : 1 in lb4b.
            lb1a.Text = "1 x 4"
        ElseIf lbTel6.Text = "38" Then
            lb2a.Text = "4 x 1"
        ElseIf lbTel6.Text = "39" Then
            lb3a.Text = "2 x 2"
        ElseIf lbTel6.Text = "40" Then
            lb4a.Text = "1 x 9"
        ElseIf lbTel6.Text = "41" Then
            lb5a.Text = "9 x 1"
        ElseIf lbTel6.Text = "42" Then
            lb6a.Text = "3 x 3"
        ElseIf lbTel6.Text = "43" Then
            lb7a.Text = "2 x 8"
        ElseIf lbTel6.Text = "44" Then
            lb8a.Text = "8 x 2"
        ElseIf lbTel6.Text = "45" Then
            lb9a.Text = "4 x 4"
        ElseIf lbTel6.Text = "46" Then
            lb10a.Text = "9 x 4"
        ElseIf lbTel6.Text = "47" Then
            lb11a.Text = "4 x 9"
        ElseIf lbTel6.Text = "48" Then
            ' 6 x 6 reverses 36 : 6. Exercise 6 ends at 51 just as exercise 5 does, and is scored
            ' against the same Totaal of 48.
            lb12a.Text = "6 x 6"
        End If

        ' Each exercise has its own end value: 61 for exercises 1 to 3, 71 for 4, 51 for 5 and 6,
        ' 400 for 7 and 8, and 200 for 9. The same values return in the sound choice, the
        ' write-back and the evaluation texts below, so changing one means changing all of them.
        If lbTel1.Text = "61" Or lbTel2.Text = "61" Or lbTel3.Text = "61" Or lbTel4.Text = "71" Or lbTel5.Text = "51" Or lbTel6.Text = "51" Or lbTel7.Text = "400" Or lbTel8.Text = "400" Or lbTel9.Text = "200" Then
            ' The exercise panels and the goed3 feedback labels are hidden so that nothing stays
            ' on top of evaluatiepanel.
            Panel1.Visible = False
            ' No test decides which panel the finished exercise used; every panel listed here is
            ' hidden at any end value.
            Panel1a.Visible = False
            Panel2.Visible = False
            Panel3c.Visible = False
            Panel3.Visible = False
            Panel2.Visible = False
            goed3.Visible = False
            ' In this handler goed3a, goed3b and goed3d are hidden only here; the feedback
            ' branches at the top handle goed3 and goed3c but not these three.
            goed3a.Visible = False
            goed3b.Visible = False
            goed3c.Visible = False
            goed3d.Visible = False

            ' evaluatiepanel becomes visible before the verdict picture and texts further down are
            ' set, all within this same tick.
            evaluatiepanel.Visible = True
        End If


        ' op minus Totaal is read as the number of mistakes: op equal to Totaal means none, Totaal
        ' + 1 means one. Five or more mistakes give "-" and the logoff sound. The bounds are 48
        ' and 53 for exercises 1 to 3, 5 and 6, 68 and 73 for exercise 4, 127 and 132 for 7 and 8,
        ' and 118 and 123 for 9. These bounds must stay equal to the picSip tests further down, or
        ' the sound and the picture give different verdicts.
        If (lbTel1.Text = "61" And Totaal = "48" And op >= "53") Or (lbTel2.Text = "61" And Totaal = "48" And op >= "53") Or (lbTel3.Text = "61" And Totaal = "48" And op >= "53") Or (lbTel4.Text = "71" And Totaal = "68" And op >= "73") Or (lbTel5.Text = "51" And Totaal = "48" And op >= "53") Or (lbTel6.Text = "51" And Totaal = "48" And op >= "53") Or (lbTel7.Text = "400" And Totaal = "127" And op >= "132") Or (lbTel8.Text = "400" And Totaal = "127" And op >= "132") Or (lbTel9.Text = "200" And Totaal = "118" And op >= "123") Then
            ' voldoende has to be set before the write-back, which passes voldoende.Text as the
            ' pass mark.
            voldoende.Text = "-"
            ' tempo and tijd are set to "0" here, before the write-back below reads them, so the
            ' saved result always carries 0 for both.
            tempo.Text = "0"
            tijd.Text = "0"
            ' Both sounds are read from a fixed absolute path, independent of where the program
            ' itself runs.
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\logoff.wav")
        Else : If lbTel1.Text = "61" Or lbTel2.Text = "61" Or lbTel3.Text = "61" Or lbTel4.Text = "71" Or lbTel5.Text = "51" Or lbTel6.Text = "51" Or lbTel7.Text = "400" Or lbTel8.Text = "400" Or lbTel9.Text = "200" Then
                ' Everything under five mistakes counts as "+", four mistakes included.
                voldoende.Text = "+"
                ' The pass branch repeats the end-value test of the end-screen block, so "+" is
                ' set only at an end value and never on an ordinary item tick.
                tempo.Text = "0"
                tijd.Text = "0"
                ' Only one of the two URLs is assigned per end value, because the pass test sits
                ' in the Else of the fail test.
                audio.URL = ("C:\Cyrono-cd\Geluiden\Media\Clap.wav")
            End If
        End If

        'TERUGSCHRIJVEN ========================================================================

        If lbTel1.Text = "61" Then
            ' Because of the ElseIf chain, at most one result is written per tick. The first
            ' argument is the exercise label saved with the result and starts with its menu
            ' number. Goed and Fout go in as they stand, next to voldoende, tijd and tempo as set
            ' above.
            resultaat_invoegen("1-GELIJKE DEELTALLEN -- bij 13 deeltallen, 3 of 4 keer in de deeltafels, op de quotiënten klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "61" Then
            ' Apart from the exercise label, all nine calls pass the same arguments, so a change
            ' to what is saved has to be made in each of them.
            resultaat_invoegen("2-GELIJKE DEELTALLEN -- bij 13 deeltallen, 3 of 4 keer in de deeltafels, op de delers klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "61" Then
            resultaat_invoegen("3-GELIJKE DEELTALLEN -- bij 13 deeltallen, 3 of 4 keer in de deeltafels, op de deeltallen klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "71" Then
            ' Exercise 4 saves at its own end value 71, not at 61, in step with its Totaal of 68.
            resultaat_invoegen("4-GELIJKE DEELTALLEN -- bij 9 deeltallen, 3 of 4 keer in de deeltafels,de deeltallen vormen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "51" Then
            resultaat_invoegen("5-GELIJKE DEELTALLEN -- delingen zoals 24:4, 24:6, 24:3, 24:8 koppelen aan 4x6, 6x4, 3x8, 8x3", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "51" Then
            resultaat_invoegen("6-GELIJKE DEELTALLEN -- producten zoals 4x6, 6x4, 3x8, 8x3 koppelen aan 24:4, 24:6, 24:3, 24:8", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel7.Text = "400" Then
            ' Exercises 7 to 9 have no item switch in this handler; here and in the end tests,
            ' their counters are read only for the end values 400 and 200.
            resultaat_invoegen("7-GELIJKE DEELTALLEN -- bij 9 deeltallen delers, quotiënten én corresponderende factoren intikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel8.Text = "400" Then
            resultaat_invoegen("8-GELIJKE DEELTALLEN -- bij deeltallen in in-vorm delers, quot. én corresp. factoren intikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel9.Text = "200" Then
            resultaat_invoegen("9-GELIJKE DEELTALLEN -- bij delingen omkeren, halveren en verdubbelen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        End If

        ' The verdict follows the number of mistakes, op minus Totaal: 0 or 1 shows picBlij, 2 to
        ' 4 picFier, 5 or more picSip. On a pass the menu hint names the next exercise; with too
        ' many mistakes it names the same one again. Exercise 9 has no next number and says the
        ' pupil may stop. Example: exercise 4 with op 70 is two mistakes, so picFier and menu
        ' number 5.
        If lbTel1.Text = "61" And Totaal = "48" And op = "48" Then
            ' Totaal must match as well. With any other Totaal, no exercise-1 branch applies, no
            ' picture is made visible, and lbEv1 and lbEv3 keep their previous text.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "48" And op = "49" Then
            picBlij.Visible = True
            ' One mistake still shows picBlij, the same picture as no mistakes; only the lbEv1
            ' text tells the two cases apart.
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "48" And op = "50" Then
            ' At two mistakes the picture changes to picFier, while the menu hint still moves on
            ' to number 2.
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "48" And op = "51" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "48" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "48" And op >= "53" Then
            ' Five mistakes or more fall into this last branch, which sends the pupil back to
            ' number 1 instead of on to number 2.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "61" And Totaal = "48" And op = "48" Then
            ' Exercise 2 uses the same Totaal, bounds and texts as exercise 1; only the menu
            ' numbers differ, 3 on a pass and 2 on a retry.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "61" And Totaal = "48" And op = "49" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "61" And Totaal = "48" And op = "50" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "61" And Totaal = "48" And op = "51" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "61" And Totaal = "48" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "61" And Totaal = "48" And op >= "53" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "61" And Totaal = "48" And op = "48" Then
            ' Exercise 3 follows the same pattern, naming 4 on a pass and 3 on a retry.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "61" And Totaal = "48" And op = "49" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "61" And Totaal = "48" And op = "50" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "61" And Totaal = "48" And op = "51" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "61" And Totaal = "48" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "61" And Totaal = "48" And op >= "53" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "71" And Totaal = "68" And op = "68" Then
            ' Exercise 4 is shifted by 20 against exercise 1: with Totaal 68, op 68 means no
            ' mistake and op 72 means four.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "71" And Totaal = "68" And op = "69" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "71" And Totaal = "68" And op = "70" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "71" And Totaal = "68" And op = "71" Then
            ' Here op 71 means three mistakes, 71 minus 68.
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "71" And Totaal = "68" And op = "72" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "71" And Totaal = "68" And op >= "73" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' A failed exercise 4 sends the pupil back to number 4 itself, not to an earlier
            ' exercise.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "51" And Totaal = "48" And op = "48" Then
            ' Exercises 5 and 6 use the same Totaal of 48 and the same bounds as exercises 1 to 3,
            ' though their end value is 51 instead of 61.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "51" And Totaal = "48" And op = "49" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "51" And Totaal = "48" And op = "50" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "51" And Totaal = "48" And op = "51" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "51" And Totaal = "48" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "51" And Totaal = "48" And op >= "53" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "51" And Totaal = "48" And op = "48" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "51" And Totaal = "48" And op = "49" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "51" And Totaal = "48" And op = "50" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "51" And Totaal = "48" And op = "51" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "51" And Totaal = "48" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "51" And Totaal = "48" And op >= "53" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."

        ElseIf lbTel7.Text = "400" And Totaal = "127" And op = "127" Then
            ' Exercises 7 and 8 share Totaal 127 and the end value 400; only their menu numbers
            ' differ, 8 and 9 on a pass.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "400" And Totaal = "127" And op = "128" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "400" And Totaal = "127" And op = "129" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "400" And Totaal = "127" And op = "130" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "400" And Totaal = "127" And op = "131" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "400" And Totaal = "127" And op >= "132" Then
            ' Example: op 133 with Totaal 127 is six mistakes and lands in this branch, which
            ' sends the pupil back to number 7.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."

        ElseIf lbTel8.Text = "400" And Totaal = "127" And op = "127" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "400" And Totaal = "127" And op = "128" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "400" And Totaal = "127" And op = "129" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "400" And Totaal = "127" And op = "130" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "400" And Totaal = "127" And op = "131" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "400" And Totaal = "127" And op >= "132" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."

        ElseIf lbTel9.Text = "200" And Totaal = "118" And op = "118" Then
            ' Exercise 9 is scored against Totaal 118, so op 118 means no mistake and op 122 means
            ' four.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' On a pass, exercise 9 names no menu number and tells the pupil that they may stop.
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "200" And Totaal = "118" And op = "119" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "200" And Totaal = "118" And op = "120" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "200" And Totaal = "118" And op = "121" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "200" And Totaal = "118" And op = "122" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "200" And Totaal = "118" And op >= "123" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' Too many mistakes in exercise 9 still send the pupil back to number 9, like the
            ' retry hints of the other exercises.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 9."


        End If
    End Sub
End Class
