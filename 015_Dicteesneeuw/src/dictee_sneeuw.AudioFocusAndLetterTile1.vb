' Drives part of a dictation exercise form. When the audio control receives focus, it shows a
' personal instruction, enables Timer80 and, depending on three text counters, hands focus to one
' of the ten woord input boxes. Clicking puz1 advances a letter puzzle whose state is kept as
' numeric strings in lbTel1, lbTel2 and lbTel3. Each step places a fixed letter into one of the
' puzNa tiles and toggles the feedback labels. These labels act as state shared between the
' handlers, and every comparison is an exact string match, so the counters must hold plain digits
' without padding or spaces.
Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever audio gains focus and acts as a relay. It sets the instruction, enables
    ''' Timer80, then moves focus on to a word box chosen from lbTel7, lbTel8 and lbTel9. When a
    ''' counter matches, focus therefore leaves audio again straight away.
    ''' </summary>
    Private Sub audio_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles audio.Enter
        ' The text is rebuilt from tbNaam on every entry, so a name changed later shows up the
        ' next time; an empty name leaves the sentence starting with a comma.
        raad0.Text = tbNaam.Text & ", luister aandachtig naar het woord en schrijf het zonder fouten."
        ' Timer80 is enabled before any focus move, so it is switched on even when none of the
        ' counters below match.
        Timer80.Enabled = True

        ' Only values of the form 10k+1 from 1 to 191 match, and the box is the tens part modulo
        ' 10, plus one. Example: "131" gives 13 mod 10 = 3, plus 1, so woord4; "101" wraps back to
        ' woord1. Any other value, such as "5" or "201", leaves focus where it is.
        If lbTel7.Text = "1" Then
            woord1.Focus()
        ElseIf lbTel7.Text = "11" Then
            woord2.Focus()
        ElseIf lbTel7.Text = "21" Then
            woord3.Focus()
        ElseIf lbTel7.Text = "31" Then
            woord4.Focus()
        ElseIf lbTel7.Text = "41" Then
            woord5.Focus()
        ElseIf lbTel7.Text = "51" Then
            woord6.Focus()
        ElseIf lbTel7.Text = "61" Then
            woord7.Focus()
        ElseIf lbTel7.Text = "71" Then
            woord8.Focus()
        ElseIf lbTel7.Text = "81" Then
            woord9.Focus()
        ElseIf lbTel7.Text = "91" Then
            woord10.Focus()
        ElseIf lbTel7.Text = "101" Then
            woord1.Focus()
        ElseIf lbTel7.Text = "111" Then
            woord2.Focus()
        ElseIf lbTel7.Text = "121" Then
            woord3.Focus()
        ElseIf lbTel7.Text = "131" Then
            woord4.Focus()
        ElseIf lbTel7.Text = "141" Then
            woord5.Focus()
        ElseIf lbTel7.Text = "151" Then
            woord6.Focus()
        ElseIf lbTel7.Text = "161" Then
            woord7.Focus()
        ElseIf lbTel7.Text = "171" Then
            woord8.Focus()
        ElseIf lbTel7.Text = "181" Then
            woord9.Focus()
        ElseIf lbTel7.Text = "191" Then
            woord10.Focus()
        End If
        ' This block is independent of the lbTel7 block rather than an ElseIf. If several counters
        ' match at once, each Focus call runs in turn and the last one decides where focus ends
        ' up.
        If lbTel8.Text = "1" Then
            woord1.Focus()
        ElseIf lbTel8.Text = "11" Then
            woord2.Focus()
        ElseIf lbTel8.Text = "21" Then
            woord3.Focus()
        ElseIf lbTel8.Text = "31" Then
            woord4.Focus()
        ElseIf lbTel8.Text = "41" Then
            woord5.Focus()
        ElseIf lbTel8.Text = "51" Then
            woord6.Focus()
        ElseIf lbTel8.Text = "61" Then
            woord7.Focus()
        ElseIf lbTel8.Text = "71" Then
            woord8.Focus()
        ElseIf lbTel8.Text = "81" Then
            woord9.Focus()
        ElseIf lbTel8.Text = "91" Then
            woord10.Focus()
        ElseIf lbTel8.Text = "101" Then
            woord1.Focus()
        ElseIf lbTel8.Text = "111" Then
            woord2.Focus()
        ElseIf lbTel8.Text = "121" Then
            woord3.Focus()
        ElseIf lbTel8.Text = "131" Then
            woord4.Focus()
        ElseIf lbTel8.Text = "141" Then
            woord5.Focus()
        ElseIf lbTel8.Text = "151" Then
            woord6.Focus()
        ElseIf lbTel8.Text = "161" Then
            woord7.Focus()
        ElseIf lbTel8.Text = "171" Then
            woord8.Focus()
        ElseIf lbTel8.Text = "181" Then
            woord9.Focus()
        ElseIf lbTel8.Text = "191" Then
            woord10.Focus()
        End If
        ' Same mapping again for lbTel9; because it is checked last, its match overrides any box
        ' chosen by the two blocks above.
        If lbTel9.Text = "1" Then
            woord1.Focus()
        ElseIf lbTel9.Text = "11" Then
            woord2.Focus()
        ElseIf lbTel9.Text = "21" Then
            woord3.Focus()
        ElseIf lbTel9.Text = "31" Then
            woord4.Focus()
        ElseIf lbTel9.Text = "41" Then
            woord5.Focus()
        ElseIf lbTel9.Text = "51" Then
            woord6.Focus()
        ElseIf lbTel9.Text = "61" Then
            woord7.Focus()
        ElseIf lbTel9.Text = "71" Then
            woord8.Focus()
        ElseIf lbTel9.Text = "81" Then
            woord9.Focus()
        ElseIf lbTel9.Text = "91" Then
            woord10.Focus()
        ElseIf lbTel9.Text = "101" Then
            woord1.Focus()
        ElseIf lbTel9.Text = "111" Then
            woord2.Focus()
        ElseIf lbTel9.Text = "121" Then
            woord3.Focus()
        ElseIf lbTel9.Text = "131" Then
            woord4.Focus()
        ElseIf lbTel9.Text = "141" Then
            woord5.Focus()
        ElseIf lbTel9.Text = "151" Then
            woord6.Focus()
        ElseIf lbTel9.Text = "161" Then
            woord7.Focus()
        ElseIf lbTel9.Text = "171" Then
            woord8.Focus()
        ElseIf lbTel9.Text = "181" Then
            woord9.Focus()
        ElseIf lbTel9.Text = "191" Then
            woord10.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Advances the letter puzzle one step per click. A single If/ElseIf chain checks lbTel1, then
    ''' lbTel2, then lbTel3, and only the first matching value is handled, so at most one counter
    ''' changes per click. The ones digit of the matched value names the tile that gets the letter:
    ''' "13" writes into puz3a and "137" into puz7a.
    ''' </summary>
    Private Sub puz1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz1.Click
        ' Usual step: bump the counter by one, write the fixed letter into the tile and hide fout1
        ' and raad3 so earlier error feedback disappears. Example: at "4" the click writes "u"
        ' into puz4a and the counter becomes "5". On the next click "5" matches no lbTel1 branch,
        ' so the chain falls through to lbTel2 and lbTel3.
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            puz4a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            puz2a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            puz3a.Text = "h"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            puz4a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            puz4a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            puz2a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "94" Then
            ' Last letter of a word: instead of adding one, the counter jumps to the next value
            ' ending in 1 (94 to 101). Here goed2 and goedx are shown instead of hiding the error
            ' labels.
            lbTel1.Text = "101"
            puz4a.Text = "w"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "103" Then
            lbTel1.Text = "104"
            puz3a.Text = "w"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "112" Then
            lbTel1.Text = "113"
            puz2a.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "122" Then
            lbTel1.Text = "123"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "123" Then
            lbTel1.Text = "124"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "125" Then
            lbTel1.Text = "126"
            puz5a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "126" Then
            lbTel1.Text = "127"
            puz6a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "133" Then
            lbTel1.Text = "134"
            puz3a.Text = "w"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "137" Then
            ' Another word ending, jumping from 137 straight to 141, so the values 138 to 140 are
            ' never reached through this counter.
            lbTel1.Text = "141"
            puz7a.Text = "w"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "146" Then
            lbTel1.Text = "147"
            puz6a.Text = "j"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "152" Then
            lbTel1.Text = "153"
            puz2a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "159" Then
            lbTel1.Text = "161"
            puz9a.Text = "n"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "166" Then
            lbTel1.Text = "167"
            puz6a.Text = "d"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "177" Then
            lbTel1.Text = "178"
            puz7a.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "183" Then
            lbTel1.Text = "184"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "188" Then
            ' Unlike the other lbTel1 word endings, this one shows goed1 instead of goed2 next to
            ' goedx.
            lbTel1.Text = "191"
            puz8a.Text = "e"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "194" Then
            lbTel1.Text = "195"
            puz4a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
            'tweede kolom
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            puz4a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            puz4a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            puz4a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55"
            puz4a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76"
            puz5a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            puz2a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            puz2a.Text = "w"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "106" Then
            ' Word ending for lbTel2: the counter jumps from 106 to 111 and goed1 and goedx
            ' appear.
            lbTel2.Text = "111"
            puz6a.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "115" Then
            lbTel2.Text = "116"
            puz5a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "126" Then
            lbTel2.Text = "131"
            puz6a.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "131" Then
            lbTel2.Text = "132"
            puz1a.Text = "d"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "144" Then
            lbTel2.Text = "145"
            puz4a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "152" Then
            lbTel2.Text = "153"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "156" Then
            lbTel2.Text = "157"
            puz6a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "157" Then
            lbTel2.Text = "158"
            puz7a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "165" Then
            lbTel2.Text = "166"
            puz5a.Text = "m"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "174" Then
            lbTel2.Text = "175"
            puz4a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "184" Then
            lbTel2.Text = "185"
            puz4a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "193" Then
            lbTel2.Text = "194"
            puz3a.Text = "w"
            fout1.Visible = False
            raad3.Visible = False
            'derde kolom
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            puz3a.Text = "h"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            puz5a.Text = "w"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            puz4a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            puz4a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            puz4a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            puz2a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            puz2a.Text = "h"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            puz3a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "94" Then
            ' lbTel3 also ends a word at 94, writing into puz4a and jumping to 101 just as lbTel1
            ' does, though with a different letter.
            lbTel3.Text = "101"
            puz4a.Text = "r"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "105" Then
            lbTel3.Text = "106"
            puz5a.Text = "h"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "113" Then
            lbTel3.Text = "114"
            puz3a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "117" Then
            lbTel3.Text = "121"
            puz7a.Text = "s"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "123" Then
            lbTel3.Text = "124"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "124" Then
            lbTel3.Text = "125"
            puz4a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "128" Then
            ' Word ending: the counter jumps from 128 to 131 and goed1 with goedx are shown.
            lbTel3.Text = "131"
            puz8a.Text = "e"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "137" Then
            lbTel3.Text = "138"
            puz7a.Text = "j"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "147" Then
            lbTel3.Text = "151"
            puz7a.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "154" Then
            lbTel3.Text = "155"
            puz4a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "157" Then
            lbTel3.Text = "161"
            puz7a.Text = "s"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "165" Then
            lbTel3.Text = "166"
            puz5a.Text = "b"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "173" Then
            lbTel3.Text = "174"
            puz3a.Text = "w"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "186" Then
            lbTel3.Text = "187"
            puz6a.Text = "j"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "194" Then
            lbTel3.Text = "195"
            puz4a.Text = "k"
            fout1.Visible = False
            raad3.Visible = False
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If

        ' Runs after the chain whatever its outcome. When aan is visible, the same sound file is
        ' assigned to audio1 for correct and wrong clicks alike; when aan is hidden, no sound path
        ' is set.
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub

End Class
