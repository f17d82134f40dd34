' Runs a compound-word spelling drill from one button, spread over six word sets that are tracked
' by the labels lbTel4 to lbTel9. A click enables Timer80, then one ElseIf chain finds the first
' counter still inside its thirty steps, reads the single text box that step names, and compares
' it with a fixed word. A right answer moves that counter on by one and shows the right-answer
' marks. A wrong answer keeps the counter, colours the box, and writes the expected word into
' woordx beside the wrong-answer marks. The six sets share every text box and every mark, so the
' counters alone decide which set is graded, and lbTel1 is written once, when the lbTel7 set ends.
Partial Public Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grades one typed answer per click. Progress is kept in the Text of the labels lbTel4 to
    ''' lbTel9. Each label is a step counter for its own word set, running from "1" to "30" and then
    ''' set to "100". For pair k, the first half is checked at step 2k-1, the second half at step 2k
    ''' and the whole word at step 20+k. For pair 4 that gives steps 7, 8 and 24. Every test is an
    ''' exact string comparison. A counter holding "01" or " 1" matches no step, and a typed answer
    ''' with an extra space or letter takes the wrong-answer branch.
    ''' </summary>
    Private Sub btVerbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        ' This runs on every click, before any grading, and also when no branch below matches, for
        ' instance once all six counters hold "100".
        Timer80.Enabled = True

        ' The ElseIf chain is tried from top to bottom and stops at the first condition that
        ' holds. So the lbTel4 set is graded first, then lbTel5, and so on down to lbTel9. A set
        ' is reached only when every counter above it holds none of "1" to "30". For any step in
        ' that range, the right and wrong conditions together cover every possible answer,
        ' including an empty box. An active counter therefore always takes the click and blocks
        ' every set below it. Example: with lbTel4 at "100" and lbTel5 at "7", the click grades
        ' woord4 against "spring".
        If lbTel4.Text = "1" And woord1.Text = "melk" Then
            ' The chain has already matched, so this new value is not tested again in the same
            ' click; woord1a is graded on the next click. One click never moves a counter by more
            ' than one step.
            lbTel4.Text = "2"
            ' goed1a marks a right first half and goed2a a right second half, whatever the pair
            ' number. This handler only ever turns marks on and never hides them.
            goed1a.Visible = True
            ' goedx appears on every right answer in every set. Like foutx, it is never set back
            ' to hidden in this handler.
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" And woord1a.Text = "fles" Then
            ' After a right second half the counter moves on to the first half of the next pair,
            ' here "3", so woord2 is graded next.
            lbTel4.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And woord1.Text <> "melk" Then
            ' A wrong answer leaves the counter as it was, so the next click grades this same box
            ' again. Nothing in this handler puts the BackColor back, so the highlight is not
            ' undone here when the answer is later typed right.
            woord1.BackColor = Color.LightSkyBlue
            ' For a wrong first half, woordx holds only that half, since the second half has not
            ' been asked yet.
            woordx.Text = "melk"
            ' woordx is made visible here, and not only filled, because a right answer at step 24
            ' of this set and of the lbTel7 set hides it again. Every other right branch leaves
            ' woordx untouched. So after a wrong try followed by a right one, the expected word
            ' from the wrong try is still on screen next to the right mark.
            woordx.Visible = True
            ' foutx and goedx can be visible at the same time. A wrong try at any step shows
            ' foutx, a later right answer on the same box shows goedx, and this handler hides
            ' neither, so after one mistake both marks stay up for the rest of the drill.
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "2" And woord1a.Text <> "fles" Then
            ' At the click that moved the counter to "2", woord1 held "melk". Step 2 reads only
            ' woord1a, so editing woord1 now changes nothing. In the whole-word round only woord1b
            ' is read, so woord1 is never compared again by this set.
            woord1a.BackColor = Color.LightSkyBlue
            ' For a wrong second half, woordx shows both halves with a space between them, as
            ' "melk fles". The whole word at step 21 is checked without the space, as "melkfles".
            woordx.Text = "melk fles"
            woordx.Visible = True
            foutx.Visible = True
            ' fout1a is shown for every wrong answer, whatever the set, step or box. The
            ' right-answer marks, by contrast, depend on the kind of box (goed1a, goed2a, goed1b,
            ' goed2b).
            fout1a.Visible = True

        ElseIf lbTel4.Text = "3" And woord2.Text = "dwerg" Then
            ' Pair 2 fills in the step formula with k = 2: 2·2−1 = 3 for woord2, 2·2 = 4 for
            ' woord2a and 20+2 = 22 for woord2b. This branch is step 3, so a right "dwerg" moves
            ' the counter to "4" and the next click reads woord2a.
            lbTel4.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And woord2a.Text = "muts" Then
            ' In the halves round a right second half always leaves the counter on the next odd
            ' step, 2k+1. Here "5" hands the next click to woord3, and neither woord2 nor woord2a
            ' is read again by this set.
            lbTel4.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And woord2.Text <> "dwerg" Then
            ' This wrong branch for step 3 comes after the right branch for step 4, but the order
            ' makes no difference. The counter has one value per click, so at most one of the four
            ' conditions of this pair can hold, and moving these four branches around would grade
            ' the same way.
            woord2.BackColor = Color.LightSkyBlue
            woordx.Text = "dwerg"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "4" And woord2a.Text <> "muts" Then
            ' The colour goes on woord2a, the box graded at step 4, and not on woord2, which was
            ' already accepted at step 3 and keeps whatever colour it had.
            woord2a.BackColor = Color.LightSkyBlue
            woordx.Text = "dwerg muts"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "5" And woord3.Text = "fiets" Then
            ' With k = 3 the steps are 5 for woord3, 6 for woord3a and 23 for woord3b, where the
            ' expected whole word is "fietspomp". A right "fiets" here only sets the counter to
            ' "6"; it does not look at woord3a in the same click.
            lbTel4.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" And woord3a.Text = "pomp" Then
            lbTel4.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And woord3.Text <> "fiets" Then
            woord3.BackColor = Color.LightSkyBlue
            woordx.Text = "fiets"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "6" And woord3a.Text <> "pomp" Then
            woord3a.BackColor = Color.LightSkyBlue
            ' Because of its space, this displayed text "fiets pomp" is not equal to "fietspomp",
            ' the text woord3b must hold at step 23. Copying the shown word into woord3b as it
            ' stands therefore takes the wrong branch there.
            woordx.Text = "fiets pomp"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "7" And woord4.Text = "fruit" Then
            lbTel4.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And woord4a.Text = "schaal" Then
            lbTel4.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And woord4.Text <> "fruit" Then
            ' A box gets the highlight only on its own step: woord4 while the counter is "7",
            ' woord4a while it is "8", woord4b while it is "24". No wrong branch colours a box
            ' other than the one it grades, so a blue box marks exactly the steps where a mistake
            ' was made.
            woord4.BackColor = Color.LightSkyBlue
            woordx.Text = "fruit"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "8" And woord4a.Text <> "schaal" Then
            woord4a.BackColor = Color.LightSkyBlue
            woordx.Text = "fruit schaal"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "9" And woord5.Text = "nacht" Then
            ' Pair 5 runs over steps 9, 10 and 25, that is 2·5−1, 2·5 and 20+5. From here on the
            ' counter text has two characters, and each step test compares that whole string, so
            ' "10" has to be written by the previous step exactly as it is tested.
            lbTel4.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And woord5a.Text = "rust" Then
            lbTel4.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" And woord5.Text <> "nacht" Then
            woord5.BackColor = Color.LightSkyBlue
            woordx.Text = "nacht"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "10" And woord5a.Text <> "rust" Then
            woord5a.BackColor = Color.LightSkyBlue
            woordx.Text = "nacht rust"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "11" And woord6.Text = "zwem" Then
            ' Pair 6 is graded at steps 11 and 12, and its whole word "zwembroek" at step 26. A
            ' right "zwem" sets the counter to "12" and leaves woord6a for the next click.
            lbTel4.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And woord6a.Text = "broek" Then
            lbTel4.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" And woord6.Text <> "zwem" Then
            woord6.BackColor = Color.LightSkyBlue
            woordx.Text = "zwem"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "12" And woord6a.Text <> "broek" Then
            woord6a.BackColor = Color.LightSkyBlue
            woordx.Text = "zwem broek"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "13" And woord7.Text = "verf" Then
            ' For k = 7 the steps are 13, 14 and 27. "verf" and "kwast" are asked separately now,
            ' and as the single word "verfkwast" only once the counter reaches "27".
            lbTel4.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And woord7a.Text = "kwast" Then
            lbTel4.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And woord7.Text <> "verf" Then
            woord7.BackColor = Color.LightSkyBlue
            woordx.Text = "verf"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "14" And woord7a.Text <> "kwast" Then
            woord7a.BackColor = Color.LightSkyBlue
            woordx.Text = "verf kwast"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "15" And woord8.Text = "vilt" Then
            ' Pair 8 covers steps 15 and 16. By the time the counter reads "16", fifteen halves
            ' have been typed right, seven full pairs and one half, since each step waits for its
            ' own right answer before the counter moves.
            lbTel4.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And woord8a.Text = "stift" Then
            lbTel4.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" And woord8.Text <> "vilt" Then
            woord8.BackColor = Color.LightSkyBlue
            woordx.Text = "vilt"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "16" And woord8a.Text <> "stift" Then
            woord8a.BackColor = Color.LightSkyBlue
            woordx.Text = "vilt stift"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "17" And woord9.Text = "klets" Then
            ' Pair 9 covers steps 17, 18 and 29. Nothing compares woord9 with woord9a; each half
            ' is checked only against its own fixed word, so the pair is right when both halves
            ' are right on their own steps.
            lbTel4.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" And woord9a.Text = "praat" Then
            lbTel4.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And woord9.Text <> "klets" Then
            woord9.BackColor = Color.LightSkyBlue
            woordx.Text = "klets"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "18" And woord9a.Text <> "praat" Then
            woord9a.BackColor = Color.LightSkyBlue
            woordx.Text = "klets praat"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "19" And woord10.Text = "schoon" Then
            ' Pair 10 is the last pair of halves, at steps 19 and 20. Its whole word
            ' "schoonschrift" is asked at step 30, the final step of the set, so this pair opens
            ' the halves round's end and closes the whole-word round.
            lbTel4.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" And woord10a.Text = "schrift" Then
            ' "21" starts the whole-word round. The counter can only get here after all twenty
            ' halves were typed right, since each step waits for its own right answer.
            lbTel4.Text = "21"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" And woord10.Text <> "schoon" Then
            ' A wrong "schoon" keeps the counter at "19". The whole-word round at "21" cannot
            ' start on this set until woord10 holds exactly "schoon" and then, on a later click,
            ' woord10a holds exactly "schrift".
            woord10.BackColor = Color.LightSkyBlue
            woordx.Text = "schoon"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "20" And woord10a.Text <> "schrift" Then
            woord10a.BackColor = Color.LightSkyBlue
            woordx.Text = "schoon schrift"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "21" And woord1b.Text = "melkfles" Then
            ' From step 21 on, the halves are no longer graded. The boxes woord1b to woord10b hold
            ' the whole words, one per step from 21 to 30. The expected whole word is the two
            ' halves joined with nothing between them, so "melk" and "fles" must be typed as
            ' "melkfles".
            lbTel4.Text = "22"
            ' In the whole-word round, goed1b marks pairs 1, 3, 5, 7 and 9 and goed2b marks pairs
            ' 2, 4, 6, 8 and 10, so the marks alternate by pair.
            goed1b.Visible = True
            ' goedx appears for right whole words just as for right halves, so goedx alone does
            ' not tell the two rounds apart; goed1b or goed2b does, while goed1a and goed2a belong
            ' to the halves round.
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" And woord1b.Text <> "melkfles" Then
            ' The whole-word wrong branches set woordx before the highlight, the reverse of the
            ' half-word branches. All five lines run before the click ends, so the result on
            ' screen is the same.
            woordx.Text = "melkfles" 'goede antwoord 
            woordx.Visible = True
            ' In the whole-word round the colour goes on the b box, here woord1b. woord1 and
            ' woord1a keep whatever colour they got in the halves round, since no step of this
            ' round touches them.
            woord1b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "22" And woord2b.Text = "dwergmuts" Then
            ' Step 22 holds the whole word of pair 2: "dwerg" and "muts" from steps 3 and 4,
            ' joined without a space into "dwergmuts". A right answer moves the counter to "23".
            lbTel4.Text = "23"
            ' The even pair of the whole-word round uses goed2b, the partner mark of goed1b at
            ' step 21.
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" And woord2b.Text <> "dwergmuts" Then
            woordx.Text = "dwergmuts" 'goede antwoord
            woordx.Visible = True
            woord2b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "23" And woord3b.Text = "fietspomp" Then
            ' Pair 3 is odd, so its right whole word at step 23 shows goed1b, as the right answers
            ' at steps 21, 25, 27 and 29 do.
            lbTel4.Text = "24"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" And woord3b.Text <> "fietspomp" Then
            woordx.Text = "fietspomp" 'goede antwoord
            woordx.Visible = True
            woord3b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "24" And woord4b.Text = "fruitschaal" Then
            lbTel4.Text = "25" ' hij gaat naar de volgende vraag
            ' On a right answer at step 24 this hides woordx, so an expected answer left visible
            ' by an earlier wrong try at this step is not shown next to the right mark.
            woordx.Visible = False
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" And woord4b.Text <> "fruitschaal" Then
            woordx.Text = "fruitschaal" 'goede antwoord
            woordx.Visible = True
            woord4b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True


        ElseIf lbTel4.Text = "25" And woord5b.Text = "nachtrust" Then
            ' Step 25 is 20+5, the whole word of pair 5: "nacht" from step 9 and "rust" from step
            ' 10 joined as "nachtrust".
            lbTel4.Text = "26"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" And woord5b.Text <> "nachtrust" Then
            woordx.Text = "nachtrust" 'goede antwoord 
            woordx.Visible = True
            woord5b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "26" And woord6b.Text = "zwembroek" Then
            lbTel4.Text = "27"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" And woord6b.Text <> "zwembroek" Then
            ' A wrong whole word does not send the set back to the halves. The counter stays at
            ' "26", and the next click reads woord6b again and compares it with "zwembroek".
            woordx.Text = "zwembroek" 'goede antwoord
            woordx.Visible = True
            woord6b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "27" And woord7b.Text = "verfkwast" Then
            ' Pair 7 closes at step 27 with "verfkwast", made of "verf" and "kwast" from steps 13
            ' and 14; pair 7 is odd, so goed1b is shown.
            lbTel4.Text = "28"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27" And woord7b.Text <> "verfkwast" Then
            woordx.Text = "verfkwast" 'goede antwoord 
            woordx.Visible = True
            woord7b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "28" And woord8b.Text = "viltstift" Then
            ' Step 28 is pair 8's whole word, "vilt" plus "stift". Pair 8 is even, so its right
            ' answer shows goed2b and the counter moves to "29".
            lbTel4.Text = "29"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "28" And woord8b.Text <> "viltstift" Then
            woordx.Text = "viltstift" 'goede antwoord
            woordx.Visible = True
            woord8b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "29" And woord9b.Text = "kletspraat" Then
            ' "30" is the last step value with branches in this set. A right "kletspraat" here
            ' leaves one whole word, "schoonschrift", before the set ends at "100".
            lbTel4.Text = "30"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" And woord9b.Text <> "kletspraat" Then
            woordx.Text = "kletspraat" 'goede antwoord 
            woordx.Visible = True
            woord9b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "30" And woord10b.Text = "schoonschrift" Then
            ' "100" rather than "31" takes the counter outside "1" to "30", so no branch of this
            ' set matches again and later clicks pass on to the sets below. Because a counter
            ' moves only on a right answer, reaching "100" means every one of the thirty answers
            ' was typed right at some click.
            lbTel4.Text = "100"
            ' Pair 10 is even, so the last right answer of the set shows goed2b, as the right
            ' answers at steps 22, 24, 26 and 28 do.
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "30" And woord10b.Text <> "schoonschrift" Then
            woordx.Text = "schoonschrift" 'goede antwoord
            woordx.Visible = True
            woord10b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            ' A wrong last whole word keeps lbTel4 at "30", so the lbTel5 set stays blocked until
            ' "schoonschrift" is typed exactly.
            fout1a.Visible = True


        ElseIf lbTel5.Text = "1" And woord1.Text = "kerst" Then
            ' This set has the same structure as the lbTel4 set, with other words. It is reached
            ' only when lbTel4 holds none of "1" to "30".
            lbTel5.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" And woord1a.Text = "markt" Then
            ' Example: with lbTel4 at "100" and lbTel5 at "2", a click reads woord1a and advances
            ' only on "markt". lbTel6 to lbTel9 are not looked at on that click, whatever they
            ' hold.
            lbTel5.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" And woord1.Text <> "kerst" Then
            ' This handler never writes the Text of woord1 to woord10b, only their BackColor. If
            ' the lbTel4 set was finished before, woord1 still holds the "melk" that passed step 1
            ' there, unless it was edited since. A click here without retyping then lands in this
            ' wrong branch and shows "kerst".
            woord1.BackColor = Color.LightSkyBlue
            woordx.Text = "kerst"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "2" And woord1a.Text <> "markt" Then
            woord1a.BackColor = Color.LightSkyBlue
            woordx.Text = "kerst markt"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "3" And woord2.Text = "herfst" Then
            ' With k = 2 this set reads woord2 at step 3, woord2a at step 4 and woord2b at step
            ' 22, exactly the boxes the lbTel4 set reads for "dwerg", "muts" and "dwergmuts", only
            ' with other words.
            lbTel5.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" And woord2a.Text = "storm" Then
            lbTel5.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" And woord2.Text <> "herfst" Then
            woord2.BackColor = Color.LightSkyBlue
            woordx.Text = "herfst"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "4" And woord2a.Text <> "storm" Then
            woord2a.BackColor = Color.LightSkyBlue
            woordx.Text = "herfst storm"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "5" And woord3.Text = "borst" Then
            ' Pair 3 here is "borst" and "streek", graded at steps 5 and 6 and joined at step 23
            ' as "borststreek".
            lbTel5.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" And woord3a.Text = "streek" Then
            lbTel5.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" And woord3.Text <> "borst" Then
            woord3.BackColor = Color.LightSkyBlue
            woordx.Text = "borst"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "6" And woord3a.Text <> "streek" Then
            woord3a.BackColor = Color.LightSkyBlue
            woordx.Text = "borst streek"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "7" And woord4.Text = "spring" Then
            ' The same woord4 box held "fruit" for the lbTel4 set at this step number. Here only
            ' "spring" moves the counter from "7" to "8"; "fruit" or any other text takes the
            ' wrong branch below.
            lbTel5.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" And woord4a.Text = "plank" Then
            lbTel5.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" And woord4.Text <> "spring" Then
            woord4.BackColor = Color.LightSkyBlue
            woordx.Text = "spring"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "8" And woord4a.Text <> "plank" Then
            woord4a.BackColor = Color.LightSkyBlue
            woordx.Text = "spring plank"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "9" And woord5.Text = "inkt" Then
            ' Pair 5 of this set, "inkt" and "vlek", uses steps 9 and 10; its whole word
            ' "inktvlek" is graded at step 25.
            lbTel5.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" And woord5a.Text = "vlek" Then
            lbTel5.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" And woord5.Text <> "inkt" Then
            woord5.BackColor = Color.LightSkyBlue
            woordx.Text = "inkt"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "10" And woord5a.Text <> "vlek" Then
            woord5a.BackColor = Color.LightSkyBlue
            woordx.Text = "inkt vlek"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "11" And woord6.Text = "koorts" Then
            ' A right "koorts" sets the counter to "12", so the next click grades woord6a against
            ' "droom" and does not read woord6 again.
            lbTel5.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" And woord6a.Text = "droom" Then
            lbTel5.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" And woord6.Text <> "koorts" Then
            woord6.BackColor = Color.LightSkyBlue
            woordx.Text = "koorts"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "12" And woord6a.Text <> "droom" Then
            woord6a.BackColor = Color.LightSkyBlue
            woordx.Text = "koorts droom"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "13" And woord7.Text = "licht" Then
            ' "licht" is step 13, which is 2·7−1. The second half "straal" follows at step 14 and
            ' the whole "lichtstraal" at step 27.
            lbTel5.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" And woord7a.Text = "straal" Then
            lbTel5.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" And woord7.Text <> "licht" Then
            woord7.BackColor = Color.LightSkyBlue
            woordx.Text = "licht"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "14" And woord7a.Text <> "straal" Then
            woord7a.BackColor = Color.LightSkyBlue
            woordx.Text = "licht straal"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "15" And woord8.Text = "straat" Then
            ' The halves of pair 8, "straat" and "dienst", share no letter where they meet, so the
            ' whole word at step 28 is simply "straatdienst".
            lbTel5.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" And woord8a.Text = "dienst" Then
            lbTel5.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" And woord8.Text <> "straat" Then
            woord8.BackColor = Color.LightSkyBlue
            woordx.Text = "straat"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "16" And woord8a.Text <> "dienst" Then
            woord8a.BackColor = Color.LightSkyBlue
            woordx.Text = "straat dienst"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "17" And woord9.Text = "straf" Then
            ' Pair 9 of this set is "straf" and "schop", asked at steps 17 and 18 and as
            ' "strafschop" at step 29.
            lbTel5.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" And woord9a.Text = "schop" Then
            lbTel5.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" And woord9.Text <> "straf" Then
            woord9.BackColor = Color.LightSkyBlue
            woordx.Text = "straf"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "18" And woord9a.Text <> "schop" Then
            woord9a.BackColor = Color.LightSkyBlue
            woordx.Text = "straf schop"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "19" And woord10.Text = "spreek" Then
            lbTel5.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" And woord10a.Text = "angst" Then
            ' Moving to "21" ends this set's halves round after twenty right halves. From the next
            ' click on, woord1b is graded against "kerstmarkt".
            lbTel5.Text = "21"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" And woord10.Text <> "spreek" Then
            woord10.BackColor = Color.LightSkyBlue
            woordx.Text = "spreek"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "20" And woord10a.Text <> "angst" Then
            woord10a.BackColor = Color.LightSkyBlue
            woordx.Text = "spreek angst"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "21" And woord1b.Text = "kerstmarkt" Then
            ' This is the whole word for pair 1 of this set; "kerst" and "markt" must be typed
            ' together as "kerstmarkt".
            lbTel5.Text = "22"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" And woord1b.Text <> "kerstmarkt" Then
            woordx.Text = "kerstmarkt" 'goede antwoord 
            woordx.Visible = True
            woord1b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "22" And woord2b.Text = "herfststorm" Then
            ' "herfst" ends in "st" and "storm" begins with it, so the joined word is
            ' "herfststorm" with both letter groups kept. Dropping either group gives a different
            ' string and fails this exact test.
            lbTel5.Text = "23"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" And woord2b.Text <> "herfststorm" Then
            woordx.Text = "herfststorm" 'goede antwoord
            woordx.Visible = True
            woord2b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "23" And woord3b.Text = "borststreek" Then
            lbTel5.Text = "24"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" And woord3b.Text <> "borststreek" Then
            woordx.Text = "borststreek" 'goede antwoord
            woordx.Visible = True
            woord3b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "24" And woord4b.Text = "springplank" Then
            lbTel5.Text = "25" ' hij gaat naar de volgende vraag
            ' Unlike step 24 of the lbTel4 set, this right branch leaves woordx as it is, so a
            ' "springplank" shown after a wrong try stays on screen after the right answer.
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" And woord4b.Text <> "springplank" Then
            woordx.Text = "springplank" 'goede antwoord
            woordx.Visible = True
            woord4b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True


        ElseIf lbTel5.Text = "25" And woord5b.Text = "inktvlek" Then
            ' Step 25 of this set needs "inktvlek". Pair 5 is odd, so its right whole word shows
            ' goed1b.
            lbTel5.Text = "26"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" And woord5b.Text <> "inktvlek" Then
            woordx.Text = "inktvlek" 'goede antwoord 
            woordx.Visible = True
            woord5b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "26" And woord6b.Text = "koortsdroom" Then
            lbTel5.Text = "27"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" And woord6b.Text <> "koortsdroom" Then
            woordx.Text = "koortsdroom" 'goede antwoord
            woordx.Visible = True
            woord6b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "27" And woord7b.Text = "lichtstraal" Then
            ' Pair 7's whole word, "lichtstraal", moves the counter from "27" to "28". Three whole
            ' words then remain, at steps 28, 29 and 30.
            lbTel5.Text = "28"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "27" And woord7b.Text <> "lichtstraal" Then
            woordx.Text = "lichtstraal" 'goede antwoord 
            woordx.Visible = True
            woord7b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "28" And woord8b.Text = "straatdienst" Then
            lbTel5.Text = "29"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "28" And woord8b.Text <> "straatdienst" Then
            woordx.Text = "straatdienst" 'goede antwoord
            woordx.Visible = True
            woord8b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "29" And woord9b.Text = "strafschop" Then
            ' "strafschop" at step 29 leaves only "spreekangst" at step 30 before this set reaches
            ' "100".
            lbTel5.Text = "30"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "29" And woord9b.Text <> "strafschop" Then
            woordx.Text = "strafschop" 'goede antwoord 
            woordx.Visible = True
            woord9b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "30" And woord10b.Text = "spreekangst" Then
            ' This is the end marker of the lbTel5 set. From here on, clicks go to lbTel6 or a set
            ' further down.
            lbTel5.Text = "100"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "30" And woord10b.Text <> "spreekangst" Then
            woordx.Text = "spreekangst" 'goede antwoord
            woordx.Visible = True
            woord10b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "1" And woord1.Text = "berg" Then
            ' Set three is reached only when lbTel4 and lbTel5 are both outside "1" to "30".
            ' "melk" and "fruit" also occur in the lbTel4 set, but only one set is graded per
            ' click, so the shared words never meet.
            lbTel6.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" And woord1a.Text = "gids" Then
            ' Pair 1 of this set is "berg" and "gids". The second half is read from woord1a, the
            ' same box the other sets use for their first second half.
            lbTel6.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "1" And woord1.Text <> "berg" Then
            ' Like the first step of the lbTel5 set, this step reads woord1 as earlier sets left
            ' it. After the lbTel5 set, the text that got past its step 1 was "kerst", so an
            ' unedited woord1 takes this wrong branch and shows "berg".
            woord1.BackColor = Color.LightSkyBlue
            woordx.Text = "berg"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "2" And woord1a.Text <> "gids" Then
            woord1a.BackColor = Color.LightSkyBlue
            woordx.Text = "berg gids"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "3" And woord2.Text = "sneeuw" Then
            lbTel6.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" And woord2a.Text = "wit" Then
            ' A right "wit" moves the counter to "5", the first half of pair 3, which in this set
            ' is "fruit" in woord3.
            lbTel6.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" And woord2.Text <> "sneeuw" Then
            woord2.BackColor = Color.LightSkyBlue
            woordx.Text = "sneeuw"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "4" And woord2a.Text <> "wit" Then
            woord2a.BackColor = Color.LightSkyBlue
            woordx.Text = "sneeuw wit"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "5" And woord3.Text = "fruit" Then
            ' "fruit" is pair 3 here, step 5 and box woord3, while the lbTel4 set asks it as pair
            ' 4 at step 7 in woord4. Each set keeps its own step numbers and boxes for a word.
            lbTel6.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" And woord3a.Text = "taart" Then
            lbTel6.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" And woord3.Text <> "fruit" Then
            woord3.BackColor = Color.LightSkyBlue
            woordx.Text = "fruit"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "6" And woord3a.Text <> "taart" Then
            woord3a.BackColor = Color.LightSkyBlue
            woordx.Text = "fruit taart"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "7" And woord4.Text = "kruis" Then
            ' Pair 4, "kruis" and "spin", is graded at steps 7 and 8 and joined as "kruisspin" at
            ' step 24.
            lbTel6.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" And woord4a.Text = "spin" Then
            lbTel6.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" And woord4.Text <> "kruis" Then
            woord4.BackColor = Color.LightSkyBlue
            woordx.Text = "kruis"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "8" And woord4a.Text <> "spin" Then
            woord4a.BackColor = Color.LightSkyBlue
            woordx.Text = "kruis spin"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "9" And woord5.Text = "hand" Then
            ' Step 9 reads woord5 for "hand". The same word returns at step 19 in woord10, and the
            ' two whole words it begins are "handdoek" at step 25 and "handdruk" at step 30.
            lbTel6.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" And woord5a.Text = "doek" Then
            lbTel6.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" And woord5.Text <> "hand" Then
            woord5.BackColor = Color.LightSkyBlue
            woordx.Text = "hand"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "10" And woord5a.Text <> "doek" Then
            woord5a.BackColor = Color.LightSkyBlue
            woordx.Text = "hand doek"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "11" And woord6.Text = "melk" Then
            ' Pair 6 here is "melk" and "koe". The first half is read from woord6 at step 11, not
            ' from woord1 as "melk" is in the lbTel4 set.
            lbTel6.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" And woord6a.Text = "koe" Then
            lbTel6.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" And woord6.Text <> "melk" Then
            woord6.BackColor = Color.LightSkyBlue
            woordx.Text = "melk"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "12" And woord6a.Text <> "koe" Then
            woord6a.BackColor = Color.LightSkyBlue
            woordx.Text = "melk koe"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "13" And woord7.Text = "voor" Then
            ' With k = 7 the steps are 13 for "voor", 14 for "rang" and 27 for "voorrang".
            lbTel6.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" And woord7a.Text = "rang" Then
            lbTel6.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" And woord7.Text <> "voor" Then
            woord7.BackColor = Color.LightSkyBlue
            woordx.Text = "voor"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "14" And woord7a.Text <> "rang" Then
            woord7a.BackColor = Color.LightSkyBlue
            woordx.Text = "voor rang"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "15" And woord8.Text = "muis" Then
            ' Pair 8 is "muis" and "stil", asked at steps 15 and 16. A wrong "stil" shows "muis
            ' stil" in woordx; the whole word at step 28 is "muisstil".
            lbTel6.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" And woord8a.Text = "stil" Then
            lbTel6.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" And woord8.Text <> "muis" Then
            woord8.BackColor = Color.LightSkyBlue
            woordx.Text = "muis"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "16" And woord8a.Text <> "stil" Then
            woord8a.BackColor = Color.LightSkyBlue
            woordx.Text = "muis stil"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "17" And woord9.Text = "fluit" Then
            ' "fluit" is step 17, the first half of pair 9. The counter reaches "19" only after
            ' "toon" is typed right as well.
            lbTel6.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" And woord9a.Text = "toon" Then
            lbTel6.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" And woord9.Text <> "fluit" Then
            woord9.BackColor = Color.LightSkyBlue
            woordx.Text = "fluit"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "18" And woord9a.Text <> "toon" Then
            woord9a.BackColor = Color.LightSkyBlue
            woordx.Text = "fluit toon"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "19" And woord10.Text = "hand" Then
            ' "hand" is also the first half at step 9 of this set. Each step reads its own box,
            ' woord5 there and woord10 here, so the repeated word causes no clash.
            lbTel6.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" And woord10a.Text = "druk" Then
            ' After "druk" the counter is "21", so the next click of this set grades woord1b
            ' against "berggids", and no half box is read again.
            lbTel6.Text = "21"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" And woord10.Text <> "hand" Then
            woord10.BackColor = Color.LightSkyBlue
            woordx.Text = "hand"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "20" And woord10a.Text <> "druk" Then
            woord10a.BackColor = Color.LightSkyBlue
            woordx.Text = "hand druk"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "21" And woord1b.Text = "berggids" Then
            ' "berg" ends and "gids" begins with g, so the whole word has a double g. Any spelling
            ' with one g takes the wrong branch.
            lbTel6.Text = "22"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" And woord1b.Text <> "berggids" Then
            woordx.Text = "berggids" 'goede antwoord 
            woordx.Visible = True
            woord1b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "22" And woord2b.Text = "sneeuwwit" Then
            ' Joining the halves keeps both letters where they meet: "sneeuw" and "wit" give
            ' "sneeuwwit". A single w takes the wrong branch.
            lbTel6.Text = "23"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" And woord2b.Text <> "sneeuwwit" Then
            woordx.Text = "sneeuwwit" 'goede antwoord
            woordx.Visible = True
            woord2b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "23" And woord3b.Text = "fruittaart" Then
            ' "fruit" and "taart" meet on t, giving "fruittaart" with a double t as the only
            ' accepted spelling.
            lbTel6.Text = "24"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" And woord3b.Text <> "fruittaart" Then
            woordx.Text = "fruittaart" 'goede antwoord
            woordx.Visible = True
            woord3b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "24" And woord4b.Text = "kruisspin" Then
            lbTel6.Text = "25" ' hij gaat naar de volgende vraag
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" And woord4b.Text <> "kruisspin" Then
            woordx.Text = "kruisspin" 'goede antwoord
            woordx.Visible = True
            woord4b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True


        ElseIf lbTel6.Text = "25" And woord5b.Text = "handdoek" Then
            ' "hand" and "doek" join to "handdoek" with a double d. When woord5a was wrong in the
            ' halves round, woordx showed them apart as "hand doek".
            lbTel6.Text = "26"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" And woord5b.Text <> "handdoek" Then
            woordx.Text = "handdoek" 'goede antwoord 
            woordx.Visible = True
            woord5b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "26" And woord6b.Text = "melkkoe" Then
            ' "melk" and "koe" join to "melkkoe" with a double k; the check accepts only that
            ' exact string.
            lbTel6.Text = "27"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" And woord6b.Text <> "melkkoe" Then
            woordx.Text = "melkkoe" 'goede antwoord
            woordx.Visible = True
            woord6b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "27" And woord7b.Text = "voorrang" Then
            ' Step 27 needs "voorrang": "voor" and "rang" with the r written twice.
            lbTel6.Text = "28"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "27" And woord7b.Text <> "voorrang" Then
            woordx.Text = "voorrang" 'goede antwoord 
            woordx.Visible = True
            woord7b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "28" And woord8b.Text = "muisstil" Then
            ' "muis" and "stil" join to "muisstil" with a double s; the counter then moves to
            ' "29".
            lbTel6.Text = "29"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" And woord8b.Text <> "muisstil" Then
            woordx.Text = "muisstil" 'goede antwoord
            woordx.Visible = True
            woord8b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "29" And woord9b.Text = "fluittoon" Then
            ' "fluit" and "toon" join with a double t as "fluittoon". This right answer leaves
            ' only "handdruk" for step 30.
            lbTel6.Text = "30"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "29" And woord9b.Text <> "fluittoon" Then
            woordx.Text = "fluittoon" 'goede antwoord 
            woordx.Visible = True
            woord9b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "30" And woord10b.Text = "handdruk" Then
            ' This is the end marker of the lbTel6 set. Later clicks reach the lbTel7 set when its
            ' counter is in range.
            lbTel6.Text = "100"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "30" And woord10b.Text <> "handdruk" Then
            ' A wrong last whole word holds lbTel6 at "30", so the lbTel7 set below gets no click
            ' until woord10b holds exactly "handdruk".
            woordx.Text = "handdruk" 'goede antwoord
            woordx.Visible = True
            woord10b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "1" And woord1.Text = "melk" Then
            ' This set repeats the words and checks of the lbTel4 set step for step. An edit to
            ' one list is not carried over to the other, so the two must be changed together to
            ' stay alike. It is reached only when lbTel4, lbTel5 and lbTel6 all hold none of "1"
            ' to "30".
            lbTel7.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "2" And woord1a.Text = "fles" Then
            lbTel7.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "1" And woord1.Text <> "melk" Then
            ' After the lbTel6 set, the text that passed its step 1 in woord1 was "berg". Unless
            ' woord1 was retyped, a first click here lands in this branch and shows "melk" in
            ' woordx.
            woord1.BackColor = Color.LightSkyBlue
            woordx.Text = "melk"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "2" And woord1a.Text <> "fles" Then
            woord1a.BackColor = Color.LightSkyBlue
            woordx.Text = "melk fles"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "3" And woord2.Text = "dwerg" Then
            ' Pair 2 again reads woord2 for "dwerg" and woord2a for "muts", the same boxes and
            ' words as the lbTel4 set uses at the same step numbers.
            lbTel7.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" And woord2a.Text = "muts" Then
            lbTel7.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" And woord2.Text <> "dwerg" Then
            woord2.BackColor = Color.LightSkyBlue
            woordx.Text = "dwerg"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "4" And woord2a.Text <> "muts" Then
            woord2a.BackColor = Color.LightSkyBlue
            woordx.Text = "dwerg muts"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "5" And woord3.Text = "fiets" Then
            ' The step numbers of every pair match the lbTel4 set, so 2k−1, 2k and 20+k hold here
            ' too: "fiets" is pair 3 at step 5.
            lbTel7.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" And woord3a.Text = "pomp" Then
            lbTel7.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" And woord3.Text <> "fiets" Then
            woord3.BackColor = Color.LightSkyBlue
            woordx.Text = "fiets"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "6" And woord3a.Text <> "pomp" Then
            woord3a.BackColor = Color.LightSkyBlue
            woordx.Text = "fiets pomp"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "7" And woord4.Text = "fruit" Then
            ' Here "fruit" is read from woord4 at step 7, while the lbTel6 and lbTel9 sets read it
            ' from woord3 at step 5.
            lbTel7.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" And woord4a.Text = "schaal" Then
            lbTel7.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" And woord4.Text <> "fruit" Then
            woord4.BackColor = Color.LightSkyBlue
            woordx.Text = "fruit"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "8" And woord4a.Text <> "schaal" Then
            woord4a.BackColor = Color.LightSkyBlue
            woordx.Text = "fruit schaal"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "9" And woord5.Text = "nacht" Then
            ' Pair 5 of this set is again "nacht" and "rust", at steps 9, 10 and 25.
            lbTel7.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" And woord5a.Text = "rust" Then
            lbTel7.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" And woord5.Text <> "nacht" Then
            woord5.BackColor = Color.LightSkyBlue
            woordx.Text = "nacht"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "10" And woord5a.Text <> "rust" Then
            woord5a.BackColor = Color.LightSkyBlue
            woordx.Text = "nacht rust"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "11" And woord6.Text = "zwem" Then
            ' A right "zwem" moves the counter to "12". goed1a and goedx may already be visible
            ' from earlier sets, since nothing in this handler hides them, so the marks look the
            ' same before and after.
            lbTel7.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" And woord6a.Text = "broek" Then
            lbTel7.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11" And woord6.Text <> "zwem" Then
            woord6.BackColor = Color.LightSkyBlue
            woordx.Text = "zwem"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "12" And woord6a.Text <> "broek" Then
            woord6a.BackColor = Color.LightSkyBlue
            woordx.Text = "zwem broek"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "13" And woord7.Text = "verf" Then
            ' Pair 7 starts with "verf" at step 13; the whole "verfkwast" is not asked until step
            ' 27.
            lbTel7.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" And woord7a.Text = "kwast" Then
            lbTel7.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" And woord7.Text <> "verf" Then
            woord7.BackColor = Color.LightSkyBlue
            woordx.Text = "verf"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "14" And woord7a.Text <> "kwast" Then
            woord7a.BackColor = Color.LightSkyBlue
            woordx.Text = "verf kwast"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "15" And woord8.Text = "vilt" Then
            lbTel7.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" And woord8a.Text = "stift" Then
            lbTel7.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" And woord8.Text <> "vilt" Then
            woord8.BackColor = Color.LightSkyBlue
            woordx.Text = "vilt"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "16" And woord8a.Text <> "stift" Then
            woord8a.BackColor = Color.LightSkyBlue
            woordx.Text = "vilt stift"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "17" And woord9.Text = "klets" Then
            ' Step 17 reads woord9 for "klets". "klets" and "praat" join without any doubled
            ' letter as "kletspraat" at step 29.
            lbTel7.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" And woord9a.Text = "praat" Then
            lbTel7.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" And woord9.Text <> "klets" Then
            woord9.BackColor = Color.LightSkyBlue
            woordx.Text = "klets"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "18" And woord9a.Text <> "praat" Then
            woord9a.BackColor = Color.LightSkyBlue
            woordx.Text = "klets praat"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "19" And woord10.Text = "schoon" Then
            lbTel7.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" And woord10a.Text = "schrift" Then
            ' Reaching "21" here means all twenty halves of this set were typed right. The
            ' whole-word round of the lbTel7 set then runs from woord1b to woord10b.
            lbTel7.Text = "21"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" And woord10.Text <> "schoon" Then
            woord10.BackColor = Color.LightSkyBlue
            woordx.Text = "schoon"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "20" And woord10a.Text <> "schrift" Then
            woord10a.BackColor = Color.LightSkyBlue
            woordx.Text = "schoon schrift"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "21" And woord1b.Text = "melkfles" Then
            ' woord1b is never written here, so it may still hold "berggids" from the lbTel6 set's
            ' whole-word round. In that case the click takes the wrong branch below and shows
            ' "melkfles".
            lbTel7.Text = "22"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "21" And woord1b.Text <> "melkfles" Then
            woordx.Text = "melkfles" 'goede antwoord 
            woordx.Visible = True
            woord1b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "22" And woord2b.Text = "dwergmuts" Then
            lbTel7.Text = "23"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22" And woord2b.Text <> "dwergmuts" Then
            woordx.Text = "dwergmuts" 'goede antwoord
            woordx.Visible = True
            woord2b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "23" And woord3b.Text = "fietspomp" Then
            ' Pair 3, "fietspomp", at step 23 shows goed1b, like every odd pair in this round.
            lbTel7.Text = "24"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "23" And woord3b.Text <> "fietspomp" Then
            woordx.Text = "fietspomp" 'goede antwoord
            woordx.Visible = True
            woord3b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "24" And woord4b.Text = "fruitschaal" Then
            lbTel7.Text = "25" ' hij gaat naar de volgende vraag
            ' As at step 24 of the lbTel4 set, a right answer here also hides woordx.
            woordx.Visible = False
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24" And woord4b.Text <> "fruitschaal" Then
            woordx.Text = "fruitschaal" 'goede antwoord
            woordx.Visible = True
            woord4b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True


        ElseIf lbTel7.Text = "25" And woord5b.Text = "nachtrust" Then
            ' "nachtrust" at step 25 is read from woord5b. A wrong try shows it in woordx, which
            ' this right branch does not hide.
            lbTel7.Text = "26"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "25" And woord5b.Text <> "nachtrust" Then
            woordx.Text = "nachtrust" 'goede antwoord 
            woordx.Visible = True
            woord5b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "26" And woord6b.Text = "zwembroek" Then
            lbTel7.Text = "27"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "26" And woord6b.Text <> "zwembroek" Then
            woordx.Text = "zwembroek" 'goede antwoord
            woordx.Visible = True
            woord6b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "27" And woord7b.Text = "verfkwast" Then
            lbTel7.Text = "28"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "27" And woord7b.Text <> "verfkwast" Then
            woordx.Text = "verfkwast" 'goede antwoord 
            woordx.Visible = True
            woord7b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "28" And woord8b.Text = "viltstift" Then
            lbTel7.Text = "29"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "28" And woord8b.Text <> "viltstift" Then
            woordx.Text = "viltstift" 'goede antwoord
            woordx.Visible = True
            woord8b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "29" And woord9b.Text = "kletspraat" Then
            ' Step 29 needs "kletspraat". The right answer after this one ends the set and is the
            ' only step that writes lbTel1.
            lbTel7.Text = "30"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "29" And woord9b.Text <> "kletspraat" Then
            woordx.Text = "kletspraat" 'goede antwoord 
            woordx.Visible = True
            woord9b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel7.Text = "30" And woord10b.Text = "schoonschrift" Then
            ' Only this last right answer of the lbTel7 set also writes lbTel1; the other five
            ' sets end at "100" without touching it.
            lbTel7.Text = "100"
            ' lbTel1 is not tested anywhere in this handler, so this value does not change which
            ' branch a later click takes.
            lbTel1.Text = "201"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "30" And woord10b.Text <> "schoonschrift" Then
            ' A wrong "schoonschrift" keeps lbTel7 at "30", and lbTel1 is left as it was.
            woordx.Text = "schoonschrift" 'goede antwoord
            woordx.Visible = True
            woord10b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "1" And woord1.Text = "kerst" Then
            ' This set repeats the lbTel5 set word for word and step for step, and an edit to one
            ' list does not reach the other. It is graded only when lbTel4 to lbTel7 are all
            ' outside "1" to "30".
            lbTel8.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2" And woord1a.Text = "markt" Then
            ' This step needs lbTel4 to lbTel7 all outside "1" to "30". woord1a must hold "markt",
            ' as at step 2 of the lbTel5 set.
            lbTel8.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "1" And woord1.Text <> "kerst" Then
            ' After the lbTel7 set, woord1 held "melk" when it passed step 1 there, so a first
            ' click here without retyping shows "kerst" in woordx.
            woord1.BackColor = Color.LightSkyBlue
            woordx.Text = "kerst"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "2" And woord1a.Text <> "markt" Then
            woord1a.BackColor = Color.LightSkyBlue
            woordx.Text = "kerst markt"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "3" And woord2.Text = "herfst" Then
            ' "herfst" is step 3, read from woord2. The counter stays at "3" until this exact text
            ' is typed.
            lbTel8.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "4" And woord2a.Text = "storm" Then
            lbTel8.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "3" And woord2.Text <> "herfst" Then
            woord2.BackColor = Color.LightSkyBlue
            woordx.Text = "herfst"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "4" And woord2a.Text <> "storm" Then
            woord2a.BackColor = Color.LightSkyBlue
            woordx.Text = "herfst storm"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "5" And woord3.Text = "borst" Then
            ' Pair 3, "borst" and "streek", is graded at steps 5, 6 and 23, as in the lbTel5 set.
            lbTel8.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6" And woord3a.Text = "streek" Then
            lbTel8.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" And woord3.Text <> "borst" Then
            woord3.BackColor = Color.LightSkyBlue
            woordx.Text = "borst"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "6" And woord3a.Text <> "streek" Then
            woord3a.BackColor = Color.LightSkyBlue
            woordx.Text = "borst streek"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "7" And woord4.Text = "spring" Then
            lbTel8.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" And woord4a.Text = "plank" Then
            lbTel8.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "7" And woord4.Text <> "spring" Then
            woord4.BackColor = Color.LightSkyBlue
            woordx.Text = "spring"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "8" And woord4a.Text <> "plank" Then
            woord4a.BackColor = Color.LightSkyBlue
            woordx.Text = "spring plank"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "9" And woord5.Text = "inkt" Then
            ' "inkt" is step 9. Its pair shows as "inkt vlek" when woord5a is wrong, and must be
            ' "inktvlek" at step 25.
            lbTel8.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "10" And woord5a.Text = "vlek" Then
            lbTel8.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "9" And woord5.Text <> "inkt" Then
            woord5.BackColor = Color.LightSkyBlue
            woordx.Text = "inkt"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "10" And woord5a.Text <> "vlek" Then
            woord5a.BackColor = Color.LightSkyBlue
            woordx.Text = "inkt vlek"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "11" And woord6.Text = "koorts" Then
            lbTel8.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12" And woord6a.Text = "droom" Then
            lbTel8.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11" And woord6.Text <> "koorts" Then
            woord6.BackColor = Color.LightSkyBlue
            woordx.Text = "koorts"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "12" And woord6a.Text <> "droom" Then
            woord6a.BackColor = Color.LightSkyBlue
            woordx.Text = "koorts droom"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "13" And woord7.Text = "licht" Then
            lbTel8.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" And woord7a.Text = "straal" Then
            lbTel8.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" And woord7.Text <> "licht" Then
            woord7.BackColor = Color.LightSkyBlue
            woordx.Text = "licht"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "14" And woord7a.Text <> "straal" Then
            woord7a.BackColor = Color.LightSkyBlue
            woordx.Text = "licht straal"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "15" And woord8.Text = "straat" Then
            ' Pair 8 begins with "straat" at step 15. A click with any other text, including an
            ' empty box, keeps the counter at "15".
            lbTel8.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "16" And woord8a.Text = "dienst" Then
            lbTel8.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" And woord8.Text <> "straat" Then
            woord8.BackColor = Color.LightSkyBlue
            woordx.Text = "straat"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "16" And woord8a.Text <> "dienst" Then
            woord8a.BackColor = Color.LightSkyBlue
            woordx.Text = "straat dienst"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "17" And woord9.Text = "straf" Then
            ' "straf" and "schop" are steps 17 and 18. The whole-word round starts only after pair
            ' 10 is done as well.
            lbTel8.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "18" And woord9a.Text = "schop" Then
            lbTel8.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "17" And woord9.Text <> "straf" Then
            woord9.BackColor = Color.LightSkyBlue
            woordx.Text = "straf"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "18" And woord9a.Text <> "schop" Then
            woord9a.BackColor = Color.LightSkyBlue
            woordx.Text = "straf schop"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "19" And woord10.Text = "spreek" Then
            lbTel8.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "20" And woord10a.Text = "angst" Then
            ' The twentieth right half sets lbTel8 to "21". From the next click on, woord1b must
            ' hold "kerstmarkt".
            lbTel8.Text = "21"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "19" And woord10.Text <> "spreek" Then
            woord10.BackColor = Color.LightSkyBlue
            woordx.Text = "spreek"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "20" And woord10a.Text <> "angst" Then
            woord10a.BackColor = Color.LightSkyBlue
            woordx.Text = "spreek angst"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "21" And woord1b.Text = "kerstmarkt" Then
            lbTel8.Text = "22"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "21" And woord1b.Text <> "kerstmarkt" Then
            woordx.Text = "kerstmarkt" 'goede antwoord 
            woordx.Visible = True
            woord1b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "22" And woord2b.Text = "herfststorm" Then
            ' "herfststorm" is the second whole word. Pair 2 is even, so goed2b appears.
            lbTel8.Text = "23"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "22" And woord2b.Text <> "herfststorm" Then
            woordx.Text = "herfststorm" 'goede antwoord
            woordx.Visible = True
            woord2b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "23" And woord3b.Text = "borststreek" Then
            lbTel8.Text = "24"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "23" And woord3b.Text <> "borststreek" Then
            woordx.Text = "borststreek" 'goede antwoord
            woordx.Visible = True
            woord3b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "24" And woord4b.Text = "springplank" Then
            lbTel8.Text = "25" ' hij gaat naar de volgende vraag
            ' As in the lbTel5 set, this right branch at step 24 does not hide woordx.
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "24" And woord4b.Text <> "springplank" Then
            woordx.Text = "springplank" 'goede antwoord
            woordx.Visible = True
            woord4b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True


        ElseIf lbTel8.Text = "25" And woord5b.Text = "inktvlek" Then
            lbTel8.Text = "26"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "25" And woord5b.Text <> "inktvlek" Then
            woordx.Text = "inktvlek" 'goede antwoord 
            woordx.Visible = True
            woord5b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "26" And woord6b.Text = "koortsdroom" Then
            ' "koortsdroom" at step 26 joins "koorts" and "droom" with no letter shared where they
            ' meet.
            lbTel8.Text = "27"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "26" And woord6b.Text <> "koortsdroom" Then
            woordx.Text = "koortsdroom" 'goede antwoord
            woordx.Visible = True
            woord6b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "27" And woord7b.Text = "lichtstraal" Then
            lbTel8.Text = "28"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "27" And woord7b.Text <> "lichtstraal" Then
            woordx.Text = "lichtstraal" 'goede antwoord 
            woordx.Visible = True
            woord7b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "28" And woord8b.Text = "straatdienst" Then
            ' "straatdienst" at step 28 moves the counter to "29", leaving two whole words, at
            ' steps 29 and 30.
            lbTel8.Text = "29"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "28" And woord8b.Text <> "straatdienst" Then
            woordx.Text = "straatdienst" 'goede antwoord
            woordx.Visible = True
            woord8b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "29" And woord9b.Text = "strafschop" Then
            lbTel8.Text = "30"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "29" And woord9b.Text <> "strafschop" Then
            woordx.Text = "strafschop" 'goede antwoord 
            woordx.Visible = True
            woord9b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel8.Text = "30" And woord10b.Text = "spreekangst" Then
            ' This is the end marker of the lbTel8 set; only the lbTel9 set remains below it in
            ' the chain.
            lbTel8.Text = "100"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "30" And woord10b.Text <> "spreekangst" Then
            ' A wrong "spreekangst" keeps lbTel8 at "30", so the lbTel9 set stays blocked.
            woordx.Text = "spreekangst" 'goede antwoord
            woordx.Visible = True
            woord10b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "1" And woord1.Text = "berg" Then
            ' This set repeats the lbTel6 set word for word. It is the last set in the chain, so
            ' it is graded only when lbTel4 to lbTel8 are all outside "1" to "30".
            lbTel9.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "2" And woord1a.Text = "gids" Then
            ' With lbTel4 to lbTel8 all outside "1" to "30", this step reads woord1a and needs
            ' "gids", as step 2 of the lbTel6 set does.
            lbTel9.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "1" And woord1.Text <> "berg" Then
            ' After the lbTel8 set, the text that passed its step 1 in woord1 was "kerst". A first
            ' click here without retyping shows "berg".
            woord1.BackColor = Color.LightSkyBlue
            woordx.Text = "berg"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "2" And woord1a.Text <> "gids" Then
            woord1a.BackColor = Color.LightSkyBlue
            woordx.Text = "berg gids"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "3" And woord2.Text = "sneeuw" Then
            lbTel9.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "4" And woord2a.Text = "wit" Then
            ' "wit" at step 4 moves the counter to "5"; the whole "sneeuwwit" is asked at step 22.
            lbTel9.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "3" And woord2.Text <> "sneeuw" Then
            woord2.BackColor = Color.LightSkyBlue
            woordx.Text = "sneeuw"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "4" And woord2a.Text <> "wit" Then
            woord2a.BackColor = Color.LightSkyBlue
            woordx.Text = "sneeuw wit"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "5" And woord3.Text = "fruit" Then
            ' "fruit" is read from woord3 at step 5 in this set, the same as in the lbTel6 set.
            lbTel9.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "6" And woord3a.Text = "taart" Then
            lbTel9.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "5" And woord3.Text <> "fruit" Then
            woord3.BackColor = Color.LightSkyBlue
            woordx.Text = "fruit"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "6" And woord3a.Text <> "taart" Then
            woord3a.BackColor = Color.LightSkyBlue
            woordx.Text = "fruit taart"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "7" And woord4.Text = "kruis" Then
            lbTel9.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "8" And woord4a.Text = "spin" Then
            lbTel9.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "7" And woord4.Text <> "kruis" Then
            woord4.BackColor = Color.LightSkyBlue
            woordx.Text = "kruis"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "8" And woord4a.Text <> "spin" Then
            woord4a.BackColor = Color.LightSkyBlue
            woordx.Text = "kruis spin"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "9" And woord5.Text = "hand" Then
            ' "hand" is step 9 in woord5, with "doek" at step 10. The other "hand" pair follows at
            ' steps 19 and 20.
            lbTel9.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "10" And woord5a.Text = "doek" Then
            lbTel9.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "9" And woord5.Text <> "hand" Then
            woord5.BackColor = Color.LightSkyBlue
            woordx.Text = "hand"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "10" And woord5a.Text <> "doek" Then
            woord5a.BackColor = Color.LightSkyBlue
            woordx.Text = "hand doek"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "11" And woord6.Text = "melk" Then
            ' "melk" is step 11 in woord6 and "koe" step 12; the whole word "melkkoe" comes at
            ' step 26.
            lbTel9.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "12" And woord6a.Text = "koe" Then
            lbTel9.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "11" And woord6.Text <> "melk" Then
            woord6.BackColor = Color.LightSkyBlue
            woordx.Text = "melk"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "12" And woord6a.Text <> "koe" Then
            woord6a.BackColor = Color.LightSkyBlue
            woordx.Text = "melk koe"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "13" And woord7.Text = "voor" Then
            lbTel9.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "14" And woord7a.Text = "rang" Then
            lbTel9.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "13" And woord7.Text <> "voor" Then
            woord7.BackColor = Color.LightSkyBlue
            woordx.Text = "voor"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "14" And woord7a.Text <> "rang" Then
            woord7a.BackColor = Color.LightSkyBlue
            woordx.Text = "voor rang"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "15" And woord8.Text = "muis" Then
            lbTel9.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "16" And woord8a.Text = "stil" Then
            lbTel9.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "15" And woord8.Text <> "muis" Then
            woord8.BackColor = Color.LightSkyBlue
            woordx.Text = "muis"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "16" And woord8a.Text <> "stil" Then
            woord8a.BackColor = Color.LightSkyBlue
            woordx.Text = "muis stil"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "17" And woord9.Text = "fluit" Then
            ' "fluit" is step 17. A right "toon" at step 18 then takes the counter to "19", the
            ' last pair of halves.
            lbTel9.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "18" And woord9a.Text = "toon" Then
            lbTel9.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "17" And woord9.Text <> "fluit" Then
            woord9.BackColor = Color.LightSkyBlue
            woordx.Text = "fluit"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "18" And woord9a.Text <> "toon" Then
            woord9a.BackColor = Color.LightSkyBlue
            woordx.Text = "fluit toon"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "19" And woord10.Text = "hand" Then
            lbTel9.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "20" And woord10a.Text = "druk" Then
            ' The counter reaches "21" after twenty right halves, and the whole-word round starts
            ' with "berggids" in woord1b.
            lbTel9.Text = "21"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "19" And woord10.Text <> "hand" Then
            woord10.BackColor = Color.LightSkyBlue
            woordx.Text = "hand"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "20" And woord10a.Text <> "druk" Then
            woord10a.BackColor = Color.LightSkyBlue
            woordx.Text = "hand druk"
            woordx.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "21" And woord1b.Text = "berggids" Then
            ' "berggids" at step 21 shows goed1b, since pair 1 is odd.
            lbTel9.Text = "22"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "21" And woord1b.Text <> "berggids" Then
            woordx.Text = "berggids" 'goede antwoord 
            woordx.Visible = True
            woord1b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "22" And woord2b.Text = "sneeuwwit" Then
            lbTel9.Text = "23"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "22" And woord2b.Text <> "sneeuwwit" Then
            woordx.Text = "sneeuwwit" 'goede antwoord
            woordx.Visible = True
            woord2b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "23" And woord3b.Text = "fruittaart" Then
            lbTel9.Text = "24"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "23" And woord3b.Text <> "fruittaart" Then
            woordx.Text = "fruittaart" 'goede antwoord
            woordx.Visible = True
            woord3b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "24" And woord4b.Text = "kruisspin" Then
            lbTel9.Text = "25" ' hij gaat naar de volgende vraag
            ' "kruis" and "spin" join to "kruisspin" with a double s, and only that spelling
            ' advances the counter to "25".
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "24" And woord4b.Text <> "kruisspin" Then
            woordx.Text = "kruisspin" 'goede antwoord
            woordx.Visible = True
            woord4b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True


        ElseIf lbTel9.Text = "25" And woord5b.Text = "handdoek" Then
            ' "handdoek" at step 25; pair 5 is odd, so the mark is goed1b.
            lbTel9.Text = "26"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "25" And woord5b.Text <> "handdoek" Then
            woordx.Text = "handdoek" 'goede antwoord 
            woordx.Visible = True
            woord5b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "26" And woord6b.Text = "melkkoe" Then
            lbTel9.Text = "27"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "26" And woord6b.Text <> "melkkoe" Then
            woordx.Text = "melkkoe" 'goede antwoord
            woordx.Visible = True
            woord6b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "27" And woord7b.Text = "voorrang" Then
            ' "voorrang" at step 27 moves the counter to "28", three whole words before "100".
            lbTel9.Text = "28"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "27" And woord7b.Text <> "voorrang" Then
            woordx.Text = "voorrang" 'goede antwoord 
            woordx.Visible = True
            woord7b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "28" And woord8b.Text = "muisstil" Then
            lbTel9.Text = "29"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "28" And woord8b.Text <> "muisstil" Then
            woordx.Text = "muisstil" 'goede antwoord
            woordx.Visible = True
            woord8b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "29" And woord9b.Text = "fluittoon" Then
            ' "fluittoon" at step 29 leaves "handdruk" as the last whole word in the chain.
            lbTel9.Text = "30"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "29" And woord9b.Text <> "fluittoon" Then
            woordx.Text = "fluittoon" 'goede antwoord
            woordx.Visible = True
            woord9b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel9.Text = "30" And woord10b.Text = "handdruk" Then
            ' Once every counter from lbTel4 to lbTel9 is outside "1" to "30", no branch matches
            ' and a click only enables Timer80.
            lbTel9.Text = "100"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "30" And woord10b.Text <> "handdruk" Then
            ' A wrong last whole word keeps lbTel9 at "30", so this set cannot reach "100" until
            ' "handdruk" is typed exactly.
            woordx.Text = "handdruk" 'goede antwoord
            woordx.Visible = True
            woord10b.BackColor = Color.LightSkyBlue
            foutx.Visible = True
            fout1a.Visible = True

        End If


    End Sub
End Class
