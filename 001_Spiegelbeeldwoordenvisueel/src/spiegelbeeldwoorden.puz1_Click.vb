' Handles clicks on the puz1 control of a Windows Forms puzzle form, using the text of four
' counter labels, lbTel1 to lbTel4, as its step state. Each click looks for the first counter
' whose current text is one of the listed values. It then moves that counter forward, writes a
' vowel (or "ij") into one of the four slots puz2a, puz3a, puz2b or puz3b, and hides fout1 and
' raad3. When no counter holds a listed value the click counts as wrong, and fout1 and foutx are
' shown instead. Afterwards a sound file is set on audio, but only when a step was taken and aan
' is visible.
Partial Public Class spiegelbeeldwoorden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one If/ElseIf chain, so at most one branch fires per click, and the counters are tested
    ''' in a fixed order: lbTel1 first, then lbTel2, lbTel3 and lbTel4. An earlier counter therefore
    ''' wins: with lbTel1 at "2" and lbTel2 at "2", only lbTel1 moves to "3" and puz2a gets "a".
    ''' Comparisons are plain string equality, so text such as " 2" or "02", or an empty label,
    ''' matches no branch.
    ''' </summary>
    Private Sub puz1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz1.Click
        If lbTel1.Text = "2" Then
            ' For lbTel1 the last digit picks the slot: 2 fills puz2a, 3 fills puz3a, 6 fills
            ' puz2b and 7 fills puz3b, while the tens digit decides which letter is written. Two
            ' clicks in a row fill a pair: from "2" a click writes puz2a and leaves "3", and the
            ' next click writes puz3a and leaves "4".
            lbTel1.Text = "3"
            puz2a.Text = "a"
            ' Every match branch hides fout1 and raad3, which clears an error shown by an earlier
            ' wrong click; the audio test at the end relies on fout1 being hidden here.
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "3" Then
            ' After this step lbTel1 is "4", which no lbTel1 branch reads, so a further click with
            ' no other counter matching drops into the Else branch and shows the error labels.
            lbTel1.Text = "4"
            puz3a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            puz2b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            puz3b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            puz2b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            puz3b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "22" Then
            ' The twenties repeat the letters of the first group: all four slots get "a" again,
            ' just as for the values 2, 3, 6 and 7.
            lbTel1.Text = "23"
            puz2a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            puz3a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            puz2b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            puz3b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "33" Then
            ' In the thirties only 33 and 37 are listed for lbTel1, so lbTel1 at "32" or "36"
            ' writes nothing itself and falls through to the other counters or to Else; only puz3a
            ' and puz3b receive "e" in this group.
            lbTel1.Text = "34"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            puz3b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            puz2b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            puz3b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "52" Then
            ' In the fifties the pattern is reversed: only 52 and 56 are listed, so only puz2a and
            ' puz2b receive "i". The values "53" and "57" left behind have no lbTel1 branch.
            lbTel1.Text = "53"
            puz2a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "56" Then
            lbTel1.Text = "57"
            puz2b.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            puz2a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            puz3a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "66" Then
            lbTel1.Text = "67"
            puz2b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "67" Then
            lbTel1.Text = "68"
            puz3b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "73" Then
            ' The seventies again list only the values ending in 3 and 7, so lbTel1 writes puz3a
            ' and puz3b here but never puz2a or puz2b.
            lbTel1.Text = "74"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "77" Then
            lbTel1.Text = "78"
            puz3b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "86" Then
            lbTel1.Text = "87"
            puz2b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "87" Then
            lbTel1.Text = "88"
            puz3b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "96" Then
            lbTel1.Text = "97"
            puz2b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "97" Then
            lbTel1.Text = "98"
            puz3b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False

            'tel2      
        ElseIf lbTel2.Text = "2" Then
            ' lbTel2 is reached only when lbTel1 matched no value. It has one step per ten: last
            ' digit 2 writes puz2a and last digit 5 writes puz2b, and it never writes puz3a or
            ' puz3b. Example: lbTel2 at "15" becomes "16" and puz2b gets "i".
            lbTel2.Text = "3"
            puz2a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            puz2a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            puz2a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            puz2a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            puz2a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            puz2a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            puz2b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            puz2b.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            puz2b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            puz2b.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            puz2b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            puz2b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            puz2b.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76"
            puz2b.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86"
            puz2b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "95" Then
            lbTel2.Text = "96"
            puz2b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False

            'tel3
        ElseIf lbTel3.Text = "22" Then
            ' lbTel3 uses last digit 2 for puz2a, 3 for puz3a, 6 for puz2b and 7 for puz3b, but
            ' only in some tens. Here puz2a gets the two-letter text "ij", which is also written
            ' at lbTel3 "26"; every other branch writes a single letter.
            lbTel3.Text = "23"
            puz2a.Text = "ij"
            raad3.Visible = False
            fout1.Visible = False
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            puz2a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "3" Then
            ' None of the values left by lbTel3's puz2a steps ("23", "63", "73") is read by these
            ' puz3a branches. Within this handler, a puz2a step and a puz3a step of lbTel3 are
            ' therefore never chained the way lbTel1's are.
            lbTel3.Text = "4"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            puz3a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            puz3a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
            'tel3b
        ElseIf lbTel3.Text = "26" Then
            ' This step moves lbTel3 by two, from "26" to "28", unlike the one-step moves around
            ' it. No lbTel3 branch reads "27" or "28", so the next click with lbTel3 at "28"
            ' depends on the other counters.
            lbTel3.Text = "28"
            puz2b.Text = "ij"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67"
            puz2b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "76" Then
            lbTel3.Text = "77"
            puz2b.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            puz3b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            puz3b.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            puz3b.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            puz3b.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "58"
            puz3b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "87" Then
            lbTel3.Text = "88"
            puz3b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "97" Then
            lbTel3.Text = "98"
            puz3b.Text = "u"
            fout1.Visible = False
            raad3.Visible = False

            'tel4
        ElseIf lbTel4.Text = "2" Then
            ' lbTel4 is the last counter tested and follows the same digit-to-slot rule as lbTel1:
            ' 2, 3, 6 and 7 select puz2a, puz3a, puz2b and puz3b. Each lbTel4 value appears in
            ' only one branch, so the order of its groups does not change which branch fires.
            lbTel4.Text = "3"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "22" Then
            ' Here lbTel4 jumps from "22" to "24", skipping "23". This handler has no lbTel4
            ' branch for "23" or "24", so this puz2a step is not followed by a puz3a step. The
            ' same two-step jump occurs at "32", "72", "26", "36" and "76".
            lbTel4.Text = "24"
            puz2a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "34"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53"
            puz2a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "62" Then
            lbTel4.Text = "63"
            puz2a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "63" Then
            lbTel4.Text = "64"
            puz3a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "74"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "83" Then
            lbTel4.Text = "84"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "93" Then
            lbTel4.Text = "94"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False

            'tel4b
        ElseIf lbTel4.Text = "6" Then
            ' The puz2b and puz3b steps of lbTel4 pair up like lbTel1's: from "6", two clicks
            ' write "e" into puz2b and then puz3b, and leave "8".
            lbTel4.Text = "7"
            puz2b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            puz3b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            puz2b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            puz3b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "66" Then
            lbTel4.Text = "67"
            puz2b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "67" Then
            lbTel4.Text = "68"
            puz3b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "28"
            puz2b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "38"
            puz2b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            puz2b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "56" Then
            lbTel4.Text = "57"
            puz2b.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "76" Then
            lbTel4.Text = "78"
            puz2b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False

            'tel4c
        ElseIf lbTel4.Text = "57" Then
            ' This branch reads the value left by the "56" step above. Two clicks from "56"
            ' therefore write puz2b "u" and then puz3b "i", and leave lbTel4 at "58".
            lbTel4.Text = "58"
            puz3b.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "87" Then
            lbTel4.Text = "88"
            puz3b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "97" Then
            lbTel4.Text = "98"
            puz3b.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        Else
            ' Else is reached only when none of the four counters holds a listed value. No counter
            ' or slot changes, and both error labels are shown. foutx is set only here in this
            ' handler; the match branches hide fout1 and raad3 but leave foutx as it is.
            fout1.Visible = True
            foutx.Visible = True
        End If

        ' Every match branch sets fout1.Visible to False and the Else sets it to True. After the
        ' chain, this test is therefore true exactly when a step was taken and aan is visible. A
        ' wrong click, or a hidden aan, leaves audio.URL unchanged.
        If aan.Visible = True AndAlso fout1.Visible = False Then
            ' Assigns a fixed absolute file path to audio.URL. Because the path is written into
            ' the code, using a sound file at another location means changing this line.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If

    End Sub

End Class
