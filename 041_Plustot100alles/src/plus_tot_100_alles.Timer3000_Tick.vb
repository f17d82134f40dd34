' Drives a timed drill of addition sums: each Timer3000 tick switches the timer off, hides the
' feedback from the last answer, wipes the ten-row board when a counter marks a new round, and
' writes one sum into the row the counter's text selects. Nine counter labels, lbTel1 to lbTel9,
' each index their own fixed list of sums, twenty for the first eight and forty for lbTel9. The
' method reads the counters but never changes them, and never re-enables Timer3000, so each
' further step needs both done outside this method. Past a set's last sum, it enables Timer1500
' and writes nothing for that set.
Partial Public Class plus_tot_100_alles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per pause. It hides the feedback from the last answer and clears the ten-row board
    ''' when a new round of ten starts. It then writes the next sum for whichever set's counter
    ''' matches. The counters are compared as exact text, so they are read as label values, not
    ''' numbers.
    ''' </summary>
    Private Sub Timer3000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3000.Tick
        ' Switched off first so that each pause produces only one step.
        Timer3000.Enabled = False

        ' A counter at "21" for sets 1 to 8, or lbTel9 at "41", means the set is past its last
        ' sum. No branch below writes a sum for those values, so the only thing that follows is
        ' the finish signal on Timer1500. lbTel9 is tested for "41" only.
        If lbTel1.Text = "21" Or lbTel2.Text = "21" Or lbTel3.Text = "21" Or lbTel4.Text = "21" Or lbTel5.Text = "21" Or lbTel6.Text = "21" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "41" Then
            ' Timer1500 is only switched on here, never off, and the method does not return
            ' afterwards, so the feedback is still hidden and other sets are still checked on the
            ' finishing tick.
            Timer1500.Enabled = True
        End If

        'Verdwijnen
        If goed2a.Visible Then
            ' When goed2a is showing, the ElseIf leaves goed3a and goed3 untouched on this tick.
            ' Both branches hide raad2 and KlikX and clear t0 and e0, so the next answer starts
            ' empty.
            goed2a.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            t0.Text = ""
            e0.Text = ""
        ElseIf goed3a.Visible Or goed3.Visible Then
            ' Or here evaluates both Visible tests, and both labels are then hidden together,
            ' whichever one was actually showing.
            goed3a.Visible = False
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            t0.Text = ""
            e0.Text = ""
        End If

        'Verandering op scherm na 3 sec en 1 keer per radfunctie
        If lbTel1.Text = "11+" Or lbTel2.Text = "11+" Or lbTel3.Text = "11+" Or lbTel4.Text = "11+" Or lbTel5.Text = "11+" Or lbTel6.Text = "11+" Or lbTel7.Text = "11+" Or lbTel8.Text = "11+" Or lbTel9.Text = "11+" Or lbTel9.Text = "21+" Or lbTel9.Text = "31+" Then
            ' A "+" suffix marks the first sum of a new round of ten: "11+" for every set, plus
            ' "21+" and "31+" for lbTel9. The board is reset here, before the blocks below,
            ' because the same tick then writes that round's first sum into lb1a. Doing it the
            ' other way round would wipe that sum.
            lb1a.BackColor = Color.LemonChiffon
            ' All ten rows get the same background whatever colour each had before, so no row
            ' keeps a colour from the previous round.
            lb2a.BackColor = Color.LemonChiffon
            lb3a.BackColor = Color.LemonChiffon
            lb4a.BackColor = Color.LemonChiffon
            lb5a.BackColor = Color.LemonChiffon
            lb6a.BackColor = Color.LemonChiffon
            lb7a.BackColor = Color.LemonChiffon
            lb8a.BackColor = Color.LemonChiffon
            lb9a.BackColor = Color.LemonChiffon
            lb10a.BackColor = Color.LemonChiffon

            ' The foreground is reset along with the background, so every row shows its next sum
            ' in the same blue text.
            lb1a.ForeColor = Color.Blue
            lb2a.ForeColor = Color.Blue
            lb3a.ForeColor = Color.Blue
            lb4a.ForeColor = Color.Blue
            lb5a.ForeColor = Color.Blue
            lb6a.ForeColor = Color.Blue
            lb7a.ForeColor = Color.Blue
            lb8a.ForeColor = Color.Blue
            lb9a.ForeColor = Color.Blue
            lb10a.ForeColor = Color.Blue

            ' Each row has three marker labels. All thirty are hidden so that no mark from the
            ' previous round carries over.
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

            ' Rows 2 to 10 stay blank until their sums arrive, one per tick.
            lb1a.Text = ""
            ' Each value that triggers this reset ("11+", "21+" or "31+") also has a branch below
            ' that writes lb1a, so row 1 is refilled on the same tick and is never left blank by a
            ' reset.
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
        '1
        If lbTel1.Text = "2" Then
            ' The counter value picks the row. "2" to "10" and "12" to "20" go to lb2a to lb10a,
            ' so for example "14" writes row 4, and "11+" goes to row 1. No branch handles "1", so
            ' this method never writes the first sum of the first round. Each block is a separate
            ' If, so if two counters matched on the same tick, the later block's text would
            ' replace the earlier one's in that row.
            lb2a.Text = "50 + 4"
        ElseIf lbTel1.Text = "3" Then
            ' Earlier rows are not cleared between ticks, so the board fills up as the counter
            ' climbs. For example, at "3" lb3a gets "5 + 40", which is 45, while lb2a still shows
            ' "50 + 4".
            lb3a.Text = "5 + 40"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Text = "40 + 30"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Text = "40 + 3"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Text = "4 + 30"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Text = "60 + 20"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Text = "60 + 2"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Text = "6 + 20"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Text = "30 + 50"
        ElseIf lbTel1.Text = "11+" Then
            ' Runs after the board reset above, which was triggered by this same "11+" value.
            lb1a.Text = "30 + 5"
        ElseIf lbTel1.Text = "12" Then
            ' "12" starts the second round's rows at row 2, because row 1 of that round was
            ' written at "11+" right after the reset emptied the board.
            lb2a.Text = "3 + 50"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Text = "20 + 40"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Text = "20 + 7"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Text = "7 + 90"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Text = "40 + 40"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Text = "40 + 4"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Text = "4 + 40"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Text = "70 + 6"
        ElseIf lbTel1.Text = "20" Then
            ' "20" fills the last row. When the counter later reads "21", no branch in this set
            ' matches, and only the first check at the top reacts, by enabling Timer1500.
            lb10a.Text = "7 + 60"
        End If
        '2
        If lbTel2.Text = "2" Then
            ' Same row mapping as set 1. Every sum in every set stays at or below 100, for example
            ' "94 + 4" is 98.
            lb2a.Text = "45 + 3"
        ElseIf lbTel2.Text = "3" Then
            ' In set 2, each sum pairs a one-digit number with a two-digit one whose units add to
            ' less than ten, so no sum carries. For example, "7 + 52" gives 59.
            lb3a.Text = "7 + 52"
        ElseIf lbTel2.Text = "4" Then
            lb4a.Text = "4 + 32"
        ElseIf lbTel2.Text = "5" Then
            lb5a.Text = "67 + 2"
        ElseIf lbTel2.Text = "6" Then
            lb6a.Text = "23 + 4"
        ElseIf lbTel2.Text = "7" Then
            lb7a.Text = "6 + 23"
        ElseIf lbTel2.Text = "8" Then
            lb8a.Text = "3 + 65"
        ElseIf lbTel2.Text = "9" Then
            lb9a.Text = "36 + 3"
        ElseIf lbTel2.Text = "10" Then
            lb10a.Text = "63 + 3"
        ElseIf lbTel2.Text = "11+" Then
            lb1a.Text = "2 + 83"
        ElseIf lbTel2.Text = "12" Then
            lb2a.Text = "7 + 42"
        ElseIf lbTel2.Text = "13" Then
            lb3a.Text = "43 + 4"
        ElseIf lbTel2.Text = "14" Then
            lb4a.Text = "21 + 5"
        ElseIf lbTel2.Text = "15" Then
            lb5a.Text = "5 + 23"
        ElseIf lbTel2.Text = "16" Then
            lb6a.Text = "6 + 32"
        ElseIf lbTel2.Text = "17" Then
            lb7a.Text = "64 + 5"
        ElseIf lbTel2.Text = "18" Then
            lb8a.Text = "6 + 52"
        ElseIf lbTel2.Text = "19" Then
            lb9a.Text = "94 + 4"
        ElseIf lbTel2.Text = "20" Then
            lb10a.Text = "32 + 7"
        End If
        '3
        If lbTel3.Text = "2" Then
            ' In set 3, each sum adds a whole ten to a two-digit number, so only the tens digit
            ' changes. For example, "50 + 47" gives 97.
            lb2a.Text = "46 + 30"
        ElseIf lbTel3.Text = "3" Then
            lb3a.Text = "50 + 47"
        ElseIf lbTel3.Text = "4" Then
            lb4a.Text = "40 + 32"
        ElseIf lbTel3.Text = "5" Then
            lb5a.Text = "65 + 20"
        ElseIf lbTel3.Text = "6" Then
            lb6a.Text = "29 + 50"
        ElseIf lbTel3.Text = "7" Then
            lb7a.Text = "60 + 29"
        ElseIf lbTel3.Text = "8" Then
            lb8a.Text = "20 + 58"
        ElseIf lbTel3.Text = "9" Then
            lb9a.Text = "34 + 60"
        ElseIf lbTel3.Text = "10" Then
            lb10a.Text = "23 + 30"
        ElseIf lbTel3.Text = "11+" Then
            lb1a.Text = "30 + 66"
        ElseIf lbTel3.Text = "12" Then
            lb2a.Text = "20 + 61"
        ElseIf lbTel3.Text = "13" Then
            lb3a.Text = "35 + 30"
        ElseIf lbTel3.Text = "14" Then
            lb4a.Text = "30 + 53"
        ElseIf lbTel3.Text = "15" Then
            lb5a.Text = "52 + 20"
        ElseIf lbTel3.Text = "16" Then
            lb6a.Text = "20 + 25"
        ElseIf lbTel3.Text = "17" Then
            lb7a.Text = "76 + 20"
        ElseIf lbTel3.Text = "18" Then
            lb8a.Text = "67 + 30"
        ElseIf lbTel3.Text = "19" Then
            lb9a.Text = "20 + 33"
        ElseIf lbTel3.Text = "20" Then
            lb10a.Text = "60 + 28"
        End If
        '4
        If lbTel4.Text = "2" Then
            ' In set 4, both numbers have two digits and their units add to nine or less, so no
            ' sum carries. For example, "64 + 24" gives 88.
            lb2a.Text = "41 + 35"
        ElseIf lbTel4.Text = "3" Then
            lb3a.Text = "64 + 24"
        ElseIf lbTel4.Text = "4" Then
            lb4a.Text = "23 + 52"
        ElseIf lbTel4.Text = "5" Then
            lb5a.Text = "34 + 62"
        ElseIf lbTel4.Text = "6" Then
            lb6a.Text = "23 + 32"
        ElseIf lbTel4.Text = "7" Then
            lb7a.Text = "17 + 42"
        ElseIf lbTel4.Text = "8" Then
            lb8a.Text = "46 + 43"
        ElseIf lbTel4.Text = "9" Then
            lb9a.Text = "64 + 34"
        ElseIf lbTel4.Text = "10" Then
            lb10a.Text = "32 + 13"
        ElseIf lbTel4.Text = "11+" Then
            lb1a.Text = "54 + 23"
        ElseIf lbTel4.Text = "12" Then
            lb2a.Text = "45 + 23"
        ElseIf lbTel4.Text = "13" Then
            lb3a.Text = "45 + 32"
        ElseIf lbTel4.Text = "14" Then
            lb4a.Text = "54 + 32"
        ElseIf lbTel4.Text = "15" Then
            lb5a.Text = "23 + 42"
        ElseIf lbTel4.Text = "16" Then
            lb6a.Text = "32 + 24"
        ElseIf lbTel4.Text = "17" Then
            lb7a.Text = "73 + 26"
        ElseIf lbTel4.Text = "18" Then
            lb8a.Text = "37 + 62"
        ElseIf lbTel4.Text = "19" Then
            lb9a.Text = "42 + 36"
        ElseIf lbTel4.Text = "20" Then
            lb10a.Text = "61 + 24"
        End If
        '5
        If lbTel5.Text = "2" Then
            ' In set 5, each sum pairs a one-digit and a two-digit number whose units add to
            ' exactly ten, so every result is a whole ten. For example, "47 + 3" gives 50.
            lb2a.Text = "47 + 3"
        ElseIf lbTel5.Text = "3" Then
            lb3a.Text = "8 + 52"
        ElseIf lbTel5.Text = "4" Then
            lb4a.Text = "4 + 36"
        ElseIf lbTel5.Text = "5" Then
            lb5a.Text = "85 + 5"
        ElseIf lbTel5.Text = "6" Then
            lb6a.Text = "52 + 8"
        ElseIf lbTel5.Text = "7" Then
            lb7a.Text = "6 + 24"
        ElseIf lbTel5.Text = "8" Then
            lb8a.Text = "3 + 67"
        ElseIf lbTel5.Text = "9" Then
            lb9a.Text = "79 + 1"
        ElseIf lbTel5.Text = "10" Then
            lb10a.Text = "36 + 4"
        ElseIf lbTel5.Text = "11+" Then
            lb1a.Text = "7 + 83"
        ElseIf lbTel5.Text = "12" Then
            lb2a.Text = "1 + 49"
        ElseIf lbTel5.Text = "13" Then
            lb3a.Text = "88 + 2"
        ElseIf lbTel5.Text = "14" Then
            lb4a.Text = "2 + 38"
        ElseIf lbTel5.Text = "15" Then
            lb5a.Text = "63 + 7"
        ElseIf lbTel5.Text = "16" Then
            lb6a.Text = "7 + 73"
        ElseIf lbTel5.Text = "17" Then
            lb7a.Text = "55 + 5"
        ElseIf lbTel5.Text = "18" Then
            lb8a.Text = "8 + 22"
        ElseIf lbTel5.Text = "19" Then
            lb9a.Text = "53 + 7"
        ElseIf lbTel5.Text = "20" Then
            lb10a.Text = "4 + 66"
        End If
        '6
        If lbTel6.Text = "2" Then
            ' In set 6, each sum pairs a one-digit and a two-digit number whose units add to more
            ' than ten, so every sum carries. For example, "45 + 8" gives 53.
            lb2a.Text = "45 + 8"
        ElseIf lbTel6.Text = "3" Then
            lb3a.Text = "7 + 67"
        ElseIf lbTel6.Text = "4" Then
            lb4a.Text = "8 + 24"
        ElseIf lbTel6.Text = "5" Then
            lb5a.Text = "36 + 5"
        ElseIf lbTel6.Text = "6" Then
            lb6a.Text = "17 + 4"
        ElseIf lbTel6.Text = "7" Then
            lb7a.Text = "5 + 87"
        ElseIf lbTel6.Text = "8" Then
            lb8a.Text = "8 + 57"
        ElseIf lbTel6.Text = "9" Then
            lb9a.Text = "58 + 9"
        ElseIf lbTel6.Text = "10" Then
            lb10a.Text = "85 + 9"
        ElseIf lbTel6.Text = "11+" Then
            lb1a.Text = "4 + 38"
        ElseIf lbTel6.Text = "12" Then
            lb2a.Text = "3 + 48"
        ElseIf lbTel6.Text = "13" Then
            lb3a.Text = "67 + 6"
        ElseIf lbTel6.Text = "14" Then
            lb4a.Text = "76 + 6"
        ElseIf lbTel6.Text = "15" Then
            lb5a.Text = "9 + 23"
        ElseIf lbTel6.Text = "16" Then
            lb6a.Text = "2 + 69"
        ElseIf lbTel6.Text = "17" Then
            lb7a.Text = "26 + 9"
        ElseIf lbTel6.Text = "18" Then
            lb8a.Text = "57 + 7"
        ElseIf lbTel6.Text = "19" Then
            lb9a.Text = "5 + 67"
        ElseIf lbTel6.Text = "20" Then
            lb10a.Text = "8 + 38"
        End If
        '7
        If lbTel7.Text = "2" Then
            ' In set 7, both numbers have two digits and their units add to exactly ten, so every
            ' result is a whole ten. For example, "42 + 48" gives 90.
            lb2a.Text = "42 + 48"
        ElseIf lbTel7.Text = "3" Then
            lb3a.Text = "35 + 25"
        ElseIf lbTel7.Text = "4" Then
            lb4a.Text = "23 + 57"
        ElseIf lbTel7.Text = "5" Then
            lb5a.Text = "36 + 34"
        ElseIf lbTel7.Text = "6" Then
            lb6a.Text = "63 + 17"
        ElseIf lbTel7.Text = "7" Then
            lb7a.Text = "71 + 19"
        ElseIf lbTel7.Text = "8" Then
            lb8a.Text = "27 + 23"
        ElseIf lbTel7.Text = "9" Then
            lb9a.Text = "38 + 12"
        ElseIf lbTel7.Text = "10" Then
            lb10a.Text = "49 + 21"
        ElseIf lbTel7.Text = "11+" Then
            lb1a.Text = "18 + 32"
        ElseIf lbTel7.Text = "12" Then
            lb2a.Text = "33 + 27"
        ElseIf lbTel7.Text = "13" Then
            lb3a.Text = "55 + 35"
        ElseIf lbTel7.Text = "14" Then
            lb4a.Text = "16 + 14"
        ElseIf lbTel7.Text = "15" Then
            lb5a.Text = "34 + 36"
        ElseIf lbTel7.Text = "16" Then
            lb6a.Text = "43 + 27"
        ElseIf lbTel7.Text = "17" Then
            lb7a.Text = "72 + 18"
        ElseIf lbTel7.Text = "18" Then
            lb8a.Text = "24 + 16"
        ElseIf lbTel7.Text = "19" Then
            lb9a.Text = "42 + 38"
        ElseIf lbTel7.Text = "20" Then
            lb10a.Text = "51 + 29"
        End If
        '8
        If lbTel8.Text = "2" Then
            ' In set 8, both numbers have two digits and their units add to more than ten, so
            ' every sum carries. For example, "47 + 35" gives 82.
            lb2a.Text = "47 + 35"
        ElseIf lbTel8.Text = "3" Then
            lb3a.Text = "64 + 28"
        ElseIf lbTel8.Text = "4" Then
            lb4a.Text = "27 + 37"
        ElseIf lbTel8.Text = "5" Then
            lb5a.Text = "36 + 46"
        ElseIf lbTel8.Text = "6" Then
            lb6a.Text = "17 + 25"
        ElseIf lbTel8.Text = "7" Then
            lb7a.Text = "76 + 17"
        ElseIf lbTel8.Text = "8" Then
            lb8a.Text = "67 + 17"
        ElseIf lbTel8.Text = "9" Then
            lb9a.Text = "17 + 18"
        ElseIf lbTel8.Text = "10" Then
            lb10a.Text = "26 + 25"
        ElseIf lbTel8.Text = "11+" Then
            lb1a.Text = "38 + 28"
        ElseIf lbTel8.Text = "12" Then
            lb2a.Text = "16 + 26"
        ElseIf lbTel8.Text = "13" Then
            lb3a.Text = "39 + 39"
        ElseIf lbTel8.Text = "14" Then
            lb4a.Text = "39 + 58"
        ElseIf lbTel8.Text = "15" Then
            lb5a.Text = "24 + 19"
        ElseIf lbTel8.Text = "16" Then
            lb6a.Text = "42 + 19"
        ElseIf lbTel8.Text = "17" Then
            lb7a.Text = "28 + 26"
        ElseIf lbTel8.Text = "18" Then
            lb8a.Text = "37 + 38"
        ElseIf lbTel8.Text = "19" Then
            lb9a.Text = "48 + 34"
        ElseIf lbTel8.Text = "20" Then
            lb10a.Text = "48 + 43"
        End If
        '9
        If lbTel9.Text = "2" Then
            ' In all four rounds of set 9, the units of the two numbers add to exactly ten, so
            ' every result is a whole ten up to 100. For example, "43 + 37" gives 80 and "83 + 17"
            ' gives 100.
            lb2a.Text = "43 + 37"
        ElseIf lbTel9.Text = "3" Then
            lb3a.Text = "38 + 32"
        ElseIf lbTel9.Text = "4" Then
            lb4a.Text = "16 + 74"
        ElseIf lbTel9.Text = "5" Then
            lb5a.Text = "37 + 33"
        ElseIf lbTel9.Text = "6" Then
            lb6a.Text = "58 + 22"
        ElseIf lbTel9.Text = "7" Then
            lb7a.Text = "83 + 17"
        ElseIf lbTel9.Text = "8" Then
            lb8a.Text = "26 + 54"
        ElseIf lbTel9.Text = "9" Then
            lb9a.Text = "84 + 16"
        ElseIf lbTel9.Text = "10" Then
            lb10a.Text = "65 + 25"
        ElseIf lbTel9.Text = "11+" Then
            lb1a.Text = "14 + 86"
        ElseIf lbTel9.Text = "12" Then
            lb2a.Text = "77 + 23"
        ElseIf lbTel9.Text = "13" Then
            lb3a.Text = "64 + 36"
        ElseIf lbTel9.Text = "14" Then
            lb4a.Text = "15 + 25"
        ElseIf lbTel9.Text = "15" Then
            lb5a.Text = "27 + 33"
        ElseIf lbTel9.Text = "16" Then
            lb6a.Text = "72 + 18"
        ElseIf lbTel9.Text = "17" Then
            lb7a.Text = "51 + 39"
        ElseIf lbTel9.Text = "18" Then
            lb8a.Text = "56 + 34"
        ElseIf lbTel9.Text = "19" Then
            lb9a.Text = "13 + 87"
        ElseIf lbTel9.Text = "20" Then
            lb10a.Text = "29 + 61"
        ElseIf lbTel9.Text = "21+" Then
            ' Only lbTel9 runs past "20". "21+" and "31+" start its third and fourth rounds on the
            ' same ten rows, with "22" to "30" and "32" to "40" mapped as before, so for example
            ' "34" writes row 4.
            lb1a.Text = "36 + 24"
        ElseIf lbTel9.Text = "22" Then
            ' The third round's rows come from "22" to "30" after "21+" cleared the board. The
            ' first check's "21" test does not apply to lbTel9, whose twenty-first value carries
            ' the "+" and begins a round instead.
            lb2a.Text = "12 + 58"
        ElseIf lbTel9.Text = "23" Then
            lb3a.Text = "44 + 46"
        ElseIf lbTel9.Text = "24" Then
            lb4a.Text = "26 + 24"
        ElseIf lbTel9.Text = "25" Then
            lb5a.Text = "28 + 22"
        ElseIf lbTel9.Text = "26" Then
            lb6a.Text = "82 + 18"
        ElseIf lbTel9.Text = "27" Then
            lb7a.Text = "36 + 44"
        ElseIf lbTel9.Text = "28" Then
            lb8a.Text = "17 + 23"
        ElseIf lbTel9.Text = "29" Then
            lb9a.Text = "62 + 28"
        ElseIf lbTel9.Text = "30" Then
            lb10a.Text = "42 + 28"
        ElseIf lbTel9.Text = "31+" Then
            ' "31+" matched the reset condition too, so the third round's ten sums were cleared
            ' from the board before this writes row 1 of the fourth round.
            lb1a.Text = "26 + 34"
        ElseIf lbTel9.Text = "32" Then
            lb2a.Text = "35 + 35"
        ElseIf lbTel9.Text = "33" Then
            lb3a.Text = "53 + 27"
        ElseIf lbTel9.Text = "34" Then
            lb4a.Text = "45 + 45"
        ElseIf lbTel9.Text = "35" Then
            lb5a.Text = "25 + 25"
        ElseIf lbTel9.Text = "36" Then
            lb6a.Text = "35 + 35"
        ElseIf lbTel9.Text = "37" Then
            lb7a.Text = "15 + 15"
        ElseIf lbTel9.Text = "38" Then
            lb8a.Text = "51 + 19"
        ElseIf lbTel9.Text = "39" Then
            lb9a.Text = "22 + 78"
        ElseIf lbTel9.Text = "40" Then
            ' "40" is the last value lbTel9 has a sum for. The next value the first check waits
            ' for is "41", which enables Timer1500, while lb10a keeps "87 + 13", which gives 100.
            lb10a.Text = "87 + 13"
        End If
    End Sub
End Class
