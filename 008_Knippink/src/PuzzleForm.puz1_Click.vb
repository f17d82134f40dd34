' Handles clicks on Puzzle1Label by advancing whichever letter series is currently waiting for
' this label. Six text counters (SeriesCounter1, 2, 4, 5, 7 and 8) hold each series' current step
' as a string, and they are tested in that order against a fixed list of step values. A match
' writes the series' letter into one puzzle slot label and moves that counter's text on. It also
' hides fout1 and either hides raad3 or shows goed1 or goed2 together with CorrectImage. A click
' that matches no listed step shows fout1 and foutx and leaves every counter as it was; afterwards
' audio1 is given a sound file whenever OnPicture is visible.
Partial Public Class PuzzleForm
    Inherits Form

    ''' <summary>
    ''' The whole body is a single If/ElseIf chain, so at most one branch runs per click and only
    ''' one counter moves. Because SeriesCounter1 is tested first, then 2, 4, 5, 7 and 8, an earlier
    ''' counter wins when two sit on listed values at once. For example, SeriesCounter1 = "3" and
    ''' SeriesCounter2 = "3" advances only SeriesCounter1 and writes "i", never "a".
    ''' </summary>
    Private Sub puz1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Puzzle1Label.Click

        ' The counters are compared as exact text, not as numbers, so "3" matches but " 3" or "03"
        ' would not, and such a value falls through to the Else branch. From "3" this click gives
        ' "4" and puts "i" into PuzzleLabel3A.
        If SeriesCounter1.Text = "3" Then
            Me.SeriesCounter1.Text = "4"
            Me.PuzzleLabel3A.Text = "i"
            ' Every matched branch hides fout1, so a miss shown earlier by the Else branch
            ' disappears as soon as a listed step is hit.
            fout1.Visible = False
            ' Hiding raad3 is the usual result of a step that only fills a slot; the steps that
            ' show goed1 or goed2 mostly leave raad3 untouched instead.
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "6" Then
            ' SeriesCounter1 does not always advance from one listed value straight to the next:
            ' "4" and "5" are not listed here, so after "3" this label only reacts again once the
            ' counter reads "6".
            Me.SeriesCounter1.Text = "7"
            Me.Puzzle2bLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "10" Then
            Me.SeriesCounter1.Text = "11"
            ' The same slot label can be written by several steps; at "10" Puzzle2aLabel gets "t",
            ' and at "18" the same label is overwritten with "l".
            Me.Puzzle2aLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "16" Then
            ' At "16" the branch shows goed2 and CorrectImage instead of hiding raad3, so raad3
            ' keeps whatever visibility it had before the click; several other steps that fill
            ' Puzzle4bLabel or PuzzleLabel5B follow this pattern.
            Me.SeriesCounter1.Text = "17"
            Me.Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter1.Text = "18" Then
            Me.SeriesCounter1.Text = "19"
            Me.Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "24" Then
            Me.SeriesCounter1.Text = "25"
            ' Step "24" repeats the "16" pattern for the letter "l": Puzzle4bLabel is filled and
            ' goed2 with CorrectImage is shown, with raad3 left unchanged.
            Me.Puzzle4bLabel.Text = "l"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter1.Text = "27" Then
            Me.SeriesCounter1.Text = "28"
            ' Steps "27", "30", "34" and "37" are each a single advance with raad3 hidden; for
            ' example "27" becomes "28" and writes "e" into PuzzleLabel3A.
            Me.PuzzleLabel3A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "30" Then
            Me.SeriesCounter1.Text = "31"
            Me.Puzzle2bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "34" Then
            Me.SeriesCounter1.Text = "35"
            Me.Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "37" Then
            Me.SeriesCounter1.Text = "38"
            Me.Puzzle1bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "44" Then
            Me.SeriesCounter1.Text = "45"
            ' At "44" the branch fills PuzzleLabel4A, shows goed1 and CorrectImage and also hides
            ' raad3. The later PuzzleLabel4A steps of this counter ("52", "68", "84" and "108")
            ' show goed1 but leave raad3 as it was.
            Me.PuzzleLabel4A.Text = "p"
            fout1.Visible = False
            goed1.Visible = True
            raad3.Visible = False
            CorrectImage.Visible = True
        ElseIf SeriesCounter1.Text = "46" Then
            Me.SeriesCounter1.Text = "47"
            Me.Puzzle2bLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "52" Then
            Me.SeriesCounter1.Text = "53"
            ' At "52" the counter becomes "53", and "53" is itself a listed value just below. A
            ' second click on this label therefore advances at once to "54" and copies the same
            ' "r" into Puzzle1bLabel.
            Me.PuzzleLabel4A.Text = "r"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter1.Text = "53" Then
            ' This branch only runs once the counter already reads "53", for example after the
            ' "52" branch has run on a previous click. The pairs "68"/"69", "84"/"85" and
            ' "108"/"109" chain the same way.
            Me.SeriesCounter1.Text = "54"
            Me.Puzzle1bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "58" Then
            Me.SeriesCounter1.Text = "59"
            Me.Puzzle2aLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "61" Then
            Me.SeriesCounter1.Text = "62"
            Me.Puzzle1bLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "68" Then
            Me.SeriesCounter1.Text = "69"
            ' Trace for the "68" pair: the first click gives "69" and puts "l" in PuzzleLabel4A
            ' with goed1 shown. The next click gives "70", puts "l" in Puzzle1bLabel and hides
            ' raad3.
            Me.PuzzleLabel4A.Text = "l"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter1.Text = "69" Then
            Me.SeriesCounter1.Text = "70"
            Me.Puzzle1bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "74" Then
            Me.SeriesCounter1.Text = "75"
            Me.Puzzle2aLabel.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "79" Then
            Me.SeriesCounter1.Text = "80"
            ' From "79" to "80" writes "n" into Puzzle3bLabel, a slot that SeriesCounter1 fills
            ' only at odd steps here ("79", "95", "119").
            Me.Puzzle3bLabel.Text = "n"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "84" Then
            Me.SeriesCounter1.Text = "85"
            ' Step "84" starts another two-click pair; after it the counter reads "85", which the
            ' next branch matches on the following click.
            Me.PuzzleLabel4A.Text = "k"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter1.Text = "85" Then
            Me.SeriesCounter1.Text = "86"
            Me.Puzzle1bLabel.Text = "k"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "91" Then
            Me.SeriesCounter1.Text = "92"
            Me.PuzzleLabel3A.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "95" Then
            Me.SeriesCounter1.Text = "96"
            Me.Puzzle3bLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "99" Then
            Me.SeriesCounter1.Text = "100"
            ' From "99" the counter becomes "100", the first three-digit value; since matching is
            ' by text, "100" is compared only with the string "100" and not with "10".
            Me.PuzzleLabel3A.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "102" Then
            Me.SeriesCounter1.Text = "103"
            Me.Puzzle2bLabel.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "108" Then
            Me.SeriesCounter1.Text = "109"
            ' At "108" PuzzleLabel4A gets "m" with goed1 and CorrectImage shown, and a second
            ' click at "109" copies "m" into Puzzle1bLabel.
            Me.PuzzleLabel4A.Text = "m"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter1.Text = "109" Then
            Me.SeriesCounter1.Text = "110"
            Me.Puzzle1bLabel.Text = "m"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "115" Then
            Me.SeriesCounter1.Text = "116"
            Me.PuzzleLabel3A.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter1.Text = "119" Then
            Me.SeriesCounter1.Text = "120"
            ' "119" to "120" is the last SeriesCounter1 step in this handler. A click with
            ' SeriesCounter1 at "120" matches none of its values and the chain moves on to
            ' SeriesCounter2.
            Me.Puzzle3bLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "3" Then
            ' SeriesCounter2 is reached only when SeriesCounter1 holds none of its listed values.
            ' With SeriesCounter1 at "4" and SeriesCounter2 at "3", this click moves
            ' SeriesCounter2 to "4" and writes "a" into PuzzleLabel3A.
            Me.SeriesCounter2.Text = "4"
            Me.PuzzleLabel3A.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "7" Then
            Me.SeriesCounter2.Text = "8"
            Me.Puzzle3bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "12" Then
            Me.SeriesCounter2.Text = "13"
            ' At "12" this series fills PuzzleLabel4A and shows goed1 and CorrectImage, leaving
            ' raad3 as it was.
            Me.PuzzleLabel4A.Text = "p"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter2.Text = "16" Then
            Me.SeriesCounter2.Text = "17"
            ' At "16" Puzzle4bLabel is filled with goed2 and CorrectImage. The same number "16" on
            ' SeriesCounter1 would win earlier in the chain, because SeriesCounter1 is tested
            ' first.
            Me.Puzzle4bLabel.Text = "p"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter2.Text = "18" Then
            Me.SeriesCounter2.Text = "19"
            Me.Puzzle2aLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "24" Then
            Me.SeriesCounter2.Text = "25"
            Me.Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter2.Text = "26" Then
            Me.SeriesCounter2.Text = "27"
            ' Steps "26" and "30" write "l" into Puzzle2aLabel and then Puzzle2bLabel on separate
            ' clicks; the counter values between them are not listed, so clicks on this label do
            ' nothing for this series while it is between those values.
            Me.Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "30" Then
            Me.SeriesCounter2.Text = "31"
            Me.Puzzle2bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "35" Then
            Me.SeriesCounter2.Text = "36"
            ' "35" and "39" put "o" first into PuzzleLabel3A and then into Puzzle3bLabel; both
            ' branches hide raad3 and show no goed image.
            Me.PuzzleLabel3A.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "39" Then
            Me.SeriesCounter2.Text = "40"
            Me.Puzzle3bLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "42" Then
            Me.SeriesCounter2.Text = "43"
            Me.Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "46" Then
            Me.SeriesCounter2.Text = "47"
            Me.Puzzle2bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "51" Then
            Me.SeriesCounter2.Text = "52"
            ' The "51", "54", "58", "62", "67" and "70" branches each advance by exactly one and
            ' fill a slot with raad3 hidden; for example "54" gives "55" and writes "a" into
            ' Puzzle2bLabel.
            Me.PuzzleLabel3A.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "54" Then
            Me.SeriesCounter2.Text = "55"
            Me.Puzzle2bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "58" Then
            Me.SeriesCounter2.Text = "59"
            Me.Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "62" Then
            Me.SeriesCounter2.Text = "63"
            Me.Puzzle2bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "67" Then
            Me.SeriesCounter2.Text = "68"
            Me.PuzzleLabel3A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "70" Then
            Me.SeriesCounter2.Text = "71"
            Me.Puzzle2bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "76" Then
            Me.SeriesCounter2.Text = "77"
            ' At "76" and "80" the letter "k" goes into PuzzleLabel4A with goed1, and later into
            ' Puzzle4bLabel with goed2, each time together with CorrectImage.
            Me.PuzzleLabel4A.Text = "k"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter2.Text = "80" Then
            Me.SeriesCounter2.Text = "81"
            Me.Puzzle4bLabel.Text = "k"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter2.Text = "82" Then
            Me.SeriesCounter2.Text = "83"
            Me.Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "87" Then
            Me.SeriesCounter2.Text = "88"
            Me.Puzzle3bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "91" Then
            Me.SeriesCounter2.Text = "92"
            Me.PuzzleLabel3A.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "94" Then
            Me.SeriesCounter2.Text = "95"
            Me.Puzzle2bLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "100" Then
            Me.SeriesCounter2.Text = "101"
            ' "100" and "101" form a two-click pair like the SeriesCounter1 pairs. The first click
            ' shows goed1 with "s" in PuzzleLabel4A, and a second click moves to "102" and copies
            ' "s" into Puzzle1bLabel.
            Me.PuzzleLabel4A.Text = "s"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter2.Text = "101" Then
            Me.SeriesCounter2.Text = "102"
            Me.Puzzle1bLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "107" Then
            Me.SeriesCounter2.Text = "108"
            ' Steps "107" and "110" write "i" into PuzzleLabel3A and Puzzle2bLabel, hiding raad3
            ' each time.
            Me.PuzzleLabel3A.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter2.Text = "110" Then
            Me.SeriesCounter2.Text = "111"
            Me.Puzzle2bLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "116" Then
            Me.SeriesCounter2.Text = "117"
            ' At "116" the letter "t" is placed in PuzzleLabel4A with goed1 and CorrectImage
            ' shown.
            Me.PuzzleLabel4A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter2.Text = "120" Then
            ' "120" is the only branch in the chain that makes raad3 visible rather than hiding
            ' it, and it also shows goed2 and CorrectImage. The resulting "121" is not listed for
            ' any counter here, so later clicks fall through unless another counter matches.
            Me.SeriesCounter2.Text = "121"
            Me.Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            raad3.Visible = True
            CorrectImage.Visible = True

            '--tel4-------------------------------------------------------
        ElseIf SeriesCounter4.Text = "2" Then
            ' SeriesCounter4 is tested only after SeriesCounter1 and SeriesCounter2 both miss.
            ' From "2" the click gives "3" and writes "l" into Puzzle2aLabel.
            Me.SeriesCounter4.Text = "3"
            Me.Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "8" Then
            Me.SeriesCounter4.Text = "9"
            ' At "8" the letter goes into PuzzleLabel5B with goed2 and CorrectImage, so this
            ' series uses a fifth slot as well as the four used by the first two counters.
            Me.PuzzleLabel5B.Text = "l"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter4.Text = "11" Then
            Me.SeriesCounter4.Text = "12"
            Me.PuzzleLabel3A.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "15" Then
            Me.SeriesCounter4.Text = "16"
            Me.Puzzle3bLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "18" Then
            Me.SeriesCounter4.Text = "19"
            Me.Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "22" Then
            Me.SeriesCounter4.Text = "23"
            Me.Puzzle2bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "26" Then
            ' The "-" suffix marks a half step. At "26" the click writes "a" into Puzzle2aLabel
            ' and sets "26-", a text no numeric test equals. The next click that finds "26-" moves
            ' to "27" and writes "a" into PuzzleLabel3A, so two successive clicks place one letter
            ' in two slots.
            Me.SeriesCounter4.Text = "26-"
            Me.Puzzle2aLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "31" Then
            ' "31" works like "26": it writes "a" into Puzzle3bLabel and parks the counter at
            ' "31-" until the next click here.
            Me.SeriesCounter4.Text = "31-"
            Me.Puzzle3bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "26-" Then
            ' The "26-" test comes after the plain "26" test, which is harmless because matching
            ' is exact text and "26-" never equals "26".
            Me.SeriesCounter4.Text = "27"
            Me.PuzzleLabel3A.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "31-" Then
            ' Second half of the "31" step: "31-" becomes "32" and the same "a" goes into
            ' Puzzle4bLabel, with raad3 hidden and no goed2 shown.
            Me.SeriesCounter4.Text = "32"
            Me.Puzzle4bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "36" Then
            Me.SeriesCounter4.Text = "37"
            ' "36" and "37" form a two-click pair. The first click shows goed1 with "s" in
            ' PuzzleLabel4A, and the second moves to "38" and copies "s" into Puzzle1bLabel.
            Me.PuzzleLabel4A.Text = "s"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter4.Text = "37" Then
            Me.SeriesCounter4.Text = "38"
            Me.Puzzle1bLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "44" Then
            Me.SeriesCounter4.Text = "45"
            Me.PuzzleLabel4A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter4.Text = "46" Then
            Me.SeriesCounter4.Text = "47"
            Me.Puzzle2bLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "50" Then
            Me.SeriesCounter4.Text = "51"
            Me.Puzzle2aLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "56" Then
            Me.SeriesCounter4.Text = "57"
            ' At "56" PuzzleLabel5B gets "r" with goed2 and CorrectImage, completing the "r"
            ' placed in Puzzle2aLabel at "50".
            Me.PuzzleLabel5B.Text = "r"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter4.Text = "60" Then
            Me.SeriesCounter4.Text = "61"
            ' "60" writes "m" into PuzzleLabel4A with goed1, and "63" later puts "m" into
            ' Puzzle3bLabel with raad3 hidden.
            Me.PuzzleLabel4A.Text = "m"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter4.Text = "63" Then
            Me.SeriesCounter4.Text = "64"
            Me.Puzzle3bLabel.Text = "m"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "66" Then
            Me.SeriesCounter4.Text = "67"
            Me.Puzzle2aLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "71" Then
            Me.SeriesCounter4.Text = "72"
            Me.Puzzle3bLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "74" Then
            ' "74" and "79" park SeriesCounter4 at "74-" and "79-". This handler has no branch for
            ' either text, so while the counter holds one of them a click here finds no
            ' SeriesCounter4 match and goes on to the later counters or the Else.
            Me.SeriesCounter4.Text = "74-"
            Me.Puzzle2aLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "79" Then
            Me.SeriesCounter4.Text = "79-"
            Me.Puzzle3bLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "84" Then
            Me.SeriesCounter4.Text = "85"
            ' At "84" the letter goes into PuzzleLabel5A, not PuzzleLabel4A, with goed1 and
            ' CorrectImage shown.
            Me.PuzzleLabel5A.Text = "s"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter4.Text = "87" Then
            Me.SeriesCounter4.Text = "88"
            Me.Puzzle4bLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "90" Then
            Me.SeriesCounter4.Text = "91"
            Me.Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "94" Then
            Me.SeriesCounter4.Text = "95"
            Me.Puzzle2bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "100" Then
            Me.SeriesCounter4.Text = "101"
            ' "100" fills PuzzleLabel4A with goed1, and "104" fills Puzzle4bLabel with goed2; both
            ' show CorrectImage and leave raad3 unchanged.
            Me.PuzzleLabel4A.Text = "s"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter4.Text = "104" Then
            Me.SeriesCounter4.Text = "105"
            Me.Puzzle4bLabel.Text = "s"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter4.Text = "106" Then
            Me.SeriesCounter4.Text = "107"
            Me.Puzzle2aLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "110" Then
            Me.SeriesCounter4.Text = "111"
            Me.Puzzle2bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "114" Then
            Me.SeriesCounter4.Text = "115"
            Me.Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter4.Text = "118" Then
            Me.SeriesCounter4.Text = "119"
            ' "118" to "119" is the last SeriesCounter4 step listed here.
            Me.Puzzle2bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False


            '-------------tel5
        ElseIf SeriesCounter5.Text = "3" Then
            ' SeriesCounter5 is tested only when counters 1, 2 and 4 all miss. At "3" it writes
            ' "r" into PuzzleLabel4A but hides raad3 and shows no goed1, unlike most PuzzleLabel4A
            ' steps of the earlier counters.
            Me.SeriesCounter5.Text = "4"
            Me.PuzzleLabel4A.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "5" Then
            Me.SeriesCounter5.Text = "6"
            Me.Puzzle1bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "12" Then
            Me.SeriesCounter5.Text = "13"
            ' The two-character text "ij" goes into a single slot label, so a slot may hold more
            ' than one character.
            Me.PuzzleLabel3A.Text = "ij"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter5.Text = "14" Then
            ' From "14" the counter jumps to "16", skipping "15", unlike the one-step advance used
            ' elsewhere; this handler never produces "15" for SeriesCounter5.
            Me.SeriesCounter5.Text = "16"
            Me.Puzzle2bLabel.Text = "ij"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "20" Then
            Me.SeriesCounter5.Text = "21"
            ' "20" and "21" form a two-click pair: "t" goes into PuzzleLabel4A with goed1 shown,
            ' then into Puzzle1bLabel on the next click.
            Me.PuzzleLabel4A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter5.Text = "21" Then
            Me.SeriesCounter5.Text = "22"
            Me.Puzzle1bLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "26" Then
            Me.SeriesCounter5.Text = "26-"
            ' "26" and "31" park SeriesCounter5 at "26-" and "31-". As with SeriesCounter4's
            ' "74-", no branch in this handler matches those texts.
            Me.Puzzle2aLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "31" Then
            Me.SeriesCounter5.Text = "31-"
            Me.Puzzle3bLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "35" Then
            Me.SeriesCounter5.Text = "36"
            Me.PuzzleLabel3A.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "38" Then
            Me.SeriesCounter5.Text = "39"
            Me.Puzzle2bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "42" Then
            Me.SeriesCounter5.Text = "43"
            Me.Puzzle2aLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "47" Then
            Me.SeriesCounter5.Text = "48"
            Me.Puzzle4bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "50" Then
            Me.SeriesCounter5.Text = "50-"
            ' "50" and "55" also park the counter at a half step ("50-" and "55-") after writing
            ' "u" into Puzzle2aLabel and then Puzzle3bLabel.
            Me.Puzzle2aLabel.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "55" Then
            Me.SeriesCounter5.Text = "55-"
            Me.Puzzle3bLabel.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "59" Then
            Me.SeriesCounter5.Text = "59-"
            ' "59" and "62" are half steps that this handler does complete. "59" writes "e" into
            ' PuzzleLabel3A and sets "59-", and the next click here reaches the "59-" branch
            ' below.
            Me.PuzzleLabel3A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "62" Then
            Me.SeriesCounter5.Text = "62-"
            Me.Puzzle2bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "59-" Then
            Me.SeriesCounter5.Text = "60"
            ' Completing "59-" gives "60" and writes "e" into PuzzleLabel4A, hiding raad3 only,
            ' with no goed1 or CorrectImage shown.
            Me.PuzzleLabel4A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "62-" Then
            Me.SeriesCounter5.Text = "63"
            ' "62-" becomes "63" and copies "e" into Puzzle3bLabel. With "62" that gives two
            ' clicks, each filling one slot with the same letter.
            Me.Puzzle3bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "67" Then
            Me.SeriesCounter5.Text = "68"
            Me.PuzzleLabel3A.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "70" Then
            Me.SeriesCounter5.Text = "71"
            Me.Puzzle2bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "75" Then
            Me.SeriesCounter5.Text = "76"
            Me.PuzzleLabel3A.Text = "k"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "80" Then
            Me.SeriesCounter5.Text = "81"
            ' "80" and "88" fill Puzzle4bLabel with goed2 and CorrectImage, taking "k" and then
            ' "l" on separate steps.
            Me.Puzzle4bLabel.Text = "k"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter5.Text = "83" Then
            Me.SeriesCounter5.Text = "84"
            Me.PuzzleLabel3A.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "88" Then
            Me.SeriesCounter5.Text = "89"
            Me.Puzzle4bLabel.Text = "l"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter5.Text = "91" Then
            Me.SeriesCounter5.Text = "92"
            ' "91" writes "t" into PuzzleLabel4A with raad3 hidden and no goed1. "96" then fills
            ' PuzzleLabel5B and shows goed2.
            Me.PuzzleLabel4A.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "96" Then
            Me.SeriesCounter5.Text = "97"
            Me.PuzzleLabel5B.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter5.Text = "97" Then
            Me.SeriesCounter5.Text = "98"
            ' "97" follows directly from "96", so a second click moves to "98". Unlike the other
            ' pairs, it writes a different letter ("p") into Puzzle1aLabel rather than repeating
            ' the "t".
            Me.Puzzle1aLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "102" Then
            Me.SeriesCounter5.Text = "103"
            Me.Puzzle2bLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "106" Then
            Me.SeriesCounter5.Text = "107"
            Me.Puzzle2aLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "110" Then
            Me.SeriesCounter5.Text = "111"
            Me.Puzzle2bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "114" Then
            Me.SeriesCounter5.Text = "115"
            Me.Puzzle2aLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "120" Then
            Me.SeriesCounter5.Text = "121"
            ' "120" becomes "121", the last SeriesCounter5 value this handler sets.
            Me.Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
            '=============tel7
        ElseIf SeriesCounter7.Text = "2" Then
            ' SeriesCounter7 is reached only when counters 1, 2, 4 and 5 all miss. From "2" the
            ' click gives "3" and writes "t" into Puzzle2aLabel.
            Me.SeriesCounter7.Text = "3"
            Me.Puzzle2aLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "7" Then
            Me.SeriesCounter7.Text = "8"
            ' At "7" the letter goes into Puzzle4bLabel but raad3 is hidden and no goed2 is shown,
            ' unlike the later Puzzle4bLabel steps "32" and "72".
            Me.Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "10" Then
            Me.SeriesCounter7.Text = "11"
            Me.Puzzle2aLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "14" Then
            Me.SeriesCounter7.Text = "15"
            Me.Puzzle2bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "18" Then
            Me.SeriesCounter7.Text = "19"
            Me.Puzzle2aLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "23" Then
            Me.SeriesCounter7.Text = "24"
            Me.Puzzle3bLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "28" Then
            Me.SeriesCounter7.Text = "29"
            ' "28" shows goed1 with "t" in PuzzleLabel4A, and "32" shows goed2 with "t" in
            ' Puzzle4bLabel, each with CorrectImage.
            Me.PuzzleLabel4A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter7.Text = "32" Then
            Me.SeriesCounter7.Text = "33"
            Me.Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter7.Text = "35" Then
            Me.SeriesCounter7.Text = "36"
            Me.PuzzleLabel3A.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "38" Then
            Me.SeriesCounter7.Text = "39"
            Me.Puzzle2bLabel.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "44" Then
            Me.SeriesCounter7.Text = "45"
            ' "44" fills PuzzleLabel5A with goed1, and the next click at "45" copies "m" into
            ' Puzzle1bLabel.
            Me.PuzzleLabel5A.Text = "m"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter7.Text = "45" Then
            Me.SeriesCounter7.Text = "46"
            Me.Puzzle1bLabel.Text = "m"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "52" Then
            Me.SeriesCounter7.Text = "53"
            Me.PuzzleLabel4A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter7.Text = "54" Then
            Me.SeriesCounter7.Text = "55"
            Me.Puzzle2bLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "59" Then
            Me.SeriesCounter7.Text = "60"
            Me.PuzzleLabel3A.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "63" Then
            Me.SeriesCounter7.Text = "64"
            Me.Puzzle3bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "68" Then
            Me.SeriesCounter7.Text = "69"
            Me.PuzzleLabel4A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter7.Text = "72" Then
            Me.SeriesCounter7.Text = "73"
            Me.Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter7.Text = "76" Then
            Me.SeriesCounter7.Text = "77"
            ' "76" and "77" chain as a two-click pair for the letter "l"; "92"/"93" below do the
            ' same for "k".
            Me.PuzzleLabel4A.Text = "l"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter7.Text = "77" Then
            Me.SeriesCounter7.Text = "78"
            Me.Puzzle1bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "82" Then
            Me.SeriesCounter7.Text = "83"
            Me.Puzzle2aLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "87" Then
            Me.SeriesCounter7.Text = "88"
            Me.Puzzle3bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "92" Then
            Me.SeriesCounter7.Text = "93"
            Me.PuzzleLabel4A.Text = "k"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter7.Text = "93" Then
            Me.SeriesCounter7.Text = "94"
            Me.Puzzle1bLabel.Text = "k"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "99" Then
            Me.SeriesCounter7.Text = "100"
            Me.PuzzleLabel3A.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "102" Then
            Me.SeriesCounter7.Text = "103"
            Me.Puzzle2bLabel.Text = "n"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "108" Then
            Me.SeriesCounter7.Text = "109"
            ' "108" and "116" both put "t" into PuzzleLabel4A with goed1. The following steps
            ' "110" and "118" copy "t" into Puzzle2bLabel.
            Me.PuzzleLabel4A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter7.Text = "110" Then
            Me.SeriesCounter7.Text = "111"
            Me.Puzzle2bLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "116" Then
            Me.SeriesCounter7.Text = "117"
            Me.PuzzleLabel4A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter7.Text = "118" Then
            Me.SeriesCounter7.Text = "119"
            Me.Puzzle2bLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False

            '--------t8
        ElseIf SeriesCounter8.Text = "4" Then
            ' SeriesCounter8 is the last counter tested, so a click reaches its branches only when
            ' all five earlier counters miss. At "4" the letter "r" goes into PuzzleLabel5A with
            ' goed1 and CorrectImage.
            Me.SeriesCounter8.Text = "5"
            Me.PuzzleLabel5A.Text = "r"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter8.Text = "7" Then
            Me.SeriesCounter8.Text = "8"
            Me.Puzzle4bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "9" Then
            Me.SeriesCounter8.Text = "10"
            ' At "9" the letter is written into Puzzle1aLabel, a slot used only by SeriesCounter5
            ' and SeriesCounter8 here.
            Me.Puzzle1aLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "16" Then
            Me.SeriesCounter8.Text = "17"
            Me.PuzzleLabel5B.Text = "s"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter8.Text = "20" Then
            Me.SeriesCounter8.Text = "21"
            Me.PuzzleLabel5A.Text = "l"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter8.Text = "22" Then
            Me.SeriesCounter8.Text = "23"
            Me.Puzzle2bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "27" Then
            ' "27" and "30" park SeriesCounter8 at "27-" and "30-". No branch here matches those
            ' two texts.
            Me.SeriesCounter8.Text = "27-"
            Me.PuzzleLabel3A.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "30" Then
            Me.SeriesCounter8.Text = "30-"
            Me.Puzzle2bLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "34" Then
            Me.SeriesCounter8.Text = "35"
            Me.PuzzleLabel3A.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "38" Then
            Me.SeriesCounter8.Text = "39"
            Me.Puzzle2bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter8.Text = "44" Then
            Me.SeriesCounter8.Text = "45"
            Me.PuzzleLabel5A.Text = "g"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter8.Text = "45" Then
            Me.SeriesCounter8.Text = "46"
            Me.Puzzle1bLabel.Text = "g"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "52" Then
            Me.SeriesCounter8.Text = "52-"
            ' "52" parks at "52-", and the "52-" branch further down completes it. The "54" test
            ' sits between them, which does not matter because each test is an exact text match.
            Me.PuzzleLabel3A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "54" Then
            Me.SeriesCounter8.Text = "55"
            Me.Puzzle2bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "52-" Then
            Me.SeriesCounter8.Text = "53"
            ' Completing "52-" gives "53", puts "e" into PuzzleLabel4A, and shows goed1 and
            ' CorrectImage.
            Me.PuzzleLabel4A.Text = "e"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter8.Text = "55" Then
            Me.SeriesCounter8.Text = "56"
            ' "55" is the value the "54" branch just set, so two clicks from "54" write "e" into
            ' Puzzle2bLabel and then Puzzle3bLabel.
            Me.Puzzle3bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter8.Text = "58" Then
            Me.SeriesCounter8.Text = "59"
            Me.Puzzle2aLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "64" Then
            Me.SeriesCounter8.Text = "65"
            ' "64" and "72" both put "t" into PuzzleLabel5B with goed2, while "68" fills
            ' PuzzleLabel5A with goed1, so these steps repeat the letter across the fifth-position
            ' slots.
            Me.PuzzleLabel5B.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter8.Text = "68" Then
            Me.SeriesCounter8.Text = "69"
            Me.PuzzleLabel5A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter8.Text = "72" Then
            Me.SeriesCounter8.Text = "73"
            Me.PuzzleLabel5B.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter8.Text = "74" Then
            Me.SeriesCounter8.Text = "74-"
            ' "74" and "78" both use half steps, and both are completed below: "74" leads to "74-"
            ' and then "75", and "78" leads to "78-" and then "79".
            Me.Puzzle2aLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "78" Then
            Me.SeriesCounter8.Text = "78-"
            Me.Puzzle2bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "74-" Then
            Me.SeriesCounter8.Text = "75"
            ' Completing "74-" moves "a" into PuzzleLabel3A; completing "78-" moves it into
            ' Puzzle3bLabel.
            Me.PuzzleLabel3A.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "78-" Then
            Me.SeriesCounter8.Text = "79"
            Me.Puzzle3bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "84" Then
            Me.SeriesCounter8.Text = "85"
            Me.PuzzleLabel5A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter8.Text = "88" Then
            Me.SeriesCounter8.Text = "89"
            Me.PuzzleLabel5B.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter8.Text = "90" Then
            Me.SeriesCounter8.Text = "90-"
            ' "90" and "95" repeat the half-step pattern for "e". Trace from "90": Puzzle2aLabel
            ' gets "e" and the counter becomes "90-", then the next click gives "91" and fills
            ' PuzzleLabel3A.
            Me.Puzzle2aLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "95" Then
            Me.SeriesCounter8.Text = "95-"
            Me.Puzzle3bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "90-" Then
            Me.SeriesCounter8.Text = "91"
            Me.PuzzleLabel3A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "95-" Then
            Me.SeriesCounter8.Text = "96"
            ' Completing "95-" gives "96" and puts "e" into Puzzle4bLabel with raad3 hidden and no
            ' goed2 shown.
            Me.Puzzle4bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "99" Then
            Me.SeriesCounter8.Text = "100"
            ' "99" writes "s" into PuzzleLabel4A without goed1, and "104" then puts "s" into
            ' PuzzleLabel5B with goed2 and CorrectImage.
            Me.PuzzleLabel4A.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "104" Then
            Me.SeriesCounter8.Text = "105"
            Me.PuzzleLabel5B.Text = "s"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter8.Text = "106" Then
            Me.SeriesCounter8.Text = "107"
            Me.Puzzle2aLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "110" Then
            Me.SeriesCounter8.Text = "111"
            Me.Puzzle2bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "115" Then
            Me.SeriesCounter8.Text = "116"
            ' "115" and "118" put "t" into PuzzleLabel4A and then Puzzle2bLabel, both hiding
            ' raad3. The "118" step ending at "119" is the last one in the chain.
            Me.PuzzleLabel4A.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "118" Then
            Me.SeriesCounter8.Text = "119"
            Me.Puzzle2bLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False

        Else
            ' Reached when none of the six counters holds a listed value, including empty text or
            ' a parked value such as "74-". It shows fout1 and foutx but changes no counter and no
            ' slot, so the player can retry from the same step.
            fout1.Visible = True
            foutx.Visible = True
        End If
        ' This test runs after the chain whatever branch ran, including the Else, so audio1 is
        ' given the same sound file on a miss as well as on a hit whenever OnPicture is visible.
        If OnPicture.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

End Class
