' Handles a click on the puz4 button in a spelling exercise: each click is checked against the
' current step held in three counter labels, lbTel1, lbTel2 and lbTel3. When a counter shows a
' step for which puz4 is the right choice, the handler moves that counter on, writes a fixed
' letter into one of the puz1a to puz10a labels and updates the feedback labels. If no counter
' matches, it shows the error labels instead. The counters are plain label text, so they carry all
' of the exercise's state between clicks. Whether or not the click matched, a sound file is
' assigned to audio1 at the end when the aan label is visible.
Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first matching test in the If/ElseIf chain runs, so at most one counter advances
    ''' per click. lbTel1's values are tested first, then lbTel2's, then lbTel3's. A later counter
    ''' is examined only when the earlier ones match none of their listed values.
    ''' </summary>
    Private Sub puz4_Click(sender As Object, e As EventArgs) Handles puz4.Click
        ' The tests compare text exactly, not numbers. A counter reading "02", " 2" or an empty
        ' string matches nothing and falls through to the Else branch.
        If lbTel1.Text = "2" Then
            ' Pairs of consecutive steps such as 2 and 3 mean puz4 is right twice in a row. From
            ' "2", the first click sets "3" and puts "e" in puz2a. The next click then matches
            ' "3", sets "4" and puts "e" in puz3a.
            lbTel1.Text = "3"
            puz2a.Text = "e"
            ' A correct step hides fout1 and raad3, which clears any error shown by an earlier
            ' wrong click. foutx is not hidden here, so it stays visible if a wrong click showed
            ' it.
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            puz2a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            puz1a.Text = "k"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36"
            puz5a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            puz6a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            puz1a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "77" Then
            ' This branch skips from 77 to 81 rather than stepping by one. Instead of hiding fout1
            ' and raad3, it shows goed2 and goedx and leaves the error labels as they were. Every
            ' branch that shows goed labels sets its counter to a value ending in 1: 81, 111, 151,
            ' 171 or 181 here, and 11 or 111 for lbTel3.
            lbTel1.Text = "81"
            puz7a.Text = "w"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            puz1a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "106" Then
            ' Going from 106 to 111 lands on a value that this chain also tests. Clicking puz4
            ' again therefore matches "111", sets "112" and puts "o" in puz1a.
            lbTel1.Text = "111"
            puz6a.Text = "e"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "111" Then
            lbTel1.Text = "112"
            puz1a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "124" Then
            lbTel1.Text = "125"
            puz4a.Text = "m"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "131" Then
            lbTel1.Text = "132"
            puz1a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "149" Then
            lbTel1.Text = "151"
            ' This branch and the ones for 167 and 180 write to puz9a, puz7a and puz10a. These are
            ' the only places in the handler that use those labels apart from puz7a at step 77.
            puz9a.Text = "r"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "156" Then
            lbTel1.Text = "157"
            puz6a.Text = "w"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "162" Then
            lbTel1.Text = "163"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "163" Then
            lbTel1.Text = "164"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "167" Then
            lbTel1.Text = "171"
            puz7a.Text = "e"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "180" Then
            lbTel1.Text = "181"
            puz10a.Text = "t"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "182" Then
            lbTel1.Text = "183"
            puz2a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "193" Then
            lbTel1.Text = "194"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "196" Then
            lbTel1.Text = "197"
            puz6a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = "3" Then
            ' This is reached only when lbTel1 holds none of its listed values, so lbTel2 steps
            ' depend on lbTel1 being parked on an unlisted value.
            lbTel2.Text = "4"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            puz2a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            puz3a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            puz1a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            puz3a.Text = "h"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            puz1a.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            ' lbTel3 also has a "64" step, but when lbTel2 reads "64" this branch wins. lbTel3 is
            ' then left unchanged on that click even if it also reads "64".
            puz4a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "76" Then
            lbTel2.Text = "77"
            puz6a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82"
            puz1a.Text = "k"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            ' lbTel1 also lists "91". If both counters read "91", only lbTel1 advances and puz1a
            ' gets "s", not "z".
            puz1a.Text = "z"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = "105" Then
            lbTel2.Text = "106"
            puz5a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "114" Then
            lbTel2.Text = "115"
            puz4a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "124" Then
            lbTel2.Text = "125"
            puz4a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "132" Then
            lbTel2.Text = "133"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "133" Then
            lbTel2.Text = "134"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "141" Then
            lbTel2.Text = "142"
            puz1a.Text = "h"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "155" Then
            lbTel2.Text = "156"
            puz5a.Text = "b"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "161" Then
            lbTel2.Text = "162"
            puz1a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "171" Then
            lbTel2.Text = "172"
            puz1a.Text = "m"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "181" Then
            lbTel2.Text = "182"
            puz1a.Text = "g"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "191" Then
            lbTel2.Text = "192"
            puz1a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "6" Then
            ' lbTel3 is tested last, only after neither lbTel1 nor lbTel2 matched. Its first step
            ' jumps from 6 to 11, showing goed1 and goedx the same way as the other jump branches.
            lbTel3.Text = "11"
            puz6a.Text = "r"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            ' The same step number can place different letters depending on the counter. lbTel1 at
            ' "12" and lbTel3 at "12" both put "i" in puz2a. lbTel3 at "22" puts "r" in puz2a,
            ' while lbTel2 at "22" puts "a" there.
            puz2a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            puz2a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            puz3a.Text = "h"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            puz3a.Text = "h"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            puz4a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            puz1a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82"
            puz1a.Text = "b"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "92" Then
            lbTel3.Text = "93"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "108" Then
            lbTel3.Text = "111"
            ' The jump from 108 to 111 has no later lbTel3 "111" test. Another puz4 click at that
            ' point goes to whichever earlier counter matches, or else to the error branch.
            puz8a.Text = "d"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "115" Then
            lbTel3.Text = "116"
            puz5a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "125" Then
            lbTel3.Text = "126"
            puz5a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "136" Then
            lbTel3.Text = "137"
            puz6a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "144" Then
            lbTel3.Text = "145"
            puz4a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "152" Then
            lbTel3.Text = "153"
            puz2a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "156" Then
            lbTel3.Text = "157"
            puz6a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "164" Then
            lbTel3.Text = "165"
            puz4a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "171" Then
            lbTel3.Text = "172"
            puz1a.Text = "d"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "174" Then
            lbTel3.Text = "175"
            puz4a.Text = "d"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "184" Then
            lbTel3.Text = "185"
            puz4a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "192" Then
            lbTel3.Text = "193"
            puz2a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        Else
            ' No counter matched, so every counter keeps its value and no puz label changes. fout1
            ' and foutx are shown, and raad3 keeps whatever visibility it had. A repeated wrong
            ' click just shows the same labels again.
            fout1.Visible = True
            foutx.Visible = True
        End If
        ' This runs after every path through the chain, both matching branches and the Else
        ' branch. Whenever aan is visible, audio1.URL is set to the same fixed path, so the
        ' assigned file does not depend on whether the click was right. When aan is hidden, audio1
        ' is not touched.
        If aan.Visible = True Then audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"

    End Sub

End Class
