' Handles the exercise button of a picture-dictation form. Each click first resets the answer area
' if the button is still showing, then sets up the next word of one of two twenty-picture series.
' Two label counters, lbTel1 and lbTel2, hold the position as text. A value ending in 0 selects a
' word and is bumped to the matching value ending in 1, so each word is set up once per counter
' step. Setting up a word swaps the visible picture, points the audio control at that word's sound
' file, stores the word in woord and spreads its letter tiles over puz1 to puz6.
Partial Public Class plaatjesdictee_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the reset block and then both counter chains in sequence, with no early return, so one
    ''' click can touch the reset area, the lbTel1 series and the lbTel2 series together. Where both
    ''' chains match in the same click, the lbTel2 word is what remains in woord, audio and the
    ''' tiles, because that chain runs last.
    ''' </summary>
    Private Sub btOef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOef.Click
        ' The reset only happens while btOef is visible, and the block itself hides btOef, so it
        ' runs at most once until btOef is shown again. Later calls skip straight to the counter
        ' checks.
        If btOef.Visible = True Then
            klikX.Visible = False
            btOef.Visible = False
            woordx.Visible = False
            ' Emptying puz1a to puz6a keeps any answer typed for the previous word from carrying
            ' over into the new one.
            puz1a.Text = ""
            puz2a.Text = ""
            puz3a.Text = ""
            puz4a.Text = ""
            puz5a.Text = ""
            puz6a.Text = ""
            ' Every answer box tb1 to tb6 gets the same neutral background, which replaces
            ' whatever colour it had before this word.
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LemonChiffon
            ' The prompt embeds whatever tbNaam holds at the moment of the click. It is not
            ' rebuilt if the name changes afterwards.
            raad0.Text = "Bekijk het plaatje, " & tbNaam.Text & ", en klik dan op de juiste letters."
        End If

        'instellen gevraagd woord
        If lbTel1.Text = "10" Then
            ' Bumping the counter to the value ending in 1 marks this word as set up. A second
            ' click with lbTel1 still at "11" matches no branch, so bel is not reloaded.
            lbTel1.Text = "11"
            pic1.Visible = False
            pic2.Visible = True
            ' The sound is read from a fixed absolute folder on drive C and the file is named
            ' after the word, so each word needs its own mp3 file there.
            audio.URL = "C:\Cyrono-cd\Geluiden\bel.mp3" ' geluid activeren
            woord.Text = "bel"
            ' The tiles hold the word's letters in a shuffled order; for bel they read l, b, e.
            ' The unused slots puz4 to puz6 are explicitly set to empty text so tiles left from a
            ' longer previous word do not stay visible.
            puz1.Text = "l"
            puz2.Text = "b"
            puz3.Text = "e"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            pic2.Visible = False
            pic3.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\kip.mp3" ' geluid activeren
            woord.Text = "kip"
            puz1.Text = "p"
            puz2.Text = "k"
            puz3.Text = "i"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "30" Then
            lbTel1.Text = "31"
            pic3.Visible = False
            pic4.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\zon.mp3" ' geluid activeren
            woord.Text = "zon"
            puz1.Text = "o"
            puz2.Text = "z"
            puz3.Text = "n"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "40" Then
            lbTel1.Text = "41"
            pic4.Visible = False
            pic5.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\put.mp3" ' geluid activeren
            woord.Text = "put"
            puz1.Text = "t"
            puz2.Text = "p"
            puz3.Text = "u"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "50" Then
            lbTel1.Text = "51"
            pic5.Visible = False
            pic6.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\aap.mp3" ' geluid activeren
            woord.Text = "aap"
            ' For aap only two tiles are filled. Each distinct letter appears once, so the
            ' repeated a is a single tile and puz3 to puz6 are cleared.
            puz1.Text = "p"
            puz2.Text = "a"
            puz3.Text = ""
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "60" Then
            lbTel1.Text = "61"
            pic6.Visible = False
            pic7.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\peer.mp3" ' geluid activeren
            woord.Text = "peer"
            ' Repeated letters get one tile, so peer uses three tiles (e, r, p) for four letters.
            ' The same pattern holds for roos, muur, kerk, eend and taart.
            puz1.Text = "e"
            puz2.Text = "r"
            puz3.Text = "p"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "70" Then
            lbTel1.Text = "71"
            pic7.Visible = False
            pic8.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\vier.mp3" ' geluid activeren
            woord.Text = "vier"
            puz1.Text = "e"
            puz2.Text = "v"
            puz3.Text = "r"
            puz4.Text = "i"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "80" Then
            lbTel1.Text = "81"
            pic8.Visible = False
            pic9.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\roos.mp3" ' geluid activeren
            woord.Text = "roos"
            puz1.Text = "o"
            puz2.Text = "r"
            puz3.Text = "s"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "90" Then
            lbTel1.Text = "91"
            pic9.Visible = False
            pic10.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\muur.mp3" ' geluid activeren
            woord.Text = "muur"
            puz1.Text = "u"
            puz2.Text = "r"
            puz3.Text = "m"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "100" Then
            lbTel1.Text = "101"
            pic10.Visible = False
            pic11.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\bijl.mp3" ' geluid activeren
            woord.Text = "bijl"
            ' The digraph ij is placed on a single tile, so bijl needs only three tiles: l, b and
            ' ij.
            puz1.Text = "l"
            puz2.Text = "b"
            puz3.Text = "ij"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "110" Then
            lbTel1.Text = "111"
            pic11.Visible = False
            pic12.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\geit.mp3" ' geluid activeren
            woord.Text = "geit"
            puz1.Text = "i"
            puz2.Text = "g"
            puz3.Text = "t"
            puz4.Text = "e"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "120" Then
            lbTel1.Text = "121"
            pic12.Visible = False
            pic13.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\boek.mp3" ' geluid activeren
            woord.Text = "boek"
            puz1.Text = "e"
            puz2.Text = "b"
            puz3.Text = "k"
            puz4.Text = "o"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "130" Then
            lbTel1.Text = "131"
            pic13.Visible = False
            pic14.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\deur.mp3" ' geluid activeren
            woord.Text = "deur"
            puz1.Text = "u"
            puz2.Text = "e"
            puz3.Text = "r"
            puz4.Text = "d"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "140" Then
            lbTel1.Text = "141"
            pic14.Visible = False
            pic15.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\duif.mp3" ' geluid activeren
            woord.Text = "duif"
            puz1.Text = "i"
            puz2.Text = "d"
            puz3.Text = "f"
            puz4.Text = "u"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "150" Then
            lbTel1.Text = "151"
            pic15.Visible = False
            pic16.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\pijl.mp3" ' geluid activeren
            woord.Text = "pijl"
            ' As in bijl, ij sits on one tile, here in the first slot, so pijl also fills just
            ' three tiles.
            puz1.Text = "ij"
            puz2.Text = "p"
            puz3.Text = "l"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "160" Then
            lbTel1.Text = "161"
            pic16.Visible = False
            pic17.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\pauw.mp3" ' geluid activeren
            woord.Text = "pauw"
            puz1.Text = "u"
            puz2.Text = "p"
            puz3.Text = "w"
            puz4.Text = "a"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "170" Then
            lbTel1.Text = "171"
            pic17.Visible = False
            pic18.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\voet.mp3" ' geluid activeren
            woord.Text = "voet"
            puz1.Text = "e"
            puz2.Text = "o"
            puz3.Text = "v"
            puz4.Text = "t"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "180" Then
            lbTel1.Text = "181"
            pic18.Visible = False
            pic19.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\hout.mp3" ' geluid activeren
            woord.Text = "hout"
            puz1.Text = "u"
            puz2.Text = "h"
            puz3.Text = "t"
            puz4.Text = "o"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "190" Then
            lbTel1.Text = "191"
            pic19.Visible = False
            pic20.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\muis.mp3" ' geluid activeren
            woord.Text = "muis"
            puz1.Text = "i"
            puz2.Text = "m"
            puz3.Text = "s"
            puz4.Text = "u"
            puz5.Text = ""
            ' pic20 is the last picture this chain shows. For "190" the counter becomes "191", and
            ' no branch matches any value after that.
            puz6.Text = ""
        End If

        ' The second series uses lbTel2 in the same way but drives pic21 to pic40. It is an
        ' independent If, so it is evaluated even when the lbTel1 chain has just set up a word in
        ' this click.
        If lbTel2.Text = "10" Then
            ' As with lbTel1, moving to "11" records that hert is loaded and stops it from being
            ' set up again on the next click.
            lbTel2.Text = "11"
            pic21.Visible = False
            pic22.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\hert.mp3" ' geluid activeren
            woord.Text = "hert"
            puz1.Text = "r"
            puz2.Text = "h"
            puz3.Text = "t"
            puz4.Text = "e"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            pic22.Visible = False
            pic23.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\bril.mp3" ' geluid activeren
            woord.Text = "bril"
            puz1.Text = "i"
            puz2.Text = "r"
            puz3.Text = "l"
            puz4.Text = "b"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            pic23.Visible = False
            pic24.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\fiets.mp3" ' geluid activeren
            ' Words in this series can be longer, so puz5 comes into use. fiets fills five tiles
            ' (e, i, s, f, t) and only puz6 is cleared.
            woord.Text = "fiets"
            puz1.Text = "e"
            puz2.Text = "i"
            puz3.Text = "s"
            puz4.Text = "f"
            puz5.Text = "t"
            puz6.Text = ""
        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            pic24.Visible = False
            pic25.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\trein.mp3" ' geluid activeren
            woord.Text = "trein"
            puz1.Text = "n"
            puz2.Text = "r"
            puz3.Text = "i"
            puz4.Text = "t"
            puz5.Text = "e"
            puz6.Text = ""
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            pic25.Visible = False
            pic26.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\hond.mp3" ' geluid activeren
            woord.Text = "hond"
            puz1.Text = "o"
            puz2.Text = "d"
            puz3.Text = "h"
            puz4.Text = "n"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            pic26.Visible = False
            pic27.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\paard.mp3" ' geluid activeren
            woord.Text = "paard"
            puz1.Text = "r"
            puz2.Text = "a"
            puz3.Text = "d"
            puz4.Text = "p"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            pic27.Visible = False
            pic28.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\lamp.mp3" ' geluid activeren
            woord.Text = "lamp"
            puz1.Text = "a"
            puz2.Text = "p"
            puz3.Text = "l"
            puz4.Text = "m"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "80" Then
            lbTel2.Text = "81"
            pic28.Visible = False
            pic29.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\tent.mp3" ' geluid activeren
            woord.Text = "tent"
            puz1.Text = "n"
            puz2.Text = "e"
            puz3.Text = "t"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            pic29.Visible = False
            pic30.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\broek.mp3" ' geluid activeren
            woord.Text = "broek"
            puz1.Text = "r"
            puz2.Text = "e"
            puz3.Text = "b"
            puz4.Text = "o"
            puz5.Text = "k"
            puz6.Text = ""
        ElseIf lbTel2.Text = "100" Then
            lbTel2.Text = "101"
            pic30.Visible = False
            pic31.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\schaar.mp3" ' geluid activeren
            ' schaar has five distinct letters across six characters, so the double a takes one
            ' tile and puz6 stays empty.
            woord.Text = "schaar"
            puz1.Text = "a"
            puz2.Text = "h"
            puz3.Text = "s"
            puz4.Text = "r"
            puz5.Text = "c"
            puz6.Text = ""
        ElseIf lbTel2.Text = "110" Then
            lbTel2.Text = "111"
            pic31.Visible = False
            pic32.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\muts.mp3" ' geluid activeren
            woord.Text = "muts"
            puz1.Text = "t"
            puz2.Text = "m"
            puz3.Text = "s"
            puz4.Text = "u"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "120" Then
            lbTel2.Text = "121"
            pic32.Visible = False
            pic33.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\druif.mp3" ' geluid activeren
            woord.Text = "druif"
            puz1.Text = "i"
            puz2.Text = "u"
            puz3.Text = "r"
            puz4.Text = "f"
            puz5.Text = "d"
            puz6.Text = ""
        ElseIf lbTel2.Text = "130" Then
            lbTel2.Text = "131"
            pic33.Visible = False
            pic34.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\kaars.mp3" ' geluid activeren
            woord.Text = "kaars"
            puz1.Text = "s"
            puz2.Text = "k"
            puz3.Text = "r"
            puz4.Text = "a"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "140" Then
            lbTel2.Text = "141"
            pic34.Visible = False
            pic35.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\slot.mp3" ' geluid activeren
            woord.Text = "slot"
            puz1.Text = "o"
            puz2.Text = "s"
            puz3.Text = "t"
            puz4.Text = "l"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "150" Then
            lbTel2.Text = "151"
            pic35.Visible = False
            pic36.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\kerk.mp3" ' geluid activeren
            woord.Text = "kerk"
            puz1.Text = "r"
            puz2.Text = "e"
            puz3.Text = "k"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "160" Then
            lbTel2.Text = "161"
            pic36.Visible = False
            pic37.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\ring.mp3" ' geluid activeren
            woord.Text = "ring"
            puz1.Text = "g"
            puz2.Text = "i"
            puz3.Text = "r"
            puz4.Text = "n"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "170" Then
            lbTel2.Text = "171"
            pic37.Visible = False
            pic38.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\eend.mp3" ' geluid activeren
            woord.Text = "eend"
            puz1.Text = "e"
            puz2.Text = "d"
            puz3.Text = "n"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "180" Then
            lbTel2.Text = "181"
            pic38.Visible = False
            pic39.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\taart.mp3" ' geluid activeren
            woord.Text = "taart"
            puz1.Text = "t"
            puz2.Text = "r"
            puz3.Text = "a"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "190" Then
            ' This last branch of the lbTel2 chain leaves pic40 showing and the counter at "191",
            ' which no branch of this chain matches.
            lbTel2.Text = "191"
            pic39.Visible = False
            pic40.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\schoen.mp3" ' geluid activeren
            ' schoen is the only word in either series with six distinct letters, so it is the
            ' only one that fills all six tiles, puz1 to puz6.
            woord.Text = "schoen"
            puz1.Text = "o"
            puz2.Text = "h"
            puz3.Text = "n"
            puz4.Text = "s"
            puz5.Text = "e"
            puz6.Text = "c"
        End If
    End Sub

End Class
