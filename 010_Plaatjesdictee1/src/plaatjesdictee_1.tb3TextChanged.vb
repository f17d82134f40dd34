' Checks one letter at a time as the user spells a word, for the third box (tb3), using the text
' of the labels lbTel3 and lbTel4 as counters. A correct letter either finishes the word, by
' jumping the counter to the next multiple of ten, or moves the counter to the value ending in 4
' and passes focus to tb4. A wrong letter leaves the counter alone, clears tb3 and shows the
' expected letter in woord1, so the user tries the same position again. The lbTel3 tests run
' first, so when lbTel3 holds one of its listed values the lbTel4 branches are never reached for
' non-empty text.
Partial Public Class plaatjesdictee_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks what was typed in tb3, the box for the third letter. The letter expected depends on
    ''' state kept as text in lbTel3 or lbTel4: the tens pick the word and a final 3 means the third
    ''' letter is awaited. Each state has two branches, a match and a non-empty mismatch. Any other
    ''' state, or empty text, changes nothing beyond Timer80.
    ''' </summary>
    Private Sub tb3TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb3.TextChanged
        ' This runs on every change, including the second call caused when a wrong letter is
        ' cleared below.
        Timer80.Enabled = True
        ' The word ends at its third letter. lbTel3 jumps to the next ten ("3" becomes "10"),
        ' which no lbTel3 branch matches, so further changes to tb3 are ignored for this word. The
        ' comparison is on exact text, so anything other than the single expected letter, such as
        ' two letters, goes to the mismatch branch.
        If lbTel3.Text = "3" And tb3.Text = "t" Then
            ' A match on a word that ends at this letter, so "3" jumps to "10". In every finishing
            ' branch goedx is shown, together with goed3 for even tens (0, 2, 4, 10) or goed4 for
            ' odd tens (1, 3, 5, 15).
            lbTel3.Text = "10"
            ' LemonChiffon marks tb3 as answered. The finishing branches neither colour tb4 nor
            ' move focus, so focus stays where it was.
            tb3.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" And tb3.Text <> "t" And tb3.Text <> "" Then
            ' Example: lbTel3 is "3" and the user types "x". The match test above fails, and this
            ' test passes because "x" is neither "t" nor empty. Because And evaluates both
            ' comparisons every time, there are no side effects to worry about, since both are
            ' plain string tests.
            fout3.Visible = True
            ' lbTel3 is left at "3", so the child retries the same position. Clearing happens
            ' before woord1 is set, and the nested TextChanged call only re-enables Timer80.
            tb3.Text = ""
            ' woord1 shows the expected letter as a hint. The matching branch empties it again
            ' once the right letter is typed.
            woord1.Text = "t"
            ' This method never hides foutx or goedx, so a miss followed by a match on the same
            ' word leaves both visible.
            foutx.Visible = True
        ElseIf lbTel3.Text = "13" And tb3.Text = "l" Then
            ' The word picked by ten 1 also ends here: "13" becomes "20". Unless Option Compare
            ' Text is in effect, the test is case-sensitive, so "L" goes to the mismatch branch
            ' below.
            lbTel3.Text = "20"
            tb3.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And tb3.Text <> "l" And tb3.Text <> "" Then
            ' fout3 is set before the clear, so it is already visible when the nested TextChanged
            ' call runs for the emptied box.
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "l"
            foutx.Visible = True
        ElseIf lbTel3.Text = "23" And tb3.Text = "p" Then
            ' Ten 2 finishes like ten 0 and also shows goed3, as the even-ten pattern gives.
            lbTel3.Text = "30"
            tb3.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" And tb3.Text <> "p" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "p"
            foutx.Visible = True
        ElseIf lbTel3.Text = "33" And tb3.Text = "n" Then
            ' This method writes only values ending in 0 or 4 and never one ending in 3, so it
            ' cannot bring itself back into any of its own branches.
            lbTel3.Text = "40"
            tb3.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" And tb3.Text <> "n" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "n"
            foutx.Visible = True
        ElseIf lbTel3.Text = "43" And tb3.Text = "t" Then
            ' Example: lbTel3 "43" with tb3 "t" gives "50". "t" is also the letter expected at
            ' "3", yet the two states never collide, because the whole label text must match.
            lbTel3.Text = "50"
            tb3.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" And tb3.Text <> "t" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "t"
            foutx.Visible = True
        ElseIf lbTel3.Text = "53" And tb3.Text = "p" Then
            ' "53" expects "p", the same letter as "23". Each state repeats its letter in its
            ' match test, its mismatch test and its woord1 hint, so changing a word means editing
            ' all three places.
            lbTel3.Text = "60"
            tb3.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" And tb3.Text <> "p" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "p"
            foutx.Visible = True
        ElseIf lbTel3.Text = "63" And tb3.Text = "e" Then
            ' From "63" on, most words continue past the third letter. The counter moves to the
            ' value ending in 4 instead of the next ten, tb4 is tinted LightYellow and takes
            ' focus, and no goed mark is shown yet.
            lbTel3.Text = "64"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            woord1.Text = ""
            ' No lbTel3 branch matches a state ending in 4, so typing in tb3 again has no effect
            ' until the state changes elsewhere.
            tb4.Focus()
            ' fout3 and raad3 are hidden only when the word continues. The finishing branches
            ' leave them as they were.
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "63" And tb3.Text <> "e" And tb3.Text <> "" Then
            ' Example: lbTel3 "63" with tb3 "a" keeps the counter at "63", clears tb3 and puts "e"
            ' in woord1. Typing "e" next takes the branch above and moves to "64".
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel3.Text = "73" And tb3.Text = "e" Then
            ' The continuing branches clear woord1, so a hint left by an earlier miss is not still
            ' showing while the fourth letter is typed.
            lbTel3.Text = "74"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            woord1.Text = ""
            tb4.Focus()
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "73" And tb3.Text <> "e" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel3.Text = "83" And tb3.Text = "o" Then
            ' "83" expects "o" and "93" expects "u". Letters repeat across words, so it is the
            ' label value, not the letter, that decides which branch runs.
            lbTel3.Text = "84"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            woord1.Text = ""
            tb4.Focus()
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "83" And tb3.Text <> "o" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "o"
            foutx.Visible = True
        ElseIf lbTel3.Text = "93" And tb3.Text = "u" Then
            lbTel3.Text = "94"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            woord1.Text = ""
            tb4.Focus()
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "93" And tb3.Text <> "u" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "u"
            foutx.Visible = True
        ElseIf lbTel3.Text = "103" And tb3.Text = "l" Then
            ' "103" breaks the run of continuing words. It finishes at its third letter, shows
            ' goed3 as an even ten, and jumps to "110".
            lbTel3.Text = "110"
            tb3.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "103" And tb3.Text <> "l" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "l"
            foutx.Visible = True
        ElseIf lbTel3.Text = "113" And tb3.Text = "i" Then
            ' The counter now has three digits. The tests still compare whole strings, so "113" is
            ' unrelated to "13" even though it ends in the same digits.
            lbTel3.Text = "114"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            woord1.Text = ""
            tb4.Focus()
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "113" And tb3.Text <> "i" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "i"
            foutx.Visible = True
        ElseIf lbTel3.Text = "123" And tb3.Text = "e" Then
            lbTel3.Text = "124"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            woord1.Text = ""
            tb4.Focus()
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "123" And tb3.Text <> "e" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel3.Text = "133" And tb3.Text = "u" Then
            ' Each mismatch test excludes the expected letter and the empty string itself, so the
            ' two tests of a pair can never both be true, whatever order they are written in.
            lbTel3.Text = "134"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            woord1.Text = ""
            tb4.Focus()
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "133" And tb3.Text <> "u" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "u"
            foutx.Visible = True
        ElseIf lbTel3.Text = "143" And tb3.Text = "i" Then
            lbTel3.Text = "144"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            woord1.Text = ""
            tb4.Focus()
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "143" And tb3.Text <> "i" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "i"
            foutx.Visible = True
        ElseIf lbTel3.Text = "153" And tb3.Text = "l" Then
            ' "153" is the last lbTel3 word that finishes in tb3. It goes to "160" and shows
            ' goed4, following the odd-ten pattern.
            lbTel3.Text = "160"
            tb3.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "153" And tb3.Text <> "l" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "l"
            foutx.Visible = True
        ElseIf lbTel3.Text = "163" And tb3.Text = "u" Then
            ' From "163" through "193", every lbTel3 word continues to tb4.
            lbTel3.Text = "164"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            woord1.Text = ""
            tb4.Focus()
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "163" And tb3.Text <> "u" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "u"
            foutx.Visible = True
        ElseIf lbTel3.Text = "173" And tb3.Text = "e" Then
            lbTel3.Text = "174"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            woord1.Text = ""
            tb4.Focus()
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "173" And tb3.Text <> "e" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel3.Text = "183" And tb3.Text = "u" Then
            lbTel3.Text = "184"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            woord1.Text = ""
            tb4.Focus()
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "183" And tb3.Text <> "u" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "u"
            foutx.Visible = True
        ElseIf lbTel3.Text = "193" And tb3.Text = "i" Then
            ' "193" is the highest lbTel3 value tested. "194", and any other value not listed,
            ' falls through to the lbTel4 tests, which look only at lbTel4's text.
            lbTel3.Text = "194"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            woord1.Text = ""
            tb4.Focus()
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "193" And tb3.Text <> "i" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "i"
            foutx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text = "a" Then
            ' lbTel4 uses the same numbering as lbTel3: twenty states, "3", "13" and so on up to
            ' "193", one per ten. Every lbTel4 match moves to the value ending in 4 and hands over
            ' to tb4. None finishes the word in tb3 or shows a goed mark.
            lbTel4.Text = "4"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            ' Focus moves to tb4 before woord1 is cleared, the reverse of the lbTel3 branches.
            ' Both happen in the same call, so the hint is gone before the next keystroke.
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "3" And tb3.Text <> "a" And tb3.Text <> "" Then
            ' Only fout3 and foutx are shown on a mistake. The tb3 background keeps its colour,
            ' because only a match sets LemonChiffon.
            fout3.Visible = True
            tb3.Text = ""
            ' Example: lbTel4 "3" with tb3 "o" keeps "3" and shows "a" in woord1. Typing "a" then
            ' sets "4" and moves focus to tb4.
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text = "r" Then
            lbTel4.Text = "14"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "13" And tb3.Text <> "r" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel4.Text = "23" And tb3.Text = "i" Then
            lbTel4.Text = "24"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "23" And tb3.Text <> "i" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "i"
            foutx.Visible = True
        ElseIf lbTel4.Text = "33" And tb3.Text = "e" Then
            ' "33" and "43" both expect "e". They stay separate because their label texts differ.
            lbTel4.Text = "34"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "33" And tb3.Text <> "e" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel4.Text = "43" And tb3.Text = "e" Then
            lbTel4.Text = "44"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "43" And tb3.Text <> "e" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel4.Text = "53" And tb3.Text = "n" Then
            lbTel4.Text = "54"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "53" And tb3.Text <> "n" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "n"
            foutx.Visible = True
        ElseIf lbTel4.Text = "63" And tb3.Text = "a" Then
            lbTel4.Text = "64"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "63" And tb3.Text <> "a" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel4.Text = "73" And tb3.Text = "m" Then
            ' This method never resets the LemonChiffon of tb3 or the LightYellow of tb4. Those
            ' colours stay until something outside this method changes them.
            lbTel4.Text = "74"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "73" And tb3.Text <> "m" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "m"
            foutx.Visible = True
        ElseIf lbTel4.Text = "83" And tb3.Text = "n" Then
            lbTel4.Text = "84"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "83" And tb3.Text <> "n" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "n"
            foutx.Visible = True
        ElseIf lbTel4.Text = "93" And tb3.Text = "o" Then
            lbTel4.Text = "94"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "93" And tb3.Text <> "o" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "o"
            foutx.Visible = True
        ElseIf lbTel4.Text = "103" And tb3.Text = "h" Then
            ' "103" expects "h", and "193" does too. Editing one of them does not affect the
            ' other.
            lbTel4.Text = "104"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "103" And tb3.Text <> "h" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "h"
            foutx.Visible = True
        ElseIf lbTel4.Text = "113" And tb3.Text = "t" Then
            lbTel4.Text = "114"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "113" And tb3.Text <> "t" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "t"
            foutx.Visible = True
        ElseIf lbTel4.Text = "123" And tb3.Text = "u" Then
            lbTel4.Text = "124"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "123" And tb3.Text <> "u" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "u"
            foutx.Visible = True
        ElseIf lbTel4.Text = "133" And tb3.Text = "a" Then
            lbTel4.Text = "134"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "133" And tb3.Text <> "a" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel4.Text = "143" And tb3.Text = "o" Then
            ' As in every lbTel4 match, the counter gains exactly one, "143" to "144", and the
            ' tens digits that pick the word are kept.
            lbTel4.Text = "144"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "143" And tb3.Text <> "o" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "o"
            foutx.Visible = True
        ElseIf lbTel4.Text = "153" And tb3.Text = "r" Then
            lbTel4.Text = "154"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "153" And tb3.Text <> "r" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel4.Text = "163" And tb3.Text = "n" Then
            lbTel4.Text = "164"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "163" And tb3.Text <> "n" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "n"
            foutx.Visible = True
        ElseIf lbTel4.Text = "173" And tb3.Text = "n" Then
            ' "163" and "173" both expect "n". Their mismatch branches each put "n" in woord1.
            lbTel4.Text = "174"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "173" And tb3.Text <> "n" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "n"
            foutx.Visible = True
        ElseIf lbTel4.Text = "183" And tb3.Text = "a" Then
            lbTel4.Text = "184"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "183" And tb3.Text <> "a" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel4.Text = "193" And tb3.Text = "h" Then
            ' "193" is the last state tested for either label. Once lbTel4 reaches "194", no
            ' branch here applies to it.
            lbTel4.Text = "194"
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LightYellow
            tb4.Focus()
            woord1.Text = ""
            fout3.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "193" And tb3.Text <> "h" And tb3.Text <> "" Then
            fout3.Visible = True
            tb3.Text = ""
            woord1.Text = "h"
            foutx.Visible = True
        End If
    End Sub
End Class
