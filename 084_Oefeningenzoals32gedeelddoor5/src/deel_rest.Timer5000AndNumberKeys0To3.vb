' Runs a division-with-remainder drill on a Windows Form. Keypad handlers check each typed digit
' against a hard-coded expected digit for the current step, and a timer handler lays out the next
' exercise. Progress is kept only in the Text of the counter labels lbTel1 to lbTel5, which are
' compared as strings, so every handler depends on those exact values. Each Klik handler tests
' lbTel1, then lbTel2, then lbTel3. The first matching value advances its counter, writes the
' digit and shows a correct marker; otherwise the error markers appear. Timer5000_Tick reads
' lbTel4 and lbTel5 to decide which exercise text to place.
Partial Public Class deel_rest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the current answer panel and fills the next exercise slot. lbTel4 selects a division
    ''' text (a : b) and lbTel5 selects a product-plus-remainder text (q x b + r). The two If chains
    ''' are independent, so both run when both counters hold a listed value, and a value outside the
    ''' lists changes no slot.
    ''' </summary>
    Private Sub Timer5000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5000.Tick
        ' Disabling first makes each tick one-shot, so the timer must be enabled again before this
        ' handler can run a second time.
        Timer5000.Enabled = False
        ' Because of ElseIf, only the first visible panel among g1, g2 and g3 is hidden on a tick,
        ' together with the raad label named on that branch.
        If g1.Visible = True Then
            g1.Visible = False : raad1.Visible = False
        ElseIf g2.Visible = True Then
            g2.Visible = False : raad2.Visible = False
        ElseIf g3.Visible = True Then
            g3.Visible = False : raad2.Visible = False
        End If
        'beoordelingsonderdeel uitschakelen
        If (lbTel4.Text = "11-" Or lbTel5.Text = "11-") Then
            ' This reset runs only when a counter reads "11-", the start of the second round. It
            ' comes before the value chains so that lb1a, set further down on the same tick, is
            ' not wiped again.
            lb1a1.Visible = False : lb1a2.Visible = False : lb1a3.Visible = False
            lb2a1.Visible = False : lb2a2.Visible = False : lb2a3.Visible = False
            lb3a1.Visible = False : lb3a2.Visible = False : lb3a3.Visible = False
            lb4a1.Visible = False : lb4a2.Visible = False : lb4a3.Visible = False
            lb5a1.Visible = False : lb5a2.Visible = False : lb5a3.Visible = False
            lb6a1.Visible = False : lb6a2.Visible = False : lb6a3.Visible = False
            lb7a1.Visible = False : lb7a2.Visible = False : lb7a3.Visible = False
            lb8a1.Visible = False : lb8a2.Visible = False : lb8a3.Visible = False
            lb9a1.Visible = False : lb9a2.Visible = False : lb9a3.Visible = False
            lb10a1.Visible = False : lb10a2.Visible = False : lb10a3.Visible = False
            ' All ten slot texts are emptied, so the second round refills them one per tick,
            ' starting from lb1a.
            lb1a.Text = "" : lb2a.Text = "" : lb3a.Text = "" : lb4a.Text = "" : lb5a.Text = "" : lb6a.Text = "" : lb7a.Text = "" : lb8a.Text = "" : lb9a.Text = "" : lb10a.Text = ""
        End If
        ' Values "2" to "10" fill slots lb2a to lb10a, and "12" to "20" fill them again after the
        ' "11-" reset, so slot k is written at value k or k+10 (e.g. "13" writes lb3a).
        If lbTel4.Text = "2" Then
            ' 32 : 6 gives 5 remainder 2, which appears among the later options as "5 x 6 + 2" in
            ' lb4.
            lb2a.Text = "32 : 6"
        ElseIf lbTel4.Text = "3" Then
            lb3a.Text = "58 : 8"
        ElseIf lbTel4.Text = "4" Then
            lb4a.Text = "27 : 6"
        ElseIf lbTel4.Text = "5" Then
            lb5a.Text = "50 : 7"
        ElseIf lbTel4.Text = "6" Then
            lb6a.Text = "23 : 5"
        ElseIf lbTel4.Text = "7" Then
            lb7a.Text = "64 : 7"
        ElseIf lbTel4.Text = "8" Then
            lb8a.Text = "48 : 8"
        ElseIf lbTel4.Text = "9" Then
            lb9a.Text = "51 : 8"
        ElseIf lbTel4.Text = "10" Then
            lb10a.Text = "76 : 9"
        ElseIf lbTel4.Text = "11-" Then
            ' At "11-" the sixteen option labels lb1 to lb16 are rewritten with
            ' product-plus-remainder forms. For example, lb8 "2 x 9 + 1" equals 19, which is the
            ' division placed in lb1a on the next line.
            lb1.Text = "6 x 6 + 4" : lb2.Text = "5 x 9 + 3" : lb3.Text = "9 x 6 + 0" : lb4.Text = "5 x 6 + 2" : lb5.Text = "4 x 6 + 3" : lb6.Text = "6 x 7 + 4" : lb7.Text = "6 x 4 + 3" : lb8.Text = "2 x 9 + 1" : lb9.Text = "8 x 7 + 2" : lb10.Text = "5 x 4 + 3" : lb11.Text = "4 x 9 + 2" : lb12.Text = "8 x 8 + 6" : lb13.Text = "7 x 7 + 1" : lb14.Text = "2 x 6 + 1" : lb15.Text = "6 x 5 + 2" : lb16.Text = "3 x 6 + 2"
            ' Round two begins in slot 1, which the values "2" to "10" never write.
            lb1a.Text = "19 : 2"
        ElseIf lbTel4.Text = "12" Then
            lb2a.Text = "27 : 4"
        ElseIf lbTel4.Text = "13" Then
            lb3a.Text = "70 : 8"
        ElseIf lbTel4.Text = "14" Then
            lb4a.Text = "40 : 6"
        ElseIf lbTel4.Text = "15" Then
            lb5a.Text = "13 : 2"
        ElseIf lbTel4.Text = "16" Then
            lb6a.Text = "54 : 9"
        ElseIf lbTel4.Text = "17" Then
            lb7a.Text = "38 : 4"
        ElseIf lbTel4.Text = "18" Then
            lb8a.Text = "20 : 3"
        ElseIf lbTel4.Text = "19" Then
            lb9a.Text = "46 : 6"
        ElseIf lbTel4.Text = "20" Then
            lb10a.Text = "48 : 5"
        End If
        ' lbTel5 runs the reverse drill: the slots get q x b + r forms and, after "11-", lb1 to
        ' lb16 hold the divisions to match against.
        If lbTel5.Text = "2" Then
            ' 6 x 5 + 2 is 32, so its partner among the later options is "32 : 5", since 32 : 5
            ' gives 6 remainder 2.
            lb2a.Text = "6 x 5 + 2"
        ElseIf lbTel5.Text = "3" Then
            lb3a.Text = "8 x 7 + 2"
        ElseIf lbTel5.Text = "4" Then
            lb4a.Text = "6 x 4 + 3"
        ElseIf lbTel5.Text = "5" Then
            lb5a.Text = "7 x 7 + 1"
        ElseIf lbTel5.Text = "6" Then
            lb6a.Text = "5 x 4 + 3"
        ElseIf lbTel5.Text = "7" Then
            lb7a.Text = "7 x 9 + 1"
        ElseIf lbTel5.Text = "8" Then
            lb8a.Text = "8 x 6 + 0"
        ElseIf lbTel5.Text = "9" Then
            lb9a.Text = "8 x 6 + 3"
        ElseIf lbTel5.Text = "10" Then
            lb10a.Text = "9 x 8 + 4"
        ElseIf lbTel5.Text = "11-" Then
            ' At "11-" the options become divisions, and lb1a gets "2 x 9 + 1" = 19, which pairs
            ' with "19 : 2" in lb8.
            lb1.Text = "40 : 6" : lb2.Text = "48 : 5" : lb3.Text = "54 : 9" : lb4.Text = "32 : 5" : lb5.Text = "27 : 4" : lb6.Text = "46 : 6" : lb7.Text = "27 : 6" : lb8.Text = "19 : 2" : lb9.Text = "58 : 8" : lb10.Text = "23 : 5" : lb11.Text = "38 : 4" : lb12.Text = "70 : 8" : lb13.Text = "50 : 7" : lb14.Text = "13 : 2" : lb15.Text = "32 : 6" : lb16.Text = "20 : 3"
            lb1a.Text = "2 x 9 + 1"
        ElseIf lbTel5.Text = "12" Then
            lb2a.Text = "4 x 6 + 3"
        ElseIf lbTel5.Text = "13" Then
            lb3a.Text = "8 x 8 + 6"
        ElseIf lbTel5.Text = "14" Then
            lb4a.Text = "6 x 6 + 4"
        ElseIf lbTel5.Text = "15" Then
            lb5a.Text = "2 x 6 + 1"
        ElseIf lbTel5.Text = "16" Then
            lb6a.Text = "9 x 6 + 0"
        ElseIf lbTel5.Text = "17" Then
            lb7a.Text = "4 x 9 + 2"
        ElseIf lbTel5.Text = "18" Then
            lb8a.Text = "3 x 6 + 2"
        ElseIf lbTel5.Text = "19" Then
            lb9a.Text = "6 x 7 + 4"
        ElseIf lbTel5.Text = "20" Then
            lb10a.Text = "5 x 9 + 3"
        End If
    End Sub

    'KLIK0
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' Key 0 tests the counters in the order lbTel1, lbTel2, lbTel3, and only the first
        ' matching branch acts. A value listed for an earlier counter therefore wins even if a
        ' later counter also waits for a 0. A correct step advances its counter, writes "0" into
        ' that step's answer label, and shows a goed marker plus goedx.
        If lbTel1.Text = "2" Then
            ' Worked trace with Klik3: at lbTel1 "1", key 3 puts "3" in t1 and moves the counter
            ' to "2". Key 0 here then puts "0" in e1 and moves it to "3".
            lbTel1.Text = "3" : e1.Text = "0" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            ' After an e2 step the counter jumps by three (8 to 11, 18 to 21, 58 to 61), skipping
            ' the values in between.
            lbTel1.Text = "11" : e2.Text = "0" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13" : e1.Text = "0" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "21" : e2.Text = "0" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53" : e1.Text = "0" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "58" Then
            lbTel1.Text = "61" : e2.Text = "0" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46" : e0.Text = "0" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66" : e0.Text = "0" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "145" Then
            lbTel2.Text = "146" : e0.Text = "0" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "109" Then
            lbTel2.Text = "110" : verschil.Text = "0" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "111" Then
            ' The rest1 step ends a group of lbTel2 steps by moving the counter on by ten, here
            ' from 111 to 121, and shows goed3 instead of goed1.
            lbTel2.Text = "121" : rest1.Text = "0" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            ' For lbTel3, an even value 2N expects the digit for restNb and moves the counter to
            ' 2N+1, so 16 writes rest8b and 32 writes rest16b. rest0y receives the same digit, and
            ' picG2 serves as the correct marker.
            lbTel3.Text = "17" : rest0y.Text = "0" : rest8b.Text = "0" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33" : rest0y.Text = "0" : rest16b.Text = "0" : picG2.Visible = True : goedx.Visible = True
        Else
            ' Any state not listed for key 0 counts as a wrong key: only the error markers are
            ' shown and no counter changes, so the next key is checked against the same step.
            fout1.Visible = True : fout1b.Visible = True : foutx.Visible = True
        End If
    End Sub
    'KLIK1
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        ' Key 1 follows the same lbTel1, lbTel2, lbTel3 order. No lbTel1 value expects a 1, so the
        ' chain starts with lbTel2.
        If lbTel2.Text = "1" Then
            lbTel2.Text = "2" : t1.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5" : t0.Text = "1" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8" : t00.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10" : verschil.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            ' 11 becomes 21, which is the same +10 jump at a rest1 step as 91 to 101 below.
            lbTel2.Text = "21" : rest1.Text = "1" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82" : t1.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85" : t0.Text = "1" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "87" Then
            lbTel2.Text = "88" : t00.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "141" Then
            lbTel2.Text = "142" : t1.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "147" Then
            lbTel2.Text = "148" : t00.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90" : verschil.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "101" : rest1.Text = "1" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            ' 10 = 2 x 5, so this step fills rest5b.
            lbTel3.Text = "11" : rest0y.Text = "1" : rest5b.Text = "1" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15" : rest0y.Text = "1" : rest7b.Text = "1" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23" : rest0y.Text = "1" : rest11b.Text = "1" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31" : rest0y.Text = "1" : rest15b.Text = "1" : picG2.Visible = True : goedx.Visible = True
        Else
            ' A wrong key gives the same outcome as for key 0, and the counters stay unchanged.
            fout1.Visible = True : fout1b.Visible = True : foutx.Visible = True
        End If
    End Sub
    'KLIK2
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        ' Key 2 has the longest chain. In its lbTel1 branches, the t1 and t2 steps show goed1, the
        ' e1 steps show goed2, and the e2 steps show goed3, as in the other keys.
        If lbTel1.Text = "31" Then
            lbTel1.Text = "32" : t1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38" : t2.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52" : t1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "57" Then
            lbTel1.Text = "58" : t2.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93" : e1.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "98" Then
            ' 98 jumps to 100, not by the +3 seen after the other e2 steps at 8, 18, 58 and 68.
            lbTel1.Text = "100" : e2.Text = "2" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22" : t1.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25" : t0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28" : t00.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "144" Then
            lbTel2.Text = "145" : t0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83" : e1.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "88" Then
            lbTel2.Text = "89" : e00.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "162" Then
            lbTel2.Text = "163" : e1.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "168" Then
            lbTel2.Text = "169" : e00.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "129" Then
            lbTel2.Text = "130" : verschil.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "131" Then
            lbTel2.Text = "141" : rest1.Text = "2" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "149" Then
            lbTel2.Text = "150" : verschil.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "151" Then
            lbTel2.Text = "161" : rest1.Text = "2" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            ' lbTel3 values 2, 4 and 6 each expect a 2, for rest1b, rest2b and rest3b in turn.
            lbTel3.Text = "3" : rest0y.Text = "2" : rest1b.Text = "2" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5" : rest0y.Text = "2" : rest2b.Text = "2" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7" : rest0y.Text = "2" : rest3b.Text = "2" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35" : rest0y.Text = "2" : rest17b.Text = "2" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37" : rest0y.Text = "2" : rest18b.Text = "2" : picG2.Visible = True : goedx.Visible = True
        Else
            fout1.Visible = True : fout1b.Visible = True : foutx.Visible = True
        End If
    End Sub
    'KLIK3
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        ' At lbTel1 "1", key 3 is the expected digit, which is the first step of the trace shown
        ' at Klik0.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2" : t1.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8" : t2.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12" : t1.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18" : t2.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63" : e1.Text = "3" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "68" Then
            ' 68 to 71 is the same +3 jump after an e2 step as 8 to 11.
            lbTel1.Text = "71" : e2.Text = "3" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62" : t1.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "67" Then
            lbTel2.Text = "68" : t00.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "121" Then
            lbTel2.Text = "122" : t1.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "124" Then
            lbTel2.Text = "125" : t0.Text = "3" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "127" Then
            lbTel2.Text = "128" : t00.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86" : e0.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30" : verschil.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "41" : rest1.Text = "3" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "189" Then
            lbTel2.Text = "190" : verschil.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "191" Then
            ' 191 jumps to 200, not to 201 as the +10 rule of the other rest1 steps would give.
            lbTel2.Text = "200" : rest1.Text = "3" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            ' 8 = 2 x 4, so the digit goes to rest4b.
            lbTel3.Text = "9" : rest0y.Text = "3" : rest4b.Text = "3" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13" : rest0y.Text = "3" : rest6b.Text = "3" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19" : rest0y.Text = "3" : rest9b.Text = "3" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25" : rest0y.Text = "3" : rest12b.Text = "3" : picG2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41" : rest0y.Text = "3" : rest20b.Text = "3" : picG2.Visible = True : goedx.Visible = True
        Else
            ' A key 3 press in any unlisted state shows the error markers and leaves all counters
            ' unchanged.
            fout1.Visible = True : fout1b.Visible = True : foutx.Visible = True
        End If
    End Sub

End Class
