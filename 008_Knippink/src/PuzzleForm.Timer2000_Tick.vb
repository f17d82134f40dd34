' Advances the word puzzle by one word each time the one-shot timer fires. The tick first hides
' the feedback controls, then reads the text of six counter labels. For each label that holds one
' of fifteen listed values, it sets PuzzleWordLabel to a word and points the audio player at the
' matching recording. The six counter labels are only read here, so the value they hold when the
' timer fires decides the word, and they must be set before the timer is enabled. When no label
' matches, the previous word and recording stay.
Partial Public Class PuzzleForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the pause that follows a correct answer. It hides the correct-answer feedback if
    ''' it is showing, then picks the next word from the series counters in SeriesCounter1, 2, 4, 5, 7
    ''' and 8 and loads its recording.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Disabling the timer first means each enabling gives a single tick. The next word only
        ' appears after other code enables the timer again.
        Timer2000.Enabled = False
        ' The feedback step and the word step are independent, so a tick with goed1 already hidden
        ' still changes the word.
        If goed1.Visible = True Then
            ' Only a tick that finds goed1 showing sets SeriesCounter10 to "1". Otherwise
            ' SeriesCounter10 keeps whatever text it had.
            SeriesCounter10.Text = "1"
            ' goed1, raad1 and klikX are hidden as a group under the goed1 test, so when goed1 was
            ' already hidden, raad1 and klikX keep whatever visibility other code gave them.
            goed1.Visible = False
            raad1.Visible = False
            klikX.Visible = False
        End If

        ' Each series counts in steps of 8 from 5 to 117, which gives 15 words. The position is
        ' (value - 5) / 8 + 1, so "37" is the 5th word and "117" the 15th. Matching is on exact
        ' label text. "05", " 5", an empty label or any value between steps matches nothing and
        ' leaves the word and recording as they were.
        If SeriesCounter1.Text = "5" Then
            ' With SeriesCounter1 at "5", the position is (5 - 5) / 8 + 1 = 1, the first word of
            ' this series. This is the one branch that sets the label before the URL, and both
            ' assignments finish within the same tick.
            PuzzleWordLabel.Text = "pink"
            ' Assigning URL loads the file, and with the player's default autoStart setting it
            ' also starts playing. The label and the URL in each branch must name the same word,
            ' since nothing else ties the text shown to the sound played.
            audio.URL = "C:\Cyrono-cd\Geluiden\pink.mp3"
        ElseIf SeriesCounter1.Text = "13" Then
            ' "13" is position 2, one step of 8 past the first value.
            audio.URL = "C:\Cyrono-cd\Geluiden\post.mp3"
            PuzzleWordLabel.Text = "post"
        ElseIf SeriesCounter1.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\spul.mp3"
            PuzzleWordLabel.Text = "spul"
        ElseIf SeriesCounter1.Text = "29" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mest.mp3"
            PuzzleWordLabel.Text = "mest"
        ElseIf SeriesCounter1.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lost.mp3"
            PuzzleWordLabel.Text = "lost"
        ElseIf SeriesCounter1.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\spit.mp3"
            PuzzleWordLabel.Text = "spit"
        ElseIf SeriesCounter1.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rasp.mp3"
            PuzzleWordLabel.Text = "rasp"
        ElseIf SeriesCounter1.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\past.mp3"
            PuzzleWordLabel.Text = "past"
        ElseIf SeriesCounter1.Text = "69" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lens.mp3"
            PuzzleWordLabel.Text = "lens"
        ElseIf SeriesCounter1.Text = "77" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pens.mp3"
            ' (77 - 5) / 8 + 1 = 10, so "pens" is the tenth word, directly after "lens" at
            ' position 9.
            PuzzleWordLabel.Text = "pens"
        ElseIf SeriesCounter1.Text = "85" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kost.mp3"
            PuzzleWordLabel.Text = "kost"
        ElseIf SeriesCounter1.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\prik.mp3"
            PuzzleWordLabel.Text = "prik"
        ElseIf SeriesCounter1.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kust.mp3"
            PuzzleWordLabel.Text = "kust"
        ElseIf SeriesCounter1.Text = "109" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mast.mp3"
            PuzzleWordLabel.Text = "mast"
        ElseIf SeriesCounter1.Text = "117" Then
            ' "117" is the last listed value. A counter stepped on to "125" matches no branch in
            ' this block, so the word and recording from an earlier tick stay unless a later block
            ' matches.
            audio.URL = "C:\Cyrono-cd\Geluiden\spil.mp3"
            PuzzleWordLabel.Text = "spil"
        End If

        ' The six series checks are separate If blocks, not one ElseIf chain. When several
        ' counters hold a listed value at once, each later block overwrites both the word and the
        ' URL, so SeriesCounter8 has the last say.
        If SeriesCounter2.Text = "5" Then
            ' If SeriesCounter1 and SeriesCounter2 both read "5", the first block sets "pink" and
            ' pink.mp3, and this branch then replaces both with "krab" and krab.mp3 within the
            ' same tick.
            audio.URL = "C:\Cyrono-cd\Geluiden\krab.mp3"
            PuzzleWordLabel.Text = "krab"
        ElseIf SeriesCounter2.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\drop.mp3"
            PuzzleWordLabel.Text = "drop"
        ElseIf SeriesCounter2.Text = "21" Then
            ' Some words occur in more than one series: "kast" appears here and in the SeriesCounter7
            ' series, as do "lost", "slag" and "tros" across other series. The word text alone
            ' therefore does not show which series is active.
            audio.URL = "C:\Cyrono-cd\Geluiden\kast.mp3"
            PuzzleWordLabel.Text = "kast"
        ElseIf SeriesCounter2.Text = "29" Then
            ' "29" gives position (29 - 5) / 8 + 1 = 4. The same word and file come back at
            ' position 12 of the SeriesCounter4 series, on "93".
            audio.URL = "C:\Cyrono-cd\Geluiden\slag.mp3"
            PuzzleWordLabel.Text = "slag"
        ElseIf SeriesCounter2.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\trog.mp3"
            PuzzleWordLabel.Text = "trog"
        ElseIf SeriesCounter2.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\plak.mp3"
            PuzzleWordLabel.Text = "plak"
        ElseIf SeriesCounter2.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mark.mp3"
            PuzzleWordLabel.Text = "mark"
        ElseIf SeriesCounter2.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\slap.mp3"
            PuzzleWordLabel.Text = "slap"
        ElseIf SeriesCounter2.Text = "69" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\melk.mp3"
            PuzzleWordLabel.Text = "melk"
        ElseIf SeriesCounter2.Text = "77" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\valk.mp3"
            PuzzleWordLabel.Text = "valk"
        ElseIf SeriesCounter2.Text = "85" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\volk.mp3"
            PuzzleWordLabel.Text = "volk"
        ElseIf SeriesCounter2.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\molk.mp3"
            PuzzleWordLabel.Text = "molk"
        ElseIf SeriesCounter2.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\slik.mp3"
            PuzzleWordLabel.Text = "slik"
        ElseIf SeriesCounter2.Text = "109" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kist.mp3"
            PuzzleWordLabel.Text = "kist"
        ElseIf SeriesCounter2.Text = "117" Then
            ' Position 15, the end of this series; past "117" this block sets nothing.
            audio.URL = "C:\Cyrono-cd\Geluiden\rept.mp3"
            PuzzleWordLabel.Text = "rept"
        End If

        ' Each matching branch sets both the URL and the label, so a match here fully replaces
        ' what the SeriesCounter1 and SeriesCounter2 blocks set, while a miss leaves their result
        ' in place.
        If SeriesCounter4.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\speel.mp3"
            PuzzleWordLabel.Text = "speel"
        ElseIf SeriesCounter4.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\slok.mp3"
            PuzzleWordLabel.Text = "slok"
        ElseIf SeriesCounter4.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\plek.mp3"
            PuzzleWordLabel.Text = "plek"
        ElseIf SeriesCounter4.Text = "29" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\spaar.mp3"
            PuzzleWordLabel.Text = "spaar"
        ElseIf SeriesCounter4.Text = "37" Then
            ' (37 - 5) / 8 + 1 = 5, so "snee" is the fifth word of this series.
            audio.URL = "C:\Cyrono-cd\Geluiden\snee.mp3"
            PuzzleWordLabel.Text = "snee"
        ElseIf SeriesCounter4.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stal.mp3"
            PuzzleWordLabel.Text = "stal"
        ElseIf SeriesCounter4.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stuur.mp3"
            PuzzleWordLabel.Text = "stuur"
        ElseIf SeriesCounter4.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lamp.mp3"
            PuzzleWordLabel.Text = "lamp"
        ElseIf SeriesCounter4.Text = "69" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\snor.mp3"
            PuzzleWordLabel.Text = "snor"
        ElseIf SeriesCounter4.Text = "77" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stoet.mp3"
            PuzzleWordLabel.Text = "stoet"
        ElseIf SeriesCounter4.Text = "85" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\eerst.mp3"
            PuzzleWordLabel.Text = "eerst"
        ElseIf SeriesCounter4.Text = "93" Then
            ' Position 12 here reuses slag.mp3, the same recording that SeriesCounter2 loads at
            ' position 4.
            audio.URL = "C:\Cyrono-cd\Geluiden\slag.mp3"
            PuzzleWordLabel.Text = "slag"
        ElseIf SeriesCounter4.Text = "101" Then
            ' "tros" is position 13 in this series and position 3 in the SeriesCounter7 series, on
            ' "21".
            audio.URL = "C:\Cyrono-cd\Geluiden\tros.mp3"
            PuzzleWordLabel.Text = "tros"
        ElseIf SeriesCounter4.Text = "109" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\traag.mp3"
            PuzzleWordLabel.Text = "traag"
        ElseIf SeriesCounter4.Text = "117" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\slak.mp3"
            PuzzleWordLabel.Text = "slak"
        End If

        ' No separate selector picks the series. The active one is whichever label holds a listed
        ' value, and a label holding anything else, including an empty text, leaves this block
        ' without effect.
        If SeriesCounter5.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\raakt.mp3"
            PuzzleWordLabel.Text = "raakt"
        ElseIf SeriesCounter5.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bijl.mp3"
            PuzzleWordLabel.Text = "bijl"
        ElseIf SeriesCounter5.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\twee.mp3"
            PuzzleWordLabel.Text = "twee"
        ElseIf SeriesCounter5.Text = "29" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stoer.mp3"
            PuzzleWordLabel.Text = "stoer"
        ElseIf SeriesCounter5.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\blut.mp3"
            PuzzleWordLabel.Text = "blut"
        ElseIf SeriesCounter5.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\keert.mp3"
            PuzzleWordLabel.Text = "keert"
        ElseIf SeriesCounter5.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kruit.mp3"
            PuzzleWordLabel.Text = "kruit"
        ElseIf SeriesCounter5.Text = "61" Then
            ' (61 - 5) / 8 + 1 = 8, so "leest" is the eighth word of this series.
            audio.URL = "C:\Cyrono-cd\Geluiden\leest.mp3"
            PuzzleWordLabel.Text = "leest"
        ElseIf SeriesCounter5.Text = "69" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\trof.mp3"
            PuzzleWordLabel.Text = "trof"
        ElseIf SeriesCounter5.Text = "77" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\trek.mp3"
            PuzzleWordLabel.Text = "trek"
        ElseIf SeriesCounter5.Text = "85" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tril.mp3"
            PuzzleWordLabel.Text = "tril"
        ElseIf SeriesCounter5.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\niest.mp3"
            PuzzleWordLabel.Text = "niest"
        ElseIf SeriesCounter5.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\spel.mp3"
            PuzzleWordLabel.Text = "spel"
        ElseIf SeriesCounter5.Text = "109" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pruik.mp3"
            PuzzleWordLabel.Text = "pruik"
        ElseIf SeriesCounter5.Text = "117" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rest.mp3"
            PuzzleWordLabel.Text = "rest"
        End If

        ' A match in this block replaces anything the SeriesCounter1 to SeriesCounter5 blocks set
        ' during this tick; only the SeriesCounter8 block can still change it.
        If SeriesCounter7.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\poets.mp3"
            PuzzleWordLabel.Text = "poets"
        ElseIf SeriesCounter7.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\merk.mp3"
            PuzzleWordLabel.Text = "merk"
        ElseIf SeriesCounter7.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tros.mp3"
            PuzzleWordLabel.Text = "tros"
        ElseIf SeriesCounter7.Text = "29" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nipt.mp3"
            PuzzleWordLabel.Text = "nipt"
        ElseIf SeriesCounter7.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kurk.mp3"
            PuzzleWordLabel.Text = "kurk"
        ElseIf SeriesCounter7.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moord.mp3"
            PuzzleWordLabel.Text = "moord"
        ElseIf SeriesCounter7.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\step.mp3"
            PuzzleWordLabel.Text = "step"
        ElseIf SeriesCounter7.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stap.mp3"
            PuzzleWordLabel.Text = "stap"
        ElseIf SeriesCounter7.Text = "69" Then
            ' "69" is position 9 here, while "lost" is position 5 in the SeriesCounter1 series on
            ' "37"; both load lost.mp3.
            audio.URL = "C:\Cyrono-cd\Geluiden\lost.mp3"
            PuzzleWordLabel.Text = "lost"
        ElseIf SeriesCounter7.Text = "77" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lest.mp3"
            PuzzleWordLabel.Text = "lest"
        ElseIf SeriesCounter7.Text = "85" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\part.mp3"
            PuzzleWordLabel.Text = "part"
        ElseIf SeriesCounter7.Text = "93" Then
            ' Position 12 loads kast.mp3, which the SeriesCounter2 series uses at position 3 on
            ' "21".
            audio.URL = "C:\Cyrono-cd\Geluiden\kast.mp3"
            PuzzleWordLabel.Text = "kast"
        ElseIf SeriesCounter7.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\knip.mp3"
            PuzzleWordLabel.Text = "knip"
        ElseIf SeriesCounter7.Text = "109" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stok.mp3"
            PuzzleWordLabel.Text = "stok"
        ElseIf SeriesCounter7.Text = "117" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stam.mp3"
            PuzzleWordLabel.Text = "stam"
        End If

        ' As the final block, a match here decides the word and recording of the tick regardless
        ' of what the earlier blocks chose.
        If SeriesCounter8.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\paars.mp3"
            PuzzleWordLabel.Text = "paars"
        ElseIf SeriesCounter8.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\truus.mp3"
            PuzzleWordLabel.Text = "truus"
        ElseIf SeriesCounter8.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sleep.mp3"
            PuzzleWordLabel.Text = "sleep"
        ElseIf SeriesCounter8.Text = "29" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\toets.mp3"
            PuzzleWordLabel.Text = "toets"
        ElseIf SeriesCounter8.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\trees.mp3"
            PuzzleWordLabel.Text = "trees"
        ElseIf SeriesCounter8.Text = "45" Then
            ' (45 - 5) / 8 + 1 = 6, so "graat" is the sixth word of the final series.
            audio.URL = "C:\Cyrono-cd\Geluiden\graat.mp3"
            PuzzleWordLabel.Text = "graat"
        ElseIf SeriesCounter8.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\weet.mp3"
            PuzzleWordLabel.Text = "weet"
        ElseIf SeriesCounter8.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roest.mp3"
            PuzzleWordLabel.Text = "roest"
        ElseIf SeriesCounter8.Text = "69" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kreet.mp3"
            PuzzleWordLabel.Text = "kreet"
        ElseIf SeriesCounter8.Text = "77" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kaart.mp3"
            PuzzleWordLabel.Text = "kaart"
        ElseIf SeriesCounter8.Text = "85" Then
            ' (85 - 5) / 8 + 1 = 11, so "ruikt" is the eleventh word.
            audio.URL = "C:\Cyrono-cd\Geluiden\ruikt.mp3"
            PuzzleWordLabel.Text = "ruikt"
        ElseIf SeriesCounter8.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\steel.mp3"
            PuzzleWordLabel.Text = "steel"
        ElseIf SeriesCounter8.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\niets.mp3"
            PuzzleWordLabel.Text = "niets"
        ElseIf SeriesCounter8.Text = "109" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kruip.mp3"
            PuzzleWordLabel.Text = "kruip"
        ElseIf SeriesCounter8.Text = "117" Then
            ' Position 15 of the last series. Nothing after this block touches the label or the
            ' URL, so the values set during this tick are what the form shows and plays until the
            ' timer fires again.
            audio.URL = "C:\Cyrono-cd\Geluiden\stoep.mp3"
            PuzzleWordLabel.Text = "stoep"
        End If
    End Sub

End Class
