' Drives a letter-by-letter spelling exercise in which each answer button, puz2 to puz6, is
' checked against two text counters, lbTel1 and lbTel2, that hold the exercise's progress as
' numeric strings. A click that matches a listed state writes one letter into a puzNa slot label,
' hides fout0 and moves that counter up by one. The click that finishes a word instead jumps the
' counter to the next multiple of ten and shows goedx plus one of goed1 or goed2. A click that
' matches no listed state shows fout0 and foutx. Every handler ends by assigning the same sound
' file to audio1 whenever aan is visible, whatever the outcome.
Partial Public Class plaatjesdictee_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Answer handler for puz2. States are compared as text, so "1" and "01" would be different
    ''' states. The lbTel1 cases are tried before any lbTel2 case and only the first match runs, so
    ''' at most one counter changes per click.
    ''' </summary>
    Private Sub puz2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz2.Click
        ' The units digit of the matched value names the slot that gets the letter: a value ending
        ' in 1 fills puz1a, 2 fills puz2a, and so on. The tens part stays the same until the word
        ' ends.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            puz1a.Text = "k"
            ' Each correct step hides fout0, which clears the indicator left by an earlier wrong
            ' answer. foutx is left as it was.
            fout0.Visible = False
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            puz1a.Text = "b"
            fout0.Visible = False
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            puz1a.Text = "k"
            fout0.Visible = False
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            puz1a.Text = "z"
            fout0.Visible = False
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            puz1a.Text = "p"
            fout0.Visible = False
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            puz1a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            puz2a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            puz1a.Text = "v"
            fout0.Visible = False
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            puz1a.Text = "r"
            fout0.Visible = False
        ElseIf lbTel1.Text = "101" Then
            lbTel1.Text = "102"
            puz1a.Text = "b"
            fout0.Visible = False
        ElseIf lbTel1.Text = "111" Then
            lbTel1.Text = "112"
            puz1a.Text = "g"
            fout0.Visible = False
        ElseIf lbTel1.Text = "121" Then
            lbTel1.Text = "122"
            puz1a.Text = "b"
            fout0.Visible = False
        ElseIf lbTel1.Text = "141" Then
            lbTel1.Text = "142"
            puz1a.Text = "d"
            fout0.Visible = False
        ElseIf lbTel1.Text = "151" Then
            lbTel1.Text = "152"
            puz1a.Text = "p"
            fout0.Visible = False
        ElseIf lbTel1.Text = "161" Then
            lbTel1.Text = "162"
            puz1a.Text = "p"
            fout0.Visible = False
        ElseIf lbTel1.Text = "181" Then
            lbTel1.Text = "182"
            puz1a.Text = "h"
            fout0.Visible = False
        ElseIf lbTel1.Text = "191" Then
            lbTel1.Text = "192"
            puz1a.Text = "m"
            fout0.Visible = False
        ElseIf lbTel1.Text = "132" Then
            lbTel1.Text = "133"
            puz2a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel1.Text = "172" Then
            lbTel1.Text = "173"
            puz2a.Text = "o"
            fout0.Visible = False

        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "70"
            puz4a.Text = "r"
            fout0.Visible = False
            ' On completion goedx is always shown, and exactly one of goed1 and goed2 is made
            ' visible while the other is hidden. Each branch fixes which one.
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel1.Text = "94" Then
            lbTel1.Text = "100"
            puz4a.Text = "r"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            puz1a.Text = "z"
            fout0.Visible = False
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            puz1a.Text = "h"
            fout0.Visible = False
        ElseIf lbTel2.Text = "111" Then
            lbTel2.Text = "112"
            puz1a.Text = "m"
            fout0.Visible = False
        ElseIf lbTel2.Text = "131" Then
            lbTel2.Text = "132"
            puz1a.Text = "k"
            fout0.Visible = False
        ElseIf lbTel2.Text = "141" Then
            lbTel2.Text = "142"
            puz1a.Text = "s"
            fout0.Visible = False
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            puz2a.Text = "r"
            fout0.Visible = False
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            puz2a.Text = "i"
            fout0.Visible = False
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            puz2a.Text = "r"
            fout0.Visible = False
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            puz2a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            puz2a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel2.Text = "152" Then
            lbTel2.Text = "153"
            puz2a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel2.Text = "162" Then
            lbTel2.Text = "163"
            puz2a.Text = "i"
            fout0.Visible = False
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            puz3a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel2.Text = "103" Then
            lbTel2.Text = "104"
            puz3a.Text = "h"
            fout0.Visible = False
        ElseIf lbTel2.Text = "123" Then
            lbTel2.Text = "124"
            puz3a.Text = "u"
            fout0.Visible = False
        ElseIf lbTel2.Text = "193" Then
            lbTel2.Text = "194"
            puz3a.Text = "h"
            fout0.Visible = False
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95"
            puz4a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel2.Text = "184" Then
            lbTel2.Text = "185"
            puz4a.Text = "r"
            fout0.Visible = False

        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "60"
            puz4a.Text = "d"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "80"
            puz4a.Text = "p"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "174" Then
            lbTel2.Text = "180"
            puz4a.Text = "d"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout0.Visible = True
            foutx.Visible = True
        End If
        ' This runs after the If chain whichever branch was taken, so the same file is assigned
        ' for correct, completing and wrong clicks alike. When aan is hidden, audio1.URL is not
        ' touched.
        If aan.Visible = True Then
            ' The path is absolute, so the sound depends on a file at exactly this location on the
            ' machine running the form.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

    ''' <summary>
    ''' Answer handler for puz3, using the same counter scheme as puz2: lbTel1 values first, then
    ''' lbTel2, first match wins, and anything else is an error.
    ''' </summary>
    Private Sub puz3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz3.Click
        ' A short word can end here. "3" means slot 3 of the first word is pending, so this click
        ' writes puz3a and jumps straight to "10".
        If lbTel1.Text = "3" Then
            lbTel1.Text = "10"
            puz3a.Text = "t"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            puz1a.Text = "p"
            fout0.Visible = False
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            puz1a.Text = "m"
            fout0.Visible = False
        ElseIf lbTel1.Text = "171" Then
            lbTel1.Text = "172"
            puz1a.Text = "v"
            fout0.Visible = False
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            puz2a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            puz2a.Text = "i"
            fout0.Visible = False
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            puz2a.Text = "u"
            fout0.Visible = False
        ElseIf lbTel1.Text = "102" Then
            lbTel1.Text = "103"
            puz2a.Text = "ij"
            fout0.Visible = False

        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "40"
            puz3a.Text = "n"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "80"
            puz4a.Text = "r"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "90"
            puz4a.Text = "s"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel1.Text = "114" Then
            lbTel1.Text = "120"
            puz4a.Text = "t"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "124" Then
            lbTel1.Text = "130"
            puz4a.Text = "k"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel1.Text = "134" Then
            lbTel1.Text = "140"
            puz4a.Text = "r"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "144" Then
            lbTel1.Text = "150"
            puz4a.Text = "f"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel1.Text = "153" Then
            lbTel1.Text = "160"
            puz3a.Text = "l"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "164" Then
            lbTel1.Text = "170"
            puz4a.Text = "w"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel1.Text = "184" Then
            lbTel1.Text = "190"
            puz4a.Text = "t"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel1.Text = "194" Then
            lbTel1.Text = "200"
            puz4a.Text = "s"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            puz1a.Text = "h"
            fout0.Visible = False
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            puz1a.Text = "l"
            fout0.Visible = False
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82"
            puz1a.Text = "t"
            fout0.Visible = False
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            puz1a.Text = "b"
            fout0.Visible = False
        ElseIf lbTel2.Text = "101" Then
            lbTel2.Text = "102"
            puz1a.Text = "s"
            fout0.Visible = False
        ElseIf lbTel2.Text = "151" Then
            lbTel2.Text = "152"
            puz1a.Text = "k"
            fout0.Visible = False
        ElseIf lbTel2.Text = "161" Then
            lbTel2.Text = "162"
            puz1a.Text = "r"
            fout0.Visible = False
        ElseIf lbTel2.Text = "122" Then
            lbTel2.Text = "123"
            puz2a.Text = "r"
            fout0.Visible = False
        ElseIf lbTel2.Text = "182" Then
            lbTel2.Text = "183"
            puz2a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel2.Text = "173" Then
            lbTel2.Text = "174"
            puz3a.Text = "n"
            fout0.Visible = False
        ElseIf lbTel2.Text = "183" Then
            lbTel2.Text = "184"
            puz3a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            puz4a.Text = "i"
            fout0.Visible = False
        ElseIf lbTel2.Text = "134" Then
            lbTel2.Text = "135"
            puz4a.Text = "r"
            fout0.Visible = False

        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "10"
            puz5a.Text = "n"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "20"
            puz4a.Text = "t"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "30"
            puz4a.Text = "l"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "40"
            puz5a.Text = "s"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "70"
            puz5a.Text = "d"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "90"
            puz4a.Text = "t"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "114" Then
            lbTel2.Text = "120"
            puz4a.Text = "s"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "144" Then
            lbTel2.Text = "150"
            puz4a.Text = "t"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "154" Then
            lbTel2.Text = "160"
            puz4a.Text = "k"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "196" Then
            lbTel2.Text = "200"
            puz6a.Text = "n"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout0.Visible = True
            foutx.Visible = True
        End If
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

    ''' <summary>
    ''' Answer handler for puz4. Apart from its three completing steps, every step here fills puz1a,
    ''' puz2a or puz3a and moves a counter up by one.
    ''' </summary>
    Private Sub puz4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz4.Click
        If lbTel1.Text = "131" Then
            lbTel1.Text = "132"
            puz1a.Text = "d"
            fout0.Visible = False
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            puz2a.Text = "i"
            fout0.Visible = False
        ElseIf lbTel1.Text = "112" Then
            lbTel1.Text = "113"
            puz2a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel1.Text = "122" Then
            lbTel1.Text = "123"
            puz2a.Text = "o"
            fout0.Visible = False
        ElseIf lbTel1.Text = "142" Then
            lbTel1.Text = "143"
            puz2a.Text = "u"
            fout0.Visible = False
        ElseIf lbTel1.Text = "162" Then
            lbTel1.Text = "163"
            puz2a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel1.Text = "182" Then
            lbTel1.Text = "183"
            puz2a.Text = "o"
            fout0.Visible = False
        ElseIf lbTel1.Text = "192" Then
            lbTel1.Text = "193"
            puz2a.Text = "u"
            fout0.Visible = False
        ElseIf lbTel1.Text = "174" Then
            lbTel1.Text = "180"
            puz4a.Text = "t"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            puz1a.Text = "b"
            fout0.Visible = False
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            puz1a.Text = "f"
            fout0.Visible = False
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            puz1a.Text = "t"
            fout0.Visible = False
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            puz1a.Text = "p"
            fout0.Visible = False
        ElseIf lbTel2.Text = "191" Then
            lbTel2.Text = "192"
            puz1a.Text = "s"
            fout0.Visible = False
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            puz2a.Text = "w"
            fout0.Visible = False
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            puz2a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel2.Text = "112" Then
            lbTel2.Text = "113"
            puz2a.Text = "u"
            fout0.Visible = False
        ElseIf lbTel2.Text = "132" Then
            lbTel2.Text = "133"
            puz2a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel2.Text = "142" Then
            lbTel2.Text = "143"
            puz2a.Text = "l"
            fout0.Visible = False
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            puz3a.Text = "n"
            fout0.Visible = False
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            puz3a.Text = "m"
            fout0.Visible = False
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            puz3a.Text = "o"
            fout0.Visible = False
        ElseIf lbTel2.Text = "133" Then
            lbTel2.Text = "134"
            puz3a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel2.Text = "163" Then
            lbTel2.Text = "164"
            puz3a.Text = "n"
            fout0.Visible = False

        ElseIf lbTel2.Text = "106" Then
            lbTel2.Text = "110"
            puz6a.Text = "r"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "125" Then
            lbTel2.Text = "130"
            puz5a.Text = "f"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True


        Else
            fout0.Visible = True
            foutx.Visible = True
        End If
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

    ''' <summary>
    ''' Answer handler for puz5, which reads and advances only lbTel2. With lbTel1 part-way through
    ''' a word, a puz5 click is still judged only on lbTel2.
    ''' </summary>
    Private Sub puz5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz5.Click
        If lbTel2.Text = "121" Then
            lbTel2.Text = "122"
            puz1a.Text = "d"
            fout0.Visible = False
        ElseIf lbTel2.Text = "102" Then
            lbTel2.Text = "103"
            puz2a.Text = "c"
            fout0.Visible = False
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            puz3a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            puz4a.Text = "t"
            fout0.Visible = False
        ElseIf lbTel2.Text = "195" Then
            lbTel2.Text = "196"
            puz5a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel2.Text = "95" Then
            lbTel2.Text = "100"
            puz5a.Text = "k"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout0.Visible = True
            foutx.Visible = True
        End If
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles the puz6 answer button. Only one lbTel2 step is listed, so nearly every click here
    ''' takes the Else branch.
    ''' </summary>
    Private Sub puz6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz6.Click
        ' The single step here is part of a chain: puz4 moves lbTel2 from "191" to "192", this
        ' click sets "193" with "c" in puz2a, and puz2 then writes "h" to puz3a and sets "194".
        If lbTel2.Text = "192" Then
            lbTel2.Text = "193"
            puz2a.Text = "c"
            fout0.Visible = False
        Else
            ' Every lbTel1 value and every other lbTel2 value lands here as a wrong answer,
            ' because lbTel1 is never read in this handler.
            fout0.Visible = True
            foutx.Visible = True
        End If
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub


End Class
