' Drives a picture-dictation exercise on a form whose state lives only in control properties, with
' label text used as counters. btOef1_Click prepares the six typing tiles and the instruction line
' once. On every call it then moves two separate picture series (pic1 to pic20 under lbTel3, pic21
' to pic40 under lbTel4) one picture on when that series' counter text is an exact multiple of
' ten, and loads a matching clip into audio. puz1_Click reads lbTel1 first and lbTel2 second to
' pick the next letter tile (puz1a to puz5a) to fill. It then steps that counter and shows or
' hides the goed and fout marks. Both handlers compare and write counters as exact strings, so any
' code that sets these labels must use the same plain digit forms.
Partial Public Class plaatjesdictee_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts the exercise while btOef1 is still visible. It then moves each picture series one
    ''' picture forward when that series' counter sits on a multiple of ten.
    ''' </summary>
    Private Sub btOef1_Click(sender As System.Object, _
                             e As System.EventArgs) Handles btOef1.Click

        ' Only this first block is guarded by btOef1.Visible. The counter steps below run on every
        ' call, also when the button is already hidden.
        If btOef1.Visible Then
            ' Hiding the button is what makes this block run once. Later calls find btOef1 hidden
            ' and skip straight to the counter steps, so the tiles and colours are not reset
            ' again.
            btOef1.Visible = False
            woord1.Visible = True
            ' All six tiles are cleared before the focus call, so tb1 is both empty and focused
            ' when the exercise starts and the first keystroke lands in a blank tile.
            tb1.Text = ""
            tb2.Text = ""
            tb3.Text = ""
            tb4.Text = ""
            tb5.Text = ""
            tb6.Text = ""
            tb1.Focus()
            ' tb1 gets a different yellow from tb2 to tb6, marking it as the tile where typing
            ' starts. It also receives the focus set above.
            tb1.BackColor = Color.LightYellow
            ' The five other tiles are set one by one, as in the clearing steps above. A tile
            ' added to the exercise would need a line in both places to be reset and coloured like
            ' the rest.
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LemonChiffon
            ' tbNaam.Text is inserted as typed. With an empty name the line reads "Bekijk het
            ' plaatje, ,  en schrijf ...".
            raad0.Text = "Bekijk het plaatje, " & tbNaam.Text & "," & _
                         "  en schrijf de naam zonder fouten."
        End If

        ' Counters are label text compared as strings, so only the exact forms "10" to "190"
        ' match. Values such as " 10", "010", "200" or any value not ending in 0 leave this series
        ' unchanged. Example: "10" becomes "11", pic1 is hidden, pic2 is shown and bel.mp3 is
        ' loaded. Because each step adds one, a second click does nothing to this series until the
        ' counter again holds a multiple of ten.
        If lbTel3.Text = "10" Then
            ' The counter is written one past the matched value before anything else. That is what
            ' keeps this branch from firing again, and the ElseIf chain limits each click to one
            ' step of this series.
            lbTel3.Text = "11"
            ' The picture hidden is the counter divided by ten and the one shown is the next
            ' index. Example: at "70", pic7 is hidden, pic8 is shown, vier.mp3 is loaded and the
            ' counter becomes "71".
            pic1.Visible = False
            pic2.Visible = True
            ' The clip path is a fixed absolute file path. This method only assigns the URL and
            ' never calls a play or stop method on audio itself.
            audio.URL = "C:\Cyrono-cd\Geluiden\bel.mp3"
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            pic2.Visible = False
            pic3.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\kip.mp3"
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            pic3.Visible = False
            pic4.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\zon.mp3"
        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            pic4.Visible = False
            pic5.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\put.mp3"
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            pic5.Visible = False
            pic6.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\aap.mp3"
        ElseIf lbTel3.Text = "60" Then
            lbTel3.Text = "61"
            pic6.Visible = False
            pic7.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\peer.mp3"
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            pic7.Visible = False
            pic8.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\vier.mp3"
        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            pic8.Visible = False
            pic9.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\roos.mp3"
        ElseIf lbTel3.Text = "90" Then
            lbTel3.Text = "91"
            pic9.Visible = False
            pic10.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\muur.mp3"
        ElseIf lbTel3.Text = "100" Then
            ' From here on the values have three characters. Because the comparison is on text,
            ' only the exact form "100" matches, with no padding or leading zero.
            lbTel3.Text = "101"
            pic10.Visible = False
            pic11.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\bijl.mp3"
        ElseIf lbTel3.Text = "110" Then
            lbTel3.Text = "111"
            pic11.Visible = False
            pic12.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\geit.mp3"
        ElseIf lbTel3.Text = "120" Then
            lbTel3.Text = "121"
            pic12.Visible = False
            pic13.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\boek.mp3"
        ElseIf lbTel3.Text = "130" Then
            lbTel3.Text = "131"
            pic13.Visible = False
            pic14.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\deur.mp3"
        ElseIf lbTel3.Text = "140" Then
            lbTel3.Text = "141"
            pic14.Visible = False
            pic15.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\duif.mp3"
        ElseIf lbTel3.Text = "150" Then
            lbTel3.Text = "151"
            pic15.Visible = False
            pic16.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\pijl.mp3"
        ElseIf lbTel3.Text = "160" Then
            lbTel3.Text = "161"
            pic16.Visible = False
            pic17.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\pauw.mp3"
        ElseIf lbTel3.Text = "170" Then
            lbTel3.Text = "171"
            pic17.Visible = False
            pic18.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\voet.mp3"
        ElseIf lbTel3.Text = "180" Then
            lbTel3.Text = "181"
            pic18.Visible = False
            pic19.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\hout.mp3"
        ElseIf lbTel3.Text = "190" Then
            ' This is the last step of this series. It leaves pic20 showing and the counter at
            ' "191", and no later branch here moves the series past that picture.
            lbTel3.Text = "191"
            pic19.Visible = False
            pic20.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\muis.mp3"
        End If

        ' This is a separate If, not part of the chain above, so one click can advance both
        ' series. When both counters sit on a multiple of ten, audio.URL is set twice and the
        ' lbTel4 clip is the one left loaded.
        If lbTel4.Text = "10" Then
            ' This chain mirrors the lbTel3 chain with pictures offset by twenty. At counter "10"
            ' pic21 is hidden and pic22 is shown, and at "50" pic25 is hidden and pic26 is shown.
            lbTel4.Text = "11"
            pic21.Visible = False
            pic22.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\hert.mp3"
        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            pic22.Visible = False
            pic23.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\bril.mp3"
        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "31"
            pic23.Visible = False
            pic24.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\fiets.mp3"
        ElseIf lbTel4.Text = "40" Then
            lbTel4.Text = "41"
            pic24.Visible = False
            pic25.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\trein.mp3"
        ElseIf lbTel4.Text = "50" Then
            lbTel4.Text = "51"
            pic25.Visible = False
            pic26.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\hond.mp3"
        ElseIf lbTel4.Text = "60" Then
            lbTel4.Text = "61"
            pic26.Visible = False
            pic27.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\paard.mp3"
        ElseIf lbTel4.Text = "70" Then
            lbTel4.Text = "71"
            pic27.Visible = False
            pic28.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\lamp.mp3"
        ElseIf lbTel4.Text = "80" Then
            lbTel4.Text = "81"
            pic28.Visible = False
            pic29.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\tent.mp3"
        ElseIf lbTel4.Text = "90" Then
            lbTel4.Text = "91"
            pic29.Visible = False
            pic30.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\broek.mp3"
        ElseIf lbTel4.Text = "100" Then
            lbTel4.Text = "101"
            pic30.Visible = False
            pic31.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\schaar.mp3"
        ElseIf lbTel4.Text = "110" Then
            lbTel4.Text = "111"
            pic31.Visible = False
            pic32.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\muts.mp3"
        ElseIf lbTel4.Text = "120" Then
            lbTel4.Text = "121"
            pic32.Visible = False
            pic33.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\druif.mp3"
        ElseIf lbTel4.Text = "130" Then
            lbTel4.Text = "131"
            pic33.Visible = False
            pic34.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\kaars.mp3"
        ElseIf lbTel4.Text = "140" Then
            lbTel4.Text = "141"
            pic34.Visible = False
            pic35.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\slot.mp3"
        ElseIf lbTel4.Text = "150" Then
            lbTel4.Text = "151"
            pic35.Visible = False
            pic36.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\kerk.mp3"
        ElseIf lbTel4.Text = "160" Then
            lbTel4.Text = "161"
            pic36.Visible = False
            pic37.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\ring.mp3"
        ElseIf lbTel4.Text = "170" Then
            lbTel4.Text = "171"
            pic37.Visible = False
            pic38.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\eend.mp3"
        ElseIf lbTel4.Text = "180" Then
            lbTel4.Text = "181"
            pic38.Visible = False
            pic39.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\taart.mp3"
        ElseIf lbTel4.Text = "190" Then
            ' This final step leaves pic40 showing and the counter at "191". With both series on
            ' "191", a click changes only the first block, and only while btOef1 is still visible.
            lbTel4.Text = "191"
            pic39.Visible = False
            pic40.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\schoen.mp3"
        End If

    End Sub

    ''' <summary>
    ''' Hint press: fills the next letter tile of the current word as chosen by lbTel1 or lbTel2,
    ''' moves that counter on, and shows the right or wrong mark.
    ''' </summary>
    Private Sub puz1_Click(sender As System.Object, e As System.EventArgs) _
                               Handles puz1.Click
        ' One press fills at most one tile: the ElseIf chain stops at the first match, and every
        ' lbTel1 value is tested before any lbTel2 value. An lbTel2 value that also appears under
        ' lbTel1, such as "13" or "23", acts only when lbTel1 holds none of its listed values.
        If lbTel1.Text = "2" Then
            ' An lbTel1 value with no branch of its own hands the next press to the lbTel2 tests.
            ' Example: "2" becomes "3" and puz2a gets "a". On the next press "3" matches no lbTel1
            ' branch, so lbTel2 "3" can fill puz3a with "a".
            lbTel1.Text = "3"
            puz2a.Text = "a"
            ' Each successful fill hides fout0, which clears a wrong mark left by an earlier
            ' press. foutx is left as it is here and is only ever made visible, in the else
            ' branch.
            fout0.Visible = False
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            puz2a.Text = "o"
            fout0.Visible = False
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            puz2a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel1.Text = "63" Then
            ' Paired values such as "62" and "63" make two presses fill neighbouring tiles.
            ' Example: "62" puts "e" in puz2a and gives "63", then "63" puts "e" in puz3a and
            ' gives "64".
            lbTel1.Text = "64"
            puz3a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            puz3a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            puz2a.Text = "o"
            fout0.Visible = False
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            puz3a.Text = "o"
            fout0.Visible = False
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            puz2a.Text = "u"
            fout0.Visible = False
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            puz3a.Text = "u"
            fout0.Visible = False
        ElseIf lbTel1.Text = "113" Then
            ' Steps like this one fill only puz3a and add one to the counter. The new value
            ' ("114") has no branch, so the word stays open until the counter reaches a value
            ' listed for it again.
            lbTel1.Text = "114"
            puz3a.Text = "i"
            fout0.Visible = False
        ElseIf lbTel1.Text = "123" Then
            lbTel1.Text = "124"
            puz3a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel1.Text = "133" Then
            lbTel1.Text = "134"
            puz3a.Text = "u"
            fout0.Visible = False
        ElseIf lbTel1.Text = "143" Then
            lbTel1.Text = "144"
            puz3a.Text = "i"
            fout0.Visible = False
        ElseIf lbTel1.Text = "152" Then
            lbTel1.Text = "153"
            ' The tile receives the two-character text "ij" in a single press, so one step can put
            ' more than one character into a tile.
            puz2a.Text = "ij"
            fout0.Visible = False
        ElseIf lbTel1.Text = "163" Then
            lbTel1.Text = "164"
            puz3a.Text = "u"
            fout0.Visible = False
        ElseIf lbTel1.Text = "173" Then
            lbTel1.Text = "174"
            puz3a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel1.Text = "183" Then
            lbTel1.Text = "184"
            puz3a.Text = "u"
            fout0.Visible = False
        ElseIf lbTel1.Text = "193" Then
            lbTel1.Text = "194"
            puz3a.Text = "i"
            fout0.Visible = False
        ElseIf lbTel1.Text = "13" Then
            ' This is a word-ending branch. Instead of adding one, it jumps the counter to the
            ' next multiple of ten ("13" becomes "20"), and it shows goedx in every ending branch.
            ' It shows goed2 and hides goed1, as "53" does, while "23", "43" and "103" do the
            ' reverse.
            lbTel1.Text = "20"
            puz3a.Text = "l"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "30"
            puz3a.Text = "p"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "50"
            puz3a.Text = "t"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "60"
            puz3a.Text = "p"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "103" Then
            lbTel1.Text = "110"
            puz3a.Text = "l"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "171" Then
            ' lbTel2 branches are reached only when lbTel1 matched none of its values. "171" and
            ' "172" follow each other, so two presses put "e" in puz1a and then "e" in puz2a.
            lbTel2.Text = "172"
            puz1a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel2.Text = "181" Then
            lbTel2.Text = "182"
            puz1a.Text = "t"
            fout0.Visible = False
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            puz2a.Text = "o"
            fout0.Visible = False
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            puz2a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            puz2a.Text = "r"
            fout0.Visible = False
        ElseIf lbTel2.Text = "172" Then
            lbTel2.Text = "173"
            puz2a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel2.Text = "3" Then
            ' "3" and "4" are consecutive branches, so two presses fill puz3a and then puz4a with
            ' "a". The counter is then left at "5", which has no branch.
            lbTel2.Text = "4"
            puz3a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            puz3a.Text = "r"
            fout0.Visible = False
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            puz3a.Text = "i"
            fout0.Visible = False
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            puz3a.Text = "e"
            fout0.Visible = False
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            puz3a.Text = "n"
            fout0.Visible = False
        ElseIf lbTel2.Text = "113" Then
            lbTel2.Text = "114"
            puz3a.Text = "t"
            fout0.Visible = False
        ElseIf lbTel2.Text = "143" Then
            lbTel2.Text = "144"
            puz3a.Text = "o"
            fout0.Visible = False
        ElseIf lbTel2.Text = "153" Then
            lbTel2.Text = "154"
            puz3a.Text = "r"
            fout0.Visible = False
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            puz4a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            puz4a.Text = "r"
            fout0.Visible = False
        ElseIf lbTel2.Text = "104" Then
            lbTel2.Text = "105"
            puz4a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel2.Text = "124" Then
            lbTel2.Text = "125"
            puz4a.Text = "i"
            fout0.Visible = False
        ElseIf lbTel2.Text = "194" Then
            lbTel2.Text = "195"
            puz4a.Text = "o"
            fout0.Visible = False
        ElseIf lbTel2.Text = "105" Then
            ' This branch sits after "104" in the chain but still follows it in use, because each
            ' test is an exact match. "104" fills puz4a and gives "105", and the next press fills
            ' puz5a and gives "106".
            lbTel2.Text = "106"
            puz5a.Text = "a"
            fout0.Visible = False
        ElseIf lbTel2.Text = "45" Then
            ' An ending branch jumps to a multiple of ten and sets the goed marks as in the lbTel1
            ' chain. Endings differ in which tile they fill: "45", "135" and "185" end on puz5a,
            ' but "164" ends on puz4a and gives "170".
            lbTel2.Text = "50"
            puz5a.Text = "n"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "135" Then
            lbTel2.Text = "140"
            puz5a.Text = "s"
            fout0.Visible = False
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "164" Then
            lbTel2.Text = "170"
            puz4a.Text = "g"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "185" Then
            lbTel2.Text = "190"
            puz5a.Text = "t"
            fout0.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        Else
            ' Here no counter changes and no tile is filled. Pressing again in the same state
            ' lands here again, and goed1, goed2 and goedx keep whatever visibility an earlier
            ' press gave them.
            fout0.Visible = True
            foutx.Visible = True
        End If
        ' This runs after every press, whichever branch was taken, the else branch included, so
        ' goed2.wav is loaded even for a press that showed fout0. It goes to audio1, so the word
        ' clip loaded into audio is not replaced.
        If aan.Visible = True Then
            ' Only aan's visibility decides whether a sound is set. While aan is hidden, a press
            ' loads nothing into audio1, and the same clip is used for a fill, a word ending or a
            ' wrong press.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

End Class
