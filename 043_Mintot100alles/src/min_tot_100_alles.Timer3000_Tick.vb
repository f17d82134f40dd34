' A one-shot tick handler that moves a ten-row display of subtraction exercises forward; each row
' is a label, lb1a to lb10a, that shows "a - b" text. It reads ten counters held as label text,
' lbTel1 to lbTel10. For each counter it looks up which row to fill and with which exercise, so a
' counter's value picks both the position and the exercise. Before filling, it hides leftover
' feedback controls. When any counter reaches a "+" value, it wipes and recolours all ten rows so
' a new set starts on an empty grid. A counter one past its last listed value starts Timer1500.
Partial Public Class min_tot_100_alles
    Inherits Form

    Private Sub Timer3000_Tick(sender As Object, e As EventArgs) Handles Timer3000.Tick
        ' Disabling the timer at entry makes the handler run once each time the timer is enabled;
        ' left on, it would repeat this whole update every interval.
        Timer3000.Enabled = False

        ' Counters lbTel1 to lbTel9 have exercises for the values 2 to 20, and lbTel10 has them
        ' for 2 to 40. So "21" and "41" are one past each counter's last entry, and matching
        ' either enables Timer1500. lbTel10 is not tested against "21" because its list goes on
        ' past 20. The tests compare text exactly, so a value such as "21+" does not match.
        If lbTel1.Text = "21" Or lbTel2.Text = "21" Or lbTel3.Text = "21" Or lbTel4.Text = "21" Or lbTel5.Text = "21" Or lbTel6.Text = "21" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "21" Or lbTel10.Text = "41" Then Timer1500.Enabled = True

        ' Only one feedback group is cleared per tick, because goed3a and goed3 are checked only
        ' when goed2a is already hidden. In both branches raad2 and KlikX are hidden and t0 and e0
        ' are emptied, so the next exercise starts with blank text.
        If goed2a.Visible = True Then
            goed2a.Visible = False
            raad2.Visible = False
            KlikX.Visible = False

            t0.Text = ""
            e0.Text = ""
        ElseIf goed3a.Visible = True Or goed3.Visible = True Then
            ' Either goed3a or goed3 being visible is enough to enter this branch; both are hidden
            ' together so neither stays shown into the next exercise.
            goed3a.Visible = False
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False

            t0.Text = ""
            e0.Text = ""
        End If

        ' "11+" marks the first row of a new set of ten for every counter, and lbTel10 also
        ' reaches it at "21+" and "31+". This reset runs before the row lookups below, so the row
        ' 1 exercise written later in the same tick survives; running the reset after the lookups
        ' would wipe that text at once.
        If lbTel1.Text = "11+" Or lbTel2.Text = "11+" Or lbTel3.Text = "11+" Or lbTel4.Text = "11+" Or lbTel5.Text = "11+" _
             Or lbTel6.Text = "11+" Or lbTel7.Text = "11+" Or lbTel8.Text = "11+" Or lbTel9.Text = "11+" Or lbTel10.Text = "11+" _
             Or lbTel10.Text = "21+" Or lbTel10.Text = "31+" Then
            ' Every row label gets the same LemonChiffon background and blue text, so all ten rows
            ' start the set looking identical whatever colours they had before.
            lb1a.BackColor = Color.LemonChiffon
            lb2a.BackColor = Color.LemonChiffon
            lb3a.BackColor = Color.LemonChiffon
            lb4a.BackColor = Color.LemonChiffon
            lb5a.BackColor = Color.LemonChiffon
            lb6a.BackColor = Color.LemonChiffon
            lb7a.BackColor = Color.LemonChiffon
            lb8a.BackColor = Color.LemonChiffon
            lb9a.BackColor = Color.LemonChiffon
            lb10a.BackColor = Color.LemonChiffon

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

            ' Each row has three extra labels with the suffixes 1 to 3; all thirty are hidden so
            ' none carry over from the previous set.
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

            ' Emptying the texts means a row shows nothing until its value comes up in this set;
            ' for example, right after "11+" only lb1a is filled and lb2a to lb10a stay blank.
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

        'RIJ+++++++++++++++++++++++++++++
        If lbTel1.Text = "2" Then
            ' Each counter block maps its value to one row: 2 to 10 fill rows 2 to 10, "11+" fills
            ' row 1, and 12 to 20 fill the row numbered value minus 10. For example, lbTel1 = "14"
            ' gives 14 - 10 = 4, so lb4a receives "50 - 30". A value with no entry, such as "1" or
            ' plain "11", leaves every row unchanged.
            lb2a.Text = "100 - 30"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Text = "80 - 20"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Text = "70 - 50"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Text = "50 - 40"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Text = "60 - 30"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Text = "60 - 10"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Text = "40 - 30"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Text = "20 - 10"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Text = "90 - 60"
        ElseIf lbTel1.Text = "11+" Then
            ' Row 1 can only be filled through a "+" value, which is also a value in the reset
            ' test above, so row 1 is always written onto a freshly cleared grid.
            lb1a.Text = "90 - 20"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Text = "100 - 80"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Text = "100 - 50"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Text = "50 - 30"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Text = "60 - 40"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Text = "70 - 30"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Text = "70 - 50"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Text = "80 - 40"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Text = "80 - 60"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Text = "30 - 20"
        End If

        ' The ten counter blocks are separate If statements, not one chain, so all of them run on
        ' every tick. When two counters point at the same row, the later block wins: with lbTel1 =
        ' "4" and lbTel2 = "4", lb4a first gets "70 - 50" and ends with "70 - 5".
        If lbTel2.Text = "2" Then
            lb2a.Text = "100 - 7"
        ElseIf lbTel2.Text = "3" Then
            lb3a.Text = "80 - 2"
        ElseIf lbTel2.Text = "4" Then
            lb4a.Text = "70 - 5"
        ElseIf lbTel2.Text = "5" Then
            lb5a.Text = "50 - 9"
        ElseIf lbTel2.Text = "6" Then
            lb6a.Text = "60 - 3"
        ElseIf lbTel2.Text = "7" Then
            lb7a.Text = "60 - 1"
        ElseIf lbTel2.Text = "8" Then
            lb8a.Text = "40 - 7"
        ElseIf lbTel2.Text = "9" Then
            lb9a.Text = "70 - 4"
        ElseIf lbTel2.Text = "10" Then
            lb10a.Text = "90 - 6"
        ElseIf lbTel2.Text = "11+" Then
            lb1a.Text = "30 - 5"
        ElseIf lbTel2.Text = "12" Then
            lb2a.Text = "100 - 1"
        ElseIf lbTel2.Text = "13" Then
            lb3a.Text = "100 - 8"
        ElseIf lbTel2.Text = "14" Then
            lb4a.Text = "50 - 3"
        ElseIf lbTel2.Text = "15" Then
            lb5a.Text = "60 - 4"
        ElseIf lbTel2.Text = "16" Then
            lb6a.Text = "70 - 7"
        ElseIf lbTel2.Text = "17" Then
            lb7a.Text = "30 - 7"
        ElseIf lbTel2.Text = "18" Then
            lb8a.Text = "80 - 4"
        ElseIf lbTel2.Text = "19" Then
            lb9a.Text = "50 - 2"
        ElseIf lbTel2.Text = "20" Then
            lb10a.Text = "40 - 8"
        End If

        ' This block uses the same value-to-row mapping with its own numbers; for example, "13"
        ' gives 13 - 10 = 3, so lb3a shows "67 - 30".
        If lbTel3.Text = "2" Then
            lb2a.Text = "69 - 50"
        ElseIf lbTel3.Text = "3" Then
            lb3a.Text = "87 - 20"
        ElseIf lbTel3.Text = "4" Then
            lb4a.Text = "75 - 50"
        ElseIf lbTel3.Text = "5" Then
            lb5a.Text = "56 - 30"
        ElseIf lbTel3.Text = "6" Then
            lb6a.Text = "65 - 30"
        ElseIf lbTel3.Text = "7" Then
            lb7a.Text = "92 - 20"
        ElseIf lbTel3.Text = "8" Then
            lb8a.Text = "92 - 70"
        ElseIf lbTel3.Text = "9" Then
            lb9a.Text = "29 - 10"
        ElseIf lbTel3.Text = "10" Then
            lb10a.Text = "83 - 60"
        ElseIf lbTel3.Text = "11+" Then
            lb1a.Text = "38 - 20"
        ElseIf lbTel3.Text = "12" Then
            lb2a.Text = "76 - 30"
        ElseIf lbTel3.Text = "13" Then
            lb3a.Text = "67 - 30"
        ElseIf lbTel3.Text = "14" Then
            lb4a.Text = "91 - 80"
        ElseIf lbTel3.Text = "15" Then
            lb5a.Text = "74 - 40"
        ElseIf lbTel3.Text = "16" Then
            lb6a.Text = "47 - 20"
        ElseIf lbTel3.Text = "17" Then
            lb7a.Text = "88 - 10"
        ElseIf lbTel3.Text = "18" Then
            lb8a.Text = "76 - 50"
        ElseIf lbTel3.Text = "19" Then
            lb9a.Text = "67 - 50"
        ElseIf lbTel3.Text = "20" Then
            lb10a.Text = "99 - 80"
        End If

        ' Entries can repeat within a block: here "6" and "16" both put "65 - 5" into lb6a, so
        ' that row shows the same exercise in both sets.
        If lbTel4.Text = "2" Then
            lb2a.Text = "69 - 9"
        ElseIf lbTel4.Text = "3" Then
            lb3a.Text = "87 - 7"
        ElseIf lbTel4.Text = "4" Then
            lb4a.Text = "75 - 5"
        ElseIf lbTel4.Text = "5" Then
            lb5a.Text = "56 - 6"
        ElseIf lbTel4.Text = "6" Then
            lb6a.Text = "65 - 5"
        ElseIf lbTel4.Text = "7" Then
            lb7a.Text = "29 - 9"
        ElseIf lbTel4.Text = "8" Then
            lb8a.Text = "92 - 2"
        ElseIf lbTel4.Text = "9" Then
            lb9a.Text = "37 - 7"
        ElseIf lbTel4.Text = "10" Then
            lb10a.Text = "73 - 3"
        ElseIf lbTel4.Text = "11+" Then
            lb1a.Text = "76 - 6"
        ElseIf lbTel4.Text = "12" Then
            lb2a.Text = "67 - 7"
        ElseIf lbTel4.Text = "13" Then
            lb3a.Text = "81 - 1"
        ElseIf lbTel4.Text = "14" Then
            lb4a.Text = "34 - 4"
        ElseIf lbTel4.Text = "15" Then
            lb5a.Text = "43 - 3"
        ElseIf lbTel4.Text = "16" Then
            lb6a.Text = "65 - 5"
        ElseIf lbTel4.Text = "17" Then
            lb7a.Text = "56 - 6"
        ElseIf lbTel4.Text = "18" Then
            lb8a.Text = "78 - 8"
        ElseIf lbTel4.Text = "19" Then
            lb9a.Text = "87 - 7"
        ElseIf lbTel4.Text = "20" Then
            lb10a.Text = "59 - 9"
        End If

        ' For example, "20" gives 20 - 10 = 10, so lb10a receives "87 - 2".
        If lbTel5.Text = "2" Then
            lb2a.Text = "69 - 7"
        ElseIf lbTel5.Text = "3" Then
            lb3a.Text = "87 - 1"
        ElseIf lbTel5.Text = "4" Then
            lb4a.Text = "78 - 5"
        ElseIf lbTel5.Text = "5" Then
            lb5a.Text = "56 - 4"
        ElseIf lbTel5.Text = "6" Then
            lb6a.Text = "65 - 4"
        ElseIf lbTel5.Text = "7" Then
            lb7a.Text = "27 - 4"
        ElseIf lbTel5.Text = "8" Then
            lb8a.Text = "59 - 7"
        ElseIf lbTel5.Text = "9" Then
            lb9a.Text = "95 - 2"
        ElseIf lbTel5.Text = "10" Then
            lb10a.Text = "67 - 3"
        ElseIf lbTel5.Text = "11+" Then
            lb1a.Text = "76 - 3"
        ElseIf lbTel5.Text = "12" Then
            lb2a.Text = "89 - 6"
        ElseIf lbTel5.Text = "13" Then
            lb3a.Text = "98 - 6"
        ElseIf lbTel5.Text = "14" Then
            lb4a.Text = "45 - 3"
        ElseIf lbTel5.Text = "15" Then
            lb5a.Text = "54 - 3"
        ElseIf lbTel5.Text = "16" Then
            lb6a.Text = "36 - 4"
        ElseIf lbTel5.Text = "17" Then
            lb7a.Text = "63 - 2"
        ElseIf lbTel5.Text = "18" Then
            lb8a.Text = "27 - 5"
        ElseIf lbTel5.Text = "19" Then
            lb9a.Text = "48 - 5"
        ElseIf lbTel5.Text = "20" Then
            lb10a.Text = "87 - 2"
        End If

        ' Values below 11 need no offset; for example, "9" writes "91 - 11" straight into lb9a.
        If lbTel6.Text = "2" Then
            lb2a.Text = "69 - 29"
        ElseIf lbTel6.Text = "3" Then
            lb3a.Text = "85 - 65"
        ElseIf lbTel6.Text = "4" Then
            lb4a.Text = "78 - 38"
        ElseIf lbTel6.Text = "5" Then
            lb5a.Text = "56 - 46"
        ElseIf lbTel6.Text = "6" Then
            lb6a.Text = "65 - 15"
        ElseIf lbTel6.Text = "7" Then
            lb7a.Text = "76 - 36"
        ElseIf lbTel6.Text = "8" Then
            lb8a.Text = "89 - 29"
        ElseIf lbTel6.Text = "9" Then
            lb9a.Text = "91 - 11"
        ElseIf lbTel6.Text = "10" Then
            lb10a.Text = "35 - 25"
        ElseIf lbTel6.Text = "11+" Then
            lb1a.Text = "53 - 23"
        ElseIf lbTel6.Text = "12" Then
            lb2a.Text = "68 - 48"
        ElseIf lbTel6.Text = "13" Then
            lb3a.Text = "86 - 26"
        ElseIf lbTel6.Text = "14" Then
            lb4a.Text = "94 - 24"
        ElseIf lbTel6.Text = "15" Then
            lb5a.Text = "94 - 74"
        ElseIf lbTel6.Text = "16" Then
            lb6a.Text = "49 - 19"
        ElseIf lbTel6.Text = "17" Then
            lb7a.Text = "87 - 27"
        ElseIf lbTel6.Text = "18" Then
            lb8a.Text = "78 - 28"
        ElseIf lbTel6.Text = "19" Then
            lb9a.Text = "92 - 22"
        ElseIf lbTel6.Text = "20" Then
            lb10a.Text = "56 - 26"
        End If


        ' Values are matched as exact strings, so text with spaces or leading zeros, such as "07",
        ' matches no entry and fills no row.
        If lbTel7.Text = "2" Then
            lb2a.Text = "69 - 26"
        ElseIf lbTel7.Text = "3" Then
            lb3a.Text = "85 - 62"
        ElseIf lbTel7.Text = "4" Then
            lb4a.Text = "78 - 32"
        ElseIf lbTel7.Text = "5" Then
            lb5a.Text = "56 - 45"
        ElseIf lbTel7.Text = "6" Then
            lb6a.Text = "89 - 67"
        ElseIf lbTel7.Text = "7" Then
            lb7a.Text = "98 - 67"
        ElseIf lbTel7.Text = "8" Then
            lb8a.Text = "98 - 76"
        ElseIf lbTel7.Text = "9" Then
            lb9a.Text = "89 - 76"
        ElseIf lbTel7.Text = "10" Then
            lb10a.Text = "76 - 25"
        ElseIf lbTel7.Text = "11+" Then
            lb1a.Text = "67 - 25"
        ElseIf lbTel7.Text = "12" Then
            lb2a.Text = "67 - 52"
        ElseIf lbTel7.Text = "13" Then
            lb3a.Text = "35 - 23"
        ElseIf lbTel7.Text = "14" Then
            lb4a.Text = "76 - 32"
        ElseIf lbTel7.Text = "15" Then
            lb5a.Text = "87 - 35"
        ElseIf lbTel7.Text = "16" Then
            lb6a.Text = "78 - 35"
        ElseIf lbTel7.Text = "17" Then
            lb7a.Text = "43 - 21"
        ElseIf lbTel7.Text = "18" Then
            lb8a.Text = "34 - 13"
        ElseIf lbTel7.Text = "19" Then
            lb9a.Text = "58 - 35"
        ElseIf lbTel7.Text = "20" Then
            lb10a.Text = "85 - 53"
        End If

        ' For example, "17" gives 17 - 10 = 7, so lb7a shows "35 - 6".
        If lbTel8.Text = "2" Then
            lb2a.Text = "63 - 7"
        ElseIf lbTel8.Text = "3" Then
            lb3a.Text = "82 - 6"
        ElseIf lbTel8.Text = "4" Then
            lb4a.Text = "76 - 9"
        ElseIf lbTel8.Text = "5" Then
            lb5a.Text = "56 - 8"
        ElseIf lbTel8.Text = "6" Then
            lb6a.Text = "65 - 8"
        ElseIf lbTel8.Text = "7" Then
            lb7a.Text = "24 - 7"
        ElseIf lbTel8.Text = "8" Then
            lb8a.Text = "42 - 7"
        ElseIf lbTel8.Text = "9" Then
            lb9a.Text = "38 - 9"
        ElseIf lbTel8.Text = "10" Then
            lb10a.Text = "83 - 9"
        ElseIf lbTel8.Text = "11+" Then
            lb1a.Text = "83 - 7"
        ElseIf lbTel8.Text = "12" Then
            lb2a.Text = "94 - 7"
        ElseIf lbTel8.Text = "13" Then
            lb3a.Text = "47 - 9"
        ElseIf lbTel8.Text = "14" Then
            lb4a.Text = "74 - 9"
        ElseIf lbTel8.Text = "15" Then
            lb5a.Text = "81 - 2"
        ElseIf lbTel8.Text = "16" Then
            lb6a.Text = "81 - 7"
        ElseIf lbTel8.Text = "17" Then
            lb7a.Text = "35 - 6"
        ElseIf lbTel8.Text = "18" Then
            lb8a.Text = "53 - 4"
        ElseIf lbTel8.Text = "19" Then
            lb9a.Text = "72 - 5"
        ElseIf lbTel8.Text = "20" Then
            lb10a.Text = "64 - 8"
        End If

        ' This is the last of the nine counters that cover two sets of rows; its "21" is one of
        ' the values the test at the top uses to start Timer1500.
        If lbTel9.Text = "2" Then
            lb2a.Text = "63 - 37"
        ElseIf lbTel9.Text = "3" Then
            lb3a.Text = "82 - 26"
        ElseIf lbTel9.Text = "4" Then
            lb4a.Text = "76 - 59"
        ElseIf lbTel9.Text = "5" Then
            lb5a.Text = "86 - 48"
        ElseIf lbTel9.Text = "6" Then
            lb6a.Text = "68 - 29"
        ElseIf lbTel9.Text = "7" Then
            lb7a.Text = "34 - 18"
        ElseIf lbTel9.Text = "8" Then
            lb8a.Text = "43 - 18"
        ElseIf lbTel9.Text = "9" Then
            lb9a.Text = "56 - 27"
        ElseIf lbTel9.Text = "10" Then
            lb10a.Text = "41 - 17"
        ElseIf lbTel9.Text = "11+" Then
            lb1a.Text = "92 - 28"
        ElseIf lbTel9.Text = "12" Then
            lb2a.Text = "74 - 47"
        ElseIf lbTel9.Text = "13" Then
            lb3a.Text = "47 - 18"
        ElseIf lbTel9.Text = "14" Then
            lb4a.Text = "35 - 16"
        ElseIf lbTel9.Text = "15" Then
            lb5a.Text = "53 - 16"
        ElseIf lbTel9.Text = "16" Then
            lb6a.Text = "63 - 49"
        ElseIf lbTel9.Text = "17" Then
            lb7a.Text = "72 - 27"
        ElseIf lbTel9.Text = "18" Then
            lb8a.Text = "82 - 28"
        ElseIf lbTel9.Text = "19" Then
            lb9a.Text = "82 - 57"
        ElseIf lbTel9.Text = "20" Then
            lb10a.Text = "95 - 59"
        End If

        ' lbTel10 covers four sets of ten instead of two: 2 to 20 as the other counters do, then
        ' "21+" and 22 to 30, then "31+" and 32 to 40. The row is the value's last digit, with 0
        ' meaning row 10 and the "+" values meaning row 1. For example, "27" puts "97 - 7" into
        ' lb7a, and "30" fills lb10a.
        If lbTel10.Text = "2" Then
            lb2a.Text = "100 - 40"
        ElseIf lbTel10.Text = "3" Then
            lb3a.Text = "82 - 2"
        ElseIf lbTel10.Text = "4" Then
            lb4a.Text = "70 - 50"
        ElseIf lbTel10.Text = "5" Then
            lb5a.Text = "100 - 60"
        ElseIf lbTel10.Text = "6" Then
            lb6a.Text = "58 - 38"
        ElseIf lbTel10.Text = "7" Then
            lb7a.Text = "69 - 29"
        ElseIf lbTel10.Text = "8" Then
            lb8a.Text = "90 - 20"
        ElseIf lbTel10.Text = "9" Then
            lb9a.Text = "85 - 25"
        ElseIf lbTel10.Text = "10" Then
            lb10a.Text = "63 - 3"
        ElseIf lbTel10.Text = "11+" Then
            lb1a.Text = "45 - 5"
        ElseIf lbTel10.Text = "12" Then
            lb2a.Text = "74 - 54"
        ElseIf lbTel10.Text = "13" Then
            lb3a.Text = "37 - 27"
        ElseIf lbTel10.Text = "14" Then
            lb4a.Text = "96 - 46"
        ElseIf lbTel10.Text = "15" Then
            lb5a.Text = "90 - 70"
        ElseIf lbTel10.Text = "16" Then
            lb6a.Text = "80 - 50"
        ElseIf lbTel10.Text = "17" Then
            lb7a.Text = "36 - 6"
        ElseIf lbTel10.Text = "18" Then
            lb8a.Text = "63 - 3"
        ElseIf lbTel10.Text = "19" Then
            lb9a.Text = "60 - 30"
        ElseIf lbTel10.Text = "20" Then
            lb10a.Text = "73 - 43"
        ElseIf lbTel10.Text = "21+" Then
            ' "21+" is part of the reset test at the top, so lb1a is cleared and then refilled
            ' with "28 - 8" in the same tick.
            lb1a.Text = "28 - 8"
        ElseIf lbTel10.Text = "22" Then
            lb2a.Text = "82 - 2"
        ElseIf lbTel10.Text = "23" Then
            lb3a.Text = "50 - 30"
        ElseIf lbTel10.Text = "24" Then
            lb4a.Text = "80 - 60"
        ElseIf lbTel10.Text = "25" Then
            lb5a.Text = "57 - 27"
        ElseIf lbTel10.Text = "26" Then
            lb6a.Text = "75 - 25"
        ElseIf lbTel10.Text = "27" Then
            lb7a.Text = "97 - 7"
        ElseIf lbTel10.Text = "28" Then
            lb8a.Text = "100 - 30"
        ElseIf lbTel10.Text = "29" Then
            lb9a.Text = "100 - 70"
        ElseIf lbTel10.Text = "30" Then
            lb10a.Text = "54 - 4"
        ElseIf lbTel10.Text = "31+" Then
            ' "31+" writes "45 - 5", the same text this block gives for "11+", so the first row
            ' repeats between those two sets.
            lb1a.Text = "45 - 5"
        ElseIf lbTel10.Text = "32" Then
            lb2a.Text = "79 - 9"
        ElseIf lbTel10.Text = "33" Then
            lb3a.Text = "56 - 46"
        ElseIf lbTel10.Text = "34" Then
            lb4a.Text = "65 - 15"
        ElseIf lbTel10.Text = "35" Then
            lb5a.Text = "82 - 42"
        ElseIf lbTel10.Text = "36" Then
            lb6a.Text = "28 - 8"
        ElseIf lbTel10.Text = "37" Then
            lb7a.Text = "91 - 21"
        ElseIf lbTel10.Text = "38" Then
            lb8a.Text = "70 - 30"
        ElseIf lbTel10.Text = "39" Then
            lb9a.Text = "76 - 16"
        ElseIf lbTel10.Text = "40" Then
            ' "40" is the last entry here; the next value, "41", fills no row and is caught by the
            ' Timer1500 test at the top of the handler.
            lb10a.Text = "67 - 37"
        End If

    End Sub

End Class
