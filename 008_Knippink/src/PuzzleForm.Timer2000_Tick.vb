Partial Public Class PuzzleForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the pause that follows a correct answer. It hides the correct-answer feedback if
    ''' it is showing, then picks the next word from the series counters in AnswerSlot1, 2, 4, 5, 7
    ''' and 8 and loads its recording.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Disabling the timer first means each enabling gives a single tick. The next word only
        ' appears after other code enables the timer again.
        Timer2000.Enabled = False
        ' The feedback step and the word step are independent, so a tick with goed1 already hidden
        ' still changes the word.
        If goed1.Visible = True Then
            ' Only a tick that finds goed1 showing sets AnswerSlot10 to "1". Otherwise
            ' AnswerSlot10 keeps whatever text it had.
            AnswerSlot10.Text = "1"
            goed1.Visible = False
            raad1.Visible = False
            klikX.Visible = False
        End If

        ' Each series counts in steps of 8 from 5 to 117, which gives 15 words. The position is
        ' (value - 5) / 8 + 1, so "37" is the 5th word and "117" the 15th. Matching is on exact
        ' label text. "05", " 5", an empty label or any value between steps matches nothing and
        ' leaves the word and recording as they were.
        If AnswerSlot1.Text = "5" Then
            PuzzleWordLabel.Text = "pink"
            ' Assigning URL loads the file, and with the player's default autoStart setting it
            ' also starts playing. The label and the URL in each branch must name the same word,
            ' since nothing else ties the text shown to the sound played.
            audio.URL = "C:\Cyrono-cd\Geluiden\pink.mp3"
        ElseIf AnswerSlot1.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\post.mp3"
            PuzzleWordLabel.Text = "post"
        ElseIf AnswerSlot1.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\spul.mp3"
            PuzzleWordLabel.Text = "spul"
        ElseIf AnswerSlot1.Text = "29" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mest.mp3"
            PuzzleWordLabel.Text = "mest"
        ElseIf AnswerSlot1.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lost.mp3"
            PuzzleWordLabel.Text = "lost"
        ElseIf AnswerSlot1.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\spit.mp3"
            PuzzleWordLabel.Text = "spit"
        ElseIf AnswerSlot1.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rasp.mp3"
            PuzzleWordLabel.Text = "rasp"
        ElseIf AnswerSlot1.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\past.mp3"
            PuzzleWordLabel.Text = "past"
        ElseIf AnswerSlot1.Text = "69" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lens.mp3"
            PuzzleWordLabel.Text = "lens"
        ElseIf AnswerSlot1.Text = "77" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pens.mp3"
            PuzzleWordLabel.Text = "pens"
        ElseIf AnswerSlot1.Text = "85" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kost.mp3"
            PuzzleWordLabel.Text = "kost"
        ElseIf AnswerSlot1.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\prik.mp3"
            PuzzleWordLabel.Text = "prik"
        ElseIf AnswerSlot1.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kust.mp3"
            PuzzleWordLabel.Text = "kust"
        ElseIf AnswerSlot1.Text = "109" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mast.mp3"
            PuzzleWordLabel.Text = "mast"
        ElseIf AnswerSlot1.Text = "117" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\spil.mp3"
            PuzzleWordLabel.Text = "spil"
        End If

        ' The six series checks are separate If blocks, not one ElseIf chain. When several
        ' counters hold a listed value at once, each later block overwrites both the word and the
        ' URL, so AnswerSlot8 has the last say.
        If AnswerSlot2.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krab.mp3"
            PuzzleWordLabel.Text = "krab"
        ElseIf AnswerSlot2.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\drop.mp3"
            PuzzleWordLabel.Text = "drop"
        ElseIf AnswerSlot2.Text = "21" Then
            ' Some words occur in more than one series: "kast" appears here and in the AnswerSlot7
            ' series, as do "lost", "slag" and "tros" across other series. The word text alone
            ' therefore does not show which series is active.
            audio.URL = "C:\Cyrono-cd\Geluiden\kast.mp3"
            PuzzleWordLabel.Text = "kast"
        ElseIf AnswerSlot2.Text = "29" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\slag.mp3"
            PuzzleWordLabel.Text = "slag"
        ElseIf AnswerSlot2.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\trog.mp3"
            PuzzleWordLabel.Text = "trog"
        ElseIf AnswerSlot2.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\plak.mp3"
            PuzzleWordLabel.Text = "plak"
        ElseIf AnswerSlot2.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mark.mp3"
            PuzzleWordLabel.Text = "mark"
        ElseIf AnswerSlot2.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\slap.mp3"
            PuzzleWordLabel.Text = "slap"
        ElseIf AnswerSlot2.Text = "69" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\melk.mp3"
            PuzzleWordLabel.Text = "melk"
        ElseIf AnswerSlot2.Text = "77" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\valk.mp3"
            PuzzleWordLabel.Text = "valk"
        ElseIf AnswerSlot2.Text = "85" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\volk.mp3"
            PuzzleWordLabel.Text = "volk"
        ElseIf AnswerSlot2.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\molk.mp3"
            PuzzleWordLabel.Text = "molk"
        ElseIf AnswerSlot2.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\slik.mp3"
            PuzzleWordLabel.Text = "slik"
        ElseIf AnswerSlot2.Text = "109" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kist.mp3"
            PuzzleWordLabel.Text = "kist"
        ElseIf AnswerSlot2.Text = "117" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rept.mp3"
            PuzzleWordLabel.Text = "rept"
        End If

        If AnswerSlot4.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\speel.mp3"
            PuzzleWordLabel.Text = "speel"
        ElseIf AnswerSlot4.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\slok.mp3"
            PuzzleWordLabel.Text = "slok"
        ElseIf AnswerSlot4.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\plek.mp3"
            PuzzleWordLabel.Text = "plek"
        ElseIf AnswerSlot4.Text = "29" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\spaar.mp3"
            PuzzleWordLabel.Text = "spaar"
        ElseIf AnswerSlot4.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\snee.mp3"
            PuzzleWordLabel.Text = "snee"
        ElseIf AnswerSlot4.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stal.mp3"
            PuzzleWordLabel.Text = "stal"
        ElseIf AnswerSlot4.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stuur.mp3"
            PuzzleWordLabel.Text = "stuur"
        ElseIf AnswerSlot4.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lamp.mp3"
            PuzzleWordLabel.Text = "lamp"
        ElseIf AnswerSlot4.Text = "69" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\snor.mp3"
            PuzzleWordLabel.Text = "snor"
        ElseIf AnswerSlot4.Text = "77" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stoet.mp3"
            PuzzleWordLabel.Text = "stoet"
        ElseIf AnswerSlot4.Text = "85" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\eerst.mp3"
            PuzzleWordLabel.Text = "eerst"
        ElseIf AnswerSlot4.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\slag.mp3"
            PuzzleWordLabel.Text = "slag"
        ElseIf AnswerSlot4.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tros.mp3"
            PuzzleWordLabel.Text = "tros"
        ElseIf AnswerSlot4.Text = "109" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\traag.mp3"
            PuzzleWordLabel.Text = "traag"
        ElseIf AnswerSlot4.Text = "117" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\slak.mp3"
            PuzzleWordLabel.Text = "slak"
        End If

        If AnswerSlot5.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\raakt.mp3"
            PuzzleWordLabel.Text = "raakt"
        ElseIf AnswerSlot5.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bijl.mp3"
            PuzzleWordLabel.Text = "bijl"
        ElseIf AnswerSlot5.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\twee.mp3"
            PuzzleWordLabel.Text = "twee"
        ElseIf AnswerSlot5.Text = "29" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stoer.mp3"
            PuzzleWordLabel.Text = "stoer"
        ElseIf AnswerSlot5.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\blut.mp3"
            PuzzleWordLabel.Text = "blut"
        ElseIf AnswerSlot5.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\keert.mp3"
            PuzzleWordLabel.Text = "keert"
        ElseIf AnswerSlot5.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kruit.mp3"
            PuzzleWordLabel.Text = "kruit"
        ElseIf AnswerSlot5.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leest.mp3"
            PuzzleWordLabel.Text = "leest"
        ElseIf AnswerSlot5.Text = "69" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\trof.mp3"
            PuzzleWordLabel.Text = "trof"
        ElseIf AnswerSlot5.Text = "77" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\trek.mp3"
            PuzzleWordLabel.Text = "trek"
        ElseIf AnswerSlot5.Text = "85" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tril.mp3"
            PuzzleWordLabel.Text = "tril"
        ElseIf AnswerSlot5.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\niest.mp3"
            PuzzleWordLabel.Text = "niest"
        ElseIf AnswerSlot5.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\spel.mp3"
            PuzzleWordLabel.Text = "spel"
        ElseIf AnswerSlot5.Text = "109" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pruik.mp3"
            PuzzleWordLabel.Text = "pruik"
        ElseIf AnswerSlot5.Text = "117" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rest.mp3"
            PuzzleWordLabel.Text = "rest"
        End If

        If AnswerSlot7.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\poets.mp3"
            PuzzleWordLabel.Text = "poets"
        ElseIf AnswerSlot7.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\merk.mp3"
            PuzzleWordLabel.Text = "merk"
        ElseIf AnswerSlot7.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tros.mp3"
            PuzzleWordLabel.Text = "tros"
        ElseIf AnswerSlot7.Text = "29" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nipt.mp3"
            PuzzleWordLabel.Text = "nipt"
        ElseIf AnswerSlot7.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kurk.mp3"
            PuzzleWordLabel.Text = "kurk"
        ElseIf AnswerSlot7.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moord.mp3"
            PuzzleWordLabel.Text = "moord"
        ElseIf AnswerSlot7.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\step.mp3"
            PuzzleWordLabel.Text = "step"
        ElseIf AnswerSlot7.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stap.mp3"
            PuzzleWordLabel.Text = "stap"
        ElseIf AnswerSlot7.Text = "69" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lost.mp3"
            PuzzleWordLabel.Text = "lost"
        ElseIf AnswerSlot7.Text = "77" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lest.mp3"
            PuzzleWordLabel.Text = "lest"
        ElseIf AnswerSlot7.Text = "85" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\part.mp3"
            PuzzleWordLabel.Text = "part"
        ElseIf AnswerSlot7.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kast.mp3"
            PuzzleWordLabel.Text = "kast"
        ElseIf AnswerSlot7.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\knip.mp3"
            PuzzleWordLabel.Text = "knip"
        ElseIf AnswerSlot7.Text = "109" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stok.mp3"
            PuzzleWordLabel.Text = "stok"
        ElseIf AnswerSlot7.Text = "117" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stam.mp3"
            PuzzleWordLabel.Text = "stam"
        End If

        If AnswerSlot8.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\paars.mp3"
            PuzzleWordLabel.Text = "paars"
        ElseIf AnswerSlot8.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\truus.mp3"
            PuzzleWordLabel.Text = "truus"
        ElseIf AnswerSlot8.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sleep.mp3"
            PuzzleWordLabel.Text = "sleep"
        ElseIf AnswerSlot8.Text = "29" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\toets.mp3"
            PuzzleWordLabel.Text = "toets"
        ElseIf AnswerSlot8.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\trees.mp3"
            PuzzleWordLabel.Text = "trees"
        ElseIf AnswerSlot8.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\graat.mp3"
            PuzzleWordLabel.Text = "graat"
        ElseIf AnswerSlot8.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\weet.mp3"
            PuzzleWordLabel.Text = "weet"
        ElseIf AnswerSlot8.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roest.mp3"
            PuzzleWordLabel.Text = "roest"
        ElseIf AnswerSlot8.Text = "69" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kreet.mp3"
            PuzzleWordLabel.Text = "kreet"
        ElseIf AnswerSlot8.Text = "77" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kaart.mp3"
            PuzzleWordLabel.Text = "kaart"
        ElseIf AnswerSlot8.Text = "85" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ruikt.mp3"
            PuzzleWordLabel.Text = "ruikt"
        ElseIf AnswerSlot8.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\steel.mp3"
            PuzzleWordLabel.Text = "steel"
        ElseIf AnswerSlot8.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\niets.mp3"
            PuzzleWordLabel.Text = "niets"
        ElseIf AnswerSlot8.Text = "109" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kruip.mp3"
            PuzzleWordLabel.Text = "kruip"
        ElseIf AnswerSlot8.Text = "117" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\stoep.mp3"
            PuzzleWordLabel.Text = "stoep"
        End If
    End Sub

End Class
