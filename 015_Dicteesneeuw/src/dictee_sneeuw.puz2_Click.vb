' Handles clicks on puz2 by advancing a text-based step counter and writing one letter into one of
' the controls puz1a to puz9a. Three counters, lbTel1, lbTel2 and lbTel3, are tested in that
' order, and the first one whose text equals a listed value decides the step, so one click changes
' at most one counter and one letter. A step either adds one to the counter and hides fout1 and
' raad3, or jumps the counter to a value ending in 1 (or to 200) and shows goed1 or goed2 together
' with goedx. If no listed value matches, the click shows fout1 and foutx and leaves every counter
' unchanged. Afterwards, whatever branch ran, audio1 is given a sound file path when aan is
' visible.
Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every test is an exact string comparison on a counter's Text, so a value such as "016" or
    ''' one with spaces matches nothing and falls to the Else branch. The counters carry the state
    ''' from one click to the next, and a click only advances when a counter already holds one of
    ''' these exact strings.
    ''' </summary>
    Private Sub puz2_Click(sender As Object, e As EventArgs) Handles puz2.Click


        ' lbTel1 is tested first, so while its text equals any value listed in this block, lbTel2
        ' and lbTel3 are never consulted.
        If lbTel1.Text = "1" Then
            ' Plain step: the counter moves up by one and fout1 is hidden, undoing what an earlier
            ' unmatched click showed in the Else branch.
            lbTel1.Text = "2"
            puz1a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "16" Then
            ' Jump step: 16 becomes 21 rather than 17, and goed2 with goedx is shown; no branch in
            ' this handler hides them again.
            lbTel1.Text = "21"
            puz6a.Text = "s"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "31"
            puz5a.Text = "w"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            puz7a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "51"
            puz5a.Text = "w"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "55" Then
            lbTel1.Text = "61"
            puz5a.Text = "w"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "61" Then
            ' Because this is one ElseIf chain, a counter at 55 moves to 61 on one click and only
            ' reaches 62 on the next click; the 61 test is not re-run within the same click.
            lbTel1.Text = "62"
            puz1a.Text = "g"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "76" Then
            lbTel1.Text = "77"
            puz6a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            puz1a.Text = "d"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            puz2a.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "101" Then
            lbTel1.Text = "102"
            puz1a.Text = "d"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "117" Then
            ' 117 jumps to 121, so the values 118 to 120 have no branch for lbTel1.
            lbTel1.Text = "121"
            puz7a.Text = "w"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "128" Then
            lbTel1.Text = "131"
            puz8a.Text = "w"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "132" Then
            lbTel1.Text = "133"
            puz2a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "136" Then
            lbTel1.Text = "137"
            puz6a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = "141" Then
            lbTel1.Text = "142"
            puz1a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "157" Then
            lbTel1.Text = "158"
            puz7a.Text = "m"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "164" Then
            lbTel1.Text = "165"
            puz4a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "176" Then
            lbTel1.Text = "177"
            puz6a.Text = "w"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = "185" Then
            lbTel1.Text = "186"
            puz5a.Text = "w"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf lbTel1.Text = "197" Then
            ' Final lbTel1 step: 197 jumps to 200, which no branch tests, so once lbTel1 reads 200
            ' its block is skipped and later clicks fall through to the lbTel2 tests.
            lbTel1.Text = "200"
            puz7a.Text = "n"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            ' Reached only when lbTel1 matches none of its listed values, for example after it has
            ' reached 200; lbTel2 then goes through the same two kinds of step, here 5 jumping to
            ' 11 with goed1 and goedx shown.
            lbTel2.Text = "11"
            puz5a.Text = "f"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            puz1a.Text = "m"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            puz1a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            puz1a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            puz2a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "71"
            puz5a.Text = "t"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            puz2a.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "91"
            puz5a.Text = "i"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "96" Then
            ' 96 jumps to 101, and the next click takes the separate 101 branch below to reach
            ' 102; this branch is independent of the lbTel1 branch with the same text because each
            ' block reads only its own counter.
            lbTel2.Text = "101"
            puz6a.Text = "t"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "101" Then
            lbTel2.Text = "102"
            puz1a.Text = "m"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "111" Then
            lbTel2.Text = "112"
            puz1a.Text = "z"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "125" Then
            lbTel2.Text = "126"
            puz5a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "135" Then
            lbTel2.Text = "136"
            puz5a.Text = "w"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "145" Then
            lbTel2.Text = "146"
            puz5a.Text = "v"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "158" Then
            lbTel2.Text = "161"
            puz8a.Text = "t"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "164" Then
            lbTel2.Text = "165"
            puz4a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "167" Then
            lbTel2.Text = "171"
            puz7a.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "177" Then
            lbTel2.Text = "181"
            puz7a.Text = "e"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "186" Then
            lbTel2.Text = "191"
            puz6a.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "196" Then
            ' lbTel2 also ends at 200, which no branch tests, after which clicks reach the lbTel3
            ' block.
            lbTel2.Text = "200"
            puz6a.Text = "i"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            ' lbTel3 is tested last and only when neither other counter matches; its steps follow
            ' the same pattern, with jumps at 74, 84, 169 and 175.
            lbTel3.Text = "6"
            puz5a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            puz1a.Text = "d"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            puz2a.Text = "c"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            puz1a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            puz4a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "81"
            puz4a.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "91"
            puz4a.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            puz1a.Text = "g"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "102" Then
            lbTel3.Text = "103"
            puz2a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "116" Then
            lbTel3.Text = "117"
            puz6a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "122" Then
            lbTel3.Text = "123"
            puz2a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "135" Then
            lbTel3.Text = "136"
            puz5a.Text = "w"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "141" Then
            lbTel3.Text = "142"
            puz1a.Text = "g"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "155" Then
            lbTel3.Text = "156"
            puz5a.Text = "m"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "169" Then
            lbTel3.Text = "171"
            ' puz9a is written only in this branch.
            puz9a.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "175" Then
            lbTel3.Text = "181"
            puz5a.Text = "e"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "182" Then
            lbTel3.Text = "183"
            puz2a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "195" Then
            lbTel3.Text = "196"
            ' The last listed lbTel3 value is 195, leading to 196; a further click at 196 matches
            ' no branch unless lbTel1 or lbTel2 holds a listed value, and otherwise ends in the
            ' Else branch.
            puz5a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        Else
            ' Unmatched click: fout1 and foutx are shown, no counter or letter changes, and goed1,
            ' goed2 and goedx keep whatever visibility they had.
            fout1.Visible = True
            foutx.Visible = True
        End If

        ' Runs after every branch, including the Else branch, so the same sound path is assigned
        ' on matched and unmatched clicks alike whenever aan is visible.
        If aan.Visible = True Then
            ' The path is fixed and absolute, so the sound is found only if that file exists at
            ' this location on the C drive.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"

        End If
    End Sub

End Class
