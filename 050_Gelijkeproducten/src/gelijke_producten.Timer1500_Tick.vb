' Advances a five-part multiplication drill one step each time Timer1500 fires. The handler first
' hides whichever feedback label is showing and resets the matching entry boxes. It then reads the
' counter labels lbTel1 to lbTel5 as the shared progress state and writes the next product, prompt
' or starting numbers into the lb, oef0c/prod1d and fac labels. At fixed counter values it pushes
' the counter ahead and wipes the board, so a new round starts again from lb1. When a counter
' reaches its end value, the handler swaps the exercise panels for the evaluation panel, sets the
' pass mark and sound from Totaal and op, stores the result through resultaat_invoegen, and picks
' a feedback picture and message.
Imports System.Data.SqlServerCe



Partial Public Class gelijke_producten
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All five counters are tested on every tick in separate If chains, not one chain. If more
    ''' than one counter held a matching value in the same tick, each block would write its labels,
    ''' and the later block would win on shared labels such as lb2 to lb18. The end-of-exercise
    ''' steps further down read the counter values that this tick leaves behind, including the jumps
    ''' it makes itself.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' Disabling first makes each tick one-shot. Nothing in this handler sets Enabled back to
        ' True, so the timer does not fire again until something else does.
        Timer1500.Enabled = False


        ' Only the first visible feedback label in this ElseIf order is cleared per tick. The
        ' goed1a/goed1b pair goes with raad1 and the goed2a/goed2b pair goes with raad2; both
        ' branches rewrite the prompt raad0 using the name from tbNaam.
        If goed1a.Visible Or goed1b.Visible Then
            goed1a.Visible = False
            goed1b.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."

        ElseIf goed2a.Visible Or goed2b.Visible Then
            goed2a.Visible = False
            goed2b.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."

        ElseIf goed3a.Visible Then
            ' For the third exercise the answer row fac2c to fac8c is reset. fac2c gets the
            ' question mark the prompt refers to and the rest are emptied, so the next item starts
            ' with only the first missing factor marked.
            goed3a.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            fac2c.Text = "?"
            fac3c.Text = ""
            fac4c.Text = ""
            fac5c.Text = ""
            fac6c.Text = ""
            fac7c.Text = ""
            fac8c.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."

        ElseIf goed3b.Visible Then
            goed3b.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' This is the same reset as the goed3a branch, but on the d row used by the fourth
            ' exercise, whose starting numbers are loaded into prod1d and fac1d below.
            fac2d.Text = "?"
            fac3d.Text = ""
            fac4d.Text = ""
            fac5d.Text = ""
            fac6d.Text = ""
            fac7d.Text = ""
            fac8d.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."

        ElseIf goed1.Visible Then
            ' Unlike the branches above, goed1 leaves raad0 and all input untouched and only hides
            ' the feedback.
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed2.Visible Then
            goed2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' goed2 and goed3 also empty the t0 and e0 input boxes, so the next answer starts
            ' blank.
            t0.Text = ""
            e0.Text = ""
        ElseIf goed3.Visible Then
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            t0.Text = ""
            e0.Text = ""
        End If


        ' The first exercise fills one product label per step. The label number is the counter
        ' minus 0, 20 or 40, depending on the board. For example, 7 writes "3 x 4" into lb7, and
        ' 27 writes "3 x 6" into lb7 on the second board. The values run 2 to 18, 22 to 38 and 42
        ' to 52.
        If lbTel1.Text = "2" Then
            lb2.Text = "6 x 1"
        ElseIf lbTel1.Text = "3" Then
            lb3.Text = "3 x 2"
        ElseIf lbTel1.Text = "4" Then
            lb4.Text = "2 x 3"
        ElseIf lbTel1.Text = "5" Then
            lb5.Text = "2 x 6"
        ElseIf lbTel1.Text = "6" Then
            lb6.Text = "6 x 2"
        ElseIf lbTel1.Text = "7" Then
            lb7.Text = "3 x 4"
        ElseIf lbTel1.Text = "8" Then
            lb8.Text = "4 x 3"
        ElseIf lbTel1.Text = "9" Then
            lb9.Text = "4 x 6"
        ElseIf lbTel1.Text = "10" Then
            lb10.Text = "6 x 4"
        ElseIf lbTel1.Text = "11" Then
            lb11.Text = "3 x 8"
        ElseIf lbTel1.Text = "12" Then
            lb12.Text = "8 x 3"
        ElseIf lbTel1.Text = "13" Then
            lb13.Text = "1 x 4"
        ElseIf lbTel1.Text = "14" Then
            lb14.Text = "4 x 1"
        ElseIf lbTel1.Text = "15" Then
            lb15.Text = "2 x 2"
        ElseIf lbTel1.Text = "16" Then
            lb16.Text = "2 x 8"
        ElseIf lbTel1.Text = "17" Then
            lb17.Text = "8 x 2"
        ElseIf lbTel1.Text = "18" Then
            lb18.Text = "4 x 4"
        ElseIf lbTel1.Text = "19" Then
            ' At 19 the counter is pushed to 21 before the reset check below runs. In this same
            ' tick, lb2 to lb20 are therefore blanked and recoloured, and lb1 holds "1 x 8", the
            ' first product of the new board.
            lbTel1.Text = "21"
            lb1.Text = "1 x 8"
        ElseIf lbTel1.Text = "22" Then
            lb2.Text = "8 x 1"
        ElseIf lbTel1.Text = "23" Then
            lb3.Text = "4 x 2"
        ElseIf lbTel1.Text = "24" Then
            lb4.Text = "2 x 4"
        ElseIf lbTel1.Text = "25" Then
            lb5.Text = "2 x 9"
        ElseIf lbTel1.Text = "26" Then
            lb6.Text = "9 x 2"
        ElseIf lbTel1.Text = "27" Then
            lb7.Text = "3 x 6"
        ElseIf lbTel1.Text = "28" Then
            lb8.Text = "6 x 3"
        ElseIf lbTel1.Text = "29" Then
            lb9.Text = "3 x 10"
        ElseIf lbTel1.Text = "30" Then
            lb10.Text = "10 x 3"
        ElseIf lbTel1.Text = "31" Then
            lb11.Text = "5 x 6"
        ElseIf lbTel1.Text = "32" Then
            lb12.Text = "6 x 5"
        ElseIf lbTel1.Text = "33" Then
            lb13.Text = "1 x 9"
        ElseIf lbTel1.Text = "34" Then
            lb14.Text = "9 x 1"
        ElseIf lbTel1.Text = "35" Then
            lb15.Text = "3 x 3"
        ElseIf lbTel1.Text = "36" Then
            lb16.Text = "9 x 4"
        ElseIf lbTel1.Text = "37" Then
            lb17.Text = "4 x 9"
        ElseIf lbTel1.Text = "38" Then
            lb18.Text = "6 x 6"
        ElseIf lbTel1.Text = "39" Then
            ' This is the same jump as at 19: 39 becomes 41, which the reset check also matches,
            ' and lb1 starts the third board with "1 x 10".
            lbTel1.Text = "41"
            lb1.Text = "1 x 10"
        ElseIf lbTel1.Text = "42" Then
            lb2.Text = "10 x 1"
        ElseIf lbTel1.Text = "43" Then
            lb3.Text = "5 x 2"
        ElseIf lbTel1.Text = "44" Then
            lb4.Text = "2 x 5"
        ElseIf lbTel1.Text = "45" Then
            lb5.Text = "2 x 10"
        ElseIf lbTel1.Text = "46" Then
            lb6.Text = "10 x 2"
        ElseIf lbTel1.Text = "47" Then
            lb7.Text = "5 x 4"
        ElseIf lbTel1.Text = "48" Then
            lb8.Text = "4 x 5"
        ElseIf lbTel1.Text = "49" Then
            lb9.Text = "4 x 10"
        ElseIf lbTel1.Text = "50" Then
            lb10.Text = "10 x 4"
        ElseIf lbTel1.Text = "51" Then
            lb11.Text = "5 x 8"
        ElseIf lbTel1.Text = "52" Then
            lb12.Text = "8 x 5"
        End If

        ' The second exercise reacts only to odd counter values, so each label takes two counts.
        ' On the first board the label number is (n + 1) / 2: 3 writes lb2, and 37 writes lb19. On
        ' the second board it is (n - 41) / 2 + 1, so 43 writes lb2 and 77 writes lb19.
        If lbTel2.Text = "3" Then
            lb2.Text = "10 x 1"
        ElseIf lbTel2.Text = "5" Then
            lb3.Text = "5 x 2"
        ElseIf lbTel2.Text = "7" Then
            lb4.Text = "2 x 5"
        ElseIf lbTel2.Text = "9" Then
            lb5.Text = "2 x 6"
        ElseIf lbTel2.Text = "11" Then
            lb6.Text = "6 x 2"
        ElseIf lbTel2.Text = "13" Then
            lb7.Text = "3 x 4"
        ElseIf lbTel2.Text = "15" Then
            lb8.Text = "4 x 3"
        ElseIf lbTel2.Text = "17" Then
            lb9.Text = "4 x 6"
        ElseIf lbTel2.Text = "19" Then
            lb10.Text = "6 x 4"
        ElseIf lbTel2.Text = "21" Then
            lb11.Text = "3 x 8"
        ElseIf lbTel2.Text = "23" Then
            lb12.Text = "8 x 3"
        ElseIf lbTel2.Text = "25" Then
            lb13.Text = "2 x 9"
        ElseIf lbTel2.Text = "27" Then
            lb14.Text = "9 x 2"
        ElseIf lbTel2.Text = "29" Then
            lb15.Text = "3 x 6"
        ElseIf lbTel2.Text = "31" Then
            lb16.Text = "6 x 3"
        ElseIf lbTel2.Text = "33" Then
            lb17.Text = "2 x 8"
        ElseIf lbTel2.Text = "35" Then
            lb18.Text = "8 x 2"
        ElseIf lbTel2.Text = "37" Then
            lb19.Text = "4 x 4"



        ElseIf lbTel2.Text = "40" Then
            ' This board switch fires on the even value 40. The counter is set to 41, the reset
            ' check clears lb2 to lb20, and lb1 opens the second board with "2 x 10".
            lbTel2.Text = "41"
            lb1.Text = "2 x 10"
        ElseIf lbTel2.Text = "43" Then
            lb2.Text = "10 x 2"
        ElseIf lbTel2.Text = "45" Then
            lb3.Text = "5 x 4"
        ElseIf lbTel2.Text = "47" Then
            lb4.Text = "4 x 5"
        ElseIf lbTel2.Text = "49" Then
            lb5.Text = "4 x 6"
        ElseIf lbTel2.Text = "51" Then
            lb6.Text = "6 x 4"
        ElseIf lbTel2.Text = "53" Then
            lb7.Text = "3 x 8"
        ElseIf lbTel2.Text = "55" Then
            lb8.Text = "8 x 3"
        ElseIf lbTel2.Text = "57" Then
            lb9.Text = "3 x 10"
        ElseIf lbTel2.Text = "59" Then
            lb10.Text = "10 x 3"
        ElseIf lbTel2.Text = "61" Then
            lb11.Text = "5 x 6"
        ElseIf lbTel2.Text = "63" Then
            lb12.Text = "6 x 5"
        ElseIf lbTel2.Text = "65" Then
            lb13.Text = "4 x 10"
        ElseIf lbTel2.Text = "67" Then
            lb14.Text = "10 x 4"
        ElseIf lbTel2.Text = "69" Then
            lb15.Text = "5 x 8"
        ElseIf lbTel2.Text = "71" Then
            lb16.Text = "8 x 5"
        ElseIf lbTel2.Text = "73" Then
            lb17.Text = "9 x 4"
        ElseIf lbTel2.Text = "75" Then
            lb18.Text = "4 x 9"
        ElseIf lbTel2.Text = "77" Then
            lb19.Text = "6 x 6"
        End If


        ' The third exercise steps in tens. Each value from 11 to 81 loads a start product into
        ' oef0c and its first factor into fac1c; for example, 41 gives 12 and 2. The other factor
        ' boxes were cleared in the goed3a branch above.
        If lbTel3.Text = "11" Then
            oef0c.Text = "20"
            fac1c.Text = "2"
        ElseIf lbTel3.Text = "21" Then
            oef0c.Text = "30"
            fac1c.Text = "3"
        ElseIf lbTel3.Text = "31" Then
            oef0c.Text = "40"
            fac1c.Text = "4"
        ElseIf lbTel3.Text = "41" Then
            oef0c.Text = "12"
            fac1c.Text = "2"
        ElseIf lbTel3.Text = "51" Then
            oef0c.Text = "18"
            fac1c.Text = "2"
        ElseIf lbTel3.Text = "61" Then
            oef0c.Text = "24"
            fac1c.Text = "4"
        ElseIf lbTel3.Text = "71" Then
            oef0c.Text = "16"
            fac1c.Text = "2"
        ElseIf lbTel3.Text = "81" Then
            oef0c.Text = "36"
            fac1c.Text = "9"
        End If


        ' The fourth exercise uses the same counter values and the same product and first-factor
        ' pairs as the third, but writes them into prod1d and fac1d.
        If lbTel4.Text = "11" Then
            prod1d.Text = "20"
            fac1d.Text = "2"
        ElseIf lbTel4.Text = "21" Then
            prod1d.Text = "30"
            fac1d.Text = "3"
        ElseIf lbTel4.Text = "31" Then
            prod1d.Text = "40"
            fac1d.Text = "4"
        ElseIf lbTel4.Text = "41" Then
            prod1d.Text = "12"
            fac1d.Text = "2"
        ElseIf lbTel4.Text = "51" Then
            prod1d.Text = "18"
            fac1d.Text = "2"
            ' Only the values 51, 61 and 81 set the hint label hulp2d. For every other value it
            ' keeps whatever text it held before.
            hulp2d.Text = ": 3        x3"
        ElseIf lbTel4.Text = "61" Then
            prod1d.Text = "24"
            fac1d.Text = "4"
            hulp2d.Text = ": 2        x2"
        ElseIf lbTel4.Text = "71" Then
            prod1d.Text = "16"
            fac1d.Text = "2"
        ElseIf lbTel4.Text = "81" Then
            prod1d.Text = "36"
            fac1d.Text = "9"
            hulp2d.Text = ":2x3    :3x2"
        End If

        ' The fifth exercise writes a missing-factor prompt into one label per step. The label
        ' number is the counter minus 0, 18 or 36 on the three boards. For example, 25 writes "3 x
        ' ? = 18" into lb7, and 38 writes "10 x ? = 10" into lb2.
        If lbTel5.Text = "2" Then
            lb2.Text = "? x 1 =   6"
        ElseIf lbTel5.Text = "3" Then
            lb3.Text = "? x 2 =   6"
        ElseIf lbTel5.Text = "4" Then
            lb4.Text = "? x 3 =   6"
        ElseIf lbTel5.Text = "5" Then
            lb5.Text = "? x 6 = 12"
        ElseIf lbTel5.Text = "6" Then
            lb6.Text = "? x 2 = 12"
        ElseIf lbTel5.Text = "7" Then
            lb7.Text = "? x 4 = 12"
        ElseIf lbTel5.Text = "8" Then
            lb8.Text = "? x 3 = 12"
        ElseIf lbTel5.Text = "9" Then
            lb9.Text = "4 x ? = 24"
        ElseIf lbTel5.Text = "10" Then
            lb10.Text = "6 x ? = 24"
        ElseIf lbTel5.Text = "11" Then
            lb11.Text = "3 x ? = 24"
        ElseIf lbTel5.Text = "12" Then
            lb12.Text = "8 x ? = 24"
        ElseIf lbTel5.Text = "13" Then
            lb13.Text = "1 x ? =   4"
        ElseIf lbTel5.Text = "14" Then
            lb14.Text = "4 x ? =   4"
        ElseIf lbTel5.Text = "15" Then
            lb15.Text = "2 x ? =   4"
        ElseIf lbTel5.Text = "16" Then
            lb16.Text = "? x 8 = 16"
        ElseIf lbTel5.Text = "17" Then
            lb17.Text = "? x 2 = 16"
        ElseIf lbTel5.Text = "18" Then
            lb18.Text = "? x 4 = 16"
        ElseIf lbTel5.Text = "19" Then
            ' At 19 the counter becomes the text "19-", which the reset check below matches, so
            ' this tick starts a new board with lb1. Unlike the other exercises, the counter is
            ' not moved to another number here.
            lbTel5.Text = "19-"
            lb1.Text = "? x 8 =   8"
        ElseIf lbTel5.Text = "20" Then
            lb2.Text = "? x 1 =   8"
        ElseIf lbTel5.Text = "21" Then
            lb3.Text = "? x 2 =   8"
        ElseIf lbTel5.Text = "22" Then
            lb4.Text = "? x 4 =   8"
        ElseIf lbTel5.Text = "23" Then
            lb5.Text = "2 x ? = 18"
        ElseIf lbTel5.Text = "24" Then
            lb6.Text = "9 x ? = 18"
        ElseIf lbTel5.Text = "25" Then
            lb7.Text = "3 x ? = 18"
        ElseIf lbTel5.Text = "26" Then
            lb8.Text = "6 x ? = 18"
        ElseIf lbTel5.Text = "27" Then
            lb9.Text = "? x 10 = 30"
        ElseIf lbTel5.Text = "28" Then
            lb10.Text = "? x 3 = 30"
        ElseIf lbTel5.Text = "29" Then
            lb11.Text = "? x 6 = 30"
        ElseIf lbTel5.Text = "30" Then
            lb12.Text = "? x 5 = 30"
        ElseIf lbTel5.Text = "31" Then
            lb13.Text = "1 x ? =   9"
        ElseIf lbTel5.Text = "32" Then
            lb14.Text = "9 x ? =   9"
        ElseIf lbTel5.Text = "33" Then
            lb15.Text = "3 x ? =   9"
        ElseIf lbTel5.Text = "34" Then
            lb16.Text = "? x 4 = 36"
        ElseIf lbTel5.Text = "35" Then
            lb17.Text = "? x 9 = 36"
        ElseIf lbTel5.Text = "36" Then
            lb18.Text = "? x 6 = 36"
        ElseIf lbTel5.Text = "37" Then
            ' "37-" works the same way for the third board, which opens with "1 x ? = 10" in lb1.
            lbTel5.Text = "37-"
            lb1.Text = "1 x ? = 10"
        ElseIf lbTel5.Text = "38" Then
            lb2.Text = "10 x ? = 10"
        ElseIf lbTel5.Text = "39" Then
            lb3.Text = "5 x ? = 10"
        ElseIf lbTel5.Text = "40" Then
            lb4.Text = "2 x ? = 10"
        ElseIf lbTel5.Text = "41" Then
            lb5.Text = "? x 10 = 20"
        ElseIf lbTel5.Text = "42" Then
            lb6.Text = "? x 2 = 20"
        ElseIf lbTel5.Text = "43" Then
            lb7.Text = "? x 4 = 20"
        ElseIf lbTel5.Text = "44" Then
            lb8.Text = "? x 5 = 20"
        ElseIf lbTel5.Text = "45" Then
            lb9.Text = "4 x ? = 40"
        ElseIf lbTel5.Text = "46" Then
            lb10.Text = "10 x ? = 40"
        ElseIf lbTel5.Text = "47" Then
            lb11.Text = "5 x ? = 40"
        ElseIf lbTel5.Text = "48" Then
            lb12.Text = "8 x ? = 40"
        End If

        ' This check runs on the values the jumps above have just written, so it fires in the same
        ' tick as a board switch. lb1 keeps what was just written; only lb2 to lb20 are blanked.
        ' The condition stays true on any later tick where a counter still holds one of these
        ' values.
        If lbTel1.Text = "21" Or lbTel1.Text = "41" Or lbTel2.Text = "41" Or lbTel5.Text = "19-" Or lbTel5.Text = "37-" Then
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

            ' Colours are reset on all twenty labels, lb1 included, so colouring from the previous
            ' board does not carry over to the new one.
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


        End If


        ' The end values are 61, 81, 91, 91 and 51 for exercises one to five. Reaching any of them
        ' hides both exercise panels and the third-exercise feedback, and shows evaluatiepanel
        ' instead.
        If lbTel1.Text = "61" Or lbTel2.Text = "81" Or lbTel3.Text = "91" Or lbTel4.Text = "91" Or lbTel5.Text = "51" Then
            Panel1a.Visible = False
            Panel1.Visible = False
            Panel2.Visible = False
            goed3.Visible = False
            goed3a.Visible = False
            goed3b.Visible = False
            evaluatiepanel.Visible = True
        End If

        ' And binds tighter than Or, so each exercise adds its own three-part test: its end value,
        ' its expected Totaal, and op at Totaal + 5 or more (53, 81, 64, 64, 53). For the first
        ' exercise, Totaal "48" with op "53" gives "-"; with op "50" the ElseIf below gives "+".
        If lbTel1.Text = "61" And Totaal = "48" And op >= "53" Or lbTel2.Text = "81" And Totaal = "76" And op >= "81" Or lbTel3.Text = "91" And Totaal = "59" And op >= "64" Or lbTel4.Text = "91" And Totaal = "59" And op >= "64" Or lbTel5.Text = "51" And Totaal = "48" And op >= "53" Then
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            ' Both branches set tempo and tijd to "0" before resultaat_invoegen runs. Every store
            ' call below requires an end value, which also selects one of these branches, so each
            ' call passes 0 from CInt(tijd.Text).
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"

        ElseIf lbTel1.Text = "61" Or lbTel2.Text = "81" Or lbTel3.Text = "91" Or lbTel4.Text = "91" Or lbTel5.Text = "51" Then
            ' This branch catches every end value not caught above, including an end value whose
            ' Totaal is not the expected count.
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' At most one record is stored per tick, even if several counters are at their end value.
        ' The checks run in exercise order one to five and only the first match is used. Goed and
        ' Fout are passed along with the mark and times.
        If lbTel1.Text = "61" Then
            ' The description text identifies the exercise and its item count, so it is the only
            ' argument that differs between the five calls.
            resultaat_invoegen("1-GELIJKE PRODUCTEN -- bij 48 producten op de passende productgetallen klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel2.Text = "81" Then
            resultaat_invoegen("2-GELIJKE PRODUCTEN -- bij 38 producten de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel3.Text = "91" Then
            resultaat_invoegen("3-GELIJKE PRODUCTEN -- bij 34 producten de ontbrekende factoren invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel4.Text = "91" Then
            resultaat_invoegen("4-GELIJKE PRODUCTEN -- bij oefn zoals 12=2x? = ?x? = ?x? = ?x? de ontbrekende factoren invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel5.Text = "51" Then
            resultaat_invoegen("5-GELIJKE PRODUCTEN -- bij 48 producten de ontbrekende factor aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        End If

        'Eerstelijns meldingen GELIJKE-PRODUCTEN/ fout 0 - 1 - 2 - 3 - 4
        If lbTel1.Text = "61" And Totaal = "48" And op = "48" Then
            ' The feedback ladder is the same for each exercise. When op equals Totaal there are
            ' no errors, and each step above Totaal adds one fout to the message. From Totaal + 5
            ' on, the text says too many and asks to choose the same menu number again. picBlij
            ' shows for zero or one fout, picFier for two to four, and picSip for more. If Totaal
            ' is not the expected count, or op is below it, no branch matches and no picture or
            ' message is set.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "48" And op = "49" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "48" And op = "50" Then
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
            ' This matches the same condition that set voldoende to "-" for this exercise, so the
            ' failing mark and this message agree.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

            ' Tweede-lijns
        ElseIf lbTel2.Text = "81" And Totaal = "76" And op = "76" Then
            ' The second exercise uses Totaal "76", so op "78" reads as two fouten and "81" or
            ' more as too many.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "76" And op = "77" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "76" And op = "78" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "76" And op = "79" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "76" And op = "80" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "76" And op >= "81" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

            ' Derde-lijns
        ElseIf lbTel3.Text = "91" And Totaal = "59" And op = "59" Then
            ' The third and fourth exercises both use Totaal "59" and end value 91, so they share
            ' the same thresholds: 59 to 63 for the graded messages and 64 or more for too many.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "91" And Totaal = "59" And op = "60" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "91" And Totaal = "59" And op = "61" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "91" And Totaal = "59" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "91" And Totaal = "59" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "91" And Totaal = "59" And op >= "64" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

            ' Vierde-lijns
        ElseIf lbTel4.Text = "91" And Totaal = "59" And op = "59" Then
            ' These branches are reached only when no third-exercise branch above matched. Their
            ' messages differ from the third only in the next menu number, 5.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "91" And Totaal = "59" And op = "60" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "91" And Totaal = "59" And op = "61" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "91" And Totaal = "59" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "91" And Totaal = "59" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "91" And Totaal = "59" And op >= "64" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

            ' Vijfde-lijns
        ElseIf lbTel5.Text = "51" And Totaal = "48" And op = "48" Then
            ' The last exercise names no next number. On success it says "Je mag stoppen", and on
            ' too many fouten it points back to number 5.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "51" And Totaal = "48" And op = "49" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "51" And Totaal = "48" And op = "50" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "51" And Totaal = "48" And op = "51" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "51" And Totaal = "48" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel5.Text = "51" And Totaal = "48" And op >= "53" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        End If

    End Sub

End Class
