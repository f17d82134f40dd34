' Two event handlers drive a numbered step sequence that is stored as text in label controls. When
' the audio control gains focus, it shows a prompt that starts with the text of tbNaam. It then
' moves focus to one of ten woord boxes, chosen from the step value in lbTel5 and then in lbTel6.
' Each click on puz1 looks up the step value of lbTel1, or failing that lbTel2, in a fixed table.
' A match writes one letter into a puzNa box, advances that label and updates the feedback
' controls. Both handlers compare exact strings, so a label value with spaces or leading zeros
' matches no case.
Partial Public Class dictee_speelt
    Inherits System.Windows.Forms.Form

    Private Sub audio_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles audio.Enter
        ' The prompt is built by plain string concatenation, so an empty tbNaam yields a prompt
        ' that begins with the comma.
        raad0.Text = tbNaam.Text + ", luister aandachtig naar het woord en schrijf het zonder fouten."

        ' Only values ending in 1 match here, from "1" to "291". The box is picked by the tens of
        ' the value, taken modulo ten, so "1", "101" and "201" all go to woord1. For "131": (131 -
        ' 1) / 10 = 13, and 13 mod 10 = 3, which gives woord4. Any other value leaves focus on
        ' audio.
        If lbTel5.Text = "1" Then
            woord1.Focus()
        ElseIf lbTel5.Text = "11" Then
            woord2.Focus()
        ElseIf lbTel5.Text = "21" Then
            woord3.Focus()
        ElseIf lbTel5.Text = "31" Then
            woord4.Focus()
        ElseIf lbTel5.Text = "41" Then
            woord5.Focus()
        ElseIf lbTel5.Text = "51" Then
            woord6.Focus()
        ElseIf lbTel5.Text = "61" Then
            woord7.Focus()
        ElseIf lbTel5.Text = "71" Then
            woord8.Focus()
        ElseIf lbTel5.Text = "81" Then
            woord9.Focus()
        ElseIf lbTel5.Text = "91" Then
            woord10.Focus()
        ElseIf lbTel5.Text = "101" Then
            woord1.Focus()
        ElseIf lbTel5.Text = "111" Then
            woord2.Focus()
        ElseIf lbTel5.Text = "121" Then
            woord3.Focus()
        ElseIf lbTel5.Text = "131" Then
            woord4.Focus()
        ElseIf lbTel5.Text = "141" Then
            woord5.Focus()
        ElseIf lbTel5.Text = "151" Then
            woord6.Focus()
        ElseIf lbTel5.Text = "161" Then
            woord7.Focus()
        ElseIf lbTel5.Text = "171" Then
            woord8.Focus()
        ElseIf lbTel5.Text = "181" Then
            woord9.Focus()
        ElseIf lbTel5.Text = "191" Then
            woord10.Focus()
        ElseIf lbTel5.Text = "201" Then
            woord1.Focus()
        ElseIf lbTel5.Text = "211" Then
            woord2.Focus()
        ElseIf lbTel5.Text = "221" Then
            woord3.Focus()
        ElseIf lbTel5.Text = "231" Then
            woord4.Focus()
        ElseIf lbTel5.Text = "241" Then
            woord5.Focus()
        ElseIf lbTel5.Text = "251" Then
            woord6.Focus()
        ElseIf lbTel5.Text = "261" Then
            woord7.Focus()
        ElseIf lbTel5.Text = "271" Then
            woord8.Focus()
        ElseIf lbTel5.Text = "281" Then
            woord9.Focus()
        ElseIf lbTel5.Text = "291" Then
            woord10.Focus()
        End If

        ' This is the same mapping for lbTel6, but only up to "191". It runs after the lbTel5
        ' chain, so when both labels match, the Focus call made here is the one that takes effect.
        If lbTel6.Text = "1" Then
            woord1.Focus()
        ElseIf lbTel6.Text = "11" Then
            woord2.Focus()
        ElseIf lbTel6.Text = "21" Then
            woord3.Focus()
        ElseIf lbTel6.Text = "31" Then
            woord4.Focus()
        ElseIf lbTel6.Text = "41" Then
            woord5.Focus()
        ElseIf lbTel6.Text = "51" Then
            woord6.Focus()
        ElseIf lbTel6.Text = "61" Then
            woord7.Focus()
        ElseIf lbTel6.Text = "71" Then
            woord8.Focus()
        ElseIf lbTel6.Text = "81" Then
            woord9.Focus()
        ElseIf lbTel6.Text = "91" Then
            woord10.Focus()
        ElseIf lbTel6.Text = "101" Then
            woord1.Focus()
        ElseIf lbTel6.Text = "111" Then
            woord2.Focus()
        ElseIf lbTel6.Text = "121" Then
            woord3.Focus()
        ElseIf lbTel6.Text = "131" Then
            woord4.Focus()
        ElseIf lbTel6.Text = "141" Then
            woord5.Focus()
        ElseIf lbTel6.Text = "151" Then
            woord6.Focus()
        ElseIf lbTel6.Text = "161" Then
            woord7.Focus()
        ElseIf lbTel6.Text = "171" Then
            woord8.Focus()
        ElseIf lbTel6.Text = "181" Then
            woord9.Focus()
        ElseIf lbTel6.Text = "191" Then
            woord10.Focus()
        End If

    End Sub


    ''' <summary>
    ''' Each click performs at most one step. The first matching branch wins, with all lbTel1 values
    ''' checked before any lbTel2 value. That branch writes one letter and moves its label on, and a
    ''' value that matches nothing counts as a wrong click.
    ''' </summary>
    Private Sub puz1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles puz1.Click

        ' The ones digit of the matched value picks the target box: "3" fills puz3a, "22" puz2a,
        ' "171" puz1a and "226" puz6a. An ordinary step adds one to the label's value, clears
        ' fout1 and hides raad3.
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            puz3a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            puz3a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "34" Then
            ' "34" jumps straight to "41" rather than "35". Every step that ends a group moves to
            ' the next value ending in 1 and shows goedx. Instead of hiding raad3, it sets goed1
            ' and goed2, here with goed2 shown and goed1 hidden.
            lbTel1.Text = "41"
            puz4a.Text = "t"
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            puz3a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            puz2a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            puz2a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            puz3a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "103" Then
            lbTel1.Text = "104"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "114" Then
            lbTel1.Text = "115"
            puz4a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "123" Then
            lbTel1.Text = "124"
            puz3a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "132" Then
            lbTel1.Text = "133"
            puz2a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "145" Then
            ' This group end, "145" to "151", uses the opposite pair from "34": goed1 is shown and
            ' goed2 hidden. The same holds for "226", "266" and "284".
            lbTel1.Text = "151"
            puz5a.Text = "s"
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "154" Then
            lbTel1.Text = "155"
            puz4a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "162" Then
            lbTel1.Text = "163"
            puz2a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "171" Then
            lbTel1.Text = "172"
            puz1a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "182" Then
            lbTel1.Text = "183"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "194" Then
            lbTel1.Text = "195"
            puz4a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "205" Then
            lbTel1.Text = "206"
            puz5a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "213" Then
            lbTel1.Text = "214"
            puz3a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "226" Then
            lbTel1.Text = "231"
            puz6a.Text = "s"
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "231" Then
            lbTel1.Text = "232"
            puz1a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "243" Then
            lbTel1.Text = "244"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "244" Then
            lbTel1.Text = "245"
            puz4a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "252" Then
            lbTel1.Text = "253"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "253" Then
            lbTel1.Text = "254"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "266" Then
            lbTel1.Text = "271"
            puz6a.Text = "k"
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "275" Then
            lbTel1.Text = "276"
            puz5a.Text = "k"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "284" Then
            lbTel1.Text = "291"
            puz4a.Text = "m"
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "293" Then
            lbTel1.Text = "294"
            puz3a.Text = "m"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "11"
            puz4a.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "31"
            puz4a.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            ' "35" to "41" mirrors the lbTel1 step "34" to "41": it shows goed2 and hides goed1,
            ' but writes into puz5a instead of puz4a.
            lbTel2.Text = "41"
            puz5a.Text = "t"
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "61"
            puz5a.Text = "t"
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            puz4a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            puz5a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            puz4a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            puz3a.Text = "g"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "103" Then
            lbTel2.Text = "104"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "114" Then
            lbTel2.Text = "115"
            puz4a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "123" Then
            lbTel2.Text = "124"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "133" Then
            lbTel2.Text = "134"
            puz3a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "143" Then
            lbTel2.Text = "144"
            puz3a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "152" Then
            lbTel2.Text = "153"
            puz2a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "162" Then
            lbTel2.Text = "163"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "166" Then
            ' "166" and "176" are both group ends that fill puz6a with "t". They differ only in
            ' the goed pair: "166" shows goed1, while "176" shows goed2.
            lbTel2.Text = "171"
            puz6a.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "172" Then
            lbTel2.Text = "173"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "176" Then
            lbTel2.Text = "181"
            puz6a.Text = "t"
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "183" Then
            lbTel2.Text = "184"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "192" Then
            lbTel2.Text = "193"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' Runs after every click that matched a step, as long as the aan picture is
        ' visible. The visibility of aan acts as the sound switch. The path is fixed, so the sound
        ' depends on the file being at that location.
        If aan.Visible = True Then audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
    End Sub

End Class
