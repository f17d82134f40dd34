' Runs a letter-by-letter spelling game. Each of the three click handlers reads a step number kept
' as text in lbTel1, or in lbTel2 if lbTel1 matches none of its values. When the clicked control
' is the right one for that step, the handler writes a letter into one of the labels puz1a to
' puz6a and moves the step on. The two labels are shared state across the handlers, so which
' button counts as right depends only on the current step, not on the button. The units digit of a
' step picks the label that gets the letter, and the steps that jump to the next tens value show
' goed1 or goed2 together with goedx. A click that matches no listed step shows fout1 and foutx
' and leaves the step unchanged, while a matched click is followed by a sound when aan is visible.
Partial Public Class dictee_speelt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on puz4 by looking up the current step. Because the ElseIf chain stops at
    ''' its first match, one click moves the step on by exactly one entry.
    ''' </summary>
    Private Sub puz4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz4.Click

        ' Steps are compared as exact strings, so text such as "02" or " 2" in the label would
        ' match nothing and fall through to the error branch.
        If lbTel1.Text = "2" Then ' Index in tabel van toestanden
            lbTel1.Text = "3" ' Volgende index in tabel
            puz2a.Text = "l" ' zichtbaar maken aan kind
            fout1.Visible = False  ' klaar voor foute input, zichtbaar maken
            raad3.Visible = False
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            puz2a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            puz2a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            puz2a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            puz3a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            puz1a.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            puz2a.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "105" Then
            ' Step 105 ends a group. The state skips straight to 111, the letter goes into puz5a,
            ' goed1 is shown and goed2 hidden, and goedx appears, but raad3 is left as it is.
            lbTel1.Text = "111"
            puz5a.Text = "s"
            fout1.Visible = False   ' groen merk van goed antwoord + controle weg
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True  'volgende controle wordt zichtbaar

        ElseIf lbTel1.Text = "111" Then
            lbTel1.Text = "112"
            puz1a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "143" Then
            lbTel1.Text = "144"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "153" Then
            lbTel1.Text = "154"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "161" Then
            lbTel1.Text = "162"
            puz1a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "174" Then
            lbTel1.Text = "181"
            puz4a.Text = "t"
            fout1.Visible = False
            ' At a group's end, the choice between goed1 and goed2 is fixed per step in this
            ' table. Nothing in this handler counts earlier wrong clicks to make that choice.
            goed1.Visible = False  ' rood merk van fout antwoord + controle weg
            goed2.Visible = True
            goedx.Visible = True  'volgende controle wordt zichtbaar

        ElseIf lbTel1.Text = "181" Then
            lbTel1.Text = "182"
            puz1a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "195" Then
            lbTel1.Text = "201"
            puz5a.Text = "s"
            fout1.Visible = False   ' rood merk van fout antwoord + controle weg
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True  'volgende controle wordt zichtbaar
        ElseIf lbTel1.Text = "206" Then
            lbTel1.Text = "211"
            puz6a.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "216" Then
            lbTel1.Text = "221"
            puz6a.Text = "t"
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "222" Then
            lbTel1.Text = "223"
            puz2a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "232" Then
            lbTel1.Text = "233"
            puz2a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "242" Then
            lbTel1.Text = "243"
            puz2a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "254" Then
            lbTel1.Text = "255"
            puz4a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "263" Then
            lbTel1.Text = "264"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "274" Then
            lbTel1.Text = "275"
            puz4a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "283" Then
            lbTel1.Text = "284"
            puz3a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "291" Then
            lbTel1.Text = "292"
            puz1a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False

            '---------------LB2

        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            puz2a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            puz3a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            puz3a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            puz1a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "45" Then
            ' Step 45 closes a group in the second list, moving to 51 with the same green-mark
            ' pattern as lbTel1 step 105.
            lbTel2.Text = "51"
            puz5a.Text = "l"
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            puz2a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75"
            puz4a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            puz2a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            puz2a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "101" Then
            lbTel2.Text = "102"
            puz1a.Text = "k"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "115" Then
            lbTel2.Text = "121"
            puz5a.Text = "k"
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "125" Then
            ' Unlike the other group ends, this branch leaves goed2 untouched, writes the result
            ' of TotaalScore() into lbTot and makes fout1a visible.
            lbTel2.Text = "131"
            puz5a.Text = "k"
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
            lbTot.Text = TotaalScore()
            fout1a.Visible = True

        ElseIf lbTel2.Text = "132" Then
            lbTel2.Text = "133"
            puz2a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "142" Then
            lbTel2.Text = "143"
            puz2a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "151" Then
            lbTel2.Text = "152"
            puz1a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "163" Then
            lbTel2.Text = "164"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "175" Then
            lbTel2.Text = "176"
            puz5a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "182" Then
            lbTel2.Text = "183"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "195" Then
            lbTel2.Text = "200"
            puz5a.Text = "t"
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        Else
            ' No listed step matched. The error marks appear, the step labels keep their values so
            ' the same step can be tried again, and Exit Sub skips the sound below.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This line sits after the If block, so the sound follows every right click. aan
        ' being visible acts as the sound-on switch. The path is absolute, so the sound depends on
        ' the file existing at that location.
        If aan.Visible = True Then audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
    End Sub
    ''' <summary>
    ''' Handles puz5 with the same lookup scheme as puz4_Click. No step number listed for a label
    ''' here is listed for that same label in the puz4 or puz6 handlers, so each of those steps
    ''' accepts one button only.
    ''' </summary>
    Private Sub puz5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz5.Click

        ' Steps 203 and 204 follow each other in this list, so two puz5 clicks in a row fill puz3a
        ' and then puz4a with "e".
        If lbTel1.Text = "142" Then ' Index in tabel van toestanden
            lbTel1.Text = "143" ' Volgende index in tabel
            puz2a.Text = "i" ' zichtbaar maken aan kind
            fout1.Visible = False  ' klaar voor foute input, zichtbaar maken
            raad3.Visible = False
        ElseIf lbTel1.Text = "152" Then
            lbTel1.Text = "153"
            puz2a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "183" Then
            lbTel1.Text = "184"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "192" Then
            lbTel1.Text = "193"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "203" Then
            lbTel1.Text = "204"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "204" Then
            lbTel1.Text = "205"
            puz4a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "214" Then
            lbTel1.Text = "215"
            puz4a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "215" Then
            lbTel1.Text = "216"
            puz5a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "225" Then
            lbTel1.Text = "226"
            puz5a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "236" Then
            ' Step 236 closes a group with the red mark and moves the state to 241.
            lbTel1.Text = "241"
            puz6a.Text = "t"
            fout1.Visible = False
            goed1.Visible = False  ' rood merk van fout antwoord + controle weg
            goed2.Visible = True
            goedx.Visible = True  'volgende controle wordt zichtbaar
        ElseIf lbTel1.Text = "262" Then
            lbTel1.Text = "263"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "276" Then
            lbTel1.Text = "281"
            puz6a.Text = "t"
            fout1.Visible = False
            goed1.Visible = False  ' rood merk van fout antwoord + controle weg
            goed2.Visible = True
            goedx.Visible = True  'volgende controle wordt zichtbaar


            '-----------------------lb2 
        ElseIf lbTel2.Text = "61" Then
            ' This second list is consulted only when lbTel1 matched none of this handler's lbTel1
            ' values.
            lbTel2.Text = "62"
            puz1a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "76" Then
            lbTel2.Text = "81"
            puz6a.Text = "s"
            fout1.Visible = False
            goed1.Visible = False  ' rood merk van fout antwoord + controle weg
            goed2.Visible = True
            goedx.Visible = True  'volgende controle wordt zichtbaar

        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86"
            puz5a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95"
            puz4a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "105" Then
            lbTel2.Text = "111"
            puz5a.Text = "t"
            fout1.Visible = False  ' groen merk van goed antwoord + controle weg
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True  'volgende controle wordt zichtbaar

        ElseIf lbTel2.Text = "112" Then
            lbTel2.Text = "113"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "122" Then
            lbTel2.Text = "123"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "135" Then
            ' At 135 the state becomes 141, which is the next entry in this same list, so the
            ' following puz5 click writes "g" into puz1a as well.
            lbTel2.Text = "141"
            puz5a.Text = "g"
            fout1.Visible = False
            goed1.Visible = False  ' rood merk van fout antwoord + controle weg
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "141" Then
            lbTel2.Text = "142"
            puz1a.Text = "g"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "154" Then
            lbTel2.Text = "155"
            puz4a.Text = "g"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "184" Then
            lbTel2.Text = "185"
            puz4a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "193" Then
            lbTel2.Text = "194"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False

        Else
            ' As in puz4_Click, a miss changes no state and plays no sound.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This is reached only after a matched step, because the Else branch exits first.
        If aan.Visible = True Then audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
    End Sub
    ''' <summary>
    ''' Handles puz6, which accepts just two steps, both in lbTel1. While lbTel1 holds any other
    ''' value, even when lbTel2 is at a step of its own, a puz6 click only shows the error marks.
    ''' </summary>
    Private Sub puz6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz6.Click

        ' Step 265 fills puz5a, and step 272 fills puz2a. Both move on by one and keep the pattern
        ' of the non-final steps.
        If lbTel1.Text = "265" Then ' Index in tabel van toestanden
            lbTel1.Text = "266" ' Volgende index in tabel
            puz5a.Text = "n" ' zichtbaar maken aan kind
            fout1.Visible = False  ' klaar voor foute input, zichtbaar maken
            raad3.Visible = False
        ElseIf lbTel1.Text = "272" Then
            lbTel1.Text = "273"
            puz2a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This is the same sound step as in the other two handlers, so aan being visible controls
        ' the feedback for every button.
        If aan.Visible = True Then audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
    End Sub

End Class
