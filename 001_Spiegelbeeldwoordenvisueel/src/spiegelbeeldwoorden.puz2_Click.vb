' Handles a click on puz2 in a step-driven letter puzzle. Four labels, lbTel1 through lbTel4, hold
' the current step as text, and the click acts on the first counter whose text matches a listed
' step. A match advances that counter and writes one letter into one of the puz letter boxes. It
' also hides fout1 and, on some steps, shows goed1 or goed2 together with goedx. Any other state
' shows fout1 and foutx and leaves the counters and letters alone, and a sound file is played
' afterwards only if aan is visible and fout1 stayed hidden.
Partial Public Class spiegelbeeldwoorden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One ElseIf chain decides the whole click, so each click advances at most one counter and
    ''' writes at most one letter. The counters are compared as strings, so text such as "08" or "
    ''' 8" would not match "8" and would fall through to the error branch.
    ''' </summary>
    Private Sub puz2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles puz2.Click

        ' lbTel1 is tested first. The other counters are consulted only when lbTel1 holds none of
        ' the values listed for it, so if lbTel1 is "1" and lbTel2 is "31", only lbTel1 moves, to
        ' "2".
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            puz1a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "8" Then
            ' A step ending in 8 jumps to the next value ending in 1, here from 8 to 11, skipping
            ' 9 and 10. The "11" branch below then answers the following click by writing "l" into
            ' puz1a.
            lbTel1.Text = "11"
            puz4b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
            ' Branches that write puz4a or puz3a show goed1, and branches that write puz4b or
            ' puz3b show goed2, each together with goedx. Branches that fill puz1a, puz1b, puz2a
            ' or puz2b show no goed marker.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            ' Steps 72 and 76 are the only steps in this handler that write into puz2a and puz2b.
            puz2a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "76" Then
            lbTel1.Text = "77"
            puz2b.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            puz1a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            puz1a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            puz1a.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            puz1a.Text = "d"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            puz1a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            puz1b.Text = "m"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            puz1b.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "55" Then
            lbTel1.Text = "56"
            puz1b.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "24" Then
            ' Letters come in pairs across two clicks. At 24 the click writes "m" into puz4a and
            ' moves to 25, and at 25 the branch above writes the same "m" into puz1b and moves to
            ' 26. The pairs 44/45 with "n" and 54/55 with "t" work the same way.
            lbTel1.Text = "25"
            puz4a.Text = "m"
            fout1.Visible = False
            raad3.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            puz4a.Text = "n"
            fout1.Visible = False
            ' From this branch on, several branches hide only fout1 and leave raad3 as it is.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            puz4a.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            ' The jumps continue as 18 to 21, 28 to 31 and so on, up to 98 to 101, so the counter
            ' text can reach three digits. No lbTel1 branch lists 101, so once lbTel1 reaches it,
            ' later clicks pass on to the lbTel2 tests.
            lbTel1.Text = "21"
            puz4b.Text = "l"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "31"
            puz4b.Text = "n"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "41"
            puz4b.Text = "r"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "68" Then
            lbTel1.Text = "71"
            puz4b.Text = "p"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "88" Then
            lbTel1.Text = "91"
            puz4b.Text = "d"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "98" Then
            lbTel1.Text = "101"
            puz4b.Text = "l"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

            '####################################'

        ElseIf lbTel2.Text = "31" Then
            ' This block runs only when lbTel1 holds an unlisted value, such as "2" after its
            ' first step or "101" after its last.
            lbTel2.Text = "32"
            puz1a.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            puz1a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            puz1a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            puz1a.Text = "k"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            puz1a.Text = "g"
            fout1.Visible = False
            raad3.Visible = False
            'VP3
        ElseIf lbTel2.Text = "3" Then
            ' For lbTel2, steps ending in 3 write into puz3a and show goed1, and steps ending in 4
            ' copy the same letter into puz1b. For example, at 3 the click writes "t" into puz3a,
            ' and at 4 the next click writes "t" into puz1b.
            lbTel2.Text = "4"
            puz3a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            puz3a.Text = "l"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            puz3a.Text = "s"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            puz3a.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            puz3a.Text = "l"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            puz1b.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            puz1b.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            puz1b.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            puz1b.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95"
            puz1b.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "36" Then
            ' A lbTel2 step ending in 6 jumps to the next value ending in 1. For example, 36 moves
            ' to 41, whose branch above writes "n" into puz1a, and the same "n" returns at 46 for
            ' puz3b.
            lbTel2.Text = "41"
            puz3b.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "51"
            puz3b.Text = "n"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "61"
            puz3b.Text = "l"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "66" Then
            lbTel2.Text = "71"
            puz3b.Text = "k"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "76" Then
            lbTel2.Text = "81"
            puz3b.Text = "g"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

            '############################' 3
        ElseIf lbTel3.Text = "1" Then
            ' lbTel3 is tested only when neither lbTel1 nor lbTel2 holds one of its listed values.
            lbTel3.Text = "2"
            puz1a.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            puz1a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            puz1a.Text = "g"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            puz4a.Text = "l"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            ' This step jumps by two, from 23 to 25. The next click is answered by the 25 branch
            ' below, which writes into puz1b the same "n" just placed in puz3a.
            lbTel3.Text = "25"
            puz3a.Text = "n"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            puz4a.Text = "r"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            puz4a.Text = "l"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            puz4a.Text = "r"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            puz4a.Text = "g"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "85"
            puz4a.Text = "r"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            puz1b.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            puz1b.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            puz1b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            puz1b.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56"
            puz1b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76"
            puz1b.Text = "g"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            puz1b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "8" Then
            ' As with lbTel1, a step ending in 8 moves to the next value ending in 1. Step 98 goes
            ' to 101, which no lbTel3 branch lists.
            lbTel3.Text = "11"
            puz4b.Text = "p"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "68" Then
            lbTel3.Text = "71"
            puz4b.Text = "r"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "98" Then
            lbTel3.Text = "101"
            puz4b.Text = "g"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

            '############################' 4
        ElseIf lbTel4.Text = "1" Then
            ' lbTel4 is the last counter tested. If it also holds no listed value, the Else branch
            ' reports an error.
            lbTel4.Text = "2"
            puz1a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            puz1a.Text = "m"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            puz1a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            puz1a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            puz1a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "92"
            puz1a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            puz4a.Text = "r"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            ' Step 24 writes into puz3a instead of puz4a, and steps 38 and 78 below write into
            ' puz3b. The goed marker still follows the a or b side of the box written.
            puz3a.Text = "l"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "55"
            puz4a.Text = "l"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "84" Then
            lbTel4.Text = "85"
            puz4a.Text = "r"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            puz1b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            puz1b.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "55" Then
            lbTel4.Text = "56"
            puz1b.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "85" Then
            lbTel4.Text = "86"
            puz1b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "11"
            puz4b.Text = "r"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "38" Then
            lbTel4.Text = "41"
            puz3b.Text = "m"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "51"
            puz4b.Text = "l"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "68" Then
            lbTel4.Text = "71"
            puz4b.Text = "r"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "78" Then
            lbTel4.Text = "81"
            puz3b.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "98" Then
            lbTel4.Text = "101"
            puz4b.Text = "r"
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' This branch is reached when no counter holds a listed step. Counters and letters
            ' stay unchanged, so repeating the click in the same state lands here again. This
            ' handler only ever sets foutx and goedx visible and never hides them.
            fout1.Visible = True
            foutx.Visible = True
        End If
        '############ Geluiden # Goed ####################



        If aan.Visible = True AndAlso fout1.Visible = False Then
            ' Every matched branch hides fout1 and the Else branch shows it. So while aan is
            ' visible, this fixed, absolute path to a wave file is assigned to audio.URL after
            ' every matched click and never after an unmatched one.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If

    End Sub
End Class
