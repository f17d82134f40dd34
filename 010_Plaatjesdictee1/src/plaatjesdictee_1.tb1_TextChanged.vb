' Checks the first letter typed into tb1 against the letter expected for the current word. The
' word is picked by the text of one of two counter labels, lbTel3 or lbTel4, and each counter has
' its own list of twenty words. A correct letter moves that counter one step, marks tb1 as done,
' readies tb2 and moves focus to it, and hides the error and hint controls. A wrong letter shows
' fout1 and foutx, empties tb1 and writes the expected letter into woord1. The handler never sets
' a counter to a value ending in 1, so one must already hold such a value for any check to run.
Imports System.Globalization.CultureInfo
Imports System.Data.SqlServerCe

Partial Public Class plaatjesdictee_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the first letter of the current word. lbTel3 and lbTel4 each hold a step counter as
    ''' label text. The values acted on here all end in 1 and lie ten apart, "1", "11", ..., "191",
    ''' one per word. A correct letter raises the value by one, for example "131" becomes "132".
    ''' With any other value, only the timer line below runs.
    ''' </summary>
    Private Sub tb1_TextChanged(sender As System.Object, e As System.EventArgs) Handles tb1.TextChanged
        ' This runs on every change, including the nested TextChanged raised when a wrong letter
        ' is cleared, so one wrong key enables the timer twice.
        Timer80.Enabled = True

        ' All lbTel3 values are tested before any lbTel4 value. Whenever lbTel3 holds one of the
        ' values listed here, the lbTel4 branches are never reached, so the two counters must not
        ' both sit on a first-letter value. The tests compare whole strings: " 1" or "01" match
        ' nothing. Under Option Compare Binary, the Visual Basic default, "K" is not "k" and
        ' counts as a wrong letter.
        If lbTel3.Text = "1" And tb1.Text = "k" Then
            ' The counter leaves "1" at once, so a later change in tb1 no longer matches this pair
            ' of branches. Such a change can still reach an lbTel4 branch if lbTel4 holds a
            ' matching value.
            lbTel3.Text = "2"
            ' The finished box turns LemonChiffon and the next box LightYellow before focus moves
            ' there.
            tb1.BackColor = Color.LemonChiffon
            ' A wrong letter changes no colour, so tb1 keeps its colour while the pupil tries
            ' again, and tb2 is only readied once the first letter is right.
            tb2.BackColor = Color.LightYellow
            ' The next keystroke goes to tb2. tb1 keeps the correct letter on display.
            tb2.Focus()
            ' This clears any hint a wrong try put in woord1, and fout1 and raad3 are hidden as
            ' well. foutx is left as it is, so an error marker shown for this letter stays after
            ' the correct letter.
            woord1.Text = ""
            ' fout1 is the marker that the wrong branch of the same word shows. Hiding it here
            ' means a word that ends with the correct letter leaves no fout1 behind, however many
            ' tries it took.
            fout1.Visible = False
            ' No branch of this handler makes raad3 visible. Every correct branch hides it,
            ' whatever code showed it.
            raad3.Visible = False

        ElseIf lbTel3.Text = "1" And tb1.Text <> "k" And tb1.Text <> "" Then
            ' Any non-empty text other than the expected letter counts as wrong, including text
            ' longer than one character. The empty-text test is what lets the clear below pass
            ' through quietly.
            fout1.Visible = True
            ' Setting Text raises TextChanged again. The nested call sees "", so no branch matches
            ' and it only enables the timer, and the box waits for a new try. Without the <> ""
            ' test, the nested call would run this branch a second time.
            tb1.Text = ""
            ' This shows the expected letter as a hint. It is cleared only when that letter is
            ' typed.
            woord1.Text = "k"
            ' No branch in this handler hides foutx.
            foutx.Visible = True

        ElseIf lbTel3.Text = "11" And tb1.Text = "b" Then
            ' Worked example for the second word of lbTel3. With lbTel3 at "11" and tb1 at "b",
            ' the counter becomes "12". A later edit of tb1 finds "12", which no branch lists.
            ' Unless lbTel4 holds a listed value, that text is left unchecked, so "bx" would stay
            ' as typed.
            lbTel3.Text = "12"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "11" And tb1.Text <> "b" And tb1.Text <> "" Then
            ' With lbTel3 at "11", typing "p" lands here. fout1 and foutx appear, tb1 is emptied
            ' and woord1 shows "b". lbTel3 stays at "11", so the pupil can try as often as needed.
            fout1.Visible = True
            tb1.Text = ""
            ' The hint is the same letter that the correct branch just above tests for. If one of
            ' the pair is changed and the other is not, the hint points at a letter that is still
            ' rejected.
            woord1.Text = "b"
            foutx.Visible = True

        ElseIf lbTel3.Text = "21" And tb1.Text = "k" Then
            ' The two branches of a pair exclude each other. One needs exactly the expected letter
            ' and the other needs any other non-empty text, so their order within the pair does
            ' not change the result.
            lbTel3.Text = "22"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "21" And tb1.Text <> "k" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "k"
            foutx.Visible = True

        ElseIf lbTel3.Text = "31" And tb1.Text = "z" Then
            ' Letters repeat across words. "k" is expected at both "1" and "21" of lbTel3, and "p"
            ' at "41", "61", "151" and "161". Only the counter value tells these words apart.
            lbTel3.Text = "32"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "31" And tb1.Text <> "z" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "z"
            foutx.Visible = True

        ElseIf lbTel3.Text = "41" And tb1.Text = "p" Then
            ' The new value is always the tested value plus one, so "41" goes to "42". A new value
            ' that itself ended in 1 would make the next edit of tb1 be checked against a
            ' different word's letter.
            lbTel3.Text = "42"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "41" And tb1.Text <> "p" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "p"
            foutx.Visible = True

        ElseIf lbTel3.Text = "51" And tb1.Text = "a" Then
            ' Worked example: with lbTel3 at "51", typing "A" is wrong because the test is
            ' case-sensitive. The box is emptied and woord1 shows "a".
            lbTel3.Text = "52"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "51" And tb1.Text <> "a" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "a"
            foutx.Visible = True

        ElseIf lbTel3.Text = "61" And tb1.Text = "p" Then
            lbTel3.Text = "62"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "61" And tb1.Text <> "p" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "p"
            foutx.Visible = True

        ElseIf lbTel3.Text = "71" And tb1.Text = "v" Then
            ' Focus only moves when tb2 can take it. The counter has already moved by then, so the
            ' word counts as started whether or not the focus change succeeds.
            lbTel3.Text = "72"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "71" And tb1.Text <> "v" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "v"
            foutx.Visible = True

        ElseIf lbTel3.Text = "81" And tb1.Text = "r" Then
            lbTel3.Text = "82"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "81" And tb1.Text <> "r" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "r"
            foutx.Visible = True

        ElseIf lbTel3.Text = "91" And tb1.Text = "m" Then
            lbTel3.Text = "92"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "91" And tb1.Text <> "m" And tb1.Text <> "" Then
            ' A paste of "mr" with lbTel3 at "91" does not match, because the correct branch needs
            ' the text to be exactly "m". It lands here and is cleared, with "m" as the hint.
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "m"
            foutx.Visible = True

        ElseIf lbTel3.Text = "101" And tb1.Text = "b" Then
            ' From "101" on, the values have three digits. The test still compares the whole
            ' string, so "101" never matches "10" or "1".
            lbTel3.Text = "102"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "101" And tb1.Text <> "b" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "b"
            foutx.Visible = True

        ElseIf lbTel3.Text = "111" And tb1.Text = "g" Then
            lbTel3.Text = "112"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "111" And tb1.Text <> "g" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "g"
            foutx.Visible = True

        ElseIf lbTel3.Text = "121" And tb1.Text = "b" Then
            lbTel3.Text = "122"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "121" And tb1.Text <> "b" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "b"
            foutx.Visible = True

        ElseIf lbTel3.Text = "131" And tb1.Text = "d" Then
            ' Two neighbouring words, "131" and "141", both expect "d". Typing "d" at "131" only
            ' moves the counter to "132". The "141" branch applies only once lbTel3 holds exactly
            ' "141".
            lbTel3.Text = "132"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "131" And tb1.Text <> "d" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "d"
            foutx.Visible = True

        ElseIf lbTel3.Text = "141" And tb1.Text = "d" Then
            lbTel3.Text = "142"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "141" And tb1.Text <> "d" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "d"
            foutx.Visible = True

        ElseIf lbTel3.Text = "151" And tb1.Text = "p" Then
            lbTel3.Text = "152"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "151" And tb1.Text <> "p" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "p"
            foutx.Visible = True

        ElseIf lbTel3.Text = "161" And tb1.Text = "p" Then
            lbTel3.Text = "162"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "161" And tb1.Text <> "p" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "p"
            foutx.Visible = True

        ElseIf lbTel3.Text = "171" And tb1.Text = "v" Then
            lbTel3.Text = "172"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "171" And tb1.Text <> "v" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "v"
            foutx.Visible = True

        ElseIf lbTel3.Text = "181" And tb1.Text = "h" Then
            lbTel3.Text = "182"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "181" And tb1.Text <> "h" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "h"
            foutx.Visible = True

        ElseIf lbTel3.Text = "191" And tb1.Text = "m" Then
            ' This is the last lbTel3 entry, and "191" becomes "192". No branch lists "201", so a
            ' counter moved past the twenty listed words gets no checks from this handler.
            lbTel3.Text = "192"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = "191" And tb1.Text <> "m" And tb1.Text <> "" Then
            ' As in every wrong branch, the counter is left alone, so the pupil stays on the last
            ' lbTel3 word until "m" is typed.
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "m"
            foutx.Visible = True

        ElseIf lbTel4.Text = "1" And tb1.Text = "z" Then
            ' Only lbTel4 moves on here, and lbTel3 keeps whatever value it holds.
            lbTel4.Text = "2"
            ' This branch is reached only when lbTel3 holds none of its twenty listed values.
            ' Example: with lbTel3 at "192", lbTel4 at "1" and tb1 at "z", lbTel4 becomes "2". If
            ' lbTel3 held "1" instead, the same "z" would be judged against "k" and rejected, and
            ' lbTel4 would stay at "1".
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "1" And tb1.Text <> "z" And tb1.Text <> "" Then
            ' The wrong branches for lbTel4 write into the same fout1, foutx and woord1 as those
            ' for lbTel3, so nothing on screen shows which list is in use.
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "z"
            foutx.Visible = True

        ElseIf lbTel4.Text = "11" And tb1.Text = "h" Then
            ' The lbTel4 list has its own letters for the same counter values. At "11" it expects
            ' "h", while lbTel3 at "11" expects "b".
            lbTel4.Text = "12"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "11" And tb1.Text <> "h" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "h"
            foutx.Visible = True

        ElseIf lbTel4.Text = "21" And tb1.Text = "b" Then
            lbTel4.Text = "22"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "21" And tb1.Text <> "b" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "b"
            foutx.Visible = True

        ElseIf lbTel4.Text = "31" And tb1.Text = "f" Then
            lbTel4.Text = "32"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "31" And tb1.Text <> "f" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "f"
            foutx.Visible = True

        ElseIf lbTel4.Text = "41" And tb1.Text = "t" Then
            ' lbTel4 expects "t" at "41", "81" and "181". Typing "t" moves the counter only one
            ' step, from "41" to "42", never on to a later word that also expects "t".
            lbTel4.Text = "42"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "41" And tb1.Text <> "t" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "t"
            foutx.Visible = True

        ElseIf lbTel4.Text = "51" And tb1.Text = "h" Then
            lbTel4.Text = "52"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "51" And tb1.Text <> "h" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "h"
            foutx.Visible = True

        ElseIf lbTel4.Text = "61" And tb1.Text = "p" Then
            lbTel4.Text = "62"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "61" And tb1.Text <> "p" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "p"
            foutx.Visible = True

        ElseIf lbTel4.Text = "71" And tb1.Text = "l" Then
            lbTel4.Text = "72"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "71" And tb1.Text <> "l" And tb1.Text <> "" Then
            ' With lbTel4 at "71", a capital "L" and the digit "1" both land here. Each is
            ' cleared, and "l" is shown as the hint.
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "l"
            foutx.Visible = True

        ElseIf lbTel4.Text = "81" And tb1.Text = "t" Then
            lbTel4.Text = "82"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "81" And tb1.Text <> "t" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "t"
            foutx.Visible = True

        ElseIf lbTel4.Text = "91" And tb1.Text = "b" Then
            lbTel4.Text = "92"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "91" And tb1.Text <> "b" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "b"
            foutx.Visible = True

        ElseIf lbTel4.Text = "101" And tb1.Text = "s" Then
            ' As in the lbTel3 list, three-digit values are compared as whole strings, so "101"
            ' and "10" are different counter states.
            lbTel4.Text = "102"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "101" And tb1.Text <> "s" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "s"
            foutx.Visible = True

        ElseIf lbTel4.Text = "111" And tb1.Text = "m" Then
            lbTel4.Text = "112"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "111" And tb1.Text <> "m" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "m"
            foutx.Visible = True

        ElseIf lbTel4.Text = "121" And tb1.Text = "d" Then
            lbTel4.Text = "122"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "121" And tb1.Text <> "d" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "d"
            foutx.Visible = True

        ElseIf lbTel4.Text = "131" And tb1.Text = "k" Then
            ' "k" is expected at both "131" and "151" of lbTel4. As with every repeated letter,
            ' which word is being checked depends only on the exact counter text.
            lbTel4.Text = "132"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "131" And tb1.Text <> "k" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "k"
            foutx.Visible = True

        ElseIf lbTel4.Text = "141" And tb1.Text = "s" Then
            lbTel4.Text = "142"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "141" And tb1.Text <> "s" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "s"
            foutx.Visible = True

        ElseIf lbTel4.Text = "151" And tb1.Text = "k" Then
            lbTel4.Text = "152"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "151" And tb1.Text <> "k" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "k"
            foutx.Visible = True

        ElseIf lbTel4.Text = "161" And tb1.Text = "r" Then
            lbTel4.Text = "162"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "161" And tb1.Text <> "r" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "r"
            foutx.Visible = True

        ElseIf lbTel4.Text = "171" And tb1.Text = "e" Then
            ' At "171" the expected letter is the vowel "e". This entry is handled exactly like
            ' the consonant entries, with no special case.
            lbTel4.Text = "172"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "171" And tb1.Text <> "e" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "e"
            foutx.Visible = True

        ElseIf lbTel4.Text = "181" And tb1.Text = "t" Then
            lbTel4.Text = "182"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "181" And tb1.Text <> "t" And tb1.Text <> "" Then
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "t"
            foutx.Visible = True

        ElseIf lbTel4.Text = "191" And tb1.Text = "s" Then
            ' This is the last lbTel4 entry, and "191" becomes "192". No later value is listed, so
            ' after this edits to tb1 get no checks unless lbTel3 holds a listed value.
            lbTel4.Text = "192"
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LightYellow
            tb2.Focus()
            woord1.Text = ""
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel4.Text = "191" And tb1.Text <> "s" And tb1.Text <> "" Then
            ' The counter is not touched, so the pupil stays on the last lbTel4 word until "s" is
            ' typed. Each wrong try shows the same hint again.
            fout1.Visible = True
            tb1.Text = ""
            woord1.Text = "s"
            foutx.Visible = True

        End If

    End Sub

End Class
