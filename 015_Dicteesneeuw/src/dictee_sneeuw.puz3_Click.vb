' Advances a letter-by-letter spelling puzzle by one step on each click of puz3, using the texts
' of lbTel1, lbTel2 and lbTel3 as step counters. The handler finds the first counter, tested in
' that order, whose current text is one of the steps listed here. It then writes that step's
' letter into a puzNa label and moves that counter on. A step that places the last letter of a
' word jumps the counter to the next multiple of ten plus one and shows goed1 or goed2 together
' with goedx, while other steps hide fout1 and raad3. A click at any unlisted value changes no
' counter and shows fout1 and foutx, and in both cases audio1 is given a sound path when aan is
' visible.
Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Everything below is one If/ElseIf chain, so at most one branch runs per click, and a single
    ''' click never advances two steps or two counters.
    ''' </summary>
    Private Sub puz3_Click(sender As System.Object, e As System.EventArgs) Handles puz3.Click
        ' A counter value reads as word number times ten plus letter position, and its last digit
        ' names the puz label filled: at "23" the letter goes into puz3a, and at "104" it goes
        ' into puz4a. The tests compare strings, so the label must hold exactly the text written
        ' by these assignments, and "05" would not match "5".
        If lbTel1.Text = "5" Then
            ' Here position 5 ends the word, so the counter jumps from "5" to "11", the first
            ' position of the next ten, instead of going to "6".
            lbTel1.Text = "11"
            puz5a.Text = "w"
            ' Completion steps show goed1 and goedx but leave fout1 and raad3 as they were, unlike
            ' the mid-word steps.
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            puz1a.Text = "n"
            ' A correct mid-word click hides fout1 and raad3 in case an earlier wrong click had
            ' left them showing.
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            puz3a.Text = "e"
            fout1.Visible = False : raad3.Visible = False

        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            puz1a.Text = "s"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            puz1a.Text = "m"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            puz2a.Text = "i"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "65" Then
            ' "65" ends a five-letter word, so the counter skips 66 to 70 and lands on "71".
            lbTel1.Text = "71"
            puz5a.Text = "w"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            puz2a.Text = "p"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "83" Then
            ' "83" ends a three-letter word, so the jump to "91" skips 84 to 90.
            lbTel1.Text = "91"
            puz3a.Text = "w"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            puz3a.Text = "u"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "104" Then
            lbTel1.Text = "105"
            puz4a.Text = "t"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "115" Then
            lbTel1.Text = "116"
            puz5a.Text = "e"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "121" Then
            lbTel1.Text = "122"
            puz1a.Text = "z"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "134" Then
            lbTel1.Text = "135"
            puz4a.Text = "b"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "145" Then
            lbTel1.Text = "146"
            puz5a.Text = "w"
            fout1.Visible = False : raad3.Visible = False

        ElseIf lbTel1.Text = "151" Then
            lbTel1.Text = "152"
            puz1a.Text = "s"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "161" Then
            lbTel1.Text = "162"
            puz1a.Text = "g"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "172" Then
            lbTel1.Text = "173"
            puz2a.Text = "n"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "186" Then
            lbTel1.Text = "187"
            puz6a.Text = "t"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "191" Then
            lbTel1.Text = "192"
            puz1a.Text = "k"
            fout1.Visible = False : raad3.Visible = False

            '******   Tweede plaats     ******

        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            puz1a.Text = "d"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "14" Then
            ' "14" ends a word but shows goed2 rather than goed1, so which goed label appears
            ' depends on the step, not on the counter.
            lbTel2.Text = "21"
            puz4a.Text = "i"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "31"
            puz5a.Text = "t"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            puz4a.Text = "i"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            puz5a.Text = "i"
            fout1.Visible = False : raad3.Visible = False

        ElseIf lbTel2.Text = "55" Then
            ' "55" moves to "61", and the next branch handles "61", so two consecutive correct
            ' clicks for this counter both land on this button: first puz5a, then puz1a.
            lbTel2.Text = "61"
            puz5a.Text = "m"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            puz1a.Text = "g"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "77" Then
            lbTel2.Text = "81"
            puz7a.Text = "t"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            puz3a.Text = "a"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "84" Then
            ' Reached right after the "83" step, so this button fills puz3a and then puz4a on two
            ' clicks in a row.
            lbTel2.Text = "85"
            puz4a.Text = "a"
            fout1.Visible = False : raad3.Visible = False

        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            puz3a.Text = "a"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95"
            puz4a.Text = "a"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "104" Then
            lbTel2.Text = "105"
            puz4a.Text = "i"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "116" Then
            lbTel2.Text = "117"
            ' A step can write two characters, "ij", into a single puz label.
            puz6a.Text = "ij"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "122" Then
            lbTel2.Text = "123"
            puz2a.Text = "ij"
            fout1.Visible = False : raad3.Visible = False

        ElseIf lbTel2.Text = "134" Then
            lbTel2.Text = "135"
            puz4a.Text = "i"
            fout1.Visible = False : raad3.Visible = False

        ElseIf lbTel2.Text = "148" Then
            ' "148" is the highest position reached, filling puz8a, and ends the word with a jump
            ' to "151".
            lbTel2.Text = "151"
            puz8a.Text = "l"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "153" Then
            lbTel2.Text = "154"
            puz3a.Text = "e"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "162" Then
            lbTel2.Text = "163"
            puz2a.Text = "u"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "172" Then
            lbTel2.Text = "173"
            puz2a.Text = "o"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "173" Then
            lbTel2.Text = "174"
            puz3a.Text = "o"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "182" Then
            lbTel2.Text = "183"
            puz2a.Text = "o"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "183" Then
            lbTel2.Text = "184"
            puz3a.Text = "o"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "192" Then
            lbTel2.Text = "193"
            puz2a.Text = "a"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "194" Then
            lbTel2.Text = "195"
            puz4a.Text = "a"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "195" Then
            lbTel2.Text = "196"
            puz5a.Text = "a"
            fout1.Visible = False : raad3.Visible = False

            '*** Derde plaats woord   ***

        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            puz1a.Text = "s"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "21"
            puz6a.Text = "s"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "31"
            puz5a.Text = "n"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            ' lbTel1 also has a "31" step earlier in the chain, so with both labels at "31" only
            ' the lbTel1 branch runs and lbTel3 stays at "31".
            lbTel3.Text = "32"
            puz1a.Text = "s"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "51"
            puz5a.Text = "w"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "61"
            puz5a.Text = "t"
            goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "71"
            puz5a.Text = "s"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            puz2a.Text = "e"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "82" Then
            lbTel3.Text = "83"
            puz2a.Text = "u"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94"
            puz3a.Text = "u"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "101" Then
            lbTel3.Text = "102"
            puz1a.Text = "s"
            fout1.Visible = False : raad3.Visible = False

        ElseIf lbTel3.Text = "112" Then
            lbTel3.Text = "113"
            puz2a.Text = "ij"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "126" Then
            lbTel3.Text = "127"
            puz6a.Text = "w"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "134" Then
            lbTel3.Text = "135"
            puz4a.Text = "u"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "145" Then
            lbTel3.Text = "146"
            puz5a.Text = "w"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "153" Then
            lbTel3.Text = "154"
            puz3a.Text = "i"
            fout1.Visible = False : raad3.Visible = False

        ElseIf lbTel3.Text = "163" Then
            lbTel3.Text = "164"
            puz3a.Text = "u"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "168" Then
            ' "168" moves to "169" within the same word, so no goed label is shown here.
            lbTel3.Text = "169"
            puz8a.Text = "u"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "172" Then
            lbTel3.Text = "173"
            puz2a.Text = "u"
            fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel3.Text = "187" Then
            ' "187" ends a seven-letter word in puz7a and jumps to "191".
            lbTel3.Text = "191"
            puz7a.Text = "e"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "193" Then
            lbTel3.Text = "194"
            puz3a.Text = "i"
            fout1.Visible = False : raad3.Visible = False

        Else
            ' Any other value, including an empty label, ends up here; the counters are left
            ' unchanged, so the puzzle never moves forward on a wrong click.
            fout1.Visible = True : foutx.Visible = True
        End If
        ' This test sits outside the If chain, so it runs after correct and wrong clicks alike,
        ' and audio1 gets the path only while aan is visible.
        If aan.Visible = True Then audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
    End Sub

End Class
