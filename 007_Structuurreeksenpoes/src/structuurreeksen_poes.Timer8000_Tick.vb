' Moves a Dutch first-letter exercise on to its next step after each feedback pause. There are six
' series: in three the pupil looks at the word and in three the pupil listens to it. All state is
' held in form controls. The six counter labels lbTel1..lbTel6 choose the series and the word, and
' op and Totaal carry the score. On each tick the handler hides the feedback and clears the answer
' buttons when a new word starts. It then loads eight candidate first letters, their endings and
' the target word woord, plus an mp3 for the listen series. When a counter reaches "101", it
' decides pass or fail, fills the evaluation panel and passes the result to resultaat_invoegen.
Partial Public Class structuurreeksen_poes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One-shot handler: the timer switches itself off first, so each feedback pause runs this step
    ''' only once. It then moves on to the next word or, once a series is complete, to the
    ''' evaluation.
    ''' </summary>
    Private Sub Timer8000_Tick(sender As Object, e As EventArgs) Handles Timer8000.Tick
        ' Nothing in this handler sets Enabled back to True, so the pause timer stays off until it
        ' is started again for the next answer.
        Timer8000.Enabled = False
        ' Only one of the two feedback images is expected to be up. goed3 belongs to the look
        ' series and goed4 to the listen series, so the prompt set here tells the pupil what to do
        ' next in that mode.
        If goed3.Visible = True Then
            goed3.Visible = False
            ' The prompt is rebuilt from tbNaam.Text on every tick, so the current contents of
            ' that box are always what the pupil sees in the sentence.
            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " + tbNaam.Text + " !"
        ElseIf goed4.Visible = True Then
            ' In the listen series the player control is shown again and the pupil is told to
            ' press its play triangle, because the word is heard rather than shown.
            goed4.Visible = False
            ' audio is only made visible here; the URL for the next word is assigned further down
            ' in this same tick, after woord has been chosen.
            audio.Visible = True
            raad0.Text = tbNaam.Text + ", klik  op  de  wit-te  drie-hoek."
        End If

        ' The six counters lbTel1..lbTel6 belong to the six series; their numbers match the labels
        ' stored further down. A value ending in 1 (11 through 91) marks the start of a new word.
        ' At such a point the eight letter buttons are cleared, so no answer from the previous
        ' word stays on screen.
        If (lbTel1.Text) = "11" Or
           (lbTel1.Text) = "21" Or
           (lbTel1.Text) = "31" Or
           (lbTel1.Text) = "41" Or
           (lbTel1.Text) = "51" Or
           (lbTel1.Text) = "61" Or
           (lbTel1.Text) = "71" Or
           (lbTel1.Text) = "81" Or
           (lbTel1.Text) = "91" Or
           (lbTel2.Text) = "11" Or
           (lbTel2.Text) = "21" Or
           (lbTel2.Text) = "31" Or
           (lbTel2.Text) = "41" Or
           (lbTel2.Text) = "51" Or
           (lbTel2.Text) = "61" Or
           (lbTel2.Text) = "71" Or
           (lbTel2.Text) = "81" Or
           (lbTel2.Text) = "91" Or
           (lbTel3.Text) = "11" Or
           (lbTel3.Text) = "21" Or
           (lbTel3.Text) = "31" Or
           (lbTel3.Text) = "41" Or
           (lbTel3.Text) = "51" Or
           (lbTel3.Text) = "61" Or
           (lbTel3.Text) = "71" Or
           (lbTel3.Text) = "81" Or
           (lbTel3.Text) = "91" Or
           (lbTel4.Text) = "11" Or
           (lbTel4.Text) = "21" Or
           (lbTel4.Text) = "31" Or
           (lbTel4.Text) = "41" Or
           (lbTel4.Text) = "51" Or
           (lbTel4.Text) = "61" Or
           (lbTel4.Text) = "71" Or
           (lbTel4.Text) = "81" Or
           (lbTel4.Text) = "91" Or
           (lbTel5.Text) = "11" Or
           (lbTel5.Text) = "21" Or
           (lbTel5.Text) = "31" Or
           (lbTel5.Text) = "41" Or
           (lbTel5.Text) = "51" Or
           (lbTel5.Text) = "61" Or
           (lbTel5.Text) = "71" Or
           (lbTel5.Text) = "81" Or
           (lbTel5.Text) = "91" Or
           (lbTel6.Text) = "11" Or
           (lbTel6.Text) = "21" Or
           (lbTel6.Text) = "31" Or
           (lbTel6.Text) = "41" Or
           (lbTel6.Text) = "51" Or
           (lbTel6.Text) = "61" Or
           (lbTel6.Text) = "71" Or
           (lbTel6.Text) = "81" Or
           (lbTel6.Text) = "91" Then
            ' Steps 71, 81 and 91 also reach this clearing, but none of the letter, woord or audio
            ' blocks below tests those values, so the letters, endings, woord and audio.URL from
            ' the last matching step stay in place.
            b1.Text = ""
            b2.Text = ""
            b3.Text = ""
            b4.Text = ""
            b5.Text = ""
            b6.Text = ""
            b7.Text = ""
            b8.Text = ""
        End If

        ' Letter choices for series 1 and 4, which use the same word list. lb1..lb8 hold the eight
        ' candidate first letters and r1..r8 the rest of the word shown after each candidate.
        ' Example at step 11: lb8 "b" plus r8 "o e n" gives "b o e n", which matches woord; lb1
        ' "t" gives "t o e n". The position of the correct letter changes per word (lb8 here, lb7
        ' at step 21).
        If (lbTel1.Text) = "11" Or (lbTel4.Text) = "11" Then
            lb1.Text = "t"
            lb2.Text = "n"
            lb3.Text = "k"
            lb4.Text = "d"
            lb5.Text = "p"
            lb6.Text = "z"
            lb7.Text = "h"
            lb8.Text = "b"

            ' In every step of series 1 and 4 all eight endings are the same, so the candidates
            ' differ only in their first letter; the lists for the other series also vary the
            ' ending.
            r1.Text = "o e n"
            r2.Text = "o e n"
            r3.Text = "o e n"
            r4.Text = "o e n"
            r5.Text = "o e n"
            r6.Text = "o e n"
            r7.Text = "o e n"
            r8.Text = "o e n"

        ElseIf (lbTel1.Text) = "21" Or (lbTel4.Text) = "21" Then
            ' Step 21: woord is "b u i k", so the matching pair is lb7 "b" with r7 "u i k".
            lb1.Text = "r"
            lb2.Text = "p"
            lb3.Text = "h"
            lb4.Text = "l"
            lb5.Text = "f"
            lb6.Text = "d"
            lb7.Text = "b"
            lb8.Text = "g"

            r1.Text = "u i k"
            r2.Text = "u i k"
            r3.Text = "u i k"
            r4.Text = "u i k"
            r5.Text = "u i k"
            r6.Text = "u i k"
            r7.Text = "u i k"
            r8.Text = "u i k"


        ElseIf (lbTel1.Text) = "31" Or (lbTel4.Text) = "31" Then
            ' Step 31: woord "b u i l" again pairs with lb7 "b"; only the ending changed from step
            ' 21.
            lb1.Text = "r"
            lb2.Text = "t"
            lb3.Text = "h"
            lb4.Text = "m"
            lb5.Text = "v"
            lb6.Text = "k"
            lb7.Text = "b"
            lb8.Text = "z"

            r1.Text = "u i l"
            r2.Text = "u i l"
            r3.Text = "u i l"
            r4.Text = "u i l"
            r5.Text = "u i l"
            r6.Text = "u i l"
            r7.Text = "u i l"
            r8.Text = "u i l"

        ElseIf (lbTel1.Text) = "41" Or (lbTel4.Text) = "41" Then
            ' Step 41 is the only word in this list whose target letter is not "b": woord "f ij n"
            ' pairs with lb5 "f".
            lb1.Text = "m"
            lb2.Text = "l"
            lb3.Text = "w"
            lb4.Text = "d"
            lb5.Text = "p"
            lb6.Text = "z"
            lb7.Text = "f"
            lb8.Text = "r"

            r1.Text = "ij n"
            r2.Text = "ij n"
            r3.Text = "ij n"
            r4.Text = "ij n"
            r5.Text = "ij n"
            r6.Text = "ij n"
            r7.Text = "ij n"
            r8.Text = "ij n"

        ElseIf (lbTel1.Text) = "51" Or (lbTel4.Text) = "51" Then
            ' Step 51: woord "b o e r" pairs with lb8 "b", the same position as at step 11.
            lb1.Text = "r"
            lb2.Text = "v"
            lb3.Text = "k"
            lb4.Text = "h"
            lb5.Text = "t"
            lb6.Text = "m"
            lb7.Text = "l"
            lb8.Text = "b"

            r1.Text = "o e r"
            r2.Text = "o e r"
            r3.Text = "o e r"
            r4.Text = "o e r"
            r5.Text = "o e r"
            r6.Text = "o e r"
            r7.Text = "o e r"
            r8.Text = "o e r"

        ElseIf (lbTel1.Text) = "61" Or (lbTel4.Text) = "61" Then
            ' Step 61 is the last step with its own set here: woord "b o e t" pairs with lb7 "b"
            ' and r7 "o e t".
            lb1.Text = "r"
            lb2.Text = "v"
            lb3.Text = "d"
            lb4.Text = "z"
            lb5.Text = "t"
            lb6.Text = "m"
            lb7.Text = "b"
            lb8.Text = "j"

            r1.Text = "o e t"
            r2.Text = "o e t"
            r3.Text = "o e t"
            r4.Text = "o e t"
            r5.Text = "o e t"
            r6.Text = "o e t"
            r7.Text = "o e t"
            r8.Text = "o e t"

        End If

        ' Separate If rather than ElseIf. If counters of different series were at a step value
        ' together, this block would overwrite the choices set above.
        If (lbTel2.Text) = "11" Or (lbTel5.Text) = "11" Then
            ' Series 2 and 5 share this list, just as 1 and 4 share theirs. Step 11: woord "b u i
            ' t" pairs with lb7 "b" and r7 "u i t"; at this step all eight endings are still
            ' equal.
            lb1.Text = "t"
            lb2.Text = "l"
            lb3.Text = "g"
            lb4.Text = "d"
            lb5.Text = "p"
            lb6.Text = "k"
            lb7.Text = "b"
            lb8.Text = "r"

            r1.Text = "u i t"
            r2.Text = "u i t"
            r3.Text = "u i t"
            r4.Text = "u i t"
            r5.Text = "u i t"
            r6.Text = "u i t"
            r7.Text = "u i t"
            r8.Text = "u i t"

        ElseIf (lbTel2.Text) = "21" Or (lbTel5.Text) = "21" Then
            ' Step 21: woord "b e u l" pairs with lb3 "b", one of the four positions that carry "e
            ' u l"; by contrast lb7 "f" plus r7 gives "f e u r".
            lb1.Text = "p"
            lb2.Text = "d"
            lb3.Text = "b"
            lb4.Text = "g"
            lb5.Text = "l"
            lb6.Text = "z"
            lb7.Text = "f"
            lb8.Text = "j"

            ' From here on the word endings are not all the same. Positions 5 to 8 get a different
            ' last letter ("e u r" instead of "e u l"), so those candidates also differ from woord
            ' after the first letter.
            r1.Text = "e u l"
            r2.Text = "e u l"
            r3.Text = "e u l"
            r4.Text = "e u l"
            r5.Text = "e u r"
            r6.Text = "e u r"
            r7.Text = "e u r"
            r8.Text = "e u r"


        ElseIf (lbTel2.Text) = "31" Or (lbTel5.Text) = "31" Then
            ' Step 31: woord "b ij l" pairs with lb2 "b" and r2 "ij l", while for example lb7 "s"
            ' plus r7 gives "s ij s".
            lb1.Text = "w"
            lb2.Text = "b"
            lb3.Text = "m"
            lb4.Text = "p"
            lb5.Text = "h"
            lb6.Text = "n"
            lb7.Text = "s"
            lb8.Text = "g"

            r1.Text = "ij l"
            r2.Text = "ij l"
            r3.Text = "ij l"
            r4.Text = "ij l"
            r5.Text = "ij s"
            r6.Text = "ij s"
            r7.Text = "ij s"
            r8.Text = "ij s"

        ElseIf (lbTel2.Text) = "41" Or (lbTel5.Text) = "41" Then
            ' The endings again split four and four: the candidates h, s, r and p take "o e f",
            ' and z, j, b and f take "o e p".
            lb1.Text = "h"
            lb2.Text = "s"
            lb3.Text = "r"
            lb4.Text = "p"
            lb5.Text = "z"
            lb6.Text = "j"
            lb7.Text = "b"
            lb8.Text = "f"

            r1.Text = "o e f"
            r2.Text = "o e f"
            r3.Text = "o e f"
            r4.Text = "o e f"
            r5.Text = "o e p"
            r6.Text = "o e p"
            r7.Text = "o e p"
            r8.Text = "o e p"

        ElseIf (lbTel2.Text) = "51" Or (lbTel5.Text) = "51" Then
            ' Step 51: woord "b o u w" pairs with lb3 "b" and r3 "o u w"; the candidates in
            ' positions 5 to 8 end in "o u t" instead.
            lb1.Text = "f"
            lb2.Text = "m"
            lb3.Text = "b"
            lb4.Text = "t"
            lb5.Text = "v"
            lb6.Text = "z"
            lb7.Text = "h"
            lb8.Text = "s"

            r1.Text = "o u w"
            r2.Text = "o u w"
            r3.Text = "o u w"
            r4.Text = "o u w"
            r5.Text = "o u t"
            r6.Text = "o u t"
            r7.Text = "o u t"
            r8.Text = "o u t"

        ElseIf (lbTel2.Text) = "61" Or (lbTel5.Text) = "61" Then
            lb1.Text = "r"
            lb2.Text = "n"
            lb3.Text = "d"
            lb4.Text = "s"
            lb5.Text = "g"
            lb6.Text = "p"
            lb7.Text = "l"
            lb8.Text = "f"

            ' Here the split is six and two rather than four and four: only lb7 "l" and lb8 "f"
            ' take "a u s", and the rest take "a u w".
            r1.Text = "a u w"
            r2.Text = "a u w"
            r3.Text = "a u w"
            r4.Text = "a u w"
            r5.Text = "a u w"
            r6.Text = "a u w"
            r7.Text = "a u s"
            r8.Text = "a u s"

        End If

        ' Letter choices for series 3 and 6. As above, a match here overwrites any earlier block
        ' in this tick.
        If (lbTel3.Text) = "11" Or (lbTel6.Text) = "11" Then
            ' Series 3 and 6 share this list. Step 11 splits the endings four and four between "e
            ' u g" for positions 1 to 4 and "e u k" for 5 to 8.
            lb1.Text = "h"
            lb2.Text = "j"
            lb3.Text = "b"
            lb4.Text = "t"
            lb5.Text = "l"
            lb6.Text = "z"
            lb7.Text = "d"
            lb8.Text = "f"

            r1.Text = "e u g"
            r2.Text = "e u g"
            r3.Text = "e u g"
            r4.Text = "e u g"
            r5.Text = "e u k"
            r6.Text = "e u k"
            r7.Text = "e u k"
            r8.Text = "e u k"

        ElseIf (lbTel3.Text) = "21" Or (lbTel6.Text) = "21" Then
            lb1.Text = "r"
            lb2.Text = "n"
            lb3.Text = "d"
            lb4.Text = "z"
            lb5.Text = "g"
            lb6.Text = "m"
            lb7.Text = "b"
            lb8.Text = "h"

            ' Step 21 splits five and three: positions 1 to 5 end in "o e m" and 6 to 8 in "o e
            ' d".
            r1.Text = "o e m"
            r2.Text = "o e m"
            r3.Text = "o e m"
            r4.Text = "o e m"
            r5.Text = "o e m"
            r6.Text = "o e d"
            r7.Text = "o e d"
            r8.Text = "o e d"

        ElseIf (lbTel3.Text) = "31" Or (lbTel6.Text) = "31" Then
            lb1.Text = "f"
            lb2.Text = "w"
            lb3.Text = "b"
            lb4.Text = "t"
            lb5.Text = "k"
            lb6.Text = "z"
            lb7.Text = "d"
            lb8.Text = "r"


            r1.Text = "u i f"
            r2.Text = "u i f"
            r3.Text = "u i f"
            r4.Text = "u i f"
            r5.Text = "u i g"
            r6.Text = "u i g"
            r7.Text = "u i g"
            r8.Text = "u i g"

        ElseIf (lbTel3.Text) = "41" Or (lbTel6.Text) = "41" Then
            ' Step 41: woord "r ij f" pairs with lb3 "r" and r3 "ij f"; lb8 "b" with r8 gives "b
            ' ij k".
            lb1.Text = "w"
            lb2.Text = "d"
            lb3.Text = "r"
            lb4.Text = "l"
            lb5.Text = "k"
            lb6.Text = "n"
            lb7.Text = "m"
            lb8.Text = "b"

            r1.Text = "ij f"
            r2.Text = "ij f"
            r3.Text = "ij f"
            r4.Text = "ij f"
            r5.Text = "ij k"
            r6.Text = "ij k"
            r7.Text = "ij k"
            r8.Text = "ij k"

        ElseIf (lbTel3.Text) = "51" Or (lbTel6.Text) = "51" Then
            ' Step 51: woord "h e u s" pairs with lb2 "h" and r2 "e u s"; only positions 7 and 8
            ' end in "e u t".
            lb1.Text = "t"
            lb2.Text = "h"
            lb3.Text = "r"
            lb4.Text = "g"
            lb5.Text = "l"
            lb6.Text = "k"
            lb7.Text = "n"
            lb8.Text = "b"

            r1.Text = "e u s"
            r2.Text = "e u s"
            r3.Text = "e u s"
            r4.Text = "e u s"
            r5.Text = "e u s"
            r6.Text = "e u s"
            r7.Text = "e u t"
            r8.Text = "e u t"

        ElseIf (lbTel3.Text) = "61" Or (lbTel6.Text) = "61" Then
            ' Step 61: woord "l ij m" pairs with lb2 "l" and r2 "ij m"; here only the first three
            ' candidates end in "ij m" and the other five end in "ij d".
            lb1.Text = "w"
            lb2.Text = "l"
            lb3.Text = "r"
            lb4.Text = "t"
            lb5.Text = "n"
            lb6.Text = "s"
            lb7.Text = "d"
            lb8.Text = "k"

            r1.Text = "ij m"
            r2.Text = "ij m"
            r3.Text = "ij m"
            r4.Text = "ij d"
            r5.Text = "ij d"
            r6.Text = "ij d"
            r7.Text = "ij d"
            r8.Text = "ij d"


        End If


        ' woord must agree with the lb/r sets chosen above; change them together. This is one
        ' ElseIf chain, so series 1/4 take precedence over 2/5, and those over 3/6. The letter
        ' blocks above give the opposite precedence, with the last match winning.
        If (lbTel1.Text) = "11" Or (lbTel4.Text) = "11" Then
            woord.Text = "b o e n"
        ElseIf (lbTel1.Text) = "21" Or (lbTel4.Text) = "21" Then
            woord.Text = "b u i k"
        ElseIf (lbTel1.Text) = "31" Or (lbTel4.Text) = "31" Then
            woord.Text = "b u i l"
        ElseIf (lbTel1.Text) = "41" Or (lbTel4.Text) = "41" Then
            woord.Text = "f ij n"
        ElseIf (lbTel1.Text) = "51" Or (lbTel4.Text) = "51" Then
            woord.Text = "b o e r"
        ElseIf (lbTel1.Text) = "61" Or (lbTel4.Text) = "61" Then
            woord.Text = "b o e t"

        ElseIf (lbTel2.Text) = "11" Or (lbTel5.Text) = "11" Then
            ' Example of the precedence: with lbTel1 at "11" and lbTel2 at "21" in one tick, lb
            ' and r get the step-21 set of series 2/5, but woord stays "b o e n" because this
            ' chain stops at its first match.
            woord.Text = "b u i t"
        ElseIf (lbTel2.Text) = "21" Or (lbTel5.Text) = "21" Then
            woord.Text = "b e u l"
        ElseIf (lbTel2.Text) = "31" Or (lbTel5.Text) = "31" Then
            woord.Text = "b ij l"
        ElseIf (lbTel2.Text) = "41" Or (lbTel5.Text) = "41" Then
            woord.Text = "b o e f"
        ElseIf (lbTel2.Text) = "51" Or (lbTel5.Text) = "51" Then
            woord.Text = "b o u w"
        ElseIf (lbTel2.Text) = "61" Or (lbTel5.Text) = "61" Then
            woord.Text = "l a u w"

        ElseIf (lbTel3.Text) = "11" Or (lbTel6.Text) = "11" Then
            ' The 3/6 words are reached only when no 1/4 or 2/5 counter is at a step value in this
            ' tick.
            woord.Text = "d e u g"
        ElseIf (lbTel3.Text) = "21" Or (lbTel6.Text) = "21" Then
            woord.Text = "b o e m"
        ElseIf (lbTel3.Text) = "31" Or (lbTel6.Text) = "31" Then
            woord.Text = "d u i f"
        ElseIf (lbTel3.Text) = "41" Or (lbTel6.Text) = "41" Then
            woord.Text = "r ij f"
        ElseIf (lbTel3.Text) = "51" Or (lbTel6.Text) = "51" Then
            woord.Text = "h e u s"
        ElseIf (lbTel3.Text) = "61" Or (lbTel6.Text) = "61" Then
            woord.Text = "l ij m"

        End If

        ' Sound is loaded only for series 4 to 6, the listen series. The file name is woord
        ' without spaces (step 11 of series 4: "b o e n" gives boen.mp3). The files come from a
        ' fixed folder on drive C.
        If (lbTel4.Text) = "11" Then
            ' Each file name is the woord for the same step with its spaces removed, so a changed
            ' word needs its woord entry and its mp3 name changed together; ticks in series 1 to 3
            ' leave audio.URL as it was.
            audio.URL = "C:\Cyrono-cd\Geluiden\boen.mp3"
        ElseIf (lbTel4.Text) = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\buik.mp3"
        ElseIf (lbTel4.Text) = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\buil.mp3"
        ElseIf (lbTel4.Text) = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\fijn.mp3"
        ElseIf (lbTel4.Text) = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\boer.mp3"
        ElseIf (lbTel4.Text) = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\boet.mp3"

        ElseIf (lbTel5.Text) = "11" Then
            ' Series 5 follows the 2/5 word list, so lbTel5 at "61" gives woord "l a u w" and
            ' lauw.mp3.
            audio.URL = "C:\Cyrono-cd\Geluiden\buit.mp3"
        ElseIf (lbTel5.Text) = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\beul.mp3"
        ElseIf (lbTel5.Text) = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bijl.mp3"
        ElseIf (lbTel5.Text) = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\boef.mp3"
        ElseIf (lbTel5.Text) = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bouw.mp3"
        ElseIf (lbTel5.Text) = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lauw.mp3"

        ElseIf (lbTel6.Text) = "11" Then
            ' Series 6 follows the 3/6 list; lbTel6 at "41" gives woord "r ij f" and rijf.mp3. As
            ' in the other chains, only the first matching counter sets the URL.
            audio.URL = "C:\Cyrono-cd\Geluiden\deug.mp3"
        ElseIf (lbTel6.Text) = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\boem.mp3"
        ElseIf (lbTel6.Text) = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\duif.mp3"
        ElseIf (lbTel6.Text) = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rijf.mp3"
        ElseIf (lbTel6.Text) = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\heus.mp3"
        ElseIf (lbTel6.Text) = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lijm.mp3"
        End If

        ' End of a series is marked by its counter reaching "101". The failing thresholds match
        ' the "too many mistakes" branches below: op "61" for series 1 to 3 and op "63" for series
        ' 4 to 6. The listen series therefore allow two more mistakes.
        If ((lbTel1.Text) = "101" And Totaal = "56" And op >= "61") Or ((lbTel2.Text) = "101" And Totaal = "56" And op >= "61") Or ((lbTel3.Text) = "101" And Totaal = "56" And op >= "61") Or ((lbTel4.Text) = "101" And Totaal = "56" And op >= "63") Or ((lbTel5.Text) = "101" And Totaal = "56" And op >= "63") Or ((lbTel6.Text) = "101" And Totaal = "56" And op >= "63") Then
            ' Example: lbTel2 at "101", Totaal "56" and op "61" meet the series-2 test, so
            ' voldoende becomes "-" and logoff.wav is loaded; with lbTel5 at "101" the same op
            ' "61" does not match here, because the listen series need "63".
            voldoende.Text = "-"
            ' evaluatiepanel is shown in both branches; the face picture and the texts on it are
            ' filled in by the last block of this handler.
            evaluatiepanel.Visible = True
            ' Both branches make the evaluation panel visible and pick a sound for audio1. A
            ' failing result plays a different sound from the applause of a pass.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf (lbTel1.Text) = "101" Or (lbTel2.Text) = "101" Or (lbTel3.Text) = "101" Or (lbTel4.Text) = "101" Or (lbTel5.Text) = "101" Or (lbTel6.Text) = "101" Then
            ' This branch tests only the counters, not Totaal or op, so every "101" that misses
            ' the fail test above ends here with "+". Example: lbTel4 "101", Totaal "56", op "62"
            ' is below "63" and passes.
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' This must run after the block above, because voldoende.Text passed here was set there in
        ' this same tick. The stored label starts with the
        ' series number (1 to 6) and names the word family and the mode ("bekijken" for 1 to 3,
        ' "beluisteren" for 4 to 6).
        If (lbTel1.Text) = "101" And Totaal = "56" Then
            ' Each call passes the series label with tbFam.Text, tbNaam.Text, Goed, Fout and the
            ' "+" or "-" now held in voldoende. At most one call is made per tick: the first
            ' counter at "101" in the order 1 to 6.
            resultaat_invoegen("1-STRUCTUURREEKSEN-3-BOEL-DOEL-...--beginletter invullen na bekijken woord", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf (lbTel2.Text) = "101" And Totaal = "56" Then
            ' Label families follow the word lists: 2 and 5 both carry "BUIS-HUIS", as 1 and 4
            ' both carry "BOEL-DOEL".
            resultaat_invoegen("2-STRUCTUURREEKSEN-3-BUIS-HUIS-...--beginletter invullen na bekijken woord", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf (lbTel3.Text) = "101" And Totaal = "56" Then
            ' Series 3 and 6 share "DEUG-TEUG", which matches their shared word list; only the
            ' number and the mode text differ.
            resultaat_invoegen("3-STRUCTUURREEKSEN-3-DEUG-TEUG-...--beginletter invullen na bekijken woord", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf (lbTel4.Text) = "101" And Totaal = "56" Then
            ' Labels 4 to 6 end in "beluisteren" instead of "bekijken"; apart from the leading
            ' number, that is their only difference from 1 to 3.
            resultaat_invoegen("4-STRUCTUURREEKSEN-3-BOEL-DOEL-...--beginletter invullen na beluisteren woord", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf (lbTel5.Text) = "101" And Totaal = "56" Then
            resultaat_invoegen("5-STRUCTUURREEKSEN-3-BUIS-HUIS-...--beginletter invullen na beluisteren woord", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf (lbTel6.Text) = "101" And Totaal = "56" Then
            resultaat_invoegen("6-STRUCTUURREEKSEN-3-DEUG-TEUG-...--beginletter invullen na beluisteren woord", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' op "56" means no mistakes, and each further step is one more mistake. Example: op "59"
        ' means three mistakes, so picFier and "drie fou-ten" are shown. The face picture follows
        ' the score: picBlij for 0 or 1 mistakes, picFier for the middle range, picSip for too
        ' many.
        If ((lbTel1.Text) = "101" And Totaal = "56") And op = "56" Then
            ' The first six branches cover series 1 only; each series gets its own run of
            ' branches, tested in the order 1 to 6 like the other chains in this handler.
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            ' A pass sends the pupil to the next menu number (series n to n + 1). Too many
            ' mistakes sends them back to the same series number.
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf ((lbTel1.Text) = "101" And Totaal = "56") And op = "57" Then
            ' op "57" means one mistake, which still gets picBlij, the same face as a faultless
            ' run.
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf ((lbTel1.Text) = "101" And Totaal = "56") And op = "58" Then
            ' op "58" through "60" mean two to four mistakes; they show picFier and still send the
            ' pupil on to the next number.
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf ((lbTel1.Text) = "101" And Totaal = "56") And op = "59" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf ((lbTel1.Text) = "101" And Totaal = "56") And op = "60" Then
            picFier.Visible = True
            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf ((lbTel1.Text) = "101" And Totaal = "56") And op >= "61" Then
            ' This threshold is the same one that set voldoende to "-" above, so for series 1
            ' picSip always goes together with a stored "-".
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 1."
        ElseIf ((lbTel2.Text) = "101" And Totaal = "56") And op = "56" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            ' A pass in series 2 leads to menu number 3, one higher, while its fail branch below
            ' names number 2 again.
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf ((lbTel2.Text) = "101" And Totaal = "56") And op = "57" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf ((lbTel2.Text) = "101" And Totaal = "56") And op = "58" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf ((lbTel2.Text) = "101" And Totaal = "56") And op = "59" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf ((lbTel2.Text) = "101" And Totaal = "56") And op = "60" Then
            picFier.Visible = True
            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf ((lbTel2.Text) = "101" And Totaal = "56") And op >= "61" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 2."
        ElseIf ((lbTel3.Text) = "101" And Totaal = "56") And op = "56" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            ' A pass in series 3 points to number 4, the first of the listen series.
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf ((lbTel3.Text) = "101" And Totaal = "56") And op = "57" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf ((lbTel3.Text) = "101" And Totaal = "56") And op = "58" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf ((lbTel3.Text) = "101" And Totaal = "56") And op = "59" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf ((lbTel3.Text) = "101" And Totaal = "56") And op = "60" Then
            picFier.Visible = True
            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf ((lbTel3.Text) = "101" And Totaal = "56") And op >= "61" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 3."
        ElseIf ((lbTel4.Text) = "101" And Totaal = "56") And op = "56" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf ((lbTel4.Text) = "101" And Totaal = "56") And op = "57" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf ((lbTel4.Text) = "101" And Totaal = "56") And op = "58" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf ((lbTel4.Text) = "101" And Totaal = "56") And op = "59" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf ((lbTel4.Text) = "101" And Totaal = "56") And op = "60" Then
            picFier.Visible = True
            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf ((lbTel4.Text) = "101" And Totaal = "56") And op = "61" Then
            ' From series 4 on, op "61" and "62" are extra picFier steps with their own texts for
            ' five and six mistakes, where series 1 to 3 already show picSip.
            picFier.Visible = True
            lbEv1.Text = "vijf    fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf ((lbTel4.Text) = "101" And Totaal = "56") And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "zes   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf ((lbTel4.Text) = "101" And Totaal = "56") And op >= "63" Then
            ' Worked: op "63" is seven mistakes (63 − 56), the first count that fails a listen
            ' series; it matches the "-" condition above.
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 4."
        ElseIf ((lbTel5.Text) = "101" And Totaal = "56") And op = "56" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf ((lbTel5.Text) = "101" And Totaal = "56") And op = "57" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf ((lbTel5.Text) = "101" And Totaal = "56") And op = "58" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf ((lbTel5.Text) = "101" And Totaal = "56") And op = "59" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf ((lbTel5.Text) = "101" And Totaal = "56") And op = "60" Then
            picFier.Visible = True
            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf ((lbTel5.Text) = "101" And Totaal = "56") And op = "61" Then
            picFier.Visible = True
            lbEv1.Text = "vijf    fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf ((lbTel5.Text) = "101" And Totaal = "56") And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "zes   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf ((lbTel5.Text) = "101" And Totaal = "56") And op >= "63" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 5."
        ElseIf ((lbTel6.Text) = "101" And Totaal = "56") And op = "56" Then
            ' Series 6 is the last one, so a pass shows "je mag stop-pen" instead of a next menu
            ' number.
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf ((lbTel6.Text) = "101" And Totaal = "56") And op = "57" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf ((lbTel6.Text) = "101" And Totaal = "56") And op = "58" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf ((lbTel6.Text) = "101" And Totaal = "56") And op = "59" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf ((lbTel6.Text) = "101" And Totaal = "56") And op = "60" Then
            picFier.Visible = True
            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf ((lbTel6.Text) = "101" And Totaal = "56") And op = "61" Then
            picFier.Visible = True
            lbEv1.Text = "vijf    fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf ((lbTel6.Text) = "101" And Totaal = "56") And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "zes   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf ((lbTel6.Text) = "101" And Totaal = "56") And op >= "63" Then
            ' A failed series 6 sends the pupil back to number 6, the same pattern as the other
            ' fail branches.
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 6."
        End If

    End Sub
End Class
