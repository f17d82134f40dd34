' Runs one step of a letter-entry word puzzle each time this button is clicked. The label counters
' lbTel1, lbTel2, lbTel4 and lbTel5 store the player's progress as text, and they are the state
' this handler reads to choose a branch. A single If/ElseIf chain maps each accepted counter value
' to one box to fill, the counter's next value and the feedback labels to change (fout1, raad3,
' goed1 to goed3, goedx). When no value matches, fout1 and foutx are shown and every counter stays
' where it was. After the chain, the sound control gets a file only while aan is visible.
Imports System.Media
Imports System.Data.SqlServerCe
Imports WMPLib

Partial Public Class slang
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on the letter button for this puzzle. Each counter label (lbTel1, lbTel2,
    ''' lbTel4, lbTel5) holds the player's position as plain decimal text. Every listed value is a
    ''' step where this button's letter is the expected answer: the letter goes into one puzz box
    ''' and the counter moves to the next step. Only one branch can run per click, so a click
    ''' advances at most one counter by one step.
    ''' </summary>
    Private Sub puz2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz2.Click

        ' The counters are compared as exact strings, not numbers, so a value written with
        ' padding, spaces or leading zeros matches no branch. The lbTel1 values are tested first,
        ' then lbTel2, lbTel4 and lbTel5. If two counters both sit on listed values at once, only
        ' the earlier one in this chain advances.
        If lbTel1.Text = "3" Then
            ' Worked step: with lbTel1 at "3", a click writes "n" into puz3a and sets "4". Values
            ' between the listed ones, such as "4" through "8", match nothing in the lbTel1 part.
            ' A click at those positions therefore lands in the wrong-guess branch unless another
            ' counter matches.
            lbTel1.Text = "4" : puz3a.Text = "n" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "9" Then
            ' One letter can be needed at several steps: "n" went into puz3a at "3" and goes into
            ' puz4b here at "9", so a letter is not tied to one counter value or one box.
            lbTel1.Text = "10" : puz4b.Text = "n" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "11" Then
            ' The letter written changes from branch to branch ("n" above, "s" here, then "p",
            ' "k", "e" and more), so the text put in a box comes from the branch that matched.
            lbTel1.Text = "12" : puz1a.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "19" Then
            ' The counter becomes "20" here, which no lbTel1 test in this handler lists; this
            ' handler acts on lbTel1 again only once it reads exactly "21".
            lbTel1.Text = "20" : puz4b.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "21" Then
            ' puz1a already received "s" at step "11" and is overwritten with "p" here, so the box
            ' shows whatever the most recent branch that wrote it put there.
            lbTel1.Text = "22" : puz1a.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "29" Then
            ' Hiding fout1 and raad3 clears the wrong marker, but no branch in this handler hides
            ' foutx, which the wrong-guess branch shows, so foutx stays visible after a later
            ' correct click.
            lbTel1.Text = "30" : puz5b.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "31" Then
            ' Worked path: "31" puts "k" in puz1a and sets "32"; the next lbTel1 step for this
            ' button is "40", whose branch puts "k" in puz6b and shows goed3 and goedx.
            lbTel1.Text = "32" : puz1a.Text = "k" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "40" Then
            ' A branch that shows goed1, goed2 or goed3 together with goedx leaves fout1 and raad3
            ' as they are. The other correct branches hide fout1 and raad3 instead.
            lbTel1.Text = "41" : puz6b.Text = "k" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            ' From "42" the lbTel1 steps move on to puz2a; puz2a is written again at "52", "62",
            ' "92" and "132", each time replacing the letter left by the previous write.
            lbTel1.Text = "43" : puz2a.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "48" Then
            lbTel1.Text = "49" : puz3b.Text = "e" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53" : puz2a.Text = "n" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "59" Then
            lbTel1.Text = "60" : puz4b.Text = "n" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63" : puz2a.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "66" Then
            lbTel1.Text = "67" : puz1b.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72" : puz1a.Text = "m" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "79" Then
            lbTel1.Text = "80" : puz4b.Text = "m" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82" : puz1a.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "90" Then
            lbTel1.Text = "91" : puz6b.Text = "p" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93" : puz2a.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "99" Then
            ' The counter grows from two to three digits here. Because matching is on text, "100"
            ' is picked up only by a branch that lists "100" exactly, and no lbTel1 test does.
            lbTel1.Text = "100" : puz5b.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "101" Then
            lbTel1.Text = "102" : puz1a.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "107" Then
            lbTel1.Text = "108" : puz2b.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "105" Then
            ' The "107" test sits before "105", which changes nothing: one counter's listed values
            ' are all distinct, so their order never decides which branch runs. At "105" puz6a
            ' gets "t" and goed1 shows; at "107" puz2b gets "t".
            lbTel1.Text = "106" : puz6a.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "110" Then
            lbTel1.Text = "111" : puz6b.Text = "t" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "115" Then
            lbTel1.Text = "116" : puz5a.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "117" Then
            lbTel1.Text = "118" : puz2b.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "125" Then
            ' Consecutive steps for this button: at "125" one click fills puz5a with "f" and sets
            ' "126". Only a second click reaches the "126" branch below and fills puz1b, because
            ' one click runs one branch.
            lbTel1.Text = "126" : puz5a.Text = "f" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "126" Then
            lbTel1.Text = "127" : puz1b.Text = "f" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "132" Then
            lbTel1.Text = "133" : puz2a.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "137" Then
            lbTel1.Text = "138" : puz2b.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "141" Then
            lbTel1.Text = "142" : puz1a.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel1.Text = "146" Then
            ' Worked clash: if lbTel1 and lbTel2 both read "146", this branch runs and puz1b gets
            ' "s". lbTel2's "146" branch, which would write "p", is skipped on that click.
            lbTel1.Text = "147" : puz1b.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "5" Then
            ' The lbTel2 part is reached only when lbTel1 holds none of its listed values. At "5"
            ' a click writes "t" into puz5a and shows goed1 and goedx.
            lbTel2.Text = "6" : puz5a.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8" : puz2b.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13" : puz2a.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "20" Then
            ' In the lbTel2 branches that show a goed label, a boxes (puz5a, puz6a) pair with
            ' goed1 and b boxes (puz5b here, puz6b at "140") pair with goed3.
            lbTel2.Text = "21" : puz5b.Text = "t" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24" : puz3a.Text = "r" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28" : puz2b.Text = "r" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "34" Then
            ' "34-" matches no branch in this handler. Clicking this button again while lbTel2
            ' holds "34-" falls through to the wrong-guess branch.
            lbTel2.Text = "34-" : puz4a.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "38" Then
            lbTel2.Text = "39" : puz3b.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "45" Then
            ' At "45" and then "46" the same button covers two steps in a row. The first click
            ' fills puz6a and shows goed1; the second fills puz1b and hides fout1 and raad3.
            lbTel2.Text = "46" : puz6a.Text = "g" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47" : puz1b.Text = "g" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52" : puz1a.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "57" : puz1b.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64" : puz3a.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "68" Then
            lbTel2.Text = "69" : puz3b.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76" : puz5a.Text = "s" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "76" Then
            lbTel2.Text = "77" : puz1b.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85" : puz4a.Text = "n" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90" : puz4b.Text = "n" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95" : puz5a.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "97" Then
            lbTel2.Text = "98" : puz2b.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "102" Then
            lbTel2.Text = "103" : puz2a.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "110" Then
            ' lbTel1 also lists "110". If both counters hold it, the lbTel1 branch fills puz6b
            ' instead, and this branch does not run on that click.
            lbTel2.Text = "111" : puz5b.Text = "t" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "115" Then
            lbTel2.Text = "116" : puz5a.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "116" Then
            lbTel2.Text = "117" : puz1b.Text = "k" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "122" Then
            lbTel2.Text = "123" : puz2a.Text = "r" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "129" Then
            lbTel2.Text = "130" : puz4b.Text = "r" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel2.Text = "135" Then
            lbTel2.Text = "136" : puz6a.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "140" Then
            lbTel2.Text = "141" : puz6b.Text = "t" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "145" Then
            lbTel2.Text = "146" : puz6a.Text = "p" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "146" Then
            lbTel2.Text = "147" : puz1b.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "4" Then
            ' lbTel4 is checked only after lbTel1 and lbTel2 match nothing. Its branches also use
            ' c boxes, and they pair puz4a with goed1, puz4b with goed2 and puz4c with goed3.
            lbTel4.Text = "5" : puz4a.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7" : puz2b.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13" : puz4c.Text = "t" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14" : puz1a.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19" : puz2b.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25" : puz4c.Text = "p" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            ' Steps "24" and "25" follow each other: the first click fills puz4c and shows goed3,
            ' and a second click is needed to fill puz1a with "p" and reach "26".
            lbTel4.Text = "26" : puz1a.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33" : puz4b.Text = "p" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34" : puz1c.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38" : puz1a.Text = "k" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45" : puz4b.Text = "k" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "49" : puz4c.Text = "k" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53" : puz4a.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "53" Then
            lbTel4.Text = "54" : puz1b.Text = "k" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "57" Then
            lbTel4.Text = "58" : puz1c.Text = "k" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62" : puz1a.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "65" Then
            lbTel4.Text = "66" : puz1b.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72" : puz3c.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "76" Then
            lbTel4.Text = "77" : puz4a.Text = "p" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "78" Then
            lbTel4.Text = "79" : puz2b.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "81" Then
            lbTel4.Text = "82" : puz1c.Text = "p" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "85" Then
            lbTel4.Text = "86" : puz1a.Text = "k" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "92" Then
            lbTel4.Text = "93" : puz4b.Text = "k" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "93" Then
            lbTel4.Text = "94" : puz1c.Text = "k" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "97" Then
            lbTel4.Text = "98" : puz1a.Text = "k" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "104" Then
            lbTel4.Text = "105" : puz4b.Text = "k" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "107" Then
            lbTel4.Text = "108" : puz3c.Text = "k" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "109" Then
            lbTel4.Text = "110" : puz1a.Text = "g" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel4.Text = "116" Then
            lbTel4.Text = "117" : puz4b.Text = "g" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "117" Then
            ' This is the last lbTel4 step. The new value "118" is listed by no lbTel4 test, so
            ' further clicks are decided by lbTel5 or end in the wrong-guess branch.
            lbTel4.Text = "118" : puz1c.Text = "g" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "4" Then
            ' lbTel5 is tested last. lbTel4 also lists "4", so with both at "4" the lbTel4 branch
            ' writes "t" into puz4a, and this branch, which would write "k", is skipped.
            lbTel5.Text = "5" : puz4a.Text = "k" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "10" Then
            ' In the lbTel5 branches, puz5a and puz4a pair with goed1, puz5b and puz4b with goed2,
            ' and puz4c with goed3.
            lbTel5.Text = "11" : puz5b.Text = "k" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12" : puz1c.Text = "k" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21" : puz5a.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26" : puz5b.Text = "t" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28" : puz2c.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36" : puz5a.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "40" Then
            lbTel5.Text = "41" : puz5b.Text = "k" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42" : puz1c.Text = "k" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "50" Then
            lbTel5.Text = "51" : puz5a.Text = "m" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "54" Then
            ' Not every write to a b box shows a goed label. At "54" puz4b gets "m" and only fout1
            ' and raad3 are hidden, unlike the "145" branch, which shows goed2.
            lbTel5.Text = "55" : puz4b.Text = "m" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "57" Then
            lbTel5.Text = "58" : puz2c.Text = "m" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "65" Then
            lbTel5.Text = "66" : puz5a.Text = "s" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "66" Then
            lbTel5.Text = "67" : puz1b.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "71" Then
            lbTel5.Text = "72" : puz1c.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "78" Then
            lbTel5.Text = "79" : puz3a.Text = "a" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "83" Then
            lbTel5.Text = "84" : puz3b.Text = "a" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "87" Then
            lbTel5.Text = "88" : puz2c.Text = "a" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "93" Then
            ' Here the same letter is needed twice, but the next number is not a step for this
            ' button. The trailing "-" marks the halfway state so the second click can match its
            ' own branch below. For example, at "93" the first click puts "o" in puz3a and sets
            ' "93-"; the second click puts "o" in puz4a and sets "94".
            lbTel5.Text = "93-" : puz3a.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "99" Then
            ' Same two-click pattern as "93": at "99" the first click fills puz4b and sets "99-".
            ' The second click matches "99-" below, fills puz5b and sets "100".
            lbTel5.Text = "99-" : puz4b.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "102" Then
            ' At "102" the first click fills puz2c and sets "102-"; the second click fills puz3c
            ' and moves the counter to "103".
            lbTel5.Text = "102-" : puz2c.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "93-" Then
            ' The halfway tests come after the plain ones without effect on the result, since "93"
            ' and "93-" are different strings and one value can match only one of them.
            lbTel5.Text = "94" : puz4a.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "99-" Then
            lbTel5.Text = "100" : puz5b.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "102-" Then
            lbTel5.Text = "103" : puz3c.Text = "o" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "110" Then
            lbTel5.Text = "111" : puz5a.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "115" Then
            lbTel5.Text = "116" : puz5b.Text = "t" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "117" Then
            lbTel5.Text = "118" : puz2c.Text = "t" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "124" Then
            lbTel5.Text = "125" : puz4a.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "130" Then
            lbTel5.Text = "131" : puz5b.Text = "s" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "131" Then
            lbTel5.Text = "132" : puz1c.Text = "s" : fout1.Visible = False : raad3.Visible = False
        ElseIf lbTel5.Text = "140" Then
            lbTel5.Text = "141" : puz4a.Text = "s" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "145" Then
            lbTel5.Text = "146" : puz4b.Text = "s" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "150" Then
            ' The last lbTel5 step fills puz4c and shows goed3 and goedx; the new value "151"
            ' matches no branch in this handler.
            lbTel5.Text = "151" : puz4c.Text = "s" : goed3.Visible = True : goedx.Visible = True
        Else
            ' Wrong guess: no counter changes, so the next click tries the same position again.
            ' goed1 to goed3, goedx and raad3 keep whatever visibility they had before.
            fout1.Visible = True : foutx.Visible = True
        End If

        ' This check runs after the chain whatever its outcome, so the same file is set for both
        ' right and wrong guesses. Only the visibility of aan decides whether a sound is set at
        ' all.
        If (aan.Visible = True) Then
            ' Assigning URL on the Windows Media Player control loads the file. With autoStart at
            ' its default of true, it also starts playing. The path is absolute, so the file has
            ' to exist at that exact location on the machine.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If

    End Sub


End Class
