' Runs a letter-tile exercise when btOef is clicked. The handler first resets the board: it hides
' the start button and the controls klikX, puz2x, goed3, raad1 and raad2, and blanks the a, b and
' c labels of all six tiles. It then picks a word from the text of the counter labels lbTel1,
' lbTel2, lbTel4 and lbTel5. The chosen word goes into puz1x, a sound file path into audio.URL,
' and the word's distinct letters, shuffled, into the tile labels puz1 to puz6. The four counter
' checks run one after another and write the same controls, so if more than one counter matches,
' the last matching block decides what is shown.
Partial Public Class slang
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start button; its click handler hides it, and the reset at the top of the handler runs only
    ''' while this button is still visible.
    ''' </summary>
    Friend WithEvents btOef As System.Windows.Forms.Button
    ''' <summary>
    ''' Hidden by the reset together with raad1 and raad2 before a new word is loaded.
    ''' </summary>
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' puz1 to puz6 are the tiles that receive one letter each of the chosen word in shuffled
    ''' order; unused tiles are set to an empty string by most branches.
    ''' </summary>
    Friend WithEvents puz6 As System.Windows.Forms.Label
    Friend WithEvents puz5 As System.Windows.Forms.Label
    Friend WithEvents puz2x As System.Windows.Forms.Label
    Friend WithEvents puz2 As System.Windows.Forms.Label
    Friend WithEvents puz3 As System.Windows.Forms.Label
    Friend WithEvents puz4 As System.Windows.Forms.Label
    Friend WithEvents puz1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The c, a and b labels of each tile (puz1c to puz6c, puz1a to puz6a, puz1b to puz6b) are only
    ''' cleared here, at the start of a round.
    ''' </summary>
    Friend WithEvents puz6c As System.Windows.Forms.Label
    Friend WithEvents puz5c As System.Windows.Forms.Label
    Friend WithEvents puz1c As System.Windows.Forms.Label
    Friend WithEvents puz2c As System.Windows.Forms.Label
    Friend WithEvents puz4c As System.Windows.Forms.Label
    Friend WithEvents puz3c As System.Windows.Forms.Label
    Friend WithEvents puz6a As System.Windows.Forms.Label
    Friend WithEvents puz6b As System.Windows.Forms.Label
    Friend WithEvents puz5a As System.Windows.Forms.Label
    Friend WithEvents puz5b As System.Windows.Forms.Label
    Friend WithEvents puz3a As System.Windows.Forms.Label
    Friend WithEvents puz4a As System.Windows.Forms.Label
    Friend WithEvents puz1b As System.Windows.Forms.Label
    Friend WithEvents puz2b As System.Windows.Forms.Label
    Friend WithEvents puz4b As System.Windows.Forms.Label
    Friend WithEvents puz3b As System.Windows.Forms.Label
    Friend WithEvents puz1a As System.Windows.Forms.Label
    Friend WithEvents puz2a As System.Windows.Forms.Label


    ''' <summary>
    ''' Works in two phases: a reset guarded by btOef.Visible, then a word lookup driven only by the
    ''' current text of four counter labels, which this handler reads but never changes.
    ''' </summary>
    Private Sub btOef_Click_1(sender As System.Object, e As System.EventArgs) Handles btOef.Click
        ' The block hides btOef itself, so it runs at most once until the button is made visible
        ' again; a later call while it is hidden skips the reset but still reloads the word below.
        If btOef.Visible = True Then
            btOef.Visible = False
            klikX.Visible = False
            puz2x.Visible = False
            ' Blanking all eighteen a, b and c labels stops text from the previous word from
            ' showing next to the new tiles.
            puz1a.Text = ""
            puz2a.Text = ""
            puz3a.Text = ""
            puz4a.Text = ""
            puz5a.Text = ""
            puz6a.Text = ""

            puz1b.Text = ""
            puz2b.Text = ""
            puz3b.Text = ""
            puz4b.Text = ""
            puz5b.Text = ""
            puz6b.Text = ""
            puz1c.Text = ""
            puz2c.Text = ""
            puz3c.Text = ""
            puz4c.Text = ""
            puz5c.Text = ""
            puz6c.Text = ""
            goed3.Visible = False
            raad1.Visible = False
            raad2.Visible = False

        End If



        ' The comparison is on the exact label text, so only 11, 21, 31 and so on up to 141, in
        ' steps of ten, select a word; any other text, including an empty label, leaves this chain
        ' without effect.
        If lbTel1.Text = "11" Then
            ' Example: with lbTel1 showing 11 the word is storm, the five tiles read m, s, o, t,
            ' r, and puz6 is blanked because the word has only five distinct letters.
            puz1x.Text = "storm"
            ' The sound comes from a fixed absolute path whose file name matches the word in
            ' puz1x, so adding a word means adding both the text and a sound file at that
            ' location.
            audio.URL = "C:\Cyrono-cd\Geluiden\storm.mp3"
            puz1.Text = "m"
            puz2.Text = "s"
            puz3.Text = "o"
            puz4.Text = "t"
            puz5.Text = "r"
            puz6.Text = ""
        ElseIf lbTel1.Text = "21" Then
            puz1x.Text = "plaats"
            audio.URL = "C:\Cyrono-cd\Geluiden\plaats.mp3"
            puz1.Text = "t"
            puz2.Text = "p"
            puz3.Text = "s"
            puz4.Text = "l"
            puz5.Text = "a"
            puz6.Text = ""
        ElseIf lbTel1.Text = "31" Then
            puz1x.Text = "koorts"
            audio.URL = "C:\Cyrono-cd\Geluiden\koorts.mp3"
            puz1.Text = "r"
            puz2.Text = "k"
            puz3.Text = "t"
            puz4.Text = "s"
            puz5.Text = "o"
            puz6.Text = ""
        ElseIf lbTel1.Text = "41" Then
            puz1x.Text = "melkt"
            audio.URL = "C:\Cyrono-cd\Geluiden\melkt.mp3"
            puz1.Text = "t"
            puz2.Text = "e"
            puz3.Text = "k"
            puz4.Text = "m"
            puz5.Text = "l"
            puz6.Text = ""
        ElseIf lbTel1.Text = "51" Then
            puz1x.Text = "angst"
            audio.URL = "C:\Cyrono-cd\Geluiden\angst.mp3"
            puz1.Text = "g"
            puz2.Text = "n"
            puz3.Text = "t"
            puz4.Text = "s"
            puz5.Text = "a"
            puz6.Text = ""
        ElseIf lbTel1.Text = "61" Then
            ' sproet has six distinct letters, so this is the only branch in this chain that fills
            ' puz6.
            puz1x.Text = "sproet"
            audio.URL = "C:\Cyrono-cd\Geluiden\sproet.mp3"
            puz1.Text = "e"
            puz2.Text = "p"
            puz3.Text = "t"
            puz4.Text = "o"
            puz5.Text = "r"
            puz6.Text = "s"
        ElseIf lbTel1.Text = "71" Then
            puz1x.Text = "merkt"
            audio.URL = "C:\Cyrono-cd\Geluiden\merkt.mp3"
            puz1.Text = "t"
            puz2.Text = "m"
            puz3.Text = "k"
            puz4.Text = "e"
            puz5.Text = "r"
            puz6.Text = ""
        ElseIf lbTel1.Text = "81" Then
            puz1x.Text = "proost"
            audio.URL = "C:\Cyrono-cd\Geluiden\proost.mp3"
            puz1.Text = "r"
            puz2.Text = "p"
            puz3.Text = "t"
            puz4.Text = "s"
            puz5.Text = "o"
            puz6.Text = ""
        ElseIf lbTel1.Text = "91" Then
            puz1x.Text = "speelt"
            audio.URL = "C:\Cyrono-cd\Geluiden\speelt.mp3"
            puz1.Text = "l"
            puz2.Text = "p"
            puz3.Text = "s"
            puz4.Text = "t"
            puz5.Text = "e"
            puz6.Text = ""
        ElseIf lbTel1.Text = "101" Then
            ' troost repeats o and t, and each distinct letter gets one tile, so only four tiles
            ' are filled with t, r, o, s and puz5 and puz6 are blank.
            puz1x.Text = "troost"
            audio.URL = "C:\Cyrono-cd\Geluiden\troost.mp3"
            puz1.Text = "o"
            puz2.Text = "t"
            puz3.Text = "s"
            puz4.Text = "r"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "111" Then
            puz1x.Text = "krijst"
            audio.URL = "C:\Cyrono-cd\Geluiden\krijst.mp3"
            puz1.Text = "r"
            puz2.Text = "t"
            puz3.Text = "k"
            ' The pair ij sits on a single tile, so krijst uses five tiles rather than six.
            puz4.Text = "ij"
            puz5.Text = "s"
            puz6.Text = ""
        ElseIf lbTel1.Text = "121" Then
            puz1x.Text = "straf"
            audio.URL = "C:\Cyrono-cd\Geluiden\straf.mp3"
            puz1.Text = "r"
            puz2.Text = "f"
            puz3.Text = "a"
            puz4.Text = "t"
            puz5.Text = "s"
            puz6.Text = ""
        ElseIf lbTel1.Text = "131" Then
            puz1x.Text = "sprot"
            audio.URL = "C:\Cyrono-cd\Geluiden\sprot.mp3"
            puz1.Text = "o"
            puz2.Text = "p"
            puz3.Text = "t"
            puz4.Text = "s"
            puz5.Text = "r"
            puz6.Text = ""
        ElseIf lbTel1.Text = "141" Then
            puz1x.Text = "strek"
            audio.URL = "C:\Cyrono-cd\Geluiden\strek.mp3"
            puz1.Text = "r"
            puz2.Text = "s"
            puz3.Text = "e"
            puz4.Text = "k"
            puz5.Text = "t"
            puz6.Text = ""
        End If

        ' Runs after the lbTel1 chain and writes the same controls, so when both counters hold a
        ' matching value the lbTel2 word, tiles and audio path replace those set above.
        If lbTel2.Text = "11" Then
            puz1x.Text = "stram"
            audio.URL = "C:\Cyrono-cd\Geluiden\stram.mp3"
            puz1.Text = "m"
            puz2.Text = "t"
            puz3.Text = "a"
            puz4.Text = "s"
            puz5.Text = "r"
            puz6.Text = ""
        ElseIf lbTel2.Text = "21" Then
            puz1x.Text = "strak"
            audio.URL = "C:\Cyrono-cd\Geluiden\strak.mp3"
            puz1.Text = "a"
            puz2.Text = "r"
            puz3.Text = "t"
            puz4.Text = "k"
            puz5.Text = "s"
            puz6.Text = ""
        ElseIf lbTel2.Text = "31" Then
            ' stronk has six distinct letters, s, t, r, o, n, k, so all six tiles are filled.
            puz1x.Text = "stronk"
            audio.URL = "C:\Cyrono-cd\Geluiden\stronk.mp3"
            puz1.Text = "t"
            puz2.Text = "o"
            puz3.Text = "k"
            puz4.Text = "n"
            puz5.Text = "s"
            puz6.Text = "r"
        ElseIf lbTel2.Text = "41" Then
            puz1x.Text = "streng"
            audio.URL = "C:\Cyrono-cd\Geluiden\streng.mp3"
            puz1.Text = "e"
            puz2.Text = "g"
            puz3.Text = "s"
            puz4.Text = "n"
            puz5.Text = "t"
            puz6.Text = "r"
        ElseIf lbTel2.Text = "51" Then
            ' straat has only four distinct letters, s, t, r, a, so puz5 and puz6 are blanked.
            puz1x.Text = "straat"
            audio.URL = "C:\Cyrono-cd\Geluiden\straat.mp3"
            puz1.Text = "r"
            puz2.Text = "s"
            puz3.Text = "t"
            puz4.Text = "a"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "61" Then
            puz1x.Text = "tronk"
            audio.URL = "C:\Cyrono-cd\Geluiden\tronk.mp3"
            puz1.Text = "n"
            puz2.Text = "o"
            puz3.Text = "t"
            puz4.Text = "k"
            puz5.Text = "r"
            puz6.Text = ""
        ElseIf lbTel2.Text = "71" Then
            puz1x.Text = "trots"
            audio.URL = "C:\Cyrono-cd\Geluiden\trots.mp3"
            puz1.Text = "o"
            puz2.Text = "s"
            puz3.Text = "r"
            puz4.Text = "t"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "81" Then
            puz1x.Text = "slang"
            audio.URL = "C:\Cyrono-cd\Geluiden\slang.mp3"
            puz1.Text = "l"
            puz2.Text = "n"
            puz3.Text = "s"
            puz4.Text = "a"
            puz5.Text = "g"
            puz6.Text = ""
        ElseIf lbTel2.Text = "91" Then
            ' Same word and sound as the lbTel1 value 31, but with a different tile order, k, t,
            ' s, r, o instead of r, k, t, s, o.
            puz1x.Text = "koorts"
            audio.URL = "C:\Cyrono-cd\Geluiden\koorts.mp3"
            puz1.Text = "k"
            puz2.Text = "t"
            puz3.Text = "s"
            puz4.Text = "r"
            puz5.Text = "o"
            puz6.Text = ""
        ElseIf lbTel2.Text = "101" Then
            puz1x.Text = "strop"
            audio.URL = "C:\Cyrono-cd\Geluiden\strop.mp3"
            puz1.Text = "p"
            puz2.Text = "t"
            puz3.Text = "o"
            puz4.Text = "s"
            puz5.Text = "r"
            puz6.Text = ""
        ElseIf lbTel2.Text = "111" Then
            puz1x.Text = "sterk"
            audio.URL = "C:\Cyrono-cd\Geluiden\sterk.mp3"
            puz1.Text = "e"
            puz2.Text = "k"
            puz3.Text = "r"
            puz4.Text = "t"
            puz5.Text = "s"
            puz6.Text = ""
        ElseIf lbTel2.Text = "121" Then
            puz1x.Text = "trams"
            audio.URL = "C:\Cyrono-cd\Geluiden\trams.mp3"
            puz1.Text = "m"
            puz2.Text = "r"
            puz3.Text = "s"
            puz4.Text = "a"
            puz5.Text = "t"
            puz6.Text = ""
        ElseIf lbTel2.Text = "131" Then
            ' proest fills all six tiles with its six distinct letters.
            puz1x.Text = "proest"
            audio.URL = "C:\Cyrono-cd\Geluiden\proest.mp3"
            puz1.Text = "o"
            puz2.Text = "t"
            puz3.Text = "p"
            puz4.Text = "s"
            puz5.Text = "e"
            puz6.Text = "r"
        ElseIf lbTel2.Text = "141" Then
            puz1x.Text = "stroop"
            audio.URL = "C:\Cyrono-cd\Geluiden\stroop.mp3"
            puz1.Text = "t"
            puz2.Text = "p"
            puz3.Text = "s"
            puz4.Text = "r"
            puz5.Text = "o"
            puz6.Text = ""
        End If

        ' Values here go from 13 to 109 in steps of twelve and every word has four letters, so
        ' this chain assigns only puz1 to puz4 and does not write puz5 or puz6.
        If lbTel4.Text = "13" Then
            puz1x.Text = "past"
            audio.URL = "C:\Cyrono-cd\Geluiden\past.mp3"
            puz1.Text = "a"
            puz2.Text = "p"
            puz3.Text = "t"
            puz4.Text = "s"

        ElseIf lbTel4.Text = "25" Then
            puz1x.Text = "part"
            audio.URL = "C:\Cyrono-cd\Geluiden\part.mp3"
            puz1.Text = "r"
            puz2.Text = "p"
            puz3.Text = "a"
            puz4.Text = "t"

        ElseIf lbTel4.Text = "37" Then
            puz1x.Text = "krab"
            audio.URL = "C:\Cyrono-cd\Geluiden\krab.mp3"
            puz1.Text = "a"
            puz2.Text = "k"
            puz3.Text = "b"
            puz4.Text = "r"

        ElseIf lbTel4.Text = "49" Then
            puz1x.Text = "stok"
            audio.URL = "C:\Cyrono-cd\Geluiden\stok.mp3"
            puz1.Text = "t"
            puz2.Text = "k"
            puz3.Text = "s"
            puz4.Text = "o"

        ElseIf lbTel4.Text = "61" Then
            ' Example: with lbTel4 showing 61 the word is spit and the tiles read i, s, t, p.
            puz1x.Text = "spit"
            audio.URL = "C:\Cyrono-cd\Geluiden\spit.mp3"
            puz1.Text = "i"
            puz2.Text = "s"
            puz3.Text = "t"
            puz4.Text = "p"

        ElseIf lbTel4.Text = "73" Then
            puz1x.Text = "slip"
            audio.URL = "C:\Cyrono-cd\Geluiden\slip.mp3"
            puz1.Text = "l"
            puz2.Text = "p"
            puz3.Text = "s"
            puz4.Text = "i"

        ElseIf lbTel4.Text = "85" Then
            puz1x.Text = "kort"
            audio.URL = "C:\Cyrono-cd\Geluiden\kort.mp3"
            puz1.Text = "o"
            puz2.Text = "k"
            puz3.Text = "t"
            puz4.Text = "r"

        ElseIf lbTel4.Text = "97" Then
            puz1x.Text = "klas"
            audio.URL = "C:\Cyrono-cd\Geluiden\klas.mp3"
            puz1.Text = "l"
            puz2.Text = "k"
            puz3.Text = "a"
            puz4.Text = "s"

        ElseIf lbTel4.Text = "109" Then
            puz1x.Text = "grot"
            audio.URL = "C:\Cyrono-cd\Geluiden\grot.mp3"
            puz1.Text = "r"
            puz2.Text = "g"
            puz3.Text = "t"
            puz4.Text = "o"

        End If

        ' Values go from 16 to 136 in steps of fifteen; this chain writes puz1 to puz5 but never
        ' puz6, and blanks puz5 for words with four distinct letters.
        If lbTel5.Text = "16" Then
            ' Same word and sound as the lbTel1 value 131, shuffled differently: p, t, o, s, r
            ' here against o, p, t, s, r there.
            puz1x.Text = "sprot"
            audio.URL = "C:\Cyrono-cd\Geluiden\sprot.mp3"
            puz1.Text = "p"
            puz2.Text = "t"
            puz3.Text = "o"
            puz4.Text = "s"
            puz5.Text = "r"
        ElseIf lbTel5.Text = "31" Then
            puz1x.Text = "strek"
            audio.URL = "C:\Cyrono-cd\Geluiden\strek.mp3"
            puz1.Text = "t"
            puz2.Text = "k"
            puz3.Text = "e"
            puz4.Text = "s"
            puz5.Text = "r"
        ElseIf lbTel5.Text = "46" Then
            puz1x.Text = "stram"
            audio.URL = "C:\Cyrono-cd\Geluiden\stram.mp3"
            puz1.Text = "t"
            puz2.Text = "m"
            puz3.Text = "s"
            puz4.Text = "a"
            puz5.Text = "r"
        ElseIf lbTel5.Text = "61" Then
            ' trots has four distinct letters, t, r, o, s, so puz5 is set empty.
            puz1x.Text = "trots"
            audio.URL = "C:\Cyrono-cd\Geluiden\trots.mp3"
            puz1.Text = "r"
            puz2.Text = "s"
            puz3.Text = "t"
            puz4.Text = "o"
            puz5.Text = ""
        ElseIf lbTel5.Text = "76" Then
            puz1x.Text = "slang"
            audio.URL = "C:\Cyrono-cd\Geluiden\slang.mp3"
            puz1.Text = "g"
            puz2.Text = "a"
            puz3.Text = "s"
            puz4.Text = "n"
            puz5.Text = "l"
        ElseIf lbTel5.Text = "91" Then
            ' kroost repeats o, so its five distinct letters fill puz1 to puz5.
            puz1x.Text = "kroost"
            audio.URL = "C:\Cyrono-cd\Geluiden\kroost.mp3"
            puz1.Text = "s"
            puz2.Text = "o"
            puz3.Text = "k"
            puz4.Text = "t"
            puz5.Text = "r"
        ElseIf lbTel5.Text = "106" Then
            ' sleet repeats e, leaving four tiles, l, t, e, s, and a blank puz5.
            puz1x.Text = "sleet"
            audio.URL = "C:\Cyrono-cd\Geluiden\sleet.mp3"
            puz1.Text = "l"
            puz2.Text = "t"
            puz3.Text = "e"
            puz4.Text = "s"
            puz5.Text = ""
        ElseIf lbTel5.Text = "121" Then
            puz1x.Text = "niest"
            audio.URL = "C:\Cyrono-cd\Geluiden\niest.mp3"
            puz1.Text = "i"
            puz2.Text = "s"
            puz3.Text = "t"
            puz4.Text = "n"
            puz5.Text = "e"
        ElseIf lbTel5.Text = "136" Then
            ' tros is a four-letter word, so puz5 is blanked; as the last chain, a match here
            ' overrides any word chosen by the earlier counters.
            puz1x.Text = "tros"
            audio.URL = "C:\Cyrono-cd\Geluiden\tros.mp3"
            puz1.Text = "r"
            puz2.Text = "s"
            puz3.Text = "t"
            puz4.Text = "o"
            puz5.Text = ""
        End If

    End Sub


End Class
