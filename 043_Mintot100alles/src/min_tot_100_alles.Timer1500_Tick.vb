' Advances a subtraction practice form by one timed step and, once an exercise is finished, rates
' and records it. Timer1500_Tick switches its timer off and then works through its blocks in
' order. When the shared Goed count reaches a round's running total, exercise 12 moves to its next
' target. Exercise 11 gets one answer slot refilled from the step string in lbTel11, and the
' feedback of the previous answer is hidden. Progress is held in label texts, where lbTel1 to
' lbTel12 are step counters compared as strings, and in the form fields Goed, Fout, Totaal and op.
' When a counter shows its end value, the play panels give way to the evaluation panel, a pass or
' fail mark is set, one result goes to resultaat_invoegen, and a picture and message are chosen
' from op.
Partial Public Class min_tot_100_alles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one step of the exercise: it moves exercise 12 to its next round, clears or fills the
    ''' answer slots of exercise 11, hides the previous feedback, and on a finished counter it
    ''' rates, saves and shows the result. The blocks run in order, so a single tick can both
    ''' advance a round and then finish the exercise.
    ''' </summary>
    Private Sub Timer1500_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1500.Tick
        ' The timer is switched off first, so each start gives exactly one step. The next step
        ' only comes when the timer is enabled again.
        Timer1500.Enabled = False
        ' raadx is hidden before any test, so it disappears on every tick, including ticks in
        ' which none of the round, slot, feedback or end blocks below matches.
        raadx.Visible = False
        ' Rounds of exercise 12 advance only when Goed equals the threshold exactly while lbTel12
        ' still holds the current round. The thresholds are running totals of the sums asked per
        ' round: 6, 6 + 6 = 12, 12 + 8 = 20, 20 + 6 = 26, 26 + 6 = 32 and 32 + 8 = 40. A Goed
        ' value that has passed the threshold at tick time leaves the round unchanged. Pairing the
        ' threshold with the round string stops the same round from being entered twice.
        If Goed = 6 And lbTel12.Text = "1" Then
            ' Because the rounds form one If/ElseIf chain, writing "2" here does not let the Goed
            ' = 12 branch run in the same tick. Each tick moves exercise 12 forward by one round
            ' at most.
            lbTel12.Text = "2"
            ' The round text must name the same target and count the grid really holds. Six tiles
            ' here equal 32: 40 - 8, 37 - 5, 41 - 9, 82 - 50, 75 - 43 and 91 - 59. Changing a tile
            ' means checking this count and the Goed threshold for the next round.
            raad0.Text = tbNaam.Text + ", klik op de  zes  sommen die  32  als uitkomst hebben."
            ' Rounds 2 and 3 use the same twenty tiles. The same grid also holds six sums equal to
            ' 23: 73 - 50, 30 - 7, 27 - 4, 32 - 9, 51 - 28 and 68 - 45.
            lb1.Text = "73 - 50"
            ' The twenty tiles split into six sums equal to 32, six equal to 23 and eight equal to
            ' 56, so 6 + 6 + 8 = 20 and every tile in this grid works out to one of 23, 32 or 56.
            lb2.Text = "40 - 8"
            lb3.Text = "59 - 3"
            lb4.Text = "30 - 7"
            lb5.Text = "27 - 4"
            lb6.Text = "37 - 5"
            lb7.Text = "41 - 9"
            lb8.Text = "63 - 7"
            lb9.Text = "32 - 9"
            lb10.Text = "83 - 27"
            lb11.Text = "96 - 40"
            lb12.Text = "51 - 28"
            lb13.Text = "82 - 50"
            lb14.Text = "79 - 23"
            lb15.Text = "68 - 45"
            lb16.Text = "75 - 43"
            lb17.Text = "60 - 4"
            lb18.Text = "72 - 16"
            lb19.Text = "90 - 34"
            lb20.Text = "91 - 59"
            ' Every tile gets the same starting colours again, so no tile still shows how it
            ' looked in the previous round.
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
            ' Blue text on LemonChiffon is the plain look of a tile at the start of a round. The
            ' exercise 11 slots further down are reset to the same pair of colours.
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
        ElseIf Goed = 12 And lbTel12.Text = "2" Then
            ' Round 3 keeps the grid of round 2, so only the target text really changes. The tiles
            ' are still rewritten and recoloured, so this round does not depend on what round 2
            ' left on screen. With six correct clicks in round 2, Goed has reached 6 + 6 = 12 when
            ' this branch runs.
            lbTel12.Text = "3"
            ' Eight tiles equal 56: 59 - 3, 63 - 7, 83 - 27, 96 - 40, 79 - 23, 60 - 4, 72 - 16 and
            ' 90 - 34. That is why the next threshold jumps by eight, from 12 to 20.
            raad0.Text = tbNaam.Text + ", klik op de  acht  sommen die  56  als uitkomst hebben."
            ' Tile texts are repeated in each round branch rather than shared, so a tile changed
            ' for round 2 is not changed here. The count of eight in this round's text has to be
            ' rechecked against these lines on their own.
            lb1.Text = "73 - 50"
            lb2.Text = "40 - 8"
            lb3.Text = "59 - 3"
            lb4.Text = "30 - 7"
            lb5.Text = "27 - 4"
            lb6.Text = "37 - 5"
            lb7.Text = "41 - 9"
            lb8.Text = "63 - 7"
            lb9.Text = "32 - 9"
            lb10.Text = "83 - 27"
            lb11.Text = "96 - 40"
            lb12.Text = "51 - 28"
            lb13.Text = "82 - 50"
            lb14.Text = "79 - 23"
            lb15.Text = "68 - 45"
            lb16.Text = "75 - 43"
            lb17.Text = "60 - 4"
            lb18.Text = "72 - 16"
            lb19.Text = "90 - 34"
            lb20.Text = "91 - 59"
            ' The colour reset is also written out in full for each round. A tile added to the
            ' grid needs its own BackColor and ForeColor lines in every round branch, not only a
            ' text line.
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
        ElseIf Goed = 20 And lbTel12.Text = "3" Then
            ' Round 4 opens the second grid after 6 + 6 + 8 = 20 correct clicks on the first one.
            ' In this grid lb4 and lb20 carry the same sum, 93 - 28.
            lbTel12.Text = "4"
            ' Rounds 4 to 6 share this second grid. Six tiles equal 45: 50 - 5, 49 - 4, 53 - 8, 98
            ' - 53, 82 - 37 and 70 - 25.
            raad0.Text = tbNaam.Text + ", klik op de  zes  sommen die  45  als uitkomst hebben."
            ' The second grid splits into six sums equal to 45, six equal to 54 and eight equal to
            ' 65, again 6 + 6 + 8 = 20 tiles. This matches the Goed thresholds 26, 32 and 40 that
            ' close rounds 4, 5 and 6.
            lb1.Text = "85 - 20"
            lb2.Text = "60 - 6"
            lb3.Text = "50 - 5"
            lb4.Text = "93 - 28"
            lb5.Text = "56 - 2"
            lb6.Text = "62 - 8"
            lb7.Text = "49 - 4"
            lb8.Text = "71 - 6"
            lb9.Text = "84 - 30"
            lb10.Text = "53 - 8"
            lb11.Text = "88 - 23"
            lb12.Text = "97 - 43"
            lb13.Text = "83 - 29"
            lb14.Text = "98 - 53"
            lb15.Text = "68 - 3"
            lb16.Text = "82 - 37"
            lb17.Text = "70 - 5"
            lb18.Text = "97 - 32"
            lb19.Text = "70 - 25"
            lb20.Text = "93 - 28"
            ' As in the first grid, every tile's back and fore colour is set again in this branch.
            ' A tile added here needs its two colour lines in each of rounds 4 to 6, as well as
            ' its text line.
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
        ElseIf Goed = 26 And lbTel12.Text = "4" Then
            ' This branch is reached after six correct clicks in round 4, 20 + 6 = 26. Its tile
            ' list repeats round 4's list one for one, so only the target 54 differs.
            lbTel12.Text = "5"
            ' Six tiles equal 54: 60 - 6, 56 - 2, 62 - 8, 84 - 30, 97 - 43 and 83 - 29.
            raad0.Text = tbNaam.Text + ", klik op de  zes  sommen die  54  als uitkomst hebben."
            ' Each of the six tiles equal to 54 also sits in this same position in rounds 4 and 6.
            ' Moving one of them changes all three rounds only if all three lists are edited.
            lb1.Text = "85 - 20"
            lb2.Text = "60 - 6"
            lb3.Text = "50 - 5"
            lb4.Text = "93 - 28"
            lb5.Text = "56 - 2"
            lb6.Text = "62 - 8"
            lb7.Text = "49 - 4"
            lb8.Text = "71 - 6"
            lb9.Text = "84 - 30"
            lb10.Text = "53 - 8"
            lb11.Text = "88 - 23"
            lb12.Text = "97 - 43"
            lb13.Text = "83 - 29"
            lb14.Text = "98 - 53"
            lb15.Text = "68 - 3"
            lb16.Text = "82 - 37"
            lb17.Text = "70 - 5"
            lb18.Text = "97 - 32"
            lb19.Text = "70 - 25"
            lb20.Text = "93 - 28"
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
        ElseIf Goed = 32 And lbTel12.Text = "5" Then
            ' Round 6 is the last round with tiles. Its eight correct clicks bring Goed to 32 + 8
            ' = 40, which is the value the next branch checks before lbTel12 is set to its end
            ' string.
            lbTel12.Text = "6"
            ' Eight tiles equal 65: 85 - 20, 93 - 28, 71 - 6, 88 - 23, 68 - 3, 70 - 5 and 97 - 32,
            ' plus lb20, which shows 93 - 28 just like lb4. The counted eight depend on both of
            ' those tiles.
            raad0.Text = tbNaam.Text + ", klik op de  acht  sommen die  65  als uitkomst hebben."
            lb1.Text = "85 - 20"
            lb2.Text = "60 - 6"
            lb3.Text = "50 - 5"
            lb4.Text = "93 - 28"
            lb5.Text = "56 - 2"
            lb6.Text = "62 - 8"
            lb7.Text = "49 - 4"
            lb8.Text = "71 - 6"
            lb9.Text = "84 - 30"
            lb10.Text = "53 - 8"
            lb11.Text = "88 - 23"
            lb12.Text = "97 - 43"
            lb13.Text = "83 - 29"
            lb14.Text = "98 - 53"
            lb15.Text = "68 - 3"
            lb16.Text = "82 - 37"
            lb17.Text = "70 - 5"
            lb18.Text = "97 - 32"
            lb19.Text = "70 - 25"
            lb20.Text = "93 - 28"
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
        ElseIf Goed = 40 And lbTel12.Text = "6" Then
            ' Round 6 goes straight to "41" and not to "7", because "41" is the value the end
            ' checks below treat as finished for exercise 12. Goed 40 matches Totaal 40 in the
            ' rating.
            lbTel12.Text = "41"
        End If

        ' Exercise 11 fills its ten answer slots in blocks of ten steps. The "+" strings mark the
        ' first step of a new block, and only these exact strings empty the slots, hide their
        ' lbNa1 to lbNa3 labels and reset the colours. A plain "11" would neither clear the slots
        ' nor match a case below.
        If lbTel11.Text = "11+" Or lbTel11.Text = "21+" Or lbTel11.Text = "31+" Then
            ' The reset gives the ten slots the same LemonChiffon background and blue text that
            ' the exercise 12 tiles get at each new round. A slot coloured by an answer in the
            ' previous block therefore starts the new block plain.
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
            ' Each slot has three helper labels, thirty in all, and all of them are hidden here.
            ' Within this method they are only ever hidden, never shown.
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
            ' Emptying the slots must come before the fill block that follows. Otherwise the
            ' block-start cases would write lb1a and then have it wiped in the same tick.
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

        ' Step n writes its sum into slot ((n - 1) mod 10) + 1. For example, "23" fills lb3a, "30"
        ' fills lb10a and "31+" fills lb1a. There is no case for "1", so that step writes nothing
        ' here.
        If lbTel11.Text = "2" Then
            ' Every sum written in the forty steps works out to one of 23, 32, 45, 54, 56 or 65,
            ' the same six results that exercise 12 asks for. For example, step "2" writes 85 -
            ' 20, which is 65, and step "6" writes 73 - 50, which is 23.
            lb2a.Text = "85 - 20"
        ElseIf lbTel11.Text = "3" Then
            lb3a.Text = "93 - 28"
        ElseIf lbTel11.Text = "4" Then
            lb4a.Text = "63 - 7"
        ElseIf lbTel11.Text = "5" Then
            lb5a.Text = "83 - 27"
        ElseIf lbTel11.Text = "6" Then
            lb6a.Text = "73 - 50"
        ElseIf lbTel11.Text = "7" Then
            lb7a.Text = "96 - 40"
        ElseIf lbTel11.Text = "8" Then
            lb8a.Text = "71 - 6"
        ElseIf lbTel11.Text = "9" Then
            lb9a.Text = "88 - 23"
        ElseIf lbTel11.Text = "10" Then
            lb10a.Text = "68 - 3"
        ElseIf lbTel11.Text = "11+" Then
            ' The block-start strings carry the "+" here too. The fill case has to use the same
            ' string as the reset above, or the slot is cleared but never filled.
            lb1a.Text = "30 - 7"
        ElseIf lbTel11.Text = "12" Then
            ' Steps "12" to "20" fill lb2a to lb10a in turn, after "11+" emptied the slots and
            ' filled lb1a. This block stays on screen until "21+" clears it.
            lb2a.Text = "27 - 4"
        ElseIf lbTel11.Text = "13" Then
            lb3a.Text = "70 - 5"
        ElseIf lbTel11.Text = "14" Then
            lb4a.Text = "32 - 9"
        ElseIf lbTel11.Text = "15" Then
            lb5a.Text = "51 - 28"
        ElseIf lbTel11.Text = "16" Then
            lb6a.Text = "68 - 45"
        ElseIf lbTel11.Text = "17" Then
            lb7a.Text = "79 - 23"
        ElseIf lbTel11.Text = "18" Then
            lb8a.Text = "60 - 4"
        ElseIf lbTel11.Text = "19" Then
            lb9a.Text = "97 - 32"
        ElseIf lbTel11.Text = "20" Then
            lb10a.Text = "40 - 8"
        ElseIf lbTel11.Text = "21+" Then
            ' For "21+" the reset block above runs first in this same tick. This case then writes
            ' 60 - 6, which is 54, into the freshly emptied lb1a.
            lb1a.Text = "60 - 6"
        ElseIf lbTel11.Text = "22" Then
            lb2a.Text = "50 - 5"
        ElseIf lbTel11.Text = "23" Then
            lb3a.Text = "37 - 5"
        ElseIf lbTel11.Text = "24" Then
            lb4a.Text = "56 - 2"
        ElseIf lbTel11.Text = "25" Then
            lb5a.Text = "49 - 4"
        ElseIf lbTel11.Text = "26" Then
            lb6a.Text = "41 - 9"
        ElseIf lbTel11.Text = "27" Then
            lb7a.Text = "62 - 8"
        ElseIf lbTel11.Text = "28" Then
            lb8a.Text = "53 - 8"
        ElseIf lbTel11.Text = "29" Then
            lb9a.Text = "82 - 50"
        ElseIf lbTel11.Text = "30" Then
            lb10a.Text = "84 - 30"
        ElseIf lbTel11.Text = "31+" Then
            ' The fourth block starts here, and "40" fills lb10a at its end. A counter of "41"
            ' matches neither this chain nor the reset, so the last block stays on screen while
            ' the end blocks below take over.
            lb1a.Text = "75 - 43"
        ElseIf lbTel11.Text = "32" Then
            lb2a.Text = "97 - 43"
        ElseIf lbTel11.Text = "33" Then
            lb3a.Text = "98 - 53"
        ElseIf lbTel11.Text = "34" Then
            lb4a.Text = "91 - 59"
        ElseIf lbTel11.Text = "35" Then
            lb5a.Text = "83 - 29"
        ElseIf lbTel11.Text = "36" Then
            lb6a.Text = "82 - 37"
        ElseIf lbTel11.Text = "37" Then
            ' 93 - 28 appears twice in exercise 11, at step "3" in lb3a and here at step "37" in
            ' lb7a. Both give 65.
            lb7a.Text = "93 - 28"
        ElseIf lbTel11.Text = "38" Then
            lb8a.Text = "72 - 16"
        ElseIf lbTel11.Text = "39" Then
            lb9a.Text = "70 - 25"
        ElseIf lbTel11.Text = "40" Then
            lb10a.Text = "90 - 34"
        End If

        ' This hides whichever feedback from the last answer is still showing, together with its
        ' raad label and KlikX. Because it is an ElseIf, goed3a and goed3 are left alone in a tick
        ' where goed1a was visible.
        If goed1a.Visible = True Then
            ' goed1a is paired with raad1, and the goed3 pair with raad2. KlikX is hidden in both
            ' branches, but on a tick with no feedback showing it keeps whatever visibility it
            ' had.
            goed1a.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed3a.Visible = True Or goed3.Visible = True Then
            goed3a.Visible = False
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
        End If

        ' Exercises 1 to 9 count 20 steps and finish at "21". Exercises 10 to 12 count 40 steps
        ' and finish at "41". Any finished counter swaps the play panels for the evaluation panel.
        If lbTel1.Text = "21" Or lbTel2.Text = "21" Or lbTel3.Text = "21" Or lbTel4.Text = "21" Or lbTel5.Text = "21" Or lbTel6.Text = "21" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "21" Or lbTel10.Text = "41" Or lbTel11.Text = "41" Or lbTel12.Text = "41" Then
            ' goed3 is hidden again here because the feedback block above skips it on a tick where
            ' goed1a was visible. Hiding it here keeps it off the evaluation screen in that case.
            Panel1.Visible = False
            Panel2.Visible = False
            Panel1a.Visible = False
            goed3.Visible = False
            evaluatiepanel.Visible = True
        End If

        ' And binds tighter than Or, so each counter is tested together with Totaal = 40 and op >=
        ' 45. Five or more beyond 40 in op means a fail, stored as "-". The pass branch below does
        ' not test Totaal or op, so any other finished case is stored as "+".
        If lbTel1.Text = "21" And Totaal = 40 And op >= 45 Or lbTel2.Text = "21" And Totaal = 40 And op >= 45 Or lbTel3.Text = "21" And Totaal = 40 And op >= 45 Or lbTel4.Text = "21" And Totaal = 40 And op >= 45 Or lbTel5.Text = "21" And Totaal = 40 And op >= 45 Or lbTel6.Text = "21" And Totaal = 40 And op >= 45 Or lbTel7.Text = "21" And Totaal = 40 And op >= 45 Or lbTel8.Text = "21" And Totaal = 40 And op >= 45 Or lbTel9.Text = "21" And Totaal = 40 And op >= 45 Or lbTel10.Text = "41" And Totaal = 40 And op >= 45 Or lbTel11.Text = "41" And Totaal = 40 And op >= 45 Or lbTel12.Text = "41" And Totaal = 40 And op >= 45 Then
            ' tijd is set to "0" before resultaat_invoegen converts it with CInt. With this order
            ' the conversion always gets a number, and a non-numeric text would throw
            ' InvalidCastException there.
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            ' The sound comes from a fixed absolute path. If the file is not there, the player
            ' control has nothing to play, but the rest of the step still runs.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "21" Or lbTel3.Text = "21" Or lbTel4.Text = "21" Or lbTel5.Text = "21" Or lbTel6.Text = "21" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "21" Or lbTel10.Text = "41" Or lbTel11.Text = "41" Or lbTel12.Text = "41" Then
            ' Worked through: a finished exercise with Totaal 40 and op 44 fails the test above,
            ' because 44 is under 45, and lands here as "+" with Clap.wav. With op 45 it would be
            ' stored as "-" instead. A finished exercise whose Totaal is not 40 also lands here.
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            ' Both branches reset tempo and tijd to "0". They differ only in the mark and in the
            ' sound file.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' Only the first finished counter in this chain is saved, so each tick writes at most one
        ' result. The label string identifies the exercise and is passed first, followed by tbFam
        ' before tbNaam.
        If lbTel1.Text = "21" Then
            ' The save chain tests the same end strings as the "+" branch above. So whenever a
            ' save runs, voldoende and tijd were set earlier in this tick, and CInt(tijd.Text)
            ' receives 0. The leading number of each label string matches the lbTel counter it
            ' tests.
            resultaat_invoegen("1-MIN TOT 100 ALLES -- bij oefn zoals 80-50 de minsommen vormen door passend te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel2.Text = "21" Then
            resultaat_invoegen("2-MIN TOT 100 ALLES -- bij oefn zoals 50-4 de minsommen vormen door passend te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel3.Text = "21" Then
            resultaat_invoegen("3-MIN TOT 100 ALLES -- bij oefn zoals 76-40 de minsommen vormen door passend te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4-MIN TOT 100 ALLES -- bij oefn zoals 87-7 de minsommen vormen door passend te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel5.Text = "21" Then
            resultaat_invoegen("5-MIN TOT 100 ALLES -- bij oefn zoals 68-5 de minsommen vormen door passend te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel6.Text = "21" Then
            resultaat_invoegen("6-MIN TOT 100 ALLES -- bij oefn zoals 53-23 de minsommen vormen door passend te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel7.Text = "21" Then
            resultaat_invoegen("7-MIN TOT 100 ALLES -- bij oefn zoals 78-53 de minsommen vormen door passend te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel8.Text = "21" Then
            resultaat_invoegen("8-MIN TOT 100 ALLES -- bij oefn zoals 52-7 de minsommen vormen door passend te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel9.Text = "21" Then
            resultaat_invoegen("9-MIN TOT 100 ALLES -- bij oefn zoals 95-68 de minsommen vormen door passend te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel10.Text = "41" Then
            ' Exercises 10 to 12 are tested on "41" rather than "21", just as in the panel switch,
            ' the rating and the evaluation chain. A change to an end value has to be made in each
            ' of these blocks.
            resultaat_invoegen("10-MIN TOT 100 ALLES -- bij oefn zoals 28-8, 90-50, 98-68 op de passende uitkomst klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel11.Text = "41" Then
            resultaat_invoegen("11-MIN TOT 100 ALLES -- bij aftrekkingen van allerlei types op de passende uitkomst klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        ElseIf lbTel12.Text = "41" Then
            ' This label names all six targets of exercise 12. Changing a round's target in the
            ' round branches above leaves this text as it is unless it is edited here too.
            resultaat_invoegen("12-MIN TOT 100 ALLES -- op de minsommen klikken die 23, 32, 45, 54, 56, 65 als uitkomst hebben", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)
        End If

        ' The evaluation picks a picture and text from op when Totaal is 40. op 40 and 41 give
        ' picBlij, 42 to 44 give picFier, and 45 or more give picSip. op below 40, or a Totaal
        ' other than 40, matches no branch, so no picture or message is set. Pictures are only
        ' made visible here and never hidden.
        If lbTel1.Text = "21" And Totaal = 40 And op = 40 Then
            ' The message texts treat op minus 40 as the error count. For example, op 40 reads all
            ' correct, op 41 one error, and op 43 three errors with picFier.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' On a pass the pupil is sent to the next menu number, so exercise 1 points to 2. On a
            ' fail the same number is repeated.
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' The fail text repeats the exercise's own number. Its thresholds must stay the same
            ' as the op >= 45 test above, so the message and the stored "-" agree.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "21" And Totaal = 40 And op = 40 Then
            ' The tests only fall through to exercise 2 when every exercise 1 check failed. That
            ' happens when lbTel1 is not "21", or when it is "21" but Totaal is not 40 or op is
            ' below 40.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "21" And Totaal = 40 And op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "21" And Totaal = 40 And op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        ElseIf lbTel5.Text = "21" And Totaal = 40 And op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        ElseIf lbTel6.Text = "21" And Totaal = 40 And op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
        ElseIf lbTel7.Text = "21" And Totaal = 40 And op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."
        ElseIf lbTel8.Text = "21" And Totaal = 40 And op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."
        ElseIf lbTel9.Text = "21" And Totaal = 40 And op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "21" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "21" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "21" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "21" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "21" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 9."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 11."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 11."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 11."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 11."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 11."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 10."
        ElseIf lbTel11.Text = "41" And Totaal = 40 And op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 12."
        ElseIf lbTel11.Text = "41" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 12."
        ElseIf lbTel11.Text = "41" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 12."
        ElseIf lbTel11.Text = "41" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 12."
        ElseIf lbTel11.Text = "41" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 12."
        ElseIf lbTel11.Text = "41" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 11."
        ElseIf lbTel12.Text = "41" And Totaal = 40 And op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel12.Text = "41" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel12.Text = "41" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel12.Text = "41" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel12.Text = "41" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel12.Text = "41" And Totaal = 40 And op >= 45 Then
            ' A fail here means op 45 or more, the same band that the rating block stores as "-".
            ' When Totaal is not 40, no branch of this chain runs, even though that case was saved
            ' as "+".
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 12."
        End If

    End Sub

End Class
