' Checks every change to the second letter box against the letter expected at the current
' position, using the counter labels lbTel3 and lbTel4 as shared position state that this handler
' reads and advances. All checks sit in one ElseIf chain: lbTel3 is tested first, and lbTel4 only
' when no lbTel3 branch matched. A correct letter moves the matched counter from its value ending
' in 2 to the one ending in 3 and moves focus to tb3. A wrong one leaves the counter alone, so the
' next keystroke is checked at the same position. Option Strict Off allows implicit conversions
' and late binding, which these plain string comparisons do not use.
Option Strict Off
Option Explicit On
Partial Public Class plaatjesdictee_1
	Inherits System.Windows.Forms.Form
	
	
    ''' <summary>
    ''' Checks the letter typed into tb2, the second box of the word. lbTel3 and lbTel4 hold the
    ''' position as text, such as "2", "12" … "192"; every position checked here ends in 2. Each
    ''' position has one expected letter, or "ij" at "102" and "152" under lbTel3. A correct entry
    ''' moves the counter to the value ending in 3, for example "42" to "43", and hands focus to
    ''' tb3. A wrong entry clears tb2 and shows the expected letter in woord1. If the counter holds
    ''' any other value, tb2 input is not checked and only Timer80 is switched on.
    ''' </summary>
    Private Sub tb2TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb2.TextChanged
        ' This runs on every change to tb2. That includes the change made when a wrong letter is
        ' cleared below, and changes that match no branch.
        Timer80.Enabled = True
        ' The counters are matched as exact strings, so a value such as "02" or " 2" matches no
        ' branch. Because this is one ElseIf chain, only the first matching branch runs.
        If lbTel3.Text = "2" And tb2.Text = "a" Then
            ' The counter is updated before tb3.Focus(). Any code that runs on tb3's focus events
            ' therefore already sees the advanced position.
            lbTel3.Text = "3"
            ' After a correct letter, tb2 keeps its text. Further edits to tb2 are not checked,
            ' because the counter no longer ends in 2.
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            ' tb2 changes colour and tb3 is highlighted before Focus is called, so the colours are
            ' already in place when tb3 takes the caret.
            tb3.BackColor = System.Drawing.Color.LightYellow
            ' Control.Focus returns False and leaves focus unchanged if tb3 cannot take focus, for
            ' example while it is hidden or disabled; lbTel3 has advanced either way, so tb2 is no
            ' longer checked.
            tb3.Focus()
            ' Clearing the hint and hiding fout2 undoes what an earlier wrong attempt at this same
            ' position showed.
            woord1.Text = ""
            fout2.Visible = False
            ' raad3 is hidden on each accepted letter, but no branch of this handler makes it
            ' visible.
            raad3.Visible = False
        ElseIf lbTel3.Text = "2" And tb2.Text <> "a" And tb2.Text <> "" Then
            ' fout2 is shown before tb2 is cleared; the nested TextChanged call reads only tb2 and
            ' the counters, so this order does not change its result. Pasted text such as "ab"
            ' also lands here, since it is non-empty and not exactly "a", and the whole text is
            ' cleared. lbTel3 stays at "2", so the next entry is checked at this same position.
            fout2.Visible = True
            ' Setting Text here re-enters this handler before the next two lines run. The nested
            ' call matches nothing and returns, because the box is now empty.
            tb2.Text = ""
            ' The expected letter is shown only after the box is cleared. It stays visible until
            ' the correct letter is accepted at this position.
            woord1.Text = "a"
            ' foutx is shown on every wrong letter, but no branch of this handler hides it again.
            ' Only fout2 is reset when a correct letter follows.
            foutx.Visible = True
        ElseIf lbTel3.Text = "12" And tb2.Text = "e" Then
            ' Each accepted branch sets the counter to the next number as text, here "12" to "13".
            ' VB's And evaluates both operands, which does no harm here because each operand is a
            ' plain property read.
            lbTel3.Text = "13"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "12" And tb2.Text <> "e" And tb2.Text <> "" Then
            ' At "12", text such as "i" or "ee" is rejected and "e" becomes the hint.
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel3.Text = "22" And tb2.Text = "i" Then
            ' Position "22" takes "i" and moves lbTel3 to "23".
            lbTel3.Text = "23"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "22" And tb2.Text <> "i" And tb2.Text <> "" Then
            ' A wrong entry at "22" shows "i", the same hint as position "72" further down.
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "i"
            foutx.Visible = True
        ElseIf lbTel3.Text = "32" And tb2.Text = "o" Then
            ' Position "32" expects "o"; the counter goes to "33" and focus goes to tb3.
            lbTel3.Text = "33"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "32" And tb2.Text <> "o" And tb2.Text <> "" Then
            ' A wrong entry at "32" shows "o"; the next keystroke is checked at "32" again.
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "o"
            foutx.Visible = True
        ElseIf lbTel3.Text = "42" And tb2.Text = "u" Then
            ' Position "42" accepts only "u"; lbTel3 moves to "43".
            lbTel3.Text = "43"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "42" And tb2.Text <> "u" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "u"
            foutx.Visible = True
        ElseIf lbTel3.Text = "52" And tb2.Text = "a" Then
            ' Positions "52" to "92" expect the same letters in the same order as "2" to "42": a,
            ' e, i, o, u.
            lbTel3.Text = "53"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "52" And tb2.Text <> "a" And tb2.Text <> "" Then
            ' A wrong entry at "52" gives the hint "a", exactly as at "2".
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel3.Text = "62" And tb2.Text = "e" Then
            ' At "62", "e" is expected and lbTel3 becomes "63".
            lbTel3.Text = "63"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "62" And tb2.Text <> "e" And tb2.Text <> "" Then
            ' A wrong entry at "62" shows "e" and leaves lbTel3 at "62".
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel3.Text = "72" And tb2.Text = "i" Then
            ' At "72", "i" is expected and lbTel3 becomes "73".
            lbTel3.Text = "73"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "72" And tb2.Text <> "i" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "i"
            foutx.Visible = True
        ElseIf lbTel3.Text = "82" And tb2.Text = "o" Then
            ' At "82", "o" is expected and lbTel3 becomes "83".
            lbTel3.Text = "83"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "82" And tb2.Text <> "o" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "o"
            foutx.Visible = True
        ElseIf lbTel3.Text = "92" And tb2.Text = "u" Then
            ' At "92", "u" is expected and lbTel3 becomes "93".
            lbTel3.Text = "93"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "92" And tb2.Text <> "u" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "u"
            foutx.Visible = True
        ElseIf lbTel3.Text = "102" And tb2.Text = "ij" Then
            ' Position "102" needs the two-letter text "ij". Typing i and then j raises two
            ' TextChanged events: after "i" neither "102" branch matches, and after "ij" this one
            ' does.
            lbTel3.Text = "103"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "102" And tb2.Text <> "i" And tb2.Text <> "j" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "ij"
            foutx.Visible = True
        ElseIf lbTel3.Text = "112" And tb2.Text = "e" Then
            ' At "112", "e" is expected; lbTel3 becomes "113".
            lbTel3.Text = "113"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "112" And tb2.Text <> "e" And tb2.Text <> "" Then
            ' A wrong entry at "112" shows "e" and leaves lbTel3 at "112".
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel3.Text = "122" And tb2.Text = "o" Then
            ' At "122", "o" is expected; lbTel3 becomes "123".
            lbTel3.Text = "123"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "122" And tb2.Text <> "o" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "o"
            foutx.Visible = True
        ElseIf lbTel3.Text = "132" And tb2.Text = "e" Then
            ' At "132", "e" is expected; lbTel3 becomes "133".
            lbTel3.Text = "133"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "132" And tb2.Text <> "e" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel3.Text = "142" And tb2.Text = "u" Then
            ' At "142", "u" is expected; lbTel3 becomes "143".
            lbTel3.Text = "143"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "142" And tb2.Text <> "u" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "u"
            foutx.Visible = True
        ElseIf lbTel3.Text = "152" And tb2.Text = "ij" Then
            ' Position "152" works like "102": only the full text "ij" is accepted, and lbTel3
            ' becomes "153".
            lbTel3.Text = "153"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "152" And tb2.Text <> "i" And tb2.Text <> "j" And tb2.Text <> "" Then
            ' As at "102", a lone "i" or "j" is neither accepted nor cleared here, and the chain
            ' falls through to the lbTel4 branches; "j" typed after "i" gives "ij" and matches the
            ' branch above.
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "ij"
            foutx.Visible = True
        ElseIf lbTel3.Text = "162" And tb2.Text = "a" Then
            ' At "162", "a" is expected; lbTel3 becomes "163".
            lbTel3.Text = "163"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "162" And tb2.Text <> "a" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel3.Text = "172" And tb2.Text = "o" Then
            ' Positions "172" and "182" both expect "o"; each accepted entry moves lbTel3 only one
            ' step, here to "173".
            lbTel3.Text = "173"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "172" And tb2.Text <> "o" And tb2.Text <> "" Then
            ' A wrong entry at "172" shows "o"; lbTel3 stays at "172".
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "o"
            foutx.Visible = True
        ElseIf lbTel3.Text = "182" And tb2.Text = "o" Then
            ' A second "o" at "182" moves lbTel3 to "183".
            lbTel3.Text = "183"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "182" And tb2.Text <> "o" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "o"
            foutx.Visible = True
        ElseIf lbTel3.Text = "192" And tb2.Text = "u" Then
            ' Position "192" is the last lbTel3 value checked; "u" moves it to "193".
            lbTel3.Text = "193"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "192" And tb2.Text <> "u" And tb2.Text <> "" Then
            ' A wrong entry at "192" shows "u"; lbTel3 stays at "192" until "u" is typed.
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "u"
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text = "w" Then
            ' For non-empty tb2, the lbTel4 branches run only when no lbTel3 branch matched:
            ' lbTel3 holds none of its twenty checked values, or it holds "102" or "152" with tb2
            ' at "i" or "j". If lbTel3 holds a checked value and tb2 has other non-empty text, the
            ' lbTel3 branch wins even when lbTel4 also ends in 2. Here "w" moves lbTel4 from "2"
            ' to "3".
            lbTel4.Text = "3"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "2" And tb2.Text <> "w" And tb2.Text <> "" Then
            ' The hint and error markers are the same as for lbTel3, so woord1 and fout2 do not
            ' show which counter is active.
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "w"
            foutx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text = "e" Then
            ' At "12" of lbTel4, "e" is expected; lbTel4 becomes "13".
            lbTel4.Text = "13"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "12" And tb2.Text <> "e" And tb2.Text <> "" Then
            ' A wrong entry at "12" shows "e"; lbTel4 keeps "12".
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel4.Text = "22" And tb2.Text = "r" Then
            ' At "22", "r" is expected; lbTel4 becomes "23".
            lbTel4.Text = "23"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "22" And tb2.Text <> "r" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel4.Text = "32" And tb2.Text = "i" Then
            ' At "32", "i" is expected; lbTel4 becomes "33".
            lbTel4.Text = "33"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "32" And tb2.Text <> "i" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "i"
            foutx.Visible = True
        ElseIf lbTel4.Text = "42" And tb2.Text = "r" Then
            ' At "42", "r" is expected again, as at "22"; lbTel4 becomes "43".
            lbTel4.Text = "43"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "42" And tb2.Text <> "r" And tb2.Text <> "" Then
            ' At "42", text such as "rr" is rejected and "r" is shown as the hint.
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel4.Text = "52" And tb2.Text = "o" Then
            ' At "52", "o" is expected; lbTel4 becomes "53".
            lbTel4.Text = "53"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "52" And tb2.Text <> "o" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "o"
            foutx.Visible = True
        ElseIf lbTel4.Text = "62" And tb2.Text = "a" Then
            ' Positions "62" and "72" of lbTel4 both expect "a"; here lbTel4 becomes "63".
            lbTel4.Text = "63"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "62" And tb2.Text <> "a" And tb2.Text <> "" Then
            ' A wrong entry at "62" shows "a" and leaves lbTel4 at "62".
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel4.Text = "72" And tb2.Text = "a" Then
            ' At "72", "a" moves lbTel4 to "73".
            lbTel4.Text = "73"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "72" And tb2.Text <> "a" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel4.Text = "82" And tb2.Text = "e" Then
            ' At "82", "e" is expected; lbTel4 becomes "83".
            lbTel4.Text = "83"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "82" And tb2.Text <> "e" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel4.Text = "92" And tb2.Text = "r" Then
            ' At "92", "r" is expected; lbTel4 becomes "93".
            lbTel4.Text = "93"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "92" And tb2.Text <> "r" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel4.Text = "102" And tb2.Text = "c" Then
            ' At "102", lbTel4 expects the single letter "c", unlike lbTel3 at "102", which needs
            ' "ij".
            lbTel4.Text = "103"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "102" And tb2.Text <> "c" And tb2.Text <> "" Then
            ' Because lbTel4 at "102" has no two-letter case, any non-empty text other than "c",
            ' including "i", is cleared here.
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "c"
            foutx.Visible = True
        ElseIf lbTel4.Text = "112" And tb2.Text = "u" Then
            ' At "112", "u" is expected; lbTel4 becomes "113".
            lbTel4.Text = "113"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "112" And tb2.Text <> "u" And tb2.Text <> "" Then
            ' A wrong entry at "112" shows "u"; lbTel4 stays at "112".
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "u"
            foutx.Visible = True
        ElseIf lbTel4.Text = "122" And tb2.Text = "r" Then
            ' At "122", "r" is expected; lbTel4 becomes "123".
            lbTel4.Text = "123"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "122" And tb2.Text <> "r" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel4.Text = "132" And tb2.Text = "a" Then
            ' At "132", "a" is expected; lbTel4 becomes "133".
            lbTel4.Text = "133"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "132" And tb2.Text <> "a" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel4.Text = "142" And tb2.Text = "l" Then
            ' At "142", "l" is expected; lbTel4 becomes "143".
            lbTel4.Text = "143"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "142" And tb2.Text <> "l" And tb2.Text <> "" Then
            ' At "142", anything non-empty other than "l" is cleared and "l" is shown.
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "l"
            foutx.Visible = True
        ElseIf lbTel4.Text = "152" And tb2.Text = "e" Then
            ' At "152", lbTel4 expects the single letter "e"; it becomes "153".
            lbTel4.Text = "153"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "152" And tb2.Text <> "e" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel4.Text = "162" And tb2.Text = "i" Then
            ' At "162", "i" is expected; lbTel4 becomes "163".
            lbTel4.Text = "163"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "162" And tb2.Text <> "i" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "i"
            foutx.Visible = True
        ElseIf lbTel4.Text = "172" And tb2.Text = "e" Then
            ' At "172", "e" is expected; lbTel4 becomes "173".
            lbTel4.Text = "173"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "172" And tb2.Text <> "e" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel4.Text = "182" And tb2.Text = "a" Then
            ' At "182", "a" is expected; lbTel4 becomes "183".
            lbTel4.Text = "183"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "182" And tb2.Text <> "a" And tb2.Text <> "" Then
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel4.Text = "192" And tb2.Text = "c" Then
            ' Position "192" is the last lbTel4 value checked; "c" moves it to "193".
            lbTel4.Text = "193"
            tb2.BackColor = System.Drawing.Color.LemonChiffon
            tb3.BackColor = System.Drawing.Color.LightYellow
            tb3.Focus()
            woord1.Text = ""
            fout2.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "192" And tb2.Text <> "c" And tb2.Text <> "" Then
            ' A wrong entry at "192" clears tb2 and shows "c"; lbTel4 stays at "192", so each
            ' later entry is checked here again until "c" is typed.
            fout2.Visible = True
            tb2.Text = ""
            woord1.Text = "c"
            foutx.Visible = True
        End If
    End Sub
End Class
