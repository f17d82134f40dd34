' Advances a letter-placing puzzle by one step for each click on the puz2 tile. The only state is
' the Text of six counter labels, SeriesCounter1, 2, 4, 5, 7 and 8, which other form code can read
' and set as well. One If/ElseIf chain finds the first slot holding a listed step. That branch
' writes the step's letter into a letter label, moves the slot's counter to its next string and
' sets the fout1, raad3, goed1, goed2 and CorrectImage markers. The letter comes from the step,
' not from the tile, so puz2 places different letters over time. A click matching no step shows
' the error markers instead. Either way, a sound is then loaded into audio1 when OnPicture is
' visible.
Partial Public Class PuzzleForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click handler for tile puz2. It works as a state machine whose state is the Text of the
    ''' AnswerSlot labels, each holding a step counter compared as a string. The slots are tested in
    ''' a fixed order: SeriesCounter1, 2, 4, 5, 7, then 8. Only the first matching branch runs. If
    ''' nothing matches, the click counts as wrong. The sound check at the end runs on every click.
    ''' </summary>
    Private Sub puz2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Puzzle2Label.Click
        ' The slot order is a precedence rule. If SeriesCounter1 holds a value listed here, such as
        ' "19", the SeriesCounter2 "19" branch is never reached in that click, even when SeriesCounter2
        ' also holds "19". Moving a slot's block changes which word advances.
        If SeriesCounter1.Text = "1" Then
            ' Each branch rewrites its own counter. Because this is one If/ElseIf chain, the new
            ' value cannot trigger another branch during the same click. The next click is tested
            ' against the new text.
            SeriesCounter1.Text = "2"
            ' The same letter "k" returns at step "8", written to Puzzle1aLabel's partner
            ' Puzzle4bLabel with goed2. No SeriesCounter1 branch answers "2" through "7", so puz2
            ' clicks in that range are tested against the later slots.
            Puzzle1aLabel.Text = "k"
            ' Every accepted click hides fout1, so an error marker from an earlier wrong click
            ' disappears. Steps that do not finish a word also hide the raad3 hint.
            fout1.Visible = False
            ' This handler only ever hides raad3 and never shows it. Once an opening step hides
            ' it, nothing in this method makes it visible again.
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "8" Then
            ' Matching is exact string equality. A counter text such as "08" or "8 " matches
            ' neither this test nor any other SeriesCounter1 value, so the click drops through to
            ' the next slot.
            SeriesCounter1.Text = "9"
            ' Step "8" closes the pair that "1" opened. The counter becomes "9", and the next
            ' SeriesCounter1 value this handler answers is "12", so "9", "10" and "11" are not
            ' accepted here.
            Puzzle4bLabel.Text = "k"
            fout1.Visible = False
            ' A finishing step shows a goed marker and CorrectImage and leaves raad3 as it is.
            ' Nothing in this handler hides CorrectImage or the goed markers again. goed1 only
            ' appears alongside a letter written to PuzzleLabel4A or PuzzleLabel5A. goed2 only
            ' appears alongside Puzzle4bLabel or PuzzleLabel5B. Not every write to those labels
            ' finishes a word, though.
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter1.Text = "12" Then
            ' Example: at "12" this click writes "p" to PuzzleLabel4A, finishes the word and moves
            ' to "13". The next puz2 click hits the "13" branch and writes "p" to Puzzle1bLabel.
            ' One tile can therefore supply the last letter of one word and the first letter of
            ' the next in two consecutive clicks.
            SeriesCounter1.Text = "13"
            PuzzleLabel4A.Text = "p"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter1.Text = "13" Then
            SeriesCounter1.Text = "14"
            ' Each goed1 step that writes PuzzleLabel4A in this slot is followed directly by a
            ' step writing the same letter to Puzzle1bLabel, as "100" and "101" do further down.
            ' Putting another value between such a pair would split the two consecutive clicks.
            Puzzle1bLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "19" Then
            SeriesCounter1.Text = "20"
            ' PuzzleLabel3A opens this pair with "u" and Puzzle3bLabel takes the same letter at
            ' "23". Neither of these two steps shows a goed marker, so the pair places letters
            ' without marking a word as done.
            PuzzleLabel3A.Text = "u"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "23" Then
            SeriesCounter1.Text = "24"
            ' Example: with SeriesCounter1 at "23", this click writes "u" to Puzzle3bLabel and
            ' sets the counter to "24". If no later slot then holds a listed value, the next puz2
            ' click lands in the error branch, because "24" is not tested here.
            Puzzle3bLabel.Text = "u"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "26" Then
            SeriesCounter1.Text = "27"
            ' "t" goes to Puzzle2aLabel now and to Puzzle4bLabel at "32". The closing step
            ' therefore sits six counter values after the opening one, and none of the values
            ' between them is answered by puz2 in this slot.
            Puzzle2aLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "32" Then
            SeriesCounter1.Text = "33"
            Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter1.Text = "33" Then
            SeriesCounter1.Text = "34"
            ' The click after the "t" that finished a word at "32" places "s" here. One tile can
            ' close a word with one letter and open the next with a different letter on
            ' back-to-back clicks.
            Puzzle1aLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "39" Then
            SeriesCounter1.Text = "40"
            Puzzle3bLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "42" Then
            SeriesCounter1.Text = "43"
            ' SeriesCounter1 writes "t" to Puzzle2aLabel at "26", "42", "82" and "106". Only the
            ' counter text tells these apart, because this handler never reads any letter label's
            ' Text.
            Puzzle2aLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "48" Then
            SeriesCounter1.Text = "49"
            Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter1.Text = "50" Then
            SeriesCounter1.Text = "51"
            ' "p" opens a pair in Puzzle2aLabel that "56" closes in Puzzle4bLabel. Unlike "32" and
            ' "72", the goed2 step at "56" is not followed by a branch for "57" in this slot; the
            ' next value tested is "59".
            Puzzle2aLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "56" Then
            SeriesCounter1.Text = "57"
            Puzzle4bLabel.Text = "p"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter1.Text = "59" Then
            SeriesCounter1.Text = "60"
            ' This pair uses PuzzleLabel3A and Puzzle2bLabel, while the "19"/"23" pair used
            ' PuzzleLabel3A and Puzzle3bLabel. The label numbers of a word's two halves are not
            ' tied to each other.
            PuzzleLabel3A.Text = "a"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "62" Then
            SeriesCounter1.Text = "63"
            Puzzle2bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "65" Then
            SeriesCounter1.Text = "66"
            Puzzle1aLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "72" Then
            SeriesCounter1.Text = "73"
            Puzzle4bLabel.Text = "s"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter1.Text = "73" Then
            SeriesCounter1.Text = "74"
            ' Steps "72", "73" and "80" write "s" to Puzzle4bLabel, then Puzzle1aLabel, then
            ' Puzzle4bLabel again. Each write replaces the label's earlier text, so a letter label
            ' shows only the most recent letter placed in it.
            Puzzle1aLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "80" Then
            SeriesCounter1.Text = "81"
            Puzzle4bLabel.Text = "s"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter1.Text = "82" Then
            SeriesCounter1.Text = "83"
            Puzzle2aLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "88" Then
            SeriesCounter1.Text = "89"
            Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter1.Text = "90" Then
            SeriesCounter1.Text = "91"
            ' "r" opens in Puzzle2aLabel and closes in Puzzle2bLabel at "94", with no goed marker
            ' at either end.
            Puzzle2aLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "94" Then
            SeriesCounter1.Text = "95"
            ' After "95" the next SeriesCounter1 value tested is "100", so puz2 clicks at "95"
            ' through "99" fall to the later slots.
            Puzzle2bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "100" Then
            SeriesCounter1.Text = "101"
            PuzzleLabel4A.Text = "k"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter1.Text = "101" Then
            SeriesCounter1.Text = "102"
            Puzzle1bLabel.Text = "k"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "106" Then
            SeriesCounter1.Text = "107"
            ' Another "t" pair in Puzzle2aLabel and Puzzle4bLabel, six values apart like the pairs
            ' at "26"/"32", "42"/"48" and "82"/"88".
            Puzzle2aLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "112" Then
            SeriesCounter1.Text = "113"
            Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter1.Text = "114" Then
            SeriesCounter1.Text = "115"
            Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter1.Text = "120" Then
            SeriesCounter1.Text = "121"
            ' This is the last SeriesCounter1 branch. Once the slot holds "121", puz2 no longer
            ' advances it and clicks are tested only against the later slots.
            Puzzle4bLabel.Text = "l"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter2.Text = "2" Then
            ' SeriesCounter2 is only examined when SeriesCounter1 matched none of the values above. The
            ' same holds for every later slot block against all the blocks before it.
            SeriesCounter2.Text = "3"
            ' The lowest value this slot answers is "2". With SeriesCounter2 at "1", a puz2 click
            ' is not taken here and goes on to SeriesCounter4 and later.
            Puzzle2aLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "6" Then
            SeriesCounter2.Text = "7"
            Puzzle2bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "10" Then
            SeriesCounter2.Text = "11"
            Puzzle2aLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "15" Then
            SeriesCounter2.Text = "16"
            ' "o" moves from Puzzle2aLabel at "10" to Puzzle3bLabel at "15". Values "11" to "14"
            ' are not answered by this slot.
            Puzzle3bLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "19" Then
            SeriesCounter2.Text = "20"
            ' Example: if SeriesCounter1 and SeriesCounter2 both hold "19", the first click writes
            ' "u" to PuzzleLabel3A and moves only SeriesCounter1 to "20". SeriesCounter1 has no
            ' "20" branch, so the second click reaches this one and writes "a" over that "u".
            PuzzleLabel3A.Text = "a"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "22" Then
            SeriesCounter2.Text = "23"
            Puzzle2bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "28" Then
            SeriesCounter2.Text = "29"
            PuzzleLabel4A.Text = "s"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter2.Text = "29" Then
            SeriesCounter2.Text = "30"
            Puzzle1bLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "34" Then
            SeriesCounter2.Text = "35"
            ' An "r" pair across Puzzle2aLabel and Puzzle2bLabel, four values apart. It shows no
            ' goed marker.
            Puzzle2aLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "38" Then
            SeriesCounter2.Text = "39"
            Puzzle2bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "44" Then
            SeriesCounter2.Text = "45"
            PuzzleLabel4A.Text = "p"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter2.Text = "45" Then
            SeriesCounter2.Text = "46"
            Puzzle1bLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "52" Then
            SeriesCounter2.Text = "53"
            ' This slot closes a word with "m" in PuzzleLabel4A three times, at "52", "68" and
            ' "92". Each is followed by "m" in Puzzle1bLabel, and the three pairs differ only by
            ' counter text.
            PuzzleLabel4A.Text = "m"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter2.Text = "53" Then
            SeriesCounter2.Text = "54"
            Puzzle1bLabel.Text = "m"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "57" Then
            SeriesCounter2.Text = "58"
            ' "p" opens in Puzzle1aLabel at "57" and closes in Puzzle4bLabel with goed2 at "64".
            Puzzle1aLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "64" Then
            SeriesCounter2.Text = "65"
            Puzzle4bLabel.Text = "p"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter2.Text = "68" Then
            SeriesCounter2.Text = "69"
            PuzzleLabel4A.Text = "m"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter2.Text = "69" Then
            SeriesCounter2.Text = "70"
            Puzzle1bLabel.Text = "m"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "75" Then
            SeriesCounter2.Text = "76"
            PuzzleLabel3A.Text = "a"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "78" Then
            SeriesCounter2.Text = "79"
            Puzzle2bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "81" Then
            SeriesCounter2.Text = "82"
            ' "v" goes to Puzzle1aLabel at "81" and to Puzzle1bLabel at "85", with no goed marker
            ' at either step.
            Puzzle1aLabel.Text = "v"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "85" Then
            SeriesCounter2.Text = "86"
            Puzzle1bLabel.Text = "v"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "92" Then
            SeriesCounter2.Text = "93"
            PuzzleLabel4A.Text = "m"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter2.Text = "93" Then
            SeriesCounter2.Text = "94"
            Puzzle1bLabel.Text = "m"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "97" Then
            SeriesCounter2.Text = "98"
            Puzzle1aLabel.Text = "k"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "104" Then
            SeriesCounter2.Text = "105"
            Puzzle4bLabel.Text = "k"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter2.Text = "105" Then
            SeriesCounter2.Text = "106"
            ' The goed2 step at "104" and this opening step at "105" are adjacent values. From
            ' "104", two puz2 clicks in a row place "k" and then "s".
            Puzzle1aLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "111" Then
            SeriesCounter2.Text = "112"
            Puzzle3bLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "115" Then
            SeriesCounter2.Text = "116"
            ' This "e" pair across PuzzleLabel3A and Puzzle2bLabel is the last in SeriesCounter2.
            ' At "119" no branch of this slot matches.
            PuzzleLabel3A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter2.Text = "118" Then
            SeriesCounter2.Text = "119"
            Puzzle2bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "4" Then
            ' This branch finishes a word using PuzzleLabel5A together with goed1, where the
            ' earlier blocks used PuzzleLabel4A. Keep the pairing of label and marker when adding
            ' steps.
            SeriesCounter4.Text = "5"
            PuzzleLabel5A.Text = "p"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter4.Text = "6" Then
            SeriesCounter4.Text = "7"
            ' After the PuzzleLabel5A finish at "4", the matching letter goes to Puzzle2bLabel
            ' rather than Puzzle1bLabel, and at "6" rather than at the value right after the
            ' finish. This slot has no branch for "5".
            Puzzle2bLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "10" Then
            SeriesCounter4.Text = "11"
            ' "l" opens in Puzzle2aLabel at "10" and is repeated in Puzzle2bLabel at "14". Neither
            ' step shows a goed marker.
            Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "14" Then
            SeriesCounter4.Text = "15"
            Puzzle2bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "20" Then
            SeriesCounter4.Text = "21"
            PuzzleLabel4A.Text = "p"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter4.Text = "21" Then
            SeriesCounter4.Text = "22"
            Puzzle1bLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "28" Then
            SeriesCounter4.Text = "29"
            ' This follows the same PuzzleLabel5A and goed1 finish as "4", this time with "s", and
            ' the next step "29" writes "s" to Puzzle1bLabel.
            PuzzleLabel5A.Text = "s"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter4.Text = "29" Then
            SeriesCounter4.Text = "30"
            Puzzle1bLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "33" Then
            ' The trailing "-" marks a sub-step. Because the comparison is on strings, "33-" is a
            ' separate state from both "33" and "34". Step 33 therefore takes two puz2 clicks: the
            ' first writes "e" to Puzzle1aLabel, the second writes "e" to Puzzle2aLabel, and only
            ' then does the counter reach "34".
            SeriesCounter4.Text = "33-"
            Puzzle1aLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "40" Then
            SeriesCounter4.Text = "40-"
            ' "40" uses the same two-click scheme as "33". The first click writes "e" to
            ' Puzzle3bLabel, and the second, at "40-", writes it to Puzzle4bLabel; only the second
            ' shows goed2.
            Puzzle3bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "33-" Then
            ' Second half of the "33" sub-step. Any change that turns these texts into numbers
            ' must keep "33-" distinct from "33". Otherwise the same click would be taken twice in
            ' a row as the first letter.
            SeriesCounter4.Text = "34"
            Puzzle2aLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "40-" Then
            SeriesCounter4.Text = "41"
            Puzzle4bLabel.Text = "e"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter4.Text = "42" Then
            SeriesCounter4.Text = "43"
            ' "a" goes to Puzzle2aLabel at "42" and to Puzzle3bLabel at "47". Both steps hide
            ' raad3 and show no goed marker.
            Puzzle2aLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "47" Then
            SeriesCounter4.Text = "48"
            Puzzle3bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "51" Then
            SeriesCounter4.Text = "51-"
            ' The sub-step pair at "51" writes "u" to PuzzleLabel3A and then, at "51-", to
            ' PuzzleLabel4A. That second write hides raad3 and shows no goed1, unlike the
            ' finishing writes to PuzzleLabel4A elsewhere.
            PuzzleLabel3A.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "55" Then
            SeriesCounter4.Text = "55-"
            ' "55" and "55-" repeat the "u" in Puzzle3bLabel and then Puzzle4bLabel. The
            ' Puzzle4bLabel write at "55-" shows no goed2.
            Puzzle3bLabel.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "51-" Then
            SeriesCounter4.Text = "52"
            PuzzleLabel4A.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "55-" Then
            SeriesCounter4.Text = "56"
            Puzzle4bLabel.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "57" Then
            SeriesCounter4.Text = "58"
            ' "p" opens in Puzzle1aLabel at "57" and closes in Puzzle4bLabel with goed2 at "64".
            Puzzle1aLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "64" Then
            SeriesCounter4.Text = "65"
            Puzzle4bLabel.Text = "p"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter4.Text = "68" Then
            SeriesCounter4.Text = "69"
            ' Here a goed1 finish in PuzzleLabel4A at "68" is followed at "69" by the same "s" in
            ' Puzzle1bLabel. Two steps later, "76" repeats that shape with PuzzleLabel5A.
            PuzzleLabel4A.Text = "s"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter4.Text = "69" Then
            SeriesCounter4.Text = "70"
            Puzzle1bLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "76" Then
            SeriesCounter4.Text = "77"
            PuzzleLabel5A.Text = "s"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter4.Text = "77" Then
            SeriesCounter4.Text = "78"
            Puzzle1bLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "83" Then
            SeriesCounter4.Text = "83-"
            ' Two sub-step pairs overlap. "83" and "83-" write "e" to PuzzleLabel3A and
            ' PuzzleLabel4A, while "85" and "85-" write "e" to Puzzle1bLabel and Puzzle2bLabel.
            ' "83-" leads to "84", and no branch here moves SeriesCounter4 from "84" to "85".
            PuzzleLabel3A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "85" Then
            SeriesCounter4.Text = "85-"
            Puzzle1bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "83-" Then
            SeriesCounter4.Text = "84"
            PuzzleLabel4A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "85-" Then
            SeriesCounter4.Text = "86"
            Puzzle2bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "89" Then
            SeriesCounter4.Text = "90"
            ' "g" opens in Puzzle1aLabel at "89" and closes with goed2 in Puzzle4bLabel at "96".
            Puzzle1aLabel.Text = "g"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "96" Then
            SeriesCounter4.Text = "97"
            Puzzle4bLabel.Text = "g"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter4.Text = "99" Then
            SeriesCounter4.Text = "100"
            ' "t" goes to PuzzleLabel3A at "99" and to Puzzle1bLabel at "101". This slot has no
            ' "100" branch, so the counter value this step produces is not answered here.
            PuzzleLabel3A.Text = "t"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "101" Then
            SeriesCounter4.Text = "102"
            Puzzle1bLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter4.Text = "105" Then
            SeriesCounter4.Text = "106"
            Puzzle1aLabel.Text = "g"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "112" Then
            SeriesCounter4.Text = "113"
            ' PuzzleLabel5B paired with goed2 is the second closing label next to Puzzle4bLabel.
            ' Which of the two a finishing step writes is fixed in each branch.
            PuzzleLabel5B.Text = "g"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter4.Text = "113" Then
            SeriesCounter4.Text = "114"
            Puzzle1aLabel.Text = "k"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter4.Text = "120" Then
            SeriesCounter4.Text = "121"
            ' This is the last SeriesCounter4 branch. From "121" this slot no longer answers puz2.
            Puzzle4bLabel.Text = "k"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter5.Text = "1" Then
            ' This branch makes the same write as SeriesCounter1 "1", "k" to Puzzle1aLabel. It
            ' runs only when SeriesCounter1, 2 and 4 all hold values this handler does not list.
            SeriesCounter5.Text = "2"
            Puzzle1aLabel.Text = "k"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "7" Then
            SeriesCounter5.Text = "8"
            Puzzle4bLabel.Text = "k"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "9" Then
            SeriesCounter5.Text = "10"
            ' "b" goes to Puzzle1aLabel at "9" and to Puzzle1bLabel at "13", with no goed marker.
            Puzzle1aLabel.Text = "b"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "13" Then
            SeriesCounter5.Text = "14"
            Puzzle1bLabel.Text = "b"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "18" Then
            SeriesCounter5.Text = "18-"
            ' First half of a sub-step: "e" goes to Puzzle2aLabel, and the "18-" branch below
            ' places the second "e".
            Puzzle2aLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "24" Then
            SeriesCounter5.Text = "24-"
            Puzzle3bLabel.Text = "e"
            fout1.Visible = False


        ElseIf SeriesCounter5.Text = "18-" Then
            SeriesCounter5.Text = "20"
            ' The counter goes from "18-" straight to "20". The next SeriesCounter5 value this
            ' handler answers after that is "24".
            PuzzleLabel3A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter5.Text = "24-" Then
            SeriesCounter5.Text = "25"
            ' Second half of the "24" sub-step. Only this click shows goed2, after "e" has already
            ' gone to Puzzle3bLabel.
            Puzzle4bLabel.Text = "e"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter5.Text = "28" Then
            SeriesCounter5.Text = "29"
            ' The goed1 finish at "28" puts "t" in PuzzleLabel5A. The following "t" goes to
            ' Puzzle2bLabel at "30", not to Puzzle1bLabel at "29".
            PuzzleLabel5A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter5.Text = "30" Then
            SeriesCounter5.Text = "31"
            Puzzle2bLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter5.Text = "33" Then
            SeriesCounter5.Text = "34"
            Puzzle1aLabel.Text = "b"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "37" Then
            SeriesCounter5.Text = "38"
            Puzzle1bLabel.Text = "b"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "41" Then
            SeriesCounter5.Text = "42"
            ' "k" opens in Puzzle1aLabel at "41" and repeats in Puzzle1bLabel at "45", with no
            ' goed marker at either step.
            Puzzle1aLabel.Text = "k"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "45" Then
            SeriesCounter5.Text = "46"
            Puzzle1bLabel.Text = "k"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "52" Then
            SeriesCounter5.Text = "53"
            ' The goed1 finish with "t" at "52" and the goed2 finish with "t" at "56" are four
            ' values apart, so the same tile can close two words with the same letter.
            PuzzleLabel5A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter5.Text = "56" Then
            SeriesCounter5.Text = "57"
            PuzzleLabel5B.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter5.Text = "60" Then
            SeriesCounter5.Text = "61"
            ' "l" closes a word in PuzzleLabel5A, and the next click, at "61", puts the same "l"
            ' in Puzzle1bLabel.
            PuzzleLabel5A.Text = "l"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter5.Text = "61" Then
            SeriesCounter5.Text = "62"
            Puzzle1bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter5.Text = "65" Then
            SeriesCounter5.Text = "66"
            ' "f" opens in Puzzle1aLabel at "65" and closes with goed2 in Puzzle4bLabel at "72".
            ' The next value, "73", opens another word straight away.
            Puzzle1aLabel.Text = "f"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter5.Text = "72" Then
            SeriesCounter5.Text = "73"
            Puzzle4bLabel.Text = "f"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter5.Text = "73" Then
            SeriesCounter5.Text = "74"
            Puzzle1aLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter5.Text = "78" Then
            SeriesCounter5.Text = "79"
            Puzzle2bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter5.Text = "82" Then
            SeriesCounter5.Text = "83"
            ' "i" goes to Puzzle2aLabel at "82" and to Puzzle3bLabel at "87", with no goed marker.
            Puzzle2aLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "87" Then
            SeriesCounter5.Text = "88"
            Puzzle3bLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "90" Then
            ' No branch in this handler tests SeriesCounter5 for "90-". While it holds that value,
            ' puz2 clicks fall through to the SeriesCounter7 and SeriesCounter8 blocks or to the error
            ' branch. The same applies to the other "-" values in this file that have no matching
            ' branch.
            SeriesCounter5.Text = "90-"
            Puzzle2aLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "94" Then
            SeriesCounter5.Text = "94-"
            ' As at "90", the counter becomes "94-", a text this handler never tests for
            ' SeriesCounter5.
            Puzzle2bLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "99" Then
            SeriesCounter5.Text = "100"
            ' "l" opens in PuzzleLabel3A at "99" and closes with goed2 in Puzzle4bLabel at "104".
            PuzzleLabel3A.Text = "l"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "104" Then
            SeriesCounter5.Text = "105"
            Puzzle4bLabel.Text = "l"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter5.Text = "108" Then
            SeriesCounter5.Text = "109"
            PuzzleLabel5A.Text = "p"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter5.Text = "109" Then
            SeriesCounter5.Text = "110"
            Puzzle1bLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "115" Then
            SeriesCounter5.Text = "116"
            ' SeriesCounter2 also lists "115" and "118" with the same writes. Example: with both
            ' slots at "115", one click moves only SeriesCounter2 to "116". SeriesCounter2 has no
            ' "116" branch, so the next click moves SeriesCounter5 and writes "e" to PuzzleLabel3A
            ' a second time.
            PuzzleLabel3A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter5.Text = "118" Then
            SeriesCounter5.Text = "119"
            Puzzle2bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "4" Then
            SeriesCounter7.Text = "5"
            ' This step has the same effect as SeriesCounter4 "4". Because SeriesCounter7 is
            ' tested after the SeriesCounter5 block, it runs only when SeriesCounter1, 2, 4 and 5
            ' all miss.
            PuzzleLabel5A.Text = "p"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter7.Text = "5" Then
            SeriesCounter7.Text = "6"
            Puzzle1bLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "12" Then
            SeriesCounter7.Text = "13"
            ' "m" closes a word in PuzzleLabel4A with goed1 at "12", and "13" places the same "m"
            ' in Puzzle1bLabel on the next click.
            PuzzleLabel4A.Text = "m"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter7.Text = "13" Then
            SeriesCounter7.Text = "14"
            Puzzle1bLabel.Text = "m"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "19" Then
            SeriesCounter7.Text = "20"
            PuzzleLabel3A.Text = "t"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "21" Then
            SeriesCounter7.Text = "22"
            Puzzle1bLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "26" Then
            SeriesCounter7.Text = "27"
            Puzzle2aLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "30" Then
            SeriesCounter7.Text = "31"
            Puzzle2bLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "33" Then
            SeriesCounter7.Text = "34"
            ' "k" opens in Puzzle1aLabel at "33". The "36" branch below sets the counter to "37",
            ' and "37" in turn writes "k" to Puzzle1bLabel.
            Puzzle1aLabel.Text = "k"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "37" Then
            SeriesCounter7.Text = "38"
            Puzzle1bLabel.Text = "k"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "36" Then
            ' "37" is itself a listed value of this slot. After this goed1 finish, the next puz2
            ' click writes "k" to Puzzle1bLabel and moves the counter to "38", a chain of three
            ' "k" writes from "36".
            SeriesCounter7.Text = "37"
            ' The values within one slot are all distinct exact strings. So "36" being listed
            ' after "37" does not matter; only the order between slot blocks does.
            PuzzleLabel4A.Text = "k"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter7.Text = "40" Then
            SeriesCounter7.Text = "41"
            Puzzle4bLabel.Text = "k"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter7.Text = "42" Then
            SeriesCounter7.Text = "43"
            ' "r" opens in Puzzle2aLabel at "42" and goes to Puzzle4bLabel at "47". That later
            ' step hides raad3 and shows no goed2.
            Puzzle2aLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "47" Then
            SeriesCounter7.Text = "48"
            Puzzle4bLabel.Text = "r"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "51" Then
            SeriesCounter7.Text = "52"
            ' "s" goes to PuzzleLabel3A at "51" and to Puzzle1bLabel at "53". "57" and "61" then
            ' repeat "s" across Puzzle1aLabel and Puzzle1bLabel.
            PuzzleLabel3A.Text = "s"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "53" Then
            SeriesCounter7.Text = "54"
            Puzzle1bLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "57" Then
            SeriesCounter7.Text = "58"
            Puzzle1aLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "61" Then
            SeriesCounter7.Text = "62"
            Puzzle1bLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "66" Then
            SeriesCounter7.Text = "67"
            ' "l" goes to Puzzle2aLabel at "66" and to Puzzle1bLabel at "69", with no goed marker.
            Puzzle2aLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "69" Then
            SeriesCounter7.Text = "70"
            Puzzle1bLabel.Text = "l"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "74" Then
            SeriesCounter7.Text = "75"
            Puzzle2aLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "80" Then
            SeriesCounter7.Text = "81"
            Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter7.Text = "84" Then
            SeriesCounter7.Text = "85"
            ' This goed1 finish at "84" is followed directly by the "85" step, which puts the same
            ' "p" in Puzzle1bLabel.
            PuzzleLabel4A.Text = "p"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter7.Text = "85" Then
            SeriesCounter7.Text = "86"
            Puzzle1bLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "90" Then
            SeriesCounter7.Text = "91"
            Puzzle2aLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "96" Then
            SeriesCounter7.Text = "97"
            Puzzle4bLabel.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter7.Text = "97" Then
            SeriesCounter7.Text = "98"
            ' Comes right after the goed2 finish at "96". "p" opens here in Puzzle1aLabel and
            ' closes at "104" in Puzzle4bLabel.
            Puzzle1aLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "104" Then
            SeriesCounter7.Text = "105"
            Puzzle4bLabel.Text = "p"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter7.Text = "107" Then
            SeriesCounter7.Text = "108"
            PuzzleLabel3A.Text = "s"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "109" Then
            SeriesCounter7.Text = "110"
            Puzzle1bLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "113" Then
            SeriesCounter7.Text = "114"
            Puzzle1aLabel.Text = "m"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter7.Text = "120" Then
            SeriesCounter7.Text = "121"
            ' This is the last SeriesCounter7 branch. At "121" the slot no longer answers puz2.
            Puzzle4bLabel.Text = "m"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter8.Text = "2" Then
            ' SeriesCounter8 is the last slot tested. Any click that misses here reaches the error
            ' branch.
            SeriesCounter8.Text = "3"
            Puzzle2aLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "5" Then
            SeriesCounter8.Text = "6"
            Puzzle1bLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "11" Then
            SeriesCounter8.Text = "11-"
            ' Same overlapping sub-step layout as SeriesCounter4 "83"/"85". "11" and "11-" write
            ' "u" to PuzzleLabel3A and then PuzzleLabel4A, while "15" and "15-" write it to
            ' Puzzle3bLabel and then Puzzle4bLabel, none with a goed marker.
            PuzzleLabel3A.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "15" Then
            SeriesCounter8.Text = "15-"
            Puzzle3bLabel.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "11-" Then
            SeriesCounter8.Text = "12"
            PuzzleLabel4A.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "15-" Then
            SeriesCounter8.Text = "16"
            Puzzle4bLabel.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "18" Then
            SeriesCounter8.Text = "19"
            ' "p" opens in Puzzle2aLabel at "18" and closes with goed2 in PuzzleLabel5B at "24".
            ' "25" follows directly with an opening "s".
            Puzzle2aLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "24" Then
            SeriesCounter8.Text = "25"
            PuzzleLabel5B.Text = "p"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter8.Text = "25" Then
            SeriesCounter8.Text = "26"
            Puzzle1aLabel.Text = "s"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "32" Then
            SeriesCounter8.Text = "33"
            ' This is the second goed2 finish in PuzzleLabel5B, at "32", closing the "s" that "25"
            ' opened.
            PuzzleLabel5B.Text = "s"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter8.Text = "36" Then
            SeriesCounter8.Text = "37"
            ' The goed1 finish in PuzzleLabel5A at "36" is followed by "37", which places the same
            ' "t" in Puzzle1bLabel.
            PuzzleLabel5A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter8.Text = "37" Then
            SeriesCounter8.Text = "38"
            Puzzle1bLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "43" Then
            SeriesCounter8.Text = "43-"
            ' Another overlapping sub-step layout. "43" and "43-" write "a" to PuzzleLabel3A and
            ' then PuzzleLabel4A, while "47" and "47-" write it to Puzzle3bLabel and then
            ' Puzzle4bLabel.
            PuzzleLabel3A.Text = "a"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "47" Then
            SeriesCounter8.Text = "47-"
            Puzzle3bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "43-" Then
            SeriesCounter8.Text = "44"
            PuzzleLabel4A.Text = "a"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "47-" Then
            SeriesCounter8.Text = "48"
            Puzzle4bLabel.Text = "a"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "50" Then
            SeriesCounter8.Text = "52"
            ' The counter moves from "50" to "52". This slot's next listed value is "53", where
            ' "w" goes to Puzzle1bLabel.
            Puzzle2aLabel.Text = "w"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter8.Text = "53" Then
            SeriesCounter8.Text = "54"
            Puzzle1bLabel.Text = "w"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "59" Then
            SeriesCounter8.Text = "59-"
            PuzzleLabel3A.Text = "o"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "62" Then
            SeriesCounter8.Text = "62-"
            Puzzle2bLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "66" Then
            SeriesCounter8.Text = "66-"
            ' "66"/"66-" and "71"/"71-" form another overlapping pair of sub-steps with "e". The
            ' "71-" write to Puzzle4bLabel shows no goed2.
            Puzzle2aLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "71" Then
            SeriesCounter8.Text = "71-"
            Puzzle3bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "66-" Then
            SeriesCounter8.Text = "67"
            PuzzleLabel3A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "71-" Then
            SeriesCounter8.Text = "72"
            Puzzle4bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "76" Then
            SeriesCounter8.Text = "77"
            ' "t" closes one word with goed1 in PuzzleLabel5A at "76" and another with goed2 in
            ' PuzzleLabel5B at "80".
            PuzzleLabel5A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter8.Text = "80" Then
            SeriesCounter8.Text = "81"
            PuzzleLabel5B.Text = "t"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter8.Text = "83" Then
            SeriesCounter8.Text = "83-"
            PuzzleLabel3A.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "86" Then
            SeriesCounter8.Text = "86-"
            Puzzle2bLabel.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "92" Then
            SeriesCounter8.Text = "93"
            ' The goed1 finish at "92" is followed at "94" by "t" in Puzzle2bLabel. This slot has
            ' no branch for "93".
            PuzzleLabel5A.Text = "t"
            fout1.Visible = False
            goed1.Visible = True
            CorrectImage.Visible = True


        ElseIf SeriesCounter8.Text = "94" Then
            SeriesCounter8.Text = "95"
            Puzzle2bLabel.Text = "t"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "98" Then
            SeriesCounter8.Text = "98-"
            ' "98" and "102" each leave a "-" text with no matching branch here, like "107" and
            ' "111" below.
            Puzzle2aLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "102" Then
            SeriesCounter8.Text = "102-"
            Puzzle2bLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "107" Then
            SeriesCounter8.Text = "107-"
            PuzzleLabel3A.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "111" Then
            SeriesCounter8.Text = "111-"
            Puzzle3bLabel.Text = "u"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "113" Then
            SeriesCounter8.Text = "114"
            Puzzle1aLabel.Text = "p"
            fout1.Visible = False
            raad3.Visible = False


        ElseIf SeriesCounter8.Text = "120" Then
            SeriesCounter8.Text = "121"
            ' This is the last SeriesCounter8 branch and the last accepting branch of the chain.
            ' At "121", clicks that no earlier slot takes fall into the error branch.
            PuzzleLabel5B.Text = "p"
            fout1.Visible = False
            goed2.Visible = True
            CorrectImage.Visible = True


        Else
            ' Reached only when no tested slot held a value listed above, so no counter changes
            ' and a wrong click never advances the puzzle. fout1 and foutx are both shown here.
            ' The accepted branches hide only fout1, so this handler leaves foutx visible after a
            ' later correct click.
            fout1.Visible = True
            foutx.Visible = True
        End If

        ' This check sits after the whole If chain, so it runs for correct and wrong clicks alike.
        ' It plays the same goed2.wav either way, as long as OnPicture is visible.
        If OnPicture.Visible = True Then
            ' The path is absolute and fixed, so the sound depends on that file existing at
            ' exactly this location on the machine. Assigning URL on the Windows Media Player
            ' control loads the file. With the control's autoStart setting on, which is its
            ' default, it also starts playback.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"

        End If
    End Sub
End Class
