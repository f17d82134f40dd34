' Click handlers for the tiles puz5 to puz10 drive a step-by-step letter puzzle whose position is
' kept only in the text of three labels: lbTel1, lbTel2 and lbTel3. Each handler checks those
' labels against fixed step values in order: lbTel1 first, then lbTel2, then lbTel3. The first
' match writes one letter into one of the puz1a to puz9a labels and moves that label to its next
' step. A plain step also hides fout1 and raad3, while a few steps jump the label further ahead
' and show goed1 or goed2 together with goedx. A click that matches nothing shows fout1 and foutx,
' and puz5 to puz9 then set audio1.URL to one fixed sound file whenever aan is visible.
Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Step values are compared as exact strings, so a label holding "015" or " 15" matches no case
    ''' and the click falls through to the error branch. The whole chain is one If/ElseIf block, so
    ''' one click runs at most one step, even where two steps have consecutive values.
    ''' </summary>
    Private Sub puz5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz5.Click
        ' Example: with lbTel1 showing "15", a puz5 click sets it to "16", puts "w" in puz5a and
        ' hides fout1 and raad3. A second click finds no lbTel1 case for "16" in this handler and
        ' goes on to the lbTel2 and lbTel3 tests.
        If lbTel1.Text = "15" Then
            lbTel1.Text = "16" : puz5a.Text = "w" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25" : puz4a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35" : puz4a.Text = "r" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55" : puz4a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75" : puz4a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "75" Then
            lbTel1.Text = "76" : puz5a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "102" Then
            lbTel1.Text = "103" : puz2a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "116" Then
            lbTel1.Text = "117" : puz6a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "127" Then
            lbTel1.Text = "128" : puz7a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "135" Then
            lbTel1.Text = "136" : puz5a.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "147" Then
            lbTel1.Text = "148" : puz7a.Text = "a" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "148" Then
            lbTel1.Text = "149" : puz8a.Text = "a" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "155" Then
            lbTel1.Text = "156" : puz5a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "165" Then
            lbTel1.Text = "166" : puz5a.Text = "w" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "171" Then
            lbTel1.Text = "172" : puz1a.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "181" Then
            lbTel1.Text = "182" : puz1a.Text = "n" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "195" Then
            lbTel1.Text = "196" : puz5a.Text = "w" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3" : puz2a.Text = "r" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "35" Then
            ' This step jumps from "35" straight to "41" instead of to the next number. Unlike a
            ' plain step, it shows goed2 and goedx and does not hide fout1 or raad3, so those
            ' indicators stay as they were.
            lbTel2.Text = "41" : puz5a.Text = "t" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            ' This is the same kind of jump, from "46" to "51", but it shows goed1 where the other
            ' jumps show goed2.
            lbTel2.Text = "51" : puz6a.Text = "n" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54" : puz3a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72" : puz1a.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "95" Then
            lbTel2.Text = "96" : puz5a.Text = "i" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "103" Then
            lbTel2.Text = "104" : puz3a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "112" Then
            lbTel2.Text = "113" : puz2a.Text = "a" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "113" Then
            lbTel2.Text = "114" : puz3a.Text = "a" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "121" Then
            lbTel2.Text = "122" : puz1a.Text = "r" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "136" Then
            lbTel2.Text = "137" : puz6a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "137" Then
            lbTel2.Text = "138" : puz7a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "143" Then
            lbTel2.Text = "144" : puz3a.Text = "i" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "147" Then
            lbTel2.Text = "148" : puz7a.Text = "i" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "154" Then
            lbTel2.Text = "155" : puz4a.Text = "i" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "163" Then
            lbTel2.Text = "164" : puz3a.Text = "i" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "176" Then
            lbTel2.Text = "177" : puz6a.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "185" Then
            lbTel2.Text = "186" : puz5a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3" : puz2a.Text = "c" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12" : puz1a.Text = "n" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24" : puz3a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "38" Then
            ' This is a jump step for lbTel3, from "38" to "41", with goed2 and goedx shown. puz6
            ' answers the same value "38" for lbTel1 with the identical result.
            lbTel3.Text = "41" : puz8a.Text = "w" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43" : puz2a.Text = "c" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52" : puz1a.Text = "f" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62" : puz1a.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "104" Then
            lbTel3.Text = "105" : puz4a.Text = "w" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "114" Then
            lbTel3.Text = "115" : puz4a.Text = "n" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "121" Then
            lbTel3.Text = "122" : puz1a.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "133" Then
            lbTel3.Text = "134" : puz3a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "138" Then
            lbTel3.Text = "141" : puz8a.Text = "e" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "142" Then
            lbTel3.Text = "143" : puz2a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "143" Then
            lbTel3.Text = "144" : puz3a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "146" Then
            lbTel3.Text = "147" : puz6a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "151" Then
            lbTel3.Text = "152" : puz1a.Text = "h" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "161" Then
            lbTel3.Text = "162" : puz1a.Text = "n" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "183" Then
            lbTel3.Text = "184" : puz3a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "191" Then
            lbTel3.Text = "192" : puz1a.Text = "r" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "196" Then
            ' This is the highest value written in this file: "196" jumps to "200" and shows goed2
            ' and goedx. No handler here has a case for "200" on any label.
            lbTel3.Text = "200" : puz6a.Text = "r" : goed2.Visible = True : goedx.Visible = True
        Else
            ' None of the three labels holds a step this tile answers. The error indicators
            ' appear, no counter or letter changes, and the same step can be tried again with
            ' another tile.
            fout1.Visible = True : foutx.Visible = True
        End If
        ' This check runs after every branch, including the error branch. When aan is visible, the
        ' same goed1.wav path is assigned to audio1.URL after right and wrong clicks alike.
        If aan.Visible = True Then
            ' The concatenation gives one fixed absolute path on drive C, the same in every
            ' handler of this file.
            audio1.URL = "C:" & "\" & "Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub

    ''' <summary>
    ''' This handler uses the same scheme as puz5_Click with its own step table. A step value can
    ''' belong to a different label in each tile. For example, lbTel2 "42" is answered here, while
    ''' lbTel3 "42" is answered by puz5, and both set puz2a to "c".
    ''' </summary>
    Private Sub puz6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz6.Click
        If lbTel1.Text = "14" Then
            lbTel1.Text = "15" : puz4a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "38" Then
            ' This is a jump step: lbTel1 "38" goes to "41" and shows goed2 and goedx instead of
            ' hiding the error and hint indicators.
            lbTel1.Text = "41" : puz8a.Text = "w" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72" : puz1a.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "105" Then
            lbTel1.Text = "106" : puz5a.Text = "j" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "114" Then
            lbTel1.Text = "115" : puz4a.Text = "i" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "144" Then
            lbTel1.Text = "145" : puz4a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "153" Then
            ' "153" and "154" are consecutive steps on the same tile, so two separate puz6 clicks
            ' are needed: the first fills puz3a and the second fills puz4a.
            lbTel1.Text = "154" : puz3a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "154" Then
            lbTel1.Text = "155" : puz4a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "178" Then
            lbTel1.Text = "179" : puz8a.Text = "r" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "187" Then
            lbTel1.Text = "188" : puz7a.Text = "j" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "192" Then
            lbTel1.Text = "193" : puz2a.Text = "i" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43" : puz2a.Text = "c" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74" : puz3a.Text = "r" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "102" Then
            lbTel2.Text = "103" : puz2a.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "117" Then
            ' This is a jump step: lbTel2 "117" goes to "121", fills puz7a and shows goed2 and
            ' goedx.
            lbTel2.Text = "121" : puz7a.Text = "d" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "123" Then
            lbTel2.Text = "124" : puz3a.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "138" Then
            ' This is a jump step: lbTel2 "138" goes to "141", fills puz8a and shows goed2 and
            ' goedx.
            lbTel2.Text = "141" : puz8a.Text = "r" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "142" Then
            lbTel2.Text = "143" : puz2a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "146" Then
            lbTel2.Text = "147" : puz6a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "151" Then
            lbTel2.Text = "152" : puz1a.Text = "r" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "166" Then
            lbTel2.Text = "167" : puz6a.Text = "a" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "175" Then
            lbTel2.Text = "176" : puz5a.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5" : puz4a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15" : puz4a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38" : puz7a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "107" Then
            lbTel3.Text = "108" : puz7a.Text = "i" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "111" Then
            lbTel3.Text = "112" : puz1a.Text = "w" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "127" Then
            lbTel3.Text = "128" : puz7a.Text = "d" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "131" Then
            lbTel3.Text = "132" : puz1a.Text = "n" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "162" Then
            lbTel3.Text = "163" : puz2a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "167" Then
            lbTel3.Text = "168" : puz7a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "181" Then
            lbTel3.Text = "182" : puz1a.Text = "f" : fout1.Visible = False : raad3.Visible = False
        Else
            ' This is the no-match branch. It shows fout1 and foutx and leaves every counter and
            ' letter as it was.
            fout1.Visible = True : foutx.Visible = True
        End If
        ' This check runs regardless of the branch taken, so a wrong click also sets the sound
        ' when aan is visible.
        If aan.Visible = True Then
            audio1.URL = "C:" & "\" & "Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub

    ''' <summary>
    ''' This handler has a short step table in the same first-match order. lbTel2 has a single case
    ''' here, and most cases belong to lbTel1 and lbTel3.
    ''' </summary>
    Private Sub puz7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz7.Click
        If lbTel1.Text = "32" Then
            lbTel1.Text = "33" : puz2a.Text = "c" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "113" Then
            lbTel1.Text = "114" : puz3a.Text = "n" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "143" Then
            lbTel1.Text = "144" : puz3a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "158" Then
            lbTel1.Text = "159" : puz8a.Text = "a" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "175" Then
            lbTel1.Text = "176" : puz5a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "184" Then
            lbTel1.Text = "185" : puz4a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75" : puz4a.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "35" Then
            ' "35" and "36" are consecutive lbTel3 steps on the same tile. Each needs its own puz7
            ' click, filling puz5a and then puz6a.
            lbTel3.Text = "36" : puz5a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37" : puz6a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "103" Then
            lbTel3.Text = "104" : puz3a.Text = "u" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "132" Then
            lbTel3.Text = "133" : puz2a.Text = "i" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "166" Then
            lbTel3.Text = "167" : puz6a.Text = "r" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "185" Then
            lbTel3.Text = "186" : puz5a.Text = "t" : fout1.Visible = False : raad3.Visible = False
        Else
            ' This is the no-match branch. It shows fout1 and foutx without changing any step.
            fout1.Visible = True : foutx.Visible = True
        End If
        ' The sound is assigned after both success and error branches whenever aan is visible.
        If aan.Visible = True Then
            audio1.URL = "C:" & "\" & "Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub

    ''' <summary>
    ''' Only lbTel1 and lbTel3 are read here. A pending lbTel2 step alone can never match this tile
    ''' and always leads to the error branch.
    ''' </summary>
    Private Sub puz8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz8.Click
        If lbTel1.Text = "142" Then
            lbTel1.Text = "143" : puz2a.Text = "i" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "173" Then
            lbTel1.Text = "174" : puz3a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "174" Then
            lbTel1.Text = "175" : puz4a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "179" Then
            ' This is the only branch in the file that writes puz9a: lbTel1 "179" goes to "180"
            ' and sets it to "e".
            lbTel1.Text = "180" : puz9a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "106" Then
            lbTel3.Text = "107" : puz6a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        Else
            ' This is the no-match branch. It shows fout1 and foutx without changing any step.
            fout1.Visible = True : foutx.Visible = True
        End If
        ' The sound assignment follows every branch when aan is visible.
        If aan.Visible = True Then
            audio1.URL = "C:" & "\" & "Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub

    ''' <summary>
    ''' This handler answers exactly one step, lbTel1 "178". Any other state, including every lbTel2
    ''' and lbTel3 value, ends in the error branch.
    ''' </summary>
    Private Sub puz9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz9.Click
        If lbTel1.Text = "178" Then
            ' The result matches the puz6 case for the same value, so clicking puz9 instead of
            ' puz6 at this step gives the same counter and letter.
            lbTel1.Text = "179" : puz8a.Text = "r" : fout1.Visible = False : raad3.Visible = False
        Else
            ' This is the no-match branch. It shows fout1 and foutx without changing any step.
            fout1.Visible = True : foutx.Visible = True
        End If
        ' The sound is assigned whether or not the single step matched.
        If aan.Visible = True Then
            audio1.URL = "C:" & "\" & "Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub

    ''' <summary>
    ''' This handler has no step table. Every click shows fout1 and foutx, no counter or letter
    ''' changes, and unlike the other handlers in this file it never assigns audio1.URL.
    ''' </summary>
    Private Sub puz10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz10.Click
        fout1.Visible = True : foutx.Visible = True
    End Sub

End Class
