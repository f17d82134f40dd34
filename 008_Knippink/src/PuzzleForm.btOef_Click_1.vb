' Loads the next word of a letter puzzle each time the exercise button is clicked. It first clears
' the feedback and the two answer rows, but only while the button is still shown. It then reads
' the series counters SeriesCounter1, 2, 4, 5, 7 and 8 and, for a value from 9 to 113 in steps of
' 8, loads that word: it points the audio player at the word's clip, writes the word in its right
' order to PuzzleWordLabel, and spreads its distinct letters over up to five tiles. It works with
' Timer4000_Tick, which shows ExerciseButton when goed2 is visible, while this handler hides both
' again. The six word lists match, in the same order, the answer words the tick writes for
' SeriesCounter3, 6 and 9, so a change to one list leaves the other as it was.
Partial Public Class PuzzleForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each slot check below is its own If block, not part of one chain. So every slot holding an
    ''' accepted number loads its word in turn. The last matching slot, in the order 1, 2, 4, 5, 7,
    ''' 8, decides which word, tiles and clip remain.
    ''' </summary>
    Private Sub btOef_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExerciseButton.Click

        ' Clearing runs only while the button is shown. The block hides the button at once, so
        ' this reset happens once until the button is made visible again. The word selection below
        ' runs on every call.
        If ExerciseButton.Visible = True Then 'Oefen een woord

            ' Timer4000_Tick sets this button visible whenever it finds goed2 shown, and this line
            ' and the next hide both again. A tick that shows goed2 is therefore answered by one
            ' reset here. While the button is hidden it cannot be clicked, so the clearing in this
            ' block waits until a tick shows the button again.
            ExerciseButton.Visible = False
            goed2.Visible = False
            ' raad2 is hidden here together with goed2. Apart from this line, the tick hides raad2
            ' only together with goed2a or at the page change at count 16.
            raad2.Visible = False
            klikY.Visible = False
            PuzzleHintLabel.Visible = False
            ' The answer rows are emptied before the new word is laid out, so letters placed for
            ' the previous word do not carry over.
            Puzzle1aLabel.Text = ""
            Puzzle2aLabel.Text = "" 'Letters verwijderen
            PuzzleLabel3A.Text = ""
            PuzzleLabel4A.Text = ""
            PuzzleLabel5A.Text = ""
            ' The b row is emptied in all five fields, just like the a row, whatever the next word
            ' is. Slots 1 and 2 only ever lay out four tiles, and some words in later slots need
            ' only three, but the number of fields cleared never depends on the coming word.
            Puzzle1bLabel.Text = ""
            Puzzle2bLabel.Text = ""
            Puzzle3bLabel.Text = "" 'Letters verwijderen
            Puzzle4bLabel.Text = ""
            PuzzleLabel5B.Text = ""
        End If

        ' Slot values are compared as exact strings: "9" matches but " 9" or "09" does not. The
        ' accepted values run from 9 to 113 in steps of 8, which gives fourteen words per slot.
        ' Any other text, including an empty slot, matches no branch and leaves the previous
        ' word's tiles, word text and clip in place.
        If SeriesCounter1.Text = "9" Then

            ' Assigning URL makes the player load this file. Each clip sits at a fixed absolute
            ' path and is named after the word, so the file name and the PuzzleWordLabel text must
            ' be changed together.
            audio.URL = "C:\Cyrono-cd\Geluiden\stop.mp3"
            ' The hint is hidden again for each word because the reset block above is skipped when
            ' the button is already hidden.
            PuzzleHintLabel.Visible = False
            ' PuzzleWordLabel holds the word in its correct order, and the tiles below show the
            ' same letters shuffled.
            PuzzleWordLabel.Text = "stop"
            ' Worked example for the first value: (9 - 9) / 8 = 0, so "9" loads the first word of
            ' the list. Its tiles read t, p, s, o, and rearranged they give stop, the text of
            ' PuzzleWordLabel.
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "s"
            Puzzle4Label.Text = "o"

        ElseIf SeriesCounter1.Text = "17" Then

            ' "17" gives (17 - 9) / 8 = 1, the second word. This slot's fourteen words match the
            ' words Timer4000_Tick writes for SeriesCounter3 counts 2 to 15, so word number n here
            ' sits at count n + 1 there. For example, plus is at count 3.
            audio.URL = "C:\Cyrono-cd\Geluiden\plus.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "plus"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "u"
            Puzzle3Label.Text = "p"
            Puzzle4Label.Text = "s"

        ElseIf SeriesCounter1.Text = "25" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\stem.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "stem"
            Puzzle1Label.Text = "e"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "m"
            Puzzle4Label.Text = "s"

        ElseIf SeriesCounter1.Text = "33" Then

            ' slot appears again under SeriesCounter7 = "65", where its tiles read t, l, o, s
            ' instead of l, s, t, o. Both branches set the same slot.mp3 clip.
            audio.URL = "C:\Cyrono-cd\Geluiden\slot.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "slot"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "s"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "o"

        ElseIf SeriesCounter1.Text = "41" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\stip.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "stip"
            Puzzle1Label.Text = "p"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "i"
            Puzzle4Label.Text = "s"

        ElseIf SeriesCounter1.Text = "49" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\spar.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "spar"
            Puzzle1Label.Text = "r"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "a"
            Puzzle4Label.Text = "s"

        ElseIf SeriesCounter1.Text = "57" Then

            ' "57" is the seventh word, because (57 - 9) / 8 = 6 counting from zero. In
            ' Timer4000_Tick the same word spat is written at SeriesCounter3 count 8, and 8 × 8 -
            ' 7 = 57 turns that count back into this slot value.
            audio.URL = "C:\Cyrono-cd\Geluiden\spat.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "spat"
            Puzzle1Label.Text = "p"
            Puzzle2Label.Text = "a"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "s"

        ElseIf SeriesCounter1.Text = "65" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\snel.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "snel"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "s"
            Puzzle3Label.Text = "n"
            Puzzle4Label.Text = "e"

        ElseIf SeriesCounter1.Text = "73" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\snep.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "snep"
            Puzzle1Label.Text = "n"
            Puzzle2Label.Text = "s"
            Puzzle3Label.Text = "p"
            Puzzle4Label.Text = "e"

        ElseIf SeriesCounter1.Text = "81" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\stok.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "stok"
            Puzzle1Label.Text = "k"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "o"
            Puzzle4Label.Text = "s"

        ElseIf SeriesCounter1.Text = "89" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\krip.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "krip"
            Puzzle1Label.Text = "i"
            Puzzle2Label.Text = "r"
            Puzzle3Label.Text = "p"
            Puzzle4Label.Text = "k"

        ElseIf SeriesCounter1.Text = "97" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\stuk.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "stuk"
            Puzzle1Label.Text = "u"
            Puzzle2Label.Text = "k"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "s"

        ElseIf SeriesCounter1.Text = "105" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\stam.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "stam"
            Puzzle1Label.Text = "m"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "s"
            Puzzle4Label.Text = "a"

        ElseIf SeriesCounter1.Text = "113" Then

            ' 113 is the last accepted value. One more step of 8 gives 121, which matches no
            ' branch here and leaves slip on the tiles. Timer4000_Tick reads 121 in
            ' SeriesCounter1, 2, 4, 5, 7 or 8 as the end of that exercise.
            audio.URL = "C:\Cyrono-cd\Geluiden\slip.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "slip"
            Puzzle1Label.Text = "i"
            Puzzle2Label.Text = "l"
            Puzzle3Label.Text = "p"
            Puzzle4Label.Text = "s"

        End If


        ' This is a separate If, so a match in SeriesCounter2 replaces everything a matching
        ' SeriesCounter1 has just set, including the audio URL.
        If SeriesCounter2.Text = "9" Then

            ' This slot's list runs in the same order as the words Timer4000_Tick writes for
            ' SeriesCounter3 counts 17 to 30, starting with dorp at count 17. When SeriesCounter2
            ' reaches 121 with Totaal "30", the tick stores the result under the name that begins
            ' with 2.
            audio.URL = "C:\Cyrono-cd\Geluiden\dorp.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "dorp"
            Puzzle1Label.Text = "p"
            Puzzle2Label.Text = "o"
            Puzzle3Label.Text = "d"
            Puzzle4Label.Text = "r"

        ElseIf SeriesCounter2.Text = "17" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\stak.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "stak"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "a"
            Puzzle3Label.Text = "s"
            Puzzle4Label.Text = "k"

        ElseIf SeriesCounter2.Text = "25" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\glas.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "glas"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "s"
            Puzzle3Label.Text = "a"
            Puzzle4Label.Text = "g"

        ElseIf SeriesCounter2.Text = "33" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\grot.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "grot"
            Puzzle1Label.Text = "o"
            Puzzle2Label.Text = "r"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "g"

        ElseIf SeriesCounter2.Text = "41" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\klap.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "klap"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "k"
            Puzzle4Label.Text = "a"

        ElseIf SeriesCounter2.Text = "49" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\kram.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "kram"
            Puzzle1Label.Text = "a"
            Puzzle2Label.Text = "m"
            Puzzle3Label.Text = "r"
            Puzzle4Label.Text = "k"

        ElseIf SeriesCounter2.Text = "57" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\plas.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "plas"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "a"
            Puzzle4Label.Text = "s"

        ElseIf SeriesCounter2.Text = "65" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\klem.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "klem"
            Puzzle1Label.Text = "e"
            Puzzle2Label.Text = "m"
            Puzzle3Label.Text = "l"
            Puzzle4Label.Text = "k"

        ElseIf SeriesCounter2.Text = "73" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\vlak.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "vlak"
            Puzzle1Label.Text = "k"
            Puzzle2Label.Text = "a"
            Puzzle3Label.Text = "v"
            Puzzle4Label.Text = "l"

        ElseIf SeriesCounter2.Text = "81" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\vlok.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "vlok"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "v"
            Puzzle3Label.Text = "o"
            Puzzle4Label.Text = "k"

        ElseIf SeriesCounter2.Text = "89" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\klom.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "klom"
            Puzzle1Label.Text = "o"
            Puzzle2Label.Text = "m"
            Puzzle3Label.Text = "k"
            Puzzle4Label.Text = "l"

        ElseIf SeriesCounter2.Text = "97" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\klis.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "klis"
            Puzzle1Label.Text = "s"
            Puzzle2Label.Text = "k"
            Puzzle3Label.Text = "i"
            Puzzle4Label.Text = "l"

        ElseIf SeriesCounter2.Text = "105" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\stik.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "stik"
            Puzzle1Label.Text = "i"
            Puzzle2Label.Text = "s"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "k"

        ElseIf SeriesCounter2.Text = "113" Then

            ' Like every branch of slot 1, the branches of slot 2 lay out their four-letter words
            ' on Puzzle1Label to Puzzle4Label and do not assign PuzzleLabel5. pret gets the tiles
            ' t, e, r, p.
            audio.URL = "C:\Cyrono-cd\Geluiden\pret.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "pret"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "e"
            Puzzle3Label.Text = "r"
            Puzzle4Label.Text = "p"

        End If


        ' From this slot on, every branch also sets PuzzleLabel5, blanking it when the word has
        ' four or fewer distinct letters.
        If SeriesCounter4.Text = "9" Then

            ' Slot 4 holds the words Timer4000_Tick writes for SeriesCounter6 counts 2 to 15, in
            ' the same order, with klos at count 2. Its finish at 121 is stored under the name
            ' that begins with 4.
            audio.URL = "C:\Cyrono-cd\Geluiden\klos.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "klos"
            Puzzle1Label.Text = "o"
            Puzzle2Label.Text = "l"
            Puzzle3Label.Text = "s"
            Puzzle4Label.Text = "k"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "17" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\klep.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "klep"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "e"
            Puzzle4Label.Text = "k"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "25" Then

            ' Each distinct letter gets exactly one tile, so a repeated letter appears once. For
            ' example, p, a, a, r, s becomes the four tiles a, s, p, r, and PuzzleLabel5 is
            ' blanked.
            audio.URL = "C:\Cyrono-cd\Geluiden\paars.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "paars"
            Puzzle1Label.Text = "a"
            Puzzle2Label.Text = "s"
            Puzzle3Label.Text = "p"
            Puzzle4Label.Text = "r"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "33" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\eens.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "eens"
            Puzzle1Label.Text = "s"
            Puzzle2Label.Text = "e"
            Puzzle3Label.Text = "n"
            ' "eens" has only three distinct letters (s, e, n), so the fourth tile is blanked as
            ' well.
            Puzzle4Label.Text = ""
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "41" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\last.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "last"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "a"
            Puzzle3Label.Text = "l"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "49" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\truus.mp3"
            PuzzleHintLabel.Visible = False
            ' The repeated u in "truus" gets one tile, which leaves r, u, t, s.
            PuzzleWordLabel.Text = "truus"
            Puzzle1Label.Text = "r"
            Puzzle2Label.Text = "u"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "57" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\palm.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "palm"
            Puzzle1Label.Text = "m"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "l"
            Puzzle4Label.Text = "a"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "65" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\nors.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "nors"
            Puzzle1Label.Text = "o"
            Puzzle2Label.Text = "s"
            Puzzle3Label.Text = "r"
            Puzzle4Label.Text = "n"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "73" Then

            ' toets is spelt t, o, e, t, s. The repeated t gets one tile, so four distinct letters
            ' remain (o, s, t, e) and PuzzleLabel5 is blanked.
            audio.URL = "C:\Cyrono-cd\Geluiden\toets.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "toets"
            Puzzle1Label.Text = "o"
            Puzzle2Label.Text = "s"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "e"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "81" Then

            ' trees repeats its e, so t, r, e, s fill the four tiles in the order s, e, t, r.
            audio.URL = "C:\Cyrono-cd\Geluiden\trees.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "trees"
            Puzzle1Label.Text = "s"
            Puzzle2Label.Text = "e"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "r"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "89" Then

            ' "glas" also appears under SeriesCounter2 = "25" with a different tile order. Both
            ' branches point to the same clip file.
            audio.URL = "C:\Cyrono-cd\Geluiden\glas.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "glas"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "g"
            Puzzle3Label.Text = "a"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "97" Then

            ' "rots" is also used under SeriesCounter7 = "17". A change to this word or its clip must
            ' be made in both places.
            audio.URL = "C:\Cyrono-cd\Geluiden\rots.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "rots"
            Puzzle1Label.Text = "s"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "o"
            Puzzle4Label.Text = "r"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "105" Then

            ' graat is spelt g, r, a, a, t. The double a collapses to one tile, which leaves r, g,
            ' t, a on four tiles and the fifth empty.
            audio.URL = "C:\Cyrono-cd\Geluiden\graat.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "graat"
            Puzzle1Label.Text = "r"
            Puzzle2Label.Text = "g"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "a"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter4.Text = "113" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\klas.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "klas"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "k"
            Puzzle3Label.Text = "a"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = ""

        End If


        ' In this slot, some words use all five tiles and others only three, so every tile is
        ' always assigned to avoid leftovers from the previous word.
        If SeriesCounter5.Text = "9" Then

            ' Slot 5 holds the words Timer4000_Tick writes for SeriesCounter6 counts 17 to 30, in
            ' the same order, starting with blij at count 17. Several of its five-letter words are
            ' anagrams of words in slot 8, such as kreet and keert, or steel and leest.
            audio.URL = "C:\Cyrono-cd\Geluiden\blij.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "blij"
            ' "ij" is placed on a single tile, so "blij" needs three tiles: ij, b and l.
            Puzzle1Label.Text = "ij"
            Puzzle2Label.Text = "b"
            Puzzle3Label.Text = "l"
            Puzzle4Label.Text = ""
            PuzzleLabel5.Text = ""


        ElseIf SeriesCounter5.Text = "17" Then

            ' weet has only three distinct letters, w, e and t, so as with blij the fourth and
            ' fifth tiles are blanked.
            audio.URL = "C:\Cyrono-cd\Geluiden\weet.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "weet"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "e"
            Puzzle3Label.Text = "w"
            Puzzle4Label.Text = ""
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter5.Text = "25" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\roest.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "roest"
            Puzzle1Label.Text = "o"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "r"
            Puzzle4Label.Text = "s"
            ' "roest" has five distinct letters, so the fifth tile is used: o, t, r, s, e.
            PuzzleLabel5.Text = "e"

        ElseIf SeriesCounter5.Text = "33" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\bult.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "bult"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "b"
            Puzzle3Label.Text = "u"
            Puzzle4Label.Text = "t"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter5.Text = "41" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\kreet.mp3"
            PuzzleHintLabel.Visible = False
            ' kreet is spelt k, r, e, e, t. It needs four tiles (r, k, t, e), and they hold the
            ' same letters as keert under SeriesCounter8 = "65", laid out there as t, e, k, r.
            PuzzleWordLabel.Text = "kreet"
            Puzzle1Label.Text = "r"
            Puzzle2Label.Text = "k"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "e"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter5.Text = "49" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\ruikt.mp3"
            PuzzleHintLabel.Visible = False
            ' ruikt has five distinct letters, so i goes on PuzzleLabel5. kruit under
            ' SeriesCounter8 = "81" uses the same five letters, and there i also sits on the fifth
            ' tile.
            PuzzleWordLabel.Text = "ruikt"
            Puzzle1Label.Text = "u"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "r"
            Puzzle4Label.Text = "k"
            PuzzleLabel5.Text = "i"

        ElseIf SeriesCounter5.Text = "57" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\steel.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "steel"
            Puzzle1Label.Text = "e"
            Puzzle2Label.Text = "l"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter5.Text = "65" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\fort.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "fort"
            Puzzle1Label.Text = "r"
            Puzzle2Label.Text = "f"
            Puzzle3Label.Text = "o"
            Puzzle4Label.Text = "t"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter5.Text = "73" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\rekt.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "rekt"
            Puzzle1Label.Text = "k"
            Puzzle2Label.Text = "r"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "e"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter5.Text = "81" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\rilt.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "rilt"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "i"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "r"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter5.Text = "89" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\niets.mp3"
            PuzzleHintLabel.Visible = False
            ' niets uses all five tiles: t, i, n, s, then e on PuzzleLabel5. niest under
            ' SeriesCounter8 = "97" has the same letters, laid out as s, i, t, n, e.
            PuzzleWordLabel.Text = "niets"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "i"
            Puzzle3Label.Text = "n"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = "e"

        ElseIf SeriesCounter5.Text = "97" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\pels.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "pels"
            Puzzle1Label.Text = "p"
            Puzzle2Label.Text = "l"
            Puzzle3Label.Text = "e"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter5.Text = "105" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\kruip.mp3"
            PuzzleHintLabel.Visible = False
            ' kruip has five distinct letters, with u on the fifth tile. pruik under
            ' SeriesCounter8 = "105" uses the same letters, laid out as r, u, k, p, i.
            PuzzleWordLabel.Text = "kruip"
            Puzzle1Label.Text = "r"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "k"
            Puzzle4Label.Text = "i"
            PuzzleLabel5.Text = "u"

        ElseIf SeriesCounter5.Text = "113" Then

            ' ster, the last word at 113, blanks PuzzleLabel5. This removes a fifth letter such as
            ' the u that kruip at 105 puts there.
            audio.URL = "C:\Cyrono-cd\Geluiden\ster.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "ster"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "e"
            Puzzle3Label.Text = "s"
            Puzzle4Label.Text = "r"
            PuzzleLabel5.Text = ""

        End If


        If SeriesCounter7.Text = "9" Then

            ' Slot 7 holds the words Timer4000_Tick writes for SeriesCounter9 counts 2 to 15, in
            ' the same order, with kerm at count 2. Every branch of this slot has four tiles or
            ' fewer, so PuzzleLabel5 is always blanked.
            audio.URL = "C:\Cyrono-cd\Geluiden\kerm.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "kerm"
            Puzzle1Label.Text = "e"
            Puzzle2Label.Text = "m"
            Puzzle3Label.Text = "k"
            Puzzle4Label.Text = "r"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "17" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\rots.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "rots"
            Puzzle1Label.Text = "o"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "r"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "25" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\pint.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "pint"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "i"
            Puzzle3Label.Text = "p"
            Puzzle4Label.Text = "n"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "33" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\kruk.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "kruk"
            Puzzle1Label.Text = "u"
            Puzzle2Label.Text = "k"
            Puzzle3Label.Text = "r"
            ' "kruk" repeats its k, so three tiles (u, k, r) cover it and the fourth is blanked.
            Puzzle4Label.Text = ""
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "41" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\droom.mp3"
            PuzzleHintLabel.Visible = False
            ' droom is spelt d, r, o, o, m. The double o gets one tile, so m, r, o, d fill four
            ' tiles.
            PuzzleWordLabel.Text = "droom"
            Puzzle1Label.Text = "m"
            Puzzle2Label.Text = "r"
            Puzzle3Label.Text = "o"
            Puzzle4Label.Text = "d"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "49" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\pest.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "pest"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "s"
            Puzzle3Label.Text = "p"
            Puzzle4Label.Text = "e"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "57" Then

            ' "spat" is also used under SeriesCounter1 = "57" with a different tile order. "slot" and
            ' "stak" repeat across slots in the same way.
            audio.URL = "C:\Cyrono-cd\Geluiden\spat.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "spat"
            Puzzle1Label.Text = "a"
            Puzzle2Label.Text = "s"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "p"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "65" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\slot.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "slot"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "l"
            Puzzle3Label.Text = "o"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "73" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\stel.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "stel"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "e"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "81" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\trap.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "trap"
            Puzzle1Label.Text = "r"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "a"
            Puzzle4Label.Text = "t"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "89" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\stak.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "stak"
            Puzzle1Label.Text = "k"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "s"
            Puzzle4Label.Text = "a"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "97" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\pink.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "pink"
            Puzzle1Label.Text = "n"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "i"
            Puzzle4Label.Text = "k"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "105" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\kost.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "kost"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "s"
            Puzzle3Label.Text = "o"
            Puzzle4Label.Text = "k"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter7.Text = "113" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\mast.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "mast"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "m"
            Puzzle3Label.Text = "a"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = ""

        End If


        ' This is the last slot checked, so a match here overrides any word chosen by an earlier
        ' slot on the same click.
        If SeriesCounter8.Text = "9" Then

            ' Slot 8 holds the words Timer4000_Tick writes for SeriesCounter9 counts 17 to 30, in
            ' the same order, starting with stuur at count 17. stuur repeats u, so s, u, t, r
            ' cover it on four tiles.
            audio.URL = "C:\Cyrono-cd\Geluiden\stuur.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "stuur"
            Puzzle1Label.Text = "s"
            Puzzle2Label.Text = "u"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "r"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter8.Text = "17" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\speel.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "speel"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "e"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter8.Text = "25" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\stoet.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "stoet"
            Puzzle1Label.Text = "o"
            Puzzle2Label.Text = "s"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "e"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter8.Text = "33" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\eerst.mp3"
            PuzzleHintLabel.Visible = False
            ' eerst is spelt e, e, r, s, t. The repeated e gets one tile, so r, t, e, s are laid
            ' out and PuzzleLabel5 is emptied.
            PuzzleWordLabel.Text = "eerst"
            Puzzle1Label.Text = "r"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "e"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter8.Text = "41" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\traag.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "traag"
            Puzzle1Label.Text = "g"
            Puzzle2Label.Text = "a"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "r"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter8.Text = "49" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\twee.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "twee"
            Puzzle1Label.Text = "e"
            Puzzle2Label.Text = "w"
            Puzzle3Label.Text = "t"
            ' "twee" has three distinct letters (e, w, t), so both the fourth and fifth tiles are
            ' blanked.
            Puzzle4Label.Text = ""
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter8.Text = "57" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\stoer.mp3"
            PuzzleHintLabel.Visible = False
            ' stoer has five distinct letters, so e goes on PuzzleLabel5. roest under
            ' SeriesCounter5 = "25" uses the same letters as o, t, r, s, e.
            PuzzleWordLabel.Text = "stoer"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "o"
            Puzzle3Label.Text = "r"
            Puzzle4Label.Text = "s"
            PuzzleLabel5.Text = "e"

        ElseIf SeriesCounter8.Text = "65" Then

            ' keert shares its letters with kreet in slot 5. Because of the double e it needs only
            ' four tiles, and the fifth is blanked.
            audio.URL = "C:\Cyrono-cd\Geluiden\keert.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "keert"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "e"
            Puzzle3Label.Text = "k"
            Puzzle4Label.Text = "r"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter8.Text = "73" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\raakt.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "raakt"
            Puzzle1Label.Text = "a"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "r"
            Puzzle4Label.Text = "k"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter8.Text = "81" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\kruit.mp3"
            PuzzleHintLabel.Visible = False
            ' kruit has five distinct letters, so i sits on PuzzleLabel5, just as it does for
            ' ruikt in slot 5.
            PuzzleWordLabel.Text = "kruit"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "u"
            Puzzle3Label.Text = "k"
            Puzzle4Label.Text = "r"
            PuzzleLabel5.Text = "i"

        ElseIf SeriesCounter8.Text = "89" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\leest.mp3"
            PuzzleHintLabel.Visible = False
            ' leest is spelt l, e, e, s, t, the same letters as steel under SeriesCounter5 = "57".
            ' Both need four tiles, here e, t, s, l.
            PuzzleWordLabel.Text = "leest"
            Puzzle1Label.Text = "e"
            Puzzle2Label.Text = "t"
            Puzzle3Label.Text = "s"
            Puzzle4Label.Text = "l"
            PuzzleLabel5.Text = ""

        ElseIf SeriesCounter8.Text = "97" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\niest.mp3"
            PuzzleHintLabel.Visible = False
            ' niest has five distinct letters and puts e on the fifth tile. The tile order differs
            ' from niets in slot 5, so each branch has to be kept correct on its own.
            PuzzleWordLabel.Text = "niest"
            Puzzle1Label.Text = "s"
            Puzzle2Label.Text = "i"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "n"
            PuzzleLabel5.Text = "e"

        ElseIf SeriesCounter8.Text = "105" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\pruik.mp3"
            PuzzleHintLabel.Visible = False
            ' pruik uses all five tiles, with i on PuzzleLabel5. Its letters are the same as kruip
            ' under SeriesCounter5 = "105", which puts u on the fifth tile instead.
            PuzzleWordLabel.Text = "pruik"
            Puzzle1Label.Text = "r"
            Puzzle2Label.Text = "u"
            Puzzle3Label.Text = "k"
            Puzzle4Label.Text = "p"
            PuzzleLabel5.Text = "i"

        ElseIf SeriesCounter8.Text = "113" Then

            ' All five tiles are used here: t, p, s, e, o give back "poets".
            audio.URL = "C:\Cyrono-cd\Geluiden\poets.mp3"
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Text = "poets"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "s"
            Puzzle4Label.Text = "e"
            PuzzleLabel5.Text = "o"

        End If

    End Sub
End Class
