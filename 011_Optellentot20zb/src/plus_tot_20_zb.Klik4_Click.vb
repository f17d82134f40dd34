' Handles a click on the Klik4 button by treating it as the answer 4 and finding the current
' exercise step in one If/ElseIf chain. The chain compares the exact text of the counter labels
' lbTel1 to lbTel6. A matching branch usually writes "4" into one answer label, moves that counter
' to its next code and shows a goed marker. Some branches also show goedx, turn Geel blocks
' magenta or hide paars blocks. A few steps instead show a message with the name from tbNaam and
' leave the counter unchanged. When nothing matches, the fout markers appear and the handler
' returns before the sound check.
Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

#Region "Handelingen tijdens verloop van het spel"
    'Klik4
    '-----
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        ' The labels are tested in the order lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, and
        ' the first match wins, so a matching value in an earlier label hides the state of every
        ' later one. For example, with lbTel1 showing "42" the first branch runs whatever lbTel2
        ' to lbTel6 hold. The tests are plain string equality, so "50-" matches only the text with
        ' the trailing dash.
        If lbTel1.Text = "42" Then                                                  '42+1=43
            ' Step 42 becomes 43 and the answer goes into termE1a1. Here paars1 to paars5 are
            ' shown, while the otherwise similar step 92 below shows only paars1 to paars4.
            lbTel1.Text = "43"
            termE1a1.Text = "4"                                                     '43-42=1
            goed2a.Visible = True                                                   'witte uitkomst-balk 
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True
        ElseIf lbTel1.Text = "44" Then                                              '44+1=45
            ' Step 44 becomes 45 with the answer in term1b1. Unlike step 42, no paars blocks
            ' change; only goed2a and goedx appear.
            lbTel1.Text = "45"
            term1b1.Text = "4"                                                      '45-44=1
            goed2a.Visible = True                                                   'goed
            goedx.Visible = True
        ElseIf lbTel1.Text = "92" Then                                              '92+1=93
            ' Same pattern as step 42: lbTel1 goes from 92 to 93 and termE1a1 receives 4.
            lbTel1.Text = "93"
            termE1a1.Text = "4"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
        ElseIf lbTel1.Text = "94" Then
            lbTel1.Text = "95"
            term1b1.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then                                              '63+1=64
            ' Step 63 becomes 64 with 4 in term1a2. Because the counter now reads 64, a second
            ' click on 4 lands in the step 64 branch just below instead of advancing again.
            lbTel1.Text = "64"
            term1a2.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "64" Then
            ' Step 64 is a hint branch that leaves lbTel1 at 64. It hides goed2a and raad4 and
            ' builds the message from whatever tbNaam holds, including empty text. Clicking 4
            ' again therefore repeats the same message.
            goed2a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel1.Text = "65" Then                                               '65+1=66
            ' Step 65 becomes 66 with 4 in term1b2. Geel4 to Geel7 are shown and turned magenta,
            ' and paars1 to paars4 are hidden; paars5 is left as it was.
            lbTel1.Text = "66"
            term1b2.Text = "4" 'goedzetten
            goed1a.Visible = True
            Geel7.Visible = True
            Geel6.Visible = True
            Geel5.Visible = True
            Geel4.Visible = True
            Geel7.BackColor = Color.Magenta
            Geel6.BackColor = Color.Magenta
            Geel5.BackColor = Color.Magenta
            Geel4.BackColor = Color.Magenta
            paars1.Visible = False
            paars2.Visible = False
            paars3.Visible = False
            paars4.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then  '83+1=84
            ' Steps 83, 84 and 85 repeat the 63, 64, 65 pattern: fill term1a2, then a hint at 84,
            ' then fill term1b2. The magenta run at step 85 is Geel2 to Geel5, two positions lower
            ' than at step 65.
            lbTel1.Text = "84"
            term1a2.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "84" Then
            goed2a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel1.Text = "85" Then                                                      '85+1=86
            lbTel1.Text = "86"
            term1b2.Text = "4" 'goedzetten
            goed1a.Visible = True
            Geel5.Visible = True
            Geel4.Visible = True
            Geel3.Visible = True
            Geel2.Visible = True
            Geel5.BackColor = Color.Magenta
            Geel4.BackColor = Color.Magenta
            Geel3.BackColor = Color.Magenta
            Geel2.BackColor = Color.Magenta
            paars1.Visible = False
            paars2.Visible = False
            paars3.Visible = False
            paars4.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "93" Then                                                  '93+1=94
            lbTel1.Text = "94"
            term1a2.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "95" Then                                                  '95+1=96
            ' Step 95 follows the step 65 pattern with the magenta run moved up to Geel5 to Geel8.
            lbTel1.Text = "96"
            term1b2.Text = "4" 'goedzetten
            goed1a.Visible = True
            Geel8.Visible = True
            Geel7.Visible = True
            Geel6.Visible = True
            Geel5.Visible = True
            Geel8.BackColor = Color.Magenta
            Geel7.BackColor = Color.Magenta
            Geel6.BackColor = Color.Magenta
            Geel5.BackColor = Color.Magenta
            paars1.Visible = False
            paars2.Visible = False
            paars3.Visible = False
            paars4.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "81" Then  '81+1=82
            ' This is reached only when lbTel1 matched none of its codes. Step 81 of lbTel2
            ' becomes 82 with 4 in term1a2, and only paars1 is shown.
            lbTel2.Text = "82"
            term1a2.Text = "4" 'goedzetten
            goed1a.Visible = True  '82
            paars1.Visible = True
        ElseIf lbTel2.Text = "85" Then
            ' Hint for lbTel2 step 85. The counter stays at 85, and goed1a, not goed2a, is hidden
            ' before the message.
            goed1a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel2.Text = "86" Then  '86+1=87
            ' Step 86 becomes 87 with 4 in term1b2. Geel2 to Geel5 turn magenta as at lbTel1 step
            ' 85, but the paars blocks are not touched here.
            lbTel2.Text = "87"
            term1b2.Text = "4" 'goedzetten
            goed2a.Visible = True  '87
            Geel5.Visible = True
            Geel4.Visible = True
            Geel3.Visible = True
            Geel2.Visible = True
            Geel5.BackColor = Color.Magenta
            Geel4.BackColor = Color.Magenta
            Geel3.BackColor = Color.Magenta
            Geel2.BackColor = Color.Magenta
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then  '43+1=44
            ' Steps 43 and 45 fill termE1a1 and term1b1. lbTel2 has no test for 44, so a 4 clicked
            ' while it shows 44 falls through to the later labels and reaches the fout markers
            ' unless one of them matches.
            lbTel2.Text = "44"
            termE1a1.Text = "4"
            goed1a.Visible = True  'goed aanzetten
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            term1b1.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" Then  '92+1 = 93
            lbTel2.Text = "93"
            termE1a1.Text = "4"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
        ElseIf lbTel2.Text = "95" Then  '95+1 = 96
            ' Step 95 becomes 96 with 4 in term1b1, and goed1a and goedx are shown.
            lbTel2.Text = "96"
            term1b1.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            ' Hint for lbTel2 step 65, with the same message as the other hint branches; goed1a is
            ' the marker that gets hidden.
            goed1a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel2.Text = "95" Then
            goed1a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel2.Text = "63" Then  '63+1=64
            lbTel2.Text = "64"
            term1a2.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "66" Then '66+1=67
            ' Step 66 becomes 67 with 4 in term1b2. Geel4 to Geel7 go magenta and paars1 to paars4
            ' are hidden, the same as lbTel1 step 65 but with goed2a as the marker.
            lbTel2.Text = "67"
            term1b2.Text = "4"
            goed2a.Visible = True
            Geel7.Visible = True
            Geel6.Visible = True
            Geel5.Visible = True
            Geel4.Visible = True
            Geel7.BackColor = Color.Magenta
            Geel6.BackColor = Color.Magenta
            Geel5.BackColor = Color.Magenta
            Geel4.BackColor = Color.Magenta
            paars1.Visible = False
            paars2.Visible = False
            paars3.Visible = False
            paars4.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "93" Then  '93+1=94
            lbTel2.Text = "94"
            term1a2.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "96" Then  '96+1=97
            ' Step 96 becomes 97 and uses Geel5 to Geel8, as lbTel1 step 95 does.
            lbTel2.Text = "97"
            term1b2.Text = "4"
            goed2a.Visible = True
            Geel8.Visible = True
            Geel7.Visible = True
            Geel6.Visible = True
            Geel5.Visible = True
            Geel8.BackColor = Color.Magenta
            Geel7.BackColor = Color.Magenta
            Geel6.BackColor = Color.Magenta
            Geel5.BackColor = Color.Magenta
            paars1.Visible = False
            paars2.Visible = False
            paars3.Visible = False
            paars4.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            ' lbTel3 is tested only when lbTel1 and lbTel2 match nothing. Its step 34 is a hint
            ' that leaves the counter alone. The step 33 branch below sets lbTel3 to 34, so a
            ' second 4 right after it shows this message.
            goed2a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel3.Text = "42" Then  '42+1=43
            ' Step 42 becomes 43 with 4 in splits2a1, and goed2b and goedx are shown.
            lbTel3.Text = "43"
            splits2a1.Text = "4" 'goedzetten
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then  '44+1=45
            lbTel3.Text = "45"
            term2a1.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" Then  '50+1=51
            ' Step 50 fills termE2a1 and shows goed3b instead of the goed2b used by the
            ' neighbouring steps.
            lbTel3.Text = "51"
            termE2a1.Text = "4"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then  '33+1=34
            lbTel3.Text = "34"
            splits2a2.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then 'NIEUWE HINT 35+1 =36
            lbTel3.Text = "36"
            term2a2.Text = "4" 'goedzetten
            goed1b.Visible = True  'goed
            goedx.Visible = True
        ElseIf lbTel3.Text = "39" Then
            ' Step 39 moves the counter to the text "40-". No test in this handler matches that
            ' text, so the next 4 at that point is decided by lbTel4 and the later labels.
            lbTel3.Text = "40-"
            term2a5.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            ' Hint for lbTel4 step 14. The step 13 branch below sets lbTel4 to 14, so a 4 clicked
            ' straight after step 13 lands here and hides goed2b.
            goed2b.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel4.Text = "42" Then  '42+1=43
            lbTel4.Text = "43"
            termE2b1.Text = "4" 'goedzetten
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" Then  '44+1=45
            lbTel4.Text = "45"
            term2a1.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "50-" Then
            ' The text "50-" becomes "50" instead of counting up, and 4 goes into termE2b2.
            lbTel4.Text = "50"
            termE2b2.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            term2b3.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then  '15+1=16
            lbTel4.Text = "16"
            term2a2.Text = "4" 'goedzetten
            goed1b.Visible = True  'goed
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            ' Step 20 becomes 21, fills term2b4 and shows goed3b.
            lbTel4.Text = "21"
            term2b4.Text = "4"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" Then  '11+1=12
            ' The lbTel5 codes ending in 1 (11, 41, 81 and onward up to 391) all put 4 in term3a1
            ' and count up by one. For example, 151 becomes 152 and shows goed1c.
            lbTel5.Text = "12" 'Onderste label
            term3a1.Text = "4" 'goedzetten            
            goed1c.Visible = True
        ElseIf lbTel5.Text = "41" Then  '41+1=42
            lbTel5.Text = "42" 'Onderste label
            term3a1.Text = "4" 'goedzetten    
            goed1c.Visible = True
        ElseIf lbTel5.Text = "81" Then  '81+1=82
            lbTel5.Text = "82" 'Onderste label
            term3a1.Text = "4" 'goedzetten    
            goed1c.Visible = True
        ElseIf lbTel5.Text = "101" Then  '101+1=102
            lbTel5.Text = "102" 'Onderste label
            term3a1.Text = "4" 'goedzetten    
            goed1c.Visible = True
        ElseIf lbTel5.Text = "111" Then  '111+1=112
            lbTel5.Text = "112" 'Onderste label
            term3a1.Text = "4" 'goedzetten    
            goed1c.Visible = True
        ElseIf lbTel5.Text = "151" Then  '151+1=152
            lbTel5.Text = "152" 'Onderste label
            term3a1.Text = "4" 'goedzetten    
            goed1c.Visible = True
        ElseIf lbTel5.Text = "211" Then  '211+1=212
            lbTel5.Text = "212" 'Onderste label
            term3a1.Text = "4" 'goedzetten    
            goed1c.Visible = True
        ElseIf lbTel5.Text = "221" Then  '221+1=222
            lbTel5.Text = "222" 'Onderste label
            term3a1.Text = "4" 'goedzetten    
            goed1c.Visible = True
        ElseIf lbTel5.Text = "241" Then  '241+1=242
            lbTel5.Text = "242" 'Onderste label
            term3a1.Text = "4" 'goedzetten    
            goed1c.Visible = True
        ElseIf lbTel5.Text = "251" Then  '251+1=252
            lbTel5.Text = "252" 'Onderste label
            term3a1.Text = "4" 'goedzetten    
            goed1c.Visible = True
        ElseIf lbTel5.Text = "301" Then  '301+1=302
            lbTel5.Text = "302" 'Onderste label
            term3a1.Text = "4" 'goedzetten    
            goed1c.Visible = True
        ElseIf lbTel5.Text = "391" Then  '391+1=392
            lbTel5.Text = "392" 'Onderste label
            term3a1.Text = "4" 'goedzetten    
            goed1c.Visible = True
        ElseIf lbTel5.Text = "12" And term3a1.Text = "3" Then
            ' These branches accept a second 4 only when term3a1 already holds a given first
            ' answer: 3 at step 12, 1 at step 102, 5 at step 152. After step 11 in this handler
            ' term3a1 reads 4, so another 4 at step 12 fails this test. No other test checks 12,
            ' so it ends in the fout markers unless an earlier label matches.
            lbTel5.Text = "13" 'Onderste label
            term3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "42" And term3a1.Text = "3" Then
            lbTel5.Text = "43" 'Onderste label
            term3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "102" And term3a1.Text = "1" Then
            lbTel5.Text = "103" 'Onderste label
            term3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "112" And term3a1.Text = "3" Then
            lbTel5.Text = "113" 'Onderste label
            term3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "152" And term3a1.Text = "5" Then
            lbTel5.Text = "153" 'Onderste label
            term3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "212" And term3a1.Text = "5" Then
            lbTel5.Text = "213" 'Onderste label
            term3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "222" And term3a1.Text = "5" Then
            lbTel5.Text = "223" 'Onderste label
            term3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "242" And term3a1.Text = "2" Then
            lbTel5.Text = "243" 'Onderste label
            term3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "252" And term3a1.Text = "2" Then
            lbTel5.Text = "253" 'Onderste label
            term3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "302" And term3a1.Text = "2" Then
            lbTel5.Text = "303" 'Onderste label
            term3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "392" And term3a1.Text = "2" Then
            lbTel5.Text = "393" 'Onderste label
            term3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True

        ElseIf lbTel5.Text = "53" Then
            ' Step 53 puts 4 in som3a1 and shows goed1c together with goedx.
            lbTel5.Text = "54" 'Onderste label
            som3a1.Text = "4" 'goedzetten       
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "58" Then
            ' Step 58 jumps to 61, not 59, writes 4 in somE3a1 and sets v6 to 14. The lbTel6 "6-"
            ' branch sets v6 to the same 14.
            lbTel5.Text = "61"
            somE3a1.Text = "4"
            v6.Text = "14"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "203" Then
            lbTel5.Text = "204" 'Onderste label
            som3a1.Text = "4" 'goedzetten       
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "208" Then
            ' Step 208 jumps three to 211 and sets v21 to 14. Because 211 has its own branch
            ' above, a following 4 would then fill term3a1 and give 212, provided no earlier label
            ' matches.
            lbTel5.Text = "211"
            somE3a1.Text = "4"
            v21.Text = "14"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "85" Then '85+1=86
            ' The codes ending in 5 (85, 115, 155, 245, 255) fill termE3a1, and the codes ending
            ' in 6 below fill termE3a2. For example, step 85 sets lbTel5 to 86, and the 86 branch
            ' then takes the next 4 to 87.
            lbTel5.Text = "86" 'Onderste label
            termE3a1.Text = "4" 'goedzetten       
            goed1c.Visible = True
        ElseIf lbTel5.Text = "115" Then '115+1=116
            lbTel5.Text = "116" 'Onderste label
            termE3a1.Text = "4" 'goedzetten       
            goed1c.Visible = True
        ElseIf lbTel5.Text = "155" Then '155+1=156
            lbTel5.Text = "156" 'Onderste label
            termE3a1.Text = "4" 'goedzetten       
            goed1c.Visible = True
        ElseIf lbTel5.Text = "245" Then '245+1=246
            lbTel5.Text = "246" 'Onderste label
            termE3a1.Text = "4" 'goedzetten       
            goed1c.Visible = True
        ElseIf lbTel5.Text = "255" Then '255+1=256
            lbTel5.Text = "256" 'Onderste label
            termE3a1.Text = "4" 'goedzetten       
            goed1c.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17" 'Onderste label
            termE3a2.Text = "4" 'goedzetten      
            goed2c.Visible = True
        ElseIf lbTel5.Text = "46" Then
            lbTel5.Text = "47" 'Onderste label
            termE3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "86" Then
            lbTel5.Text = "87" 'Onderste label
            termE3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "106" Then
            lbTel5.Text = "107" 'Onderste label
            termE3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "216" Then
            lbTel5.Text = "217" 'Onderste label
            termE3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "226" Then
            lbTel5.Text = "227" 'Onderste label
            termE3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "306" Then
            lbTel5.Text = "307" 'Onderste label
            termE3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "396" Then
            lbTel5.Text = "397" 'Onderste label
            termE3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True
        ElseIf lbTel5.Text = "82" Then
            ' Step 82 puts 4 in term3a2 without checking term3a1. Step 81 above sets lbTel5 to 82,
            ' so two clicks on 4 in a row take 81 to 83.
            lbTel5.Text = "83" 'Onderste label
            term3a2.Text = "4" 'goedzetten       
            goed2c.Visible = True

        ElseIf lbTel6.Text = "6-" Then
            ' lbTel6 is tested last, only when lbTel1 to lbTel5 match nothing. Its "6-" text
            ' becomes "7", somE3b1 gets 4 and v6 is set to 14.
            lbTel6.Text = "7" 'Onderste label 
            somE3b1.Text = "4" 'goedzetten       
            v6.Text = "14"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21-" Then
            ' "21-" becomes "22" and sets v21 to 14, the same value lbTel5 step 208 writes.
            lbTel6.Text = "22"
            somE3b1.Text = "4"
            v21.Text = "14"
            goed2c.Visible = True
            goedx.Visible = True


        Else 'aanzetten fout en foutx
            ' Any state not listed above counts as a wrong 4. fout1a, fout1b, fout1c and foutx all
            ' appear no matter which exercise is active. Nothing else changes, and Exit Sub skips
            ' the sound step.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' A visible aan picture acts as the sound-on switch. This check runs after every branch
        ' except wrong answers, including hints, so the same sound file is set on each such click
        ' while sound is on.
        If aan.Visible = True Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed2.wav")
        End If
    End Sub
#End Region
End Class
